Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR063.rpt (opened by menu mnuCSR063). Its callers set no parameters.
''' </summary>
Public Class CSR063
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR063.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
