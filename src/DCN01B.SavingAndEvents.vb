' Edits one D/C note: a header of customer, VAT and text fields plus up to MAX_ROW invoice lines
' held in DataTable1 and shown in GridView1. The flow runs like this: leaving TbxDC_NO clears the
' form and may load an existing note. Entering a number in a grid row's INV_NO cell looks up the
' matching invoice and fills the row. Editing quantities or prices recalculates the row's NAMT and
' CAMT, then CalTotalAmount. Saving validates, sends header and lines in one stored-procedure
' call, records a LOCK1_SAVE entry in the same transaction, and then prints. The shared sqlconn is
' opened and closed within each database operation, and the ITEM column is kept numbered 1 to n so
' rows map onto parameter slots.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class DCN01B
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Caps the grid at ten lines, because DCN01B_SAVE is called with exactly ten numbered slots of
    ''' line parameters. The Append button refuses rows beyond this.
    ''' </summary>
    Private Const MAX_ROW As Integer = 10

    ''' <summary>
    ''' Returns True only after the transaction commits. Any exception shows its message and leaves
    ''' the result False. The Finally block always closes sqlconn, so the connection must be closed
    ''' before this is called, since Open throws on an already-open connection.
    ''' </summary>
    Private Function SaveData() As Boolean
        SaveData = False
        Try
            sqlconn.Open()
            Dim sqlTran As SqlClient.SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcom As SqlClient.SqlCommand
            sqlcom = sqlconn.CreateCommand
            sqlcom.CommandType = CommandType.StoredProcedure
            sqlcom.CommandText = "[DCN01B_SAVE]"
            sqlcom.Transaction = sqlTran
            sqlcom.Parameters.AddWithValue("@P_DC_NO", ParamText(TbxDC_NO.Text))
            sqlcom.Parameters.AddWithValue("@P_DC_DATE", ThDate2DBDate(TbxDC_DATE.Text))
            sqlcom.Parameters.AddWithValue("@P_VAT_NO", ParamText(TbxVAT_NO.Text))
            sqlcom.Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
            sqlcom.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked, "*", DBNull.Value))
            sqlcom.Parameters.AddWithValue("@P_TYPE_NOTE", RdoFLAG.EditValue)
            sqlcom.Parameters.AddWithValue("@P_VAT_PROCESS", RdoVAT_PROCESS.EditValue)
            sqlcom.Parameters.AddWithValue("@P_CUST_CODE", LueCUST_CODE.EditValue)
            sqlcom.Parameters.AddWithValue("@P_CUST_NAME", ParamText(TbxCUST_NAME.Text))
            sqlcom.Parameters.AddWithValue("@P_THAI_NAME", ParamText(TbxOFFICE.Text))
            sqlcom.Parameters.AddWithValue("@P_ADDRESS1", ParamText(TbxADDRESS1.Text))
            sqlcom.Parameters.AddWithValue("@P_ADDRESS2", ParamText(TbxADDRESS2.Text))
            sqlcom.Parameters.AddWithValue("@P_DESCRPT1", ParamText(TbxDESCRPT1.Text))
            sqlcom.Parameters.AddWithValue("@P_DESCRPT2", ParamText(TbxDESCRPT2.Text))
            sqlcom.Parameters.AddWithValue("@P_REASON1", ParamText(TbxREM1.Text))
            sqlcom.Parameters.AddWithValue("@P_REASON2", ParamText(TbxREM2.Text))
            ' The sum comes from the grid's CAMT column summary, not from DataTable1. Each amount
            ' is rounded to two places away from zero, so 12.345 becomes 12.35 and -12.345 becomes
            ' -12.35.
            sqlcom.Parameters.AddWithValue("@P_SUM_AMT", Math.Round(Decimal.Parse(GridView1.Columns("CAMT").SummaryItem.SummaryValue), 2, MidpointRounding.AwayFromZero))
            sqlcom.Parameters.AddWithValue("@P_VAT_AMT", Math.Round(Decimal.Parse(TbxVAT_AMT.EditValue), 2, MidpointRounding.AwayFromZero))
            sqlcom.Parameters.AddWithValue("@P_TOTAL_AMT", Math.Round(Decimal.Parse(TbxTOTAL_AMT.EditValue), 2, MidpointRounding.AwayFromZero))

            ' Declares all ten slots up front, suffixed "01" to "10" by ToString("00"), so the
            ' procedure always receives the full parameter set whatever the row count.
            For I As Integer = 1 To MAX_ROW
                sqlcom.Parameters.Add("@P_INV_NO_" & I.ToString("00"), SqlDbType.VarChar, 50)
                sqlcom.Parameters.Add("@P_DO_NO_" & I.ToString("00"), SqlDbType.VarChar, 50)
                sqlcom.Parameters.Add("@P_QTY_" & I.ToString("00"), SqlDbType.Decimal)
                sqlcom.Parameters.Add("@P_WT_" & I.ToString("00"), SqlDbType.Decimal)
                sqlcom.Parameters.Add("@P_PRC_TYPE_" & I.ToString("00"), SqlDbType.VarChar, 1)
                sqlcom.Parameters.Add("@P_PRICE_" & I.ToString("00"), SqlDbType.Decimal)
                sqlcom.Parameters.Add("@P_OAMT_" & I.ToString("00"), SqlDbType.Decimal)
                sqlcom.Parameters.Add("@P_NAMT_" & I.ToString("00"), SqlDbType.Decimal)
                sqlcom.Parameters.Add("@P_CAMT_" & I.ToString("00"), SqlDbType.Decimal)
            Next
            ' Each row's ITEM value picks its slot, so ITEM 3 fills @P_QTY_03 and its siblings.
            ' This works only while ITEM runs 1 to n without gaps, which TableNewRow and
            ' RowDeleted maintain.
            For Each dr As DataRow In DataTable1.Rows
                Dim ind As String = Val(dr("ITEM")).ToString("00")
                sqlcom.Parameters("@P_INV_NO_" & ind).Value = dr("INV_NO")
                sqlcom.Parameters("@P_DO_NO_" & ind).Value = dr("DO_NO")
                sqlcom.Parameters("@P_QTY_" & ind).Value = dr("QTY")
                sqlcom.Parameters("@P_WT_" & ind).Value = dr("WT")
                sqlcom.Parameters("@P_PRC_TYPE_" & ind).Value = dr("PRC_TYPE")
                sqlcom.Parameters("@P_PRICE_" & ind).Value = dr("PRICE")
                sqlcom.Parameters("@P_OAMT_" & ind).Value = dr("OAMT")
                sqlcom.Parameters("@P_NAMT_" & ind).Value = dr("NAMT")
                sqlcom.Parameters("@P_CAMT_" & ind).Value = dr("CAMT")
            Next
            ' Slots after the last row are set to DBNull explicitly. A parameter added with Add
            ' but given no value is not sent by SqlClient, so the procedure would report it
            ' missing. With 4 rows, slots 05 to 10 are nulled here.
            For I As Integer = DataTable1.Rows.Count + 1 To MAX_ROW
                Dim I_CHR As String = I.ToString("00")
                sqlcom.Parameters("@P_INV_NO_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_DO_NO_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_QTY_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_WT_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_PRC_TYPE_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_PRICE_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_OAMT_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_NAMT_" & I_CHR).Value = DBNull.Value
                sqlcom.Parameters("@P_CAMT_" & I_CHR).Value = DBNull.Value
            Next

            sqlcom.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            ' Both output parameters hold the numbers the procedure settled on. They are copied
            ' back into the text boxes before the lock call and the report read TbxDC_NO.
            sqlcom.Parameters.Add("@OUT_DC_NO", SqlDbType.VarChar, 255)
            sqlcom.Parameters("@OUT_DC_NO").Direction = ParameterDirection.Output
            sqlcom.Parameters.Add("@OUT_VAT_NO", SqlDbType.VarChar, 255)
            sqlcom.Parameters("@OUT_VAT_NO").Direction = ParameterDirection.Output
            sqlcom.ExecuteNonQuery()
            TbxDC_NO.Text = sqlcom.Parameters("@OUT_DC_NO").Value
            TbxVAT_NO.Text = sqlcom.Parameters("@OUT_VAT_NO").Value

            ' Runs inside the same transaction as the save, so the lock entry and the note commit
            ' together. It uses the DC number returned by the procedure. The type is "3" when
            ' RdoFLAG is "1" and "4" otherwise.
            Dim sqlcomLock As SqlClient.SqlCommand
            sqlcomLock = sqlconn.CreateCommand
            sqlcomLock.CommandType = CommandType.StoredProcedure
            sqlcomLock.CommandText = "[LOCK1_SAVE]"
            sqlcomLock.Transaction = sqlTran
            sqlcomLock.Parameters.AddWithValue("@P_INV_NO", TbxDC_NO.Text.Trim)
            sqlcomLock.Parameters.AddWithValue("@P_INV_TYPE", IIf(RdoFLAG.EditValue = "1", "3", "4"))
            sqlcomLock.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcomLock.ExecuteNonQuery()

            ' Commit happens only after both commands succeed. The save button is then disabled,
            ' so the same form state cannot be submitted twice.
            sqlTran.Commit()
            SaveData = True

            BtnSave.Enabled = False
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Needs a D/C number before showing anything. NotShowOldPrice is sent as "N" when
    ''' ChkNotShowOldAmt is checked and "Y" when it is not.
    ''' </summary>
    Private Sub ViewReport()
        If TbxDC_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก D/C No. ก่อน")
            Exit Sub
        End If
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New DCN01B_FORM())
        ReportViewerMini1.AddParameterWithValue("DcNo", TbxDC_NO.Text.Trim)
        ReportViewerMini1.AddParameterWithValue("NotShowOldPrice", IIf(ChkNotShowOldAmt.Checked, "N", "Y"))
        ReportViewerMini1.ViewReport()
    End Sub

    ''' <summary>
    ''' Builds the same report as ViewReport but also prints it. It is called only after SaveData
    ''' succeeds, so it relies on TbxDC_NO holding the number the save returned.
    ''' </summary>
    Private Sub PrintReport()
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New DCN01B_FORM())
        ReportViewerMini1.AddParameterWithValue("DcNo", TbxDC_NO.Text.Trim)
        ReportViewerMini1.AddParameterWithValue("NotShowOldPrice", IIf(ChkNotShowOldAmt.Checked, "N", "Y"))
        ReportViewerMini1.ViewReport()
        ReportViewerMini1.PrintReport()
    End Sub

    ''' <summary>
    ''' Turns off skinning while the form is open in the designer and enables it at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Re-enables the main-menu entry for this form when the form closes.
    ''' </summary>
    Private Sub DCN01B_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuDCN01B.Enabled = True
    End Sub

    ''' <summary>
    ''' InitControl runs before ClearControl, so the controls are set up before being reset to an
    ''' empty note.
    ''' </summary>
    Private Sub DCN01B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
    End Sub

    ''' <summary>
    ''' Clears first, so fields from a previous note never linger. It then tries to load only when
    ''' the trimmed number is not blank.
    ''' </summary>
    Private Sub TbxDC_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDC_NO.Leave
        ClearControl()
        If TbxDC_NO.Text.Trim <> "" Then
            TryLoadDC(TbxDC_NO.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Any change to the key text wipes the loaded note, so what is shown never belongs to a
    ''' different number than the one typed.
    ''' </summary>
    Private Sub TbxDC_NO_KeyChange(ByVal key As String) Handles TbxDC_NO.KeyChange
        ClearControl()
    End Sub

    ''' <summary>
    ''' Copies name, office and both address lines from the lookup's selected row. If there is no
    ''' value or no CUST_NAME column value, the four fields are blanked instead.
    ''' </summary>
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing AndAlso LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            TbxOFFICE.Text = LueCUST_CODE.GetColumnValue("OFFICE").ToString
            TbxADDRESS1.Text = LueCUST_CODE.GetColumnValue("ADDRESS1").ToString
            TbxADDRESS2.Text = LueCUST_CODE.GetColumnValue("ADDRESS2").ToString
        Else
            TbxCUST_NAME.Text = ""
            TbxOFFICE.Text = ""
            TbxADDRESS1.Text = ""
            TbxADDRESS2.Text = ""
        End If
    End Sub

    Private Sub RdoVAT_PROCESS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoVAT_PROCESS.SelectedIndexChanged
        CalTotalAmount()
    End Sub

    ''' <summary>
    ''' Recomputes CAMT for every row, because the sign depends on the flag. "1" gives NAMT - OAMT,
    ''' anything else gives OAMT - NAMT. With OAMT 1000 and NAMT 1200, that is 200 under "1" and
    ''' -200 otherwise.
    ''' </summary>
    Private Sub RdoFLAG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoFLAG.SelectedIndexChanged
        Dim dr As DataRow
        For Each dr In DataTable1.Rows
            If RdoFLAG.EditValue = "1" Then
                dr("CAMT") = dr("NAMT") - dr("OAMT")
            Else
                dr("CAMT") = dr("OAMT") - dr("NAMT")
            End If

        Next
        CalTotalAmount()
    End Sub

    ''' <summary>
    ''' Skips recalculation while the rate is Nothing, for example while the editor is being
    ''' cleared.
    ''' </summary>
    Private Sub TbxVAT_RATE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVAT_RATE.EditValueChanged
        If TbxVAT_RATE.EditValue IsNot Nothing Then
            CalTotalAmount()
        End If
    End Sub

    ''' <summary>
    ''' Checks only the INV_NO column. Blank is accepted, and "." returns without touching e.Valid.
    ''' Any other value is matched against the invoice's BOI number within branch-linked records of
    ''' TRANS_TYPE '1'. A cancelled or unknown invoice is rejected with an error text.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn.FieldName = "INV_NO" Then
            If e.Value.ToString = "" Then
                e.Valid = True
            ElseIf e.Value = "." Then
                Exit Sub
            Else
                Try
                    sqlconn.Open()
                    Dim sqlcom As SqlClient.SqlCommand
                    sqlcom = sqlconn.CreateCommand
                    ' QTY and WT are cast to DECIMAL(19,0), so fractional totals lose their
                    ' decimals. The branch is whichever ALVINOR_BRANCH row has USE_FLAG '*'.
                    sqlcom.CommandText = " SELECT INV.INV_NO, INV.PRC_TYPE, INV.INV_AMT, INV.BOI, " & _
                                         "CONVERT(DECIMAL(19,0),INV.T_QTY) QTY, CONVERT(DECIMAL(19,0),INV.T_WT) WT, INV.CANCEL_FLAG " & _
                                         " FROM CS_INVOICE INV, CS_INVOICE_NEW INVN " & _
                                         " WHERE INV.INV_NO = INVN.TRANS_NO " & _
                                         "   AND INVN.TRANS_TYPE = '1' " & _
                                         "   AND INV.BOI = @BOI " & _
                                         "   AND INVN.BRANCH_CODE = (SELECT ACC_BRANCH_CODE FROM ALVINOR_BRANCH WHERE USE_FLAG='*') "

                    sqlcom.Parameters.AddWithValue("@BOI", e.Value)
                    Dim sqlDR As SqlClient.SqlDataReader
                    sqlDR = sqlcom.ExecuteReader
                    ' Only the first matching invoice is used. A hit overwrites the whole row:
                    ' INV_NO takes the BOI number, DO_NO takes the invoice's INV_NO, OAMT takes
                    ' INV_AMT, and PRICE, NAMT and CAMT restart at 0.
                    If sqlDR.Read = True Then
                        If Not IsDBNull(sqlDR("CANCEL_FLAG")) Then
                            e.Valid = False
                            e.ErrorText = "TAX INV No. นี้ได้ถูกยกเลิกแล้ว"
                            Exit Sub
                        End If
                        Dim drCurrentRow As DataRow
                        drCurrentRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                        drCurrentRow("INV_NO") = sqlDR("BOI").ToString
                        drCurrentRow("DO_NO") = sqlDR("INV_NO").ToString
                        drCurrentRow("QTY") = sqlDR("QTY")
                        drCurrentRow("WT") = sqlDR("WT")
                        drCurrentRow("PRC_TYPE") = sqlDR("PRC_TYPE")
                        drCurrentRow("PRICE") = 0
                        drCurrentRow("OAMT") = sqlDR("INV_AMT")
                        drCurrentRow("NAMT") = 0
                        drCurrentRow("CAMT") = 0
                        e.Valid = True
                    Else
                        e.Valid = False
                        e.ErrorText = "ไม่พบ TAX INV No. นี้"
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' Editing QTY, WT, PRC_TYPE or PRICE recalculates the row only when all five amount fields are
    ''' non-empty. Type "1" prices by quantity and type "2" by weight. Other types keep the existing
    ''' NAMT. For example, PRICE 5, WT 200 and type "2" give NAMT 1000, and with OAMT 1200 and flag
    ''' not "1", CAMT becomes 200.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("QTY") Or e.Column Is GridView1.Columns("WT") Or e.Column Is GridView1.Columns("PRC_TYPE") Or e.Column Is GridView1.Columns("PRICE") Then
            Dim drCurrentRow As DataRow
            drCurrentRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            If drCurrentRow("QTY").ToString <> "" And drCurrentRow("WT").ToString <> "" And drCurrentRow("PRICE").ToString <> "" And drCurrentRow("NAMT").ToString <> "" And drCurrentRow("OAMT").ToString <> "" Then
                If drCurrentRow("PRC_TYPE").ToString = "1" Then
                    drCurrentRow("NAMT") = Val(drCurrentRow("PRICE").ToString) * Val(drCurrentRow("QTY").ToString)
                ElseIf drCurrentRow("PRC_TYPE").ToString = "2" Then
                    drCurrentRow("NAMT") = Val(drCurrentRow("PRICE").ToString) * Val(drCurrentRow("WT").ToString)
                End If
                If RdoFLAG.EditValue = "1" Then
                    drCurrentRow("CAMT") = drCurrentRow("NAMT") - drCurrentRow("OAMT")
                Else
                    drCurrentRow("CAMT") = drCurrentRow("OAMT") - drCurrentRow("NAMT")
                End If
                CalTotalAmount()
            End If

        End If
        ' A directly edited NAMT skips the price formula and only refreshes CAMT with the flag's
        ' sign rule.
        If e.Column Is GridView1.Columns("NAMT") Then
            Dim drCurrentRow As DataRow
            drCurrentRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            If RdoFLAG.EditValue = "1" Then
                drCurrentRow("CAMT") = drCurrentRow("NAMT") - drCurrentRow("OAMT")
            Else
                drCurrentRow("CAMT") = drCurrentRow("OAMT") - drCurrentRow("NAMT")
            End If
            CalTotalAmount()
        End If
        If e.Column Is GridView1.Columns("CAMT") Then
            CalTotalAmount()
        End If
    End Sub

    ''' <summary>
    ''' Recalculates totals once a row's edits are committed, which also covers the values filled in
    ''' by the INV_NO lookup.
    ''' </summary>
    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        CalTotalAmount()
    End Sub


    ''' <summary>
    ''' The next ITEM would be the current maximum plus one. With ten rows already present that is
    ''' 11, so the append is cancelled through e.Handled and a message is shown.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.ButtonClick
        If e.Button Is GridControl1.EmbeddedNavigator.Buttons.Append Then
            Dim cnt As Integer = GlobalFunction.FindMaxItem(DataTable1, "ITEM") + 1

            If cnt > MAX_ROW Then
                MsgBox("จำกัดข้อมูลในตาราง " & MAX_ROW.ToString & " แถว")
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new row gets the next ITEM number and defaults to price type "2", so CellValueChanged
    ''' prices it by weight unless changed.
    ''' </summary>
    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        e.Row("ITEM") = GlobalFunction.FindMaxItem(DataTable1, "ITEM") + 1
        e.Row("PRC_TYPE") = "2"
    End Sub

    ''' <summary>
    ''' Renumbers ITEM to close the gap left by the deleted row. AcceptChanges then removes the
    ''' deleted row from Rows, because a row marked Deleted still counts in Rows.Count and throws
    ''' when its fields are read, which SaveData does.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        GlobalFunction.RearrangeItem(DataTable1, "ITEM")
        DataTable1.AcceptChanges()
        CalTotalAmount()

    End Sub

    ''' <summary>
    ''' Also empties the number box, which ClearControl leaves as is, and returns focus there for
    ''' the next entry.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDC_NO.Text = ""
        TbxDC_NO.Focus()
    End Sub

    ''' <summary>
    ''' Prints only when validation passes and the save commits. A failed save leaves the form as it
    ''' was for correction.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            If SaveData() Then
                PrintReport()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the stored note for the current number without saving the form first.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub

End Class
