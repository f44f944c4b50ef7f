' Provides Crystal Reports caching support for the SEC014_RelacaoAverbamentosDisciplinasTerminais
' report via ICachedReport. Report instances come from CreateReport, which builds a new one and
' passes on this component's Site. IsCacheable, ShareDBLogonInfo, CacheTimeOut and
' GetCustomizedCacheKey return constants, and the property setters discard values.
Option Explicit On
Option Strict On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedSEC014_RelacaoAverbamentosDisciplinasTerminais
    Inherits Component
    Implements ICachedReport

    Public Sub New()
    End Sub

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim report As SEC014_RelacaoAverbamentosDisciplinasTerminais = New SEC014_RelacaoAverbamentosDisciplinasTerminais()
        ' Without this assignment the new report would have no Site, and so no access to services
        ' of the container hosting this component.
        report.Site = Me.Site
        Return report
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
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

    ''' <summary>
    ''' Returning the shared constant ties this report's cache lifetime to
    ''' CachedReportConstants.DEFAULT_TIMEOUT.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

End Class
