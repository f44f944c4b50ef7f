' Gives the embedded layout P020_Certidão_Matricula.rpt a typed ReportClass whose properties name
' its five sections by position. No caching wrapper is declared here, so callers construct this
' class directly.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel

Public Class P020_Certidão_Matricula
    Inherits ReportClass
    
    Public Sub New()
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            Return "P020_Certidão_Matricula.rpt"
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
    
    Public Overrides Property FullResourceName() As String
        Get
            ' The accented character is part of the resource name, and it must match the embedded
            ' .rpt name exactly for the layout to load.
            Return "EnsinoBasico.P020_Certidão_Matricula.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Index 0 is the report header, 1 the page header, and 2 the only detail section; the indexes
    ''' must follow the order in the .rpt.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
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
    
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
     Browsable(false)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    ''' <summary>
    ''' The report footer at 3 and the page footer at 4 are the last two of the five sections.
    ''' </summary>
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <Browsable(false), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
End Class
