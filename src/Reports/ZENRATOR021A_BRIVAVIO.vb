Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR021A_BRIVAVIO.rpt (opened by menu mnuZENRATOR021A_BRIVAVIO). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR021A_BRIVAVIO
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR021A_BRIVAVIO.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
