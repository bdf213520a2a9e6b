' Runs a billing batch: the user picks a branch, bill date, bill type and optional customer and
' invoice range, and the form checks the input, calls a stored procedure to create the bills and
' then shows a report. InitControl fills the three lookups and ClearControl resets the inputs when
' the form loads. Choosing a bill type or leaving the bill date box calls CalBeginEndData to fill
' the period dates. The Process button runs ValidateProcess and then Process, which calls
' ViewReport on success. Each database step opens and closes the one shared sqlconn in turn.
Imports System.Data.SqlClient
Public Class CSP35

    ''' <summary>
    ''' One connection is shared by all methods; each method that opens it closes it in its own
    ''' Finally block, so calls must not overlap.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)
    '------------------------------------------------------------------
    Private Sub InitControl()
        ' Each of the three lookups is loaded in its own Try, so a failure in one shows a message
        ' but the others are still filled.
        Try
            ' The branch list is fixed in code, not read from the database; BRANCH_CODE is the
            ' value passed on to the query, the procedure and the report.
            Dim _tableType As New DataTable
            _tableType.Columns.Add("BRANCH_CODE")
            _tableType.Columns.Add("BRANCH_NAME")
            _tableType.Rows.Add("0", "SRIRACHA")
            _tableType.Rows.Add("1", "HEAD OFFICE")
            _tableType.Rows.Add("2", "BLANKING1")
            _tableType.Rows.Add("4", "BRANCH2")
            _tableType.Rows.Add("5", "BLANKING2")
            _tableType.Rows.Add("6", "MATERIAL BOI")
            _tableType.Rows.Add("8", "BOI AME")
            _tableType.Rows.Add("9", "BRIVAVIO@WG")
            LueBRANCH_CODE.Properties.DataSource = _tableType
            LueBRANCH_CODE.Properties.PopulateColumns()
            LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE.Properties.ValueMember = "BRANCH_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Dim _dataAdap As New SqlDataAdapter
            _dataAdap.SelectCommand = sqlconn.CreateCommand
            ' DAY_FROM, DAY_TO, BILL_REM and OPTION1 are loaded with each bill type so that
            ' CalBeginEndData and the EditValueChanged handler can read them from the selected
            ' row.
            _dataAdap.SelectCommand.CommandText = " " & _
            "SELECT BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO  " & _
            ", USER_ID, CONVERT(VARCHAR(20),UPDATE_DATE,13) UPDATE_DATE " & _
            " FROM CS_BILL_TYPE "
            Dim _table As New DataTable
            ' The adapter opens and closes the closed connection itself, so no explicit Open is
            ' needed here.
            _dataAdap.Fill(_table)
            LueBILL_TYPE.Properties.DataSource = _table
            LueBILL_TYPE.Properties.DisplayMember = "BILL_TYPE"
            LueBILL_TYPE.Properties.ValueMember = "BILL_TYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Dim _dataAdap As New SqlDataAdapter
            _dataAdap.SelectCommand = sqlconn.CreateCommand
            _dataAdap.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME " & _
            "FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim _tableCustomer As New DataTable
            _tableCustomer.Columns.Add("CUST_CODE")
            _tableCustomer.Columns.Add("CUST_NAME")
            ' A blank row is added before Fill so the first entry means "no customer";
            ' ClearControl selects it with an empty string, and Fill appends the query rows after
            ' it into the same-named columns.
            _tableCustomer.Rows.Add("", "")
            _dataAdap.Fill(_tableCustomer)
            LueCUST_CODE.Properties.DataSource = _tableCustomer
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ClearControl()
        LueBRANCH_CODE.EditValue = Nothing
        TbxBILL_DATE.Text = ""
        LueBILL_TYPE.EditValue = Nothing
        TbxBILL_REM.Text = ""
        ' The customer is reset to an empty string rather than Nothing so that later
        ' EditValue.ToString calls in ValidateProcess, Process and ViewReport do not fail.
        RdoOPTION1.EditValue = "0"
        LueCUST_CODE.EditValue = ""
        TbxBEGIN_DATE.Text = ""
        TbxEND_DATE.Text = ""
        TbxBEGIN_INV.Text = ""
        TbxEND_INV.Text = ""
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
    End Sub
    ''' <summary>
    ''' Sets the billing period to the month before the bill date, using the bill type's day range.
    ''' For example, a bill date in March with DAY_FROM 26 and DAY_TO 25 gives a begin date of 26
    ''' February and an end date of 25 February, both in dd/MM/yyyy text.
    ''' </summary>
    Private Sub CalBeginEndData()
        Dim tmpDateFrom As Date
        ' If the bill date text cannot be parsed, both period boxes are left as they were.
        If Date.TryParse(DateFunction.ThDate2DBDate(TbxBILL_DATE.Text), tmpDateFrom) = True Then
            tmpDateFrom = tmpDateFrom.AddMonths(-1)
            TbxBEGIN_DATE.Text = Val(LueBILL_TYPE.GetColumnValue("DAY_FROM")).ToString("00") _
                                      & "/" & tmpDateFrom.Month.ToString("00") _
                                      & "/" & tmpDateFrom.Year.ToString("0000")
            ' A DAY_TO of 31 means the month's last day, so February gives 28 or 29.
            If LueBILL_TYPE.GetColumnValue("DAY_TO").ToString = "31" Then
                TbxEND_DATE.Text = Date.DaysInMonth(tmpDateFrom.Year, tmpDateFrom.Month).ToString("00") _
                                  & "/" & tmpDateFrom.Month.ToString("00") _
                                  & "/" & tmpDateFrom.Year.ToString("0000")
            Else
                ' Other DAY_TO values are capped by the month's length; DAY_TO 30 in February
                ' gives Min(30, 28) = 28.
                TbxEND_DATE.Text = Math.Min(Val(LueBILL_TYPE.GetColumnValue("DAY_TO")), Date.DaysInMonth(tmpDateFrom.Year, tmpDateFrom.Month)).ToString("00") _
                                 & "/" & tmpDateFrom.Month.ToString("00") _
                                 & "/" & tmpDateFrom.Year.ToString("0000")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The checks run in order, and the first one that fails shows a message, focuses the field
    ''' where it can and returns False. The database duplicate check runs last, only after all the
    ''' input checks pass.
    ''' </summary>
    Private Function ValidateProcess() As Boolean
        '####### VALIDATE DATA
        If LueBRANCH_CODE.EditValue Is Nothing Then
            MsgBox("กรุณาเลือก สาขาก่อน")
            LueBRANCH_CODE.Focus()
            Return False
        End If
        If TbxBILL_DATE.Text = "" Then
            MsgBox("กรุณาเลือก วันที่วางบิล ก่อน")
            TbxBILL_DATE.Focus()
            Return False
        End If
        If LueBILL_TYPE.Text = "" Then
            MsgBox("กรุณาเลือก ประเภทใบวางบิล ก่อน")
            LueBILL_TYPE.Focus()
            Return False
        End If
        If TbxEND_DATE.Text = "" Then
            MsgBox("กรุณากรอก บิลทั้งหมดถึงวันที่ ก่อน")
            TbxEND_DATE.Focus()
            Return False
        End If
        ' The begin date is optional and is compared with the end date only when given; both are
        ' parsed with the en-US culture.
        If TbxBEGIN_DATE.Text <> "" Then
            Dim BeginDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxBEGIN_DATE.Text) _
                                               , New System.Globalization.CultureInfo("en-US"))
            Dim EndDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxEND_DATE.Text) _
                                               , New System.Globalization.CultureInfo("en-US"))
            If Date.Compare(BeginDate, EndDate) > 0 Then
                MsgBox("ช่วงวันที่บิลไม่ถูกต้อง")
                TbxBEGIN_DATE.Focus()
                Return False
            End If
        End If
        ' An invoice range must have both ends or neither.
        If (TbxBEGIN_INV.Text <> "" And TbxEND_INV.Text = "") Or (TbxBEGIN_INV.Text = "" And TbxEND_INV.Text <> "") Then
            MsgBox("กรุณากรอก ช่วงเลือกเฉพาะ INV.ให้สมบูรณ์ ก่อน")
            TbxBEGIN_INV.Focus()
            Return False
        End If
        ' This is a string comparison, not a numeric one, so "INV10" sorts before "INV9"; two
        ' empty boxes compare equal and pass.
        If String.Compare(TbxBEGIN_INV.Text, TbxEND_INV.Text) > 0 Then
            MsgBox("กรุณากรอก ช่วงเลือกเฉพาะ INV.ให้ถูกต้อง ก่อน")
            TbxBEGIN_INV.Focus()
            Return False
        End If
        If DateFunction.IS_YEARMONTH_LOCKED(TbxBILL_DATE.Text) = True Then
            MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
            TbxBILL_DATE.Focus()
            Return False
        End If
        '####### VALIDATE DATA IN TABLE
        Try
            sqlconn.Open()
            Dim _sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Counts existing bills with the same date, type, branch and customer; any count above
            ' zero blocks a second run for that combination.
            _sqlcmd.CommandText = " " & _
            "SELECT COUNT(*) NCOUNT " & _
            " FROM CS_BILL " & _
            " WHERE BILL_DATE = @BILL_DATE " & _
            " AND BILL_TYPE = @BILL_TYPE " & _
            " AND BRANCH_CODE = @BRANCE_CODE " & _
            " AND CUST_CODE = @CUST_CODE "
            _sqlcmd.Parameters.AddWithValue("@BILL_DATE", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
            _sqlcmd.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)
            _sqlcmd.Parameters.AddWithValue("@BRANCE_CODE", LueBRANCH_CODE.EditValue)
            _sqlcmd.Parameters.AddWithValue("@CUST_CODE", GlobalFunction.ParamText(LueCUST_CODE.EditValue.ToString))
            Dim dtr As SqlDataReader = _sqlcmd.ExecuteReader
            If dtr.Read Then
                If Val(dtr("NCOUNT")) > 0 Then
                    MsgBox("มีการประมวลผลทำใบวางบิลตามวันที่และเงื่อนไขนี้แล้ว ทำซ้ำไม่ได้")
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The Finally block still closes the connection when the method returns early from
            ' inside Try.
            Return False
        Finally
            sqlconn.Close()
        End Try
        Return True
    End Function

    Private Sub Process()
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlconn.Open()
            Dim _sqlcmd As SqlCommand = sqlconn.CreateCommand
            _sqlcmd.CommandType = CommandType.StoredProcedure
            _sqlcmd.CommandText = "[CSP35_EXEC]"
            ' The procedure may run long, so the timeout is raised to 300 seconds.
            _sqlcmd.CommandTimeout = 300
            _sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", LueBRANCH_CODE.EditValue)
            _sqlcmd.Parameters.AddWithValue("@P_BILL_DATE", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
            _sqlcmd.Parameters.AddWithValue("@P_BILL_TYPE", LueBILL_TYPE.EditValue)
            _sqlcmd.Parameters.AddWithValue("@P_BILL_REM", TbxBILL_REM.Text)
            _sqlcmd.Parameters.AddWithValue("@P_OPTION1", RdoOPTION1.EditValue)
            _sqlcmd.Parameters.AddWithValue("@P_CUST_CODE", GlobalFunction.ParamText(LueCUST_CODE.EditValue.ToString))
            ' The begin date is optional, so it goes through ParamText like the other optional
            ' values, while the end date, which validation requires, is passed directly.
            _sqlcmd.Parameters.AddWithValue("@P_BEGIN_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxBEGIN_DATE.Text)))
            _sqlcmd.Parameters.AddWithValue("@P_END_DATE", DateFunction.ThDate2DBDate(TbxEND_DATE.Text))
            _sqlcmd.Parameters.AddWithValue("@P_BEGIN_INV", GlobalFunction.ParamText(TbxBEGIN_INV.Text))
            _sqlcmd.Parameters.AddWithValue("@P_END_INV", GlobalFunction.ParamText(TbxEND_INV.Text))
            _sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            _sqlcmd.ExecuteNonQuery()
            ' The cursor is reset before the message box so the user is not shown a wait cursor
            ' while the box is open.
            Me.Cursor = Cursors.Default
            MsgBox("ดำเนินการเรียบร้อยแล้ว")
            ' The report is shown and its tab selected only after the procedure succeeds; on an
            ' exception, only the error message is shown.
            ViewReport()
            XtraTabControl1.SelectedTabPage = XtraTabPage2
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try
    End Sub
    Private Sub ViewReport()
        ' Repeats the first two checks of ValidateProcess because the report button can be used
        ' without processing.
        If LueBRANCH_CODE.EditValue Is Nothing Then
            MsgBox("กรุณาเลือก สาขาก่อน")
            LueBRANCH_CODE.Focus()
            Exit Sub
        End If
        If TbxBILL_DATE.Text = "" Then
            MsgBox("กรุณาเลือก วันที่วางบิล ก่อน")
            TbxBILL_DATE.Focus()
            Exit Sub
        End If
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini1.InitReport(New CSR38A())
        ReportViewerMini1.AddParameterWithValue("BranchCode", LueBRANCH_CODE.EditValue)
        ReportViewerMini1.AddParameterWithValue("BDate", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
        ReportViewerMini1.AddParameterWithValue("EDate", DateFunction.ThDate2DBDate(TbxBILL_DATE.Text))
        ' An empty customer selection is sent as "0" for both ends of the customer range.
        ReportViewerMini1.AddParameterWithValue("CustCodeFrom", IIf(LueCUST_CODE.EditValue.ToString = "", "0", LueCUST_CODE.EditValue.ToString))
        ReportViewerMini1.AddParameterWithValue("CustCodeTo", IIf(LueCUST_CODE.EditValue.ToString = "", "0", LueCUST_CODE.EditValue.ToString))
        ReportViewerMini1.ViewReport()
    End Sub
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off when the form is opened in the designer.
        If Me.DesignMode Then
            Return False
        End If
        Return True
    End Function
    Private Sub CSP35_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes the main menu item for this form usable again once the form closes.
        MainMenu.mnuCSP35.Enabled = True
    End Sub

    Private Sub CSP35_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookups must have their data sources before ClearControl sets their values.
        InitControl()
        ClearControl()
    End Sub

    Private Sub LueBILL_TYPE_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LueBILL_TYPE.EditValueChanged
        If LueBILL_TYPE.EditValue Is Nothing = False Then
            ' Copies the remark and option defaults from the selected bill type, and recalculates
            ' the period only if a bill date has already been entered.
            TbxBILL_REM.Text = LueBILL_TYPE.GetColumnValue("BILL_REM")
            RdoOPTION1.EditValue = LueBILL_TYPE.GetColumnValue("OPTION1")
            If TbxBILL_DATE.Text.Trim <> "" Then
                CalBeginEndData()
            End If
        Else
            TbxBILL_REM.Text = ""
        End If
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue Is Nothing = False Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    Private Sub TbxBILL_DATE_Leave(sender As System.Object, e As System.EventArgs) Handles TbxBILL_DATE.Leave
        If TbxBILL_DATE.Text.Trim <> "" Then
            ' A locked month only gives a warning and puts focus back here; the period is still
            ' recalculated below, and ValidateProcess blocks processing later.
            If DateFunction.IS_YEARMONTH_LOCKED(TbxBILL_DATE.Text) = True Then
                MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
                TbxBILL_DATE.Focus()
            End If
            '##########################
            If LueBILL_TYPE.EditValue Is Nothing = False Then
                CalBeginEndData()
            End If
        End If
    End Sub

    Private Sub BtnClear_Click(sender As System.Object, e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

    Private Sub BtnProcess_Click(sender As System.Object, e As System.EventArgs) Handles BtnProcess.Click
        ' Processing runs only when every validation check passes, including the duplicate check
        ' in the database.
        If ValidateProcess() = True Then
            Process()
        End If
    End Sub

    Private Sub BtnViewReport_Click(sender As System.Object, e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub
End Class
