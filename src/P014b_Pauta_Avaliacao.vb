' Wraps the embedded Crystal layout P014b_Pauta_Avaliacao.rpt in a typed ReportClass and pairs it
' with a component that a caching report source uses to build it. The report class names its
' resource and exposes its sections by fixed position. The cached component's CreateReport makes a
' new report object each time and gives it this component's Site. Policy properties on both
' classes are constants whose setters discard assignments.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.ComponentModel
Imports System.Drawing

Public Class P014b_Pauta_Avaliacao
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    ''' <summary>
    ''' This is the short file name of the layout. The setter ignores assignments, so the name
    ''' cannot be redirected at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P014b_Pauta_Avaliacao.rpt"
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
    ''' ReportClass loads the layout through this namespace-qualified name, so it must stay equal to
    ''' the name the .rpt carries as an embedded resource, and must change together with any rename.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P014b_Pauta_Avaliacao.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Each section property returns the entry at a fixed index of ReportDefinition.Sections. The
    ''' number, not the property name, selects the section, so the numbers must follow the section
    ''' order in the .rpt.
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
    ''' Index 3 comes after DetailSection3 at index 2, so the numeric suffix in these names does not
    ''' give their order.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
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
    ''' The highest index read here is 6, which covers seven sections in all.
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
Public Class CachedP014b_Pauta_Avaliacao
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
    ''' A new report is created on every call rather than reused. Copying Site places it in the same
    ''' container as this component.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim RPT As P014b_Pauta_Avaliacao = New P014b_Pauta_Avaliacao
        RPT.Site = Site
        Return RPT
    End Function
    
    ''' <summary>
    ''' The request argument is unused, and returning Nothing gives no request-specific key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Return Nothing
    End Function
End Class
