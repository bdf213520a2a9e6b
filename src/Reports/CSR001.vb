Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR001.rpt (opened by menu mnuCSR001). Its callers set no parameters.
''' </summary>
Public Class CSR001
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR001.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
