' Wraps one embedded Crystal Reports layout in two classes. CSR54_Report is a typed ReportClass
' that names the .rpt resource the engine loads, and it exposes that report's sections and
' parameter fields as properties. Each property reads the loaded definition by position.
' CachedCSR54_Report is the component a pooled report source uses: it answers with fixed cache
' settings and builds a fresh CSR54_Report on request. Every positional property stays correct
' only while the section and parameter order inside the .rpt stays unchanged.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' All properties below read the base class's ReportDefinition and DataDefinition, so they only
''' return something once the resource named by ResourceName has been loaded.
''' </summary>
Public Class CSR54_Report
    Inherits ReportClass

    ''' <summary>
    ''' Fixed name of the embedded .rpt that holds the layout. The setter discards any value, so
    ''' moving or renaming the resource means editing this string.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR54_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Sections are fetched by index, not by name. If the layout gains, loses or reorders a
    ''' section, these properties return a different section without any error.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' Names do not match positions. TSection5 is the second section (index 1) and TSection1 the
    ''' third, so trust the number in each getter.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection6() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            ' Index 6 is the highest one used, so the layout must have at least seven sections or
            ' reading this property fails.
            Return ReportDefinition.Sections(6)
        End Get
    End Property

    ''' <summary>
    ''' Parameters are positional too: BMonth, EMonth, OPTION1 and Year are indexes 0 to 3, in the
    ''' order the .rpt declares them.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BMonth() As IParameterField
        Get
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EMonth() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_OPTION1() As IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As IParameterField
        Get
            Return DataDefinition.ParameterFields(3)
        End Get
    End Property


End Class
''' <summary>
''' Represents the cached version of CSR54_Report.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxItem(False), ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCSR54_Report
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Each cache setting here is a constant, and each setter ignores its value. Changing a setting
    ''' therefore takes a subclass override, not an assignment.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Uses the shared library default rather than a timeout chosen for this report.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Builds a new report object on every call. How often that happens is up to the caching
    ''' caller.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New CSR54_Report()
        ' Hands this component's Site to the report, so both see the same container. A wrapper
        ' with no site passes Nothing along.
        report.Site = MyBase.Site

        Return report
    End Function

    ''' <summary>
    ''' The request is never inspected, and Nothing comes back for every request, so this method
    ''' never tells two requests apart.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function

End Class
