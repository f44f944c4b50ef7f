''' <summary>
''' Names the embedded layout of one report through three overrides that return fixed values and
''' ignore assignments; the inherited ReportDefinition loads the layout from this type's assembly by
''' FullResourceName.
''' </summary>
Public Class P014_Pauta_Avaliacao_Periodica_Averb
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "P014_Pauta_Avaliacao_Periodica_Averb.rpt"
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
            ' This must equal the manifest resource name exactly, or the first read of
            ' ReportDefinition throws FileNotFoundException.
            Return "EnsinoBasico.P014_Pauta_Avaliacao_Periodica_Averb.rpt"
        End Get
        Set
            ' Do nothing
        End Set
    End Property
End Class
