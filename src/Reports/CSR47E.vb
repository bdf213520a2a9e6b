Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47E.rpt (opened by CachedCSR47E). Its callers set no parameters.
''' </summary>
Public Class CSR47E
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47E.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
