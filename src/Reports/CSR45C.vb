Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR45C.rpt (opened by menu mnuCSR45C). Its callers set no parameters.
''' </summary>
Public Class CSR45C
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR45C.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
