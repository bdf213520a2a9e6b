' A read-only lookup form for invoice items. The user types an invoice number. When the box is
' left or its key changes, the form clears the details and fills the item combo with that
' invoice's item numbers from csh_invoice_item. Picking an item loads that row's columns into the
' detail controls. The customer lookup is filled once at load, and its selection drives the
' customer name box. All queries share one connection that is opened and closed around each read,
' and the combo's Tag marks when it is being filled.
Imports System.Data.SqlClient

Public Class PFP011H
    ''' <summary>
    ''' Held for the form's lifetime and closed in each Finally block, because SqlConnection.Open
    ''' throws if the connection is already open.
    ''' </summary>
    Private sqlconn As New SqlConnection(GetAccountSqlConnString)

    Private Sub InitControl()
        TbxINV_NO.InitControlDistinct(sqlconn, "INV_NO", "csh_invoice_item")
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Only customers whose CANCEL_FLAG is NULL are listed. Fill opens and closes the
            ' closed connection itself, so no explicit Open is needed here.
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim dt As New DataTable
            da.Fill(dt)
            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            ' Both the display and the value are the code, so the name is shown separately through
            ' the EditValueChanged handler.
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the detail controls but leaves the invoice box and item combo alone, so callers clear
    ''' those themselves. The name box is not touched directly; it follows the lookup's change
    ''' handler when the lookup's value changes to Nothing.
    ''' </summary>
    Private Sub ClearControl()
        ChkCONSIGN_FLAG.Checked = False
        ChkNEW_FLAG.Checked = False
        ChkSERVICE_FLAG.Checked = False
        ChkCHGSPEC_FLAG.Checked = False
        ChkCANCEL_FLAG.Checked = False
        TbxINV_TYPE.Text = ""
        RdoDO_TYPE.EditValue = Nothing
        RdoPRC_TYPE.EditValue = Nothing
        TbxINV_DATE.Text = ""
        LueCUST_CODE.EditValue = Nothing
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        TbxSALEMAN.Text = ""
        TbxPART_CODE.Text = ""
        TbxMAT_NO.Text = ""
        TbxMAT_CODE.Text = ""
        TbxMAT_ABV.Text = ""
        TbxPACK_NO.Text = ""
        TbxSIZE.Text = ""
        TbxMC_LINE.Text = ""
        TbxMC_CODE.Text = ""
        TbxDO_QTY.Text = ""
        TbxDO_WT.Text = ""
        TbxINV_QTY.Text = ""
        TbxINV_WT.Text = ""
        TbxPRICE.Text = ""
        TbxDO_AMT.Text = ""
        TbxINV_AMT.Text = ""
        TbxINV_YEAR.Text = ""
        TbxINV_MONTH.Text = ""
        TbxOLD_QTY.Text = ""
        TbxOLD_WT.Text = ""
        TbxNPRICE.Text = ""
        ChkP_FLAG.Checked = False

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""


    End Sub

    Private Sub GenItem(ByVal InvNo As String)
        Try
            ' While the Tag reads "LOADING", SelectedIndexChanged skips LoadData, so adding items
            ' cannot trigger a query on the connection this method holds open. Finally resets the
            ' Tag.
            CboITEM.Tag = "LOADING"
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Items are appended in ascending ITEM order. The method never clears the list, so
            ' every caller empties it first to avoid duplicates.
            cmd.CommandText = " SELECT ITEM FROM csh_invoice_item WHERE INV_NO = @INV_NO ORDER BY ITEM"
            cmd.Parameters.AddWithValue("@INV_NO", InvNo)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            While dr.Read
                CboITEM.Properties.Items.Add(dr("ITEM").ToString)
            End While

            ' An empty list means no rows matched, or the read failed before any row arrived. The
            ' form shows a not-found message and returns focus to the invoice box.
            If CboITEM.Properties.Items.Count = 0 Then
                MsgBox("ไม่พบหมายเลข  Invoice No. นี้")
                TbxINV_NO.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            CboITEM.Tag = Nothing
        End Try

    End Sub

    Private Sub LoadData()
        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns both dates into dd/mm/yyyy text, so the date boxes receive
            ' ready-formatted strings rather than DateTime values.
            cmd.CommandText = " SELECT INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, SERVICE_FLAG, CHGSPEC_FLAG, P_FLAG, CANCEL_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE,   " & _
                                vbTab & "convert(varchar(10),INV_DATE,103) INV_DATE, CUST_CODE, CREDIT, SALEMAN, convert(varchar(10),DUE_DATE,103) DUE_DATE,  " & _
                                vbTab & "PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, [SIZE], MC_CODE, MC_LINE, DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE,  " & _
                                vbTab & "DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, OLD_QTY, OLD_WT, NPRICE  " & _
                                "FROM csh_invoice_item  " & _
                                "WHERE INV_NO = @INV_NO AND ITEM = @ITEM "

            ' Both keys are trimmed text, so the combo entry must match the stored ITEM value
            ' exactly once converted to a string.
            cmd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            cmd.Parameters.AddWithValue("@ITEM", CboITEM.Text.Trim)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            ' Only the first matching row is read. If none matches, the controls keep whatever
            ' ClearControl left.
            If dr.Read Then
                ' A flag is checked only when the column holds "*". Any other value, including
                ' NULL (whose ToString is ""), leaves the box unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                ChkNEW_FLAG.Checked = IIf(dr("NEW_FLAG").ToString = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(dr("SERVICE_FLAG").ToString = "*", True, False)
                ChkCHGSPEC_FLAG.Checked = IIf(dr("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkCANCEL_FLAG.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                TbxINV_TYPE.Text = dr("INV_TYPE").ToString
                ' Raw column values go straight into EditValue, so a NULL arrives as DBNull rather
                ' than Nothing.
                RdoDO_TYPE.EditValue = dr("DO_TYPE")
                RdoPRC_TYPE.EditValue = dr("PRC_TYPE")
                TbxINV_DATE.Text = dr("INV_DATE").ToString
                LueCUST_CODE.EditValue = dr("CUST_CODE")
                TbxCREDIT.EditValue = dr("CREDIT")
                TbxDUE_DATE.Text = dr("DUE_DATE").ToString
                TbxSALEMAN.Text = dr("SALEMAN").ToString
                TbxPART_CODE.Text = dr("PART_CODE").ToString
                TbxMAT_NO.Text = dr("MAT_NO").ToString
                TbxMAT_CODE.Text = dr("MAT_CODE").ToString
                TbxMAT_ABV.Text = dr("MAT_ABV").ToString
                TbxPACK_NO.Text = dr("PACK_NO").ToString
                TbxSIZE.Text = dr("SIZE").ToString
                TbxMC_LINE.Text = dr("MC_LINE").ToString
                TbxMC_CODE.Text = dr("MC_CODE").ToString
                TbxDO_QTY.EditValue = dr("DO_QTY")
                TbxDO_WT.EditValue = dr("DO_WT")
                TbxINV_QTY.EditValue = dr("INV_QTY")
                TbxINV_WT.EditValue = dr("INV_WT")
                TbxPRICE.EditValue = dr("PRICE")
                TbxDO_AMT.EditValue = dr("DO_AMT")
                TbxINV_AMT.EditValue = dr("INV_AMT")
                TbxINV_YEAR.EditValue = dr("INV_YEAR")
                TbxINV_MONTH.EditValue = dr("INV_MONTH")
                TbxOLD_QTY.EditValue = dr("OLD_QTY")
                TbxOLD_WT.EditValue = dr("OLD_WT")
                TbxNPRICE.EditValue = dr("NPRICE")

                ChkP_FLAG.Checked = IIf(dr("P_FLAG").ToString = "*", True, False)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only inside the designer.
        If DesignMode Then Return False
        Return True
    End Function

    Private Sub PFP011H_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables this form's menu entry again once the form is closed.
        MainMenu.mnuPFP011H.Enabled = True
    End Sub

    Private Sub PFP011H_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup's data source is set before ClearControl resets its value.
        InitControl()
        ClearControl()
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing Then
            ' Reads CUST_NAME from the lookup's row for the chosen code. Convert.ToString yields
            ' "" when no row matches.
            TbxCUST_NAME.Text = Convert.ToString(LueCUST_CODE.GetColumnValue("CUST_NAME"))
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        ' Emptied here because GenItem only appends. Resetting EditValue also removes the previous
        ' item's text.
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        If TbxINV_NO.Text.Trim <> "" Then
            GenItem(TbxINV_NO.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Repeats the Leave handler so that a key change reloads the item list without the box losing
    ''' focus.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        If TbxINV_NO.Text.Trim <> "" Then
            GenItem(TbxINV_NO.Text.Trim)
        End If
    End Sub

    Private Sub CboITEM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboITEM.SelectedIndexChanged
        ' SelectedIndex is -1 after the list is cleared. The Tag check blocks loads fired while
        ' GenItem is adding items.
        If CboITEM.SelectedIndex <> -1 And CboITEM.Tag <> "LOADING" Then
            LoadData()
        End If

    End Sub

    ''' <summary>
    ''' Unlike the invoice handlers, this also blanks the invoice number and does not query, leaving
    ''' the form empty for new input.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub
End Class
