Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR083.rpt (opened by menu mnuCSR083; CachedCSR083). Its callers set no parameters.
''' </summary>
Public Class CSR083
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR083.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
