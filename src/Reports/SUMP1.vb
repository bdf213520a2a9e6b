Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of SUMP1.rpt (opened by menu mnuSUMP1). Its callers set no parameters.
''' </summary>
Public Class SUMP1
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SUMP1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
