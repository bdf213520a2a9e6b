Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR068G.rpt (opened by menu mnuCSR068G). Its callers set no parameters.
''' </summary>
Public Class CSR068G
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR068G.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
