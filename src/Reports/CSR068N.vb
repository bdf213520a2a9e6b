Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR068N.rpt (opened by menu mnuCSR068N). Its callers set no parameters.
''' </summary>
Public Class CSR068N
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR068N.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
