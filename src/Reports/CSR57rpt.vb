Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR57rpt.rpt (opened by menu mnuCSR57). Its callers set no parameters.
''' </summary>
Public Class CSR57rpt
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR57rpt.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
