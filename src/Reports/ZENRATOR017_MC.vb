Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR017_MC.rpt (opened by menu mnuZENRATOR017_MC, mnuZENRATOR17MC). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR017_MC
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR017_MC.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
