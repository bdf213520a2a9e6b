Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR029.rpt (opened by menu mnuZENRATOR029). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR029
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR029.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
