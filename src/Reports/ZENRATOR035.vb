Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR035.rpt (opened by menu mnuZENRATOR035). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR035
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR035.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
