' Gives a caching report source a factory for the P014_Pauta_Avaliacao_Periodica_Averb report.
' Each CreateReport call builds a new report object, and the fixed ICachedReport properties allow
' caching with the library default timeout and without shared logon info.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP014_Pauta_Avaliacao_Periodica_Averb
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' Every setter in this class is empty, so assigning a policy value has no effect and the
    ''' getters always return their constants.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            ' do nothing
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
            ' do nothing
        End Set
    End Property
    
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' do nothing
        End Set
    End Property
    
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P014_Pauta_Avaliacao_Periodica_Averb = New P014_Pauta_Avaliacao_Periodica_Averb
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' The request is not read, and returning Nothing supplies no custom cache key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
