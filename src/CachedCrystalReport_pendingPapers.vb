' Supplies the pending papers report to the Crystal report caching machinery through
' ICachedReport. The cache calls CreateReport to build a fresh CrystalReport_pendingPapers. The
' fixed property values mark that report as cacheable, as not sharing database logon, and as
' expiring after the shared default timeout.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel

<ToolboxBitmapAttribute(GetType(ExportOptions),"report.bmp")>  _
Public Class CachedCrystalReport_pendingPapers
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Returns Nothing, so no customized key is derived from the request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function

    ''' <summary>
    ''' Each call builds a new report object and gives it this component's Site, so it sits in the
    ''' same container as this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As CrystalReport_pendingPapers = New CrystalReport_pendingPapers

        rpt.Site = Me.Site

        Return rpt
    End Function

    ''' <summary>
    ''' This setter, like the ones below, discards the assigned value, so each setting always reads
    ''' back as the value its getter returns.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            ' do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set(ByVal value As Boolean)
            'do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
            ' Do Nothing
        End Set
    End Property
End Class
