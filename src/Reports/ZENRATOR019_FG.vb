Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR019_FG.rpt (opened by menu mnuZENRATOR019_FG, mnuZENRATOR19FG). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR019_FG
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR019_FG.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
