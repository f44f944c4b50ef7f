' Exposes the embedded layout P014e_Pauta_Assiduidade_Periodica.rpt as a typed ReportClass and
' supplies a component that lets a caching report source create it on demand. This layout has
' eight sections, two of them report headers, so its index mapping differs from the sibling
' reports and must not be copied from them. The cached wrapper creates a new report per call and
' passes along its Site. Every policy property returns a constant and ignores writes.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

Public Class P014e_Pauta_Assiduidade_Periodica
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' This is the file name of the layout. Assignments are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P014e_Pauta_Assiduidade_Periodica.rpt"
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
    ''' This must equal the embedded resource name of the .rpt; the report layout is read through
    ''' it, so the value must change together with any file or namespace rename.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P014e_Pauta_Assiduidade_Periodica.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' ReportHeaderSection2 is at index 0, ahead of ReportHeaderSection1 at 1. The names do not
    ''' follow the order, so each index must match the actual section order of the .rpt.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    ''' <summary>
    ''' Because there is an extra report header, the page header is at index 2 here, one higher than
    ''' in the seven-section reports.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 7 is the last one used, giving eight sections in all. Adding or removing a section in
    ''' the layout shifts every property after it.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property
End Class


''' <summary>
''' The toolbox icon is the report.bmp resource found beside the ExportOptions type.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP014e_Pauta_Assiduidade_Periodica
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
    End Sub
    
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set
            ' do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' This always reports False, and setting it has no effect.
    ''' </summary>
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
    ''' A fresh report is built on every call. Sharing this component's Site keeps the report in the
    ''' same container.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P014e_Pauta_Assiduidade_Periodica = New P014e_Pauta_Assiduidade_Periodica
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' The request is not read, and Nothing is returned, so no per-request cache key is supplied.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
