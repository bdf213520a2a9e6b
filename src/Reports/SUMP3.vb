Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of SUMP3.rpt (opened by menu mnuSUMP3). Its callers set no parameters.
''' </summary>
Public Class SUMP3
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SUMP3.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
