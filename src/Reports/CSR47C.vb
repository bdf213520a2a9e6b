Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47C.rpt (opened by menu mnuCSR47C). Its callers set no parameters.
''' </summary>
Public Class CSR47C
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47C.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
