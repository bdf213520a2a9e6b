' A form for working on the invoice lines of an existing bill. The user types a bill number; the
' header is read from CS_BILL and the bill's invoice lines are loaded into DataTable1. On load,
' InitControl fills the branch, bill type, customer and transaction type lookups once, then
' ClearControl resets the screen. Choosing a transaction type lists that customer's open invoices
' for the branch. Adding or deleting a line calls the CSP34_SAVE or CSP34_DELETE stored procedure
' and then reloads the lines, with all database work going through the one sqlconn field.
Imports System.Data.SqlClient

Public Class CSP34
    ''' <summary>
    ''' Every method shares this one connection. Reader and stored procedure blocks open it and
    ''' close it in Finally. Adapter Fill calls run while it is closed, so Fill opens it and closes
    ''' it again by itself.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    Private Sub InitControl()
        'Setting Buffer
        TbxBILL_NO.InitControlDistinct(sqlconn, "BILL_NO", "CS_BILL")
        TbxBILL_NO.BackColor = Color.MintCream

        'Setting Branch
        Try
            ' The branch list is fixed in code rather than read from the database, so a new branch
            ' needs a row added here.
            Dim dt As New DataTable
            dt.Columns.Add("BRANCH_CODE")
            dt.Columns.Add("BRANCH_NAME")
            dt.Rows.Add(New String() {"0", "Head Office"})
            dt.Rows.Add(New String() {"1", "BRANCH1"})
            dt.Rows.Add(New String() {"2", "BLANKING1"})
            dt.Rows.Add(New String() {"4", "BRANCH2"})
            dt.Rows.Add(New String() {"5", "BLANKING2"})
            dt.Rows.Add(New String() {"6", "MATERIAL BOI"})
            dt.Rows.Add(New String() {"8", "BOI AME"})
            dt.Rows.Add(New String() {"9", "BRIVAVIO@WG"})

            LueBRANCH_CODE.Properties.DataSource = dt
            ' PopulateColumns shows both the code and the name columns in this dropdown; the other
            ' lookups here do not call it.
            LueBRANCH_CODE.Properties.PopulateColumns()
            LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE.Properties.ValueMember = "BRANCH_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Setting Bill Type
        Try
            Dim Sdp As New SqlDataAdapter

            Sdp.SelectCommand = sqlconn.CreateCommand
            ' BILL_REM is fetched so LueBILL_TYPE_EditValueChanged can copy it into TbxBILL_REM
            ' through GetColumnValue. Style 13 formats UPDATE_DATE as day, month name, year and
            ' 24-hour time.
            Sdp.SelectCommand.CommandText = " SELECT BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO " & _
                                            " , USER_ID, CONVERT(VARCHAR(20),UPDATE_DATE,13) UPDATE_DATE " & _
                                            " FROM CS_BILL_TYPE "

            Dim dt As New DataTable
            Sdp.Fill(dt)
            LueBILL_TYPE.Properties.DataSource = dt
            LueBILL_TYPE.Properties.DisplayMember = "BILL_TYPE"
            LueBILL_TYPE.Properties.ValueMember = "BILL_TYPE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Setting Customer
        Try
            Dim Sda As New SqlDataAdapter

            Sda.SelectCommand = sqlconn.CreateCommand
            ' Only customers with no CANCEL_FLAG are listed. CUST_NAME is kept in the table so the
            ' customer change handler can show it.
            Sda.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"

            Dim dt As New DataTable
            Sda.Fill(dt)
            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Setting transaction Type
        Try
            ' One table backs both LueTRANS_TYPE and ResTransType, so TRANS_TYPE codes shown
            ' through ResTransType display with the same descriptions as the header lookup.
            Dim dt As New DataTable
            dt.Columns.Add("TRANS_TYPE")
            dt.Columns.Add("TRANS_TYPE_DESC")
            dt.Rows.Add(New String() {"1", "Invoice"})
            dt.Rows.Add(New String() {"2", "Other Invoice"})
            dt.Rows.Add(New String() {"3", "Debit Note"})
            dt.Rows.Add(New String() {"4", "Credit Note"})

            LueTRANS_TYPE.Properties.DataSource = dt
            LueTRANS_TYPE.Properties.DisplayMember = "TRANS_TYPE_DESC"
            LueTRANS_TYPE.Properties.ValueMember = "TRANS_TYPE"

            ResTransType.DataSource = dt
            ResTransType.DisplayMember = "TRANS_TYPE_DESC"
            ResTransType.ValueMember = "TRANS_TYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' TbxBILL_NO is left untouched so TbxBILL_NO_Leave can clear the screen and then reload from
    ''' it; BtnClear_Click blanks it separately. DataSet1.Clear empties the rows of every table in
    ''' the set. Both row buttons stay disabled until LoadHeader or a focused grid row turns them
    ''' back on.
    ''' </summary>
    Private Sub ClearControl()
        TbxBILL_DATE.Text = ""
        LueBRANCH_CODE.EditValue = Nothing
        LueBILL_TYPE.EditValue = Nothing
        TbxBILL_REM.Text = ""
        LueCUST_CODE.EditValue = Nothing
        DataSet1.Clear()

        LueTRANS_TYPE.EditValue = Nothing
        LueTRANS_NO.EditValue = Nothing

        BtnAddRow.Enabled = False
        BtnDelRow.Enabled = False
    End Sub
    ''' <summary>
    ''' Lists the invoices that can still be billed: not cancelled, not received and not on any
    ''' bill, matching the given customer, type and branch. AMOUNT is TRANS_AMT plus VAT_AMT (for
    ''' example 1000 + 70 = 1070), which LueTRANS_NO_EditValueChanged copies into TbxAMOUNT.
    ''' </summary>
    Private Sub GenResTransNo(ByVal CustCode As String, ByVal BranchCode As String, ByVal TransType As String)
        Try
            Dim sdp As New SqlDataAdapter
            sdp.SelectCommand = sqlconn.CreateCommand

            sdp.SelectCommand.CommandText = " SELECT I.TRANS_NO, I.TRANS_TYPE " & _
                                            " , (I.TRANS_AMT+I.VAT_AMT) AMOUNT " & _
                                            " FROM CS_INVOICE_NEW I " & _
                                            " WHERE CANCEL_FLAG IS NULL " & _
                                            "   AND I.RCV_FLAG IS NULL " & _
                                            "   AND I.BILL_NO IS NULL " & _
                                            "   AND I.CUST_CODE = @CUST_CODE " & _
                                            "   AND I.TRANS_TYPE = @TRANS_TYPE " & _
                                            "   AND I.BRANCH_CODE = @BRANCH_CODE "

            sdp.SelectCommand.Parameters.AddWithValue("@CUST_CODE", CustCode)
            sdp.SelectCommand.Parameters.AddWithValue("@BRANCH_CODE", BranchCode)
            sdp.SelectCommand.Parameters.AddWithValue("@TRANS_TYPE", TransType)

            Dim dt As New DataTable
            sdp.Fill(dt)
            LueTRANS_NO.Properties.DataSource = dt
            LueTRANS_NO.Properties.DisplayMember = "TRANS_NO"
            LueTRANS_NO.Properties.ValueMember = "TRANS_NO"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the header fields from the bill whose number is in TbxBILL_NO and returns True only
    ''' when a row was found. It also enables BtnAddRow, so lines can only be added to a bill that
    ''' exists. Closing the connection in Finally also closes the reader.
    ''' </summary>
    Private Function LoadHeader() As Boolean
        Dim found As Boolean = False

        Try
            sqlconn.Open()
            Dim oCmd As SqlCommand = sqlconn.CreateCommand

            ' DISTINCT folds the per-item CS_BILL rows into one header, and only the first row is
            ' read. Style 103 gives the date as dd/mm/yyyy text. That text is later passed through
            ' DateFunction.ThDate2DBDate when saving or deleting.
            oCmd.CommandText = " SELECT DISTINCT B.BILL_NO, CONVERT(VARCHAR(10),B.BILL_DATE,103) BILL_DATE " & _
                               " , B.BILL_TYPE , B.CUST_CODE, B.BRANCH_CODE " & _
                               " FROM CS_BILL B" & _
                               " WHERE B.BILL_NO = @BILL_NO "
            oCmd.Parameters.AddWithValue("@BILL_NO", TbxBILL_NO.Text.Trim)
            Dim oDR As SqlDataReader = oCmd.ExecuteReader

            If oDR.Read Then
                TbxBILL_NO.Text = oDR("BILL_NO").ToString
                TbxBILL_DATE.Text = oDR("BILL_DATE").ToString
                LueBRANCH_CODE.EditValue = oDR("BRANCH_CODE")
                LueBILL_TYPE.EditValue = oDR("BILL_TYPE")

                LueCUST_CODE.EditValue = oDR("CUST_CODE")
                BtnAddRow.Enabled = True

                found = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return found
    End Function
    ''' <summary>
    ''' Reloads the current bill's lines ordered by BILL_ITEM. Clear runs before Fill, so the grid
    ''' holds only fresh rows rather than adding to old ones. The inner join skips cancelled
    ''' invoices, so a line whose invoice was cancelled is not shown.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim sdp As New SqlDataAdapter
            sdp.SelectCommand = sqlconn.CreateCommand

            sdp.SelectCommand.CommandText = " SELECT B.BILL_NO, B.BILL_ITEM " & _
                                            " , I.TRANS_NO, I.TRANS_TYPE " & _
                                            " , (I.TRANS_AMT+I.VAT_AMT) AMOUNT " & _
                                            " FROM CS_INVOICE_NEW I, CS_BILL B " & _
                                            " WHERE I.TRANS_TYPE = B.TRANS_TYPE " & _
                                            " AND I.TRANS_NO = B.TRANS_NO  " & _
                                            " AND I.CANCEL_FLAG IS NULL " & _
                                            " AND B.BILL_NO = @BILL_NO " & _
                                            " ORDER BY B.BILL_ITEM "


            sdp.SelectCommand.Parameters.AddWithValue("@BILL_NO", TbxBILL_NO.Text.Trim)

            DataTable1.Clear()
            sdp.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only while the form is open in the designer.
        If DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP34_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        MainMenu.mnuCSP34.Enabled = True
    End Sub
    Private Sub CSP34_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ' The lookups must be bound before clearing, so that ClearControl resets edit values on
        ' controls that already have data sources.
        ClearControl()
    End Sub
    Private Sub LueBILL_TYPE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueBILL_TYPE.EditValueChanged
        If LueBILL_TYPE.EditValue <> "" Then
            TbxBILL_REM.Text = LueBILL_TYPE.GetColumnValue("BILL_REM")
        Else
            TbxBILL_REM.Text = ""
        End If
    End Sub
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue <> "" Then
            TbxCUST_NAME.Text = Convert.ToString(LueCUST_CODE.GetColumnValue("CUST_NAME"))
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub
    Private Sub TbxBILL_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxBILL_NO.Leave
        ' The screen is always cleared first, so a number that is not found leaves no stale header
        ' or lines behind. A blank number stops here.
        ClearControl()

        If TbxBILL_NO.Text.Trim <> "" Then

            If LoadHeader() Then
                LoadTable()
            Else
                MsgBox("ไม่มีเลขที่ใบวางบิลนี้")
                TbxBILL_NO.Focus()
            End If
        End If


    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        ' Delete is allowed only while a real grid row has focus. An empty grid reports
        ' InvalidRowHandle.
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            BtnDelRow.Enabled = True
        Else
            BtnDelRow.Enabled = False
        End If
    End Sub
    Private Sub LueTRANS_TYPE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueTRANS_TYPE.EditValueChanged
        ' Changing the type fetches the candidate list again for the current customer and branch.
        ' Nothing is replaced with "" so that AddWithValue never receives a null value. The
        ' selected number and the amount are then reset, because the old number may not be in the
        ' new list.
        GenResTransNo(IIf(LueCUST_CODE.EditValue Is Nothing, "", LueCUST_CODE.EditValue), _
                      IIf(LueBRANCH_CODE.EditValue Is Nothing, "", LueBRANCH_CODE.EditValue), _
                      IIf(LueTRANS_TYPE.EditValue Is Nothing, "", LueTRANS_TYPE.EditValue))
        LueTRANS_NO.EditValue = Nothing
        TbxAMOUNT.EditValue = 0
    End Sub
    Private Sub LueTRANS_NO_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueTRANS_NO.EditValueChanged
        If LueTRANS_NO.EditValue IsNot Nothing Then
            TbxAMOUNT.EditValue = LueTRANS_NO.GetColumnValue("AMOUNT")
        Else
            TbxAMOUNT.EditValue = 0
        End If
    End Sub
    Private Function ValidateRow() As Boolean
        ' Find with a type-then-number array needs DataTable1's primary key to be those two
        ' columns in that order. A match means the invoice is already on this bill.
        Dim dr As DataRow = Me.DataTable1.Rows.Find(New String() {LueTRANS_TYPE.EditValue, LueTRANS_NO.EditValue})

        ' The checks run in order: type chosen, number chosen, then not already in the table. Only
        ' the first failing check shows its message.
        If LueTRANS_TYPE.EditValue Is Nothing Then
            MsgBox("กรุณาระบุ ประเภท ก่อน")
            Return False
        ElseIf LueTRANS_NO.EditValue Is Nothing Then
            MsgBox("กรุณาระบุ เลขที่ ก่อน")
            Return False
        ElseIf dr IsNot Nothing Then
            MsgBox("เลขที่นี้มีอยู่ตารางแล้ว")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Sends the bill header plus the chosen type and number to CSP34_SAVE along with
    ''' Configuration.LoginUser. found becomes True only after ExecuteNonQuery succeeds, so a failed
    ''' save leaves the grid unreloaded.
    ''' </summary>
    Private Sub BtnAddRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddRow.Click
        If ValidateRow() Then
            Dim found As Boolean = False
            Try
                sqlconn.Open()
                Dim cmd As New SqlClient.SqlCommand With {.CommandType = CommandType.StoredProcedure, _
                                                          .CommandText = "[CSP34_SAVE]", _
                                                          .Connection = sqlconn}
                cmd.Parameters.AddWithValue("@P_BILL_NO", TbxBILL_NO.Text.Trim)
                cmd.Parameters.AddWithValue("@P_BILL_DATE", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
                cmd.Parameters.AddWithValue("@P_BILL_TYPE", LueBILL_TYPE.EditValue)
                cmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
                cmd.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
                cmd.Parameters.AddWithValue("@P_TRANS_TYPE", LueTRANS_TYPE.EditValue)
                cmd.Parameters.AddWithValue("@P_TRANS_NO", LueTRANS_NO.EditValue)
                cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                cmd.ExecuteNonQuery()
                MsgBox("เพิ่มข้อมูลเรียบร้อยแล้ว")
                found = True

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If found Then
                LoadTable()
            End If
        End If
    End Sub
    Private Sub BtnDelRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelRow.Click
        Dim found As Boolean = False
        ' Works on the focused grid row, which the FocusedRowChanged handler makes sure is valid
        ' before this button is enabled.
        Dim drv As DataRowView = CType(GridView1.GetRow(GridView1.FocusedRowHandle), System.Data.DataRowView)

        'Check RCV_FLAG
        Try
            sqlconn.Open()

            Dim oCmd As SqlCommand = sqlconn.CreateCommand
            oCmd.CommandText = " SELECT I.TRANS_NO, I.TRANS_TYPE " & _
                                " , (I.TRANS_AMT+I.VAT_AMT) AMOUNT " & _
                                " , I.CANCEL_FLAG, I.BRANCH_CODE, I.CUST_CODE " & _
                                " , I.BILL_NO, I.RCV_FLAG " & _
                                " FROM CS_INVOICE_NEW I " & _
                                " WHERE I.TRANS_TYPE = @TRANS_TYPE " & _
                                " AND I.TRANS_NO = @TRANS_NO "

            oCmd.Parameters.AddWithValue("@TRANS_TYPE", drv.Row("TRANS_TYPE"))
            oCmd.Parameters.AddWithValue("@TRANS_NO", drv.Row("TRANS_NO"))
            Dim oDR As SqlDataReader = oCmd.ExecuteReader

            If oDR.Read Then
                ' An RCV_FLAG of "*" blocks the delete. Return inside Try still runs Finally, so
                ' the connection is closed and CSP34_DELETE is never called. If no invoice row is
                ' found, the delete goes ahead.
                If oDR("RCV_FLAG").ToString = "*" Then
                    MsgBox("เลขที่ " & drv.Row("TRANS_NO").ToString & " ได้รับชำระแล้ว ยกเลิกไม่ได้")
                    Return
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            ' Passes the same parameter shape as CSP34_SAVE, but takes the type and number from
            ' the focused grid row instead of the lookups.
            Dim cmd As New SqlClient.SqlCommand With {.CommandType = CommandType.StoredProcedure, _
                                                      .CommandText = "[CSP34_DELETE]", _
                                                      .Connection = sqlconn}
            cmd.Parameters.AddWithValue("@P_BILL_NO", TbxBILL_NO.Text.Trim)
            cmd.Parameters.AddWithValue("@P_BILL_DATE", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
            cmd.Parameters.AddWithValue("@P_BILL_TYPE", LueBILL_TYPE.EditValue)
            cmd.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            cmd.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
            cmd.Parameters.AddWithValue("@P_TRANS_TYPE", drv.Row("TRANS_TYPE"))
            cmd.Parameters.AddWithValue("@P_TRANS_NO", drv.Row("TRANS_NO"))
            cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            found = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If found Then
            LoadTable()
        End If

    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Unlike ClearControl alone, this also blanks the bill number and puts focus back on it,
        ' returning the form to its starting state.
        TbxBILL_NO.Text = ""
        TbxBILL_NO.Focus()
    End Sub

End Class
