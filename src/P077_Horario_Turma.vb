''' <summary>
''' Names the embedded layout of one report through three fixed, assignment-ignoring overrides; the
''' inherited ReportDefinition reads the layout from this type's assembly by FullResourceName.
''' </summary>
Public Class P077_Horario_Turma
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "P077_Horario_Turma.rpt"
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
            ' This must match the embedded resource name exactly, or ReportDefinition throws
            ' FileNotFoundException when first read.
            Return "EnsinoBasico.P077_Horario_Turma.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
End Class
