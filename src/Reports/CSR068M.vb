Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR068M.rpt (opened by menu mnuCSR068M). Its callers set no parameters.
''' </summary>
Public Class CSR068M
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR068M.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
