' Binds the embedded layout P014b_Pauta_Avaliacao_Averb.rpt to a typed ReportClass and adds a
' component through which a caching report source obtains fresh instances of it. Callers reach
' sections through positional properties rather than by searching ReportDefinition. The cached
' wrapper hands each new report its own Site. Its policy answers are fixed constants, so the
' wrapper behaves the same for every request.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

Public Class P014b_Pauta_Avaliacao_Averb
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' This is the bare file name of the layout. Writes are discarded, so the value is always this
    ''' literal.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P014b_Pauta_Avaliacao_Averb.rpt"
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
    ''' The resource is looked up by this qualified name, so it must match how the .rpt is embedded,
    ''' including the EnsinoBasico prefix and exact spelling.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P014b_Pauta_Avaliacao_Averb.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Sections are returned by position: 0 is the report header and 1 the page header. Reordering
    ''' sections in the .rpt silently shifts what each property returns.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    ''' <summary>
    ''' DetailSection2 is at index 3, after DetailSection3 at 2, so do not infer order from the
    ''' suffixes.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 6 is the last one used, giving seven sections: one report header, one page header, two
    ''' details, one report footer and two page footers.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class


<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP014b_Pauta_Avaliacao_Averb
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' The cache may hold this report; the value cannot be turned off by assignment.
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
    
    ''' <summary>
    ''' Each call returns a distinct report object. The only state copied from this component is its
    ''' Site.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P014b_Pauta_Avaliacao_Averb = New P014b_Pauta_Avaliacao_Averb
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' No custom key is built, and the request is ignored.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
