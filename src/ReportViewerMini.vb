' Wraps a Crystal Reports viewer around one active ReportDocument and a collection of parameter
' values. A caller installs the report with InitReport, adds discrete values with
' AddParameterWithValue, and may adjust paper settings. ViewReport then applies SQL logon details
' from Configuration to every report table, verifies the database, and binds the parameters and
' report to the viewer. The print methods send the active report to a printer. Every method that
' touches ActiveReport needs InitReport to have run first.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Math
Imports System.Reflection

Public Class ReportViewerMini
    Private ActiveReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private pfs As New CrystalDecisions.Shared.ParameterFields

    Public Sub InitReport(ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The control owns the installed report. It disposes the previous one here and the current
        ' one when the control is disposed.
        If Not ActiveReport Is Nothing Then
            ActiveReport.Dispose()
        End If
        ActiveReport = Report
    End Sub

    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        Dim pf As New CrystalDecisions.Shared.ParameterField
        Dim pv As New CrystalDecisions.Shared.ParameterDiscreteValue
        pf.ParameterFieldName = ParamName
        pv.Value = Value
        pf.CurrentValues.Add(pv)
        pfs.Add(pf)
    End Sub

    ''' <summary>
    ''' If the printer is invalid or no paper name matches exactly, xState stays 0 and that value is
    ''' still cast to a Crystal PaperSize.
    ''' </summary>
    Public Sub ForcePaperSize(ByVal PaparSize As String)
        Dim prnpDoc As PrintDocument = New PrintDocument
        Dim i As Integer
        Dim xState As Integer
        ' Without a valid printer (none installed) PaperSizes throws; the default size is kept.
        If prnpDoc.PrinterSettings.IsValid Then
        For i = 0 To prnpDoc.PrinterSettings.PaperSizes.Count - 1
            If (prnpDoc.PrinterSettings.PaperSizes.Item(i).PaperName = PaparSize) Then
                ' Reads the non-public kind field of the matching PaperSize by reflection, trying
                ' "kind" and then "_kind".
                Dim f As FieldInfo = prnpDoc.PrinterSettings.PaperSizes.Item(i).GetType().GetField("kind", (BindingFlags.Instance Or BindingFlags.NonPublic))
                If f Is Nothing Then f = prnpDoc.PrinterSettings.PaperSizes.Item(i).GetType().GetField("_kind", (BindingFlags.Instance Or BindingFlags.NonPublic)) ' mono's name
                xState = CInt(f.GetValue(prnpDoc.PrinterSettings.PaperSizes.Item(i)))
                Exit For
            End If
        Next
        End If
        ActiveReport.PrintOptions.PaperSize = CType(xState, CrystalDecisions.Shared.PaperSize)
    End Sub

    Public Sub SetPaperUSFanFold()
        Dim prnpDoc As PrintDocument = New PrintDocument
        ActiveReport.PrintOptions.PaperSource = CrystalDecisions.Shared.PaperSource.Tractor
        ActiveReport.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperFanfoldUS
    End Sub

    Public Sub ViewReport()
        SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
        ActiveReport.VerifyDatabase()
        CrystalReportViewer1.ParameterFieldInfo = pfs
        CrystalReportViewer1.ReportSource = ActiveReport
    End Sub
    Public Sub ExportToPDF()

    End Sub
    Public Sub PrintToPDF()
        ActiveReport.PrintOptions.PrinterName = "Adobe PDF"
        ' Prints one uncollated copy, from page 1 through page 1 only.
        ActiveReport.PrintToPrinter(1, False, 1, 1)
        ' The field still refers to this report after it is disposed, so InitReport must supply a
        ' new report before further use.
        ActiveReport.Close()
        ActiveReport.Dispose()
    End Sub
    Public Sub PrintReport()
        Me.CrystalReportViewer1.PrintReport()
    End Sub

    Public Sub ClearReport()
        ' Replaces the collection rather than emptying it. The viewer keeps the old collection
        ' until the next ViewReport assigns the new one.
        pfs = New CrystalDecisions.Shared.ParameterFields
    End Sub
    Public Sub DirectPrint()

        ActiveReport.PrintToPrinter(1, False, 1, 1)
    End Sub

    ''' <summary>
    ''' Points every table at the same server and database. Tables whose name contains "proc" also
    ''' get their location qualified with the database and dbo schema.
    ''' </summary>
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As CrystalDecisions.Shared.ConnectionInfo, ByVal myReportDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim myTable As CrystalDecisions.CrystalReports.Engine.Table
        For Each myTable In myReportDocument.Database.Tables
            Dim myTableLogonInfo As CrystalDecisions.Shared.TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            ' set the report's database connection.
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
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

    ''' <summary>
    ''' The sqlconn connection string and the report logon both come from Configuration, but through
    ''' separate settings.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        sqlconn.ConnectionString = CStr(Configuration.GetAccountSqlConnString())
    End Sub

    ''' <summary>
    ''' Does the same as ViewReport except VerifyDatabase, and shows a wait cursor meanwhile.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim xState As String = ""
        Cursor = Cursors.WaitCursor
        SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
        CrystalReportViewer1.ParameterFieldInfo = pfs
        CrystalReportViewer1.ReportSource = ActiveReport
        Cursor = Cursors.Default
    End Sub
    Private Sub ReportViewerMini_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not ActiveReport Is Nothing Then
            ActiveReport.Dispose()
            ActiveReport = Nothing
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pfs = New CrystalDecisions.Shared.ParameterFields

    End Sub
  
End Class
