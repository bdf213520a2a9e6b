Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR074C.rpt (opened by menu mnuCSR074C). Its callers set no parameters.
''' </summary>
Public Class CSR074C
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR074C.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
