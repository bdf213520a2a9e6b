Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR013B.rpt (opened by menu mnuZENRATOR013B). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR013B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR013B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
