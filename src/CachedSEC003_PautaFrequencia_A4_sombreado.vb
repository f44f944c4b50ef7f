Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing
''' <summary>
''' The toolbox icon is the "report.bmp" resource read from the assembly that defines ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003_PautaFrequencia_A4_sombreado
    Inherits Component
    Implements ICachedReport

#Region " ICachedReport Methods "

    ' Summary:
    '       Creates a unique key for the report instance. 
    '
    ' Parameters:
    '   request:
    '       Request context from which the report request is coming. 
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        'The key will be used to cache the report object. If the method returns a null or empty string, the cached report methods and properties will be ignored 
        'and the request will be processed directly.
        ' This is always Nothing, so by the rule above the shaded sheet is never cached.
        ' IsCacheable and CacheTimeOut have effect only if a subclass overrides this method.
        Return Nothing
    End Function

    ' Summary:
    '       Creates an instance of the report. 
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        'The report job handler will take ownership of the ReportDocument and is responsible for disposing of it. 
        Dim rpt As ReportDocument = New SEC003_PautaFrequencia_A4_sombreado()
        ' Passes on this component's Site, which is Nothing when the component is not sited in a
        ' container.
        rpt.Site = Site
        Return rpt
    End Function

    ' Summary:
    '       Indicates if the report should be cached. 
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' The setter discards assignments. Only an override changes this value.
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


    ' Summary:
    '       The time-to-live for the cached report. After this time elapses, a report request will trigger the ReportSource 
    '       to recreate the cached report.
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Assigning a TimeSpan has no effect because the setter is empty. Override the
            ' property to set a different timeout.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property


    ' Summary:
    '       Specifies how database credentials should be used for this report. 'true' if the caching system can use the saved database credentials from 
    '       the original report; false if the caching system should prompt for database credentials.
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property


#End Region

End Class
