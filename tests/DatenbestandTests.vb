' PLGe.xml ist der ganze Datenbestand: ein Test1DataSet, mit WriteXml geschrieben und mit ReadXml gelesen.
Public Class DatenbestandTests

    <Fact>
    Public Sub PersonalstammMitLohnkontoUeberstehtWriteXmlUndReadXml()
        Dim ds As New Test1DataSet()
        Dim pers = ds.Personalstamm.NewPersonalstammRow()
        pers.Vorname = "Anna"
        pers.Nachname = "Becker"
        pers.Gehalt = 3000
        Leerwerte(pers)
        ds.Personalstamm.Rows.Add(pers)
        Dim lk = ds.Lohnkonto.NewLohnkontoRow()
        ' Setting PersonalstammRow links the account through the typed relation instead of
        ' assigning Persnr by hand, so the key comes from the parent row.
        lk.PersonalstammRow = pers
        lk.Jahr = 2026
        lk.Monat = "Dezember"
        lk.Gesamtbrutto = 3000
        Leerwerte(lk)
        ds.Lohnkonto.Rows.Add(lk)

        ' A GUID in the temp-file name keeps parallel or repeated runs from sharing a file.
        Dim datei = Path.Combine(Path.GetTempPath(), "PLGe-" & Guid.NewGuid().ToString() & ".xml")
        Try
            ds.WriteXml(datei)
            Dim gelesen As New Test1DataSet()
            gelesen.ReadXml(datei)
            ' The key is read back from the original row, since the test never sets PersNummer
            ' itself.
            Dim p = gelesen.Personalstamm.FindByPersNummer(pers.PersNummer)
            Assert.Equal("Becker", p.Nachname)
            Assert.Equal(3000.0, p.Gehalt)
            ' GetChildRows by relation name proves the relation between the two tables is rebuilt
            ' by ReadXml, not just the two tables.
            Dim konten = p.GetChildRows("FK_Personalstamm_Lohnkonto")
            Assert.Single(konten)
            Dim konto = CType(konten(0), Test1DataSet.LohnkontoRow)
            Assert.Equal(2026, konto.Jahr)
            Assert.Equal("Dezember", konto.Monat)
            Assert.Same(p, konto.PersonalstammRow)
        Finally
            ' Finally removes the temp file even when an assert fails.
            File.Delete(datei)
        End Try
    End Sub

End Class
