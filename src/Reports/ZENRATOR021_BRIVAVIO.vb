Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR021_BRIVAVIO.rpt (opened by menu mnuZENRATOR021_BRIVAVIO). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR021_BRIVAVIO
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR021_BRIVAVIO.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
