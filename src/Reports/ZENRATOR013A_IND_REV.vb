Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR013A_IND_REV.rpt (opened by CSP53). Parameters: Year, Month, Consign.
''' </summary>
Public Class ZENRATOR013A_IND_REV
    Inherits ReportClass

    ''' <summary>
    ''' The base class loads the embedded definition by this name. Any value a caller assigns is
    ''' ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ZENRATOR013A_IND_REV.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The property stays out of the designer's property grid and out of the code the designer
    ''' writes.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As IParameterField
        Get
            ' Lookup goes by index alone, so slot 0 must remain the first parameter of this
            ' report.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Month() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Consign() As IParameterField
        Get
            ' Slot 2 is the third of the three parameters. A report that holds fewer than three
            ' has no field at this index.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class
