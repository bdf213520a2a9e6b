Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47_OLD.rpt (opened by menu mnuCSR47_OLD). Its callers set no parameters.
''' </summary>
Public Class CSR47_OLD
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47_OLD.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
