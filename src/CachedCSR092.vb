Option Strict On
Option Explicit On

''' <summary>
''' Cache wrapper for CSR092. The report viewer asks it for a report instance, and the cache keeps
''' that instance under its key until the timeout below runs out. Unlike the CSR083, CSR085 and
''' CSR090 wrappers, this one carries no ToolboxItem attribute.
''' </summary>
<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCSR092
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport


    Public Sub New()
        MyBase.New()
    End Sub
#Region "CreateReport"

    ''' <summary>
    ''' Builds a new CSR092 on every call, so any reuse between calls comes only from the cache. The
    ''' wrapper's Site is handed on so the report sits in the same container. It is Nothing when the
    ''' wrapper has not been sited.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim oRpt As CSR092
        oRpt = New CSR092
        oRpt.Site = Me.Site
        CreateReport = oRpt
    End Function


#End Region

#Region "Implementation of ICachedReport"
    '//
    '// Summary:
    '//     Indicates whether or not this report is a candidate for caching
    '//
    '// Returns:
    '//     Returns true if the report is designated to be cached.
    '// Indicates whether or not the generated report instance can be shared among different
    '// logons, which use the same user name.
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always True. The setter throws its value away, so assigning False leaves caching
            ' switched on.
            Return True
        End Get
        Set(ByVal Value As Boolean)
            '// Changed should not be allowed
        End Set
    End Property
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, so a cached instance is not shared between different logons that use
            ' the same user name. Assignments are ignored.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            '// Changed should not be allowed
        End Set
    End Property

    '//
    '// Summary:
    '//     Indicates how long a ReportDocument which is created from this CachedReport
    '//     should be cached
    '// The CrystalReportViewer will grab ReportDocuments from the cache, if its ReportDocument
    '// is null and the CrystalReportViewer.ReportSourceID matches that of the cached
    '// ReportDocument. In addition, Report Part Viewers will grab ReportDocuments from
    '// the cache if the Report Part Viewer's ReportSourceID matches that of the cached Report
    '// Document. Similarly, when a subreport is opened from the main report, the ReportDocuments
    '// will be retrieved from the cache if present. Finally, if code explicitly calls
    '// ReportDocument.Load and the ReportDocument.ReportResourceID or ReportDocument.ReportSourceID
    '// matches the cached report document, the ReportDocument will be grabbed from the
    '// cache.
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' This is the library default timeout, not a value chosen for this report. The setter
            ' ignores assignments.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
            '// Changed should not be allowed
        End Set
    End Property
    '//
    '// Summary:
    '//     All CachedReportSources should implement a GetCustomizedCacheKey function. If
    '//     NULL is returned, the ReportSourceID is Used. In a Web-Based environment, it is
    '//     highly recommended that a key is returned such that separate instances of a report
    '//     for a particular user are created. For instance, if the report connects to the
    '//     database using the credentials of http User, then the UserID should be the key.
    '//     If, however, the report connects to the database with hard-coded credentials,
    '//     then something such as the ReportName should be the key. The reason for this is
    '//     you do not want User A, and User B, who have applied different record selection
    '//     formulas to possibly receive the same instance of Report X from the cache.
    '//     That is unless you intend them to.
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The request is never read, so the key does not change with the user or with the month
        ' and year entered. Every request with the same ReportSourceID maps to one cache entry.
        Dim key As String = Nothing
        '// For the SmartViewer use the default key which is the ReportSourceID 
        Return key
    End Function

#End Region

End Class
