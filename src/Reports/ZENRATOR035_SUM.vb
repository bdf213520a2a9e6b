Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR035_SUM.rpt (opened by menu mnuZENRATOR035SUM). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR035_SUM
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR035_SUM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
