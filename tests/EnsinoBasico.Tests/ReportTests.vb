''' <summary>
''' Runs xUnit theories over the report library found by reflection, checking each ReportClass type
''' against its embedded layout and each ICachedReport type against the reports it creates.
''' </summary>
Public Class ReportTests

    Private Shared ReadOnly Library As Reflection.Assembly = GetType(SEC003_PautaFrequencia_A4).Assembly

    Public Shared Function Reports() As IEnumerable(Of Object())
        Return Library.GetTypes().Where(Function(type) GetType(ReportClass).IsAssignableFrom(type)).Select(Function(type) New Object() {type.Name})
    End Function

    Public Shared Function Companions() As IEnumerable(Of Object())
        Return Library.GetTypes().Where(Function(type) GetType(ICachedReport).IsAssignableFrom(type)).Select(Function(type) New Object() {type.Name})
    End Function

    Private Shared Function Find(name As String) As Type
        ' With throwOnError set, an unknown name raises an exception that fails the test, rather
        ' than giving Nothing.
        Return Library.GetType("EnsinoBasico." & name, throwOnError:=True)
    End Function

    <Theory, MemberData(NameOf(Reports))>
    Public Sub EachSectionPropertyReachesTheSectionOfItsName(name As String)
        Dim report = CType(Activator.CreateInstance(Find(name)), ReportClass)

        Assert.True(report.ReportDefinition.Sections.Count > 0)
        ' Only properties typed exactly Section are checked, and each must return the section
        ' whose Name equals the property's own name.
        For Each sectionProperty In report.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(Section))
            Assert.Equal(sectionProperty.Name, CType(sectionProperty.GetValue(report), Section).Name)
        Next
    End Sub

    <Theory, MemberData(NameOf(Companions))>
    Public Sub CompanionHandsOutANewSitedReportPerRequest(name As String)
        Using container As New ComponentModel.Container()
            Dim companion = CType(Activator.CreateInstance(Find(name)), ICachedReport)
            ' Adding the companion to the container gives it a Site, and each report it creates
            ' must share that Site.
            container.Add(CType(companion, ComponentModel.IComponent))

            Dim first = companion.CreateReport()
            Dim second = companion.CreateReport()

            Assert.NotSame(first, second)
            For Each report In {first, second}
                ' A companion named CachedX must create a report whose type is X.
                Assert.Equal(name.Substring("Cached".Length), report.GetType().Name)
                Assert.Same(CType(companion, ComponentModel.IComponent).Site, report.Site)
                Assert.NotNull(report.Site)
            Next
        End Using
    End Sub

End Class
