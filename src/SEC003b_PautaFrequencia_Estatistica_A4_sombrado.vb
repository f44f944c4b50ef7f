' Defines a report class loaded from an embedded .rpt, and a component that gives the report cache
' new instances of it. SEC003b_PautaFrequencia_Estatistica_A4_sombrado exposes six sections at
' positions 0 through 5 of ReportDefinition.Sections.
' CachedSEC003b_PautaFrequencia_Estatistica_A4_sombrado answers the cache with constant settings.
' The indices depend on the section order stored in the .rpt, so both must be edited together.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

Public Class SEC003b_PautaFrequencia_Estatistica_A4_sombrado
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SEC003b_PautaFrequencia_Estatistica_A4_sombrado.rpt"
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
            ' The prefix EnsinoBasico. followed by ResourceName. It must equal the manifest name
            ' of the embedded layout.
            Return "EnsinoBasico.SEC003b_PautaFrequencia_Estatistica_A4_sombrado.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The attributes are listed in a different order than in the other files of this document, but
    ''' the effect is the same: the property is hidden from the property grid and from
    ''' serialization.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property PageHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property DetailSection3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property DetailSection2() As Section
        Get
            ' This layout has only six sections. Compared with
            ' SEC003b_PautaFrequencia_Estatistica_A4 there is no DetailSection4 or
            ' ReportFooterSection1, so ReportFooterSection2 moves to index 4 and
            ' PageFooterSection1 to index 5.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property PageFooterSection1() As Section
        Get
            ' Reordering sections in the .rpt would make this getter and those above return
            ' sections other than the ones named.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003b_PautaFrequencia_Estatistica_A4_sombrado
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
        Dim rpt As New SEC003b_PautaFrequencia_Estatistica_A4_sombrado()
        ' Passes this component's Site on to the new report. Nothing passes through for an unsited
        ' component.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' Fixed at True, which lets the engine cache and reuse the instances created above.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            ' do nothing
        End Set
    End Property

    ''' <summary>
    ''' Fixed at False, so logon information is not shared between cached reports.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set
            ' do nothing
        End Set
    End Property

    ''' <summary>
    ''' Uses the library's default expiry. The setter ignores assignments.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' do nothing
        End Set
    End Property
End Class
