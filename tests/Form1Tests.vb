Imports System.Reflection

' Das Hauptfenster durch den Start des Programms (Standardinstanz Form1 auf einer PLGe.xml, die der
' Test schreibt): gebundene Felder, Laden, Vorschau, Echtabrechnung, Speichern und Reload, die
' Stammdaten-Dialoge, die gesetzlichen Werte, die Berichte von Form1.AnsichtenUndBerichte.vb, die
' Abfrage, Anlegen, Verwerfen und Löschen von Mitarbeitern und die Plausiprüfungen von
' Form1.Plausipruefungen.vb.
<Collection("Form1")>
Public Class Form1Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open dialogs first, since disposing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each dlg In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is Firmenstamm OrElse TypeOf x Is KKstamm OrElse TypeOf x Is Dialog1).ToList()
            dlg.Dispose()
        Next
        Programm.Beenden()
    End Sub

    ' Firma 1 und 2, Kassen 1 und 2; Anna (Persnr 1, Firma 1, Kasse 1) und Bernd (Persnr 2, Firma 2,
    ' Kasse 2) mit Monatsgehalt; Lohnkonten nur, wenn mitLohnkonten (Januar und Februar 2023 für beide).
    Private Shared Function Datenbestand(Optional mitLohnkonten As Boolean = False) As Test1DataSet
        ' Person sets Firmennummer and KKnummer to persnr, so employee 1 belongs to firm 1 and
        ' kasse 1, and employee 2 to firm 2 and kasse 2. Deleting either firm or kasse is
        ' therefore refused.
        Dim ds As New Test1DataSet()
        For Each firma In {New With {.Nr = 1, .Name = "Muster GmbH"}, New With {.Nr = 2, .Name = "Zweite KG"}}
            Dim fa = ds.Firmenstamm.NewFirmenstammRow()
            fa.Firmennummer = firma.Nr
            fa.Firmenname = firma.Name
            fa.Stnummer = "143/123/45678"
            fa.Finanzamt = "München"
            fa.FiamtNr = 9143
            fa.KistVV = "7% Bayern"
            fa.LstAnmeldung = "monatlich"
            Leerwerte(fa)
            ds.Firmenstamm.Rows.Add(fa)
        Next
        For Each kasse In {New With {.Nr = 1, .Name = "AOK"}, New With {.Nr = 2, .Name = "TK"}}
            Dim kk = ds.KKstamm.NewKKstammRow()
            kk.KKnummer = kasse.Nr
            kk.KKname = kasse.Name
            kk.ProzentU1 = 1.6
            kk.ProzentU2 = 0.45
            ' Zusatzbeitrag 1.6 enters the KV preview: the employee pays half of it, 0.8 %, on top
            ' of 7.3 %.
            kk.Zusatzbeitrag = 1.6
            Leerwerte(kk)
            ds.KKstamm.Rows.Add(kk)
        Next
        Person(ds, 1, "Anna", "Becker", 3000)
        Person(ds, 2, "Bernd", "Schulz", 2500)
        ' With mitLohnkonten there are 2 employees × 2 months = 4 account rows, all in 2023, each
        ' copying firm, kasse and pay from its employee.
        If mitLohnkonten Then
            For Each persnr In {1, 2}
                For Each monat In {"Januar", "Februar"}
                    Dim pers = ds.Personalstamm.FindByPersNummer(persnr)
                    Dim lk = ds.Lohnkonto.NewLohnkontoRow()
                    lk.Persnr = persnr
                    lk.Vorname = pers.Vorname
                    lk.Nachname = pers.Nachname
                    lk.Firmennummer = pers.Firmennummer
                    lk.KKnummer = pers.KKnummer
                    lk.Jahr = 2023
                    lk.Monat = monat
                    lk.Gehalt = pers.Gehalt
                    lk.Gesamtbrutto = pers.Gehalt
                    Leerwerte(lk)
                    ds.Lohnkonto.Rows.Add(lk)
                Next
            Next
        End If
        Return ds
    End Function

    Private Shared Sub Person(ds As Test1DataSet, persnr As Integer, vorname As String, nachname As String, gehalt As Double)
        Dim pers = ds.Personalstamm.NewPersonalstammRow()
        pers.PersNummer = persnr
        pers.Vorname = vorname
        pers.Nachname = nachname
        pers.Firmennummer = persnr
        pers.KKnummer = persnr
        pers.Gehalt = gehalt
        pers.Steuerklasse = 1
        pers.Kinderfreibetrag = 0.5
        pers.MFreibetrag = 100
        pers.JFreibetrag = 1200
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
        pers.Erstbezugsjahr = 2020
        pers.Geschlecht = "weiblich"
        pers.Staat = "000"
        pers.Iban = "DE12500105170648489890"
        pers.Strasse = "Hauptstraße 1"
        pers.Ort = "München"
        pers.UrlAnspruch = 30
        pers.Resturlaub = 12
        Leerwerte(pers)
        ds.Personalstamm.Rows.Add(pers)
    End Sub

    Private Shared Function Starten(Optional mitLohnkonten As Boolean = False) As Form1
        ' Antworten is called before starting, so answers from a previous test do not carry over
        ' into loading.
        Programm.Antworten()
        Dim f = Programm.Starten(Datenbestand(mitLohnkonten))
        Application.DoEvents()
        Return f
    End Function

    ' Verlässt das Feld zu einem Nachbarfeld derselben Gruppe.
    Private Shared Sub Verlassen(c As Control)
        ' Picks the first enabled, visible TextBox other than c in the same parent. First throws
        ' if there is none, so ComboBox and CheckBox callers also need a TextBox sibling.
        Dim nachbar = c.Parent.Controls.OfType(Of TextBox)().First(Function(x) x IsNot c AndAlso x.Enabled AndAlso x.Visible)
        nachbar.Select()
        Application.DoEvents()
    End Sub

    Private Shared Function Steuerelement(f As Form, name As String) As Control
        ' Searches all nested controls. Single fails when the name is missing or used more than
        ' once.
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Function AktuelleZeile(f As Form1) As Test1DataSet.PersonalstammRow
        ' Casts the binding source's current item down to the typed row, so a test can change it
        ' directly.
        Return CType(CType(f.PersonalstammBindingSource.Current, DataRowView).Row, Test1DataSet.PersonalstammRow)
    End Function

    ' Werte einer Spalte eines Rasters, die Spalte nach ihrem Datenfeld gesucht.
    Private Shared Function Spaltenwerte(grid As DataGridView, feld As String) As List(Of String)
        ' The column is matched by DataPropertyName or by Name, and the grid's empty new-row
        ' placeholder is skipped.
        Dim spalte = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = feld OrElse c.Name = feld)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(spalte.Index).Value)).ToList()
    End Function

    Private Shared Function Vorschauzeile(f As Form1, beschreibung As String) As DataGridViewRow
        ' Finds the preview line by the text in its first cell. The asserts then read cell 2 or
        ' cell 3 of that line.
        Return f.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) Convert.ToString(r.Cells(0).Value) = beschreibung)
    End Function

    Private Shared Function Rechnung(f As Form1) As Berechnung
        ' The private field "rechne" is read by reflection to reach the Berechnung object the
        ' preview last used.
        Return CType(GetType(Form1).GetField("rechne", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Berechnung)
    End Function

    ' Stellt den Abrechnungsmonat ein und führt die Echtabrechnung aus, die Rückfrage mit Ja.
    Private Shared Sub Echtabrechnen(f As Form1, datum As Date)
        f.AbrechnungDateTimePicker.Value = datum
        ' DoEvents lets the date change rebuild the preview and enable or disable the button
        ' before the click.
        Application.DoEvents()
        Zeigen(f.ButtonEchtabrechnung)
        Programm.Antworten(DialogResult.Yes)
        f.ButtonEchtabrechnung.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function Gelesen() As Test1DataSet
        Dim ds As New Test1DataSet()
        ' Reads PLGe.xml from the working directory, the same relative path the program saves to.
        ds.ReadXml("PLGe.xml")
        Return ds
    End Function

    ' Jedes an PersonalstammBindingSource gebundene Feld zeigt den Wert der aktuellen Zeile.
    <Fact>
    Public Sub JedesGebundeneFeldZeigtDenWertDesAktuellenMitarbeiters()
        Dim f = Starten()
        Dim zeile As DataRow = AktuelleZeile(f)
        Dim abweichungen As New List(Of String)
        Dim anzahl = 0
        ' A stack visits every control at any depth, because bound fields sit inside panels, tabs
        ' and group boxes.
        Dim stapel As New Stack(Of Control)({f})
        While stapel.Count > 0
            Dim c = stapel.Pop()
            For Each kind As Control In c.Controls
                stapel.Push(kind)
            Next
            For Each b As Binding In c.DataBindings
                ' Only bindings whose DataSource is the employee binding source are checked.
                If b.DataSource IsNot f.PersonalstammBindingSource Then Continue For
                anzahl += 1
                Dim spalte = b.BindingMemberInfo.BindingField
                Dim wert = zeile(spalte)
                ' TypeDescriptor reads the bound property by the name in the binding, so Text,
                ' Value, Checked or SelectedItem are all handled the same way.
                Dim gezeigt = ComponentModel.TypeDescriptor.GetProperties(c)(b.PropertyName).GetValue(c)
                Dim gleich As Boolean
                Try
                    ' Comparison follows the column's type. Dates compare by day, strings exactly,
                    ' and numbers within 0.005, so a value shown as "0,50" still matches 0.5.
                    If TypeOf wert Is Date Then
                        gleich = CDate(gezeigt).Date = CDate(wert).Date
                    ElseIf TypeOf wert Is Boolean Then
                        gleich = CBool(gezeigt) = CBool(wert)
                    ElseIf TypeOf wert Is String Then
                        gleich = Convert.ToString(gezeigt) = CStr(wert)
                    Else
                        gleich = Math.Abs(CDbl(gezeigt) - CDbl(wert)) < 0.005
                    End If
                Catch ex As Exception
                    gleich = False
                End Try
                If Not gleich Then
                    abweichungen.Add(c.Name & "." & b.PropertyName & " = '" & Convert.ToString(gezeigt) & "', " & spalte & " = '" & Convert.ToString(wert) & "'")
                End If
            Next
        End While
        ' More than 100 bindings must have been checked, so an empty traversal cannot pass
        ' unnoticed.
        Assert.True(anzahl > 100, "nur " & anzahl & " gebundene Felder")
        Assert.True(abweichungen.Count = 0, String.Join("; ", abweichungen))
    End Sub

    <Fact>
    Public Sub FensterLaedtDieMitarbeiter()
        Dim f = Starten()
        Assert.Equal({"Becker", "Schulz"}, Spaltenwerte(f.PersonalstammDataGridView, "Nachname").OrderBy(Function(s) s).ToArray())
        ' The asserts check the entries for key 1 (the firm's name) and key 2 (the insurer's name)
        ' in the form's dictionaries.
        Assert.Equal("Muster GmbH", f.dic(1))
        Assert.Equal("TK", f.dicKK(2))
        Assert.Empty(Programm.Meldungen)
    End Sub

    <Fact>
    Public Sub VorschauFuelltDieAbrechnungMitLohnsteuerUndBeitraegen()
        Dim f = Starten()
        Assert.Equal(1, AktuelleZeile(f).PersNummer)
        ' Choosing March 2023 on the picker triggers the preview calculation for the current
        ' employee with a 3000 salary.
        f.AbrechnungDateTimePicker.Value = New Date(2023, 3, 15)
        Application.DoEvents()

        Dim r = Rechnung(f)
        Assert.True(r.lstlzz > 0)
        Assert.Equal(3000.0, CDbl(Vorschauzeile(f, "Bruttolohn").Cells(2).Value))
        ' The Lohnsteuer line shows, in column 3, the negated value from the calculation object,
        ' to two decimals.
        Assert.Equal(-r.lstlzz, CDbl(Vorschauzeile(f, "Lohnsteuer").Cells(3).Value), 2)
        ' 7,3 % allgemeiner Beitrag und die Hälfte des Zusatzbeitrags von 1,6 %; RV 9,3 %; AV 1,3 % (2023)
        Assert.Equal(-243.0, CDbl(Vorschauzeile(f, "KV-AN-Anteil").Cells(2).Value), 2)
        Assert.Equal(-279.0, CDbl(Vorschauzeile(f, "RV-AN-Anteil").Cells(2).Value), 2)
        Assert.Equal(-39.0, CDbl(Vorschauzeile(f, "AV-AN-Anteil").Cells(2).Value), 2)
        Assert.True(f.ButtonEchtabrechnung.Enabled)
        Assert.Empty(Programm.Meldungen)
        ' PV 1,525 % bis Juni 2023, ab Juli 1,7 %
        Assert.Equal(-45.75, CDbl(Vorschauzeile(f, "PV-AN-Anteil").Cells(2).Value), 2)
        f.AbrechnungDateTimePicker.Value = New Date(2023, 7, 15)
        Application.DoEvents()
        Assert.Equal(-51.0, CDbl(Vorschauzeile(f, "PV-AN-Anteil").Cells(2).Value), 2)
    End Sub

    ' Geboren am 1. Januar 1959: 64 vollendet am 31.12.2022, also Altersentlastung 2023. Die Abfindung
    ' wird nach der Fünftelregelung versteuert; ihr Soli entfällt nur, wenn ihre Steuer plus die
    ' Jahressteuer die Freigrenze nicht übersteigt.
    <Fact>
    Public Sub VorschauGibtAltersentlastungAbDemErstenJanuarUndSoliAufDieAbfindung()
        Dim f = Starten()
        ' The row is changed directly. The date set afterwards triggers a new preview on the
        ' changed data.
        AktuelleZeile(f).Geburtsdatum = New Date(1959, 1, 1)
        AktuelleZeile(f).Abfindung = 100000
        f.AbrechnungDateTimePicker.Value = New Date(2023, 3, 15)
        Application.DoEvents()

        Dim r = Rechnung(f)
        ' Only the signs are checked: both values of the calculation object must be positive.
        Assert.True(r.alte > 0)
        Assert.True(r.solzv > 0)
    End Sub

    <Fact>
    Public Sub EchtabrechnungLegtJeMitarbeiterDieZeilenAnUndDerMonatIstDannGesperrt()
        Dim f = Starten()
        Echtabrechnen(f, New Date(2023, 3, 15))

        ' The whole run for both employees records exactly one message.
        Assert.Single(Programm.Meldungen)
        For Each persnr In {1, 2}
            ' A local copy of the loop variable is captured by the lambdas below.
            Dim nr = persnr
            ' Each employee gets exactly one March 2023 account row, one March Beitragsnachweis
            ' and one 2023 certificate.
            Dim konto = f.Test1DataSet.Lohnkonto.Where(Function(k) k.Persnr = nr).ToList()
            Assert.Single(konto)
            Assert.Equal(2023, konto(0).Jahr)
            Assert.Equal("März", konto(0).Monat)
            Assert.True(konto(0).Lohnsteuer > 0)
            Assert.Single(f.Test1DataSet.Bnachweis.Where(Function(b) b.Persnr = nr AndAlso b.Monat = "März"))
            Assert.Single(f.Test1DataSet.LstBesch.Where(Function(l) l.Persnr = nr AndAlso l.Jahr = 2023))
        Next

        ' The 20th is another day of the same month, so the month counts as already settled and
        ' the button stays disabled.
        f.AbrechnungDateTimePicker.Value = New Date(2023, 3, 20)
        Application.DoEvents()
        Assert.Contains("Monat bereits abgerechnet", f.Label55.Text)
        Assert.False(f.ButtonEchtabrechnung.Enabled)
    End Sub

    ' Neue Steuerklasse und ein Jahresfreibetrag, der zur Hinzurechnung wird: nur die
    ' Lohnsteuerbescheinigung des Abrechnungsjahres bekommt einen neuen Eintrag, und die Lohnkonten
    ' des Jahres tragen die Hinzurechnung ohne den alten Freibetrag.
    <Fact>
    Public Sub EchtabrechnungTraegtAenderungenNurInsAbrechnungsjahrEin()
        Dim f = Starten()
        ' A 2022 certificate for employee 1 exists before any run. The changes made later must
        ' leave it untouched.
        Dim vorjahr = f.Test1DataSet.LstBesch.NewLstBeschRow()
        vorjahr.Jahr = 2022
        vorjahr.Persnr = 1
        vorjahr.Stkl1 = 1
        vorjahr.Kifrei1 = 0.5
        vorjahr.JFrei1 = 1200
        vorjahr.Kirche1 = "----"
        Leerwerte(vorjahr)
        f.Test1DataSet.LstBesch.Rows.Add(vorjahr)
        Echtabrechnen(f, New Date(2023, 3, 15))
        Dim anna = f.Test1DataSet.Personalstamm.FindByPersNummer(1)
        ' The changes are made between the March and the April run. The monthly amount −600 is a
        ' Hinzurechnung, not a Freibetrag.
        anna.Steuerklasse = 3
        anna.JFreibetrag = -600
        Echtabrechnen(f, New Date(2023, 4, 15))

        ' The previous year's row must keep 99 in Stkl2, not the new class 3.
        Assert.Equal(99, vorjahr.Stkl2)
        Assert.Equal(3, f.Test1DataSet.LstBesch.Single(Function(l) l.Persnr = 1 AndAlso l.Jahr = 2023).Stkl2)
        ' The loop also covers the March row, so the April run must rewrite earlier account rows
        ' of the year: LJfrei 0 and LHinzu 600 from the −600.
        For Each konto In f.Test1DataSet.Lohnkonto.Where(Function(k) k.Persnr = 1)
            Assert.Equal(0, konto.LJfrei)
            Assert.Equal(600, konto.LHinzu)
        Next
    End Sub

    ' Die Sicherungskopie des zweiten Monats enthält den ersten, weil vorher gespeichert wird.
    <Fact>
    Public Sub EchtabrechnungSpeichertVorDerSicherungskopie()
        Dim f = Starten()
        ' March and then April are settled in turn.
        For Each monat In {3, 4}
            Echtabrechnen(f, New Date(2023, monat, 15))
        Next

        Dim kopie As New Test1DataSet()
        ' Exactly one backup file for April 2023 may exist in the working directory; Single fails
        ' on none or several.
        kopie.ReadXml(Directory.GetFiles(".", "SvE Apr 2023 *.xml").Single())
        ' The backup holds the two March rows, one per employee, and no April rows. The data was
        ' therefore saved after March and before April's rows were added.
        Assert.Equal({"März", "März"}, kopie.Lohnkonto.Select(Function(k) k.Monat).ToArray())
    End Sub

    <Fact>
    Public Sub SpeichernSchreibtPLGeXmlUndReloadLiestSieZurueck()
        Dim f = Starten()
        AktuelleZeile(f).Gehalt = 4321
        ' Speichern writes PLGe.xml and resets HasChanges, which both asserts check.
        f.Speichern()
        Assert.Equal(4321.0, Gelesen().Personalstamm.FindByPersNummer(1).Gehalt)
        Assert.False(f.Test1DataSet.HasChanges())

        Dim ds = Gelesen()
        ds.Personalstamm.FindByPersNummer(2).Nachname = "Neumann"
        ds.Firmenstamm.FindByFirmennummer(2).Firmenname = "Umbenannt KG"
        ' A change is written to the file outside the form. Reload must then replace the form's
        ' data and refresh the firm dictionary and the grid.
        ds.WriteXml("PLGe.xml")
        f.Reload()
        Application.DoEvents()
        Assert.Equal("Neumann", f.Test1DataSet.Personalstamm.FindByPersNummer(2).Nachname)
        Assert.Equal("Umbenannt KG", f.dic(2))
        Assert.Contains("Neumann", Spaltenwerte(f.PersonalstammDataGridView, "Nachname"))
        Assert.Empty(Programm.Meldungen)
    End Sub

    <Fact>
    Public Sub FirmenstammSpeichertEineNeueFirmaUndLoeschtKeineVerwendete()
        Dim f = Starten()
        ' The dialog is shown modeless, so the test keeps control and can click its buttons
        ' directly.
        Dim dlg As New Firmenstamm()
        dlg.Show()
        Application.DoEvents()
        ' Die Beschriftungen PLZ und Ort stehen in der Zeile ihres Felds.
        For Each feld In {dlg.PlzTextBox, dlg.OrtTextBox}
            Dim tabelle = CType(feld.Parent, TableLayoutPanel)
            ' The label's name is derived from the box's name, e.g. PlzTextBox → PlzLabel. Both
            ' must sit in the same row of the TableLayoutPanel.
            Assert.Equal(tabelle.GetRow(feld), tabelle.GetRow(Steuerelement(dlg, feld.Name.Replace("TextBox", "Label"))))
        Next
        dlg.BindingNavigatorAddNewItem.PerformClick()
        Application.DoEvents()
        dlg.FirmennameTextBox.Select()
        dlg.FirmennameTextBox.Text = "Neue Firma"
        ' Leaving the box pushes the typed name into the binding before saving; otherwise the
        ' saved row would lack it.
        Verlassen(dlg.FirmennameTextBox)
        dlg.FirmenstammBindingNavigatorSaveItem.PerformClick()
        Application.DoEvents()
        Dim neu = Gelesen().Firmenstamm.Single(Function(r) r.Firmenname = "Neue Firma")
        ' The new firm, read back from the file, must also appear in Form1's dictionary, so saving
        ' in the dialog updates the main form.
        Assert.Equal("Neue Firma", f.dic(neu.Firmennummer))

        ' Firm 2 is used by employee 2, so the delete button must refuse it.
        dlg.FirmenstammBindingSource.Position = dlg.FirmenstammBindingSource.Find("Firmennummer", 2)
        Application.DoEvents()
        dlg.BindingNavigatorDeleteItem.PerformClick()
        Application.DoEvents()
        Assert.Contains(Programm.Meldungen, Function(m) m.StartsWith("Firmenstamm kann nicht gelöscht werden !"))
        dlg.Close()
        Application.DoEvents()
        ' Three firms remain in the file: the two originals and the new one. The refused delete is
        ' not saved on close.
        Assert.Equal(3, Gelesen().Firmenstamm.Count)
        Assert.Contains(CObj(neu.Firmennummer), f.FirmennummerComboBox.Items.Cast(Of Object)().ToList())
    End Sub

    <Fact>
    Public Sub FirmenstammBleibtOffenWennDasSpeichernBeimSchliessenScheitert()
        Starten()
        Dim dlg As New Firmenstamm()
        dlg.Show()
        Application.DoEvents()
        dlg.FirmennameTextBox.Select()
        dlg.FirmennameTextBox.Text = "Geändert GmbH"
        Verlassen(dlg.FirmennameTextBox)
        ' PLGe.xml lässt sich nicht mehr schreiben.
        File.Delete("PLGe.xml")
        ' A directory named PLGe.xml now occupies the path, so writing the file fails.
        Directory.CreateDirectory("PLGe.xml")
        ' Yes answers the save question asked when the dialog closes. The failing save must keep
        ' the dialog open with its changes.
        Programm.Antworten(DialogResult.Yes)
        dlg.Close()
        Application.DoEvents()
        Assert.True(dlg.Visible)
        Assert.True(dlg.Test1DataSet.HasChanges())
    End Sub

    <Fact>
    Public Sub KKstammSpeichertEineNeueKasseUndLoeschtKeineVerwendete()
        Dim f = Starten()
        Dim dlg As New KKstamm()
        dlg.Show()
        Application.DoEvents()
        dlg.BindingNavigatorAddNewItem.PerformClick()
        Application.DoEvents()
        dlg.KKnameTextBox.Select()
        dlg.KKnameTextBox.Text = "Neue Kasse"
        Verlassen(dlg.KKnameTextBox)
        dlg.KKstammBindingNavigatorSaveItem.PerformClick()
        Application.DoEvents()
        Dim neu = Gelesen().KKstamm.Single(Function(r) r.KKname = "Neue Kasse")
        ' The new kasse must be in Form1's name dictionary right after saving.
        Assert.Equal("Neue Kasse", f.dicKK(neu.KKnummer))
        ' Die leeren Zahlenfelder der neuen Kasse sind 0, die Listen vollständig.
        Assert.Equal(0.0, f.dicZu(neu.KKnummer))
        Assert.Equal(ComboBoxStyle.DropDownList, f.KKnummerComboBox.DropDownStyle)

        dlg.KKstammBindingSource.Position = dlg.KKstammBindingSource.Find("KKnummer", 2)
        Application.DoEvents()
        dlg.BindingNavigatorDeleteItem.PerformClick()
        Application.DoEvents()
        ' Kasse 2 is used by employee 2, so deleting it is refused.
        Assert.Contains(Programm.Meldungen, Function(m) m.StartsWith("Krankenkassenstamm kann nicht gelöscht werden !"))
        dlg.Close()
        Application.DoEvents()
        Assert.Equal(3, Gelesen().KKstamm.Count)
        Assert.Contains(CObj(neu.KKnummer), f.KKnummerComboBox.Items.Cast(Of Object)().ToList())
        ' No message may mention DBNull, so the new kasse's empty fields must not reach the form
        ' as DBNull.
        Assert.DoesNotContain(Programm.Meldungen, Function(m) m.Contains("DBNull"))
    End Sub

    <Fact>
    Public Sub GesetzlicheWerteZeigenDieWerteEinesJahres()
        Starten()
        Dim dlg As New Dialog1()
        dlg.Show()
        Application.DoEvents()
        ' Choosing a year fills both grids with that year's values.
        dlg.ComboBox1.SelectedItem = "2023"
        Application.DoEvents()
        Dim kv = dlg.DataGridView1.Rows(0)
        Assert.Equal("Krankenversicherung", kv.Cells(0).Value)
        ' The yearly and monthly limits agree: 59850 / 12 = 4987.5.
        Assert.Equal(59850.0, CDbl(kv.Cells(1).Value))
        Assert.Equal(4987.5, CDbl(kv.Cells(2).Value))
        Dim av = dlg.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Arbeitslosenversicherung")
        ' The second AV value is half the first: 2.6 / 2 = 1.3.
        Assert.Equal(2.6, CDbl(av.Cells(1).Value), 3)
        Assert.Equal(1.3, CDbl(av.Cells(2).Value), 3)
        dlg.Close()
    End Sub

    ' Über das Menü zweimal geöffnet, beim ersten Mal 2023 gewählt und mit OK geschlossen.
    <Fact>
    Public Sub GesetzlicheWerteOeffnenBeimZweitenMalWieBeimErsten()
        Dim f = Starten()
        Dim geoeffnet As New List(Of String)
        ' The dialog opens modally from the menu. The timer records the year index and row count
        ' it opens with, then picks 2023 and closes it with OK.
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick,
            Sub()
                Dim dlg = Application.OpenForms.OfType(Of Dialog1)().FirstOrDefault(Function(x) x.Visible)
                If dlg Is Nothing Then Return
                uhr.Stop()
                geoeffnet.Add(dlg.ComboBox1.SelectedIndex & "/" & dlg.DataGridView1.Rows.Count)
                dlg.ComboBox1.SelectedItem = "2023"
                dlg.OK_Button.PerformClick()
            End Sub
        ' The timer is restarted before each click because its handler stops it after one dialog.
        For i = 1 To 2
            uhr.Start()
            f.GesetzlicheWerteToolStripMenuItem.PerformClick()
            Application.DoEvents()
        Next
        uhr.Dispose()
        Assert.Equal(2, geoeffnet.Count)
        ' The second opening must show the same index and row count as the first, even though 2023
        ' was chosen and confirmed in between.
        Assert.Equal(geoeffnet(0), geoeffnet(1))
    End Sub

    ' Gewählt ist Anna (Persnr 1), Februar 2023; je Mitarbeiter und Monat gibt es ein Lohnkonto.
    <Theory>
    <InlineData("Button7", "1", "", 2)>
    <InlineData("Button8", "", "Februar", 2)>
    <InlineData("Button9", "1", "", 2)>
    <InlineData("Button10", "1", "", 2)>
    <InlineData("Button11", "1", "Februar", 1)>
    <InlineData("Button12", "", "Februar", 2)>
    <InlineData("Button13", "", "Februar", 2)>
    Public Sub BerichtZeigtNurDenGewaehltenMitarbeiterOderMonat(knopf As String, persnr As String, monat As String, anzahl As Integer)
        Dim f = Starten(mitLohnkonten:=True)
        Zeigen(f.ReportDataGridView)
        ' Cells 0, 3 and 4 hold Persnr, year and month. The row chosen is employee 1, February
        ' 2023.
        Dim zeile = f.ReportDataGridView.Rows.Cast(Of DataGridViewRow)().First(
            Function(r) CStr(r.Cells(0).Value) = "1" AndAlso CStr(r.Cells(3).Value) = "2023" AndAlso CStr(r.Cells(4).Value) = "Februar")
        f.ReportDataGridView.CurrentCell = zeile.Cells(0)
        Application.DoEvents()
        Dim b = CType(Steuerelement(f, knopf), Button)
        Zeigen(b)
        b.PerformClick()
        Application.DoEvents()

        Assert.Empty(Programm.Meldungen)
        Dim zeilen = f.ReportViewer1.ShownRows.Rows.Cast(Of DataRow)().ToList()
        ' Button11 filters by both employee and month and gives 1 row. The others filter by one of
        ' them: two months of employee 1, or both employees in February.
        Assert.Equal(anzahl, zeilen.Count)
        Assert.All(zeilen, Sub(r) Assert.Equal("2023", Convert.ToString(r("Jahr"))))
        If persnr <> "" Then Assert.All(zeilen, Sub(r) Assert.Equal(persnr, Convert.ToString(r("Persnr"))))
        If monat <> "" Then Assert.All(zeilen, Sub(r) Assert.Equal(monat, Convert.ToString(r("Monat"))))
    End Sub

    <Fact>
    Public Sub AbfrageFiltertDieZeilenUndWeistEinenFalschenAusdruckAb()
        Dim f = Starten(mitLohnkonten:=True)
        Zeigen(f.DataGridView1)
        ' Without a filter the grid shows all 4 account rows.
        Assert.Equal(4, Spaltenwerte(f.DataGridView1, "Persnr").Count)
        f.Spalte1ComboBox.SelectedItem = "Persnr"
        f.Operator1ComboBox.SelectedItem = "="
        f.Wert1TextBox.Text = "2"
        f.Logisch1ComboBox.SelectedIndex = 0
        f.Button5.PerformClick()
        Application.DoEvents()
        ' Persnr = 2 leaves that employee's two months.
        Assert.Equal({"2", "2"}, Spaltenwerte(f.DataGridView1, "Persnr").ToArray())
        Assert.Empty(Programm.Meldungen)

        ' An empty value makes an invalid expression. It must raise one message and leave the
        ' previous filter in place.
        f.Wert1TextBox.Text = ""
        f.Button5.PerformClick()
        Application.DoEvents()
        Assert.Single(Programm.Meldungen)
        Assert.Equal({"2", "2"}, Spaltenwerte(f.DataGridView1, "Persnr").ToArray())
    End Sub

    <Fact>
    Public Sub MitarbeiterAnlegenVerwerfenUndLoeschen()
        Dim f = Starten()
        Zeigen(f.VornameTextBox)
        f.BindingNavigatorAddNewItem.PerformClick()
        Application.DoEvents()
        ' The new, still unsaved row counts in the binding source, giving 3.
        Assert.Equal(3, f.PersonalstammBindingSource.Count)
        Assert.True(CType(f.PersonalstammBindingSource.Current, DataRowView).IsNew)
        Eintragen(f.VornameTextBox, "Clara")
        Eintragen(f.NachnameTextBox, "Neu")
        Verlassen(f.NachnameTextBox)
        f.Speichern()
        Dim clara = Gelesen().Personalstamm.Single(Function(p) p.Vorname = "Clara")
        ' Only the names were typed, so Steuerklasse 1, Iban "DE" and SVTage 30 are defaults the
        ' form filled into the new row.
        Assert.Equal(1, clara.Steuerklasse)
        Assert.Equal("DE", clara.Iban)
        Assert.Equal(30, clara.SVTage)

        f.BindingNavigatorAddNewItem.PerformClick()
        Application.DoEvents()
        Eintragen(f.VornameTextBox, "Dora")
        Eintragen(f.NachnameTextBox, "Weg")
        Verlassen(f.NachnameTextBox)
        ' Yes confirms discarding the second new row. That confirmation is the first recorded
        ' message.
        Programm.Antworten(DialogResult.Yes)
        f.PersonalstammBindingNavigatorCancelItem.PerformClick()
        Application.DoEvents()
        Assert.Single(Programm.Meldungen)
        ' Three rows remain: the two originals and the saved one; the discarded row is gone.
        Assert.Equal(3, f.Test1DataSet.Personalstamm.Count)
        Assert.DoesNotContain(f.Test1DataSet.Personalstamm, Function(p) p.Vorname = "Dora")

        f.PersonalstammBindingSource.Position = f.PersonalstammBindingSource.Find("Vorname", "Clara")
        ' Answering No keeps the row, and the count stays 3.
        Programm.Antworten(DialogResult.No)
        f.BindingNavigatorDeleteItem.PerformClick()
        Application.DoEvents()
        Assert.Equal(3, f.PersonalstammBindingSource.Count)
        Programm.Antworten(DialogResult.Yes)
        f.BindingNavigatorDeleteItem.PerformClick()
        Application.DoEvents()
        ' The cancel and the two delete questions make three messages. Only the Yes answer removes
        ' the row.
        Assert.Equal(3, Programm.Meldungen.Count)
        Assert.Equal(2, f.PersonalstammBindingSource.Count)
        Assert.DoesNotContain(f.PersonalstammBindingSource.Cast(Of DataRowView), Function(p) p("Vorname").ToString = "Clara")
    End Sub

    ' Je Regelgruppe von Form1.Plausipruefungen.vb eine falsche Eingabe: Beträge, Freibeträge, Steuer-ID.
    <Theory>
    <InlineData("GehaltTextBox", "Gehalt", "-5", "Bitte nur positive Werte eingeben !")>
    <InlineData("JFreibetragTextBox", "JFreibetrag", "-100", "Die Freibeträge müssen beide positiv oder negativ sein !")>
    <InlineData("SteuerIDTextBox", "SteuerID", "abc", "Bitte nur nummerische Werte eingeben !")>
    Public Sub PlausipruefungWeistFalscheEingabeAb(feld As String, spalte As String, eingabe As String, meldung As String)
        Dim f = Starten()
        Dim box = CType(Steuerelement(f, feld), TextBox)
        Eintragen(box, eingabe)
        Verlassen(box)
        Assert.Equal({meldung}, Programm.Meldungen.ToArray())
        ' The rejected input is replaced by "0" in the box.
        Assert.Equal("0", box.Text)
        ' The row must not hold the rejected input.
        Assert.NotEqual(eingabe, Convert.ToString(AktuelleZeile(f)(spalte)))
    End Sub

    <Fact>
    Public Sub GeringverdienerOhneGleitzoneWirdAbgewiesen()
        Dim f = Starten()
        Zeigen(f.GeringCheckBox)
        ' The Gleitzone box is checked first and validated by moving the focus to the Gering box.
        ' Checking Gering and leaving it is then rejected, and Gleitzone is cleared while Gering
        ' stays checked.
        f.GleitzoneCheckBox.Select()
        f.GleitzoneCheckBox.Checked = True
        Application.DoEvents()
        f.GeringCheckBox.Select()
        Application.DoEvents()
        f.GeringCheckBox.Checked = True
        f.GleitzoneCheckBox.Select()
        Application.DoEvents()
        Assert.Contains("Keine Gleitzone oder Minijob bei Geringverdienern", Programm.Meldungen)
        Assert.True(f.GeringCheckBox.Checked)
        Assert.False(f.GleitzoneCheckBox.Checked)
    End Sub

    ' Setzt Werte des gewählten Mitarbeiters und zeigt sie in den gebundenen Feldern.
    Private Shared Sub Stammdaten(f As Form1, aendern As Action(Of Test1DataSet.PersonalstammRow))
        aendern(AktuelleZeile(f))
        ' ResetCurrentItem makes the bound controls reread the changed row. Without it they would
        ' still show the old values.
        f.PersonalstammBindingSource.ResetCurrentItem()
        Application.DoEvents()
    End Sub

    ' Wählt einen Eintrag, wie ein Benutzer es tut, und verlässt das Feld.
    Private Shared Sub Auswaehlen(box As ComboBox, index As Integer)
        Zeigen(box)
        box.Select()
        Application.DoEvents()
        ' The index is set while the box has focus, and the following Verlassen moves the focus
        ' away to run its validation.
        box.SelectedIndex = index
        Application.DoEvents()
        Verlassen(box)
    End Sub

    ' Ruft die Prüfung direkt auf: unter Mono setzt die Bindung e.Cancel beim Verlassen zurück.
    Private Shared Function Abgewiesen(f As Form1, feld As String) As Boolean
        Dim e As New ComponentModel.CancelEventArgs()
        ' The handler name is built from the control name, so each Validating handler checked this
        ' way must follow the pattern control name + "_Validating".
        GetType(Form1).GetMethod(feld & "_Validating", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Steuerelement(f, feld), e})
        Application.DoEvents()
        Return e.Cancel
    End Function

    ' Faktor und Steuerklasse: jede Regel setzt das Feld zurück, das nicht zur Steuerklasse passt.
    <Theory>
    <InlineData(4, 0.9, 0.5, 0, "SteuerklasseComboBox", "1", "Faktor nur bei Steuerklasse 4 zulässig !", "FaktorTextBox")>
    <InlineData(1, 0, 0.5, 0, "SteuerklasseComboBox", "5", "Kein Kinderfreibetrag bei Steuerklasse 5", "KinderfreibetragComboBox")>
    <InlineData(1, 0, 0, -100, "SteuerklasseComboBox", "6", "Kein Hinzurechnungsbetrag bei Steuerklasse 6 !", "MFreibetragTextBox")>
    <InlineData(4, 0, 0, 0, "FaktorTextBox", "abc", "Bitte nur nummerische Werte eingeben !", "FaktorTextBox")>
    <InlineData(4, 0, 0, 0, "FaktorTextBox", "1,5", "Eingaben nur von 0,001 bis 0,999 erlaubt !", "FaktorTextBox")>
    <InlineData(4, 0, 0, 100, "FaktorTextBox", "0,9", "Kein Freibetrag bei Faktorverfahren !", "MFreibetragTextBox")>
    Public Sub FaktorUndSteuerklasseWerdenAbgeglichen(steuerklasse As Integer, faktor As Double, kinder As Double, freibetrag As Double,
                                                      feld As String, eingabe As String, meldung As String, zurueckgesetzt As String)
        Dim f = Starten()
        Stammdaten(f, Sub(p)
                          p.Steuerklasse = steuerklasse
                          p.Faktor = faktor
                          p.Kinderfreibetrag = kinder
                          p.MFreibetrag = freibetrag
                          ' JFreibetrag is twelve times the monthly amount so both keep the same
                          ' sign, e.g. −100 gives −1200. Only the rule under test can then fire.
                          p.JFreibetrag = 12 * freibetrag
                      End Sub)
        If feld = "SteuerklasseComboBox" Then
            ' The class given in eingabe is used directly as the ComboBox index.
            Auswaehlen(f.SteuerklasseComboBox, CInt(eingabe))
        Else
            Dim box = CType(Steuerelement(f, feld), TextBox)
            Eintragen(box, eingabe)
            Verlassen(box)
        End If
        Assert.Equal({meldung}, Programm.Meldungen.ToArray())
        ' The field that no longer fits the new class or factor must read "0".
        Assert.Equal("0", Steuerelement(f, zurueckgesetzt).Text)
    End Sub

    ' Beitragsgruppen: Minijob, Gleitzone und Regelaltersgrenze (Form1.nyearsrente) lassen nur
    ' bestimmte Gruppen zu; eine falsche wird ersetzt und abgewiesen.
    <Theory>
    <InlineData("BgruppeKVComboBox", "BgruppeKV", 1, True, False, 1980, "Minijob in der KV: " & vbCrLf & "Beitragsgruppe 1 Allg. Beitrag ist ungültig.", 3)>
    <InlineData("BgruppeKVComboBox", "BgruppeKV", 3, False, True, 1980, "Gleitzone in der KV: " & vbCrLf & "Beitragsgruppe 6 nur für Übergangsgregelung Gleitzone 2012", 1)>
    <InlineData("BgruppeKVComboBox", "BgruppeKV", 3, False, False, 1980, "Kein Minijob in der KV: " & vbCrLf & "Beitragsgruppe 6 Pausch.Beitrag ist ungültig.", 1)>
    <InlineData("BgruppeRVComboBox", "BgruppeRV", 3, False, False, 1980, "Kein Minijob in der RV: " & vbCrLf & "Beitragsgruppe 5 Pausch.Beitrag ist ungültig.", 1)>
    <InlineData("BgruppePVComboBox", "BgruppePV", 1, True, False, 1980, "Minijob in der PV: " & vbCrLf & "Beitragsgruppe 1 Voller Beitrag ist ungültig.", 0)>
    <InlineData("BgruppeAVComboBox", "BgruppeAV", 1, True, False, 1980, "Minijob in der AV: " & vbCrLf & "Beitragsgruppe 1 Voller Beitrag ist ungültig.", 0)>
    <InlineData("BgruppeAVComboBox", "BgruppeAV", 1, False, False, 1950, "Regelaltersgrenze erreicht, nur halber Beitragssatz in der AV" & vbCrLf & " (Vom 01.01.17 - 31.12.21 kein Beitrag zur AV)", 2)>
    <InlineData("BgruppeAVComboBox", "BgruppeAV", 2, False, False, 1980, "Regelaltersgrenze noch nicht erreicht, kein halber Beitragssatz in der AV", 1)>
    Public Sub FalscheBeitragsgruppeWirdErsetzt(feld As String, spalte As String, index As Integer, minijob As Boolean, gleitzone As Boolean,
                                                geburtsjahr As Integer, meldung As String, ersetzt As Integer)
        Dim f = Starten()
        Stammdaten(f, Sub(p)
                          p.Minijob = minijob
                          p.Gleitzone = gleitzone
                      End Sub)
        ' The birth year is set on the picker and Altersermittlung is called so the AV rule sees
        ' the new age: 1950 is past the age limit, 1980 is not.
        f.GeburtsdatumDateTimePicker.Value = New Date(geburtsjahr, 5, 5)
        f.Altersermittlung()
        Dim box = CType(Steuerelement(f, feld), ComboBox)
        Auswaehlen(box, index)
        Assert.Equal({meldung}, Programm.Meldungen.ToArray())
        Assert.Equal(ersetzt, box.SelectedIndex)
        ' The replacement is written into the row too, not only shown in the box.
        Assert.Equal(box.Items(ersetzt), AktuelleZeile(f)(spalte))
        ' The wrong group is forced back and validated directly. The handler must cancel and
        ' restore the replacement index.
        box.SelectedIndex = index
        Assert.True(Abgewiesen(f, feld))
        Assert.Equal(ersetzt, box.SelectedIndex)
    End Sub

    ' Personengruppe 109 gilt genau bei Minijob oder Gleitzone-Besitzstand.
    <Theory>
    <InlineData(0, True, False, "Bei Minijob ist nur Personengruppe 109 zulässig", 8)>
    <InlineData(0, False, True, "Bei Minijob ist nur Personengruppe 109 zulässig", 8)>
    <InlineData(8, False, False, "Kein Minijob, Personengruppe 109 ist ungültig", 0)>
    Public Sub PersonengruppePasstZumMinijob(index As Integer, minijob As Boolean, besitzstand As Boolean, meldung As String, ersetzt As Integer)
        Dim f = Starten()
        Stammdaten(f, Sub(p)
                          p.Minijob = minijob
                          ' Besitzstand sets Gleitzone and GleitzoneBesitz together, which the
                          ' rule treats like a Minijob.
                          p.Gleitzone = besitzstand
                          p.GleitzoneBesitz = besitzstand
                      End Sub)
        Auswaehlen(f.PersgruppeComboBox, index)
        Assert.Equal({meldung}, Programm.Meldungen.ToArray())
        Assert.Equal(ersetzt, f.PersgruppeComboBox.SelectedIndex)
        Assert.Equal(f.PersgruppeComboBox.Items(ersetzt), AktuelleZeile(f).Persgruppe)
        f.PersgruppeComboBox.SelectedIndex = index
        Assert.True(Abgewiesen(f, "PersgruppeComboBox"))
        Assert.Equal(ersetzt, f.PersgruppeComboBox.SelectedIndex)
    End Sub

End Class
