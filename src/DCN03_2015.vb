' Wraps the embedded DCN03_2015.rpt in a typed ReportClass and pairs it with a cache component.
' The class uses the same six section indexes and two date parameter indexes as DCN03. It also
' overrides NewGenerator and FullResourceName, so the layout is located by a fully qualified
' manifest name instead of only the bare file name. CachedDCN03_2015 returns constant cache
' settings and builds a new, sited DCN03_2015 on each request. Every section and parameter is
' fetched by position, so the layout order inside the .rpt must stay fixed.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' No fields are kept. Each property is an on-demand lookup into the definition the base class
''' loads.
''' </summary>
Public Class DCN03_2015
    Inherits ReportClass

    ''' <summary>
    ''' Short resource name. FullResourceName below carries the qualified form, and neither accepts
    ''' assignment.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "DCN03_2015.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True with a no-op setter. It is set together with the FullResourceName override,
    ''' which the other report classes here leave at the base class values.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Manifest name of the embedded report: namespace JALTETRA followed by the file name.
    ''' Renaming the namespace or the .rpt file leaves this string pointing at nothing.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "JALTETRA.DCN03_2015.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            ' TSection5 is index 0, the first section. Go by the index in each getter, not the
            ' property name.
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
            ' Index 5 is the top index used, so at least six sections must exist.
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDate() As IParameterField
        Get
            ' Begin and end date parameters sit at positions 0 and 1. Their order in the .rpt
            ' decides which property gets which.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EDate() As IParameterField
        Get
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
''' <summary>
''' Represents the cached version of DCN03_2015.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedDCN03_2015
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Each cache property returns a constant, and its setter ignores the value passed in.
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
            ' Falls back on the shared library default timeout.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Each call makes a new report object, and reuse is the caller's concern.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New DCN03_2015()
        ' The Site is copied so the report shares the wrapper's container, and it stays Nothing
        ' when the wrapper has none.
        report.Site = MyBase.Site

        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' The request is ignored, so every call yields Nothing as the key.
        Dim key As String = Nothing

        Return key
    End Function

End Class
