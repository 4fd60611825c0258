''' <summary>
''' Wraps the rptJournal report for the Crystal caching layer: CreateReport returns a newly built
''' report each time, while the remaining members give constant caching settings whose setters throw
''' any value away.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedrptJournal
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument _
          Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As New rptJournal
        ' Shares this component's Site with the new report, leaving it unsited when the component
        ' has no Site.
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Property IsCacheable() As Boolean _
           Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Always reads True; the setter is empty, so assigning changes nothing.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean _
           Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Always False, since the setter keeps no value.
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As TimeSpan _
           Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String _
           Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The key is always Nothing, and the request is never examined.
        Dim key As String = Nothing
        Return key
    End Function

End Class
