Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR032.rpt (opened by menu mnuZENRATOR032). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR032
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR032.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
