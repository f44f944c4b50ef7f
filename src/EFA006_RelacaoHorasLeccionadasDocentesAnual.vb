''' <summary>
''' Binds an embedded .rpt to a typed ReportClass and provides a cacheable factory component for it.
''' The report class returns fixed resource names and a fixed generator flag, and its setters drop
''' assignments. It also exposes seven sections of the loaded ReportDefinition by zero-based index,
''' 0 through 6. The companion class implements ICachedReport with constant answers: cacheable, no
''' shared logon info, the default timeout and no custom key. Its CreateReport returns a new report
''' that shares the component's Site.
''' </summary>
Public Class EFA006_RelacaoHorasLeccionadasDocentesAnual
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Bare .rpt file name. It is read-only in effect because the setter is empty.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "EFA006_RelacaoHorasLeccionadasDocentesAnual.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Always reports true. Values written to it are ignored.
    ''' </summary>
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
            ' Qualified with the namespace prefix so it matches the embedded resource name. The
            ' two must change together.
            Return "EnsinoBasico.EFA006_RelacaoHorasLeccionadasDocentesAnual.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) and Hidden keep this pass-through out of the property grid and out of
    ''' designer-written code.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' ReportHeaderSection2 comes back from index 0 and ReportHeaderSection1 from index 1,
            ' so the digits in these names do not show position. Only the index ties a property to
            ' a section.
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
            ' Page header sits at index 2 here because two report headers come first. Adding or
            ' removing a section in the .rpt shifts every index after it.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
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
            ' Index 6 is the seventh and last position this class reads.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

''' <summary>
''' Toolbox image taken from the report.bmp resource in the assembly of ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedEFA006_RelacaoHorasLeccionadasDocentesAnual
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.[ReportSource].ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.IsCacheable
        Get
            ' True lets a report cache keep instances from this factory. Setting it does nothing.
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon information from being shared between cached copies.
            Return False
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.[ReportSource].ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default cache timeout constant.
            Return CrystalDecisions.[ReportSource].CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.[ReportSource].ICachedReport.CreateReport
        ' Builds a new report per call. Caching, if any, happens in whatever calls this.
        Dim ReportDoc As EFA006_RelacaoHorasLeccionadasDocentesAnual = New EFA006_RelacaoHorasLeccionadasDocentesAnual
        ' Passes this component's Site, or Nothing, to the new report so both see the same
        ' container.
        ReportDoc.Site = Me.Site
        Return ReportDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.[ReportSource].ICachedReport.GetCustomizedCacheKey
        ' No custom cache key is given, whatever the request holds.
        Return Nothing
    End Function

End Class
