' Pairs a typed ReportClass for the embedded CSR901.rpt with a cache component that creates it.
' CSR901 exposes seven sections and three parameter fields (branch, month, year). Each of these is
' looked up by ordinal position in the loaded definition on every read, and nothing is stored.
' CachedCSR901 reports constant cache settings, builds a new CSR901 per request and copies its own
' site onto it. Reordering anything inside the .rpt silently shifts what these properties return.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel



''' <summary>
''' Holds no state of its own. Each property is a live lookup into the definition the base class
''' loaded from ResourceName.
''' </summary>
Public Class CSR901
    Inherits ReportClass

    ''' <summary>
    ''' Resource name of the embedded layout. Assignments are dropped, so this string is the only
    ''' place the name can change.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR901.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property

    ''' <summary>
    ''' TSection5 is index 0, the first section, despite its name. The numbers in the getters, not
    ''' the names, decide which section comes back.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sits at index 3, between the TSection2 and TSection4 lookups, so inserting a section
            ' earlier in the layout moves it.
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Highest section index used is 6, so the layout needs at least seven sections for
            ' this read to succeed.
            Return ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Branch() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameters map by position: Branch is 0, Month 1 and Year 2. Adding a parameter
            ' ahead of these in the .rpt would shift all three.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Month() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As CrystalDecisions.Shared.IParameterField
        Get
            Return DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class
''' <summary>
''' Represents the cached version of CSR901.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCSR901
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' The cache settings are hard-wired. Setters accept a value and throw it away, so reading back
    ''' always gives the constant.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Relies on the library-wide default timeout constant.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returns a fresh CSR901 on each call rather than reusing one, and leaves reuse to the caller.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New CSR901()
        ' Copying Site gives the new report the same container as this component, and Nothing when
        ' the component is unsited.
        report.Site = MyBase.Site

        Return report
    End Function

    ''' <summary>
    ''' Returns Nothing whatever the request holds, so no per-request cache key is produced here.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function

End Class
