Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR038_Report.rpt (opened by ZENRATOR038). Parameters: @BDATE, @EDATE.
''' </summary>
Public Class ZENRATOR038_Report
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Fixed resource name; because the setter is ignored, a caller cannot point this class
            ' at another .rpt.
            Return "ZENRATOR038_Report.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Kept out of the property grid and out of designer-generated code.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDATE() As IParameterField
        Get
            ' BDATE sits at index 0 and EDATE at 1; swapping the report's parameter order would
            ' feed the dates to the wrong fields, and nothing here would raise an error.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EDATE() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
