Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of RFR002A.rpt. Its callers set no parameters.
''' </summary>
Public Class RFR002A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "RFR002A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
