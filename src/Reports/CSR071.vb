Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR071.rpt (opened by menu mnuCSR071). Its callers set no parameters.
''' </summary>
Public Class CSR071
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR071.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
