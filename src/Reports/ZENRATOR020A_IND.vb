Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR020A_IND.rpt (opened by menu mnuZENRATOR020A). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR020A_IND
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR020A_IND.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
