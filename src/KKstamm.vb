''' <summary>
''' Edits the KKstamm table of a typed DataSet that is read from and written back to the XML file
''' PLGe.xml through a binding source and navigator. A save writes the whole DataSet, accepts the
''' changes, and rebuilds Form1's KKnummer combo box and its lookup dictionaries from every KKstamm
''' row, keyed by KKnummer. The gespeichert flag records a save so that closing the form triggers
''' Form1.Reload. The three percentage boxes are checked for numeric, non-negative input, and a
''' label warns about each one that is zero. Deleting a record is refused while a Personalstamm row
''' still uses its KKnummer.
''' </summary>
Public Class KKstamm

    ''' <summary>
    ''' Set only after a successful write in updateKKstamm and read in FormClosing to decide whether
    ''' Form1 must reload; the Yes-save path on closing clears it because that path has already
    ''' reloaded.
    ''' </summary>
    Private gespeichert As Boolean = False

    'Speichern des KKStamms, Updaten der Formulare und füllen der DictionaryListen
    Private Sub updateKKstamm()
        ' Validate and EndEdit push the focused box's value and the current row into the DataSet;
        ' without them HasChanges could miss the last edit.
        Me.Validate()
        Me.KKstammBindingSource.EndEdit()
        Try
            If Me.Test1DataSet.HasChanges() Then
                ' The relative path resolves against the current working directory, and the whole
                ' DataSet is written, not only KKstamm.
                Me.Test1DataSet.WriteXml("PLGe.xml")
                ' AcceptChanges makes HasChanges false afterwards; FormClosing relies on this,
                ' since a failed write lands in the Catch and leaves the changes pending.
                Me.Test1DataSet.AcceptChanges()
                gespeichert = True

                ' The dictionaries are emptied first because Dictionary.Add throws on an existing
                ' key; two rows with the same KKnummer would throw inside the loop and end in the
                ' Catch.
                Form1.dicKK.Clear()
                Form1.dicKKZusatz.Clear()
                Form1.dicKKStrasse.Clear()
                Form1.dicKKPlz.Clear()
                Form1.dicKKOrt.Clear()
                Form1.dicKKBetrnummer.Clear()
                Form1.dicU1.Clear()
                Form1.dicU2.Clear()
                Form1.dicZu.Clear()

                ' The combo box stays DropDown while its items are replaced and is set back to
                ' DropDownList only after the loop finishes without an exception.
                Form1.KKnummerComboBox.DropDownStyle = ComboBoxStyle.DropDown
                Form1.KKnummerComboBox.Items.Clear()
                ' Each row adds one combo item and one entry in each of the nine dictionaries, all
                ' under the same KKnummer key.
                For Each dr As Test1DataSet.KKstammRow In Me.Test1DataSet.KKstamm.Rows
                    Form1.KKnummerComboBox.Items.Add(dr.KKnummer)
                    Form1.dicKK.Add(dr.KKnummer, dr.KKname)
                    Form1.dicKKZusatz.Add(dr.KKnummer, dr.Zusatz)
                    Form1.dicKKStrasse.Add(dr.KKnummer, dr.Strasse)
                    Form1.dicKKPlz.Add(dr.KKnummer, dr.PLZ)
                    Form1.dicKKOrt.Add(dr.KKnummer, dr.Ort)
                    Form1.dicKKBetrnummer.Add(dr.KKnummer, dr.Betriebsnummer)
                    Form1.dicU1.Add(dr.KKnummer, dr.ProzentU1)
                    Form1.dicU2.Add(dr.KKnummer, dr.ProzentU2)
                    Form1.dicZu.Add(dr.KKnummer, dr.Zusatzbeitrag)
                Next
                Form1.KKnummerComboBox.DropDownStyle = ComboBoxStyle.DropDownList
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    'Button im Toolstrip zum Speichern der Tabelle
    Private Sub KKstammBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KKstammBindingNavigatorSaveItem.Click
        updateKKstamm()
    End Sub

    'Abfangen beim Verlassen des Formulars zur Sicherheit nochmals speichern abfragen
    Private Sub KKstamm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Validate()
        Me.KKstammBindingSource.EndEdit()
        Try
            If Me.Test1DataSet.HasChanges() Then
                ' Yes saves the changes; No rejects every pending change in the DataSet and lets
                ' the form close.
                If MessageBox.Show("Daten wurden geändert " + vbCrLf + "Möchten Sie die Änderungen speichern ?", "Hinweis", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    updateKKstamm()
                    ' Changes that are still pending mean updateKKstamm caught an exception, so
                    ' closing is cancelled and the edits stay on screen.
                    If Me.Test1DataSet.HasChanges() Then
                        e.Cancel = True
                        Return
                    End If
                    Form1.Reload()
                    ' Cleared so the check below does not call Reload a second time.
                    gespeichert = False
                Else
                    Me.Test1DataSet.RejectChanges()
                End If
            End If

            ' Covers records saved earlier with the toolbar button when nothing is pending at
            ' closing.
            If gespeichert Then
                Form1.Reload()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    'Beim Laden des Forms
    Private Sub KKstamm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clear before ReadXml avoids duplicate rows, and AcceptChanges marks the loaded rows
        ' unchanged so HasChanges reflects only user edits.
        Me.Test1DataSet.Clear()
        Me.Test1DataSet.ReadXml("PLGe.xml")
        Me.Test1DataSet.AcceptChanges()
        ' Delete starts disabled; RefreshItems decides when to enable it.
        Me.BindingNavigatorDeleteItem.Enabled = False

    End Sub

    'Setzt den Color auf Gelb beim Eintragen
    Private Sub KKnameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles KKnameTextBox.Enter, ZusatzTextBox.Enter, StrasseTextBox.Enter, OrtTextBox.Enter, PLZTextBox.Enter, TelefonTextBox.Enter, TelefaxTextBox.Enter, EMailTextBox.Enter, BetriebsnummerTextBox.Enter, BanknameTextBox.Enter, ProzentU1TextBox.Enter, ProzentU2TextBox.Enter, ZusatzbeitragTextBox.Enter

        ' One handler serves all the listed boxes, so the sender identifies which box to colour.
        Dim ctrl As Control = CType(sender, Control)
        ctrl.BackColor = Color.Yellow
    End Sub

    'Setzt den Color auf Weiß nach dem Validieren
    Private Sub KKnameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles KKnameTextBox.Validated, ZusatzTextBox.Validated, StrasseTextBox.Validated, OrtTextBox.Validated, PLZTextBox.Validated, TelefonTextBox.Validated, TelefaxTextBox.Validated, EMailTextBox.Validated, BetriebsnummerTextBox.Validated, BanknameTextBox.Validated, ProzentU1TextBox.Validated, ProzentU2TextBox.Validated, ZusatzbeitragTextBox.Validated

        Dim ctrl As Control = CType(sender, Control)
        ' Validated does not fire when Validating cancels, so a rejected percentage box stays
        ' yellow.
        ctrl.BackColor = Color.White
    End Sub

    'Klick auf Neu - Textboxen initialisieren
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            ' Defaults apply to rows created after they are set; empty strings instead of DBNull
            ' keep the typed row properties from throwing when read.
            Me.Test1DataSet.KKstamm.KKnameColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.ZusatzColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.StrasseColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.OrtColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.PLZColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.TelefonColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.TelefaxColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.EMailColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.BanknameColumn.DefaultValue = String.Empty
            Me.Test1DataSet.KKstamm.IbanColumn.DefaultValue = "DE"

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        KKnameTextBox.Select()
    End Sub

    Private Sub KKstammBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KKstammBindingNavigator.RefreshItems
        ' Example: with three records and KKnummer "5", Delete is enabled; with one record it
        ' stays disabled, because the ElseIf does not re-enable it.
        If Me.KKstammBindingSource.Count = 1 Then
            Me.BindingNavigatorDeleteItem.Enabled = False
        End If

        If Me.KKnummerTextBox.Text = "1" Then
            Me.BindingNavigatorDeleteItem.Enabled = False
        ElseIf Me.KKstammBindingSource.Count <> 1 Then
            Me.BindingNavigatorDeleteItem.Enabled = True
        End If


    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim dv As New DataView(Me.Test1DataSet.Personalstamm)
        ' The text is inserted unquoted, so the filter compares numbers, e.g. "KKnummer = 5".
        dv.RowFilter = "KKnummer = " + Me.KKnummerTextBox.Text
        ' The current record is removed only when no Personalstamm row refers to it.
        If dv.Count = 0 Then
        Try
            Me.KKstammBindingSource.RemoveCurrent()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Else
            MessageBox.Show("Krankenkassenstamm kann nicht gelöscht werden !" + vbCrLf + "Mind. eine Persnr ist noch mit diesem Stamm geschlüsselt.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub KKStammBindingNavigatorCancelItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KKStammBindingNavigatorCancelItem.Click
        Try
            Me.Validate()
            Me.KKstammBindingSource.EndEdit()
            If Me.Test1DataSet.HasChanges() Then
                If MessageBox.Show("Daten wurden geändert " + vbCrLf + "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' RejectChanges reverts every table in the DataSet, not only the current
                    ' KKstamm row.
                    Me.Test1DataSet.RejectChanges()
                End If
            End If
        Catch ex As System.Data.NoNullAllowedException
            'Eingaben wurden bereits gelöscht

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing, which asks about unsaved changes.
        Me.Close()
    End Sub

    Private Sub ProzentU1TextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ProzentU1TextBox.Validating, ProzentU2TextBox.Validating, ZusatzbeitragTextBox.Validating
        Dim ctrl As Control = CType(sender, Control)
        Dim ost As Double
        ' TryParse leaves ost at 0 on failure; the IsNumeric check decides whether the text counts
        ' as numeric.
        Double.TryParse(ctrl.Text, ost)
        If Not IsNumeric(ctrl.Text) Then
            MessageBox.Show("Bitte nur nummerische Werte eingeben !", "Plausiprüfung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Cancel keeps focus in the box, and the text is reset to "0" so the next attempt
            ' starts from a valid value.
            e.Cancel = True
            ctrl.Text = "0"
            Exit Sub
        End If
        ' Example: "-1,5" passes IsNumeric, ost is -1.5, so the box gets a warning and is reset to
        ' "0".
        If ost < 0 Then
            MessageBox.Show("Bitte nur positive Werte eingeben !", "Plausiprüfung", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
            ctrl.Text = "0"
            Exit Sub
        End If
        ' Zero in any form, e.g. "0,00", is normalised to "0".
        If ost = 0 Then
            ctrl.Text = "0"
        End If
    End Sub

    Private Sub ZusatzbeitragTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZusatzbeitragTextBox.TextChanged, ProzentU1TextBox.TextChanged, ProzentU2TextBox.TextChanged
        Dim prozentsatz As Double
        ' Empty or unparseable text also gives 0 and shows the warning; a change in any one of the
        ' three boxes refreshes all three labels.
        Double.TryParse(Me.ZusatzbeitragTextBox.Text, prozentsatz)
        If prozentsatz = 0.0 Then
            Me.Label1.Text = "Prüfen: %-Satz = 0,00"
        Else
            Me.Label1.Text = ""
        End If


        Double.TryParse(Me.ProzentU1TextBox.Text, prozentsatz)
        If prozentsatz = 0.0 Then
            Me.Label2.Text = "Prüfen: %-Satz = 0,00"
        Else
            Me.Label2.Text = ""
        End If

        Double.TryParse(Me.ProzentU2TextBox.Text, prozentsatz)
        If prozentsatz = 0.0 Then
            Me.Label3.Text = "Prüfen: %-Satz = 0,00"
        Else
            Me.Label3.Text = ""
        End If
    End Sub

    'Neuer Datensatz (AddNew): die Position rückt auf ihn vor (Form1.Neuenzeigen)
    Private Sub KKstammBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles KKstammBindingSource.ListChanged
        Form1.Neuenzeigen(KKstammBindingSource, e)
    End Sub
End Class
