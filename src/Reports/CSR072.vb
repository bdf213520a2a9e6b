Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR072.rpt (opened by menu mnuCSR072). Its callers set no parameters.
''' </summary>
Public Class CSR072
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR072.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
