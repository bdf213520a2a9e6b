Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR024.rpt (opened by menu mnuZENRATOR024). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR024
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR024.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
