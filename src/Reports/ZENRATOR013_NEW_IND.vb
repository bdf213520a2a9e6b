Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of ZENRATOR013_NEW_IND.rpt (opened by CSP53). Parameters: Year, Month, Stock.
''' </summary>
Public Class ZENRATOR013_NEW_IND
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' This resource name is the only difference from the sibling wrappers, and the ignored
            ' setter keeps the report file fixed for this class.
            Return "ZENRATOR013_NEW_IND.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As IParameterField
        Get
            ' Lookup is positional, so index 0 must be the report's Year parameter. Under this
            ' program's engine stub, the index follows the order in which these Parameter_
            ' properties are declared, so moving one shifts the others.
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
    Public ReadOnly Property Parameter_Stock() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class
