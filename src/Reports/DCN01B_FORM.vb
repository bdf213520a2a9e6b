Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of DCN01B_FORM.rpt (opened by DCN01B). Parameters: DcNo, NotShowOldPrice.
''' </summary>
Public Class DCN01B_FORM
    Inherits ReportClass

    ''' <summary>
    ''' The base class loads the embedded report under this name. The empty setter keeps the name
    ''' unchanged.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "DCN01B_FORM.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_DcNo() As IParameterField
        Get
            ' The field is fetched by index, not by name. Slot 0 must stay the report's first
            ' parameter.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_NotShowOldPrice() As IParameterField
        Get
            ' Slot 1 is the second of the two parameters. Reordering them in the report would swap
            ' what DcNo and NotShowOldPrice return.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
