Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR038_CSMM02.rpt (opened by menu mnuCSR038). Its callers set no parameters.
''' </summary>
Public Class CSR038_CSMM02
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR038_CSMM02.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
