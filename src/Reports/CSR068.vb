Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR068.rpt (opened by menu mnuCSR068). Its callers set no parameters.
''' </summary>
Public Class CSR068
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR068.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
