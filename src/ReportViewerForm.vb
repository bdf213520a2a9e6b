' Keeps a report ID, a Crystal ReportDocument and a Hashtable from the constructor, which also
' puts the header name in the window title and label. On Load it hands all three to ReportViewer1.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Drawing.Printing
Imports System.Math

Public Class ReportViewerForm
    Private _ReportID As String = ""
    Private _UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Private _DVList As New Hashtable()
    Public Sub New(ByVal ReportID As String, ByVal UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal DVList As Hashtable, ByVal HeaderName As String)
        InitializeComponent()
        Me._ReportID = ReportID
        Me._UseReport = UseReport
        Me._DVList = DVList
        Me.Text = HeaderName
        LblHeaderName.Text = HeaderName
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then Return False
        Return True
    End Function


    Private Sub ReportViewerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parameter table built for this report ID must exist before InitReport, which
        ' receives it along with the stored values.
        Dim PRMTB As DataTable = ReportViewer1.InitParameterTable(Me._ReportID)
        ReportViewer1.InitReport(PRMTB, Me._UseReport, Me._ReportID, Me._DVList)
    End Sub

End Class
