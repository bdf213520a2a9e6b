Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR030B.rpt (opened by menu mnuZENRATOR030B). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR030B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR030B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
