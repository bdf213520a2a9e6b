Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP42_FORM.rpt (opened by CSP42). Parameters: INVOICE_NO.
''' </summary>
Public Class CSP42_FORM
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The getter is constant and the setter does nothing, so the embedded report that is
            ' loaded never changes for an instance.
            Return "CSP42_FORM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_INVOICE_NO() As IParameterField
        Get
            ' Fetches INVOICE_NO by position 0, so the report has to keep it as its first
            ' parameter.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
