''' <summary>
''' Gives an embedded .rpt a typed ReportClass wrapper and a companion ICachedReport component that
''' produces it. The wrapper returns constant resource names and generator flag, and its setters do
''' nothing. It exposes seven sections of the loaded ReportDefinition by position, 0 to 6. When a
''' report cache consults the companion, it learns that caching is allowed, logons are not shared,
''' the default timeout applies and no custom key exists. It then calls CreateReport to get a new
''' report bound to the companion's Site.
''' </summary>
Public Class EFA007_RelacaoHorasFrequentadasAlunosAnual
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' File name only. The setter discards assignments, so it always reads back as shown.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "EFA007_RelacaoHorasFrequentadasAlunosAnual.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Fixed at true. The empty setter below keeps it so.
            Return true
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Includes the namespace prefix that the embedded resource carries. Loading depends on
            ' this exact string matching it.
            Return "EnsinoBasico.EFA007_RelacaoHorasFrequentadasAlunosAnual.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Excluded from the property grid and from designer serialization, since the value is always
    ''' read live from ReportDefinition.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 belongs to ReportHeaderSection2 despite the 2 in its name. Position in the
            ' .rpt layout, not naming, binds property to section.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection3 is at index 3 and DetailSection2 at index 4, so the name order runs
            ' opposite to the layout order.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 6, the final section among the seven read here.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

''' <summary>
''' Icon for the toolbox, loaded as report.bmp from the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedEFA007_RelacaoHorasFrequentadasAlunosAnual
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.[ReportSource].ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.IsCacheable
        Get
            ' Constant True, so the cache may store created reports. Assignments are ignored.
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.ShareDBLogonInfo
        Get
            ' Logon information is not shared across cached instances, and the setter cannot
            ' change that.
            Return False
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.[ReportSource].ICachedReport.CacheTimeOut
        Get
            ' Takes the library's stock timeout instead of a report-specific value.
            Return CrystalDecisions.[ReportSource].CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.[ReportSource].ICachedReport.CreateReport
        ' A new report each call. Nothing here keeps it, so reuse depends on the caller's cache.
        Dim ReportDoc As EFA007_RelacaoHorasFrequentadasAlunosAnual = New EFA007_RelacaoHorasFrequentadasAlunosAnual
        ' Forwards the component's Site, which may be Nothing, so the report joins the same
        ' container.
        ReportDoc.Site = Me.Site
        Return ReportDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.[ReportSource].ICachedReport.GetCustomizedCacheKey
        ' Nothing signals that no custom key is supplied for this request.
        Return Nothing
    End Function

End Class
