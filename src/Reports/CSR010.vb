Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR010.rpt (opened by menu mnuCSR010). Its callers set no parameters.
''' </summary>
Public Class CSR010
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR010.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
