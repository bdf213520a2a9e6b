Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR027.rpt (opened by menu mnuZENRATOR027). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR027
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR027.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
