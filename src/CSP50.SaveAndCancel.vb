' These are the event handlers of a DevExpress form that edits per-customer amounts for one
' branch, year and month. Moving the focus in the grid copies the focused row's values into the
' detail editors. Cancel deletes the stored records for the period after a Yes/No confirmation.
' Save runs one transaction that deletes the period and then inserts every row of DataTable1
' again. Both database handlers share the form-level sqlconn: each opens it at the start and
' closes it in Finally, so it must be closed whenever a handler begins.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository

Partial Public Class CSP50
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Clears the detail editors first so that no value from the previously focused row is left
    ''' behind, then fills them from the newly focused row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ClearCustomerDetail()
        ' GridControl.InvalidRowHandle is the handle reported when no row is focused. In
        ' that case the detail fields stay as cleared above.
        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            ' The code and name fields go through ToString, so a DBNull cell shows as an empty
            ' string. The amount editors below get the raw cell value through EditValue with no
            ' conversion.
            TbxCUST_CODE.Text = GridView1.GetFocusedRowCellValue("CUST_CODE").ToString
            TbxCUST_NAME.Text = GridView1.GetFocusedRowCellValue("CUST_NAME").ToString
            TbxCREDIT.Text = GridView1.GetFocusedRowCellValue("CREDIT").ToString
            TbxOWN_MC_AMT.EditValue = GridView1.GetFocusedRowCellValue("OWN_MC_AMT")
            TbxOWN_FG_AMT.EditValue = GridView1.GetFocusedRowCellValue("OWN_FG_AMT")
            TbxOWN_DN_AMT.EditValue = GridView1.GetFocusedRowCellValue("OWN_DN_AMT")
            TbxOWN_CN_AMT.EditValue = GridView1.GetFocusedRowCellValue("OWN_CN_AMT")
            TbxOWN_GI_AMT.EditValue = GridView1.GetFocusedRowCellValue("OWN_GI_AMT")
            TbxTOTAL_OWN_AMT.EditValue = GridView1.GetFocusedRowCellValue("TOTAL_OWN_AMT")
            TbxCON_MC_AMT.EditValue = GridView1.GetFocusedRowCellValue("CON_MC_AMT")
            TbxCON_FG_AMT.EditValue = GridView1.GetFocusedRowCellValue("CON_FG_AMT")
            TbxCON_DN_AMT.EditValue = GridView1.GetFocusedRowCellValue("CON_DN_AMT")
            TbxCON_CN_AMT.EditValue = GridView1.GetFocusedRowCellValue("CON_CN_AMT")
            TbxTOTAL_CON_AMT.EditValue = GridView1.GetFocusedRowCellValue("TOTAL_CON_AMT")
            TbxTOTAL_ALL_AMT.EditValue = GridView1.GetFocusedRowCellValue("TOTAL_ALL_AMT")
        End If
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        If MessageBox.Show("ต้องการลบข้อมูลทั้งหมดหรือไม่?", "ยืนยันการลบข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                ' In ADO.NET, Open throws if the connection is already open. The Catch below
                ' reports that like any other failure, and Finally still closes the connection.
                sqlconn.Open()
                Dim command As SqlCommand = sqlconn.CreateCommand
                command = sqlconn.CreateCommand
                command.CommandType = CommandType.StoredProcedure
                command.CommandText = "[CSP50_DELETE]"
                command.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
                command.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text)
                command.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text)
                command.Parameters.AddWithValue("@P_CUST_CODE", DBNull.Value)
                command.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                command.ExecuteNonQuery()
                ' This line is reached only after ExecuteNonQuery succeeds, so after a failed
                ' delete the form keeps its values for another attempt.
                ClearControl()
                MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' Set only after Commit, so the clear and reload at the end run only for a successful save
        ' and only after Finally has closed sqlconn.
        Dim SaveAndExitFlag As Boolean = False
        Try
            sqlconn.Open()
            ' The delete and every insert are enlisted in this transaction, so the delete is
            ' committed only together with all the inserted rows.
            Dim transaction As SqlTransaction = sqlconn.BeginTransaction()
            Dim command As SqlCommand = sqlconn.CreateCommand
            'Delete
            command.Transaction = transaction
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = "[CSP50_DELETE]"
            command.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
            command.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text)
            command.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text)
            command.Parameters.AddWithValue("@P_CUST_CODE", DBNull.Value)
            command.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            command.ExecuteNonQuery()
            Dim insert_command As SqlCommand = sqlconn.CreateCommand
            'Insert
            insert_command.Transaction = transaction
            insert_command.CommandType = CommandType.StoredProcedure
            insert_command.CommandText = "[CSP50_SAVE]"
            insert_command.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
            insert_command.Parameters.AddWithValue("@P_YEAR", TbxYEAR.Text)
            insert_command.Parameters.AddWithValue("@P_MONTH", TbxMONTH.Text)
            insert_command.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' The per-row parameters are declared once with their SQL types and reassigned on each
            ' pass of the loop. The four added above with AddWithValue keep the same values for
            ' every row.
            insert_command.Parameters.Add("@P_CUST_CODE", SqlDbType.VarChar, 50)
            insert_command.Parameters.Add("@P_OWN_MC_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_OWN_FG_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_OWN_DN_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_OWN_CN_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_OWN_GI_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_CON_MC_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_CON_FG_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_CON_DN_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_CON_CN_AMT", SqlDbType.Decimal)
            insert_command.Parameters.Add("@P_PLAN_BILL_DATE", SqlDbType.VarChar, 50)
            insert_command.Parameters.Add("@P_PLAN_PAYMENT_DATE", SqlDbType.VarChar, 50)
            insert_command.Parameters.Add("@P_CASH_FLOW_DATE", SqlDbType.VarChar, 50)
            insert_command.Parameters.Add("@P_CASH_FLOW_AMT", SqlDbType.Decimal)

            ' Each row in DataTable1 produces one CSP50_SAVE call. With an empty table, only the
            ' delete is committed.
            For Each row As DataRow In DataTable1.Rows
                insert_command.Parameters("@P_CUST_CODE").Value = row("CUST_CODE")
                insert_command.Parameters("@P_OWN_MC_AMT").Value = row("OWN_MC_AMT")
                insert_command.Parameters("@P_OWN_FG_AMT").Value = row("OWN_FG_AMT")
                insert_command.Parameters("@P_OWN_DN_AMT").Value = row("OWN_DN_AMT")
                insert_command.Parameters("@P_OWN_CN_AMT").Value = row("OWN_CN_AMT")
                insert_command.Parameters("@P_OWN_GI_AMT").Value = row("OWN_GI_AMT")
                insert_command.Parameters("@P_CON_MC_AMT").Value = row("CON_MC_AMT")
                insert_command.Parameters("@P_CON_FG_AMT").Value = row("CON_FG_AMT")
                insert_command.Parameters("@P_CON_DN_AMT").Value = row("CON_DN_AMT")
                insert_command.Parameters("@P_CON_CN_AMT").Value = row("CON_CN_AMT")
                ' An empty date, including DBNull whose ToString is an empty string, is sent as
                ' DBNull, and any other text is converted by ThDate2DBDate. IIf evaluates both
                ' branches, so ThDate2DBDate is also called with an empty string and must accept
                ' it without throwing.
                insert_command.Parameters("@P_PLAN_BILL_DATE").Value = IIf(row("PLAN_BILL_DATE").ToString = "", DBNull.Value, ThDate2DBDate(row("PLAN_BILL_DATE").ToString))
                insert_command.Parameters("@P_PLAN_PAYMENT_DATE").Value = IIf(row("PLAN_PAYMENT_DATE").ToString = "", DBNull.Value, ThDate2DBDate(row("PLAN_PAYMENT_DATE").ToString))
                insert_command.Parameters("@P_CASH_FLOW_DATE").Value = IIf(row("CASH_FLOW_DATE").ToString = "", DBNull.Value, ThDate2DBDate(row("CASH_FLOW_DATE").ToString))
                insert_command.Parameters("@P_CASH_FLOW_AMT").Value = row("CASH_FLOW_AMT")
                insert_command.ExecuteNonQuery()
            Next
            ' Commit runs only after every insert has returned, so an exception in any row skips
            ' it and the flag stays False.
            transaction.Commit()
            SaveAndExitFlag = True
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical)
        Finally
            sqlconn.Close()
        End Try
        ' The reload runs after the connection is closed and shows the rows as they were
        ' committed.
        If SaveAndExitFlag Then
            ClearControl()
            LoadData()
        End If
    End Sub

End Class
