Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47.rpt (opened by menu mnuCSR47). Its callers set no parameters.
''' </summary>
Public Class CSR47
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
