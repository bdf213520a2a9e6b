Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR38A.rpt (opened by menu mnuCSR38A; CSP35). Parameters: BranchCode, BDate, EDate, CustCodeFrom, CustCodeTo.
''' </summary>
Public Class CSR38A
    Inherits ReportClass

    ''' <summary>
    ''' The base class uses this name to find the embedded .rpt to load. The empty setter keeps that
    ''' name fixed whatever a caller assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR38A.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' This attribute pair keeps the property out of the designer's grid and out of its generated
    ''' code.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BranchCode() As IParameterField
        Get
            ' Parameters are read by index alone, with no check on their names. Slot 0 has to be
            ' the report's first parameter.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDate() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EDate() As IParameterField
        Get
            ' EDate sits in slot 2, right after BDate in slot 1. Swapping those two in the report
            ' would swap what these two properties return.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_CustCodeFrom() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_CustCodeTo() As IParameterField
        Get
            ' Slot 4 is the fifth and last field. A parameter inserted ahead of CustCodeTo in the
            ' report would shift this index onto the wrong field.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

End Class
