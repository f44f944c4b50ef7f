' Does a report server's part: for each report name on the command line, asks its Cached companion for
' the report, prints the sections that the report's properties reach, then disposes it as its owner.
Module Program

    Sub Main(args As String())
        Dim library = GetType(SEC003_PautaFrequencia_A4).Assembly
        For Each name In args
            Dim companionType = library.GetType("EnsinoBasico.Cached" & name)
            Dim reportType = library.GetType("EnsinoBasico." & name)
            Dim report As ReportClass
            If companionType IsNot Nothing Then
                report = CType(CType(Activator.CreateInstance(companionType), ICachedReport).CreateReport(), ReportClass)
            ElseIf reportType IsNot Nothing AndAlso GetType(ReportClass).IsAssignableFrom(reportType) Then
                ' P020_Certidão_Matricula and SEC016_Termos_A4 have no companion: the server makes them itself.
                report = CType(Activator.CreateInstance(reportType), ReportClass)
            Else
                Console.WriteLine($"{name}: no such report")
                Continue For
            End If

            Console.WriteLine(report.FullResourceName)
            For Each sectionProperty In report.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(Section))
                Console.WriteLine($"  {sectionProperty.Name} -> {CType(sectionProperty.GetValue(report), Section).Name}")
            Next
            report.Dispose()
        Next
    End Sub

End Module
