' Loads a report layout embedded in the assembly and offers a cacheable factory for it.
' SEC003F_PautaFrequencia_A4 names the embedded .rpt and maps each section property to a fixed
' position in ReportDefinition.Sections. CachedSEC003F_PautaFrequencia_A4 creates a new instance
' of that class on each CreateReport call and returns fixed cache settings. The section indices
' follow the order stored in the .rpt, so the layout and the getters must change together.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

Public Class SEC003F_PautaFrequencia_A4
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SEC003F_PautaFrequencia_A4.rpt"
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

    ''' <summary>
    ''' Namespace-qualified name used to find the embedded .rpt. It must equal the manifest name the
    ''' build gives the embedded file, or the layout cannot be loaded.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.SEC003F_PautaFrequencia_A4.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            ' Sections are fetched by position, not by name. The getters here use indices 0
            ' through 6 in layout order, so ReportFooterSection2 is index 5 and PageFooterSection1
            ' is index 6.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection3() As Section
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
    Public ReadOnly Property ReportFooterSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As Section
        Get
            ' If a section is added or reordered in the .rpt, this getter and those above would
            ' return a section other than the one their names suggest.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003F_PautaFrequencia_A4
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
        Dim rpt As New SEC003F_PautaFrequencia_A4()
        ' Passes this component's Site on, so the report shares its container. An unsited
        ' component passes Nothing and the report stays unsited.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' Fixed at True, so the engine may keep and reuse the instances that CreateReport builds.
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

    ''' <summary>
    ''' Uses the library's default expiry. As with the other properties here, assignments are
    ''' ignored.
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
