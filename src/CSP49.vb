' Windows form that keeps one book date's set of invoice exchange-rate rows in CS_BOOK_RATE and
' prints a report over a date range. Rows are loaded into DataTable1 for the chosen book date,
' edited in GridView1 (whose handlers fill in bank code, due date and shared rates), or merged
' from several branch databases. Saving runs CheckDuplication and then ValidateSave, replaces
' every stored row for that book date inside one transaction, and reloads the table. Local
' database work goes through the sqlconn field, which each operation opens and closes itself, so
' each one assumes the connection is closed when it starts.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

Public Class CSP49
    ''' <summary>
    ''' Form-wide connection used by the load, duplicate check, validation, save and report steps.
    ''' It is never held open between events: callers open it in a Try and close it in Finally, or
    ''' let a data adapter open it.
    ''' </summary>
    Dim sqlconn As SqlConnection = New SqlConnection(GetAccountSqlConnString())

    Private Sub InitControl()

        ' All three date boxes start at today in dd/MM/yyyy with en-US culture. ClearControl runs
        ' right after this on load and overwrites the two range boxes, so only the book date keeps
        ' this value.
        TbxBOOK_DATE.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        TbxBDate.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        TbxEDate.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        Try

            ' Fixed list of branch codes and display names bound to the ResBranch lookup editor.
            ' The grid stores BRANCH_CODE and shows BRANCH_NAME.
            Dim branchTable As New DataTable
            branchTable.Columns.Add("BRANCH_CODE")
            branchTable.Columns.Add("BRANCH_NAME")

            branchTable.Rows.Add(New String() {"2", "ALVIREX_WELLGROW"})
            branchTable.Rows.Add(New String() {"3", "ALVIREX_BLANKING"})
            branchTable.Rows.Add(New String() {"4", "ALVIREX_BRIVAVIO"})
            branchTable.Rows.Add(New String() {"5", "ALVIREX_BOI"})
            branchTable.Rows.Add(New String() {"8", "ALVIREX_AME"})
            branchTable.Rows.Add(New String() {"0", "ALVIREX_SRI"})

            ResBranch.DataSource = branchTable
            ResBranch.DisplayMember = "BRANCH_NAME"
            ResBranch.ValueMember = "BRANCH_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ClearControl()

        ' Empties every table in the dataset, including DataTable1, so the grid shows nothing
        ' until the next load.
        DataSet1.Clear()

        TbxBDate.Text = DateFunction.THDateNow
        TbxEDate.Text = DateFunction.THDateNow
        TbxINV_NO.Text = ""
        ' Clears the previous report so a stale report is not left on screen.
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills DataTable1 with the stored rows whose BOOK_DATE equals the book date box, ordered by
    ''' ITEM. Style 103 in convert returns the dates as dd/mm/yyyy text, which matches the format
    ''' the grid handlers parse back.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select INV_NO, convert(varchar(10),BOOK_DATE,103) BOOK_DATE, ITEM, BRANCH_CODE " & _
                " " & vbTab & ", convert(varchar(10),BL_DATE,103) BL_DATE, CREDIT, TT " & _
                " " & vbTab & ", convert(varchar(10),DUE_DATE,103) DUE_DATE, AMT " & _
                " " & vbTab & ", convert(varchar(10),IMPORT_DATE,103) IMPORT_DATE, BANK_CODE, EXRATE_CUSTOM, EXRATE_TODAY " & _
                " " & vbTab & ", convert(varchar(10),PAY_DATE,103) PAY_DATE, EXRATE_MD " & _
                " " & vbTab & ", convert(varchar(10),MD_BOOKING_DATE,103) MD_BOOKING_DATE, PRICE_UNIT, SUP_CODE, USER_ID, UPDATE_TIME, REMARK " & _
                " from CS_BOOK_RATE " & _
                " where BOOK_DATE = @BOOK_DATE " & _
                " order by ITEM "

            ' The typed book date passes through DateFunction.ThDate2DBDate before being bound as
            ' the parameter.
            da.SelectCommand.Parameters.AddWithValue("@BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))

            DataTable1.Clear()
            ' Fill opens the closed connection and closes it again afterwards, so no explicit Open
            ' is needed here.
            da.Fill(DataTable1)

            ' The audit boxes show the user and update time of the first row only. With no rows
            ' they keep their previous text.
            If DataTable1.Rows.Count > 0 Then
                TbxUserID.Text = DataTable1.Rows(0)("USER_ID").ToString
                TbxUpdateTime.Text = DataTable1.Rows(0)("UPDATE_TIME").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Replaces DataTable1 with the rows for the current book date from each branch database in the
    ''' list. A failing branch is recorded and skipped, so one unreachable server does not stop the
    ''' others.
    ''' </summary>
    Private Sub GetDataAllBranch()
        ' The default button is Cancel, and anything other than OK leaves the table untouched.
        If MessageBox.Show("ข้อมูลในตารางจะถูกแทนที่ทั้งหมด ต้องการดำเนินการต่อใช่หรือไม่", "ดึงข้อมูลจากทุกสาขา", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Try

            ' One connection per branch database, each built from CFUser and CFPasswd with a
            ' different server and catalog.
            Dim arrsqlConnection As ArrayList = New ArrayList()
            arrsqlConnection.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branchdb1.example;persist security info=False;initial catalog=AlviRex_WELLGROW"))
            arrsqlConnection.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branchdb2.example;persist security info=False;initial catalog=AlviRex_BLANKING"))
            arrsqlConnection.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branchdb3.example;persist security info=False;initial catalog=AlviRex_BRIVAVIO"))
            arrsqlConnection.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branchdb4.example;persist security info=False;initial catalog=AlviRex_BOI"))
            arrsqlConnection.Add(New SqlConnection("packet size=4096;user id=" & CFUser & ";password=" & CFPasswd & ";data source=branchdb5.example;persist security info=False;initial catalog=AlviRex_SRI"))

            Dim arrErrorBranch As ArrayList = New ArrayList

            ' The table is emptied only after the user confirms, and before any branch is queried.
            ' If every branch fails, the table ends up empty.
            DataTable1.Clear()

            ' Inside this loop, sqlconn is the loop variable and shadows the form's field, so the
            ' field is never touched here.
            For Each sqlconn As SqlConnection In arrsqlConnection
                Try

                    Dim da As New SqlDataAdapter

                    da.SelectCommand = sqlconn.CreateCommand
                    ' CommandTimeout is in seconds, which allows a slow branch a long time before
                    ' it fails.
                    da.SelectCommand.CommandTimeout = 6000
                    ' Same query as LoadTable except that REMARK is not selected, so merged rows
                    ' arrive with no remark.
                    da.SelectCommand.CommandText = " select INV_NO, convert(varchar(10),BOOK_DATE,103) BOOK_DATE, ITEM, BRANCH_CODE " & _
                        " " & vbTab & ", convert(varchar(10),BL_DATE,103) BL_DATE, CREDIT, TT " & _
                        " " & vbTab & ", convert(varchar(10),DUE_DATE,103) DUE_DATE, AMT " & _
                        " " & vbTab & ", convert(varchar(10),IMPORT_DATE,103) IMPORT_DATE, BANK_CODE, EXRATE_CUSTOM, EXRATE_TODAY " & _
                        " " & vbTab & ", convert(varchar(10),PAY_DATE,103) PAY_DATE, EXRATE_MD " & _
                        " " & vbTab & ", convert(varchar(10),MD_BOOKING_DATE,103) MD_BOOKING_DATE, PRICE_UNIT, SUP_CODE, USER_ID, UPDATE_TIME " & _
                        " from CS_BOOK_RATE " & _
                        " where BOOK_DATE = @BOOK_DATE " & _
                        " order by ITEM "

                    da.SelectCommand.Parameters.AddWithValue("@BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))

                    ' Each branch's rows are appended to DataTable1, so the table ends up holding
                    ' all branches in loop order.
                    da.Fill(DataTable1)

                Catch ex As Exception
                    ' Database gives the catalog name of the failing connection, which is paired
                    ' with the error text for the summary message.
                    arrErrorBranch.Add(New String() {sqlconn.Database, ex.Message})
                End Try
            Next

            ' After merging, the table and its ITEM column go to RearrangeItem, because each
            ' branch numbers ITEM on its own.
            RearrangeItem(DataTable1, "ITEM")

            If arrErrorBranch.Count > 0 Then
                ' Lists one line per failed branch as catalog name and error message, separated by
                ' a dash.
                Dim errString As String = "การข้อมูลดึงข้อมูลเสร็จสิ้น โดยมีข้อผิลพลาดทำให้ไม่ได้รับข้อมูลจากบางสาขาดังนี้ "
                For Each strErrBranch() As String In arrErrorBranch
                    errString &= ControlChars.NewLine & strErrBranch(0) & " - " & strErrBranch(1)
                Next

                MsgBox(errString)
            Else
                MsgBox("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True and marks STATUS when an invoice number is already stored under another book
    ''' date (DB_DUP) or appears more than once in the grid (TABLE_DUP). STATUS values set by
    ''' earlier calls are not reset here.
    ''' </summary>
    Private Function CheckDuplication() As Boolean
        CheckDuplication = False
        For Each row As DataRow In DataTable1.Rows
            ' Deleted rows are skipped because their field values can no longer be read through
            ' the current version.
            If row.RowState <> DataRowState.Deleted Then
                Try
                    ' Opens and closes the connection once per row, so a table of n rows makes n
                    ' round trips.
                    sqlconn.Open()

                    Dim c As SqlCommand
                    c = sqlconn.CreateCommand
                    ' Matches on the same invoice under a different book date only. The same
                    ' invoice under the current book date is not counted, because a save deletes
                    ' and rewrites those rows anyway.
                    c.CommandText = "select CASE WHEN EXISTS(select INV_NO from CS_BOOK_RATE WHERE INV_NO = @P_INV_NO and BOOK_DATE != @P_BOOK_DATE) THEN 'Y' ELSE 'N' END EXIST"
                    c.Parameters.AddWithValue("@P_INV_NO", row("INV_NO").ToString)
                    c.Parameters.AddWithValue("@P_BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))
                    Dim r As SqlDataReader
                    r = c.ExecuteReader

                    ' A DB hit keeps the loop going, so every duplicate row gets marked rather
                    ' than only the first one.
                    If r.Read AndAlso r("EXIST").ToString = "Y" Then
                        row("STATUS") = "DB_DUP"
                        CheckDuplication = True
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        Next

        ' Pairwise scan: each live row i is compared with every later live row j. With INV_NO
        ' values A, B, A, rows 0 and 2 both become TABLE_DUP. A row already marked is skipped as
        ' i, since its partner was marked when it was found.
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i).RowState <> DataRowState.Deleted AndAlso DataTable1.Rows(i)("STATUS").ToString <> "TABLE_DUP" Then

                Dim programCodeI As String = DataTable1.Rows(i)("INV_NO").ToString
                For j As Integer = i + 1 To DataTable1.Rows.Count - 1
                    If DataTable1.Rows(j).RowState <> DataRowState.Deleted AndAlso programCodeI = DataTable1.Rows(j)("INV_NO").ToString Then
                        ' This overwrites any DB_DUP mark on the same row, so a row that is both
                        ' shows only TABLE_DUP.
                        DataTable1.Rows(i)("STATUS") = "TABLE_DUP"
                        DataTable1.Rows(j)("STATUS") = "TABLE_DUP"
                        CheckDuplication = True
                    End If
                Next
            End If
        Next
    End Function

    ''' <summary>
    ''' Checks the book date, then a non-empty table, then the required cells of each live row in a
    ''' fixed order. It stops at the first gap, focusing or naming the row by its ITEM value.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxBOOK_DATE.Text.Trim = "" Then
            MsgBox("กรุณาระบุ Book Date ก่อน")
            TbxBOOK_DATE.Focus()
            Return False
        ElseIf DataTable1.Rows.Count = 0 Then
            MsgBox("กรุณากรอกข้อมูลในตารางก่อน")
            Return False
        End If

        ' ToString of a DBNull cell is an empty string, so null cells fail these checks in the
        ' same way as blank ones.
        For Each row As DataRow In DataTable1.Rows
            If row.RowState <> DataRowState.Deleted Then
                If row("BRANCH_CODE").ToString = "" Then
                    MsgBox("กรุณากรอก Branch ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                ElseIf row("INV_NO").ToString = "" Then
                    MsgBox("กรุณากรอก Invoice No. ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                ElseIf row("CREDIT").ToString = "" Then
                    MsgBox("กรุณากรอก T/T After B/L Date ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                ElseIf row("AMT").ToString = "" Then
                    MsgBox("กรุณากรอก Amount ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                ElseIf row("EXRATE_CUSTOM").ToString = "" Then
                    MsgBox("กรุณากรอก Ex.Rate Customs ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                ElseIf row("EXRATE_TODAY").ToString = "" Then
                    MsgBox("กรุณากรอก Ex.Rate Today ในแถวที่ " & row("ITEM").ToString & " ก่อน")
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Skinning is turned off while the form is open in the designer and turned on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP49_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry for this form when the form closes.
        MainMenu.mnuCSP49.Enabled = True
    End Sub

    Private Sub CSP49_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' InitControl must run first so the branch lookup is bound before ClearControl resets the
        ' date range.
        InitControl()
        ClearControl()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ClearControl()
        ' With a blank book date the grid stays cleared and no query runs.
        If TbxBOOK_DATE.Text.Trim <> "" Then
            LoadTable()
        End If
    End Sub

    Private Sub BtnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetData.Click

        GetDataAllBranch()
        ' This check runs even when the user cancelled the branch fetch, in which case it checks
        ' the table as it stood.
        If CheckDuplication() Then
            MsgBox("มีข้อมูลบางส่วนซ้ำซ้อน กรุณาตรวจแก้ไขให้ถูกต้อง")
        End If
    End Sub

    ''' <summary>
    ''' Validates an edited invoice number before the grid accepts it. It is rejected if another
    ''' grid row already holds it, or if the database holds it under a different book date.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor

        If GridView1.FocusedColumn Is GridView1.Columns("INV_NO") Then

            ' Rows.Find looks the value up by DataTable1's primary key. The second comparison lets
            ' a row keep its own unchanged value without being flagged against itself.
            If DataTable1.Rows.Find(e.Value) IsNot Nothing AndAlso DataTable1.Rows.Find(e.Value) IsNot GridView1.GetDataRow(GridView1.FocusedRowHandle) Then
                e.ErrorText = "Invoice No. นี้ถูกกรอกลงในตารางแล้ว"
                e.Valid = False
                Exit Sub
            End If

            Try
                sqlconn.Open()

                Dim c As SqlCommand
                c = sqlconn.CreateCommand
                c.CommandText = "select CASE WHEN EXISTS(select INV_NO from CS_BOOK_RATE WHERE INV_NO = @P_INV_NO and BOOK_DATE != @P_BOOK_DATE) THEN 'Y' ELSE 'N' END EXIST"
                c.Parameters.AddWithValue("@P_INV_NO", e.Value)
                c.Parameters.AddWithValue("@P_BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))
                Dim r As SqlDataReader
                r = c.ExecuteReader

                ' If the query returns no row, e.Valid is left as the grid set it.
                If r.Read Then
                    If r("EXIST").ToString = "Y" Then
                        e.ErrorText = "Invoice No. นี้ถูกกรอกลงใน Book Rate แล้ว"
                        e.Valid = False
                    Else
                        e.Valid = True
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
    ''' Derives dependent cells whenever a cell changes: bank code from the invoice prefix, due date
    ''' from the B/L date plus the credit days, the rate editor from the currency, and shared
    ''' exchange rates across rows of the same currency.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        If e.Column Is GridView1.Columns("INV_NO") Then
            ' The first code is the default bank. The second code is chosen only when one of the
            ' listed prefixes matches.
            Dim bank As String = "SMBC"

            If e.Value.ToString <> "" Then

                ' The prefixes are tested before the length check, so a short invoice beginning
                ' with one of them still gets the second code.
                If e.Value.ToString.StartsWith("KKFE") Or e.Value.ToString.StartsWith("KJDE") Or e.Value.ToString.StartsWith("KFFE") Or e.Value.ToString.StartsWith("KFF") Or e.Value.ToString.StartsWith("ELE") Or e.Value.ToString.StartsWith("EHY") Then
                    bank = "MCB"
                ElseIf e.Value.ToString.Length >= 11 Then
                    Dim vendor As String = e.Value.ToString.Substring(0, 4)
                    Dim vendortype As String = e.Value.ToString.Substring(8, 2)

                    If e.Value.ToString.StartsWith("K") And (Not vendor = "KKFE" Or Not vendor = "KJDE") And (vendortype = "90" Or vendortype = "91" Or vendortype = "92" Or vendortype = "93" Or vendortype = "94") Then
                        bank = "MCB"
                    End If
                End If
            End If

            If bank <> "" Then
                ' The value is written to the focused row, which is assumed to be the row whose
                ' INV_NO was just edited.
                GridView1.SetFocusedRowCellValue(GridView1.Columns("BANK_CODE"), bank)
            End If
        End If


        If e.Column Is GridView1.Columns("TT") Then

            ' A TT value of * sets the credit to 14 days before the due date is recomputed below.
            If e.Value.ToString = "*" Then
                GridView1.SetFocusedRowCellValue(GridView1.Columns("CREDIT"), 14)

            End If

            If GridView1.GetFocusedRowCellValue("BL_DATE").ToString <> "" And GridView1.GetFocusedRowCellValue("CREDIT").ToString <> "" Then

                Dim blDate As DateTime
                ' ThDate2DBDate's result is parsed with en-US culture, and Val turns the credit
                ' text into days. A credit of 14 gives a due date fourteen days after the B/L
                ' date, rolling over month ends, while non-numeric credit gives 0 days and the due
                ' date equals the B/L date.
                blDate = blDate.Parse(DateFunction.ThDate2DBDate(GridView1.GetFocusedRowCellValue("BL_DATE").ToString), New Globalization.CultureInfo("en-US"))
                Dim ddate As DateTime = blDate.AddDays(Val(GridView1.GetFocusedRowCellValue("CREDIT").ToString))
                GridView1.SetFocusedRowCellValue(GridView1.Columns("DUE_DATE"), ddate.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US")))

            End If

        End If

        ' Same due-date calculation as above, here triggered by a change to either input rather
        ' than to TT.
        If (e.Column Is GridView1.Columns("BL_DATE")) Or (e.Column Is GridView1.Columns("CREDIT")) Then

            If GridView1.GetFocusedRowCellValue("BL_DATE").ToString <> "" And GridView1.GetFocusedRowCellValue("CREDIT").ToString <> "" Then

                Dim blDate As DateTime
                blDate = blDate.Parse(DateFunction.ThDate2DBDate(GridView1.GetFocusedRowCellValue("BL_DATE").ToString), New Globalization.CultureInfo("en-US"))
                Dim ddate As DateTime = blDate.AddDays(Val(GridView1.GetFocusedRowCellValue("CREDIT").ToString))
                GridView1.SetFocusedRowCellValue(GridView1.Columns("DUE_DATE"), ddate.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US")))

            End If

        End If

        If e.Column Is GridView1.Columns("PRICE_UNIT") Then

            ' Column editors apply to the whole column, so switching the currency swaps the editor
            ' used for all three rate columns.
            GridView1.Columns("EXRATE_CUSTOM").ColumnEdit = IIf(e.Value.ToString = "JPY", ResJPY, ResUSD)
            GridView1.Columns("EXRATE_TODAY").ColumnEdit = IIf(e.Value.ToString = "JPY", ResJPY, ResUSD)
            GridView1.Columns("EXRATE_MD").ColumnEdit = IIf(e.Value.ToString = "JPY", ResJPY, ResUSD)

        End If

        ' A customs rate typed on one row is copied to every live row with the same PRICE_UNIT.
        ' For example, entering a rate on a USD row updates all USD rows and leaves JPY rows
        ' unchanged.
        If e.Column Is GridView1.Columns("EXRATE_CUSTOM") AndAlso Convert.ToString(e.Value) <> "" Then

            ' e.Value is converted to Decimal implicitly, so text that is not a number throws
            ' here.
            Dim exRateCustoms As Decimal = e.Value
            Dim priceUnit As String = GridView1.GetFocusedRowCellValue("PRICE_UNIT")
            For Each row As DataRow In DataTable1.Rows
                If row.RowState <> DataRowState.Deleted AndAlso row("PRICE_UNIT") = priceUnit Then
                    row("EXRATE_CUSTOM") = exRateCustoms
                End If
            Next

        End If

        ' Same propagation as the customs rate, applied to today's rate.
        If e.Column Is GridView1.Columns("EXRATE_TODAY") AndAlso Convert.ToString(e.Value) <> "" Then

            Dim exRateToday As Decimal = e.Value
            Dim priceUnit As String = GridView1.GetFocusedRowCellValue("PRICE_UNIT")
            For Each row As DataRow In DataTable1.Rows
                If row.RowState <> DataRowState.Deleted AndAlso row("PRICE_UNIT") = priceUnit Then
                    row("EXRATE_TODAY") = exRateToday
                End If
            Next

        End If

    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' Any row deletion triggers RearrangeItem on the ITEM column.
        RearrangeItem(DataTable1, "ITEM")
    End Sub

    Private Sub GridView1_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridView1.InitNewRow
        ' DataTable1.Select() with no filter returns only current rows, so deleted rows are not
        ' counted when the next ITEM number is chosen. New rows default to USD.
        GridView1.SetRowCellValue(e.RowHandle, "ITEM", DataTable1.Select().Length + 1)
        GridView1.SetRowCellValue(e.RowHandle, "PRICE_UNIT", "USD")
    End Sub

    ''' <summary>
    ''' Because rate editors are set per column, they are reset to match the currency of whichever
    ''' row gains focus.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        ' The null check covers moments when no data row is focused, such as an empty grid.
        If GridView1.GetFocusedRowCellValue("PRICE_UNIT") IsNot Nothing Then
            If GridView1.GetFocusedRowCellValue("PRICE_UNIT").ToString = "JPY" Then
                GridView1.Columns("EXRATE_CUSTOM").ColumnEdit = ResJPY
                GridView1.Columns("EXRATE_TODAY").ColumnEdit = ResJPY
                GridView1.Columns("EXRATE_MD").ColumnEdit = ResJPY
            Else
                GridView1.Columns("EXRATE_CUSTOM").ColumnEdit = ResUSD
                GridView1.Columns("EXRATE_TODAY").ColumnEdit = ResUSD
                GridView1.Columns("EXRATE_MD").ColumnEdit = ResUSD
            End If
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Unlike ClearControl, this also blanks the book date, so View does nothing until a new
        ' date is typed.
        TbxBOOK_DATE.Text = ""
        TbxBOOK_DATE.Focus()
    End Sub


    ''' <summary>
    ''' Saving is blocked by any duplicate mark first, then by missing required values. After that,
    ''' the stored rows for the book date are deleted and every live grid row is re-inserted in one
    ''' transaction.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If CheckDuplication() Then
            MsgBox("มีข้อมูลบางส่วนซ้ำซ้อน กรุณาตรวจแก้ไขให้ถูกต้องก่อนบันทึก")
        Else
            If ValidateSave() Then
                Dim isSucess As Boolean = False
                Try
                    sqlconn.Open()
                    Dim sqlTxn As SqlTransaction = sqlconn.BeginTransaction

                    Dim cmdDelete As SqlCommand = sqlconn.CreateCommand
                    cmdDelete.Transaction = sqlTxn
                    ' Deleting all rows for the book date before inserting makes the save a full
                    ' replacement. Rows removed in the grid disappear from the database without
                    ' needing their own delete.
                    cmdDelete.CommandText = "delete CS_BOOK_RATE WHERE BOOK_DATE = @BOOK_DATE"
                    cmdDelete.Parameters.AddWithValue("@BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))
                    cmdDelete.ExecuteNonQuery()

                    ' The stored procedure command and its parameters are built once. Only the
                    ' values change per row, and each row runs one ExecuteNonQuery.
                    Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
                    sqlCmd.Transaction = sqlTxn
                    sqlCmd.CommandType = CommandType.StoredProcedure
                    sqlCmd.CommandText = "[CSP49_SAVE]"
                    sqlCmd.Parameters.AddWithValue("@p_BOOK_DATE", DateFunction.ThDate2DBDate(TbxBOOK_DATE.Text.Trim))
                    sqlCmd.Parameters.Add("@p_BRANCH_CODE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_INV_NO", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_BL_DATE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_CREDIT", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_TT", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_DUE_DATE", SqlDbType.VarChar, 255)
                    ' AMT and the three exchange rates go as Decimal. The other row values go as
                    ' VarChar text.
                    sqlCmd.Parameters.Add("@p_AMT", SqlDbType.Decimal)
                    sqlCmd.Parameters.Add("@p_IMPORT_DATE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_BANK_CODE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_EXRATE_CUSTOM", SqlDbType.Decimal)
                    sqlCmd.Parameters.Add("@p_EXRATE_TODAY", SqlDbType.Decimal)
                    sqlCmd.Parameters.Add("@p_PAY_DATE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_EXRATE_MD", SqlDbType.Decimal)
                    sqlCmd.Parameters.Add("@p_MD_BOOKING_DATE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_PRICE_UNIT", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_SUP_CODE", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.Add("@p_REMARK", SqlDbType.VarChar, 255)
                    sqlCmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

                    For Each row As DataRow In DataTable1.Rows
                        If row.RowState <> DataRowState.Deleted Then
                            sqlCmd.Parameters("@p_ITEM").Value = row("ITEM")
                            sqlCmd.Parameters("@p_BRANCH_CODE").Value = row("BRANCH_CODE")
                            sqlCmd.Parameters("@p_INV_NO").Value = row("INV_NO")
                            ' Date cells are converted from the grid's display format with
                            ' ThDate2DBDate, then passed through ParamText before binding.
                            sqlCmd.Parameters("@p_BL_DATE").Value = ParamText(DateFunction.ThDate2DBDate(row("BL_DATE").ToString))
                            sqlCmd.Parameters("@p_CREDIT").Value = row("CREDIT")
                            sqlCmd.Parameters("@p_TT").Value = row("TT")
                            sqlCmd.Parameters("@p_DUE_DATE").Value = ParamText(DateFunction.ThDate2DBDate(row("DUE_DATE").ToString))
                            sqlCmd.Parameters("@p_AMT").Value = row("AMT")
                            sqlCmd.Parameters("@p_IMPORT_DATE").Value = ParamText(DateFunction.ThDate2DBDate(row("IMPORT_DATE").ToString))
                            sqlCmd.Parameters("@p_BANK_CODE").Value = row("BANK_CODE")
                            sqlCmd.Parameters("@p_EXRATE_CUSTOM").Value = row("EXRATE_CUSTOM")
                            sqlCmd.Parameters("@p_EXRATE_TODAY").Value = row("EXRATE_TODAY")
                            sqlCmd.Parameters("@p_PAY_DATE").Value = ParamText(DateFunction.ThDate2DBDate(row("PAY_DATE").ToString))
                            sqlCmd.Parameters("@p_EXRATE_MD").Value = row("EXRATE_MD")
                            sqlCmd.Parameters("@p_MD_BOOKING_DATE").Value = ParamText(DateFunction.ThDate2DBDate(row("MD_BOOKING_DATE").ToString))
                            sqlCmd.Parameters("@p_PRICE_UNIT").Value = row("PRICE_UNIT")
                            sqlCmd.Parameters("@p_SUP_CODE").Value = row("SUP_CODE")
                            sqlCmd.Parameters("@p_REMARK").Value = row("REMARK")
                            sqlCmd.ExecuteNonQuery()
                        End If
                    Next

                    ' Commit happens only after every row has been inserted. The success flag is
                    ' set after it, so the reload runs only for a committed save.
                    sqlTxn.Commit()
                    MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
                    isSucess = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
                If isSucess Then
                    ' Reloading shows the rows as stored, including the new user and update time.
                    LoadTable()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs CSR49_1_GEN_TEMP for the book-date range and invoice, then opens the CSR49_1 report
    ''' with the same filters plus the branch code from GetBranchCode.
    ''' </summary>
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand

            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSR49_1_GEN_TEMP]"

            cmd.Parameters.AddWithValue("@BBOOK_DATE", ParamText(DateFunction.ThDate2DBDate(TbxBDate.Text)))
            cmd.Parameters.AddWithValue("@EBOOK_DATE", ParamText(DateFunction.ThDate2DBDate(TbxEDate.Text)))
            ' A blank invoice box is sent as the text "0", the same value passed to the report
            ' below, so the procedure and the report receive identical filters.
            cmd.Parameters.AddWithValue("@INVNO", IIf(TbxINV_NO.Text.Trim = "", "0", TbxINV_NO.Text.Trim))
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Exit Sub inside the Catch still runs the Finally below, so the connection is closed
            ' before leaving.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' This runs only if generating the temp data succeeded above.
        Try

            'add parameter
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()
            ' A new CSR49_1 instance is created for each view, and the parameters must be added
            ' after InitReport and before ViewReport.
            ReportViewerMini1.InitReport(New CSR49_1)
            ReportViewerMini1.AddParameterWithValue("@BBOOK_DATE", ParamText(DateFunction.ThDate2DBDate(TbxBDate.Text)))
            ReportViewerMini1.AddParameterWithValue("@EBOOK_DATE", ParamText(DateFunction.ThDate2DBDate(TbxEDate.Text)))
            ReportViewerMini1.AddParameterWithValue("@BRANCH_CODE", GetBranchCode)
            ReportViewerMini1.AddParameterWithValue("@INVNO", IIf(TbxINV_NO.Text.Trim = "", "0", TbxINV_NO.Text.Trim))
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
