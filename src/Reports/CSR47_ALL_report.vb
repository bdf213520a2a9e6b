Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR47_ALL_report.rpt (opened by CSR47_ALL). Parameters: YEAR, BRANCH.
''' </summary>
Public Class CSR47_ALL_report
    Inherits ReportClass

    ''' <summary>
    ''' The base class loads this report from the embedded resource of this name. Assignments to the
    ''' property are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47_ALL_report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            ' This returns the report's first parameter by position. Renaming the parameter does
            ' not affect it, but reordering the parameters does.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BRANCH() As IParameterField
        Get
            ' Slot 1 is the second of the two parameters.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
