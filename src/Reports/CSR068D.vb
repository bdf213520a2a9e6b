Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR068D.rpt (opened by menu mnuCSR068D). Its callers set no parameters.
''' </summary>
Public Class CSR068D
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR068D.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
