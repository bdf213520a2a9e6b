Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR044.rpt (opened by menu mnuCSR044). Its callers set no parameters.
''' </summary>
Public Class CSR044
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR044.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
