Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR45B.rpt (opened by menu mnuCSR45B). Its callers set no parameters.
''' </summary>
Public Class CSR45B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR45B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
