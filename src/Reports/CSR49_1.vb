Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.ComponentModel

''' <summary>
''' Typed wrapper of CSR49_1.rpt (opened by CSP49). Parameters: @BBOOK_DATE, @EBOOK_DATE, @BRANCH_CODE, @INVNO.
''' </summary>
Public Class CSR49_1
    Inherits ReportClass

    ''' <summary>
    ''' The ReportClass base uses this fixed name to load the embedded definition, and the setter
    ''' does nothing.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR49_1.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The property is hidden from the designer's property grid and from its generated code.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BBOOK_DATE() As IParameterField
        Get
            ' The report names this parameter with an @ prefix, which the property name drops.
            ' Lookup goes by slot 0, so the prefix plays no part in finding it.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EBOOK_DATE() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BRANCH_CODE() As IParameterField
        Get
            ' Slot 2 is the third parameter, after the two date bounds in slots 0 and 1.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_INVNO() As IParameterField
        Get
            ' Slot 3 is the fourth and last parameter. A report with fewer than four parameters
            ' has no field here.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
