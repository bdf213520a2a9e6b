Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR052.rpt (opened by menu mnuCSR052). Its callers set no parameters.
''' </summary>
Public Class CSR052
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR052.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
