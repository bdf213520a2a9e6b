Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR061A.rpt (opened by menu mnuCSR061A). Its callers set no parameters.
''' </summary>
Public Class CSR061A
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR061A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
