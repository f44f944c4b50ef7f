Option Strict Off
Option Explicit On

Public Class CEF003_Certificado_2022_Parcial
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CEF003_Certificado_2022_Parcial.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set
            'Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "EnsinoBasico.CEF003_Certificado_2022_Parcial.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
End Class
