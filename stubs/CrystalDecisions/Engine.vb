' Stands in for the Crystal Reports runtime's report engine: a report reads its embedded layout, a plain
' text file that lists its section names one a line in stored order. Nothing is rendered or exported.
Imports System.ComponentModel
Imports System.IO

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private _reportDefinition As ReportDefinition

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        ''' <summary>
        ''' The layout, read on first use from the manifest resource named FullResourceName in the
        ''' assembly of the report's own type.
        ''' </summary>
        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                If _reportDefinition Is Nothing Then
                    Using stream As Stream = Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
                        If stream Is Nothing Then
                            Throw New FileNotFoundException("Report layout not found: " & FullResourceName, FullResourceName)
                        End If
                        Using reader As New StreamReader(stream)
                            _reportDefinition = New ReportDefinition(reader.ReadToEnd())
                        End Using
                    End Using
                End If
                Return _reportDefinition
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As Sections

        Friend Sub New(layout As String)
            Dim names = layout.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries Or StringSplitOptions.TrimEntries)
            Sections = New Sections(names.Select(Function(name) New Section(name)).ToList())
        End Sub
    End Class

    Public Class Sections
        Private ReadOnly _sections As IList(Of Section)

        Friend Sub New(sections As IList(Of Section))
            _sections = sections
        End Sub

        ''' <summary>The section at a position, from 0; a position past the end throws.</summary>
        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                Return _sections(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _sections.Count
            End Get
        End Property
    End Class

    Public Class Section
        Public ReadOnly Property Name As String

        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

End Namespace
