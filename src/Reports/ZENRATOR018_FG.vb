Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR018_FG.rpt (opened by menu mnuZENRATOR018_FG, mnuZENRATOR18FG). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR018_FG
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR018_FG.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
