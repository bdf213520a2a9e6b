Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR069.rpt (opened by menu mnuCSR069). Its callers set no parameters.
''' </summary>
Public Class CSR069
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR069.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
