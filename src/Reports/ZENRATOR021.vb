Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR021.rpt (opened by menu mnuZENRATOR021). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR021
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR021.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
