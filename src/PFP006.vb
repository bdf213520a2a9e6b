' Looks up a single delivery-order row in CS_DO, joined to CS_CUSTOMER, and shows it read-only,
' keyed by either the DO number or the VAT number. Leaving either key box, or firing its KeyChange
' event, clears the display fields and then calls LoadData with only one key filled in. LoadData
' runs a parameterised query on the form's one shared connection and copies the first row into the
' text boxes and checkboxes. Closing the form turns its main-menu entry back on.
Imports System.Data.SqlClient

Public Class PFP006

    ''' <summary>
    ''' One connection serves every lookup on this form. LoadData opens it and closes it in its
    ''' Finally block, so it is open only while a query runs.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub InitControl()
        ' Both key boxes are bound to the CS_DO table on the same connection, with DO_NO and
        ' VAT_NO as their respective columns.
        TbxDO_NO.InitControl(sqlconn, "DO_NO", "CS_DO")
        TbxVAT_NO.InitControl(sqlconn, "VAT_NO", "CS_DO")
    End Sub
    ''' <summary>
    ''' Resets every display field but leaves both key boxes alone, so callers can clear old results
    ''' while keeping the key that was just typed.
    ''' </summary>
    Private Sub ClearControl()
        ChkCONSIGN_FLAG.Checked = False
        ChkDO_FLAG.Checked = False
        ChkINV_FLAG.Checked = False
        ChkSERVICE_FLAG.Checked = False
        TbxDO_TYPE.Text = ""
        TbxDO_DATE.Text = ""
        TbxOUT_DATE.Text = ""

        TbxCUST_CODE.Text = ""
        TbxCONTRACT_NO.Text = ""
        TbxORDER_NO.Text = ""
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        ChkTRAN_FLAG.Checked = False

        TbxCUST_NAME.Text = ""
        TbxADDRESS1.Text = ""
        TbxADDRESS2.Text = ""
        TbxSALEMAN.Text = ""
        TbxREMARK.Text = ""
        TbxSEND_REM.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
    End Sub
    ''' <summary>
    ''' DONo takes priority, and VATNo is used only when DONo is empty. If both are empty,
    ''' CommandText stays empty, ExecuteReader fails, and the Catch block shows the exception text.
    ''' </summary>
    Private Sub LoadData(ByVal DONo As String, ByVal VATNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            If DONo <> "" Then
                sqlcmd.CommandText = " SELECT D.DO_NO, D.VAT_NO " & _
                                      " 	, D.DO_FLAG, D.INV_FLAG, D.CONSIGN_FLAG, D.SERVICE_FLAG, D.TRAN_FLAG " & _
                                      " 	, D.DO_TYPE " & _
                                      " 	, CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE " & _
                                      " 	, D.CONTRACT_NO, D.ORDER_NO, C.CREDIT " & _
                                      " 	, CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE " & _
                                      " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2 " & _
                                      " 	, D.SALEMAN, D.REMARKS REMARK, D.SEND_REM " & _
                                      " 	, D.USER_ID, CONVERT(VARCHAR(30),D.UPDATE_TIME,0) UPDATE_TIME " & _
                                      " 	, D.CANCEL_FLAG " & _
                                      " FROM CS_DO D LEFT JOIN CS_CUSTOMER C ON D.CUST_CODE = C.CUST_CODE " & _
                                      " WHERE D.DO_NO = @DO_NO "
                sqlcmd.Parameters.AddWithValue("@DO_NO", DONo)
            ElseIf VATNo <> "" Then
                sqlcmd.CommandText = " SELECT D.DO_NO, D.VAT_NO " & _
                                      " 	, D.DO_FLAG, D.INV_FLAG, D.CONSIGN_FLAG, D.SERVICE_FLAG, D.TRAN_FLAG " & _
                                      " 	, D.DO_TYPE " & _
                                      " 	, CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE " & _
                                      " 	, D.CONTRACT_NO, D.ORDER_NO, C.CREDIT " & _
                                      " 	, CONVERT(VARCHAR(10),D.DUE_DATE,103) DUE_DATE " & _
                                      " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2 " & _
                                      " 	, D.SALEMAN, D.REMARKS REMARK, D.SEND_REM " & _
                                      " 	, D.USER_ID, CONVERT(VARCHAR(30),D.UPDATE_TIME,0) UPDATE_TIME " & _
                                      " 	, D.CANCEL_FLAG " & _
                                      " FROM CS_DO D LEFT JOIN CS_CUSTOMER C ON D.CUST_CODE = C.CUST_CODE " & _
                                      " WHERE D.VAT_NO = @VAT_NO "
                sqlcmd.Parameters.AddWithValue("@VAT_NO", VATNo)

            End If
            ' Only the first row is read. If one VAT_NO matches several orders, the remaining rows
            ' are ignored.
            Dim sqlDR As SqlDataReader = sqlcmd.ExecuteReader
            If sqlDR.Read = True Then
                ' Both key boxes are refilled from the row, so a search by DO number also shows
                ' that order's VAT number, and the reverse.
                TbxDO_NO.Text = sqlDR("DO_NO").ToString
                TbxVAT_NO.Text = sqlDR("VAT_NO").ToString
                ' A flag counts as set only when the stored value is exactly "*". Any other value,
                ' including NULL (which ToString turns into ""), leaves the box unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(sqlDR("CONSIGN_FLAG").ToString = "*", True, False)
                ChkDO_FLAG.Checked = IIf(sqlDR("DO_FLAG").ToString = "*", True, False)
                ChkINV_FLAG.Checked = IIf(sqlDR("INV_FLAG").ToString = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(sqlDR("SERVICE_FLAG").ToString = "*", True, False)
                TbxDO_TYPE.Text = sqlDR("DO_TYPE").ToString
                TbxDO_DATE.Text = sqlDR("DO_DATE").ToString
                TbxOUT_DATE.Text = sqlDR("OUT_DATE").ToString
                TbxCUST_CODE.Text = sqlDR("CUST_CODE").ToString
                TbxCONTRACT_NO.Text = sqlDR("CONTRACT_NO").ToString
                TbxORDER_NO.Text = sqlDR("ORDER_NO").ToString
                ' CREDIT comes from the customer row, not the order. With the LEFT JOIN, an order
                ' with no matching customer shows blank credit, name and address.
                TbxCREDIT.Text = sqlDR("CREDIT").ToString
                TbxDUE_DATE.Text = sqlDR("DUE_DATE").ToString
                ChkTRAN_FLAG.Checked = IIf(sqlDR("TRAN_FLAG").ToString = "*", True, False)

                TbxCUST_NAME.Text = sqlDR("CUST_NAME").ToString
                TbxADDRESS1.Text = sqlDR("ADDRESS1").ToString
                TbxADDRESS2.Text = sqlDR("ADDRESS2").ToString
                TbxSALEMAN.Text = sqlDR("SALEMAN").ToString
                TbxREMARK.Text = sqlDR("REMARK").ToString
                TbxSEND_REM.Text = sqlDR("SEND_REM").ToString

                TbxUserID.Text = sqlDR("USER_ID").ToString
                TbxUpdateTime.Text = sqlDR("UPDATE_TIME").ToString
            Else
                ' The fields were already cleared by the caller. Focus goes back to whichever key
                ' box was searched so the user can retype it.
                MsgBox("ไม่พบข้อมูลนี้")
                If DONo <> "" Then
                    TbxDO_NO.Focus()
                Else
                    TbxVAT_NO.Focus()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing here frees the connection even when Open or the query throws, which lets the
            ' next lookup open it again.
            sqlconn.Close()
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function
    Private Sub PFP006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuPFP006.Enabled = True
    End Sub

    Private Sub PFP006_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
    End Sub

    ''' <summary>
    ''' Blanks the VAT box first so a failed DO search doesn't leave an earlier order's VAT number
    ''' showing. Leave and KeyChange both trigger a lookup, so one entry can query twice.
    ''' </summary>
    Private Sub TbxDO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDO_NO.Leave
        ClearControl()
        If TbxDO_NO.Text.Trim <> "" Then
            TbxVAT_NO.Text = ""
            LoadData(TbxDO_NO.Text.Trim, "")
        End If
    End Sub
    Private Sub TbxDO_NO_KeyChange(ByVal key As String) Handles TbxDO_NO.KeyChange
        ClearControl()
        If TbxDO_NO.Text.Trim <> "" Then
            TbxVAT_NO.Text = ""
            LoadData(TbxDO_NO.Text.Trim, "")
        End If
    End Sub
    ''' <summary>
    ''' Unlike the DO path, this leaves TbxDO_NO untouched. A successful search overwrites it, but
    ''' after a miss the earlier DO number stays visible.
    ''' </summary>
    Private Sub TbxVAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_NO.Leave
        ClearControl()
        If TbxVAT_NO.Text.Trim <> "" Then LoadData("", TbxVAT_NO.Text.Trim)
    End Sub
    Private Sub TbxVAT_NO_KeyChange(ByVal key As String) Handles TbxVAT_NO.KeyChange
        ClearControl()
        If TbxVAT_NO.Text.Trim <> "" Then LoadData("", TbxVAT_NO.Text.Trim)
    End Sub
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' This is the only handler that also empties the two key boxes.
        ClearControl()
        TbxDO_NO.Text = ""
        TbxVAT_NO.Text = ""
    End Sub
End Class
