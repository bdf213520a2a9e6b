Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of RFR016.rpt (opened by menu mnuRFR016). Its callers set no parameters.
''' </summary>
Public Class RFR016
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "RFR016.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
