Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR31.rpt (opened by menu mnuCSR31). Its callers set no parameters.
''' </summary>
Public Class CSR31
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR31.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
