' Edits and saves one invoice, together with its grid of pack-number lines held in DataTable1, and
' opens two printable reports for it. Grid events keep the lines consistent. Pack numbers are
' checked against finished-goods stock, rows are filled from that stock, and amounts are
' recalculated from price times quantity or weight. Each change then calls CalVATAmount. Every
' database step opens and closes the one shared sqlconn itself, so no step may run while another
' holds it open. SaveData writes the header first, then each line, then a lock record, all in one
' transaction.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Partial Public Class CSP10G_MST
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only after the commit succeeds. On any exception it shows the message and
    ''' returns False. The Finally block closes the connection on both paths.
    ''' </summary>
    Private Function SaveData() As Boolean
        SaveData = False
        Try
            sqlconn.Open()
            Dim sqlcomd1 As SqlCommand
            Dim sqlcomd2 As SqlCommand
            Dim sqlcomd3 As SqlCommand
            Dim sqlTran As SqlTransaction
            ' The header, item and lock commands all enlist in this one transaction, so nothing is
            ' committed unless all three steps run without error.
            sqlTran = sqlconn.BeginTransaction

            '****** 1. Header
            sqlcomd3 = sqlconn.CreateCommand
            sqlcomd3.CommandType = CommandType.StoredProcedure
            sqlcomd3.CommandText = "[CSP10G_SAVE1]"
            sqlcomd3.Transaction = sqlTran
            ' The header must run first: its output parameters overwrite TbxINV_NO and TbxRUNNING,
            ' and the item and lock steps read the invoice number back from TbxINV_NO after that.
            sqlcomd3.Parameters.AddWithValue("@P_INV_NO", GlobalFunction.ParamText(TbxINV_NO.Text))
            sqlcomd3.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text))
            sqlcomd3.Parameters.AddWithValue("@P_M_CODE", GlobalFunction.ParamText(TbxMAT_CODE.Text))
            sqlcomd3.Parameters.AddWithValue("@P_ORDER_NO", GlobalFunction.ParamText(TbxORDER_NO.Text))
            sqlcomd3.Parameters.AddWithValue("@P_CONTRACT_NO", GlobalFunction.ParamText(TbxCONTRACT_NO.Text))
            sqlcomd3.Parameters.AddWithValue("@P_TERM", GlobalFunction.ParamText(TbxCREDIT.Text)) 'TERM = CREDIT ที่เลือก
            sqlcomd3.Parameters.AddWithValue("@P_DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxDUE_DATE.Text)))
            sqlcomd3.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            sqlcomd3.Parameters.AddWithValue("@P_CUST_NAME", GlobalFunction.ParamText(TbxCUST_NAME.Text.Trim)) 'ชื่อลูกค้าตอนออก INV
            sqlcomd3.Parameters.AddWithValue("@P_INV_RUNNING", GlobalFunction.ParamText(TbxRUNNING.Text))
            sqlcomd3.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            ' Each flag is sent as "*" when checked and as a database null when not. The grid
            ' validation later tests CONSIGN_FLAG for null in the same way.
            sqlcomd3.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomd3.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomd3.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)

            ' Header totals are read from the grid's column summaries, so they match what the grid
            ' shows rather than being summed again here.
            sqlcomd3.Parameters.AddWithValue("@P_TOTAL_QTY", GridView1.Columns("INV_QTY").SummaryItem.SummaryValue)
            sqlcomd3.Parameters.AddWithValue("@P_TOTAL_WT", GridView1.Columns("INV_WT").SummaryItem.SummaryValue)
            sqlcomd3.Parameters.AddWithValue("@P_INV_AMT", GridView1.Columns("INV_AMT").SummaryItem.SummaryValue)
            ' CDec throws on an empty or non-numeric VAT box, and the Catch block turns that into
            ' an error message with nothing saved.
            sqlcomd3.Parameters.AddWithValue("@P_VAT_AMT", CDec(TbxVAT_AMT.Text))

            sqlcomd3.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcomd3.Parameters.Add("@OUT_INV_NO", SqlDbType.VarChar, 255)
            sqlcomd3.Parameters("@OUT_INV_NO").Direction = ParameterDirection.Output
            sqlcomd3.Parameters.Add("@OUT_INV_RUNNING", SqlDbType.VarChar, 255)
            sqlcomd3.Parameters("@OUT_INV_RUNNING").Direction = ParameterDirection.Output
            sqlcomd3.ExecuteNonQuery()
            TbxINV_NO.Text = sqlcomd3.Parameters("@OUT_INV_NO").Value
            TbxRUNNING.Text = sqlcomd3.Parameters("@OUT_INV_RUNNING").Value

            '****** 2. Item
            sqlcomd2 = sqlconn.CreateCommand
            sqlcomd2.CommandType = CommandType.StoredProcedure
            sqlcomd2.CommandText = "[CSP10G_SAVE2]"
            sqlcomd2.Transaction = sqlTran
            ' The number used here is the one returned by CSP10G_SAVE1, not what the user typed.
            sqlcomd2.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            sqlcomd2.Parameters.AddWithValue("@P_INV_DATE", DateFunction.ThDate2DBDate(TbxINV_DATE.Text))
            sqlcomd2.Parameters.AddWithValue("@P_TERM", GlobalFunction.ParamText(TbxCREDIT.Text)) 'TERM = CREDIT ที่เลือก
            sqlcomd2.Parameters.AddWithValue("@P_DUE_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxDUE_DATE.Text)))
            sqlcomd2.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            sqlcomd2.Parameters.AddWithValue("@P_PRC_TYPE", RdoPRC_TYPE.EditValue)
            sqlcomd2.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomd2.Parameters.AddWithValue("@P_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomd2.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            ' The per-line parameters are created once and only their values change in the loop
            ' below, so one command serves every row.
            sqlcomd2.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 50)
            sqlcomd2.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar, 50)
            sqlcomd2.Parameters.Add("@P_SIZE", SqlDbType.VarChar, 50)
            sqlcomd2.Parameters.Add("@P_QTY", SqlDbType.Decimal)
            sqlcomd2.Parameters.Add("@P_WT", SqlDbType.Decimal)
            sqlcomd2.Parameters.Add("@P_PRICE", SqlDbType.Decimal)
            sqlcomd2.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)

            ' DataTable1_RowDeleted calls AcceptChanges, which drops deleted rows from the table.
            ' This loop therefore meets only live rows.
            For Each drItem As DataRow In DataTable1.Rows
                sqlcomd2.Parameters("@P_ITEM").Value = drItem("ITEM")
                sqlcomd2.Parameters("@P_PACK_NO").Value = drItem("PACK_NO")
                sqlcomd2.Parameters("@P_SIZE").Value = drItem("SIZE")
                sqlcomd2.Parameters("@P_QTY").Value = drItem("INV_QTY")
                sqlcomd2.Parameters("@P_WT").Value = drItem("INV_WT")
                sqlcomd2.Parameters("@P_PRICE").Value = drItem("PRICE")
                sqlcomd2.Parameters("@P_AMOUNT").Value = drItem("INV_AMT")

                sqlcomd2.ExecuteNonQuery()
            Next

            '****** 3. LOCK
            sqlcomd1 = sqlconn.CreateCommand
            sqlcomd1.CommandType = CommandType.StoredProcedure
            sqlcomd1.CommandText = "[LOCK1_SAVE]"
            sqlcomd1.Transaction = sqlTran
            sqlcomd1.Parameters.AddWithValue("@P_INV_NO", TbxINV_NO.Text.Trim)
            ' The invoice type "1" is fixed for this form.
            sqlcomd1.Parameters.AddWithValue("@P_INV_TYPE", "1") 'CUTTING CHARGE
            sqlcomd1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcomd1.ExecuteNonQuery()

            sqlTran.Commit()
            SaveData = True
            ' Disabling Save after a commit stops the same invoice from being submitted twice from
            ' this screen.
            BtnSave.Enabled = False
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Exit Function

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Function
        Finally
            sqlconn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Refuses to run without an invoice number. Otherwise it resets the viewer and shows the
    ''' header report filtered by the trimmed invoice number.
    ''' </summary>
    Private Sub ViewReportHeader()
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        End If

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New CSP10G_FORM)
        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
        ReportViewerMini1.ViewReport()

    End Sub
    ''' <summary>
    ''' Same flow as ViewReportHeader, but it loads the detail report class with the same InvNo
    ''' parameter.
    ''' </summary>
    Private Sub ViewReportDetail()
        If TbxINV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Invoice No. ก่อน")
            Exit Sub
        End If

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New CSP10H_REPORT)
        ReportViewerMini1.AddParameterWithValue("InvNo", TbxINV_NO.Text.Trim)
        ReportViewerMini1.ViewReport()
    End Sub

    ''' <summary>
    ''' Re-enables the main-menu entry for this form when the window closes.
    ''' </summary>
    Private Sub CSP10G_MST_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.mnuCSP10G_MST.Enabled = True
    End Sub

    ''' <summary>
    ''' InitControl runs before ClearControl, so any setup it does is in place before the screen is
    ''' reset.
    ''' </summary>
    Private Sub CSP10G_MST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
        TbxINV_NO.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the invoice box always resets the screen. A saved invoice is then loaded only when a
    ''' number was entered, so an empty box leaves a blank form.
    ''' </summary>
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ClearControl()
        If TbxINV_NO.Text.Trim <> "" Then
            TryLoadInvoice(TbxINV_NO.Text.Trim)
        End If

    End Sub
    ''' <summary>
    ''' Any keystroke in the invoice box clears the screen, so data shown for one invoice number
    ''' never stays beside a different number.
    ''' </summary>
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
    End Sub

    ''' <summary>
    ''' Copies the customer name and credit days from the selected lookup row. Setting TbxCREDIT can
    ''' raise its EditValueChanged handler, which recomputes the due date. With no selection only
    ''' the name is blanked and the credit keeps its last value.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing AndAlso LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            TbxCREDIT.Text = LueCUST_CODE.GetColumnValue("CREDIT").ToString
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every line amount when the price type changes. Type "1" prices by quantity and
    ''' any other type prices by weight: price 10, quantity 3, weight 250 gives 30 or 2500. Rows
    ''' marked Deleted are skipped because their values cannot be read.
    ''' </summary>
    Private Sub RdoPRC_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoPRC_TYPE.SelectedIndexChanged
        'Recalc if change PRC TYPE
        For Each dr As DataRow In DataTable1.Rows
            If dr.RowState <> DataRowState.Deleted Then
                ' Val reads the leading number of each value's text and gives 0 for null or
                ' non-numeric text, so a blank price yields an amount of 0 instead of an error.
                dr("INV_AMT") = Val(dr("PRICE").ToString) * IIf(RdoPRC_TYPE.EditValue = "1", Val(dr("INV_QTY").ToString), Val(dr("INV_WT").ToString))
            End If
        Next

        CalVATAmount()
    End Sub

    Private Sub TbxINV_DATE_Leave(sender As Object, e As System.EventArgs) Handles TbxINV_DATE.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            ' The converted date text is parsed with en-US rules. The due date is the invoice date
            ' plus Val of the credit, and AddDays handles month and year rollover, so a credit of
            ' 30 gives a date 30 days later written as dd/MM/yyyy. This runs only when both boxes
            ' hold text.
            Dim dDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = dDate.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Same due-date calculation as TbxINV_DATE_Leave, run as soon as the credit value changes,
    ''' including when the customer lookup fills it.
    ''' </summary>
    Private Sub TbxCREDIT_EditValueChanged(sender As Object, e As System.EventArgs) Handles TbxCREDIT.EditValueChanged
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim dDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = dDate.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If

    End Sub
    ''' <summary>
    ''' Repeats the due-date calculation when focus leaves the credit box.
    ''' </summary>
    Private Sub TbxCREDIT_Leave(sender As Object, e As EventArgs) Handles TbxCREDIT.Leave
        If TbxCREDIT.Text.Trim <> "" And TbxINV_DATE.Text.Trim <> "" Then
            Dim dDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
            TbxDUE_DATE.Text = dDate.AddDays(Val(TbxCREDIT.Text.Trim)).ToString("dd/MM/yyyy")
        End If
    End Sub

    ''' <summary>
    ''' Rows whose ROW_STATUS is "READONLY" cannot be edited. Cancelling here stops the cell editor
    ''' from opening at all.
    ''' </summary>
    Private Sub GridView1_ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GridView1.ShowingEditor
        Dim sStatus As String = GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "ROW_STATUS").ToString

        If sStatus = "READONLY" Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Checks a typed pack number against finished goods before the grid accepts it. Other columns
    ''' are not checked here, and an empty value is allowed.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        'IF ENTER PACK NO
        If GridView1.FocusedColumn.FieldName = "PACK_NO" Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            Try
                sqlconn.Open()

                Dim sqlComd As SqlCommand = sqlconn.CreateCommand
                ' The left join matches invoice items only for the current invoice number. INV_NO
                ' comes back non-empty only when this pack is already on this same invoice.
                sqlComd.CommandText = " SELECT FG.PACK_NO, FG.CONSIGN_FLAG " & _
                                      " 	, CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SPEC ELSE (SELECT M.MAT_SPEC FROM CS_MATERIAL M WHERE M.MAT_CODE=FG.MAT_CODE) END [MAT_SPEC] " & _
                                      " 	, CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SIZE ELSE FG.SIZE END [SIZE] " & _
                                      " 	, FG.REMAIN_QTY INV_QTY, FG.REMAIN_WT INV_WT " & _
                                      " 	, 0.00 PRICE, 0.00 INV_AMT " & _
                                      " 	, FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC, FG.CANCEL_FLAG " & _
                                      " 	, ISNULL(II.INV_NO,'') INV_NO " & _
                                      " FROM CS_FINISH_GOODS FG LEFT OUTER JOIN CS_INVOICE_ITEM II " & _
                                      "    ON FG.PACK_NO = II.PACK_NO AND II.INV_NO = @INV_NO " & _
                                      " WHERE FG.PACK_NO = @PACK_NO "
                sqlComd.Parameters.AddWithValue("@PACK_NO", e.Value)
                sqlComd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
                Dim sqlDR As SqlDataReader = sqlComd.ExecuteReader
                If sqlDR.Read Then
                    ' A cancelled pack and a non-consignment pack are refused in every case. The
                    ' Exit Sub still runs the Finally block, so the connection is closed.
                    If Not IsDBNull(sqlDR("CANCEL_FLAG")) Then
                        e.Valid = False
                        e.ErrorText = "Pack No. นี้ได้ถูกยกเลิกแล้ว"
                        Exit Sub
                    End If

                    If IsDBNull(sqlDR("CONSIGN_FLAG")) Then
                        e.Valid = False
                        e.ErrorText = "Pack No. ต้องเป็น CONSIGNMENT เท่านั้น"
                        Exit Sub
                    End If

                    ' The next three checks apply only when the pack is not already on this
                    ' invoice. Re-entering a pack already saved here passes even after it has been
                    ' cut, shipped or given a D/O.
                    If sqlDR("INV_NO").ToString = "" And sqlDR("OUT_MC").ToString = "1" Then
                        e.Valid = False
                        e.ErrorText = "Pack No. นี้ทำ CUTTING CHARGE แล้ว"
                        Exit Sub
                    End If

                    If sqlDR("INV_NO").ToString = "" And IsDBNull(sqlDR("OUT_FLAG")) = False Then
                        e.Valid = False
                        e.ErrorText = "Pack No. นี้ได้ตัดสต๊อกเรียบร้อยแล้ว"
                        Exit Sub
                    End If

                    If sqlDR("INV_NO").ToString = "" And IsDBNull(sqlDR("OUT_NO")) = False Then
                        e.Valid = False
                        e.ErrorText = "Pack No. นี้ได้ทำ D/O แล้ว"
                        Exit Sub
                    End If

                    e.Valid = True
                    Exit Sub
                End If

                ' This is reached only when the query returned no row.
                e.Valid = False
                e.ErrorText = "ไม่พบ Pack No. นี้"

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' After a pack number is accepted, the focused row is refilled from stock: spec, size, and
    ''' remaining quantity and weight. PRICE and INV_AMT are set to the query's constant 0.00, so a
    ''' changed pack needs its price entered again.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("PACK_NO") Then
            Try
                sqlconn.Open()

                Dim sqlComd As SqlCommand = sqlconn.CreateCommand
                sqlComd.CommandText = " SELECT FG.PACK_NO, FG.CONSIGN_FLAG " & _
                                      " 	, CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SPEC ELSE (SELECT M.MAT_SPEC FROM CS_MATERIAL M WHERE M.MAT_CODE=FG.MAT_CODE) END [MAT_SPEC] " & _
                                      " 	, CASE WHEN FG.CHGSPEC_FLAG='*' THEN FG.NEW_SIZE ELSE FG.SIZE END [SIZE] " & _
                                      " 	, FG.REMAIN_QTY INV_QTY, FG.REMAIN_WT INV_WT " & _
                                      " 	, 0.00 PRICE, 0.00 INV_AMT " & _
                                      " 	, FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC, FG.CANCEL_FLAG " & _
                                      " 	, ISNULL(II.INV_NO,'') INV_NO " & _
                                      " FROM CS_FINISH_GOODS FG LEFT OUTER JOIN CS_INVOICE_ITEM II " & _
                                      "    ON FG.PACK_NO = II.PACK_NO AND II.INV_NO = @INV_NO " & _
                                      " WHERE FG.PACK_NO = @PACK_NO "
                sqlComd.Parameters.AddWithValue("@PACK_NO", e.Value)
                sqlComd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
                Dim sqlDR As SqlDataReader = sqlComd.ExecuteReader
                If sqlDR.Read Then
                    Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                    ' The spec and size use the changed-spec values when CHGSPEC_FLAG is "*".
                    ' Otherwise the spec comes from the material master and the size from the
                    ' goods record.
                    dr("MAT_SPEC") = sqlDR("MAT_SPEC").ToString
                    dr("SIZE") = sqlDR("SIZE").ToString
                    dr("INV_QTY") = sqlDR("INV_QTY")
                    dr("INV_WT") = sqlDR("INV_WT")
                    dr("PRICE") = sqlDR("PRICE")
                    dr("INV_AMT") = sqlDR("INV_AMT")
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        ' A price edit recomputes only this row's amount. Null price, quantity or weight count as
        ' 0: price 5 with quantity 4 under type "1" gives 20.
        If e.Column Is GridView1.Columns("PRICE") Then
            Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            Dim dmAmt As Decimal
            dmAmt = If(IsDBNull(dr("PRICE")), 0D, dr("PRICE")) * IIf(RdoPRC_TYPE.EditValue = "1", If(IsDBNull(dr("INV_QTY")), 0D, dr("INV_QTY")), If(IsDBNull(dr("INV_WT")), 0D, dr("INV_WT")))
            dr("INV_AMT") = dmAmt
        End If

        ' VAT is recalculated after every cell change, whichever column changed.
        CalVATAmount()
    End Sub
    ''' <summary>
    ''' Recalculates VAT once the grid commits an edited row.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        CalVATAmount()
    End Sub
    ''' <summary>
    ''' Renumbers ITEM so the lines stay consecutive after a removal. AcceptChanges then drops the
    ''' deleted row for good, which is why SaveData never sees Deleted rows.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        RearrangeItem(DataTable1, "ITEM")
        DataTable1.AcceptChanges()
        CalVATAmount()
    End Sub
    ''' <summary>
    ''' Runs before the navigator's Remove acts. Setting e.Handled to True blocks the delete.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.ButtonClick
        'Validate Delete Product
        If e.Button Is GridControl1.EmbeddedNavigator.Buttons.Remove Then
            Try
                sqlconn.Open()
                Dim sqlComd As SqlCommand = sqlconn.CreateCommand
                sqlComd.CommandText = " SELECT FG.PACK_NO " & _
                                      " 	, FG.OUT_NO, FG.OUT_FLAG, FG.OUT_MC, FG.CANCEL_FLAG " & _
                                      " FROM CS_FINISH_GOODS FG " & _
                                      " WHERE FG.PACK_NO = @PACK_NO "
                ' Only the stock state of the focused row's pack is checked. A pack that is not
                ' found, or a lookup that throws, leaves e.Handled unset, so the row is still
                ' removed.
                sqlComd.Parameters.AddWithValue("@PACK_NO", GridView1.GetFocusedRowCellValue("PACK_NO"))
                Dim sqlDR As SqlDataReader = sqlComd.ExecuteReader
                If sqlDR.Read Then
                    If IsDBNull(sqlDR("OUT_FLAG")) = False Then
                        MsgBox("PACK-NO นี้ได้ตัดสต๊อกเรียบร้อยแล้ว ห้ามลบ")
                        e.Handled = True
                        Exit Sub
                    End If

                    If IsDBNull(sqlDR("OUT_NO")) = False Then
                        MsgBox("PACK-NO นี้ได้ทำ D/O แล้ว ห้ามลบ")
                        e.Handled = True
                        Exit Sub
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each new row gets ITEM one above the current highest, so a table with items 1 to 3 gives the
    ''' new row 4. RearrangeItem keeps the numbers closed up after deletes.
    ''' </summary>
    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        e.Row.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    ''' <summary>
    ''' Saving runs only when ValidateSave returns True. The result of SaveData is not used here
    ''' because it reports its own outcome in a message box.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() = True Then
            SaveData()
        End If
    End Sub
    ''' <summary>
    ''' ClearControl runs first, then the invoice box is blanked and focused so a new number can be
    ''' entered.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub
    ''' <summary>
    ''' Shows the header report for the current invoice number.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReportHeader()
    End Sub
    ''' <summary>
    ''' Shows the detail report for the current invoice number.
    ''' </summary>
    Private Sub BtnViewReport2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnViewReport2.Click
        ViewReportDetail()
    End Sub

End Class
