Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSP51_FORM.rpt (opened by CSP51). Parameters: RcvNo.
''' </summary>
Public Class CSP51_FORM
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Returns the embedded report's file name as a constant, and the setter does nothing,
            ' so the name stays fixed.
            Return "CSP51_FORM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_RcvNo() As IParameterField
        Get
            ' Access is by position to the first parameter field, so RcvNo has to stay first in
            ' the report.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
