Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR008D.rpt (opened by menu mnuCSR008D). Its callers set no parameters.
''' </summary>
Public Class CSR008D
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR008D.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
