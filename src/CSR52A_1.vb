' Exposes the Crystal Reports document embedded as CSR52A_1.rpt through typed section and
' parameter properties. Its seven parameters sit in the same slots as in CSR52A, but the layout
' has twelve sections. A third group, GroupHeaderSection3 and GroupFooterSection3, wraps the other
' two. This shifts each section from GroupHeaderSection1 through GroupFooterSection1 one slot
' higher than in CSR52A, and the two footers after them two slots higher. All lookups are
' positional, so the index in each getter is the only link between a property name and what it
' returns.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class CSR52A_1
    Inherits ReportClass

    ''' <summary>
    ''' Has no setup of its own. The embedded report is identified by the ResourceName override
    ''' below.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always answers CSR52A_1.rpt, and the empty setter makes assignments have no effect.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR52A_1.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' These properties are hidden from the designer's grid and from its serialization. Each
    ''' returns the entry at a fixed zero-based slot of ReportDefinition.Sections.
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
    ''' <summary>
    ''' GroupHeaderSection3 takes slot 3 even though its number is highest. It opens the outermost
    ''' group, ahead of GroupHeaderSection1 at slot 4 and GroupHeaderSection2 at slot 5.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection3() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupHeaderSection2() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property DetailSection1() As Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection2() As Section
        Get
            Return ReportDefinition.Sections(7)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(8)
        End Get
    End Property
    ''' <summary>
    ''' GroupFooterSection3 at slot 9 closes that outermost group after footers 2 and 1. The footers
    ''' therefore run 2, 1, 3, the reverse of the header order 3, 1, 2.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection3() As Section
        Get
            Return ReportDefinition.Sections(9)
        End Get
    End Property
    ''' <summary>
    ''' The report footer and page footer land at slots 10 and 11. That is two higher than in CSR52A
    ''' because of the extra group header and footer.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(10)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(11)
        End Get
    End Property

    ''' <summary>
    ''' Slots 0 to 6 match CSR52A name for name and slot for slot. Here, as there, each getter reads
    ''' DataDefinition.ParameterFields by position.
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
    ''' OPT1 and OPT2 occupy the last two slots, 5 and 6, after the customer code at slot 4.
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
