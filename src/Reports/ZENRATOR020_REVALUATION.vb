Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR020_REVALUATION.rpt (opened by menu mnuZENRATOR020_RE). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR020_REVALUATION
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR020_REVALUATION.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
