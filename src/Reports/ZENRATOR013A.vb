Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR013A.rpt (opened by menu mnuZENRATOR013A). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR013A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR013A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
