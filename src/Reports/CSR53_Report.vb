Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR53_Report.rpt (opened by menu mnuCSR53). Its callers set no parameters.
''' </summary>
Public Class CSR53_Report
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR53_Report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
