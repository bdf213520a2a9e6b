Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR018_MC.rpt (opened by menu mnuZENRATOR018_MC, mnuZENRATOR18MC). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR018_MC
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR018_MC.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
