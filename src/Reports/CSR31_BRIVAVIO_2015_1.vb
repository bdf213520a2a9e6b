Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR31_BRIVAVIO_2015_1.rpt (opened by menu mnuCSR31_BRIVAVIO_2015). Its callers set no parameters.
''' </summary>
Public Class CSR31_BRIVAVIO_2015_1
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR31_BRIVAVIO_2015_1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

End Class
