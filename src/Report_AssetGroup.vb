' Binds the embedded Report_AssetGroup.rpt to a typed ReportClass and a cache component that
' creates it. Report_AssetGroup maps eight sections and a single asset type parameter onto the
' loaded definition by position. Among those sections are a group header at index 2 and a group
' footer at index 4. CachedReport_AssetGroup answers constant cache settings and builds a new,
' sited Report_AssetGroup on each request. The indexes hold only while the .rpt keeps its current
' section and parameter order.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' Stateless wrapper: each property reads ReportDefinition or DataDefinition when accessed.
''' </summary>
Public Class Report_AssetGroup
    Inherits ReportClass

    ''' <summary>
    ''' Fixed resource name for the embedded layout, and its setter does nothing.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Report_AssetGroup.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            ' Index 0 here is TSection4, so the T-numbers follow neither position nor the other
            ' reports in this document.
            Return ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            ' The group header is index 2 and its footer index 4, with TSection3 at index 3
            ' between them. Adding a second group would push every later index up.
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            Return ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            ' Index 7 is the highest used, so the layout must hold at least eight sections.
            Return ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_AssetType() As IParameterField
        Get
            ' The only parameter field is read at position 0.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
''' <summary>
''' Represents the cached version of Report_AssetGroup.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxItem(False), ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedReport_AssetGroup
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Cache settings are constants, and assigning to any of them changes nothing.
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
            ' Takes the library default timeout constant.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' A new report is built on every call, and any reuse happens in the caller.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New Report_AssetGroup()
        ' Copies the component's Site to the report, and Nothing is copied if there is none.
        report.Site = MyBase.Site

        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing for every request, because the request is never examined.
        Dim key As String = Nothing

        Return key
    End Function

End Class
