Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR022.rpt (opened by menu mnuZENRATOR022). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR022
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR022.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
