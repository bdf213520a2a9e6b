' Exposes the embedded RDP001.rpt through a typed ReportClass and a matching cache component.
' RDP001 maps six sections and a from/to pair of parameters onto the loaded definition purely by
' ordinal position, and it re-reads them on every access. CachedRDP001 reports fixed cache
' settings and constructs a new RDP001 per request, carrying over its own Site. Any reordering of
' sections or parameters inside the .rpt changes what each property returns, with no error raised.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' Holds no data itself. Every property reads the base class's loaded definition.
''' </summary>
Public Class RDP001
    Inherits ReportClass

    ''' <summary>
    ''' Assignments are dropped, so the resource name is fixed to this literal.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "RDP001.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            ' First section, index 0, despite the name TSection5. Only the getter's number is
            ' reliable.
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
    Public ReadOnly Property TSection2() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection6() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            ' Index 5 is the last used, so fewer than six sections in the layout makes this read
            ' fail.
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_McodeFrom() As IParameterField
        Get
            ' McodeFrom is parameter 0 and McodeTo is parameter 1. Declaring them in the other
            ' order in the .rpt would swap the two properties.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_McodeTo() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
''' <summary>
''' Represents the cached version of RDP001.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxItem(False), ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedRDP001
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' These cache settings are constants, and writes to them are silently ignored.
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
            ' Uses the library's default timeout constant.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' A new RDP001 comes back from each call, and nothing is pooled here.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New RDP001()
        ' The report receives this component's Site, or Nothing when the component is unsited.
        report.Site = MyBase.Site

        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' The request is not read, and Nothing is returned for every call.
        Dim key As String = Nothing

        Return key
    End Function

End Class
