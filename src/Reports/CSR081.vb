Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR081.rpt (opened by menu mnuCSR081). Its callers set no parameters.
''' </summary>
Public Class CSR081
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR081.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
