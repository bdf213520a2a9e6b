Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR062.rpt (opened by menu mnuCSR062). Its callers set no parameters.
''' </summary>
Public Class CSR062
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR062.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
