Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR067.rpt (opened by menu mnuCSR067). Its callers set no parameters.
''' </summary>
Public Class CSR067
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR067.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
