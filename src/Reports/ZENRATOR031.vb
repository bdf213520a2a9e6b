Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR031.rpt (opened by menu mnuZENRATOR031). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR031
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR031.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
