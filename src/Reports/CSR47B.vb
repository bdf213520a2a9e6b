Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47B.rpt (opened by menu mnuCSR47B). Its callers set no parameters.
''' </summary>
Public Class CSR47B
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47B.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
