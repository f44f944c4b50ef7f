''' <summary>
''' Wraps an embedded Crystal Reports layout as a typed report class. It gives fixed resource names
''' and seven read-only properties that map section names to positions 0 through 6 in
''' ReportDefinition.Sections. Nothing is computed: every getter returns a constant or an indexed
''' section, and all state lives in the inherited report definition.
''' </summary>
Public Class P078a_Registo_Individual_Percurso_Escolar_
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The space before .rpt is part of this string, unlike the trailing underscore in the class
    ''' name. Lookups by this name match it character for character.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P078a_Registo_Individual_Percurso_Escolar .rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' The empty setter drops any assigned value, so this always reads True.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' This joins the namespace prefix to the same spaced file name as ResourceName, so the two
    ''' must stay in step if the report file is renamed.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P078a_Registo_Individual_Percurso_Escolar .rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' Both report headers come first, at indices 0 and 1, with ReportHeaderSection2 ahead of
    ''' ReportHeaderSection1, so the number in a name says nothing about order.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    ''' <summary>
    ''' Like each section property here, this is hidden from the property browser and from designer
    ''' serialization. It is valid only while the loaded definition keeps this section at this
    ''' index.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    ''' <summary>
    ''' The two detail sections sit at indices 3 and 4, between the page header and the report
    ''' footer.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    ''' <summary>
    ''' This is the last section, at index 6, so it assumes the definition holds at least seven
    ''' sections in this order.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

End Class
