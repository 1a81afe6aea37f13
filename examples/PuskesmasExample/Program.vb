' Example: does a caller's part for every job of the PUSKESMAS library, and prints what comes back.
' Start the SQL Server stand-in (stubs/SqlServer) first; see the README.
Module Program

    ''' <summary>
    ''' The caller's own data class: it inherits connnection, as the program's data classes do.
    ''' </summary>
    Private Class Data
        Inherits connnection
    End Class

    Sub Main()
        Dim data As New Data()
        Console.WriteLine("CREATE TABLE poli: " & data.nonQuery("CREATE TABLE poli (kd_poli VARCHAR(10) PRIMARY KEY, nm_poli VARCHAR(50))"))
        Console.WriteLine("INSERT P01: " & data.nonQuery("INSERT INTO poli VALUES ('P01', 'Umum')"))
        Console.WriteLine("INSERT P02: " & data.nonQuery("INSERT INTO poli VALUES ('P02', 'Gigi')"))
        Console.WriteLine("INSERT into a missing table: " & data.nonQuery("INSERT INTO tidak_ada VALUES (1)"))

        Dim ds As New puskesmasDataSet()
        ds.Pendapatan.AddPendapatanRow(New Date(2026, 12, 14), 150000, 50000, 200000)
        ds.Pendapatan.AddPendapatanRow(New Date(2026, 12, 15), 175000, 25000, 200000)
        Dim xml As New IO.StringWriter()
        ds.WriteXml(xml)
        Dim back As New puskesmasDataSet()
        back.ReadXml(New IO.StringReader(xml.ToString()))
        For Each row As puskesmasDataSet.PendapatanRow In back.Pendapatan
            Console.WriteLine("Pendapatan " & row.tgl_kw.ToString("yyyy-MM-dd") & ": umum " & row.umum & ", gratis " & row.gratis & ", total " & row.total)
        Next

        Dim sources() As CrystalDecisions.ReportSource.ICachedReport = {New CachedRptPendapatan(), New CachedRptPasienBaru(), New CachedRptObatHampirAbis(), New CachedRptObatExpired()}
        Dim reports As New List(Of CrystalDecisions.CrystalReports.Engine.ReportClass)
        For Each source In sources
            reports.Add(source.CreateReport())
        Next
        reports.Add(New RptRegistrasi())
        For Each report In reports
            Console.WriteLine(report.GetType().Name & " (" & report.FullResourceName & "): sections " &
                              String.Join(", ", report.ReportDefinition.Sections.Select(Function(s) s.Name)) & "; parameters " &
                              String.Join(", ", report.DataDefinition.ParameterFields.Select(Function(p) p.Name)))
        Next
    End Sub

End Module
