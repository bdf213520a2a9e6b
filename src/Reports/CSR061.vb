Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR061.rpt (opened by menu mnuCSR061). Its callers set no parameters.
''' </summary>
Public Class CSR061
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR061.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
