Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Controls Declaration"

#End Region

    'Nachschlagelisten Firmenstamm (Schlüssel Firmennummer), gefüllt wie in Firmenstamm.updateFirmenstamm
    Public dic As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' Each Fa dictionary is keyed by the same Firmennummer as dic and is filled in the same loop
    ''' in Stammlistenfuellen, so a key found in dic can be looked up in all of them.
    ''' </summary>
    Public dicFaStrasse As New Dictionary(Of Integer, String)
    Public dicFaPLZ As New Dictionary(Of Integer, String)
    Public dicFaOrt As New Dictionary(Of Integer, String)
    Public dicFaTelefon As New Dictionary(Of Integer, String)
    Public dicFaFax As New Dictionary(Of Integer, String)
    Public dicFaMail As New Dictionary(Of Integer, String)
    Public dicFaStnummer As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' Betriebsnummer is kept as Long and FiamtNr as Integer, matching the typed Firmenstamm
    ''' properties the values are copied from.
    ''' </summary>
    Public dicFaBetrnummer As New Dictionary(Of Integer, Long)
    Public dicFaFinanzamt As New Dictionary(Of Integer, String)
    Public dicFaFiamtnr As New Dictionary(Of Integer, Integer)
    Public dicPauKistVV As New Dictionary(Of Integer, Boolean)
    Public dicKistVV As New Dictionary(Of Integer, String)
    Public dicLstAn As New Dictionary(Of Integer, String)

    'Nachschlagelisten Krankenkassenstamm (Schlüssel KKnummer), gefüllt wie in KKstamm.updateKKstamm
    Public dicKK As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' These are keyed by KKnummer and filled in one loop, in the same way as the Firmenstamm
    ''' dictionaries.
    ''' </summary>
    Public dicKKZusatz As New Dictionary(Of Integer, String)
    Public dicKKStrasse As New Dictionary(Of Integer, String)
    Public dicKKPlz As New Dictionary(Of Integer, String)
    Public dicKKOrt As New Dictionary(Of Integer, String)
    Public dicKKBetrnummer As New Dictionary(Of Integer, Long)
    ''' <summary>
    ''' ProzentU1, ProzentU2 and Zusatzbeitrag are copied as Double values, unchanged from the
    ''' KKstamm row.
    ''' </summary>
    Public dicU1 As New Dictionary(Of Integer, Double)
    Public dicU2 As New Dictionary(Of Integer, Double)
    Public dicZu As New Dictionary(Of Integer, Double)

    'Beim Laden des Forms: Sichten anlegen, Datenbank lesen
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The views are built over the table objects themselves, so they stay valid after Reload,
        ' because Clear and ReadXml change the rows and not the tables.
        rechne = New Berechnung
        rechne.dv1 = New DataView(Me.Test1DataSet.Lohnkonto)
        dv = New DataView(Me.Test1DataSet.Report)
        dv2 = New DataView(Me.Test1DataSet.LstBesch)
        DataGridView1.DataSource = dv
        ' Reload runs last, because the DataViews and the grid's data source have to exist before
        ' the data is read and Report is rebuilt.
        Reload()
    End Sub

    'Offene Eingaben übernehmen und die ganze Datenbank in PLGe.xml schreiben
    Public Sub Speichern()
        Try
            ' Validate pushes the focused control's pending value into its binding, and each
            ' EndEdit then commits the current row edit; without them, the value being typed would
            ' be missing from the file.
            Me.Validate()
            Me.PersonalstammBindingSource.EndEdit()
            Me.LohnkontoBindingSource.EndEdit()
            Me.BnachweisBindingSource.EndEdit()
            Me.LstBeschBindingSource.EndEdit()
            Me.FehlzeitenBindingSource.EndEdit()
            ' The path is relative, so the file lands in the working directory, the same place
            ' Reload reads it from.
            Me.Test1DataSet.WriteXml("PLGe.xml")
            ' This line is reached only when WriteXml did not throw, so after a failed write the
            ' rows keep their change state and the status label does not say Gespeichert.
            Me.Test1DataSet.AcceptChanges()
            ToolStripStatusLabel5.Text = "Gespeichert"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'PLGe.xml neu einlesen (nach dem Speichern in Firmenstamm und KKstamm), Listen und Ansichten neu füllen
    Public Sub Reload()
        Try
            ' Clearing first means the file's rows replace the loaded rows; otherwise they would
            ' be added to them.
            Me.Test1DataSet.Clear()
            ' If no file exists yet, all tables stay empty, and the lists and views are built from
            ' nothing.
            If File.Exists("PLGe.xml") Then
                Me.Test1DataSet.ReadXml("PLGe.xml")
            End If
            ' The rows just read are marked unchanged, so only later edits count as changes.
            Me.Test1DataSet.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This runs outside the Try, so the lists are rebuilt even when reading failed, from
        ' whatever the tables then hold.
        Stammlistenfuellen()
        'Die Auswahllisten sind erst jetzt gefüllt: Firmen- und Kassennummer neu anzeigen
        Me.PersonalstammBindingSource.ResetBindings(False)
        Ansichtenaktualisieren()
    End Sub

    'Dictionaries und Auswahllisten aus Firmenstamm und KKstamm füllen
    Private Sub Stammlistenfuellen()
        ' Dictionary.Add throws on a duplicate key, and a typed row property throws on DBNull; in
        ' either case the catch ends filling at that row, and the later lists stay partly filled
        ' or empty.
        Try
            dic.Clear()
            dicFaStrasse.Clear()
            dicFaPLZ.Clear()
            dicFaOrt.Clear()
            dicFaTelefon.Clear()
            dicFaFax.Clear()
            dicFaMail.Clear()
            dicFaStnummer.Clear()
            dicFaBetrnummer.Clear()
            dicFaFinanzamt.Clear()
            dicFaFiamtnr.Clear()
            dicPauKistVV.Clear()
            dicKistVV.Clear()
            dicLstAn.Clear()
            FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDown
            FirmennummerComboBox.Items.Clear()
            For Each row As Test1DataSet.FirmenstammRow In Me.Test1DataSet.Firmenstamm.Rows
                FirmennummerComboBox.Items.Add(row.Firmennummer)
                dic.Add(row.Firmennummer, row.Firmenname)
                dicFaStrasse.Add(row.Firmennummer, row.Strasse)
                dicFaPLZ.Add(row.Firmennummer, row.Plz)
                dicFaOrt.Add(row.Firmennummer, row.Ort)
                dicFaTelefon.Add(row.Firmennummer, row.Telefon)
                dicFaFax.Add(row.Firmennummer, row.Telefax)
                dicFaMail.Add(row.Firmennummer, row.EMail)
                dicFaStnummer.Add(row.Firmennummer, row.Stnummer)
                dicFaBetrnummer.Add(row.Firmennummer, row.Betriebsnummer)
                dicFaFinanzamt.Add(row.Firmennummer, row.Finanzamt)
                dicFaFiamtnr.Add(row.Firmennummer, row.FiamtNr)
                dicPauKistVV.Add(row.Firmennummer, row.PauKistVV)
                dicKistVV.Add(row.Firmennummer, row.KistVV)
                dicLstAn.Add(row.Firmennummer, row.LstAnmeldung)
            Next
            ' DropDownList restricts the combo box to the numbers just added, and the user cannot
            ' type one.
            FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDownList

            dicKK.Clear()
            dicKKZusatz.Clear()
            dicKKStrasse.Clear()
            dicKKPlz.Clear()
            dicKKOrt.Clear()
            dicKKBetrnummer.Clear()
            dicU1.Clear()
            dicU2.Clear()
            dicZu.Clear()
            KKnummerComboBox.DropDownStyle = ComboBoxStyle.DropDown
            KKnummerComboBox.Items.Clear()
            ' This is the same pattern as for the firms: one combo item and one entry in each KK
            ' dictionary per KKstamm row.
            For Each dr As Test1DataSet.KKstammRow In Me.Test1DataSet.KKstamm.Rows
                KKnummerComboBox.Items.Add(dr.KKnummer)
                dicKK.Add(dr.KKnummer, dr.KKname)
                dicKKZusatz.Add(dr.KKnummer, dr.Zusatz)
                dicKKStrasse.Add(dr.KKnummer, dr.Strasse)
                dicKKPlz.Add(dr.KKnummer, dr.PLZ)
                dicKKOrt.Add(dr.KKnummer, dr.Ort)
                dicKKBetrnummer.Add(dr.KKnummer, dr.Betriebsnummer)
                dicU1.Add(dr.KKnummer, dr.ProzentU1)
                dicU2.Add(dr.KKnummer, dr.ProzentU2)
                dicZu.Add(dr.KKnummer, dr.Zusatzbeitrag)
            Next
            KKnummerComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Alter des aktuellen Mitarbeiters im Abrechnungsmonat
    Public Sub Altersermittlung()
        Dim nMonate, nTag As Integer
        ' DateDiff with Month counts the month boundaries crossed and ignores the day. For
        ' example, birth on 15.03.2000 and billing on 01.03.2023 give 276 months.
        nMonate = DateDiff(DateInterval.Month, GeburtsdatumDateTimePicker.Value, AbrechnungDateTimePicker.Value)
        nTag = DatePart(DateInterval.Day, GeburtsdatumDateTimePicker.Value)
        ' Wie in der Echtabrechnung: im Monat des 23. Geburtstags noch 22, außer bei Geburt am 1.
        nyears = Math.Floor(nMonate / 12)
        ' With 276 months (exactly 23 years) and a birth day of 15, nyears becomes 22; a birth on
        ' the 1st keeps 23.
        If nyears = 23 AndAlso nMonate = 23 * 12 And nTag > 1 Then
            nyears = nyears - 1
        End If
        ' Regelaltersgrenze: vollendete Lebensjahre am Abrechnungsdatum
        nyearsrente = Math.Floor(nMonate / 12)
        ' The value drops by one only in the birthday month, when the birth day is later than the
        ' billing day. For example, birth on 20.06.1958 gives 804 months at 10.06.2025, which is
        ' 67 reduced to 66; at 25.06.2025 it stays 67.
        If nMonate Mod 12 = 0 AndAlso nTag > AbrechnungDateTimePicker.Value.Day Then
            nyearsrente = nyearsrente - 1
        End If
    End Sub

    'Abgeleitete Ansichten: Jahre, Monate, Abrechnungen und die Tabelle Report für Berichte und Abfrage
    Private Sub Ansichtenaktualisieren()
        Try
            ' Sorting before grouping puts the newest year first, because each group appears
            ' in the order its first row is met. Inside a year, months appear in the order
            ' their rows were added.
            Dim JahrgruppierungRows = From row In Test1DataSet.Lohnkonto Order By row.Jahr Descending
                                      Group By Jahr = row.Jahr
                                      Into ToList()
            ' Each group is one year and month pair that occurs in Lohnkonto.
            Dim MonatJahrgruppierungRows = From row In Test1DataSet.Lohnkonto Order By row.Jahr Descending
                                           Group By row.Jahr, row.Monat
                                           Into ToList()
            ' Each group is one employee in one month, with the name fields included in the key.
            Dim DLSgruppierungRows = From row In Test1DataSet.Lohnkonto Order By row.Jahr Descending
                                     Group By row.Persnr, row.Vorname, row.Nachname, row.Jahr, row.Monat
                                     Into ToList()
            JahrDataGridView.DataSource = JahrgruppierungRows.ToList
            ' Each ToList runs the query again, so the two grids get separate lists of the same
            ' year groups.
            DLSDataGridView.DataSource = JahrgruppierungRows.ToList
            MonatJahrDataGridView.DataSource = MonatJahrgruppierungRows.ToList
            ReportDataGridView.DataSource = DLSgruppierungRows.ToList

            ' Report: eine Zeile je Lohnkonto-Zeile mit den gleichnamigen Spalten aus Lohnkonto,
            ' Personalstamm, Firmenstamm und KKstamm
            Test1DataSet.Report.Clear()
            For Each lk As Test1DataSet.LohnkontoRow In Test1DataSet.Lohnkonto.Rows
                ' A FindBy call returns Nothing when the key is missing; the KK lookup needs the
                ' employee row, because KKnummer is taken from it.
                Dim ps As Test1DataSet.PersonalstammRow = Test1DataSet.Personalstamm.FindByPersNummer(lk.Persnr)
                Dim fs As Test1DataSet.FirmenstammRow = Test1DataSet.Firmenstamm.FindByFirmennummer(lk.Firmennummer)
                Dim kk As Test1DataSet.KKstammRow = Nothing
                If ps IsNot Nothing Then
                    kk = Test1DataSet.KKstamm.FindByKKnummer(ps.KKnummer)
                End If
                ' The order of the sources sets the priority: a column name found in Personalstamm
                ' and Firmenstamm, such as Strasse, takes the employee's value unless it is
                ' DBNull.
                Zeileuebernehmen(Test1DataSet.Report, lk, ps, fs, kk)
            Next
            ReportSVfuellen()
            ReportLstBeschfuellen()
            ReportDLSfuellen()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Neue Zeile in ziel aus den gleichnamigen Spalten der Quellzeilen; die erste Quelle mit Wert gilt
    Private Sub Zeileuebernehmen(ziel As DataTable, ParamArray quellen() As DataRow)
        ' Slots that no source fills stay Nothing.
        Dim werte(ziel.Columns.Count - 1) As Object
        For i As Integer = 0 To ziel.Columns.Count - 1
            For Each quelle As DataRow In quellen
                If quelle IsNot Nothing AndAlso quelle.Table.Columns.Contains(ziel.Columns(i).ColumnName) Then
                    Dim spalte As DataColumn = quelle.Table.Columns(ziel.Columns(i).ColumnName)
                    ' The name and the exact type must both match; a DBNull value or a different
                    ' type lets the next source supply the value.
                    If spalte.DataType Is ziel.Columns(i).DataType AndAlso Not IsDBNull(quelle(spalte)) Then
                        werte(i) = quelle(spalte)
                        ' This leaves only the loop over the sources, so the first match wins and
                        ' the next target column is processed.
                        Exit For
                    End If
                End If
            Next
        Next
        ' Passing True makes LoadDataRow accept the row at once, so it does not appear as a
        ' pending change.
        ziel.LoadDataRow(werte, True)
    End Sub

    'Neuer Datensatz (AddNew): die Position rückt auf ihn vor
    Private Sub PersonalstammBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles PersonalstammBindingSource.ListChanged
        Neuenzeigen(PersonalstammBindingSource, e)
    End Sub

    'Mono rückt nach AddNew anders als .NET nicht auf die neue Zeile vor; auch für Firmenstamm und KKstamm
    Friend Shared Sub Neuenzeigen(bs As BindingSource, e As System.ComponentModel.ListChangedEventArgs)
        ' IsNew is true only for a row that AddNew created and that is not yet committed, so rows
        ' added by ReadXml or by code do not move the position.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then
            ' e.NewIndex is the position of the new item in the binding source's list, so the
            ' navigator and the bound controls show the blank record.
            bs.Position = e.NewIndex
        End If
    End Sub
End Class
