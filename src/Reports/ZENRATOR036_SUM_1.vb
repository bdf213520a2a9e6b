Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR036_SUM_1.rpt (opened by ZENRATOR036_SUM_SQL). Parameters: MONTH, YEAR.
''' </summary>
Public Class ZENRATOR036_SUM_1
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' This report has the same parameter shape as ZENRATOR036_1; only this resource name
            ' differs, and the empty setter keeps it fixed.
            Return "ZENRATOR036_SUM_1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            ' MONTH comes first at index 0 and YEAR at 1; these indexes must match the parameter
            ' order inside ZENRATOR036_SUM_1.rpt.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    ''' <summary>
    ''' The property is read-only, so callers set the value through the returned field, not through
    ''' this property.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
