' Wraps the Crystal Reports document embedded under the fixed resource name CSR52.rpt as a
' strongly typed report class. Callers construct it and then reach layout sections and parameter
' fields through read-only properties, without indexing the engine's collections themselves. Each
' property is a lookup by position, so every index has to stay in step with the order of sections
' and parameters stored in the .rpt. If the report layout is edited without updating these
' indices, a property returns a different object than its name says.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

Public Class CSR52
    Inherits ReportClass

    ''' <summary>
    ''' Takes no arguments. The report content comes from the resource named by ResourceName, not
    ''' from anything passed in here.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The getter always returns the same literal and the setter discards whatever is assigned, so
    ''' the resource a CSR52 instance loads cannot be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR52.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) keeps these properties out of the designer's property grid, and Hidden
    ''' stops the designer from serializing them into generated code. Each getter returns a section
    ''' by its zero-based position in ReportDefinition.Sections.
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
    ''' Group 1 encloses group 2 around the detail section at slot 5. Header 1 comes before header
    ''' 2, and the footers close in reverse order, with footer 2 at slot 6 before footer 1 at slot
    ''' 7.
    ''' </summary>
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
    ''' <summary>
    ''' The report footer takes slot 8, ahead of the page footer at slot 9, so these two indices are
    ''' not in top-to-bottom page order.
    ''' </summary>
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
    ''' Parameter properties index DataDefinition.ParameterFields by position, not by name. For
    ''' example, Parameter_MONTH reads slot 3 here, but the same name maps to slot 0 in CSR52A, so
    ''' indices cannot be copied between these classes.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BILLBEGINDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BILLENDDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_BRANCHCODE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_PAYBEGINDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_PAYENDDATE() As IParameterField
        Get
            Return DataDefinition.ParameterFields(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return DataDefinition.ParameterFields(6)
        End Get
    End Property

    ''' <summary>
    ''' Parameter_OPTION takes slot 7, the highest one these properties address, so this class
    ''' exposes eight parameter fields, numbered 0 through 7.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> Public ReadOnly Property Parameter_OPTION() As IParameterField
        Get
            Return DataDefinition.ParameterFields(7)
        End Get
    End Property

End Class
