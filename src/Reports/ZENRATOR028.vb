Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR028.rpt (opened by menu mnuZENRATOR028). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR028
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR028.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
