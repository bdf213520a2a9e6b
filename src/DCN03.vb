' Gives typed access to the embedded DCN03.rpt through a ReportClass subclass, plus a cache
' component that creates instances of it. DCN03 maps six sections (indexes 0 to 5) and two
' parameters, a begin and an end date (indexes 0 and 1), straight onto the loaded definition by
' position. CachedDCN03 answers fixed cache settings and creates a new, sited DCN03 each time it
' is asked. Those positions must match the layout saved in the .rpt.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' Properties read ReportDefinition and DataDefinition on each access and keep nothing, so they
''' reflect whatever the base class has loaded.
''' </summary>
Public Class DCN03
    Inherits ReportClass

    ''' <summary>
    ''' The setter is a no-op, so the embedded resource name can only change here.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "DCN03.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            ' Index 0 is the first section even though the property is called TSection5.
            ' Positions, not names, decide the result.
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
            ' Index 5 is the highest used, so the layout must contain at least six sections.
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDate() As IParameterField
        Get
            ' BDate and EDate are parameter positions 0 and 1. Reordering them in the .rpt swaps
            ' what these two properties return.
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
''' Represents the cached version of DCN03.  This class should be
''' used in place of the real report class in a pooled report source
''' environment.  This will ensure consistent cache settings across
''' multiple requests of this report
''' </summary>
<ToolboxItem(False), ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedDCN03
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Constant answers: assigning to any of these cache properties has no effect.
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
            ' Takes the library default timeout, not a report-specific one.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Creates a new DCN03 for every call, so no instance is shared between callers here.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As New DCN03()
        ' The report inherits this component's Site, which is Nothing when the component is not
        ' sited.
        report.Site = MyBase.Site

        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' The request argument is unused, and the key is always Nothing.
        Dim key As String = Nothing

        Return key
    End Function

End Class
