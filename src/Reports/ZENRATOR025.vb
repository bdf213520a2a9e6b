Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR025.rpt (opened by menu mnuZENRATOR025). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR025
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR025.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
