''' <summary>
''' Loads a customer report into GridView1 and lets the user save edited remarks and export the
''' grid. Load calls InitControl, which fills the branch and customer lookups, and then
''' ClearControl, which sets the default filters. BtnView checks the filters and calls LoadData,
''' which fills DataTable1 from the stored procedure CSR41C_SELECT and captions the month columns
''' relative to the chosen month. BtnSave writes each Modified row back in one transaction through a
''' delete plus CSR41C_SAVE, then reloads. All database work goes through the shared sqlconn field,
''' which stays closed between calls.
''' </summary>
Public Class CSR41C_EXCEL
    ''' <summary>
    ''' Shared by every query on this form. The adapters in InitControl and LoadData open and close
    ''' it themselves inside Fill, while BtnSave opens it explicitly and closes it in its Finally
    ''' block.
    ''' </summary>
    Dim sqlconn As SqlClient.SqlConnection = New SqlClient.SqlConnection(GetAccountSqlConnString())

    ''' <summary>
    ''' Each lookup sits in its own Try, so a failure in the branch list still lets the customer
    ''' list load.
    ''' </summary>
    Private Sub InitControl()
        Try
            Dim Tbl As New DataTable
            Tbl.Columns.Add("BRANCH_CODE")
            Tbl.Columns.Add("BRANCH_NAME")
            ' "A" and "B" are pseudo-codes that are passed to the procedure like any real branch
            ' code. ClearControl selects "A" as the default.
            Tbl.Rows.Add(New String() {"A", "ALL EXC. BRANCH2"})
            Tbl.Rows.Add(New String() {"B", "ALL INC. BRANCH2"})
            Tbl.Rows.Add(New String() {"0", "Head Office"})
            Tbl.Rows.Add(New String() {"1", "BRANCH1"})
            Tbl.Rows.Add(New String() {"2", "BLANKING1"})
            Tbl.Rows.Add(New String() {"4", "BRANCH2"})
            Tbl.Rows.Add(New String() {"5", "BLANKING2"})
            Tbl.Rows.Add(New String() {"6", "MATERIAL BOI"})
            Tbl.Rows.Add(New String() {"8", "BOI AME"})
            Tbl.Rows.Add(New String() {"9", "BRIVAVIO@WG"})
            LueBRANCH_CODE.Properties.DataSource = Tbl
            ' Builds the dropdown columns from the table's columns, so both code and name show in
            ' the list.
            LueBRANCH_CODE.Properties.PopulateColumns()
            LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE.Properties.ValueMember = "BRANCH_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim sql As New SqlClient.SqlDataAdapter
            sql.SelectCommand = sqlconn.CreateCommand
            sql.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim Tbl As New DataTable
            Tbl.Columns.Add("CUST_CODE")
            Tbl.Columns.Add("CUST_NAME")
            ' This row is added before Fill so that code "0" exists in the lookup. ClearControl
            ' sets EditValue to "0", and that only displays if the row is present.
            Tbl.Rows.Add(New String() {"0", "ทั้งหมด"})
            ' Fill appends the query rows after the "0" row, matching the columns by name.
            sql.Fill(Tbl)

            LueCUST_CODE.Properties.DataSource = Tbl
            ' The lookup shows only the code. The name goes to TbxCUST_NAME through
            ' LueCUST_CODE_EditValueChanged.
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ClearControl()
        TbxMONTH.Text = Date.Now.Month.ToString
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxBDATE.Text = THDateNow()
        LueCUST_CODE.EditValue = "0"
        LueBRANCH_CODE.EditValue = "A"
        ' Empties every table in DataSet1, so no grid rows remain from an earlier view.
        DataSet1.Clear()
    End Sub


    ''' <summary>
    ''' Turns a month number that may have been pushed back a few months into a bracketed name. Zero
    ''' or negative values wrap by adding 12 once, so input from -11 to 12 maps to an index from 0
    ''' to 11. For example, Month -2 becomes 10, then index 9, which gives "[OCTOBER]".
    ''' </summary>
    Private Function GetMonthName(ByVal Month As Integer) As String
        Dim THM() As String = {"[JANUARY]", "[FEBRAURY]", "[MARCH]", "[APRIL]", "[MAY]", "[JUNE]", "[JULY]", "[AUGUST]", "[SEPTEMBER]", "[OCTOBER]", "[NOVEMBER]", "[DECEMBER]"}
        Dim n As Integer
        n = IIf(Month <= 0, Month + 12, Month) - 1
        Return THM(n)
    End Function

    Private Sub LoadData()
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ss As String = Val(TbxMONTH.Text.Trim).ToString("00")
            Dim yy As String = TbxYEAR.Text.Trim
            If TbxMONTH.Text.Trim = "12" Then
                ss = "01"
                yy = (Val(TbxYEAR.Text) + 1).ToString
            End If

            Dim sql As New SqlClient.SqlDataAdapter
            sql.SelectCommand = sqlconn.CreateCommand
            ' The timeout is in seconds and allows a long-running aging query.
            sql.SelectCommand.CommandTimeout = 6000
            sql.SelectCommand.CommandType = CommandType.StoredProcedure
            sql.SelectCommand.CommandText = "[CSR41C_SELECT]"
            ' Month and year go to the procedure as trimmed text, not as numbers.
            sql.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            sql.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sql.SelectCommand.Parameters.AddWithValue("@CUST_CODE", ParamValue(LueCUST_CODE.EditValue))
            sql.SelectCommand.Parameters.AddWithValue("@BRANCH_CODE", ParamValue(LueBRANCH_CODE.EditValue))
            sql.SelectCommand.Parameters.AddWithValue("@OPT1", RdoOPT1.EditValue)
            sql.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
            ' Without this Clear, Fill would add the new result to the rows of the previous view.
            DataTable1.Clear()
            sql.Fill(DataTable1)


            ' Val gives the month number used to step back through the captions. For example, with
            ' i = 2, MONTH1 is JANUARY, MONTH2 wraps from 0 to DECEMBER and MONTH3 wraps from -1
            ' to NOVEMBER.
            Dim i As Integer = Val(TbxMONTH.Text.Trim)
            GridView1.Columns("CUST_CODE").Caption = "CODE"
            GridView1.Columns("CONTI_SPOT").Caption = "CONTINUE/SPOT"
            GridView1.Columns("CUST_NAME").Caption = "CUSTOMER NAME"
            GridView1.Columns("APPLIED_DATE").Caption = "APPLIED DATE"
            GridView1.Columns("APPROVE_DATE").Caption = "APPROVED DATE"
            GridView1.Columns("VALIDITY_DATE").Caption = "VALIDITY DATE"
            GridView1.Columns("APPROVE_NAME").Caption = "APPROVER'S NAME"
            GridView1.Columns("CREDIT_TERM").Caption = "TERMS"
            GridView1.Columns("SALE_MANAGER").Caption = "SALE NAME"
            GridView1.Columns("CREDIT_LINE").Caption = "CREDIT LINE"
            GridView1.Columns("TOTAL_AMT").Caption = "SALES AMOUNT TOTAL"
            GridView1.Columns("OVER_CREDIT_LINE").Caption = "CREDIT BALANCE"
            GridView1.Columns("MONTH0_AMT").Caption = "CURRENT MONTH " & GetMonthName(i)
            GridView1.Columns("MONTH1_AMT").Caption = "CURRENT BELOW 31 DAYS " & GetMonthName(i - 1)
            GridView1.Columns("MONTH2_AMT").Caption = "31-60 DAYS " & GetMonthName(i - 2)
            GridView1.Columns("MONTH3_AMT").Caption = "61-90 DAYS " & GetMonthName(i - 3)
            GridView1.Columns("MONTH4_AMT").Caption = "91-120 DAYS " & GetMonthName(i - 4)
            GridView1.Columns("MONTH5_AMT").Caption = "121-150 DAYS " & GetMonthName(i - 5)
            GridView1.Columns("MONTH6_AMT").Caption = "151-180 DAYS " & GetMonthName(i - 6)
            GridView1.Columns("MONTH7_AMT").Caption = "181-" & Chr(156) & " DAYS " & GetMonthName(i - 7)
            GridView1.Columns("OVER_AMT").Caption = "OVER DUE DATE AMOUNT"

            GridView1.ExpandAllGroups()

            GridView1.BestFitColumns()
        Catch ex As Exception
            ' Resets the cursor before the message box so the wait cursor is not shown during the
            ' prompt. Finally resets it again on every path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Skinning is turned off only while the form is open in the designer.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub CSR41C_EXCEL_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main-menu entry for this form again once the form closes.
        MainMenu.mnuCSR41C_EXCEL.Enabled = True
    End Sub

    Private Sub CSR41C_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing Then
            ' GetColumnValue reads CUST_NAME from the selected row of the lookup's table. The "0"
            ' row returns the name text it was given in InitControl.
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME")
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order: month, year, branch, date. The first empty one shows a message,
    ''' moves focus there and skips LoadData. The customer is not checked because it always has a
    ''' value that defaults to "0".
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        If TbxMONTH.Text.Trim = "" Then
            MsgBox("กรุณาระบุเดือน")
            TbxMONTH.Focus()
            Exit Sub
        End If

        If TbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณาระบุปี")
            TbxYEAR.Focus()
            Exit Sub
        End If

        If LueBRANCH_CODE.EditValue Is Nothing Then
            MsgBox("กรุณาระบุสาขา")
            LueBRANCH_CODE.Focus()
            Exit Sub
        End If

        If TbxBDATE.Text.Trim = "" Then
            MsgBox("กรุณาระบุวันที่")
            TbxBDATE.Focus()
            Exit Sub
        End If

        LoadData()

    End Sub

    ''' <summary>
    ''' Only rows whose RowState is Modified are written. Fill leaves loaded rows Unchanged, so only
    ''' rows edited in the grid since the last load count.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If DataTable1.Rows.Count = 0 Then
            MsgBox("กรุณากรอกข้อมูลในตารางก่อน")
            Exit Sub
        End If

        Dim finished As Boolean = False
        Try
            sqlconn.Open()
            Dim sqltrans As SqlClient.SqlTransaction
            sqltrans = sqlconn.BeginTransaction
            Dim comm As SqlClient.SqlCommand

            comm = sqlconn.CreateCommand
            comm.Transaction = sqltrans
            ' The delete and every CSR41C_SAVE call share sqltrans. If anything throws, Commit is
            ' never reached, and closing the connection in Finally discards the open transaction.
            ' CUST_CODE is part of the delete key, so only the rows of the customers written back
            ' below are replaced.
            comm.CommandText = "delete CS_AGING WHERE MONTH = @p_MONTH AND YEAR = @p_YEAR AND BRANCH_CODE = @p_BRANCH_CODE AND OPT1 = @p_OPT1 AND BDATE = @p_BDATE AND CUST_CODE = @p_CUST_CODE "
            comm.Parameters.AddWithValue("@p_MONTH", TbxMONTH.Text.Trim)
            comm.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text.Trim)
            comm.Parameters.AddWithValue("@p_BRANCH_CODE", ParamValue(LueBRANCH_CODE.EditValue))
            comm.Parameters.AddWithValue("@p_OPT1", RdoOPT1.EditValue)
            comm.Parameters.AddWithValue("@p_BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
            ' Created without a value. The loop sets it for each row before the delete runs.
            comm.Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 20)

            Dim scmd As SqlClient.SqlCommand

            scmd = sqlconn.CreateCommand
            scmd.Transaction = sqltrans
            scmd.CommandType = CommandType.StoredProcedure
            scmd.CommandText = "[CSR41C_SAVE]"
            scmd.Parameters.AddWithValue("@p_MONTH", TbxMONTH.Text.Trim)
            scmd.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text.Trim)
            scmd.Parameters.AddWithValue("@p_BRANCH_CODE", ParamValue(LueBRANCH_CODE.EditValue))
            scmd.Parameters.AddWithValue("@p_OPT1", RdoOPT1.EditValue)
            scmd.Parameters.AddWithValue("@p_BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
            scmd.Parameters.Add("@p_CUST_CODE", SqlDbType.VarChar, 20)

            ' REMARK and CUST_CODE are the only parameters that change per row. The other filter
            ' values are bound once from the current controls.
            scmd.Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)

            scmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            ' For each modified row, that customer's old record for this filter set is deleted
            ' first, and then CSR41C_SAVE writes the row's remark under the same transaction.
            For Each dr As DataRow In DataTable1.Rows
                If dr.RowState = DataRowState.Modified Then
                    comm.Parameters("@p_CUST_CODE").Value = dr.Item("CUST_CODE")
                    comm.ExecuteNonQuery()
                    scmd.Parameters("@p_CUST_CODE").Value = dr.Item("CUST_CODE")
                    scmd.Parameters("@p_REMARK").Value = ParamText(dr.Item("REMARK").ToString)
                    scmd.ExecuteNonQuery()
                End If
            Next
            ' Resets every row to Unchanged, so a second click without new edits writes nothing.
            DataTable1.AcceptChanges()
            sqltrans.Commit()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            finished = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The grid is reloaded only after a successful commit. If an execute fails, the loop stops
        ' before AcceptChanges, so the edited rows keep their Modified state and stay on screen.
        If finished Then
            DataTable1.Clear()
            LoadData()
        End If

    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Writes the grid view as displayed, including the month captions set by LoadData, to
            ' the chosen file.
            GridView1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    ''' <summary>
    ''' Colours only VALIDITY_DATE cells, based on the validity_colour value in the same row. "R"
    ''' gives tomato, "Y" gives yellow, and any other value keeps the default appearance.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If e.Column.FieldName = "VALIDITY_DATE" Then
            Dim IsValid As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("validity_colour"))
            If IsValid = "R" Then
                e.Appearance.BackColor = Color.Tomato
            ElseIf IsValid = "Y" Then
                e.Appearance.BackColor = Color.Yellow
            End If
        End If
    End Sub

End Class
