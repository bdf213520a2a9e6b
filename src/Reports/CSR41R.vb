Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR41R.rpt (opened by menu mnuCSR41R). Its callers set no parameters.
''' </summary>
Public Class CSR41R
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR41R.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
