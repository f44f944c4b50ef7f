' Defines a report class that loads its layout from an embedded .rpt, and a companion component
' that gives the report cache new instances of it. SEC003F_PautaFrequencia_A4_alineas maps seven
' section properties to positions 0 through 6 of ReportDefinition.Sections, in the same order as
' SEC003F_PautaFrequencia_A4. CachedSEC003F_PautaFrequencia_A4_alineas returns fixed cache
' settings. Each section index assumes the section order in the .rpt layout.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel
Imports System.Drawing

''' <summary>
''' Configuration lives in constant getters whose setters ignore assignments, so the resource cannot
''' be swapped on an existing instance.
''' </summary>
Public Class SEC003F_PautaFrequencia_A4_alineas
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Short file name of the layout. FullResourceName below adds the namespace prefix used
            ' to locate it in the assembly.
            Return "SEC003F_PautaFrequencia_A4_alineas.rpt"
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
            Return "EnsinoBasico.SEC003F_PautaFrequencia_A4_alineas.rpt"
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

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection3() As Section
        Get
            ' PageHeaderSection3 precedes PageHeaderSection1 in the layout, so the numbers in the
            ' names do not give the order; only the index does.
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
            ' Index 6 is the last one used here. Reordering sections in the .rpt would silently
            ' shift what each getter returns.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

''' <summary>
''' Implements ICachedReport so the engine can create and cache this report. Its toolbox icon comes
''' from the report.bmp resource beside ExportOptions.
''' </summary>
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedSEC003F_PautaFrequencia_A4_alineas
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
        ' A new report object is built on each call rather than reused, and it receives this
        ' component's Site before being returned.
        Dim rpt As New SEC003F_PautaFrequencia_A4_alineas()
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' Constant True lets the engine cache the instances made by CreateReport. The setter has no
    ''' effect.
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

End Class
