Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report panel of ReportViewerForm: a table of the report's parameters to fill in, and the
''' Crystal viewer below it. View logs the report on to the account catalog and shows it.
''' </summary>
Public Class ReportViewer
    Private ActiveReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private ActiveReportID As String = ""
    Private PRMTB As DataTable
    Private DefaultValues As New Hashtable()

    ''' <summary>
    ''' An empty parameter table for the report ID: one row per parameter, PARAM_NAME and
    ''' PARAM_VALUE. InitReport fills it from the report's own parameter fields.
    ''' </summary>
    Public Function InitParameterTable(ByVal reportID As String) As DataTable
        Dim tb As New DataTable(reportID)
        tb.Columns.Add("PARAM_NAME", GetType(String))
        tb.Columns.Add("PARAM_VALUE", GetType(String))
        Return tb
    End Function

    ''' <summary>
    ''' Takes the report and lists its parameter fields for input; DVList (parameter name to
    ''' value) gives values to start with. A report without parameters is shown at once.
    ''' </summary>
    Public Sub InitReport(ByVal prm As DataTable, ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal reportID As String, ByVal DVList As Hashtable)
        ActiveReport = rpt
        ActiveReportID = reportID
        PRMTB = prm
        If PRMTB Is Nothing Then PRMTB = InitParameterTable(reportID)
        If DVList IsNot Nothing Then DefaultValues = DVList
        For Each f As ParameterFieldDefinition In rpt.DataDefinition.ParameterFields
            If FindParameterRow(f.Name) Is Nothing Then PRMTB.Rows.Add(f.Name, "")
        Next
        SetDefaultValues()
        GridParameter.DataSource = PRMTB
        If GridParameter.Rows.Count > 0 Then GridParameter.CurrentCell = GridParameter.Rows(0).Cells(ColPARAM_VALUE.Index)
        If PRMTB.Rows.Count = 0 Then ViewReport()
    End Sub

    Private Function FindParameterRow(ByVal ParamName As String) As DataRow
        For Each r As DataRow In PRMTB.Rows
            If ParameterFields.SameName(CStr(r("PARAM_NAME")), ParamName) Then Return r
        Next
        Return Nothing
    End Function

    Private Sub SetDefaultValues()
        For Each r As DataRow In PRMTB.Rows
            r("PARAM_VALUE") = ""
        Next
        For Each k As Object In DefaultValues.Keys
            Dim r As DataRow = FindParameterRow(CStr(k))
            If r Is Nothing Then r = PRMTB.Rows.Add(CStr(k), "")
            r("PARAM_VALUE") = Convert.ToString(DefaultValues(k))
        Next
    End Sub

    ''' <summary>
    ''' Every parameter needs a value; then the report logs on and is shown with them.
    ''' </summary>
    Public Sub ViewReport()
        If ActiveReport Is Nothing Then Exit Sub
        GridParameter.EndEdit()
        Dim pfs As New CrystalDecisions.Shared.ParameterFields
        For i As Integer = 0 To PRMTB.Rows.Count - 1
            Dim r As DataRow = PRMTB.Rows(i)
            Dim value As String = Convert.ToString(r("PARAM_VALUE")).Trim
            If value = "" Then
                MsgBox("Please enter " & CStr(r("PARAM_NAME")), MsgBoxStyle.Exclamation)
                GridParameter.CurrentCell = GridParameter.Rows(i).Cells(ColPARAM_VALUE.Index)
                GridParameter.Focus()
                Exit Sub
            End If
            Dim pf As New CrystalDecisions.Shared.ParameterField
            pf.ParameterFieldName = CStr(r("PARAM_NAME"))
            pf.CurrentValues.AddValue(value)
            pfs.Add(pf)
        Next
        Cursor = Cursors.WaitCursor
        Try
            SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
            ActiveReport.VerifyDatabase()
            CrystalReportViewer1.ParameterFieldInfo = pfs
            CrystalReportViewer1.ReportSource = ActiveReport
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As CrystalDecisions.Shared.ConnectionInfo, ByVal myReportDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myReportDocument.Database.Tables
            Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
        Next
    End Sub

    Private Function PrepareReportConnection() As CrystalDecisions.Shared.ConnectionInfo
        Dim Connect As New CrystalDecisions.Shared.ConnectionInfo
        Connect.AllowCustomConnection = True
        Connect.ServerName = Configuration.CFDataSource
        Connect.DatabaseName = Configuration.CFAccountDatabase
        Connect.UserID = Configuration.CFUser
        Connect.Password = Configuration.CFPasswd
        Connect.Type = ConnectionInfoType.SQL
        Return Connect
    End Function

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If CrystalReportViewer1.ReportSource Is Nothing Then ViewReport()
        If CrystalReportViewer1.ReportSource IsNot Nothing Then CrystalReportViewer1.PrintReport()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        If PRMTB Is Nothing Then Exit Sub
        SetDefaultValues()
        CrystalReportViewer1.ReportSource = Nothing
    End Sub

End Class
