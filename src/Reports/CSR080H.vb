Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR080H.rpt (opened by menu mnuCSR080H; parameters as CSR080, whose key CSR080 it shares). Parameters: Year, BMonth, EMonth, OPTION1.
''' </summary>
Public Class CSR080H
    Inherits ReportClass

    ''' <summary>
    ''' The ReportClass base loads this class's embedded report definition under this name. The
    ''' setter throws away any assigned value, so the name cannot be changed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR080H.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The property is hidden from the property grid and left out of designer-written code, so
    ''' callers can reach it only from their own code.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As IParameterField
        Get
            ' The field is found by its position, not by its name. Slot 0 must stay the report's
            ' first parameter, or this property returns a different field.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BMonth() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EMonth() As IParameterField
        Get
            ' Slot 2 is the third parameter, which comes after Year and BMonth. If the report's
            ' parameter order changes, this property silently points at another field.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_OPTION1() As IParameterField
        Get
            ' Slot 3 is the fourth of the four listed parameters, so a report that holds fewer
            ' than four has no field at this index.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
