Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR017_FG.rpt (opened by menu mnuZENRATOR017_FG, mnuZENRATOR17FG). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR017_FG
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR017_FG.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
