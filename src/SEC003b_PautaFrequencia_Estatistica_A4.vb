' Binds a report class to an embedded .rpt layout and wraps it in a component that feeds new
' instances to the report cache. SEC003b_PautaFrequencia_Estatistica_A4 exposes eight sections by
' their positions in ReportDefinition.Sections, including a third detail section and two report
' footers. CachedSEC003b_PautaFrequencia_Estatistica_A4 builds the report and returns constant
' cache settings. Section positions must follow the order stored in the .rpt.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' All settings are constants, and each setter in this class discards its value.
''' </summary>
Public Class SEC003b_PautaFrequencia_Estatistica_A4
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SEC003b_PautaFrequencia_Estatistica_A4.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Embedded resource name, formed as the EnsinoBasico. prefix followed by ResourceName.
            ' A mismatch with the built resource leaves nothing to load.
            Return "EnsinoBasico.SEC003b_PautaFrequencia_Estatistica_A4.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' There is a single page header here, so the detail sections start at index 2, one lower than
    ''' in SEC003F_PautaFrequencia_A4.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection4() As Section
        Get
            ' DetailSection4 sits after DetailSection2 at index 4, which pushes the report footers
            ' to indices 5 and 6.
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
    Public ReadOnly Property ReportFooterSection1() As Section
        Get
            ' ReportFooterSection1 follows ReportFooterSection2 in the layout. The index, not the
            ' name, decides which section is returned.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As Section
        Get
            ' Index 7 is the last section this class reaches.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

End Class

''' <summary>
''' Cache-facing companion class. Its toolbox icon is loaded from the report.bmp resource next to
''' ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003b_PautaFrequencia_Estatistica_A4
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
        Dim rpt As New SEC003b_PautaFrequencia_Estatistica_A4()
        ' Copies this component's Site to the report so both share a container. An unsited
        ' component passes Nothing.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Always True, so the engine may hold and reuse the instances that CreateReport
            ' builds.
            return True
        End Get
        Set
            ' do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            return False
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

End Class
