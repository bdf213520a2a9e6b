' Drives a form for entering the purchase costs of one invoice and printing two monthly reports.
' Leaving the invoice box clears the form and loads the header fields into text boxes and the item
' lines into DataTable1. Items come from the saved item table when a saved header exists,
' otherwise from received mother coils with zero costs. Grid edits recompute each line's total and
' unit cost. Saving validates the header, then writes the header and every line in one transaction
' and reloads, while delete and the report buttons act on the invoice number or year and month
' boxes.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Windows
Public Class CSP55A

    ''' <summary>
    ''' One connection shared by every method; each one opens it and closes it in a Finally, so it
    ''' must be closed before the next Open or that call throws.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        GetSummaryColumn = 0.0R
        For Each dr As DataRow In Dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                GetSummaryColumn = GetSummaryColumn + Val(dr(ColumnName).ToString)
            End If
        Next
        Return GetSummaryColumn
    End Function

    ''' <summary>
    ''' Resets every field except the invoice number and the second report's year and month, which
    ''' lets a caller reload the same invoice right after clearing. Year and month return to today's
    ''' date.
    ''' </summary>
    Private Sub ClearControl()
        TbxREPORT_NO.Text = ""
        TbxMAKER.Text = ""
        TbxLCNO.Text = ""
        TbxVESSEL_NAME.Text = ""
        TbxMARK_NOS.Text = ""
        TbxTotalWT.EditValue = 0
        TbxTotalAmt.EditValue = 0.0
        TbxTotalTax.EditValue = 0.0
        TbxYEAR.Text = DateTime.Now.Year.ToString
        TbxMONTH.Text = DateTime.Now.Month.ToString
        DataSet1.Clear()

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

        ReportViewerMini2.ClearReport()
        ReportViewerMini2.Refresh()
    End Sub

    ''' <summary>
    ''' Fills the form for the invoice number in TbxINVOICE_NO; a found header sets success, which
    ''' chooses which item query feeds DataTable1.
    ''' </summary>
    Private Sub LoadInvoiceData()
        Dim success As Boolean = False

        Try
            ' The reader is never closed explicitly; closing the connection in Finally ends it
            ' before the item query runs.
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' ISNULL turns missing totals into 0, and style 103 renders UPDATE_TIME as dd/mm/yyyy
            ' text.
            sqlcomm.CommandText = " SELECT [INVOICE_NO], [REPORT_NO], [MAKER_NAME], [LC_NO], [VESSEL_NAME], [MARK_NOS]  " & vbCrLf _
                                & " " & vbTab & ",ISNULL(TOTAL_QTY,0) TOTAL_QTY, ISNULL(TOTAL_WT,0) TOTAL_WT, ISNULL(TOTAL_AMOUNT,0) TOTAL_AMOUNT, ISNULL(TOTAL_TAX,0) TOTAL_TAX " & vbCrLf _
                                & " " & vbTab & ", [USER_ID], CONVERT(VARCHAR(10), UPDATE_TIME, 103)  UPDATE_TIME " & vbCrLf _
                                & " FROM [CS_PURCHASE_FG] " & vbCrLf _
                                & " WHERE INVOICE_NO = @INVOICE_NO "
            sqlcomm.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)
            Dim R As SqlDataReader = sqlcomm.ExecuteReader
            If R.Read Then
                ' Rewrites the box with the stored invoice number, replacing the trimmed input
                ' with the value from the table.
                TbxINVOICE_NO.Text = R("INVOICE_NO").ToString
                TbxREPORT_NO.Text = R("REPORT_NO").ToString
                TbxMAKER.Text = R("MAKER_NAME").ToString
                TbxLCNO.Text = R("LC_NO").ToString
                TbxVESSEL_NAME.Text = R("VESSEL_NAME").ToString
                TbxMARK_NOS.Text = R("MARK_NOS").ToString

                TbxTotalWT.EditValue = Val(R("TOTAL_WT").ToString)
                TbxTotalAmt.EditValue = Val(R("TOTAL_AMOUNT").ToString)
                TbxTotalTax.EditValue = Val(R("TOTAL_TAX").ToString)
                TbxUserID.Text = R("USER_ID").ToString
                TbxUpdateTime.Text = R("UPDATE_TIME").ToString
                success = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Both branches run with the connection closed; SqlDataAdapter.Fill opens it for the query
        ' and closes it again.
        If success Then
            Try
                Dim sqlDa As New SqlDataAdapter
                sqlDa.SelectCommand = sqlconn.CreateCommand
                sqlDa.SelectCommand.CommandText = " SELECT [INVOICE_NO], [MAT_NO], [MAT_ABV], CONVERT(VARCHAR(10), IN_DATE, 103) IN_DATE, [MAT_CODE], [MAT_SPEC], [SIZE] " & vbCrLf _
                                                & " " & vbTab & ", ISNULL(QTY,0) QTY, ISNULL(WT,0) WT, ISNULL(AMOUNT,0) AMOUNT, ISNULL(TAX,0) TAX, ISNULL(FREIGHT,0) FREIGHT " & vbCrLf _
                                                & " " & vbTab & ", ISNULL(TOTAL_AMT,0) TOTAL_AMT, ISNULL(MATERIAL_COST,0) MATERIAL_COST " & vbCrLf _
                                                & " " & vbTab & ", [USER_ID], CONVERT(VARCHAR(10), UPDATE_TIME, 103)  UPDATE_TIME  " & vbCrLf _
                                                & " FROM [CS_PURCHASE_FG_ITEM] " & vbCrLf _
                                                & " WHERE INVOICE_NO = @INVOICE_NO "
                sqlDa.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)

                ' Cleared first because Fill merges rows into whatever DataTable1 already holds.
                DataTable1.Clear()
                sqlDa.Fill(DataTable1)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' No saved header: lines are prefilled from mother coils of receipt type '1' whose
            ' contract number equals the invoice number. Costs start at 0 for the user to key in,
            ' and rows are ordered by abbreviation, spec and size.
            Try
                Dim sqlDa As New SqlDataAdapter
                sqlDa.SelectCommand = sqlconn.CreateCommand
                sqlDa.SelectCommand.CommandText = " SELECT MC.MAT_NO, M.MAT_ABV, CONVERT(VARCHAR(10), MC.IN_DATE, 103) IN_DATE, MC.MAT_CODE, M.MAT_SPEC, MC.[SIZE], MC.IN_QTY QTY, MC.IN_WT WT " & vbCrLf _
                                                & " " & vbTab & ", 0 AMOUNT, 0 TAX, 0 TOTAL_AMT, 0 MATERIAL_COST " & vbCrLf _
                                                & " FROM CS_MOTHER_COIL MC, CS_MATERIAL M  " & vbCrLf _
                                                & " WHERE MC.MAT_CODE = M.MAT_CODE AND MC.IN_TYPE = '1' " & vbCrLf _
                                                & " AND MC.CONTRACT_NO = @INVOICE_NO " & vbCrLf _
                                                & " ORDER BY M.MAT_ABV, M.MAT_SPEC, MC.[SIZE] "
                sqlDa.SelectCommand.Parameters.AddWithValue("@INVOICE_NO", TbxINVOICE_NO.Text.Trim)

                DataTable1.Clear()
                sqlDa.Fill(DataTable1)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first failing check and focuses that box, so at most one message is
    ''' shown per click.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxINVOICE_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อนสั่งบันทึก")
            TbxINVOICE_NO.Focus()
            Return False
        End If
        ' The weight and amount boxes are compared against 0 directly, so a cleared form (both set
        ' to 0 by ClearControl) cannot be saved.
        If TbxTotalWT.EditValue = 0 Then
            MsgBox("กรุณากรอก Total Weight ก่อนสั่งบันทึก")
            TbxTotalWT.Focus()
            Return False
        End If
        If TbxTotalAmt.EditValue = 0 Then
            MsgBox("กรุณากรอก Total Amount ก่อนสั่งบันทึก")
            TbxTotalAmt.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes the header and then each item line inside one transaction. Commit is reached only
    ''' when every call succeeds; if any call throws, closing the connection in Finally discards the
    ''' uncommitted work.
    ''' </summary>
    Private Sub SaveData()
        Dim Success As Boolean = False
        Try
            sqlconn.Open()

            Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.Transaction = sqlTrans
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP55A_SAVE]"
            sqlcomm.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text.Trim)
            ' A blank text box is sent as DBNull rather than an empty string.
            sqlcomm.Parameters.AddWithValue("@P_REPORT_NO", IIf(TbxREPORT_NO.Text.Trim = "", System.DBNull.Value, TbxREPORT_NO.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_MAKER_NAME", IIf(TbxMAKER.Text.Trim = "", System.DBNull.Value, TbxMAKER.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_LC_NO", IIf(TbxLCNO.Text.Trim = "", System.DBNull.Value, TbxLCNO.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_VESSEL_NAME", IIf(TbxVESSEL_NAME.Text.Trim = "", System.DBNull.Value, TbxVESSEL_NAME.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_MARK_NOS", IIf(TbxMARK_NOS.Text.Trim = "", System.DBNull.Value, TbxMARK_NOS.Text.Trim))
            ' A missing edit value is sent as 0.
            sqlcomm.Parameters.AddWithValue("@P_TOTAL_WT", IIf(TbxTotalWT.EditValue Is Nothing, 0, TbxTotalWT.EditValue))
            sqlcomm.Parameters.AddWithValue("@P_TOTAL_AMOUNT", IIf(TbxTotalAmt.EditValue Is Nothing, 0, TbxTotalAmt.EditValue))
            sqlcomm.Parameters.AddWithValue("@P_TOTAL_TAX", IIf(TbxTotalTax.EditValue Is Nothing, 0, TbxTotalTax.EditValue))
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()

            Dim sqlcommI As SqlCommand = sqlconn.CreateCommand
            sqlcommI.Transaction = sqlTrans
            sqlcommI.CommandType = CommandType.StoredProcedure
            sqlcommI.CommandText = "[CSP55A_ITEM_SAVE]"
            sqlcommI.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text.Trim)
            ' Item parameters are declared once without values and refilled for each row below, so
            ' one command serves all lines.
            sqlcommI.Parameters.Add("@P_ITEM", SqlDbType.Int)
            sqlcommI.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_MAT_ABV", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_IN_DATE", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
            sqlcommI.Parameters.Add("@P_QTY", SqlDbType.Int)
            sqlcommI.Parameters.Add("@P_WT", SqlDbType.Int)
            sqlcommI.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)
            sqlcommI.Parameters.Add("@P_TAX", SqlDbType.Decimal)
            sqlcommI.Parameters.Add("@P_FREIGHT", SqlDbType.Decimal)
            sqlcommI.Parameters.Add("@P_TOTAL_AMT", SqlDbType.Decimal)
            sqlcommI.Parameters.Add("@P_MATERIAL_COST", SqlDbType.Decimal)
            sqlcommI.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            ' Item numbers follow row positions, so a deleted row leaves a gap: with three rows
            ' and the second deleted, lines are saved as items 1 and 3.
            For i As Integer = 1 To DataTable1.Rows.Count
                ' Skipping is needed because reading fields of a deleted DataRow throws.
                If DataTable1.Rows(i - 1).RowState = DataRowState.Deleted Then Continue For
                sqlcommI.Parameters("@P_ITEM").Value = i
                sqlcommI.Parameters("@P_MAT_NO").Value = DataTable1.Rows(i - 1)("MAT_NO")
                sqlcommI.Parameters("@P_MAT_ABV").Value = DataTable1.Rows(i - 1)("MAT_ABV")
                ' IN_DATE was loaded as dd/mm/yyyy text and is passed through
                ' DateFunction.ThDate2DBDate before being sent.
                sqlcommI.Parameters("@P_IN_DATE").Value = DateFunction.ThDate2DBDate(DataTable1.Rows(i - 1)("IN_DATE").ToString)
                sqlcommI.Parameters("@P_MAT_CODE").Value = DataTable1.Rows(i - 1)("MAT_CODE")
                sqlcommI.Parameters("@P_MAT_SPEC").Value = DataTable1.Rows(i - 1)("MAT_SPEC")
                sqlcommI.Parameters("@P_SIZE").Value = DataTable1.Rows(i - 1)("SIZE")
                sqlcommI.Parameters("@P_QTY").Value = DataTable1.Rows(i - 1)("QTY")
                sqlcommI.Parameters("@P_WT").Value = DataTable1.Rows(i - 1)("WT")
                sqlcommI.Parameters("@P_AMOUNT").Value = DataTable1.Rows(i - 1)("AMOUNT")
                sqlcommI.Parameters("@P_TAX").Value = DataTable1.Rows(i - 1)("TAX")
                sqlcommI.Parameters("@P_FREIGHT").Value = DataTable1.Rows(i - 1)("FREIGHT")
                sqlcommI.Parameters("@P_TOTAL_AMT").Value = DataTable1.Rows(i - 1)("TOTAL_AMT")
                sqlcommI.Parameters("@P_MATERIAL_COST").Value = DataTable1.Rows(i - 1)("MATERIAL_COST")
                sqlcommI.ExecuteNonQuery()
            Next

            sqlTrans.Commit()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Success = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Reload happens outside the Try, after the connection is closed, because LoadInvoiceData
        ' opens it again; clearing first drops edits so the form shows what was stored.
        If Success Then
            ClearControl()
            LoadInvoiceData()
        End If
    End Sub

    Private Sub CSP55A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's menu entry on MainMenu when the form closes.
        MainMenu.mnuCSP55A.Enabled = True
    End Sub

    Private Sub CSP55A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxYEAR.Text = DateTime.Now.Year.ToString
        TbxMONTH.Text = DateTime.Now.Month.ToString

        ' Hands the shared connection and the INVOICE_NO column of CS_PURCHASE_FG to the invoice
        ' box.
        TbxINVOICE_NO.InitControl(sqlconn, "INVOICE_NO", "CS_PURCHASE_FG")

        ClearControl()
    End Sub

    ''' <summary>
    ''' Clears before loading, so a blank or unknown invoice still leaves no data from the previous
    ''' one on screen.
    ''' </summary>
    Private Sub TbxINVOICE_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINVOICE_NO.Leave
        ClearControl()
        If TbxINVOICE_NO.Text.Trim <> "" Then
            LoadInvoiceData()
        End If
    End Sub

    ''' <summary>
    ''' Keeps each line's derived costs in step when AMOUNT, TAX or FREIGHT is edited.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("AMOUNT") Or e.Column Is GridView1.Columns("TAX") Or e.Column Is GridView1.Columns("FREIGHT") Then
            Dim dr As DataRow = Nothing
            ' The new-item row has no index in DataTable1, so its DataRow is taken from the view;
            ' other rows are mapped from the grid handle to their DataTable1 position, which stays
            ' correct when the grid is sorted.
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                dr = GridView1.GetDataRow(e.RowHandle)
            Else
                dr = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' Example: AMOUNT 1000, TAX 70 and FREIGHT 30.5 give TOTAL_AMT 1100.5, and with WT
            ' 500, MATERIAL_COST is 1100.5 / 500 = 2.201.
            Dim TotalAmt As Decimal = Val(dr("AMOUNT").ToString) + Val(dr("TAX").ToString) + Val(dr("FREIGHT").ToString)
            dr("TOTAL_AMT") = Math.Round(TotalAmt, 2).ToString

            ' With zero weight the unit cost is left unchanged, which avoids dividing by zero.
            If Val(dr("WT").ToString) <> 0 Then
                Dim AvgCost As Decimal = Val(dr("TOTAL_AMT").ToString) / Val(dr("WT").ToString)
                dr("MATERIAL_COST") = Math.Round(AvgCost, 3).ToString
            End If

        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' SaveData runs only after ValidateSave passes.
        If ValidateSave() Then
            SaveData()
        End If
    End Sub

    ''' <summary>
    ''' Also empties the invoice number, which ClearControl leaves in place, and returns focus there
    ''' for the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        TbxINVOICE_NO.Text = ""
        TbxINVOICE_NO.Focus()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If TbxINVOICE_NO.Text.Trim = "" Then
            MsgBox("ยังไม่ได้ระบุ Invoice No. ที่ต้องการลบ")
            TbxINVOICE_NO.Focus()
            Exit Sub
        End If

        ' The confirmation's default button is the second one (No), so pressing Enter does not
        ' delete.
        If MessageBox.Show("ต้องการลบข้อมูล " & TbxINVOICE_NO.Text & " หรือไม่?", "ยืนยันการลบข้อมูล", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.CommandText = "[CSP55A_DELETE]"
                ' Unlike save and load, the invoice number is passed here without trimming.
                sqlcomm.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text)
                sqlcomm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                sqlcomm.ExecuteNonQuery()
                ' The form is cleared only after the procedure returns without error; on failure
                ' the data stays on screen with the message.
                ClearControl()
                TbxINVOICE_NO.Text = ""
                TbxINVOICE_NO.Focus()
                MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the first report from scratch on each click so no earlier parameters carry over.
    ''' Year and month are passed as text from the main year and month boxes.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        Try
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()

            ReportViewerMini1.InitReport(New CSR55A())

            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("MONTH", TbxMONTH.Text.Trim)

            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the first report, but it uses CSR55B, the second viewer and its own year
    ''' and month boxes, which ClearControl does not reset.
    ''' </summary>
    Private Sub BtnView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView2.Click
        Try
            ReportViewerMini2.ClearReport()
            ReportViewerMini2.Refresh()

            ReportViewerMini2.InitReport(New CSR55B())

            ReportViewerMini2.AddParameterWithValue("YEAR", TbxCSR55BYEAR.Text.Trim)
            ReportViewerMini2.AddParameterWithValue("MONTH", TbxCSR55BMONTH.Text.Trim)

            ReportViewerMini2.ViewReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
