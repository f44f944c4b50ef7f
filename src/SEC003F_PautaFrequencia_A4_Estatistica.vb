' Pairs a report class bound to an embedded .rpt layout with a component that supplies it to the
' report cache. SEC003F_PautaFrequencia_A4_Estatistica fixes the resource names and exposes eight
' section properties by position in ReportDefinition.Sections.
' CachedSEC003F_PautaFrequencia_A4_Estatistica builds a fresh instance per CreateReport call and
' has constant cache settings. Every setter discards its value, so none of these settings can be
' changed at run time.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

Public Class SEC003F_PautaFrequencia_A4_Estatistica
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SEC003F_PautaFrequencia_A4_Estatistica.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Must match the manifest name of the embedded .rpt. A mismatch leaves the report
            ' without a layout to load.
            Return "EnsinoBasico.SEC003F_PautaFrequencia_A4_Estatistica.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, so these sections are
    ''' reachable only from code.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As Section
        Get
            ' Unlike SEC003F_PautaFrequencia_A4, this layout starts with ReportHeaderSection2 at
            ' index 0. Both report footers come before the page footer, which ends the sequence at
            ' index 7.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            ' Indices are tied to the section order in the .rpt. Moving ReportFooterSection2 in
            ' the layout would make this getter return whichever section then sits at index 6.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003F_PautaFrequencia_A4_Estatistica
    Inherits ComponentModel.Component
    Implements ICachedReport

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        ' The default cache key is generated internally, 
        ' return null to use the default, otherwise
        ' return your customized cache key, note that 
        ' the GetCustomizedCacheKey method will not be 
        ' called when the CacheReport property is false

        Return Nothing
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As New SEC003F_PautaFrequencia_A4_Estatistica()
        ' Hands over this component's Site so the report lives in the same container. Nothing is
        ' passed through when the component is unsited.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            ' do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returns False, declining to share database logon information across cached reports. The
    ''' setter has no effect.
    ''' </summary>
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
            ' Relies on the library's default timeout rather than a span set for this report.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' do nothing
        End Set
    End Property
End Class
