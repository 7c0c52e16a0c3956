' Monats-, Jahres- und DLS-Berichte (ReportViewer2 bis 4) durch das laufende Programm: die Zeilen
' von Bnachweis, LstBesch und Lohnkonto stehen in der PLGe.xml, die der Test schreibt; Form1 füllt
' daraus ReportSV, ReportLstBesch und ReportDLS, die Knöpfe zeigen den gewählten Monat bzw. das Jahr.
<Collection("Form1")>
Public Class BerichteTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class instance after each test, so every test ends the running program
    ''' and the next one starts a fresh Form1. The shared Collection "Form1" keeps these classes
    ''' from running at the same time.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Programm.Beenden()
    End Sub

    ' Firma 1; Anna (Persnr 1) bei der AOK (Kasse 1), Bernd (Persnr 2) bei der TK (Kasse 2).
    ' Lohnkonten: Anna November und Dezember 2025 und Dezember 2026, Bernd Dezember 2026.
    ' Beitragsnachweise: beide im Dezember 2026, Anna auch im November 2026.
    ' Lohnsteuerbescheinigungen: Anna 2025 und 2026, Bernd 2026.
    Private Shared Function Datenbestand() As Test1DataSet
        Dim ds As New Test1DataSet()
        Dim fa = ds.Firmenstamm.NewFirmenstammRow()
        fa.Firmennummer = 1
        fa.Firmenname = "Muster GmbH"
        fa.Betriebsnummer = 12345678
        fa.Finanzamt = "München"
        fa.LstAnmeldung = "monatlich"
        Leerwerte(fa)
        ds.Firmenstamm.Rows.Add(fa)
        ' Both health insurers are created before any Lohnkonto or Beitragsnachweis row. Those
        ' helpers read the insurer name through FindByKKnummer, and a missing number would return
        ' Nothing and throw there.
        For Each kasse In {New With {.Nr = 1, .Name = "AOK"}, New With {.Nr = 2, .Name = "TK"}}
            Dim kk = ds.KKstamm.NewKKstammRow()
            kk.KKnummer = kasse.Nr
            kk.KKname = kasse.Name
            Leerwerte(kk)
            ds.KKstamm.Rows.Add(kk)
        Next
        ' The employees must exist before the Lohnkonto calls, because Lohnkonto copies first and
        ' last name from the row that FindByPersNummer returns.
        Person(ds, 1, "Anna", "Becker", 1)
        Person(ds, 2, "Bernd", "Schulz", 2)

        ' For 2025, only employee 1 has rows: November 2000 / 210 and December 3000 / 350. The
        ' yearly journal therefore sums Steuerbrutto to 2000 + 3000 = 5000, and the DLS parts find
        ' Gehalt 3000 and Lohnsteuer 350 in the December row.
        Lohnkonto(ds, 1, 2025, "November", 1, 2000, 210)
        Lohnkonto(ds, 1, 2025, "Dezember", 1, 3000, 350)
        Lohnkonto(ds, 1, 2026, "Dezember", 1, 4000, 520)
        Lohnkonto(ds, 2, 2026, "Dezember", 2, 2500, 240)

        Beitragsnachweis(ds, 1, 1, 2026, "Dezember", 372, 49.5, 438)
        Beitragsnachweis(ds, 2, 2, 2026, "Dezember", 232.5, 31.25, 365)
        ' This November row with 999 values belongs to kasse 1 and lies outside the December month
        ' chosen in the Beitragsnachweis test. If any of its numbers showed up, that test's
        ' exact-value asserts would fail.
        Beitragsnachweis(ds, 1, 1, 2026, "November", 999, 99, 999)

        ' Employee 1's 2025 certificate is the only one for 2025, so the certificate report for
        ' 2025 must show exactly one row, with Stkl1 = 3.
        Lohnsteuerbescheinigung(ds, 1, 2025, 3)
        Lohnsteuerbescheinigung(ds, 1, 2026, 1)
        Lohnsteuerbescheinigung(ds, 2, 2026, 4)
        Return ds
    End Function

    Private Shared Sub Person(ds As Test1DataSet, persnr As Integer, vorname As String, nachname As String, kasse As Integer)
        Dim pers = ds.Personalstamm.NewPersonalstammRow()
        pers.PersNummer = persnr
        pers.Vorname = vorname
        pers.Nachname = nachname
        pers.Firmennummer = 1
        pers.KKnummer = kasse
        pers.Steuerklasse = 1
        pers.Geburtsdatum = New Date(1980, 5, 5)
        pers.Eintritt = New Date(2020, 1, 1)
        pers.Austritt = ""
        pers.Konfession = "--"
        pers.KonfessionEhe = "--"
        pers.Kirchensteuer = "8% Bayern"
        pers.BgruppeKV = "1 Allg. Beitrag"
        pers.BgruppeRV = "1 Voller Beitrag"
        pers.BgruppeAV = "1 Voller Beitrag"
        pers.BgruppePV = "1 Voller Beitrag"
        pers.Persgruppe = "101"
        pers.SVTage = 30
        pers.Steuertage = 30
        pers.Staat = "000"
        Leerwerte(pers)
        ds.Personalstamm.Rows.Add(pers)
    End Sub

    ''' <summary>
    ''' Puts the same brutto amount into Gehalt, Gesamtbrutto, Steuerbrutto and KVBrutto, so a
    ''' report field of any of these kinds shows one predictable number.
    ''' </summary>
    Private Shared Sub Lohnkonto(ds As Test1DataSet, persnr As Integer, jahr As Integer, monat As String, kasse As Integer, brutto As Double, lohnsteuer As Double)
        ' Returns Nothing for an unknown Persnr, and the name copies further down would then
        ' throw; Person must have been called for persnr first.
        Dim pers = ds.Personalstamm.FindByPersNummer(persnr)
        Dim lk = ds.Lohnkonto.NewLohnkontoRow()
        lk.Persnr = persnr
        lk.Jahr = jahr
        lk.Monat = monat
        lk.Firmennummer = 1
        lk.KKnummer = kasse
        lk.KKName = ds.KKstamm.FindByKKnummer(kasse).KKname
        lk.Firmenname = "Muster GmbH"
        lk.Vorname = pers.Vorname
        lk.Nachname = pers.Nachname
        lk.Gehalt = brutto
        lk.Gesamtbrutto = brutto
        lk.Steuerbrutto = brutto
        lk.Lohnsteuer = lohnsteuer
        lk.KVBrutto = brutto
        lk.Betriebsnummer = 12345678
        Leerwerte(lk)
        ds.Lohnkonto.Rows.Add(lk)
    End Sub

    Private Shared Sub Beitragsnachweis(ds As Test1DataSet, persnr As Integer, kasse As Integer, jahr As Integer, monat As String, rvvoll As Double, kvzusatz As Double, kvallg As Double)
        Dim bn = ds.Bnachweis.NewBnachweisRow()
        bn.Persnr = persnr
        bn.Firmennummer = 1
        bn.KKnummer = kasse
        bn.Jahr = jahr
        bn.Monat = monat
        bn.RVvoll = rvvoll
        bn.KVZusatz = kvzusatz
        bn.KVallg = kvallg
        bn.Firmenname = "Muster GmbH"
        ' The insurer name is denormalised into the row because the Beitragsnachweis test reads
        ' KKname from the report rows, not from KKstamm.
        bn.KKName = ds.KKstamm.FindByKKnummer(kasse).KKname
        Leerwerte(bn)
        ds.Bnachweis.Rows.Add(bn)
    End Sub

    Private Shared Sub Lohnsteuerbescheinigung(ds As Test1DataSet, persnr As Integer, jahr As Integer, steuerklasse As Integer)
        Dim lst = ds.LstBesch.NewLstBeschRow()
        lst.Persnr = persnr
        lst.Jahr = jahr
        lst.Stkl1 = steuerklasse
        ' The certificate is valid for the whole year, 1 January to 31 December of jahr.
        lst.Giltvon = New Date(jahr, 1, 1)
        lst.Giltbis = New Date(jahr, 12, 31)
        Leerwerte(lst)
        ds.LstBesch.Rows.Add(lst)
    End Sub

    Private Shared Function Starten() As Form1
        Dim f = Programm.Starten(Datenbestand())
        ' Application.DoEvents runs pending window messages, so the form's loading and grid
        ' filling are done before the test reads any control.
        Programm.Antworten()
        Application.DoEvents()
        Return f
    End Function

    ' Wählt in der Auswahltabelle die Zeile, deren erste Zellen die Werte haben.
    Private Shared Sub Waehlen(grid As DataGridView, ParamArray werte() As String)
        ' Cell i of a row is compared with werte(i), so the values must be given in column order.
        ' First throws when no row matches, and ToString throws on an empty cell, either of which
        ' fails the test.
        Zeigen(grid)
        Dim zeile = grid.Rows.Cast(Of DataGridViewRow)().First(
            Function(r) werte.Select(Function(w, i) r.Cells(i).Value.ToString = w).All(Function(x) x))
        ' Setting CurrentCell changes the grid's selection as a user click would, and the DoEvents
        ' that follows lets the selection handlers fill the labels and report parameters.
        grid.CurrentCell = zeile.Cells(0)
        Application.DoEvents()
    End Sub

    Private Shared Function Klicken(knopf As Button, viewer As Microsoft.Reporting.WinForms.ReportViewer) As DataTable
        Zeigen(knopf)
        ' Counting the messages before and after the click proves that the report button raised no
        ' message box. Comparing counts is needed because earlier steps may already have recorded
        ' messages.
        Dim vorher = Programm.Meldungen.Count
        knopf.PerformClick()
        Application.DoEvents()
        Assert.Equal(vorher, Programm.Meldungen.Count)
        ' ShownRows must be set, meaning the viewer was actually given a data table; the rows are
        ' returned for the caller's checks.
        Assert.NotNull(viewer.ShownRows)
        Return viewer.ShownRows
    End Function

    <Fact>
    Public Sub BeitragsnachweisZeigtJedeKasseDesGewaehltenMonats()
        Dim f = Starten()
        Waehlen(f.MonatJahrDataGridView, "2026", "Dezember")
        Assert.Equal("Dezember", f.LabelMonat.Text)

        ' Sorting by insurer name gives a fixed order: kasse 1's name sorts first, so zeilen(0)
        ' holds kasse 1's values and zeilen(1) holds kasse 2's.
        Dim zeilen = Klicken(f.Button14, f.ReportViewer2).Rows.Cast(Of DataRow)().OrderBy(Function(r) r("KKname").ToString).ToList()

        ' Exactly the two December 2026 rows are expected. The November row of kasse 1 with 999
        ' values must be filtered out by the chosen month.
        Assert.Equal({"AOK", "TK"}, zeilen.Select(Function(r) r("KKname").ToString).ToArray())
        Assert.All(zeilen, Sub(r) Assert.Equal("Dezember", r("Monat").ToString))
        Assert.Equal(372.0, CDbl(zeilen(0)("RVvoll")))
        Assert.Equal(49.5, CDbl(zeilen(0)("KVZusatz")))
        Assert.Equal(438.0, CDbl(zeilen(0)("KVallg")))
        Assert.Equal(232.5, CDbl(zeilen(1)("RVvoll")))
        Assert.Equal(31.25, CDbl(zeilen(1)("KVZusatz")))
        Assert.Equal(365.0, CDbl(zeilen(1)("KVallg")))
        Assert.Equal("Muster GmbH", zeilen(0)("Firmenname").ToString)
    End Sub

    ' Lohnsteuerbescheinigungen (Button16) mit den Merkmalen aus LstBesch, Jahreslohnjournal (Button17)
    ' mit den Jahressummen der Lohnkonten.
    <Theory>
    <InlineData("Button16", "Stkl1", "3")>
    <InlineData("Button17", "Steuerbrutto", "5000")>
    Public Sub JahresberichtZeigtNurDasGewaehlteJahr(knopf As String, feld As String, wert As String)
        Dim f = Starten()
        Waehlen(f.JahrDataGridView, "2025")
        Assert.Equal("2025", f.LabelJahr4.Text)

        ' The button comes from InlineData and is found by name anywhere in the form's control
        ' tree; Single fails if no control or several have that name.
        Dim zeilen = Klicken(CType(f.Controls.Find(knopf, True).Single(), Button), f.ReportViewer3)

        ' Assert.Single holds because only employee 1 has 2025 data. For Button17, Steuerbrutto is
        ' the yearly sum 5000 from November 2000 and December 3000.
        Dim zeile = Assert.Single(zeilen.Rows.Cast(Of DataRow)())
        Assert.Equal("2025", zeile("Jahr").ToString)
        Assert.Equal("Becker", zeile("Nachname").ToString)
        Assert.Equal(wert, zeile(feld).ToString)
    End Sub

    ' Jeder DLS-Teil zeigt die Lohnkonto-Zeilen des gewählten Jahres mit einem Feld seines Teils.
    <Theory>
    <InlineData("ButtonDLSAGStamm", "Betriebsnummer", "12345678")>
    <InlineData("ButtonDLSANStamm", "Nachname", "Becker")>
    <InlineData("ButtonDLSLohnarten", "Gehalt", "3000")>
    <InlineData("ButtonDLSLohnkonten", "Lohnsteuer", "350")>
    <InlineData("ButtonDLSSozial", "KKname", "AOK")>
    Public Sub DLSTeilZeigtDieZeilenDesGewaehltenJahres(knopf As String, feld As String, wert As String)
        Dim f = Starten()
        Waehlen(f.DLSDataGridView, "2025")
        Assert.Equal("2025", f.LabelJahrDLS.Text)

        Dim zeilen = Klicken(CType(f.Controls.Find(knopf, True).Single(), Button), f.ReportViewer4).Rows.Cast(Of DataRow)().ToList()

        ' Two rows means both 2025 months of employee 1 (November and December), while the 2026
        ' rows of both employees stay out.
        Assert.Equal(2, zeilen.Count)
        Assert.All(zeilen, Sub(r) Assert.Equal("2025", r("Jahr").ToString))
        ' The months are sorted as strings, so "Dezember" comes before "November" whatever order
        ' the report uses.
        Assert.Equal({"Dezember", "November"}, zeilen.Select(Function(r) r("Monat").ToString).OrderBy(Function(m) m).ToArray())
        ' Contains rather than All, because only one of the two rows carries the value. For
        ' example, Gehalt 3000 and Lohnsteuer 350 come from December, while November has 2000 and
        ' 210.
        Assert.Contains(wert, zeilen.Select(Function(r) r(feld).ToString))
    End Sub

End Class
