Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR074B.rpt (opened by menu mnuCSR074B). Its callers set no parameters.
''' </summary>
Public Class CSR074B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR074B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
