Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR50.rpt (opened by menu mnuCSR50). Its callers set no parameters.
''' </summary>
Public Class CSR50
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR50.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
