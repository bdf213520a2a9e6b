Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR074A.rpt (opened by menu mnuCSR074A). Its callers set no parameters.
''' </summary>
Public Class CSR074A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR074A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
