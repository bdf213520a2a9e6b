Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR030A.rpt (opened by menu mnuZENRATOR030A). Its callers set no parameters.
''' </summary>
Public Class ZENRATOR030A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR030A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
