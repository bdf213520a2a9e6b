Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR005_ALL_report.rpt (opened by ZENRATOR005_ALL). Parameters: BDATE, EDATE.
''' </summary>
Public Class ZENRATOR005_ALL_report
    Inherits ReportClass

    ''' <summary>
    ''' The ReportClass base loads the embedded definition by this name, and assignments to the
    ''' property are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR005_ALL_report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDATE() As IParameterField
        Get
            ' BDATE is read from slot 0 by position, so it relies on the report listing it first.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EDATE() As IParameterField
        Get
            ' EDATE is slot 1. If the report swaps its two dates, the start and end bounds swap
            ' here as well, with no error raised.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
