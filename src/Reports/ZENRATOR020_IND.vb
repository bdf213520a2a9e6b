Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR020_IND.rpt (opened by menu mnuZENRATOR020). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR020_IND
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR020_IND.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
