' Edits one inland import amount document, keyed by transaction type and number, as a header plus
' up to MAX_ROW detail rows held in DataTable1 and shown in GridView1. Leaving the number box
' clears the form, and a non-blank number makes LoadData read the header and then the rows from
' CS_IMPORT_INLAND_AMOUNT. The average button spreads the total over the rows by weight. Save
' validates the form and then sends everything in one stored-procedure call that uses numbered
' slot parameters. Database work goes through the single sqlconn connection, which is left closed
' between uses.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid

Public Class CSP43

    ' *** Template Class For Form With Grid
    ' *** Don't Forget To Set Property Of Grid As Below :-
    ' *** 1. OptionsView.ShowFooter = True

#Region "Data Member"

    ''' <summary>
    ''' Shared by the lookup, load and save code. LoadData and SaveData open it and close it in
    ''' Finally, and the adapter fills open and close it themselves when they find it closed.
    ''' </summary>
    Private sqlconn As New SqlConnection(GetAccountSqlConnString)
    ''' <summary>
    ''' Sets both the grid row limit and the number of parameter slots the save procedure receives,
    ''' so slots run from 01 to 10.
    ''' </summary>
    Private Const MAX_ROW As Integer = 10

#End Region

#Region "Method"

    Private Sub InitControl()
        ' Control
        TbxTRANS_NO.BackColor = Color.MintCream
        ' RdoTRANS_TYPE must already hold a value here, or ToString fails before the form is
        ' shown.
        GenTransNo(Me.RdoTRANS_TYPE.EditValue.ToString)


        ' Load invoice lookup data
        Try

            Dim DA As New SqlClient.SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' Supplies the grid's invoice editor. QTY and WT are read back from this table when an
            ' invoice is picked.
            DA.SelectCommand.CommandText = " SELECT INVOICE_NO, QTY, WT " & _
                                            " FROM CS_PURCHASE_RM_DETAIL " & _
                                            " ORDER BY INVOICE_NO "
            Dim DT As New DataTable
            DA.Fill(DT)

            ' Keyed by INVOICE_NO so that GetDataSourceRowByKeyValue can later find the picked
            ' invoice's row.
            ResINV.DataSource = DT
            ResINV.DisplayMember = "INVOICE_NO"
            ResINV.ValueMember = "INVOICE_NO"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub GenTransNo(ByVal TransType As String)
        ' The filter is built as literal SQL text, so single quotes are doubled; a type of A'B
        ' becomes TRANS_TYPE = 'A''B'.
        TbxTRANS_NO.InitControlCustomSimple(sqlconn, "TRANS_NO", "TRANS_NO", "TRANS_NO", "CS_IMPORT_INLAND_AMOUNT", "TRANS_TYPE = '" & TransType.Replace("'", "''") & "'")
    End Sub

    Private Sub ClearControl()
        ' Resets the header and both totals, empties DataSet1 and disables the report button, but
        ' leaves TRANS_NO for the caller to handle.
        Me.TbxTRANS_DATE.Text = THDateNow()
        Me.TbxATOT_AMT.EditValue = 0.0
        Me.DataSet1.Clear()
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        Me.BtnViewReport.Enabled = False
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
    End Sub

    Private Sub LoadData()
        ' Gates the detail load, so rows are fetched only when the header query matched.
        Dim HasData As Boolean = False
        Try
            sqlconn.Open()
            Dim CMD As SqlCommand = sqlconn.CreateCommand
            ' Dates come back as text. Style 103 gives day/month/year, and VARCHAR(20) keeps style
            ' 13's day, month name, year and time to the second but drops the milliseconds.
            CMD.CommandText = " SELECT TRANS_TYPE, TRANS_NO, CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE " & _
                              " , [USER_ID], CONVERT(VARCHAR(20),UPDATE_DATE,13) UPDATE_DATE " & _
                              " FROM CS_IMPORT_INLAND_AMOUNT " & _
                              " WHERE TRANS_TYPE = @TRANS_TYPE " & _
                              " AND TRANS_NO = @TRANS_NO "
            CMD.Parameters.AddWithValue("@TRANS_TYPE", Me.RdoTRANS_TYPE.EditValue)
            CMD.Parameters.AddWithValue("@TRANS_NO", Me.TbxTRANS_NO.Text.Trim)
            Dim loadreader As SqlDataReader = CMD.ExecuteReader()
            ' The table holds one row per item, so the header fields come from whichever matching
            ' row is read first.
            If loadreader.Read Then
                Me.TbxTRANS_NO.Text = loadreader("TRANS_NO").ToString
                Me.TbxTRANS_DATE.Text = loadreader("TRANS_DATE").ToString
                Me.TbxUserID.Text = loadreader("USER_ID").ToString
                Me.TbxUpdateTime.Text = loadreader("UPDATE_DATE").ToString
                Me.BtnViewReport.Enabled = True
                HasData = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Leaves the connection closed for the detail fill, which opens and closes it on its
            ' own.
            sqlconn.Close()
        End Try

        ' Data Table
        If HasData Then
            Try
                Dim AdpData As New SqlDataAdapter
                AdpData.SelectCommand = sqlconn.CreateCommand
                ' QTY and WT are converted to whole-number decimals, so 12.6 arrives as 13, while
                ' AMT keeps its stored scale.
                AdpData.SelectCommand.CommandText = " SELECT TRANS_TYPE, TRANS_NO, ITEM, INVOICE_NO  " & _
                                              vbTab & ", CONVERT(DECIMAL(19,0), QTY) QTY, CONVERT(DECIMAL(19,0), WT) WT, AMT, REM1 " & _
                                              " FROM CS_IMPORT_INLAND_AMOUNT " & _
                                              " WHERE TRANS_TYPE = @TRANS_TYPE " & _
                                              "   AND TRANS_NO = @TRANS_NO " & _
                                              " ORDER BY ITEM "
                AdpData.SelectCommand.Parameters.AddWithValue("@TRANS_TYPE", Me.RdoTRANS_TYPE.EditValue)
                AdpData.SelectCommand.Parameters.AddWithValue("@TRANS_NO", Me.TbxTRANS_NO.Text.Trim)
                Me.DataTable1.Clear()
                AdpData.Fill(DataTable1)
                ' The footer sum is recomputed before it is read, so the total box shows the sum
                ' of the loaded AMT values.
                Me.GridView1.UpdateTotalSummary()
                Me.TbxATOT_AMT.EditValue = Me.GridView1.Columns("AMT").SummaryItem.SummaryValue

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the offending editor where one
    ''' applies.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If Me.RdoTRANS_TYPE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก ประเภท ก่อนสั่งบันทึก")
            Me.RdoTRANS_TYPE.Focus()
            Return False
        End If

        If Me.TbxTRANS_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก เลขที่เอกสาร ก่อนสั่งบันทึก")
            Me.TbxTRANS_NO.Focus()
            Return False
        End If

        If Me.TbxTRANS_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก วันที่นำเข้า ก่อนสั่งบันทึก")
            Me.TbxTRANS_DATE.Focus()
            Return False
        End If

        ' A zero total blocks saving.
        If Me.TbxATOT_AMT.EditValue = 0 Then
            MsgBox("กรุณากรอก จำนวนเงินรวม ก่อนสั่งบันทึก")
            Me.TbxATOT_AMT.Focus()
            Return False
        End If

        If Me.DataTable1.Rows.Count = 0 Then
            MsgBox("กรุณากรอกข้อมูลในตารางก่อน")
            Return False

        ElseIf GridView1.Columns("AMT").SummaryItem.SummaryValue Is Nothing = False Then
            If Me.TbxATOT_AMT.EditValue <> Decimal.Round(CDec(GridView1.Columns("AMT").SummaryItem.SummaryValue), 2) Then
                MsgBox("จำนวนเเงินรวมเฉลี่ยต้องเท่ากับเงินรวม")
                Return False
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns True only after Commit; on any exception it shows the message and returns False.
    ''' </summary>
    Private Function SaveData() As Boolean
        Dim SaveStatus As Boolean = False
        Try

            sqlconn.Open()
            ' Wraps the single procedure call, so if ExecuteNonQuery throws, Commit is never
            ' reached.
            Dim SQLTx As SqlTransaction = sqlconn.BeginTransaction
            Dim CMDM As SqlCommand = sqlconn.CreateCommand
            CMDM.CommandType = CommandType.StoredProcedure
            CMDM.CommandText = "[CSP43_SAVE]"
            CMDM.Transaction = SQLTx

            ' Create Parameter 
            CMDM.Parameters.AddWithValue("@P_TRANS_TYPE", Me.RdoTRANS_TYPE.EditValue)
            CMDM.Parameters.AddWithValue("@P_TRANS_NO", Me.TbxTRANS_NO.Text.Trim)
            CMDM.Parameters.AddWithValue("@P_TRANS_DATE", ThDate2DBDate(Me.TbxTRANS_DATE.Text.Trim))

            ' Parameter Detail
            For i As Integer = 1 To MAX_ROW
                ' Every slot is declared up front with a fixed type, so the loop below can address
                ' names such as @P_QTY_03.
                CMDM.Parameters.Add("@P_INVOICE_NO_" & i.ToString("00"), SqlDbType.VarChar, 50)
                CMDM.Parameters.Add("@P_QTY_" & i.ToString("00"), SqlDbType.Decimal)
                CMDM.Parameters.Add("@P_WT_" & i.ToString("00"), SqlDbType.Decimal)
                CMDM.Parameters.Add("@P_AMT_" & i.ToString("00"), SqlDbType.Decimal)
                CMDM.Parameters.Add("@P_REM1_" & i.ToString("00"), SqlDbType.VarChar, 50)
            Next

            ' Loop Detail 
            Dim RowIndex As String
            For Each R As DataRow In DataTable1.Rows
                ' The slot is chosen by the row's ITEM, not its position, so ITEM 3 fills the _03
                ' parameters. This relies on ITEM running from 1 to the row count, because the
                ' slots above the count are nulled next.
                RowIndex = Val(R("ITEM")).ToString("00")

                CMDM.Parameters("@P_INVOICE_NO_" & RowIndex).Value = R("INVOICE_NO")
                CMDM.Parameters("@P_QTY_" & RowIndex).Value = R("QTY")
                CMDM.Parameters("@P_WT_" & RowIndex).Value = R("WT")
                CMDM.Parameters("@P_AMT_" & RowIndex).Value = R("AMT")
                CMDM.Parameters("@P_REM1_" & RowIndex).Value = R("REM1")
            Next

            ' Clear Old Data
            For i As Integer = DataTable1.Rows.Count + 1 To MAX_ROW
                ' Slots above the row count get DBNull; with 4 rows, slots 05 to 10 are nulled.
                Dim EmptyIndex As String = i.ToString("00")

                CMDM.Parameters("@P_INVOICE_NO_" & EmptyIndex).Value = DBNull.Value
                CMDM.Parameters("@P_QTY_" & EmptyIndex).Value = DBNull.Value
                CMDM.Parameters("@P_WT_" & EmptyIndex).Value = DBNull.Value
                CMDM.Parameters("@P_AMT_" & EmptyIndex).Value = DBNull.Value
                CMDM.Parameters("@P_REM1_" & EmptyIndex).Value = DBNull.Value
            Next

            ' The procedure binds parameters by name, so adding the user id last is fine.
            CMDM.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            CMDM.ExecuteNonQuery()
            SQLTx.Commit()

            SaveStatus = True
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Me.BtnViewReport.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
        Return SaveStatus
    End Function

#End Region

#Region "Call Back Method"

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is off in the designer and on at run time.
        If Me.DesignMode Then Return False
        Return True
    End Function

#End Region

#Region "Form Event"

    Private Sub CSP43_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        My.Forms.MainMenu.mnuCSP43.Enabled = True
    End Sub

    Private Sub CSP43_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl runs first so the lookup and number box are ready before the fields are
        ' reset.
        InitControl()
        ClearControl()
    End Sub

#End Region

#Region "Header Event"

    Private Sub RdoTRANS_TYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoTRANS_TYPE.SelectedIndexChanged
        ' Wipes the current document, rebuilds the number box for the new type and then blanks the
        ' number.
        ClearControl()
        GenTransNo(Me.RdoTRANS_TYPE.EditValue.ToString)
        Me.TbxTRANS_NO.Text = ""
    End Sub

    Private Sub TbxTRANS_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxTRANS_NO.Leave
        ' Always clears, so a blank number leaves an empty form, and a number with no match leaves
        ' one too, apart from the number itself.
        ClearControl()
        If Me.TbxTRANS_NO.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

#End Region

#Region "Grid Event"

    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.EmbeddedNavigator.ButtonClick
        If e.Button Is Me.GridControl1.EmbeddedNavigator.Buttons.Append Then
            ' Append is refused when the highest ITEM plus one exceeds MAX_ROW. Example: highest
            ' ITEM 9 allows one more row; 10 refuses.
            If FindMaxItem(DataTable1, "ITEM") + 1 > MAX_ROW Then
                MsgBox("จำกัดข้อมูลในตาราง " & MAX_ROW.ToString & " แถว")
                ' Marking the click handled stops the navigator from adding the row.
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' Numbers each new row one past the highest ITEM and starts AMT at zero so the sums have a
        ' value.
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        e.Row("AMT") = 0.0
    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        RearrangeItem(DataTable1, "ITEM")
        ' Commits the delete so the removed row leaves Rows and the row count matches the slots
        ' SaveData fills.
        Me.DataTable1.AcceptChanges()
    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        ' Picking an invoice copies its QTY and WT from the lookup into the focused row; an empty
        ' value is accepted and leaves QTY and WT unchanged.
        If GridView1.FocusedColumn.FieldName = "INVOICE_NO" Then
            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                Dim rowView As DataRowView
                rowView = ResINV.GetDataSourceRowByKeyValue(e.Value)
                GridView1.SetFocusedRowCellValue(GridView1.Columns("QTY"), rowView.Row.Item("QTY"))
                GridView1.SetFocusedRowCellValue(GridView1.Columns("WT"), rowView.Row.Item("WT"))
            End If
        End If
    End Sub

    Private Sub BtnAVG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAVG.Click
        ' Refreshes the WT sum first, then sets price = total ÷ WT sum and AMT = WT × price for
        ' each row. A total of 1000 over weights 300 and 200 gives a price of 2 and amounts of 600
        ' and 400. A zero total sets every AMT to 0.
        GridView1.UpdateTotalSummary()
        Dim Price As Decimal = 0
        If Me.TbxATOT_AMT.EditValue <> 0 Then
            Price = Me.TbxATOT_AMT.EditValue / Me.GridView1.Columns("WT").SummaryItem.SummaryValue
        End If

        For Each r As DataRow In Me.DataTable1.Rows
            r("AMT") = r("WT") * Price
        Next
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        Me.TbxTRANS_NO.Text = ""
        Me.TbxTRANS_NO.Focus()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' SaveData runs only after validation passes, and its result is not used here.
        If Me.ValidateSave Then
            Me.SaveData()
        End If
    End Sub

#End Region

#Region "Report Event"

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        Try
            ' The viewer is reset and given a fresh report each time, and only TRANS_NO is passed,
            ' not the type.
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()
            ReportViewerMini1.InitReport(New CSP43_Report)

            ' Parameter
            ReportViewerMini1.AddParameterWithValue("TRANS_NO", TbxTRANS_NO.Text.Trim)

            ' Show Report
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
