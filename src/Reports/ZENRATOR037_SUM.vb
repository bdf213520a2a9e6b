Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR037_SUM.rpt (opened by menu mnuZENRATOR037SUM). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR037_SUM
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR037_SUM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
