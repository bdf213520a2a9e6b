Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR31_BRIVAVIO.rpt (opened by menu mnuCSR31_BRIVAVIO). Its callers set no parameters.
''' </summary>
Public Class CSR31_BRIVAVIO
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR31_BRIVAVIO.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
