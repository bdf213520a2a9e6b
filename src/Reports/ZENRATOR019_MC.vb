Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR019_MC.rpt (opened by menu mnuZENRATOR019_MC, mnuZENRATOR19MC). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR019_MC
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR019_MC.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
