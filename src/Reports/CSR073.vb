Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR073.rpt (opened by menu mnuCSR073). Its callers set no parameters.
''' </summary>
Public Class CSR073
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR073.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
