''' <summary>
''' Exposes an embedded Crystal Reports layout as a typed report class whose read-only properties
''' return its six sections by position in ReportDefinition.Sections. The inherited ReportClass
''' holds the report definition. This class only supplies fixed names for the report file and named
''' shortcuts to sections, so callers need not know section indices.
''' </summary>
Public Class P077_Horario_Turma_Sab
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The setter discards its value, so this always returns the same file name whatever a caller
    ''' assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "P077_Horario_Turma_Sab.rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' This is fixed at True and its setter ignores assignments, so the flag cannot be switched off
    ''' at run time.
    ''' </summary>
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' This is the EnsinoBasico-prefixed form of the ResourceName string, and the two must change
    ''' together if the .rpt is renamed.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.P077_Horario_Turma_Sab.rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' This property is hidden from property grids and never serialized by the designer, like the
    ''' section properties after it. Each reads a fixed index, so adding or moving a section in the
    ''' .rpt shifts every later mapping.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    ''' <summary>
    ''' The digit in a section name is not its position: DetailSection3 is index 2 and
    ''' DetailSection1 is index 3.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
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
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property ReportFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

End Class
