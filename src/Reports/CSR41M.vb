Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR41M.rpt (opened by menu mnuCSR41M). Its callers set no parameters.
''' </summary>
Public Class CSR41M
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR41M.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
