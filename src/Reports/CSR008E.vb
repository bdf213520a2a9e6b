Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR008E.rpt (opened by menu mnuCSR008E). Its callers set no parameters.
''' </summary>
Public Class CSR008E
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR008E.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
