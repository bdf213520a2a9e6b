' Gives typed access to the Crystal Reports document embedded as CSR52B.rpt. Its seven-section
' layout has no group sections: a report header and one page header, then three consecutive detail
' sections, then the report and page footers. It takes the same seven parameter names as CSR52A,
' in a different order, with the two option values moved ahead of the date, branch and customer
' codes. Each getter returns the collection entry at a fixed position, so the numbers must follow
' the .rpt layout.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class CSR52B
    Inherits ReportClass

    ''' <summary>
    ''' Only forwards to ReportClass's constructor. The report is chosen by ResourceName.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Fixed to CSR52B.rpt, and assigning a value leaves it unchanged.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR52B.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer's grid and serialization. Returns the section at slot 0 of
    ''' ReportDefinition.Sections.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property
    ''' <summary>
    ''' PageHeaderSection3 is slot 1, the only page header in this layout, despite its number.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageHeaderSection3() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property
    ''' <summary>
    ''' The three detail sections sit back to back at slots 2, 3 and 4. Their numbering starts at 2,
    ''' so DetailSection2 is slot 2, not the first detail slot by name.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property DetailSection2() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property DetailSection3() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property DetailSection4() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property
    ''' <summary>
    ''' The report footer is slot 5 and the page footer slot 6, the last of the seven sections.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property ReportFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property PageFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property

    ''' <summary>
    ''' Month is slot 0, as in CSR52A, and the year at slot 1 keeps its lower-case spelling,
    ''' Parameter_year.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_year() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    ''' <summary>
    ''' OPT1 and OPT2 are at slots 2 and 3 here, against 5 and 6 in CSR52A and CSR52A_1.
    ''' Parameter_BDATE moves in turn from slot 2 there to slot 4 here.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_OPT1() As IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_OPT2() As IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BRANCH_CODE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property

    ''' <summary>
    ''' Parameter_CUST_CODE at slot 6 is the highest parameter slot these properties reach.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_CUST_CODE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property

End Class
