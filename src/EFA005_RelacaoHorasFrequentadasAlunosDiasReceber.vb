''' <summary>
''' Exposes the embedded .rpt named by FullResourceName as a typed ReportClass and supplies an
''' ICachedReport component that builds instances of it. The report's resource names and generator
''' flag are fixed values whose setters do nothing. Its six section properties index the loaded
''' ReportDefinition in layout order, from 0 to 5. A report cache asks the companion component
''' whether to cache, whether to share logons, for how long and under what key. It then calls
''' CreateReport for a fresh report carrying the component's Site.
''' </summary>
Public Class EFA005_RelacaoHorasFrequentadasAlunosDiasReceber
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' File name of the definition. Setting this property has no effect.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "EFA005_RelacaoHorasFrequentadasAlunosDiasReceber.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Constant true. The setter discards every value, so callers cannot switch it off.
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
            ' Must equal the manifest resource name of the embedded .rpt, including the namespace
            ' prefix, or the definition cannot be found.
            Return "EnsinoBasico.EFA005_RelacaoHorasFrequentadasAlunosDiasReceber.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from browsing and from designer serialization because the value is always read
    ''' straight from ReportDefinition.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is the first section of the layout. These properties stay correct only while
            ' the .rpt keeps its section order.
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
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' DetailSection2 maps to index 3, one past DetailSection3 at index 2. Position in the
            ' definition, not the name, is what counts.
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
            ' Index 5, the last of the six positions used by this class.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

End Class

<System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedEFA005_RelacaoHorasFrequentadasAlunosDiasReceber
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.[ReportSource].ICachedReport
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' True allows the cache to hold reports from this factory. The setter ignores input.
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
            ' Logon details are not shared among cached copies, whatever a caller assigns.
            Return False
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.[ReportSource].ICachedReport.CacheTimeOut
        Get
            ' Falls back to the library's default timeout constant rather than a per-report span.
            Return CrystalDecisions.[ReportSource].CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
            ' Do nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.[ReportSource].ICachedReport.CreateReport
        ' A new report object is created on every call. This method keeps no reference to it.
        Dim ReportDoc As EFA005_RelacaoHorasFrequentadasAlunosDiasReceber = New EFA005_RelacaoHorasFrequentadasAlunosDiasReceber
        ' Copying Site passes the component's container, if any, on to the report.
        ReportDoc.Site = Me.Site
        Return ReportDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.[ReportSource].ICachedReport.GetCustomizedCacheKey
        ' Nothing means no custom key is given for any request.
        Return Nothing
    End Function

End Class
