Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR38.rpt (opened by menu mnuCSR38). Its callers set no parameters.
''' </summary>
Public Class CSR38
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR38.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
