''' <summary>
''' Provides a typed ReportClass for an embedded .rpt together with a component that a report cache
''' can call to create it. The report's resource names and generator flag never change, since every
''' setter is empty. Its seven section properties map to ReportDefinition positions 0 through 6 in
''' layout order. The cached component gives fixed ICachedReport answers: caching allowed, logons
''' not shared, the default timeout and no custom key. Its CreateReport hands back a new report
''' sharing the component's Site.
''' </summary>
Public Class EFA008_RelacaoDeTurma2ComNumeroOrdemTurma
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Short resource file name. Assignments have no effect.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "EFA008_RelacaoDeTurma2ComNumeroOrdemTurma.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Constant true, unaffected by the empty setter.
            Return true
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' Resource name with its namespace prefix. It must stay in step with the embedded
            ' file's actual name and namespace.
            Return "EnsinoBasico.EFA008_RelacaoDeTurma2ComNumeroOrdemTurma.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' The property is kept out of the property grid and out of designer serialization because it
    ''' only forwards to ReportDefinition.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Lookup is by position: index 0 is the first section of the .rpt, and the other
            ' properties follow in layout order.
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
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Detail sections start at index 2 because a report header and a page header precede
            ' them.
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
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 holds ReportFooterSection1, ahead of ReportFooterSection2 at 5. Moving a
            ' footer in the .rpt swaps what these return.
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
            ' Index 6, the last section this class exposes.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class

''' <summary>
''' Uses report.bmp from the assembly that defines ExportOptions as the toolbox icon.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedEFA008_RelacaoDeTurma2ComNumeroOrdemTurma
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.[ReportSource].ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.IsCacheable
        Get
            ' Always True, so the cache may keep reports built here. Writes are dropped.
            Return True
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.[ReportSource].ICachedReport.ShareDBLogonInfo
        Get
            ' False stops database logon details from being shared between cached copies.
            Return False
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.[ReportSource].ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default timeout constant.
            Return CrystalDecisions.[ReportSource].CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.[ReportSource].ICachedReport.CreateReport
        ' A new report on every call. Storing or reusing it is left to the caller.
        Dim ReportDoc As EFA008_RelacaoDeTurma2ComNumeroOrdemTurma = New EFA008_RelacaoDeTurma2ComNumeroOrdemTurma
        ' Gives the report this component's Site, which is Nothing when unsited.
        ReportDoc.Site = Me.Site
        Return ReportDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.[ReportSource].ICachedReport.GetCustomizedCacheKey
        ' No custom cache key is returned for any request context.
        Return Nothing
    End Function

End Class
