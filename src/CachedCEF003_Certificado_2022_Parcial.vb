' Wraps the CEF003_Certificado_2022_Parcial report as a cacheable report source. The caching host
' calls CreateReport for a new document and reads fixed cache settings from the properties below.
Option Strict Off
Option Explicit On


<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedCEF003_Certificado_2022_Parcial
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
		
	Public Overridable Property IsCacheable As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			' The setter discards values, so caching stays on unless a subclass overrides this
			' property.
			Return True
		End Get
		Set
			'do nothing
		End Set
	End Property
	
	Public Overridable Property ShareDBLogonInfo As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
		Get
			' Fixed at false: logon information is not marked as shared between report instances.
			Return False
		End Get
		Set
			'do nothing
		End Set
	End Property
	
	Public Overridable Property CacheTimeOut As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
		Get
			Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set
			'do nothing
		End Set
	End Property
	
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
		Dim rpt As CEF003_Certificado_2022_Parcial = New CEF003_Certificado_2022_Parcial
		' Hands on this component's Site, which is Nothing when the component sits in no
		' container.
		rpt.Site = Me.Site
		Return rpt
	End Function
	
	Public Overridable Function GetCustomizedCacheKey(request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		' Nothing means no custom cache key is given for any request.
		Return Nothing
	End Function
End Class
