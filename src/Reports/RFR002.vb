Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of RFR002.rpt. Its callers set no parameters.
''' </summary>
Public Class RFR002
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "RFR002.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
