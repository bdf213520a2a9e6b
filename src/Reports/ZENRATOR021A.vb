Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR021A.rpt (opened by menu mnuZENRATOR021A). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR021A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR021A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
