' Wraps the embedded CSR074D.rpt report in a typed Crystal Reports class and pairs it with a
' factory component for cached use. CSR074D names its resource and exposes its sections and
' parameter fields by position. CachedCSR074D implements ICachedReport, so a report host can
' obtain fresh CSR074D instances through CreateReport. Every accessor reads live from
' ReportDefinition or DataDefinition, so all of them depend on the order stored in the .rpt file.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.ComponentModel

Public Class CSR074D
    Inherits ReportClass

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The setter discards its value, so the resource name stays fixed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR074D.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always True, and any value assigned is ignored.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' This is the ResourceName value with a namespace prefix, so both strings must change together
    ''' if the embedded file is renamed or moved.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "JALTETRA.CSR074D.rpt"
        End Get
        Set(ByVal value As String)
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Sections are fetched by position, not by name, so TSection5 is index 0 and the property
    ''' names do not follow the order. Editing the section layout in the .rpt shifts what each
    ''' property returns, and an index past the count throws. The attributes keep these properties
    ''' out of the property grid and out of designer serialization.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property TSection5() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property TSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property GroupHeaderSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property TSection4() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    <Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property GroupFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
    <Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property TSection6() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property
    <Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> Public ReadOnly Property TSection3() As Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    ''' <summary>
    ''' Parameters are also looked up by position: GRADE is ParameterFields(0) and YEAR is
    ''' ParameterFields(1). Adding or reordering parameters in the report changes which field each
    ''' accessor returns.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property Parameter_GRADE() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class

''' <summary>
''' Stateless factory that a caching report host calls to get CSR074D documents.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCSR074D
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Always True with an ignored setter, so the report is always marked cacheable.
    ''' </summary>
    Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, and the setter discards any assignment.
    ''' </summary>
    Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' Returns the library's default timeout, whatever value is assigned.
    ''' </summary>
    Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    ''' <summary>
    ''' Creates a new CSR074D on every call and passes on this component's Site, which is Nothing
    ''' unless the component was sited.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rptDoc As CSR074D
        rptDoc = New CSR074D
        rptDoc.Site = Me.Site

        Return rptDoc
    End Function

    ''' <summary>
    ''' Returns Nothing for every request, so nothing from the request contributes a custom cache
    ''' key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

End Class
