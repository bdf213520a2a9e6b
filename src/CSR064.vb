' Loads the CSR064.rpt report from an embedded resource as a typed ReportClass, and pairs it with
' a component that a Crystal report source can use to create and cache that report. CSR064 exposes
' six layout sections and three parameter fields as properties. Each one looks up the loaded
' definition by a fixed position, so each depends on the element order inside CSR064.rpt.
' CachedCSR064 returns constant answers to the ICachedReport settings. On each CreateReport call
' it builds a fresh CSR064 that carries this component's site.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Typed report class. Every accessor below reads ReportDefinition or DataDefinition by index, so
''' these properties stay correct only while the .rpt keeps the same section and parameter order.
''' </summary>
Public Class CSR064
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' ReportClass uses this name to find the embedded .rpt definition. The setter discards
            ' any assigned value, so the report always loads CSR064.rpt.
            Return "CSR064.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes hide the property from the property grid and keep designer serialization
    ''' from writing it into generated code. Sections are picked by position, not by the number in
    ''' the name: TSection10 is index 0 and TSection8 is index 5.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    ''' <summary>
    ''' Parameters are also looked up by position: Month is field 0, OPTION2 is field 1 and Year is
    ''' field 2. A caller that sets values through these properties relies on that order in the
    ''' .rpt.
    ''' </summary>
    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Month() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_OPTION2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Year() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class

''' <summary>
''' This class contains settings that control how the report ReportDocument
''' is refreshed and re-created.
''' </summary>
<System.ComponentModel.ToolboxItem(False)> _
<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCSR064
    Inherits System.ComponentModel.Component
    Implements ICachedReport
    ''' <summary>
    ''' Indicates if this report can be cached
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' True lets the report source keep created instances in its cache. The setter is
            ' empty, so assignments have no effect.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon details with each report instance rather than sharing
            ' them across cached copies.
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default cache lifetime. As with the other settings, the setter
            ' ignores the value.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Creates a new report.
    ''' </summary>
    ''' <remarks>
    ''' Clients may override this method to provide their own report factory
    ''' </remarks>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Builds a new CSR064 on every call. Nothing here reuses an earlier instance, so any reuse
        ' comes from the caller's cache.
        Dim rpt As New CSR064
        ' Gives the report the same ISite as this component, tying it to the same container and
        ' its services. If this component is not sited, the report's Site is Nothing too.
        rpt.Site = Me.Site
        Return rpt
    End Function

    ''' <summary>
    ''' Provides a hook that allows clients, typically inherited classes to contribute a cache
    ''' key.
    ''' </summary>
    ''' <param name="request">The RequestContext (read only)</param>
    ''' <returns>A key that can be used for caching purposes</returns>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing adds no custom part to the cache key. The request argument is never
        ' read.
        Dim key As String = Nothing
        Return key
    End Function

End Class
