Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR037.rpt (opened by menu mnuZENRATOR037). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR037
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR037.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
