Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR033.rpt (opened by menu mnuZENRATOR033). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR033
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR033.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
