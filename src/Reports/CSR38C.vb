Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR38C.rpt (opened by menu mnuCSR38C). Its callers set no parameters.
''' </summary>
Public Class CSR38C
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR38C.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
