Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR013.rpt (opened by menu mnuZENRATOR013). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR013
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR013.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
