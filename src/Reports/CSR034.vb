Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR034.rpt (opened by menu mnuCSR034). Its callers set no parameters.
''' </summary>
Public Class CSR034
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR034.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
