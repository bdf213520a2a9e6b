Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of RFR004.rpt. Its callers set no parameters.
''' </summary>
Public Class RFR004
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "RFR004.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
