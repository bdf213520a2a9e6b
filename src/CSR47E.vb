Imports System
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Factory the report viewer can use to get CSR47E instances. It holds no report itself, and
''' every setting it exposes is fixed, so the only state carried into a created report is the
''' component Site. ToolboxItem(False) keeps the component out of the designer toolbox. The
''' ToolboxBitmap attribute takes the report.bmp icon embedded beside the ExportOptions type.
''' </summary>
<ToolboxItem(False), System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR47E
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Builds a fresh report on every call and never reuses one. The caller owns the returned
    ''' document, and any parameter values it sets apply only to that instance.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim Report As ReportDocument
        Report = New CSR47E

        ' Copying the component's Site lets the new report reach the same container services
        ' as this wrapper. Outside a container the Site is Nothing, and the report is then
        ' left unsited.
        Report.Site = MyBase.Site
        Return Report

    End Function

    ''' <summary>
    ''' The request argument is never read, and Nothing is returned for every call. No key
    ''' distinguishing one request from another comes from this class.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

    ''' <summary>
    ''' Always reports True. The empty setter discards assignments, so caching cannot be
    ''' switched off through this property, only by overriding it in a subclass.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Always False, so cached instances do not share database logon details. As with
    ''' IsCacheable, assigning a value has no effect.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Entry lifetime comes from the shared CachedReportConstants.DEFAULT_TIMEOUT rather than a
    ''' per-report value, and assigning a new TimeSpan is ignored.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class

''' <summary>
''' Typed wrapper over the embedded CSR47F.rpt layout, with MONTH and YEAR parameters. Each
''' accessor indexes the loaded definition by position, so it is correct only while its index
''' matches the order of sections and parameters saved in the .rpt.
''' </summary>
Public Class CSR47F
    Inherits ReportClass

    ''' <summary>
    ''' Resource name the ReportClass base uses to find the .rpt embedded in this assembly. The
    ''' setter ignores assignments, so the binding cannot be redirected at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47F.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) and Hidden serialization keep this computed accessor out of the
    ''' property grid and out of designer-generated code, because its value comes from the
    ''' loaded report rather than from stored state. Index 0 is the first section of the layout,
    ''' whatever the name suggests.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            ' GroupHeaderSection1 at 3 and GroupFooterSection1 at 6 enclose the sections at 4
            ' and 5. Inserting a band inside the group in the designer shifts the footer and
            ' every later index by one.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As Section
        Get
            ' The name does not fix the position: DetailSection2 sits at index 4 here. A
            ' section added before it in the .rpt would make this accessor return a different
            ' band without any error.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection6() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            ' Index 8 is the last of nine sections. Removing any section from the layout would
            ' leave this index past the end of the collection.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            ' Parameters are also read by position from DataDefinition.ParameterFields. In
            ' this report MONTH is at 0 and YEAR at 1, the reverse of CSR47G and CSR47H. Code
            ' that fills parameters by index must treat each report separately, while these
            ' named accessors hide the difference.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
End Class

''' <summary>
''' Same fixed caching settings as the other wrappers in this namespace. The only difference is
''' that CreateReport yields a CSR47F.
''' </summary>
<ToolboxItem(False), System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR47F
    Inherits Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim Report As ReportDocument
        Report = New CSR47F

        ' The wrapper keeps no reference to the report after returning it, so each call's Site
        ' copy reflects the wrapper's Site at that moment.
        Report.Site = MyBase.Site
        Return Report

    End Function

    ''' <summary>
    ''' The request is not inspected, so values such as MONTH and YEAR play no part in what this
    ''' method returns.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class

''' <summary>
''' Typed view over CSR47G.rpt, with eight sections (indices 0 to 7) and the parameters YEAR
''' then MONTH. Unlike CSR47F, it has no detail-named accessor between its group header and
''' footer, only TSection4 at index 4.
''' </summary>
Public Class CSR47G
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Changing this string to a name that is not embedded in the assembly would leave
            ' the base class unable to load the layout when the definition is first used.
            Return "CSR47G.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            ' GroupFooterSection1 is at 5 here, one lower than in CSR47F, because this layout
            ' has one fewer section inside the group. The same accessor name therefore maps to
            ' different indices in different report classes.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection10() As Section
        Get
            ' ReportFooterSection10 at 6 and TSection3 at 7 close the layout. Because 7 is the
            ' final index, the saved report must keep exactly eight sections for these
            ' accessors to line up.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            ' YEAR is parameter 0 and MONTH is parameter 1. Setting ParameterFields(0) to a
            ' month number such as 4 would store it in YEAR, which the named accessors avoid.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
End Class

''' <summary>
''' Factory for CSR47G, with the same constant caching behaviour as the other Cached wrappers.
''' </summary>
<ToolboxItem(False), System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR47G
    Inherits Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim Report As ReportDocument
        Report = New CSR47G

        Report.Site = MyBase.Site
        Return Report

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class

''' <summary>
''' Typed view over CSR47H.rpt, the layout here with ten sections and two group headers and two
''' group footers. Its parameters are YEAR at 0 and MONTH at 1, as in CSR47G.
''' </summary>
Public Class CSR47H
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47H.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
      Public ReadOnly Property TSection5() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As Section
        Get
            ' The header at 3 and the footer at 7 (GroupHeaderSection1 and
            ' GroupFooterSection1) enclose the header at 4 and the footer at 6
            ' (GroupHeaderSection2 and GroupFooterSection2). Reordering the groups in the
            ' designer would change what each of these accessors returns.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection10() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            ' Index 9 is the last section, so these accessors rely on exactly ten sections in
            ' the saved layout.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MONTH() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
End Class

''' <summary>
''' Factory for CSR47H. Its caching properties match the other wrappers, and each call returns
''' an independent, sited report.
''' </summary>
<ToolboxItem(False), System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR47H
    Inherits Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim Report As ReportDocument
        Report = New CSR47H

        Report.Site = MyBase.Site
        Return Report

    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
End Class

''' <summary>
''' Typed view over CSR47Y.rpt, which takes only a YEAR parameter. Unlike the other report
''' classes here, it also overrides NewGenerator and FullResourceName, so the layout is located
''' through a namespace-qualified resource name.
''' </summary>
Public Class CSR47Y
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "CSR47Y.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returning True selects the ReportClass loading path that uses FullResourceName instead
    ''' of the short ResourceName. The setter discards values, so an instance cannot turn this
    ''' off.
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
    ''' Must equal the manifest name under which CSR47Y.rpt is embedded. It joins JALTETRA
    ''' to the file name returned by ResourceName, so the two properties have to change
    ''' together.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "JALTETRA.CSR47Y.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection5() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection3() As Section
        Get
            ' GroupHeaderSection3 at 3 and GroupHeaderSection2 at 4 are two headers, but only
            ' one group footer accessor follows, GroupFooterSection2 at 6. The numbers in the
            ' names say nothing reliable about position or about which header pairs with which
            ' footer.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection4() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection10() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property TSection3() As Section
        Get
            ' TSection3 at 8 is the ninth and last section.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_YEAR() As IParameterField
        Get
            ' The single parameter sits at index 0. CSR47Y has nothing at index 1, so filling
            ' it the way CSR47G or CSR47H are filled would reach past ParameterFields.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
End Class

''' <summary>
''' Factory for CSR47Y. Its caching values match the other wrappers, and its setters declare a
''' Value argument that they discard.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR47Y
    Inherits Component
    Implements ICachedReport

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim Report As ReportDocument
        Report = New CSR47Y

        Report.Site = MyBase.Site
        Return Report

    End Function

    ''' <summary>
    ''' Returns Nothing here as well, so no key derived from the YEAR value comes from this
    ''' wrapper.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        Return key
    End Function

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

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
            ' Do nothing
        End Set
    End Property
End Class

''' <summary>
''' Typed view over CSR49.rpt, with eleven sections (0 to 10) and four parameters read by
''' position: BRANCH_CODE, INVNO, BBOOK_DATE and EBOOK_DATE.
''' </summary>
Public Class CSR49
Inherits ReportClass

Public Overrides Property ResourceName() As String
  Get
    Return "CSR49.rpt"
  End Get
  Set
    ' Do nothing
  End Set
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property TSection5() As Section
  Get
    Return Me.ReportDefinition.Sections(0)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property TSection1() As Section
  Get
    Return Me.ReportDefinition.Sections(1)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property PageHeaderSection2() As Section
  Get
    ' Two page header accessors at indices 2 and 3 follow the first two sections. The group
    ' sections therefore start at 4 here, rather than at 3 as in the CSR47 reports.
    Return Me.ReportDefinition.Sections(2)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property PageHeaderSection3() As Section
  Get
    Return Me.ReportDefinition.Sections(3)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupHeaderSection3() As Section
  Get
    Return Me.ReportDefinition.Sections(4)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupHeaderSection1() As Section
  Get
    ' GroupHeaderSection3 at 4 comes before GroupHeaderSection1 at 5, yet only
    ' GroupFooterSection1 at 7 is exposed. The numbers in the names do not follow index order.
    Return Me.ReportDefinition.Sections(5)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property TSection4() As Section
  Get
    Return Me.ReportDefinition.Sections(6)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property GroupFooterSection1() As Section
  Get
    Return Me.ReportDefinition.Sections(7)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property TSection10() As Section
  Get
    ' TSection10, ReportFooterSection2 and TSection2, at 8, 9 and 10, end the layout. Index 10
    ' must remain the final section for the count of eleven to hold.
    Return Me.ReportDefinition.Sections(8)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property ReportFooterSection2() As Section
  Get
    Return Me.ReportDefinition.Sections(9)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property TSection2() As Section
  Get
    Return Me.ReportDefinition.Sections(10)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_BRANCH_CODE() As IParameterField
  Get
    ' Parameter order is BRANCH_CODE at 0, INVNO at 1, BBOOK_DATE at 2 and EBOOK_DATE at 3.
    ' Assigning the two dates by index means writing positions 2 and 3 in that order.
    Return Me.DataDefinition.ParameterFields(0)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_INVNO() As IParameterField
  Get
    Return Me.DataDefinition.ParameterFields(1)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_BBOOK_DATE() As IParameterField
  Get
    Return Me.DataDefinition.ParameterFields(2)
  End Get
End Property

<Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
Public ReadOnly Property Parameter_EBOOK_DATE() As IParameterField
  Get
    Return Me.DataDefinition.ParameterFields(3)
  End Get
End Property
End Class

''' <summary>
''' Factory for CSR49, with the same fixed caching settings. Each CreateReport call yields an
''' independent document whose four parameters the caller fills.
''' </summary>
<ToolboxItem(False), System.Drawing.ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> Public Class CachedCSR49
Inherits Component
Implements ICachedReport

Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
  Dim Report As ReportDocument
  Report = New CSR49

  Report.Site = MyBase.Site
  Return Report

End Function

''' <summary>
''' Branch, invoice and date values are not read from the request, so this returns Nothing
''' whichever branch or dates are requested.
''' </summary>
Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
  Dim key As String
  key = Nothing

  Return key
End Function

Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
  Get
    Return True
  End Get
  Set
  End Set
End Property

''' <summary>
''' False here too, so a cached CSR49 instance does not share its database logon details.
''' </summary>
Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
  Get
    Return False
  End Get
  Set
  End Set
End Property

Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
  Get
    Return CachedReportConstants.DEFAULT_TIMEOUT
  End Get
  Set
  End Set
End Property
End Class
