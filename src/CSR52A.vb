' Gives strongly typed access to the Crystal Reports document embedded as CSR52A.rpt. It uses the
' same ten-section layout order as CSR52, running from the report header at slot 0 to the page
' footer at slot 9. Its parameter list is different and has seven entries: month, year, a date,
' branch and customer codes, and two option values. Every property is a fixed positional lookup
' into the engine's collections, so the indices must match the .rpt whenever sections or
' parameters are added, removed or reordered.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class CSR52A
    Inherits ReportClass

    ''' <summary>
    ''' Calls ReportClass's parameterless constructor and nothing more. The report to load is
    ''' identified only through the ResourceName override.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The name is hard-wired, and any value assigned through the setter is ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR52A.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' These section getters are hidden from the designer's property grid and from its code
    ''' serialization. Each one picks a section by zero-based position, not by name.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageHeaderSection3() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection2() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property
    ''' <summary>
    ''' DetailSection1 is slot 5 here. In CSR52A_1 an extra outer group header pushes the same name
    ''' to slot 6, so section indices are not interchangeable between these classes.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property DetailSection1() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection2() As Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(8)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(9)
        End Get
    End Property

    ''' <summary>
    ''' Month and year take the first two parameter slots, 0 and 1. The same names sit at slots 3
    ''' and 6 in CSR52.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    ''' <summary>
    ''' Parameter_BRANCH_CODE is spelled with an underscore, unlike Parameter_BRANCHCODE in CSR52,
    ''' and reads slot 3.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BRANCH_CODE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_CUST_CODE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property

    ''' <summary>
    ''' OPT1 and OPT2 take the final slots, 5 and 6, so a parameter inserted ahead of them in the
    ''' report would shift both.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_OPT1() As IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_OPT2() As IParameterField
        Get
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property

End Class
