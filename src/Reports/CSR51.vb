Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR51.rpt (opened by menu mnuCSR51; CachedCSR51). Its callers set no parameters.
''' </summary>
Public Class CSR51
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR51.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
