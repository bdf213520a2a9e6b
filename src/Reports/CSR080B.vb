Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR080B.rpt (opened by menu mnuCSR080B). Its callers set no parameters.
''' </summary>
Public Class CSR080B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR080B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
