Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR38D.rpt (opened by CachedCSR38D). Its callers set no parameters.
''' </summary>
Public Class CSR38D
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR38D.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
