' Ereignisse von Form1 aus shared/EVENTS.md (Form1.Plausipruefungen.vb), durch das laufende
' Programm: Farben beim Eintragen, Namensprüfung, Beträge und Status bei TextChanged, Rückgängig,
' Jahr- und Monatsauswahl des Lohnkontos, KUG, Registrierung und die Hilfedokumente.
<Collection("Form1")>
Public Class Form1EreignisseTests
    Implements IDisposable

    ''' <summary>
    ''' Ends the running program after each test, so every test starts Form1 afresh.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Programm.Beenden()
    End Sub

    ' Anna (Stundenlohn 10 x 5 Std) und Bernd (20 x 10 Std); Lohnkonten von Anna: Januar 2025,
    ' Januar und Februar 2026.
    Private Shared Function Datenbestand() As Test1DataSet
        ' No Firmenstamm or KKstamm rows are created. The three Lohnkonto rows give year 2026 two
        ' months and 2025 one, and the year, month and three-month assertions below depend on
        ' these counts.
        Dim ds As New Test1DataSet()
        Person(ds, 1, "Anna", 10, 5)
        Person(ds, 2, "Bernd", 20, 10)
        For Each konto In {New With {.Jahr = 2025, .Monat = "Januar"}, New With {.Jahr = 2026, .Monat = "Januar"}, New With {.Jahr = 2026, .Monat = "Februar"}}
            Dim lk = ds.Lohnkonto.NewLohnkontoRow()
            lk.Persnr = 1
            lk.Firmennummer = 1
            lk.Jahr = konto.Jahr
            lk.Monat = konto.Monat
            Leerwerte(lk)
            ds.Lohnkonto.Rows.Add(lk)
        Next
        Return ds
    End Function

    Private Shared Sub Person(ds As Test1DataSet, persnr As Integer, vorname As String, stundenlohn As Double, stunden As Double)
        Dim pers = ds.Personalstamm.NewPersonalstammRow()
        pers.PersNummer = persnr
        pers.Vorname = vorname
        pers.Nachname = "Becker"
        pers.Firmennummer = 1
        pers.KKnummer = 1
        pers.Gehalt = 3000
        ' StdlFaktor times StdlStunden gives 10 × 5 = 50 for employee 1 and 20 × 10 = 200 for
        ' employee 2, the StdlBetrag values expected below.
        pers.StdlFaktor = stundenlohn
        pers.StdlStunden = stunden
        pers.Eintritt = New Date(2020, 1, 1)
        pers.Austritt = ""
        Leerwerte(pers)
        ds.Personalstamm.Rows.Add(pers)
    End Sub

    Private Shared Function Starten() As Form1
        ' Antworten is called before the program starts in this class; the report tests call it
        ' afterwards.
        Programm.Antworten()
        Dim f = Programm.Starten(Datenbestand())
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Selecting another control moves the focus, so the previous field raises its Validating and
    ''' Validated events. DoEvents lets their handlers finish before the asserts.
    ''' </summary>
    Private Shared Sub Verlassen(c As Control)
        Zeigen(c)
        c.Select()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub FeldIstBeimEintragenGelbUndNachDemValidierenWeiss()
        Dim f = Starten()
        Eintragen(f.GehaltTextBox, "3200")
        ' Yellow marks the field being edited. After the focus moves, the left field turns white,
        ' the new one turns yellow, and the typed 3200 has reached row 0.
        Assert.Equal(Drawing.Color.Yellow, f.GehaltTextBox.BackColor)

        Verlassen(f.ProvisionTextBox)
        Assert.Equal(Drawing.Color.White, f.GehaltTextBox.BackColor)
        Assert.Equal(Drawing.Color.Yellow, f.ProvisionTextBox.BackColor)
        Assert.Equal(3200.0, f.Test1DataSet.Personalstamm(0).Gehalt)
    End Sub

    ' Ruft die Namensprüfung von Form1 für das Feld auf und meldet, ob sie es abweist (e.Cancel).
    Private Shared Function Abgewiesen(f As Form1, box As TextBox) As Boolean
        Dim args As New ComponentModel.CancelEventArgs()
        ' The private handler is invoked by reflection with the box as sender, so the same
        ' VornameTextBox_Validating also checks NachnameTextBox. e.Cancel is the handler's
        ' verdict.
        GetType(Form1).GetMethod("VornameTextBox_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {box, args})
        Return args.Cancel
    End Function

    <Fact>
    Public Sub LeererNameWirdAbgewiesen()
        Dim f = Starten()
        ' A blank first name records message 1 when the field is left. The direct call with the
        ' blank value adds message 2, the valid name adds none (count stays 2), and the empty last
        ' name adds message 3.
        Eintragen(f.VornameTextBox, " ")
        Verlassen(f.NachnameTextBox)
        Assert.Equal({"Bitte Vor- und Nachnamen eingeben !"}, Programm.Meldungen)
        Assert.True(Abgewiesen(f, f.VornameTextBox))

        Eintragen(f.VornameTextBox, "Berta")
        Assert.False(Abgewiesen(f, f.VornameTextBox))
        Assert.Equal(2, Programm.Meldungen.Count)

        f.NachnameTextBox.Text = ""
        Assert.True(Abgewiesen(f, f.NachnameTextBox))
        Assert.Equal(3, Programm.Meldungen.Count)
    End Sub

    <Fact>
    Public Sub StundenSatzUndProzentFuellenDenBetragWieLst2010()
        Dim f = Starten()
        ' ToString uses the current culture, as do FormatNumber and the form's parsing, so the
        ' decimal separator matches on any machine.
        Eintragen(f.SamstagFaktorTextBox, (2.001).ToString())
        Eintragen(f.SamstagStdTextBox, "5")
        Eintragen(f.SamstagProzentTextBox, "50")
        ' lst2010: 2,001 x 5 = 10,005, gerundet 10,01; davon 50 % = 5,005, gerundet 5,01
        Assert.Equal(FormatNumber(5.01, 2), f.SamstagBetragTextBox.Text)

        ' There is no percent field here: 12.5 × 8 = 100 goes straight into the amount.
        Eintragen(f.LFZKrankFaktorTextBox, (12.5).ToString())
        Eintragen(f.LFZKrankStdTextBox, "8")
        Assert.Equal(FormatNumber(100, 2), f.LFZKrankBetragTextBox.Text)
    End Sub

    <Fact>
    Public Sub BetraegeFolgenDemDatensatzUndEingabenSindNichtGespeichert()
        Dim f = Starten()
        ' The first employee is current at start: 10 × 5 = 50.
        Assert.Equal(FormatNumber(50, 2), f.StdlBetragTextBox.Text)

        ' Position 1 is the second employee, 20 × 10 = 200. Merely moving to another record must
        ' not set the unsaved status.
        f.PersonalstammBindingSource.Position = 1
        Application.DoEvents()
        Assert.Equal("Bernd", f.VornameLabel2.Text)
        Assert.Equal(FormatNumber(200, 2), f.StdlBetragTextBox.Text)
        Assert.NotEqual("Nicht gespeichert", f.ToolStripStatusLabel5.Text)

        ' Typing a new amount alone, without leaving the field, already sets "Nicht gespeichert".
        Eintragen(f.GehaltTextBox, "3100")
        Assert.Equal("Nicht gespeichert", f.ToolStripStatusLabel5.Text)
    End Sub

    <Fact>
    Public Sub RueckgaengigStelltDenGespeichertenWertWiederHer()
        Dim f = Starten()
        Eintragen(f.GehaltTextBox, "4000")
        Verlassen(f.ProvisionTextBox)
        Assert.Equal(4000.0, f.Test1DataSet.Personalstamm(0).Gehalt)

        ' Yes is set in advance as the answer to the confirmation that the cancel button raises.
        Programm.Antworten(DialogResult.Yes)
        f.PersonalstammBindingNavigatorCancelItem.PerformClick()
        Application.DoEvents()

        Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Änderungen wirklich verwerfen"))
        ' The row, the text box and HasChanges all return to the state before the edit, so
        ' discarding also resets the change tracking.
        Assert.Equal(3000.0, f.Test1DataSet.Personalstamm(0).Gehalt)
        Assert.Equal(3000.0, Double.Parse(f.GehaltTextBox.Text))
        Assert.False(f.Test1DataSet.HasChanges())
    End Sub

    <Fact>
    Public Sub GewaehltesJahrGehtAnDieJahresberichteUndDasLohnkonto()
        Dim f = Starten()
        ' At start the newest year 2026 is selected, and the account grid shows its two months.
        Assert.Equal("2026", f.LabelJahr4.Text)
        Assert.Equal(2, f.LohnkontoBindingSource.Count)

        Zeigen(f.JahrDataGridView)
        ' Row 1 of the year grid holds 2025, as the label check shows, so the years are listed
        ' newest first.
        f.JahrDataGridView.CurrentCell = f.JahrDataGridView.Rows(1).Cells(0)
        Application.DoEvents()

        Assert.Equal("2025", f.LabelJahr4.Text)
        ' Only January 2025 remains; the account binding source follows the year chosen in the
        ' grid.
        Assert.Equal(1, f.LohnkontoBindingSource.Count)
        Assert.Equal(2025, CType(f.LohnkontoBindingSource(0), DataRowView)("Jahr"))

        ' Die Spaltensätze Gesamt, Laufend und Einmalig laufen bis zu ihrer letzten Spalte durch.
        Zeigen(f.LohnkontoDataGridView)
        ' Each tuple pairs a column-set button with the last column of its set; that column must
        ' be visible after the click.
        For Each satz In {(f.Button2, "Auszahlung"), (f.Button3, "AuszahlungLfd"), (f.Button4, "AuszahlungEin")}
            satz.Item1.PerformClick()
            Assert.True(f.LohnkontoDataGridView.Columns(satz.Item2).Visible, satz.Item2)
        Next
    End Sub

    <Fact>
    Public Sub MonatsauswahlZeigtNurDenMonatDesLohnkontos()
        Dim f = Starten()
        ' Setting SelectedItem triggers the month filter, and DoEvents lets it run.
        f.ComboBox1.SelectedItem = "Februar"
        Application.DoEvents()
        Assert.Equal(1, f.LohnkontoBindingSource.Count)
        Assert.Equal("Februar", CType(f.LohnkontoBindingSource(0), DataRowView)("Monat"))

        f.ComboBox1.SelectedItem = "Alle"
        Application.DoEvents()
        ' "Alle" shows both 2026 months. The January 2025 row stays hidden because the year filter
        ' still applies.
        Assert.Equal(2, f.LohnkontoBindingSource.Count)
    End Sub

    <Fact>
    Public Sub KUGTeiltDieDifferenzDerLeistungssaetzeAufKUGUndKrankengeld()
        Dim f = Starten()
        ' Worked example: 800 − 300 = 500 over 50 + 10 + 20 = 80 hours gives 6.25 per hour. The 20
        ' sick-pay hours give 20 × 6.25 = 125, and the other 60 hours give 60 × 6.25 = 375.
        Eintragen(f.KUGSollLstgSatzTextBox, "800")
        Eintragen(f.KUGIstLstgSatzTextBox, "300")
        Eintragen(f.KUGAusfallStdTextBox, "50")
        Eintragen(f.KUGKrankStdTextBox, "10")
        Eintragen(f.KUGKrkgeldStdTextBox, "20")
        ' Moving the focus to the button first validates the last box, so its value is bound
        ' before the calculation runs.
        Verlassen(f.Button20)
        f.Button20.PerformClick()
        Application.DoEvents()

        ' 800 - 300 = 500 für 80 Ausfallstunden; 20 davon mit Krankengeld: 125
        Dim pers = f.Test1DataSet.Personalstamm(0)
        Assert.Equal(375.0, pers.KUGGeld)
        Assert.Equal(125.0, pers.KUGKrankengeld)
        Assert.Equal(375.0, Double.Parse(f.KUGGeldTextBox.Text))
        Assert.Equal(125.0, Double.Parse(f.KUGKrankengeldTextBox.Text))
    End Sub

    <Fact>
    Public Sub RegistrierungSpeichertDenWertUndEinFalscherSperrtDieEchtabrechnung()
        ' The stored setting is saved first, so Finally can put it back after the test overwrites
        ' it.
        Dim vorher = Global.CALRILIN.My.MySettings.Default.Setting
        Try
            Dim f = Starten()
            ' The menu click opens a modal dialog, and PerformClick does not return until it
            ' closes. A timer polling every 50 ms finds the dialog by its title, stops itself,
            ' fills it in and closes it.
            Dim uhr As New Timer With {.Interval = 50}
            AddHandler uhr.Tick,
                Sub()
                    ' ToList takes a snapshot, because closing the dialog changes
                    ' Application.OpenForms during the loop.
                    For Each fenster In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Text = "Registrierung").ToList()
                        uhr.Stop()
                        fenster.Controls.OfType(Of TextBox)().Single().Text = "falsch"
                        ' Setting DialogResult on a modal form closes it, which lets PerformClick
                        ' return.
                        fenster.DialogResult = DialogResult.OK
                    Next
                End Sub
            uhr.Start()
            f.RegistrierungToolStripMenuItem.PerformClick()
            uhr.Dispose()
            Assert.Equal("falsch", Global.CALRILIN.My.MySettings.Default.Setting)

            ' Drei Monate sind abgerechnet; die Vorschau für März 2026 sperrt die Echtabrechnung.
            Assert.Equal(3, f.MonatJahrDataGridView.RowCount)
            ' The date picker is set to March 2026, a month after the three that already have
            ' accounts.
            f.AbrechnungDateTimePicker.Value = New Date(2026, 3, 31)
            Application.DoEvents()
            Assert.False(f.ButtonEchtabrechnung.Enabled)
        Finally
            ' Restores and saves the previous setting even when an assert fails, so later runs do
            ' not start with "falsch".
            Global.CALRILIN.My.MySettings.Default.Setting = vorher
            Global.CALRILIN.My.MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub HilfeKurzarbeitergeldOeffnetKUGpdfUndDieHilfenLiegenBei()
        ' All four help files must lie next to the test binaries. Each must begin with the "%PDF-"
        ' header and contain a "/Count 1" entry.
        For Each name In {"CALRILIN.pdf", "DLS.pdf", "Unbedingt lesen.pdf", "KUG.pdf"}
            Dim datei = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
            Assert.True(File.Exists(datei), datei)
            Dim inhalt = File.ReadAllText(datei, Text.Encoding.GetEncoding(28591))
            Assert.StartsWith("%PDF-", inhalt)
            Assert.Contains("/Count 1", inhalt)
        Next

        Dim f = Starten()
        ' The menu item is clicked with no such PDF in the working folder, and every message must
        ' end with the name of the missing file.
        f.ToolStripMenuItem3.PerformClick()
        Application.DoEvents()
        ' Im Arbeitsordner des Tests liegt kein KUG.pdf: die Meldung nennt die gesuchte Datei.
        Assert.All(Programm.Meldungen, Sub(m) Assert.EndsWith("- KUG.pdf", m))
    End Sub

End Class
