' Supplies a report class tied to an embedded .rpt and a cache-facing component that creates it.
' SEC003F_PautaFrequencia_A4_alineas_sombreado returns fixed resource names and exposes seven
' layout sections by position, in the same order as SEC003F_PautaFrequencia_A4_alineas.
' CachedSEC003F_PautaFrequencia_A4_alineas_sombreado creates one new instance per CreateReport
' call and answers the cache with constants. Changing the section order in the .rpt requires
' changing the indices here.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

Public Class SEC003F_PautaFrequencia_A4_alineas_sombreado
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "SEC003F_PautaFrequencia_A4_alineas_sombreado.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Returns True whatever is assigned, since the setter discards the value.
    ''' </summary>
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
            ' The prefix EnsinoBasico. followed by ResourceName gives this value. It must equal
            ' the embedded resource's manifest name for the layout to load.
            Return "EnsinoBasico.SEC003F_PautaFrequencia_A4_alineas_sombreado.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes keep each section property out of the property grid and out of designer
    ''' serialization.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As Section
        Get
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
            ' DetailSection2 comes after DetailSection3 in the layout, at index 4, so the names
            ' are not a reliable guide to position.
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
            ' Index 6 is the page footer here, as in the other seven-section variants in this
            ' document.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003F_PautaFrequencia_A4_alineas_sombreado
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
        Dim rpt As New SEC003F_PautaFrequencia_A4_alineas_sombreado()
        ' The new report takes this component's Site, which is Nothing when the component is not
        ' sited.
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
    ''' Constant False, declining to share database logon information across cached instances.
    ''' Assignments are ignored.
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
    ''' Falls back to the library's default expiry instead of a report-specific timeout.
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
