Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR082.rpt (opened by menu mnuCSR082). Its callers set no parameters.
''' </summary>
Public Class CSR082
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR082.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
