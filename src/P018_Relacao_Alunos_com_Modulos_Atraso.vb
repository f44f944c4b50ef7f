' Maps the embedded layout P018_Relacao_Alunos_com_Modulos_Atraso.rpt onto a typed ReportClass and
' supplies a component through which a caching report source gets new instances. Unlike the other
' reports here, this layout has a group header and a group footer around its detail section, so
' its index mapping is its own. The cached component creates a new report each call and gives it
' its own Site. All policy values are constants.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

Public Class P018_Relacao_Alunos_com_Modulos_Atraso
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' This is the layout file name. The setter discards writes.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P018_Relacao_Alunos_com_Modulos_Atraso.rpt"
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
    ''' This must match the embedded resource name of the .rpt exactly, or the layout will not be
    ''' found under it.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P018_Relacao_Alunos_com_Modulos_Atraso.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Sections are fetched by position in ReportDefinition.Sections, so the order in the .rpt
    ''' decides what each property returns.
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
    
    ''' <summary>
    ''' The group header at index 2 and the group footer at index 4 enclose the single detail
    ''' section at index 3.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The report footer at 5 precedes the page footer at 6, the last of seven sections.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class


<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP018_Relacao_Alunos_com_Modulos_Atraso
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' This is always True. Writes do nothing.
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
    ''' A new report is made on every call, and this component's Site is copied onto it.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P018_Relacao_Alunos_com_Modulos_Atraso = New P018_Relacao_Alunos_com_Modulos_Atraso
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' The request is not read, and returning Nothing supplies no custom cache key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
