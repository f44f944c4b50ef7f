''' <summary>
''' Wraps one embedded .rpt definition in a typed ReportClass and pairs it with a component that a
''' report cache can use as a factory for it. The report class fixes its resource names and
''' generator flag, and it ignores any value assigned to them. It exposes the six sections of its
''' loaded ReportDefinition by zero-based position. The cached class answers each ICachedReport
''' question with a constant: caching is allowed, logon info is not shared, the library's default
''' timeout applies and there is no custom key. CreateReport then builds a new report that carries
''' the component's Site.
''' </summary>
Public Class EFA005_RelacaoHorasFrequentadasAlunos
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Short file name of the .rpt. The empty setter means callers cannot change it at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "EFA005_RelacaoHorasFrequentadasAlunos.rpt"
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
            ' Namespace-qualified name the report is loaded by. It must match the embedded
            ' resource's name, so renaming the .rpt or the root namespace means changing this
            ' string too.
            Return "EnsinoBasico.EFA005_RelacaoHorasFrequentadasAlunos.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes hide the property from the property grid and keep it out of designer
    ''' serialization, since it only forwards to the live report definition.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by position, not by name, so each index must follow the section
            ' order inside the .rpt. Reordering sections there silently remaps every property
            ' below.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The name says DetailSection3 but the index is 2, the third section counting from
            ' zero. The index, not the digit in the name, decides what comes back.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

End Class

''' <summary>
''' The toolbox icon is the report.bmp resource found in the assembly that defines ExportOptions.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedEFA005_RelacaoHorasFrequentadasAlunos
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.[ReportSource].ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Always True, so a cache using this component may keep the reports it creates. Assignments
    ''' are dropped.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.ShareDBLogonInfo
        Get
            ' False keeps database logon details from being shared between cached reports.
            Return False
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.[ReportSource].ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.[ReportSource].CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.[ReportSource].ICachedReport.CreateReport
        ' Each call builds a new instance and nothing here stores it, so any reuse is left to the
        ' cache that calls this.
        Dim ReportDoc As EFA005_RelacaoHorasFrequentadasAlunos = New EFA005_RelacaoHorasFrequentadasAlunos
        ' Hands over this component's Site, which is Nothing when it is unsited, so the report
        ' sees the same container services.
        ReportDoc.Site = Me.Site
        Return ReportDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.[ReportSource].ICachedReport.GetCustomizedCacheKey
        ' Returning Nothing offers no custom key, so the request context has no influence here.
        Return Nothing
    End Function

End Class
