Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR023.rpt (opened by menu mnuZENRATOR023). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR023
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR023.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
