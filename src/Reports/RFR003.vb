Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of RFR003.rpt. Its callers set no parameters.
''' </summary>
Public Class RFR003
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "RFR003.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
