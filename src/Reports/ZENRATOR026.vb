Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR026.rpt (opened by menu mnuZENRATOR026). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR026
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR026.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
