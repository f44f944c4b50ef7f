' Wraps the embedded layout P017_Media_Alunos_Modulos_Concluidos_.rpt in a typed ReportClass and
' offers a component from which a caching report source creates it. Section properties map names
' to fixed positions in ReportDefinition.Sections. The cached component makes a new report on each
' CreateReport call and copies its own Site onto it. The policy properties are constants and
' silently ignore assignments.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

Public Class P017_Media_Alunos_Modulos_Concluidos_
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' The trailing underscore is part of the file name and must be kept.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P017_Media_Alunos_Modulos_Concluidos_.rpt"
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
    ''' The qualified resource name, including the trailing underscore, has to match the embedded
    ''' .rpt exactly for the layout to be found.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P017_Media_Alunos_Modulos_Concluidos_.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Each property returns a fixed index: header sections at 0 and 1, then two detail sections,
    ''' the report footer, and two page footers.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    ''' <summary>
    ''' DetailSection1 sits at index 3, after DetailSection3 at index 2. The suffix numbers are not
    ''' an order.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    ''' <summary>
    ''' Index 6 is the last one read, covering seven sections.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property
End Class


<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedP017_Media_Alunos_Modulos_Concluidos_
    Inherits Component
    Implements ICachedReport
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' Caching is always allowed, whatever is assigned.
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
    ''' A separate report object is created for each call. Site is copied so the report belongs to
    ''' the same container as this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P017_Media_Alunos_Modulos_Concluidos_ = New P017_Media_Alunos_Modulos_Concluidos_
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' No custom key is produced, and the request is ignored.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
