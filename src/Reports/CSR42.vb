Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR42.rpt (opened by menu mnuCSR42). Its callers set no parameters.
''' </summary>
Public Class CSR42
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR42.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
