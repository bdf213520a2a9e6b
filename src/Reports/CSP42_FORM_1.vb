Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP42_FORM_1.rpt (opened by ZENRATOR020A_CHECK, ZENRATOR020_CHECK). Parameters: REPORT_NO.
''' </summary>
Public Class CSP42_FORM_1
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSP42_FORM_1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_REPORT_NO() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
