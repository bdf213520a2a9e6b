Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR56rpt.rpt (opened by CSP42). Parameters: INVOICE_NO.
''' </summary>
Public Class CSR56rpt
    Inherits ReportClass

    ''' <summary>
    ''' The base class loads this report's embedded definition under this fixed name, and the setter
    ''' discards any value.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR56rpt.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_INVOICE_NO() As IParameterField
        Get
            ' This is the only parameter, read by position from slot 0. It depends on the report
            ' keeping it first.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
