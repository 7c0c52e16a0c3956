' Checks and formats the leaving date, switches which payroll account columns are shown, and
' builds a row filter from user choices. It also opens the help documents and the master-data
' dialogs and shows the embedded .rdlc reports. Selection handlers on the report grids copy the
' chosen personnel number, year and month into shared fields (Persnr, Jahr, Monat, Jahr1, Monat1,
' Jahr3). The report buttons later pass whatever those fields last held as report parameters,
' either inline or through Berichtzeigen. The fill methods rebuild the ReportSV, ReportLstBesch
' and ReportDLS tables from the dataset's tables, skipping deleted rows, and hand the matching
' rows to Zeileuebernehmen.
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Datum Austritt
    Private Sub AustrittTextBox_Enter(sender As Object, e As EventArgs) Handles AustrittTextBox.Enter
        ' Yellow marks the field while it has focus. It turns back to white only in Validated,
        ' which does not run while Validating cancels, so an entry that fails the check stays
        ' highlighted.
        AustrittTextBox.BackColor = Color.Yellow
    End Sub

    Private Sub AustrittDateTimePicker_Enter(sender As Object, e As EventArgs) Handles AustrittDateTimePicker.Enter
    End Sub

    Private Sub AustrittDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles AustrittDateTimePicker.ValueChanged
        ' Writes the picked date into the text box as a short date in the current culture, so a
        ' date picked from the calendar goes through the same Validating checks as a typed one.
        AustrittTextBox.Text = AustrittDateTimePicker.Value.ToString("d")
        ' Selecting the text box moves focus there, and the checks in AustrittTextBox_Validating
        ' run when focus leaves it again.
        AustrittTextBox.Select()
    End Sub

    Private Sub AustrittTextBox_Validated(sender As Object, e As EventArgs) Handles AustrittTextBox.Validated
        AustrittTextBox.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' An empty text is accepted, so the leaving date can be removed. A text that IsDate rejects,
    ''' or a date before the entry date, shows a message, cancels validation so focus stays in the
    ''' box, and clears the text. An accepted date is rewritten as a short date, so any time part
    ''' typed with it is dropped.
    ''' </summary>
    Private Sub AustrittTextBox_Validating(sender As Object, e As CancelEventArgs) Handles AustrittTextBox.Validating
        ' Austrittsdatum
        If AustrittTextBox.Text <> "" Then
            If IsDate(AustrittTextBox.Text) = False Then
                MessageBox.Show("Bitte ein gültiges Datum eingeben !", "Plausiprüfung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Cancel = True
                AustrittTextBox.Text = String.Empty
            Else
                ' CDate parses the text with the current culture and yields midnight of that day,
                ' and this is compared with the full Value of the entry picker.
                If CDate(AustrittTextBox.Text) < EintrittDateTimePicker.Value Then
                    MessageBox.Show("Austritt kann nicht kleiner Eintritt sein !", "Plausiprüfung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    e.Cancel = True
                    AustrittTextBox.Text = String.Empty
                Else
                    AustrittTextBox.Text = FormatDateTime(CDate(AustrittTextBox.Text), DateFormat.ShortDate)
                End If
            End If
        End If
    End Sub

    Private Sub AbrechnungDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles AbrechnungDateTimePicker.ValueChanged
        ' Commits pending edits first: Validate runs the focused control's validation, which
        ' writes bound values, and EndEdit closes the current Personalstamm row edit. This way
        ' Altersermittlung and the following rechne calls work on the values just entered.
        Try
            Validate()
            PersonalstammBindingSource.EndEdit()
            Altersermittlung()
            rechne.abrechnung(echtabrechnung)
            rechne.ausgabe()
        Catch ex1 As System.IndexOutOfRangeException
        Catch ex2 As DeletedRowInaccessibleException
        Catch ex3 As InvalidCastException
        Catch ex4 As NullReferenceException
        Catch ex5 As Exception
            ' The four exception types caught before this one end the handler without any message;
            ' every other exception shows only its message.
            MessageBox.Show(ex5.Message)
        End Try
    End Sub

    'Lohnkonto
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Shows every column from index 3 on; the first three columns are left as they are.
        For i As Integer = 3 To LohnkontoDataGridView.ColumnCount - 1
            LohnkontoDataGridView.Columns(i).Visible = True
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2, Button3, Button21 and Button4 each hide the columns from index 4 on and then
        ' show one named set. Columns 0 to 3 therefore keep their visibility, and only the chosen
        ' set is added to them.
        For i As Integer = 4 To LohnkontoDataGridView.ColumnCount - 1
            LohnkontoDataGridView.Columns(i).Visible = False
        Next
        LohnkontoDataGridView.Columns("Gesamtbrutto").Visible = True
        LohnkontoDataGridView.Columns("Lohnsteuer").Visible = True
        LohnkontoDataGridView.Columns("Kirchensteuer").Visible = True
        LohnkontoDataGridView.Columns("Solizuschlag").Visible = True
        LohnkontoDataGridView.Columns("PausteuerAN").Visible = True
        LohnkontoDataGridView.Columns("KVANant").Visible = True
        LohnkontoDataGridView.Columns("RVANant").Visible = True
        LohnkontoDataGridView.Columns("AVANant").Visible = True
        LohnkontoDataGridView.Columns("PVANant").Visible = True
        LohnkontoDataGridView.Columns("Netto").Visible = True
        LohnkontoDataGridView.Columns("VWLAN").Visible = True
        LohnkontoDataGridView.Columns("FrwKV").Visible = True
        LohnkontoDataGridView.Columns("AGZuschKV").Visible = True
        LohnkontoDataGridView.Columns("FrwPV").Visible = True
        LohnkontoDataGridView.Columns("AGZuschPV").Visible = True
        LohnkontoDataGridView.Columns("Nettoeinbehalt").Visible = True
        LohnkontoDataGridView.Columns("Nettoauszahlung").Visible = True
        LohnkontoDataGridView.Columns("Auszahlung").Visible = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For i As Integer = 4 To LohnkontoDataGridView.ColumnCount - 1
            LohnkontoDataGridView.Columns(i).Visible = False
        Next
        ' Same pattern as Button2 but with the Lfd columns, plus the VWLAN, FrwKV, AGZuschKV,
        ' FrwPV, AGZuschPV, Nettoeinbehalt and Nettoauszahlung columns that Button2 also shows.
        LohnkontoDataGridView.Columns("SteuerbruttoLfd").Visible = True
        LohnkontoDataGridView.Columns("LohnsteuerLfd").Visible = True
        LohnkontoDataGridView.Columns("KirchensteuerLfd").Visible = True
        LohnkontoDataGridView.Columns("SolizuschlagLfd").Visible = True
        LohnkontoDataGridView.Columns("PausteuerANLfd").Visible = True
        LohnkontoDataGridView.Columns("KVANantlfd").Visible = True
        LohnkontoDataGridView.Columns("RVANantlfd").Visible = True
        LohnkontoDataGridView.Columns("AVANantlfd").Visible = True
        LohnkontoDataGridView.Columns("PVANantlfd").Visible = True
        LohnkontoDataGridView.Columns("NettolohnLfd").Visible = True
        LohnkontoDataGridView.Columns("VWLAN").Visible = True
        LohnkontoDataGridView.Columns("FrwKV").Visible = True
        LohnkontoDataGridView.Columns("AGZuschKV").Visible = True
        LohnkontoDataGridView.Columns("FrwPV").Visible = True
        LohnkontoDataGridView.Columns("AGZuschPV").Visible = True
        LohnkontoDataGridView.Columns("Nettoeinbehalt").Visible = True
        LohnkontoDataGridView.Columns("Nettoauszahlung").Visible = True
        LohnkontoDataGridView.Columns("AuszahlungLfd").Visible = True
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        For i As Integer = 4 To LohnkontoDataGridView.ColumnCount - 1
            LohnkontoDataGridView.Columns(i).Visible = False
        Next
        ' Shows only the KUG columns next to the first four.
        LohnkontoDataGridView.Columns("KUGSollentgelt").Visible = True
        LohnkontoDataGridView.Columns("KUGIstentgelt").Visible = True
        LohnkontoDataGridView.Columns("KUGSollLstgSatz").Visible = True
        LohnkontoDataGridView.Columns("KUGIstLstgSatz").Visible = True
        LohnkontoDataGridView.Columns("KUGLstgSatz").Visible = True
        LohnkontoDataGridView.Columns("KUGGeld").Visible = True
        LohnkontoDataGridView.Columns("KUGAusfallStd").Visible = True
        LohnkontoDataGridView.Columns("KUGKrankStd").Visible = True
        LohnkontoDataGridView.Columns("KUGFeiertag").Visible = True
        LohnkontoDataGridView.Columns("KUGKrkgeldStd").Visible = True
        LohnkontoDataGridView.Columns("KUGKrankengeld").Visible = True
        LohnkontoDataGridView.Columns("KUGAGZusch").Visible = True
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        For i As Integer = 4 To LohnkontoDataGridView.ColumnCount - 1
            LohnkontoDataGridView.Columns(i).Visible = False
        Next
        ' SteuerbruttoEin/Mehr, LohnsteuerEin/Mehr, KirchensteuerEin/Mehr and SolizuschlagEin/Mehr
        ' appear in pairs, while the remaining shares appear only with Ein.
        LohnkontoDataGridView.Columns("SteuerbruttoEin").Visible = True
        LohnkontoDataGridView.Columns("SteuerbruttoMehr").Visible = True
        LohnkontoDataGridView.Columns("LohnsteuerEin").Visible = True
        LohnkontoDataGridView.Columns("LohnsteuerMehr").Visible = True
        LohnkontoDataGridView.Columns("KirchensteuerEin").Visible = True
        LohnkontoDataGridView.Columns("KirchensteuerMehr").Visible = True
        LohnkontoDataGridView.Columns("SolizuschlagEin").Visible = True
        LohnkontoDataGridView.Columns("SolizuschlagMehr").Visible = True
        LohnkontoDataGridView.Columns("PausteuerANEin").Visible = True
        LohnkontoDataGridView.Columns("KVANantein").Visible = True
        LohnkontoDataGridView.Columns("RVANantein").Visible = True
        LohnkontoDataGridView.Columns("AVANantein").Visible = True
        LohnkontoDataGridView.Columns("PVANantein").Visible = True
        LohnkontoDataGridView.Columns("AuszahlungEin").Visible = True

    End Sub

    'btnAnwenden9
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim filter1 As String
        Dim filter2 As String
        Dim filter3 As String
        Dim filter4 As String
        Dim Logisch1 As String
        Dim Logisch2 As String
        Dim Logisch3 As String
        Try
            ' Each condition is the column name in brackets, so names with spaces work, followed
            ' directly by the operator and value text. That text must already be in DataView
            ' expression syntax: with Persnr, > and 100 the result is [Persnr]>100, and a text
            ' value needs its own single quotes.
            filter1 = "[" & Spalte1ComboBox.Text & "]" & Operator1ComboBox.Text & Wert1TextBox.Text
            filter2 = "[" & Spalte2ComboBox.Text & "]" & Operator2ComboBox.Text & Wert2TextBox.Text
            filter3 = "[" & Spalte3ComboBox.Text & "]" & Operator3ComboBox.Text & Wert3TextBox.Text
            filter4 = "[" & Spalte4ComboBox.Text & "]" & Operator4ComboBox.Text & Wert4TextBox.Text
            Logisch1 = Logisch1ComboBox.Text
            Logisch2 = Logisch2ComboBox.Text
            Logisch3 = Logisch3ComboBox.Text
            ' The German connector choices become RowFilter keywords; any other text passes
            ' through unchanged, and the trailing space separates the keyword from the next
            ' bracketed column.
            If Logisch1 = "ODER" Then
                Logisch1 = "OR "
            ElseIf Logisch1 = "UND" Then
                Logisch1 = "AND "
            End If
            If Logisch2 = "ODER" Then
                Logisch2 = "OR "
            ElseIf Logisch2 = "UND" Then
                Logisch2 = "AND "
            End If
            If Logisch3 = "ODER" Then
                Logisch3 = "OR "
            ElseIf Logisch3 = "UND" Then
                Logisch3 = "AND "
            End If

            ' All columns from index 3 on are hidden first, so afterwards only the first three
            ' columns plus the columns used in a condition are visible.
            For i As Integer = 3 To DataGridView1.ColumnCount - 1
                DataGridView1.Columns(i).Visible = False
            Next
            ' SelectedIndex > 0 counts a connector as chosen, so index 0 means none. Conditions
            ' chain from the first box: if box 2 or 3 is chosen while an earlier box is empty, it
            ' is ignored. Example: ODER in box 1 and UND in box 2 give filter1 OR filter2 AND
            ' filter3, where AND binds tighter than OR.
            If Logisch1ComboBox.SelectedIndex > 0 And Logisch2ComboBox.SelectedIndex > 0 And Logisch3ComboBox.SelectedIndex > 0 Then
                dv.RowFilter = filter1 & Logisch1 & filter2 & Logisch2 & filter3 & Logisch3 & filter4
                DataGridView1.Columns(Spalte1ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte2ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte3ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte4ComboBox.Text).Visible = True
            ElseIf Logisch1ComboBox.SelectedIndex > 0 And Logisch2ComboBox.SelectedIndex > 0 Then
                dv.RowFilter = filter1 & Logisch1 & filter2 & Logisch2 & filter3
                DataGridView1.Columns(Spalte1ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte2ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte3ComboBox.Text).Visible = True
            ElseIf Logisch1ComboBox.SelectedIndex > 0 Then
                dv.RowFilter = filter1 & Logisch1 & filter2
                DataGridView1.Columns(Spalte1ComboBox.Text).Visible = True
                DataGridView1.Columns(Spalte2ComboBox.Text).Visible = True
            Else
                dv.RowFilter = filter1
                DataGridView1.Columns(Spalte1ComboBox.Text).Visible = True
            End If
            ' The RowFilter was set above, so an invalid expression raises EvaluateException or
            ' SyntaxErrorException there and only its message is shown. This line then binds the
            ' grid to the filtered view.
            DataGridView1.DataSource = dv
        Catch ex As EvaluateException
            MessageBox.Show(ex.Message)
        Catch ex2 As System.Data.SyntaxErrorException
            MessageBox.Show(ex2.Message)
        End Try
    End Sub

    'alle anzeigen
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Shows every column from index 3 on again, then hides LktoID and the yearly total
        ' columns.
        For i As Integer = 3 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = True
        Next
        DataGridView1.Columns("LktoID").Visible = False
        DataGridView1.Columns("GehaltJahr").Visible = False
        DataGridView1.Columns("EinmalbezugJahr").Visible = False
        DataGridView1.Columns("NettolfdJahr").Visible = False
        DataGridView1.Columns("NettoeinmalJahr").Visible = False
        DataGridView1.Columns("LohnsteuerJahr").Visible = False
        DataGridView1.Columns("SolizuschlagJahr").Visible = False
        DataGridView1.Columns("KirchensteuerJahr").Visible = False
        DataGridView1.Columns("SteuerbruttoJahr").Visible = False
        DataGridView1.Columns("KVBruttoJahr").Visible = False
        DataGridView1.Columns("RVBruttoJahr").Visible = False
        DataGridView1.Columns("AVBruttoJahr").Visible = False
        DataGridView1.Columns("PVBruttoJahr").Visible = False
        DataGridView1.Columns("KVANantJahr").Visible = False
        DataGridView1.Columns("RVANantJahr").Visible = False
        DataGridView1.Columns("AVANantJahr").Visible = False
        DataGridView1.Columns("PVANantJahr").Visible = False
        DataGridView1.Columns("PausteuerANJahr").Visible = False
        DataGridView1.Columns("VersbezJahr").Visible = False
        DataGridView1.Columns("VersbruttoJahr").Visible = False
        ' Replaces any filter from Button5 with one that keeps every row whose Persnr is greater
        ' than zero.
        dv.RowFilter = "Persnr > 0"
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub GesetzlicheWerteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GesetzlicheWerteToolStripMenuItem.Click
        Dialog1.ShowDialog()
        ' Jedes Öffnen beginnt wie das erste: ohne gewähltes Jahr und mit leeren Rastern.
        Dialog1.Dispose()
    End Sub

    Private Sub InhaltToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InhaltToolStripMenuItem.Click
        Try
            ' Given only a file name, Process.Start opens the document through the shell with the
            ' program associated with .pdf, relative to the current working directory. A missing
            ' file or viewer lands in the catch, which appends the file name to the message.
            Process.Start("CALRILIN.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message + "- CALRILIN.pdf")
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' Same handling as the CALRILIN.pdf item, for DLS.pdf.
            Process.Start("DLS.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message + "- DLS.pdf")
        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Try
            Process.Start("Unbedingt lesen.pdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message + "- Unbedingt lesen.pdf")
        End Try
    End Sub
    Private Sub VersnrTextBox_Validating(sender As Object, e As CancelEventArgs) Handles VersnrTextBox.Validating
        ' Upper-cases the Versnr text when focus leaves the box; validation is never cancelled
        ' here, so any text is accepted.
        VersnrTextBox.Text = UCase(VersnrTextBox.Text)
    End Sub

    ' Listen und Berichte
    ' Lohnjournal aktueller Abrechnungsmonat
    ' Lohnjournal individuell
    ' AGJournal orginal
    Private Sub ReportDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles ReportDataGridView.SelectionChanged
        ' Persnr, Jahr and Monat are fields shared with the report buttons. The loop runs once per
        ' selected row, so with several rows selected the values of the last row enumerated
        ' remain. Cells 0, 3 and 4 are read by position, so the grid's column order must keep
        ' number, year and month there.
        Dim row As DataGridViewRow
        For Each row In ReportDataGridView.SelectedRows
            Persnr = row.Cells(0).Value.ToString
            Jahr = row.Cells(3).Value.ToString
            Monat = row.Cells(4).Value.ToString
            LabelPersnr1.Text = Persnr
            LabelMonat1.Text = Monat
            LabelJahr1.Text = Jahr
            LabelPersnr2.Text = Persnr
            LabelJahr2.Text = Jahr
            LabelJahr3.Text = Jahr
            LabelMonat3.Text = Monat
        Next
    End Sub
    Private Sub MonatJahrDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MonatJahrDataGridView.SelectionChanged
        ' Jahr1 and Monat1 feed the monthly reports of Button14 to Button19. When the grid has no
        ' current row, the previous values and labels stay.
        If MonatJahrDataGridView.CurrentRow Is Nothing Then Exit Sub
        Jahr1 = MonatJahrDataGridView.CurrentRow.Cells(0).Value.ToString
        Monat1 = MonatJahrDataGridView.CurrentRow.Cells(1).Value.ToString
        LabelJahr.Text = Jahr1
        LabelMonat.Text = Monat1
    End Sub

    ' Form Abrechnung 
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' The wait cursor is reset after the Try block in every case, because the catch handles
        ' every exception.
        Cursor.Current = Cursors.WaitCursor
        Try
            ' The resource name is the root namespace CALRILIN plus the .rdlc file name. Parameter
            ' names must match those declared in the report. This report receives only year and
            ' month.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.Abrechnung2.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmMonat As New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat)
            Dim prmArray() = {prmJahr, prmMonat}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            ' Shows the inner exception when there is one, otherwise the exception itself, with
            ' ToString so that type and stack trace appear.
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ' Form Abrechnung 1
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ' This report takes Persnr in addition to year and month, all three taken from the row
            ' last selected in ReportDataGridView.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.Abrechnung.rdlc"
            Dim prmPersnr As New Microsoft.Reporting.WinForms.ReportParameter("prmPersnr", Persnr)
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmMonat As New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat)
            Dim prmArray() = {prmPersnr, prmJahr, prmMonat}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    'Form Abrechnung 2 
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Takes year and Persnr but no month, in the order the report's parameter array is
            ' built.
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.Abrechnung1.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmPersnr As New Microsoft.Reporting.WinForms.ReportParameter("prmPersnr", Persnr)
            Dim prmArray() = {prmJahr, prmPersnr}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    'Lohnjournal individuell
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' No wait cursor is set here, unlike the other report buttons.
        Try
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.Lohnjournal.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmPersnr As New Microsoft.Reporting.WinForms.ReportParameter("prmPersnr", Persnr)
            Dim prmArray() = {prmJahr, prmPersnr}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
    End Sub

    'Lohnjournal Monat
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.Lohnjournal1.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmMonat As New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat)
            Dim prmArray() = {prmJahr, prmMonat}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ' Menueleiste
    Private Sub FirmenstammToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FirmenstammToolStripMenuItem.Click
        ' Speichern runs before the modal Firmenstamm dialog opens, and ShowDialog blocks this
        ' handler until the dialog closes.
        Speichern()
        Firmenstamm.ShowDialog()
    End Sub

    'Stammdaten
    Private Sub FirmennummerComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FirmennummerComboBox.SelectedIndexChanged
        If Me.FirmennummerComboBox.SelectedIndex <> -1 Then
            ' The selected item is converted to an integer and used as the key into dic to show
            ' the company name. Index -1 means nothing is selected and leaves the label unchanged.
            Me.FirmennameLabel1.Text = dic(CInt(Me.FirmennummerComboBox.SelectedItem))
        End If
    End Sub

    Private Sub KrankenkassenstammToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KrankenkassenstammToolStripMenuItem.Click
        Speichern()
        KKstamm.ShowDialog()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.AGjournal.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmPersnr As New Microsoft.Reporting.WinForms.ReportParameter("prmPersnr", Persnr)
            Dim prmArray() = {prmJahr, prmPersnr}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Cursor.Current = Cursors.WaitCursor
        Try
            ReportViewer1.LocalReport.ReportEmbeddedResource = "CALRILIN.AGjournal1.rdlc"
            Dim prmJahr As New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr)
            Dim prmMonat As New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat)
            Dim prmArray() = {prmJahr, prmMonat}
            ReportViewer1.LocalReport.SetParameters(prmArray)
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub


    Private Sub KKnummerComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles KKnummerComboBox.SelectedIndexChanged
        If Me.KKnummerComboBox.SelectedIndex <> -1 Then
            ' The same integer key looks up the name in dicKK, the two rates in dicU1 and dicU2,
            ' and the value in dicZu. FormatNumber gives two decimals in the current culture, so
            ' 1.6 and 0.44 show as 1,60; 0,44 under German settings.
            Me.KrkLabel.Text = dicKK(CInt(Me.KKnummerComboBox.SelectedItem))
            Me.UmlageProLabel.Text = FormatNumber(CStr(dicU1(CInt(Me.KKnummerComboBox.SelectedItem))), 2) + "; " + FormatNumber(CStr(dicU2(CInt(Me.KKnummerComboBox.SelectedItem))), 2)
            Me.ZusatzbeiLabel.Text = FormatNumber(CStr(dicZu(CInt(Me.KKnummerComboBox.SelectedItem))), 2)
        End If
    End Sub

    ' Monatsberichte (ReportSV) für den in MonatJahrDataGridView gewählten Monat: Jahr1, Monat1
    'Beitragsnachweise je Krankenkasse
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Berichtzeigen receives both parameters as its ParamArray, so the monthly reports need
        ' only the viewer, the resource name and the parameters.
        Berichtzeigen(ReportViewer2, "CALRILIN.Beitragsnachweis.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr1), New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat1))
    End Sub

    'Lohnsteueranmeldung
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Berichtzeigen(ReportViewer2, "CALRILIN.Lohnsteueranmeldung.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr1), New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat1))
    End Sub

    'Kirchensteuer
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Berichtzeigen(ReportViewer2, "CALRILIN.Kirchensteuer.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr1), New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat1))
    End Sub

    'Pauschalsteuer
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Berichtzeigen(ReportViewer2, "CALRILIN.Pauschalsteuer.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr1), New Microsoft.Reporting.WinForms.ReportParameter("prmMonat", Monat1))
    End Sub

    ' Jahresberichte (ReportLstBesch) für das in JahrDataGridView gewählte Jahr: Jahr2
    'Lohnsteuerbescheinigung
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Only the year is passed; the helper accepts any number of parameters.
        Berichtzeigen(ReportViewer3, "CALRILIN.Lohnsteuerbescheinigung.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr2))
    End Sub

    'Jahreslohnjournal
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Berichtzeigen(ReportViewer3, "CALRILIN.Jahreslohnjournal.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr2))
    End Sub

    ' DLS (ReportDLS) für das in DLSDataGridView gewählte Jahr: Jahr3
    Private Sub DLSDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles DLSDataGridView.SelectionChanged
        ' Cell 0 holds the year. An emptied grid has no current row.
        If DLSDataGridView.CurrentRow IsNot Nothing Then
            Jahr3 = DLSDataGridView.CurrentRow.Cells(0).Value.ToString
            LabelJahrDLS.Text = Jahr3
        End If
    End Sub

    'DLS Arbeitgeberstammdaten
    Private Sub ButtonDLSAGStamm_Click(sender As Object, e As EventArgs) Handles ButtonDLSAGStamm.Click
        ' All five DLS buttons send only Jahr3 to ReportViewer4 and differ only in the embedded
        ' report.
        Berichtzeigen(ReportViewer4, "CALRILIN.DLSAGStamm.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr3))
    End Sub

    'DLS Arbeitnehmerstammdaten
    Private Sub ButtonDLSANStamm_Click(sender As Object, e As EventArgs) Handles ButtonDLSANStamm.Click
        Berichtzeigen(ReportViewer4, "CALRILIN.DLSANStamm.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr3))
    End Sub

    'DLS Lohnarten
    Private Sub ButtonDLSLohnarten_Click(sender As Object, e As EventArgs) Handles ButtonDLSLohnarten.Click
        Berichtzeigen(ReportViewer4, "CALRILIN.DLSLohnarten.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr3))
    End Sub

    'DLS Lohnkonten
    Private Sub ButtonDLSLohnkonten_Click(sender As Object, e As EventArgs) Handles ButtonDLSLohnkonten.Click
        Berichtzeigen(ReportViewer4, "CALRILIN.DLSLohnkonten.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr3))
    End Sub

    'DLS Sozialversicherung
    Private Sub ButtonDLSSozial_Click(sender As Object, e As EventArgs) Handles ButtonDLSSozial.Click
        Berichtzeigen(ReportViewer4, "CALRILIN.DLSSozial.rdlc", New Microsoft.Reporting.WinForms.ReportParameter("prmJahr", Jahr3))
    End Sub

    'Bericht im Viewer mit den Parametern zeigen, wie die Abrechnungsberichte oben
    Private Sub Berichtzeigen(viewer As Microsoft.Reporting.WinForms.ReportViewer, bericht As String, ParamArray parameter() As Microsoft.Reporting.WinForms.ReportParameter)
        ' Loads the embedded report before setting parameters, because SetParameters checks the
        ' names against the report definition now loaded. A name the report does not declare, or a
        ' wrong resource name, raises an exception that is shown with its inner cause. The wait
        ' cursor is restored after the catch in every case.
        Cursor.Current = Cursors.WaitCursor
        Try
            viewer.LocalReport.ReportEmbeddedResource = bericht
            viewer.LocalReport.SetParameters(parameter)
            viewer.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(If(ex.InnerException, ex).ToString)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    'ReportSV: eine Zeile je Beitragsnachweis mit den gleichnamigen Spalten aus Bnachweis, Firmenstamm und KKstamm
    Private Sub ReportSVfuellen()
        ' Clearing first makes each call rebuild the table from scratch, so repeated calls do not
        ' accumulate rows.
        Test1DataSet.ReportSV.Clear()
        For Each bn As Test1DataSet.BnachweisRow In Test1DataSet.Bnachweis.Rows
            ' Deleted rows are skipped because reading their fields throws
            ' DeletedRowInaccessibleException. FindByFirmennummer and FindByKKnummer return
            ' Nothing when no row has that key, and that Nothing is passed on to Zeileuebernehmen.
            If bn.RowState <> DataRowState.Deleted Then
                Zeileuebernehmen(Test1DataSet.ReportSV, bn, Test1DataSet.Firmenstamm.FindByFirmennummer(bn.Firmennummer), Test1DataSet.KKstamm.FindByKKnummer(bn.KKnummer))
            End If
        Next
    End Sub

    'ReportLstBesch: eine Zeile je Lohnsteuerbescheinigung mit den Summen der Lohnkonten ihres Jahres
    '(übrige Spalten aus dem letzten Lohnkonto des Jahres), Personalstamm und Firmenstamm
    Private Sub ReportLstBeschfuellen()
        Test1DataSet.ReportLstBesch.Clear()
        ' Clone copies only the Lohnkonto schema, no rows. The sums are written into this scratch
        ' row, so the real Lohnkonto rows stay unchanged.
        Dim summen As DataTable = Test1DataSet.Lohnkonto.Clone()
        For Each lst As Test1DataSet.LstBeschRow In Test1DataSet.LstBesch.Rows
            If lst.RowState = DataRowState.Deleted Then Continue For
            ' Collects the non-deleted account rows of the same person and year, ordered
            ' numerically by LktoID so that 9 comes before 10. The last element is therefore the
            ' row with the highest LktoID.
            Dim monate = (From lk In Test1DataSet.Lohnkonto
                          Where lk.RowState <> DataRowState.Deleted AndAlso lk.Persnr = lst.Persnr AndAlso lk.Jahr = lst.Jahr
                          Order By CInt(lk(Test1DataSet.Lohnkonto.LktoIDColumn))).ToList()
            ' A certificate without any matching account row gets no report row.
            If monate.Count = 0 Then Continue For
            ' The scratch table is reused for each certificate, so it is emptied before the last
            ' month is imported; Rows(0) is then that imported copy.
            summen.Clear()
            summen.ImportRow(monate.Last())
            Dim summe As DataRow = summen.Rows(0)
            For Each spalte As DataColumn In summen.Columns
                ' Only Double columns that ReportLstBesch also has are summed; every other column
                ' keeps the last month's value. A null counts as 0, so Lohnsteuer of 100, null and
                ' 120 over three months gives 220.
                If spalte.DataType Is GetType(Double) AndAlso Test1DataSet.ReportLstBesch.Columns.Contains(spalte.ColumnName) Then
                    summe(spalte) = monate.Sum(Function(lk) If(lk.IsNull(spalte.ColumnName), 0, CDbl(lk(spalte.ColumnName))))
                End If
            Next
            ' The company comes from the last month's row, so with several companies in one year
            ' the latest is used. The person is looked up by lst.Persnr and is Nothing when no
            ' such row exists.
            Zeileuebernehmen(Test1DataSet.ReportLstBesch, lst, summe, Test1DataSet.Personalstamm.FindByPersNummer(lst.Persnr), Test1DataSet.Firmenstamm.FindByFirmennummer(monate.Last().Firmennummer))
        Next
    End Sub

    'ReportDLS: eine Zeile je Lohnkonto-Zeile mit den gleichnamigen Spalten aus Lohnkonto, Personalstamm, Firmenstamm und KKstamm
    Private Sub ReportDLSfuellen()
        ' Rebuilt from scratch on each call like ReportSVfuellen, with one row per non-deleted
        ' Lohnkonto row and the matching Personalstamm, Firmenstamm and KKstamm rows, any of which
        ' may be Nothing.
        Test1DataSet.ReportDLS.Clear()
        For Each lk As Test1DataSet.LohnkontoRow In Test1DataSet.Lohnkonto.Rows
            If lk.RowState <> DataRowState.Deleted Then
                Zeileuebernehmen(Test1DataSet.ReportDLS, lk, Test1DataSet.Personalstamm.FindByPersNummer(lk.Persnr), Test1DataSet.Firmenstamm.FindByFirmennummer(lk.Firmennummer), Test1DataSet.KKstamm.FindByKKnummer(lk.KKnummer))
            End If
        Next
    End Sub
End Class
