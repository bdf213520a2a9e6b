Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR008F.rpt (opened by menu mnuCSR008F). Its callers set no parameters.
''' </summary>
Public Class CSR008F
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR008F.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
