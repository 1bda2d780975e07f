' Lets the Crystal Reports cache obtain PSR28B_Report documents through ICachedReport, answering
' each cache setting with a fixed value that its setter cannot change.
Option Strict Off
Option Explicit On

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedPSR28B_Report
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

	''' <summary>
	''' Each call builds a new PSR28B_Report and hands it this component's Site, which may be
	''' Nothing when the component is unsited.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As New PSR28B_Report
		rpt.Site = Site
		CreateReport = rpt
	End Function

	''' <summary>
	''' The request is never read, so every request gets the same Nothing key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String
		' The key should be the same for the same report with the same parameters, and different for different info.
        'let's assume same report, different parameter values.
		key = Nothing
        GetCustomizedCacheKey = key
	End Function

	''' <summary>
	''' Always True; the empty setter discards any assigned value.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			IsCacheable = True
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	''' <summary>
	''' Always False, so logon info is not shared, and assigning has no effect.
	''' </summary>
	Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			ShareDBLogonInfo = False
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	''' <summary>
	''' Always the library's DEFAULT_TIMEOUT constant; assigned values are dropped.
	''' </summary>
	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			CacheTimeOut = CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal Value As System.TimeSpan)
		End Set
	End Property
End Class
