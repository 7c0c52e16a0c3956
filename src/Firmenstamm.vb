''' <summary>
''' Edits the Firmenstamm table of Test1DataSet, which is loaded from and saved to the file
''' PLGe.xml. Saving writes the dataset and marks it unchanged. It then rebuilds Form1's combo box
''' and per-number lookup tables from the table rows, so Form1 sees the new values. The gespeichert
''' flag records that a save happened, and closing the form then calls Form1.Reload. Closing and
''' cancelling ask before keeping or discarding pending edits. Deleting is refused while any
''' Personalstamm row still uses the company number.
''' </summary>
Public Class Firmenstamm
    ''' <summary>
    ''' Set by updateFirmenstamm after a successful write. FormClosing reads it to decide on
    ''' Form1.Reload and clears it after reloading on the save-on-close path.
    ''' </summary>
    Dim gespeichert As Boolean = False

    Private Sub updateFirmenstamm()

        ' Validate and EndEdit first commit the focused control's value and the current row edit
        ' into the table; without them the last typed field would not count in HasChanges or be
        ' written.
        Me.Validate()
        Me.FirmenstammBindingSource.EndEdit()

        Try

            If Me.Test1DataSet.HasChanges() Then

                Me.Test1DataSet.WriteXml("PLGe.xml")
                ' If WriteXml throws, AcceptChanges is skipped and HasChanges stays true, which
                ' FormClosing uses to keep the form open.
                Me.Test1DataSet.AcceptChanges()
                gespeichert = True

                ' The lookup tables are emptied and refilled from all rows, keyed by Firmennummer,
                ' so deleted companies disappear and edited values replace old ones. An exception
                ' during the refill reaches the catch after the file is already written.
                Form1.dic.Clear()
                Form1.dicFaStrasse.Clear()
                Form1.dicFaPLZ.Clear()
                Form1.dicFaOrt.Clear()
                Form1.dicFaTelefon.Clear()
                Form1.dicFaFax.Clear()
                Form1.dicFaMail.Clear()
                Form1.dicFaStnummer.Clear()
                Form1.dicFaBetrnummer.Clear()
                Form1.dicFaFinanzamt.Clear()
                Form1.dicFaFiamtnr.Clear()
                Form1.dicPauKistVV.Clear()
                Form1.dicKistVV.Clear()
                Form1.dicLstAn.Clear()


                ' The combo box is switched to DropDown while its items are replaced and back to
                ' DropDownList afterwards, so the user can again only pick a listed number.
                Form1.FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDown
                Form1.FirmennummerComboBox.Items.Clear()
                Dim row As Test1DataSet.FirmenstammRow
                For Each row In Me.Test1DataSet.Firmenstamm.Rows
                    Form1.FirmennummerComboBox.Items.Add(row.Firmennummer)
                    Form1.dic.Add(row.Firmennummer, row.Firmenname)
                    Form1.dicFaStrasse.Add(row.Firmennummer, row.Strasse)
                    Form1.dicFaPLZ.Add(row.Firmennummer, row.Plz)
                    Form1.dicFaOrt.Add(row.Firmennummer, row.Ort)
                    Form1.dicFaTelefon.Add(row.Firmennummer, row.Telefon)
                    Form1.dicFaFax.Add(row.Firmennummer, row.Telefax)
                    Form1.dicFaMail.Add(row.Firmennummer, row.EMail)
                    Form1.dicFaStnummer.Add(row.Firmennummer, row.Stnummer)
                    Form1.dicFaBetrnummer.Add(row.Firmennummer, row.Betriebsnummer)
                    Form1.dicFaFinanzamt.Add(row.Firmennummer, row.Finanzamt)
                    Form1.dicFaFiamtnr.Add(row.Firmennummer, row.FiamtNr)
                    Form1.dicPauKistVV.Add(row.Firmennummer, row.PauKistVV)
                    Form1.dicKistVV.Add(row.Firmennummer, row.KistVV)
                    Form1.dicLstAn.Add(row.Firmennummer, row.LstAnmeldung)
                Next
                Form1.FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDownList

            End If

        Catch ex As Exception
            ' Errors are only shown; callers learn of a failed write only through HasChanges still
            ' being true.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub FirmenstammBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles FirmenstammBindingNavigatorSaveItem.Click

        updateFirmenstamm()

    End Sub

    Private Sub Firmenstamm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Validate()
        Me.FirmenstammBindingSource.EndEdit()

        Try

            If Me.Test1DataSet.HasChanges() Then
                If MessageBox.Show("Daten wurden geändert " + vbCrLf + "Möchten Sie die Änderungen speichern ?", "Hinweis",
                                      MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                    ' Example: if WriteXml fails, the dataset still has changes here, so the close
                    ' is cancelled and the form stays open with the edits. On success Form1 is
                    ' reloaded once and gespeichert is cleared, so the check below does not reload
                    ' a second time.
                    updateFirmenstamm()
                    If Me.Test1DataSet.HasChanges() Then
                        e.Cancel = True
                        Return
                    End If
                    Form1.Reload()
                    gespeichert = False

                Else : Me.Test1DataSet.RejectChanges()
                End If
            End If

            ' Covers a save made earlier with the toolbar button followed by an answer of No here:
            ' the rejected edits were never written, but the earlier save still needs Form1 to
            ' reload.
            If gespeichert Then
                Form1.Reload()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Firmenstamm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Clear before ReadXml keeps the file's rows from merging into rows already present.
        ' AcceptChanges marks the loaded rows unchanged, so HasChanges is false until the user
        ' edits. Delete starts disabled until RefreshItems decides.
        Me.Test1DataSet.Clear()
        Me.Test1DataSet.ReadXml("PLGe.xml")
        Me.Test1DataSet.AcceptChanges()
        Me.BindingNavigatorDeleteItem.Enabled = False


    End Sub

    Private Sub FirmennameTextBox_Enter(sender As Object, e As EventArgs) Handles _
        OrtTextBox.Enter, PlzTextBox.Enter, StrasseTextBox.Enter, TelefonTextBox.Enter, TelefaxTextBox.Enter,
        EMailTextBox.Enter, FirmennameTextBox.Enter, BetriebsnrBGTextBox.Enter,
        SteuernummerTextBox.Enter, StnummerTextBox.Enter, FiamtNrTextBox.Enter, FinanzamtTextBox.Enter,
        BetriebsnummerTextBox.Enter

        ' Each listed field is highlighted while it has focus.
        CType(sender, Control).BackColor = Color.Yellow

    End Sub

    Private Sub FirmennameTextBox_Validated(sender As Object, e As EventArgs) Handles _
        OrtTextBox.Validated, PlzTextBox.Validated, StrasseTextBox.Validated, TelefonTextBox.Validated, TelefaxTextBox.Validated,
        EMailTextBox.Validated, FirmennameTextBox.Validated, BetriebsnrBGTextBox.Validated,
        SteuernummerTextBox.Validated, StnummerTextBox.Validated, FiamtNrTextBox.Validated, FinanzamtTextBox.Validated,
        BetriebsnummerTextBox.Validated
        ' Validated is raised only when validation was not cancelled, so a field that fails
        ' validation stays yellow.
        CType(sender, Control).BackColor = Color.White
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            ' The defaults stay set on the columns, so every later new row starts with empty text,
            ' PauKistVV False and the given KistVV and LstAnmeldung strings instead of DBNull.
            Me.Test1DataSet.Firmenstamm.FirmennameColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.StrasseColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.OrtColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.PlzColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.TelefonColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.TelefaxColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.EMailColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.FinanzamtColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.StnummerColumn.DefaultValue = String.Empty
            Me.Test1DataSet.Firmenstamm.PauKistVVColumn.DefaultValue = False
            Me.Test1DataSet.Firmenstamm.KistVVColumn.DefaultValue = "7% Bayern"
            Me.Test1DataSet.Firmenstamm.LstAnmeldungColumn.DefaultValue = "1/4 jährlich"

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Focus moves to the name field so the new row can be filled in directly.
        Me.FirmennameTextBox.Select()

    End Sub

    Private Sub FirmenstammBindingNavigator_RefreshItems(sender As Object, e As EventArgs) Handles FirmenstammBindingNavigator.RefreshItems
        ' Example: with three companies, current number "2" enables delete and current "1"
        ' disables it. A single remaining company with any number also disables it, so neither the
        ' last row nor company 1 can be deleted from the navigator.
        If Me.FirmenstammBindingSource.Count() = 1 Then
            Me.BindingNavigatorDeleteItem.Enabled = False
        End If
        If Me.FirmennummerTextBox.Text = "1" Then
            Me.BindingNavigatorDeleteItem.Enabled = False
        ElseIf Me.FirmenstammBindingSource.Count() <> 1 Then
            Me.BindingNavigatorDeleteItem.Enabled = True
        End If

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The filter checks the Personalstamm rows already in the dataset, using the current
        ' Firmennummer text as a numeric literal. The company is removed only when no row matches,
        ' and only in memory until the next save.
        Dim dv As New DataView(Me.Test1DataSet.Personalstamm)
        dv.RowFilter = "Firmennummer = " + Me.FirmennummerTextBox.Text

        If dv.Count = 0 Then
            Try
                Me.FirmenstammBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try


        Else
            MessageBox.Show("Firmenstamm kann nicht gelöscht werden !" + vbCrLf + "Mind. eine Persnr ist noch mit diesem Firmenstamm geschlüsselt.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Hand)

        End If

    End Sub

    Private Sub FirmenstammBindingNavigatorCancelItem_Click(sender As Object, e As EventArgs) Handles FirmenstammBindingNavigatorCancelItem.Click
        Try

            ' EndEdit can throw NoNullAllowedException when a required column of the current row
            ' is empty; that case is handled by the first catch below.
            Me.Validate()
            Me.FirmenstammBindingSource.EndEdit()

            If Me.Test1DataSet.HasChanges() Then
                If MessageBox.Show("Daten wurden geändert " + vbCrLf + "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis",
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Me.Test1DataSet.RejectChanges()

                End If

            End If
        Catch ex As NoNullAllowedException
            If MessageBox.Show(ex.Message + vbCrLf + "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis",
                                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' CancelEdit drops the uncommitted row edit that failed, then RejectChanges
                ' restores all tables to their last accepted state.
                Me.FirmenstammBindingSource.CancelEdit()
                Me.Test1DataSet.RejectChanges()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Close runs through FormClosing, so unsaved changes are still asked about.
        Me.Close()
    End Sub

    'Neuer Datensatz (AddNew): die Position rückt auf ihn vor (Form1.Neuenzeigen)
    Private Sub FirmenstammBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles FirmenstammBindingSource.ListChanged
        Form1.Neuenzeigen(FirmenstammBindingSource, e)
    End Sub
End Class
