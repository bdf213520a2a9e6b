Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR030.rpt (opened by menu mnuZENRATOR030). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR030
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR030.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
