' Fehlzeitenkalender der Seite Fehlzeiten: ButtonKalenderladen, ComboBox2 und die Tagesköpfe des
' Rasters FehlzeitenDataGridView, durch das laufende Programm (Standardinstanz Form1 auf einer PLGe.xml).
<Collection("Form1")>
Public Class KalenderTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each Fact, so this runs after every test and ends the
    ''' running program before the next test starts it again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Programm.Beenden()
    End Sub

    ' Firma 1, Krankenkasse 1 und eine Mitarbeiterin mit Gehalt und Urlaubsanspruch.
    Private Shared Function Datenbestand() As Test1DataSet
        Dim ds As New Test1DataSet()
        Dim fa = ds.Firmenstamm.NewFirmenstammRow()
        fa.Firmennummer = 1
        fa.Firmenname = "Muster GmbH"
        fa.LstAnmeldung = "monatlich"
        Leerwerte(fa)
        ds.Firmenstamm.Rows.Add(fa)
        Dim kk = ds.KKstamm.NewKKstammRow()
        kk.KKnummer = 1
        kk.KKname = "Musterkasse"
        Leerwerte(kk)
        ds.KKstamm.Rows.Add(kk)
        Dim pers = ds.Personalstamm.NewPersonalstammRow()
        pers.Vorname = "Anna"
        pers.Nachname = "Becker"
        pers.Firmennummer = 1
        pers.KKnummer = 1
        pers.Gehalt = 3000
        pers.Steuerklasse = 1
        pers.Geburtsdatum = New Date(1980, 5, 5)
        pers.Eintritt = New Date(2020, 1, 1)
        pers.Austritt = ""
        pers.UrlAnspruch = 30
        ' The leave test starts from this balance: 20 days minus 3.5 days entered in April leaves
        ' the expected 16.5.
        pers.Resturlaub = 20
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
        pers.Geschlecht = "weiblich"
        pers.Staat = "000"
        pers.Iban = "DE"
        Leerwerte(pers)
        ds.Personalstamm.Rows.Add(pers)
        Return ds
    End Function

    ' Zeigt die Seite des Knopfs, wie ein Benutzer sie anwählt, und klickt ihn.
    Private Shared Sub Klicken(knopf As Button)
        ' WinForms PerformClick only raises Click on a button that can be selected, so its tab
        ' page must be visible first.
        Zeigen(knopf)
        knopf.PerformClick()
        ' Processes queued window messages so that work the click handler leaves for later is done
        ' before the caller asserts.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The billing date and the month are set separately. Index 3 is April and index 10 is
    ''' November, as the tests use them.
    ''' </summary>
    Private Shared Function Starten(abrechnung As Date, monatsindex As Integer) As Form1
        Dim f = Programm.Starten(Datenbestand())
        Programm.Antworten()
        f.AbrechnungDateTimePicker.Value = abrechnung
        f.ComboBox2.SelectedIndex = monatsindex
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Tageslabel(f As Form1, tag As Integer) As DataGridViewColumnHeaderCell
        ' "6 " cannot match "16 …" because the day number comes first. Single throws if no header
        ' or several headers match, so the lookup also checks that day numbers are unique.
        Return f.FehlzeitenDataGridView.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText.StartsWith(tag.ToString & " ")).HeaderCell
    End Function

    Private Shared Function Fehlzeilen(f As Form1, jahr As Integer, monat As String) As List(Of DataRow)
        ' Jahr and Monat are compared as text, so the column types do not matter. Monat holds the
        ' month name.
        Return f.Test1DataSet.Fehlzeiten.Rows.Cast(Of DataRow)().Where(Function(r) r("Jahr").ToString = jahr.ToString AndAlso r("Monat").ToString = monat).ToList()
    End Function

    <Fact>
    Public Sub KalenderladenLegtEineZeileJeMonatAn()
        ' The billing date is in March but the combo selects April, so the April row must come
        ' from the combo.
        Dim f = Starten(New Date(2026, 3, 15), 3)

        Klicken(f.ButtonKalenderladen)
        Dim zeilen = Fehlzeilen(f, 2026, "April")
        Assert.Single(zeilen)
        Assert.Equal(f.Test1DataSet.Personalstamm(0).PersNummer, CInt(zeilen(0)("Persnr")))
        Assert.Equal(1, f.FehlzeitenBindingSource.Count)
        Assert.Same(zeilen(0), CType(f.FehlzeitenBindingSource.Current, DataRowView).Row)

        ' A second load for the same month must not add another row.
        Klicken(f.ButtonKalenderladen)
        Assert.Single(Fehlzeilen(f, 2026, "April"))
        Assert.Equal(1, f.Test1DataSet.Fehlzeiten.Count)
        Assert.Empty(Programm.Meldungen)
    End Sub

    <Fact>
    Public Sub TageslabelsMarkierenWochenendeOstermontagUndBusstag()
        ' 2026: Ostersonntag 5. April, Buß- und Bettag Mittwoch 18. November
        Dim f = Starten(New Date(2026, 4, 15), 3)
        ' In April 2026, the 3rd is Good Friday, the 4th a Saturday, the 6th Easter Monday and the
        ' 7th an ordinary Tuesday.
        Klicken(f.ButtonKalenderladen)
        Dim werktag = Tageslabel(f, 7).Style.BackColor
        Assert.Contains(WeekdayName(1, True, FirstDayOfWeek.Monday), Tageslabel(f, 6).Value.ToString)
        Assert.NotEqual(werktag, Tageslabel(f, 6).Style.BackColor)
        Assert.Equal(Tageslabel(f, 6).Style.BackColor, Tageslabel(f, 3).Style.BackColor)
        ' The weekend colour must differ from both the workday colour and the holiday colour.
        Assert.NotEqual(werktag, Tageslabel(f, 4).Style.BackColor)
        Assert.NotEqual(Tageslabel(f, 6).Style.BackColor, Tageslabel(f, 4).Style.BackColor)
        Dim feiertag = Tageslabel(f, 6).Style.BackColor

        ' Switching to November relabels the same columns. The 18th is a Wednesday holiday, the
        ' 6th a Friday workday, and the 1st a Sunday.
        f.ComboBox2.SelectedIndex = 10
        Application.DoEvents()
        Assert.Contains(WeekdayName(3, True, FirstDayOfWeek.Monday), Tageslabel(f, 18).Value.ToString)
        Assert.Equal(feiertag, Tageslabel(f, 18).Style.BackColor)
        Assert.Equal(werktag, Tageslabel(f, 17).Style.BackColor)
        Assert.Equal(werktag, Tageslabel(f, 6).Style.BackColor)
        Assert.NotEqual(werktag, Tageslabel(f, 1).Style.BackColor)

        ' Die Zeile des Aprils im Raster zeigt wieder den April.
        f.FehlzeitenDataGridView.CurrentCell = f.FehlzeitenDataGridView.Rows(0).Cells(f.FehlzeitenDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        f.FehlzeitenDataGridView.ClearSelection()
        f.FehlzeitenDataGridView.Rows(0).Selected = True
        Application.DoEvents()
        Assert.Equal(feiertag, Tageslabel(f, 6).Style.BackColor)
        Assert.Equal(3, f.ComboBox2.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ImRasterEingetragenerUrlaubWirdVonDerEchtabrechnungAbgezogen()
        ' April 2023: Montag 3. bis Mittwoch 5. Urlaub, Donnerstag 6. halber Tag
        Dim f = Starten(New Date(2023, 4, 28), 3)
        Klicken(f.ButtonKalenderladen)
        Dim raster = f.FehlzeitenDataGridView
        For Each tag In {"Drei", "Vier", "Fuenf", "Sechs"}
            ' Day columns are found by their bound property names, spelled out as words.
            Dim spalte = raster.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.DataPropertyName = tag)
            raster.CurrentCell = raster.Rows(0).Cells(spalte.Index)
            raster.CurrentCell.Value = If(tag = "Sechs", "UH", "U")
        Next

        ' Set before the click because the run shows a prompt beginning "Vor einer
        ' Echtabrechnung", which is checked below.
        Programm.Antworten(DialogResult.Yes)
        Klicken(f.ButtonEchtabrechnung)

        Assert.Contains(Programm.Meldungen, Function(m) m.StartsWith("Vor einer Echtabrechnung"))
        Dim pers = f.Test1DataSet.Personalstamm(0)
        Assert.Equal(16.5, pers.Resturlaub)
        ' Single also proves the run wrote exactly one payroll account row.
        Dim konto = f.Test1DataSet.Lohnkonto.Single()
        Assert.Equal("April", konto.Monat)
        Assert.Equal(16.5, konto.Resturlaub)
    End Sub

End Class
