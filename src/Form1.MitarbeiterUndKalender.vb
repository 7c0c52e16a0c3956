' Handles the employee record navigator, saving when the form closes, and a monthly absence
' calendar for the current employee. Deleting asks for confirmation first, and adding sets column
' defaults for new employee rows. The calendar button finds or creates the absence row for the
' current employee, year and month, makes it current, and passes year and month to Kalenderzeigen.
' Changing the month combo or the selected absence row also calls Kalenderzeigen. Combo index 0
' stands for January, and Kalenderzeigen stores Easter Sunday and Repentance Day in the form
' fields Ostersonntag and Busstag.
Imports Microsoft.Win32
Imports System.Deployment.Application
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Nothing is removed unless the user answers Yes.
        Dim response = MessageBox.Show("Es werden alle Daten dieses Datensatzes unwiderruflich gelöscht." & vbNewLine & "Möchten Sie fortfahren ?", "Datensatz löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If response = Windows.Forms.DialogResult.Yes Then
            Try
                ' Any exception from RemoveCurrent is shown as a message and not rethrown, so the
                ' form stays open.
                PersonalstammBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try

            ' These defaults are set on the table columns, not on a row, so they apply to every
            ' row created afterwards and leave existing rows unchanged.
            Test1DataSet.Personalstamm.GeburtsdatumColumn.DefaultValue = Today.Date
            Test1DataSet.Personalstamm.EintrittColumn.DefaultValue = Today.Date
            Test1DataSet.Personalstamm.SteuerklasseColumn.DefaultValue = 1
            Test1DataSet.Personalstamm.KinderfreibetragColumn.DefaultValue = 0
            Test1DataSet.Personalstamm.MinijobColumn.DefaultValue = False
            Test1DataSet.Personalstamm.FaktorColumn.DefaultValue = 0
            Test1DataSet.Personalstamm.KonfessionColumn.DefaultValue = "--"
            Test1DataSet.Personalstamm.KonfessionEheColumn.DefaultValue = "--"
            Test1DataSet.Personalstamm.KirchensteuerColumn.DefaultValue = "8% Bayern"
            Test1DataSet.Personalstamm.BgruppeKVColumn.DefaultValue = "1 Allg. Beitrag"
            Test1DataSet.Personalstamm.BgruppeRVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.BgruppeAVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.BgruppePVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.PersgruppeColumn.DefaultValue = "101"
            Test1DataSet.Personalstamm.AGZuschussColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PVZuschlagColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PVSachsenColumn.DefaultValue = False
            Test1DataSet.Personalstamm.BBGOstColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GleitzoneColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GleitzoneRVColumn.DefaultValue = False
            Test1DataSet.Personalstamm.MinijobColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PausteuerColumn.DefaultValue = False
            Test1DataSet.Personalstamm.SteuertageColumn.DefaultValue = 30
            Test1DataSet.Personalstamm.SVTageColumn.DefaultValue = 30
            ' Only the year is taken here, while the birth and entry dates above default to
            ' today's full date.
            Test1DataSet.Personalstamm.ErstbezugsjahrColumn.DefaultValue = Today.Year
            Test1DataSet.Personalstamm.AustrittColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BemerkungColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StrasseColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.PLZColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.OrtColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.VersnrColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.MehrfachColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GeringColumn.DefaultValue = False
            Test1DataSet.Personalstamm.KeineInsoColumn.DefaultValue = False
            Test1DataSet.Personalstamm.AKBremenColumn.DefaultValue = False
            Test1DataSet.Personalstamm.AKSaarColumn.DefaultValue = False
            Test1DataSet.Personalstamm.BanknameColumn.DefaultValue = String.Empty
            ' The IBAN field starts prefilled with the country code, so the user types only the
            ' remainder.
            Test1DataSet.Personalstamm.IbanColumn.DefaultValue = "DE"
            Test1DataSet.Personalstamm.BGGTSColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.GeburtsnameColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.TitelColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.GeschlechtColumn.DefaultValue = "männlich"
            Test1DataSet.Personalstamm.eTinColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BerufColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BICColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StrasseBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.PLZBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.OrtBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StaatColumn.DefaultValue = "000"


            ' Switching to the first tab and focusing the first-name box lets typing start at once
            ' in the new record.
            TabControl1.SelectedTab = TabPage1
            VornameTextBox.Select()

            'Löschen freigeben
            BindingNavigatorDeleteItem.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs Speichern whenever the form is closing.
        Speichern()
    End Sub

    'Fehlzeitenkalender: für den aktuellen Mitarbeiter die Zeile des gewählten Monats im Abrechnungsjahr anlegen, falls keine besteht
    Private Sub ButtonKalenderladen_Click(sender As Object, e As EventArgs) Handles ButtonKalenderladen.Click
        Try
            ' With no current employee there is no parent for an absence row, so the handler does
            ' nothing.
            If PersonalstammBindingSource.Current Is Nothing Then
                Exit Sub
            End If
            ' Validate and EndEdit commit pending edits in the bound controls before the employee
            ' row is read and used as the parent of absence rows.
            Me.Validate()
            Me.PersonalstammBindingSource.EndEdit()
            ' Throws if Current is not a DataRowView; the Catch below shows that as a message.
            Dim pers As Test1DataSet.PersonalstammRow = CType(CType(PersonalstammBindingSource.Current, DataRowView).Row, Test1DataSet.PersonalstammRow)
            Dim kalJahr As Integer = AbrechnungDateTimePicker.Value.Year
            Dim kalMonat As Integer = AbrechnungDateTimePicker.Value.Month
            ' A month chosen in the combo overrides the picker's month, but the year always comes
            ' from the picker.
            If ComboBox2.SelectedIndex >= 0 Then
                kalMonat = ComboBox2.SelectedIndex + 1
            End If
            ' Monat wie in der Echtabrechnung: der volle Monatsname
            Dim fz As Test1DataSet.FehlzeitenRow = Nothing
            For Each row As Test1DataSet.FehlzeitenRow In pers.GetFehlzeitenRows()
                ' Rows match by the year as text and the full month name. If several rows match,
                ' the last one wins. MonthName follows the current culture, so stored names must
                ' have been written under the same culture to match.
                If row("Jahr").ToString = kalJahr.ToString And row("Monat").ToString = MonthName(kalMonat, False) Then
                    fz = row
                End If
            Next
            ' A missing month gets a new row keyed by personnel number, year and month name, so
            ' loading again finds it and adds no duplicate.
            If fz Is Nothing Then
                fz = Test1DataSet.Fehlzeiten.NewFehlzeitenRow()
                fz.Persnr = pers.PersNummer
                fz.Jahr = kalJahr
                fz.Monat = MonthName(kalMonat, False)
                Test1DataSet.Fehlzeiten.Rows.Add(fz)
            End If
            ' This scan makes the found or new row current in the grid's binding source. If the
            ' row is not in that source's list, the position stays where it was.
            For i As Integer = 0 To FehlzeitenBindingSource.Count - 1
                If CType(FehlzeitenBindingSource(i), DataRowView).Row Is fz Then
                    FehlzeitenBindingSource.Position = i
                End If
            Next
            Kalenderzeigen(kalJahr, kalMonat)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Monatsauswahl: Kalender des Monats im Abrechnungsjahr zeigen
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Only indexes 0 to 11 map to months, which keeps out the unselected state -1 and any
        ' extra items.
        If ComboBox2.SelectedIndex >= 0 And ComboBox2.SelectedIndex < 12 Then
            Kalenderzeigen(AbrechnungDateTimePicker.Value.Year, ComboBox2.SelectedIndex + 1)
        End If
    End Sub

    'Gewählte Fehlzeitenzeile: Kalender ihres Monats zeigen
    Private Sub FehlzeitenDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles FehlzeitenDataGridView.SelectionChanged
        If FehlzeitenDataGridView.CurrentRow Is Nothing OrElse FehlzeitenDataGridView.CurrentRow.DataBoundItem Is Nothing Then
            Exit Sub
        End If
        Dim fz As DataRow = CType(FehlzeitenDataGridView.CurrentRow.DataBoundItem, DataRowView).Row
        ' A row without a year or month cannot be placed on a calendar, so it is skipped.
        If fz.IsNull("Jahr") Or fz.IsNull("Monat") Then
            Exit Sub
        End If
        For kalMonat As Integer = 1 To 12
            If MonthName(kalMonat, False) = fz("Monat").ToString Then
                ' Setting SelectedIndex can fire ComboBox2_SelectedIndexChanged, which draws the
                ' calendar with the picker's year. The call below then redraws it with the row's
                ' own year, so that year is what stays visible.
                If ComboBox2.Items.Count >= 12 Then
                    ComboBox2.SelectedIndex = kalMonat - 1
                End If
                Kalenderzeigen(CInt(fz("Jahr")), kalMonat)
            End If
        Next
    End Sub

    'Kalender des Monats in den Spaltenköpfen der Tage (Eins bis Dreieins): Tag und Wochentag, Wochenende grau, Feiertage rot
    Private Sub Kalenderzeigen(kalJahr As Integer, kalMonat As Integer)
        ' Ostersonntag nach der Gaußschen Osterformel (gregorianischer Kalender)
        Dim a As Integer = kalJahr Mod 19
        Dim b As Integer = kalJahr \ 100
        Dim c As Integer = kalJahr Mod 100
        ' h and l follow the Gauss Easter formula's steps. The last expression packs the month as
        ' the quotient by 31 and the day as the remainder plus one: 123 gives 123 \ 31 = 3 (March)
        ' and 123 Mod 31 + 1 = 31.
        Dim h As Integer = (19 * a + b - b \ 4 - (b - (b + 8) \ 25 + 1) \ 3 + 15) Mod 30
        Dim l As Integer = (32 + 2 * (b Mod 4) + 2 * (c \ 4) - h - c Mod 4) Mod 7
        Dim m As Integer = (a + 11 * h + 22 * l) \ 451
        Ostersonntag = New Date(kalJahr, (h + l - 7 * m + 114) \ 31, (h + l - 7 * m + 114) Mod 31 + 1)
        ' Buß- und Bettag: der Mittwoch vor dem 23. November
        Busstag = New Date(kalJahr, 11, 22)
        ' Steps back from 22 November to the nearest Wednesday, or stays if it is one. If the 22nd
        ' is a Friday (DayOfWeek 5), the offset is (5 - 3 + 7) Mod 7 = 2, giving the 20th. If it
        ' is a Thursday, the offset is 1, giving the 21st.
        Busstag = Busstag.AddDays(-((Busstag.DayOfWeek - DayOfWeek.Wednesday + 7) Mod 7))
        ' Relative to Easter: -2 Good Friday, +1 Easter Monday, +39 Ascension, +49 Whit Sunday,
        ' +50 Whit Monday. The rest are fixed dates plus Repentance Day.
        Dim feiertage As New List(Of Date) From {New Date(kalJahr, 1, 1), Ostersonntag.AddDays(-2), Ostersonntag, Ostersonntag.AddDays(1), New Date(kalJahr, 5, 1),
            Ostersonntag.AddDays(39), Ostersonntag.AddDays(49), Ostersonntag.AddDays(50), New Date(kalJahr, 10, 3), Busstag, New Date(kalJahr, 12, 25), New Date(kalJahr, 12, 26)}
        For i As Integer = 0 To 30
            ' The day columns are taken to start at table column index 3, and the grid column is
            ' looked up by that name. A day without a grid column is skipped.
            Dim spalte As DataGridViewColumn = FehlzeitenDataGridView.Columns(Test1DataSet.Fehlzeiten.Columns(i + 3).ColumnName)
            If spalte Is Nothing Then
                Continue For
            End If
            ' Columns past the month's length, such as 29 to 31 in a 28-day February, get a blank
            ' header and no colour.
            If i < Date.DaysInMonth(kalJahr, kalMonat) Then
                Dim tag As New Date(kalJahr, kalMonat, i + 1)
                spalte.HeaderText = (i + 1).ToString & " " & Format(tag, "ddd")
                ' A holiday on a weekend is marked red, because the holiday check comes before the
                ' weekend check.
                If feiertage.Contains(tag) Then
                    spalte.HeaderCell.Style.BackColor = Color.LightCoral
                ElseIf tag.DayOfWeek = DayOfWeek.Saturday Or tag.DayOfWeek = DayOfWeek.Sunday Then
                    spalte.HeaderCell.Style.BackColor = Color.LightGray
                Else
                    ' Color.Empty clears the colour set for this column by an earlier month.
                    spalte.HeaderCell.Style.BackColor = Color.Empty
                End If
            Else
                spalte.HeaderText = ""
                spalte.HeaderCell.Style.BackColor = Color.Empty
            End If
        Next
    End Sub
End Class
