Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'Typprüfung Faktor
    Private Sub FaktorTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles FaktorTextBox.Validating
        ' Double.TryParse without a culture argument reads the text in the current regional
        ' settings and leaves n at 0 when parsing fails. Every branch below works on n, so
        ' unparsable text is handled the same as a factor of 0.
        Dim n As Double
        Double.TryParse(FaktorTextBox.Text, n)
        ' A non-numeric entry sets e.Cancel but does not return. The text becomes "0" and the
        ' later branches see n = 0, so focus stays here without a second message.
        If Not IsNumeric(FaktorTextBox.Text) Then
            ' IsNumeric checks the whole text, so input such as "0,5x" fails here even if part of
            ' it looks like a number.
            MessageBox.Show("Bitte nur nummerische Werte eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            FaktorTextBox.Text = "0"

        End If

        ' The factor is accepted only at index 4, which the message calls tax class 4. For every
        ' other index, any non-zero value is reset to 0.
        If SteuerklasseComboBox.SelectedIndex <> 4 Then
            ' The box is disabled in the same way as in SteuerklasseComboBox_SelectedIndexChanged,
            ' so it ends in the same state whichever handler ran last. A value that is already 0
            ' passes with no message.
            FaktorTextBox.Enabled = False
            FaktorTextBox.BackColor = Color.Empty
            If n <> 0 Then
                MessageBox.Show("Faktor nur bei Steuerklasse 4 zulässig !",
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                ' 0.ToString gives "0" in any culture. Exit Sub ends the handler here because the
                ' allowance check below applies only at index 4.
                FaktorTextBox.Text = 0.ToString
                Exit Sub
            End If

        Else
            ' The range test lets 0 through, although the message names 0,001 as the lower limit.
            ' Zero means no factor procedure and is handled next.
            If n < 0 Or n > 0.999 Then
                ' Example with a comma as decimal separator: "1,5" gives n = 1.5, which is above
                ' 0.999 and refused. "0,75" passes this test. "-0,2" fails the first part of the
                ' test.
                MessageBox.Show("Eingaben nur von 0,001 bis 0,999 erlaubt !",
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                FaktorTextBox.Text = 0.ToString
                Exit Sub
            End If
            ' With no factor, the allowance check below is skipped.
            If n = 0 Then
                ' Writing "0" back normalises spellings such as "0,000". Returning here keeps the
                ' box enabled as SelectedIndexChanged left it and skips the allowance check.
                FaktorTextBox.Text = 0.ToString
                Exit Sub
            End If

            ' This point is reached only when 0 < n <= 0.999, the only case where this handler
            ' turns the box white and enables it.
            FaktorTextBox.BackColor = Color.White
            FaktorTextBox.Enabled = True


            ' m and j are parsed as Integer with NumberStyles.Number, which allows group
            ' separators. The formatted text written by MFreibetragTextBox_Validating, such as
            ' "1.234" under dot grouping, is read back as 1234.
            Dim m As Integer
            Dim j As Integer
            Integer.TryParse(MFreibetragTextBox.Text, NumberStyles.Number, CultureInfo.CurrentCulture, m)
            Integer.TryParse(JFreibetragTextBox.Text, NumberStyles.Number, CultureInfo.CurrentCulture, j)
            ' The factor procedure and allowances exclude each other. Here the allowances are
            ' cleared without setting e.Cancel, so focus may leave the factor box.
            If m > 0 Or j > 0 Then
                MessageBox.Show("Kein Freibetrag bei Faktorverfahren !",
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                ' Only positive allowances conflict with the factor. Negative amounts give m > 0
                ' and j > 0 false and are left as they are. Both boxes are cleared together, even
                ' if only one was positive.
                MFreibetragTextBox.Text = 0.ToString
                JFreibetragTextBox.Text = 0.ToString
                Exit Sub
            End If

        End If

    End Sub
    'Pv-Zuschlag nur rechtsseitig zulässig
    Private Sub KinderfreibetragComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles KinderfreibetragComboBox.SelectedIndexChanged
        ' And does not short-circuit in VB, but both operands are plain property reads. Once the
        ' PV surcharge is unchecked here, it stays unchecked when the child allowance later goes
        ' back to 0.
        If KinderfreibetragComboBox.SelectedIndex > 0 And
            PVZuschlagCheckBox.Checked = True Then
            ' The message appears only when the checkbox was ticked at the moment a child
            ' allowance above index 0 was chosen.
            MessageBox.Show("Kein Zuschlag zur PV wenn Kinderfreibetrag > 0",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            ' Unticking and disabling in one step means the surcharge cannot be ticked again while
            ' a child allowance is set. Exit Sub skips the plain enable/disable below because the
            ' state is already final.
            PVZuschlagCheckBox.Checked = False
            PVZuschlagCheckBox.Enabled = False
            Exit Sub
        End If

        ' The enabled state follows the current index on every change, so going back to index 0
        ' makes the checkbox usable again.
        If KinderfreibetragComboBox.SelectedIndex > 0 Then
            PVZuschlagCheckBox.Enabled = False
        Else
            PVZuschlagCheckBox.Enabled = True
        End If
    End Sub
    'Freibeträge plausibilisieren
    Private Sub MFreibetragTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles JFreibetragTextBox.Validating, MFreibetragTextBox.Validating
        Dim box As Control = CType(sender, Control)
        Dim m As Double
        Dim j As Double
        Dim faktor As Double
        ' Double.TryParse accepts group separators by default. A value formatted by the
        ' FormatNumber calls at the end of this handler, for example "1.234", is therefore read
        ' back as 1234 on the next validation and not as an error.
        Double.TryParse(MFreibetragTextBox.Text, m)
        Double.TryParse(JFreibetragTextBox.Text, j)
        ' The factor is taken from its box as text. A factor box left at 0 or with unparsable text
        ' gives faktor = 0, and the factor conflict below never fires.
        Double.TryParse(FaktorTextBox.Text, faktor)

        ' Both allowance boxes are tested no matter which one raised the event, so leaving one box
        ' can report bad input in the other. There is no return: an unparsable box counts as 0 in
        ' the checks below.
        If Not IsNumeric(MFreibetragTextBox.Text) Or Not IsNumeric(JFreibetragTextBox.Text) Then
            MessageBox.Show("Bitte nur nummerische Werte eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
        ' And binds tighter than Or, so this reads (m < 0 And j > 0) Or (j < 0 And m > 0). A zero
        ' on either side always passes, and so do two values with the same sign.
        If (m < 0 And j > 0 Or j < 0 And m > 0) Then
            ' Example: m = -500 and j = 6000 meet the first part and are refused. m = -500 and j =
            ' -6000 pass, and so do m = 0 and j = -6000.
            MessageBox.Show("Die Freibeträge müssen beide positiv oder negativ sein !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            ' Both boxes are reset together. The message speaks of both values, and a single reset
            ' would only bring the same conflict back with the other box.
            e.Cancel = True
            MFreibetragTextBox.Text = "0"
            JFreibetragTextBox.Text = "0"
            Exit Sub
        End If
        'Faktorenverfahren geht nur ohne Freibetrag
        If faktor <> 0 And (m > 0 Or j > 0) Then
            ' Example: factor 0,85 with m = 100 is refused and both boxes become "0". Factor 0,85
            ' with m = -100 and j = -1200 passes, because only positive amounts are tested here.
            MessageBox.Show("Kein Freibetrag bei Faktorverfahren !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            MFreibetragTextBox.Text = "0"
            JFreibetragTextBox.Text = "0"
            Exit Sub
        End If
        'Kein Lohnsteuer-Hinzurechnungsbetrag bei Steuerklasse 6
        If SteuerklasseComboBox.SelectedIndex = 6 And (m < 0 Or j < 0) Then
            ' Example at index 6: m = -300 is refused and both boxes become "0". m = 300 passes.
            ' FaktorTextBox_Validating and SteuerklasseComboBox_Validating apply the same index 6
            ' rule from the other side.
            MessageBox.Show("Kein Hinzurechnungsbetrag bei Steuerklasse 6 !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            MFreibetragTextBox.Text = "0"
            JFreibetragTextBox.Text = "0"
            Exit Sub
        End If

        ' Fix cuts the fraction toward zero, so 1234.9 becomes 1234 and -250.7 becomes -250.
        ' FormatNumber then adds the group separators of the current regional settings.
        If m <> 0 Then
            MFreibetragTextBox.Text = FormatNumber(Fix(m), 0).ToString
        Else
            ' A zero in any spelling, and an unparsable text that counted as 0 above, is written
            ' back as plain "0".
            MFreibetragTextBox.Text = "0"
        End If
        If j <> 0 Then
            JFreibetragTextBox.Text = FormatNumber(Fix(j), 0).ToString
        Else
            JFreibetragTextBox.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' IsNumeric only tests whether the whole text converts to a number. Signs, decimal separators
    ''' and leading or trailing spaces therefore pass, and the number of digits is not checked.
    ''' </summary>
    Private Sub SteuerIDTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
    Handles SteuerIDTextBox.Validating
        ' IsNumeric is false for an empty box, so a cleared tax ID is reset to "0".
        If Not IsNumeric(SteuerIDTextBox.Text) Then
            MessageBox.Show("Bitte nur nummerische Werte eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            ' The reset to "0" replaces the rejected text. With e.Cancel set, focus stays in the
            ' box and shows that "0".
            SteuerIDTextBox.Text = "0"
        End If
    End Sub

    'Faktor Steuerklasse Plaus
    Private Sub SteuerklasseComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles SteuerklasseComboBox.SelectedIndexChanged
        ' This handler only switches controls on and off. Stale values are corrected in
        ' SteuerklasseComboBox_Validating.
        If SteuerklasseComboBox.SelectedIndex <> 4 Then
            ' Color.Empty lets the disabled box fall back to its default background instead of the
            ' white used while the factor is open.
            FaktorTextBox.Enabled = False
            FaktorTextBox.BackColor = Color.Empty
        Else
            FaktorTextBox.Enabled = True
            FaktorTextBox.BackColor = Color.White
        End If
        ' Indexes 5 and 6 are the tax classes without a child allowance.
        If SteuerklasseComboBox.SelectedIndex = 5 Or SteuerklasseComboBox.SelectedIndex = 6 Then
            ' Disabling only blocks new input. A child allowance already chosen stays selected
            ' until SteuerklasseComboBox_Validating resets it.
            KinderfreibetragComboBox.Enabled = False
        Else
            KinderfreibetragComboBox.Enabled = True
        End If

    End Sub

    Private Sub SteuerklasseComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
   Handles SteuerklasseComboBox.Validating
        'Faktor Plausitest Validating
        Dim fakt As Double
        ' fakt stays 0 for an empty or unparsable factor box, and then the factor message below is
        ' not shown.
        Double.TryParse(FaktorTextBox.Text, fakt)
        ' This handler never sets e.Cancel. Every conflict is corrected silently after the
        ' message, and focus may leave the combo box.
        If SteuerklasseComboBox.SelectedIndex <> 4 Then
            FaktorTextBox.Enabled = False
            FaktorTextBox.BackColor = Color.Empty
            ' Example: the factor box holds "0,8" and the index moves from 4 to 1. The message
            ' appears and the factor becomes "0", matching what FaktorTextBox_Validating would do.
            If fakt <> 0 Then
                MessageBox.Show("Faktor nur bei Steuerklasse 4 zulässig !",
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                FaktorTextBox.Text = 0.ToString
            End If

        Else
            FaktorTextBox.Enabled = True
            FaktorTextBox.BackColor = Color.White
        End If
        'Kein Kinderfreibetrag bei sk 5 und 6
        If SteuerklasseComboBox.SelectedIndex = 5 Or SteuerklasseComboBox.SelectedIndex = 6 Then
            ' The combo is disabled before the check. After the reset to index 0 it cannot be set
            ' again while index 5 or 6 is chosen.
            KinderfreibetragComboBox.Enabled = False
            If KinderfreibetragComboBox.SelectedIndex > 0 Then
                ' SelectedItem is not Nothing here, because the branch needs index 5 or 6. Its
                ' text names the chosen class in the message.
                MessageBox.Show("Kein Kinderfreibetrag bei Steuerklasse " _
                                & SteuerklasseComboBox.SelectedItem.ToString, "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                ' Setting the index to 0 raises KinderfreibetragComboBox_SelectedIndexChanged,
                ' which re-enables the PV surcharge checkbox.
                KinderfreibetragComboBox.SelectedIndex = 0
            End If

        Else
            KinderfreibetragComboBox.Enabled = True
        End If

        'Freibeträge bei sk 6 nur positive Werte
        If SteuerklasseComboBox.SelectedIndex = 6 Then
            ' Same Integer parsing as in FaktorTextBox_Validating, so group-separated amounts
            ' written by MFreibetragTextBox_Validating are read correctly.
            Dim m As Integer
            Dim j As Integer
            Integer.TryParse(MFreibetragTextBox.Text, NumberStyles.Number, CultureInfo.CurrentCulture, m)
            Integer.TryParse(JFreibetragTextBox.Text, NumberStyles.Number, CultureInfo.CurrentCulture, j)
            ' Example: m = -1200 with j = 0 is refused, and both boxes are cleared even though j
            ' was already 0.
            If m < 0 Or j < 0 Then
                MessageBox.Show("Kein Hinzurechnungsbetrag bei Steuerklasse 6 !",
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                MFreibetragTextBox.Text = 0.ToString
                JFreibetragTextBox.Text = 0.ToString
                Exit Sub
            End If
        End If


    End Sub


    'Lohndaten nur positiv und nummerisch
    Private Sub PrivateKVTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles WoeAZTextBox.Validating, ResturlaubTextBox.Validating, UrlAnspruchTextBox.Validating,
        BasisPrivatePVTextBox.Validating, BasisPrivateKVTextBox.Validating, PrivatePVTextBox.Validating,
        PrivateKVTextBox.Validating, FirmenwagenTextBox.Validating, ProvisionTextBox.Validating,
        ZulageTextBox.Validating, AushilfePVAGTextBox.Validating, SonntagTextBox.Validating,
        EinmalbezugTextBox.Validating, GehaltTextBox.Validating, KmVersteuerungTextBox.Validating,
        WeihngeldTextBox.Validating, UrlgeldTextBox.Validating, LFZFeiertagTextBox.Validating,
        LFZKrankTextBox.Validating, LFZUrlaubTextBox.Validating, NettolfdTextBox.Validating,
        SachbezugTextBox.Validating, ÜleiterTextBox.Validating, ZahlungSTSVFreiTextBox.Validating,
        ErhBeihilfePVANTextBox.Validating, ErhBeihilfePVAGTextBox.Validating, AushilfePVANTextBox.Validating,
        NettoausTextBox.Validating, NettoeinTextBox.Validating, VerpflegungTextBox.Validating,
        HaushaltTextBox.Validating, MutterschutzTextBox.Validating, NachtTextBox.Validating,
        FeiertagTextBox.Validating, JubiläumTextBox.Validating, AbfindungTextBox.Validating,
        AbfindungEinmalTextBox.Validating, NettoeinmalTextBox.Validating, UrlabgeltungTextBox.Validating,
        SachbezugEinmalTextBox.Validating, NachtProzentTextBox.Validating, NachtFaktorTextBox.Validating,
        NachtStdTextBox.Validating, Feiertag1ProzentTextBox.Validating, Feiertag1FaktorTextBox.Validating,
        Feiertag1StdTextBox.Validating, FeiertagProzentTextBox.Validating, FeiertagFaktorTextBox.Validating,
        FeiertagStdTextBox.Validating, Sonntag1ProzentTextBox.Validating, Sonntag1FaktorTextBox.Validating,
        Sonntag1StdTextBox.Validating, SonntagProzentTextBox.Validating, SonntagFaktorTextBox.Validating,
        SonntagStdTextBox.Validating, ÜzeitZProzentTextBox.Validating, ÜzeitZFaktorTextBox.Validating,
        ÜzeitZStdTextBox.Validating, ÜzeitFaktorTextBox.Validating, ÜzeitStdTextBox.Validating,
        StdlFaktorTextBox.Validating, StdlStundenTextBox.Validating, LFZUrlaubFaktorTextBox.Validating,
        LFZUrlaubStdTextBox.Validating, LFZKrankFaktorTextBox.Validating, LFZKrankStdTextBox.Validating,
        JobTicketPVAGTextBox.Validating, JobTicketFreiTextBox.Validating, JobTicketPflTextBox.Validating,
        JobTicketPVANTextBox.Validating, FahrgeldFreiTextBox.Validating, FahrgeldPflTextBox.Validating,
        FahrgeldPVAGTextBox.Validating, FahrgeldPVANTextBox.Validating, AnzUTextBox.Validating,
        EntfKMTextBox.Validating, UgbZAGTextBox.Validating, SachbezugFreiTextBox.Validating,
        SamstagTextBox.Validating, SamstagProzentTextBox.Validating, SamstagFaktorTextBox.Validating,
        SamstagStdTextBox.Validating, LFZFeiertagStdTextBox.Validating, LFZFeiertagFaktorTextBox.Validating,
        Nacht1StdTextBox.Validating, Nacht1FaktorTextBox.Validating, Nacht1ProzentTextBox.Validating,
        KUGKrankStdTextBox.Validating, KUGAusfallStdTextBox.Validating, KUGIstentgeltTextBox.Validating,
        KUGSollentgeltTextBox.Validating, KUGGeldTextBox.Validating, KUGIstLstgSatzTextBox.Validating,
        KUGSollLstgSatzTextBox.Validating, KUGAGZuschTextBox.Validating, KUGFeiertagTextBox.Validating,
        KUGKrkgeldStdTextBox.Validating, KUGKrankengeldTextBox.Validating, VWLAGTextBox.Validating,
        PensionTextBox.Validating, PensionEinTextBox.Validating, ZulageBAVTextBox.Validating,
        DVeinmalTextBox.Validating, DVlfdTextBox.Validating, DVPVANEinTextBox.Validating,
        DVPVAGEinTextBox.Validating, DVPVANlfdTextBox.Validating, DVPVAGlfdTextBox.Validating
        ' This handler is shared by every wage and hour box listed above. It therefore reads the
        ' text of the box that raised the event, never a fixed control.
        Dim box As Control = CType(sender, Control)
        ' n stays 0 when the text cannot be parsed. The IsNumeric test right after catches that
        ' case before n is used.
        Dim n As Double
        Double.TryParse(box.Text, n)
        ' An empty box fails IsNumeric and is reset to "0" like any other non-numeric input.
        If Not IsNumeric(box.Text) Then
            MessageBox.Show("Bitte nur nummerische Werte eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            box.Text = "0"
            Exit Sub
        End If
        ' Example: "-5" passes IsNumeric, but n = -5 is refused here and the box is reset. "12,5"
        ' passes both tests and stays as typed.
        If n < 0 Then
            MessageBox.Show("Bitte nur positive Werte eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
            box.Text = "0"
            Exit Sub
        End If
        ' Any zero spelling, such as "0,00", is normalised to "0".
        If n = 0 Then
            box.Text = "0"
        End If
    End Sub
    'Alterberechnung bei Geburtsdatumsänderung
    Private Sub GeburtsdatumDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) _
        Handles GeburtsdatumDateTimePicker.ValueChanged
        Dim alter As Integer
        Dim ms As Integer
        Dim mh As Integer
        ' ms is the birth month and mh the current month. They decide whether the day comparison
        ' below is needed.
        ms = DatePart(DateInterval.Month, GeburtsdatumDateTimePicker.Value)
        mh = DatePart(DateInterval.Month, Date.Now)
        ' DateDiff in months counts month boundaries crossed, not completed months. Outside the
        ' birthday month the count already lands on the right side of a multiple of 12; only the
        ' birthday month needs the day check below. Example: born on the 20th, today is the 10th
        ' of the same month, 408 boundaries apart: 408 / 12 = 34, corrected to 33.
        alter = CInt(Math.Floor(DateDiff(DateInterval.Month, GeburtsdatumDateTimePicker.Value, Date.Now) / 12))
        If ms = mh Then
            ' The day test uses greater-than, so on the birthday itself the new age already
            ' counts.
            If DatePart(DateInterval.Day, GeburtsdatumDateTimePicker.Value) > DatePart(DateInterval.Day, Date.Now) Then
                alter = alter - 1
            End If
        End If
        ' The age shown here only feeds the label. The AV checks below read the shared
        ' nyearsrente, which this handler does not touch.
        AlterLabel.Text = alter.ToString & " Jahre"

    End Sub

    ''' <summary>
    ''' Only Validating calls Altersermittlung. ValueChanged updates just the label.
    ''' </summary>
    Private Sub GeburtsdatumDateTimePicker_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
    Handles GeburtsdatumDateTimePicker.Validating
        ' Altersermittlung runs each time focus leaves the picker. TabPage6_Enter calls it again
        ' before the calculation, so the age is refreshed even if the picker never lost focus.
        Altersermittlung()
    End Sub

    Private Sub BgruppeKVComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles BgruppeKVComboBox.SelectedIndexChanged
        ' The private KV/PV fields are open only at index 0 with no mini-job. Values are not
        ' cleared here; BgruppeKVComboBox_Validating clears them.
        If BgruppeKVComboBox.SelectedIndex = 0 And MinijobCheckBox.Checked = False Then
            ' MinijobCheckBox is read only at the moment the index changes.
            ' MinijobCheckBox_Validating sets KV index 3 for a mini-job, which raises this handler
            ' and closes the private fields.
            PrivateKVTextBox.Enabled = True
            PrivatePVTextBox.Enabled = True
            BasisPrivateKVTextBox.Enabled = True
            BasisPrivatePVTextBox.Enabled = True
            AGZuschussCheckBox.Enabled = True
        Else
            PrivateKVTextBox.Enabled = False
            PrivatePVTextBox.Enabled = False
            BasisPrivateKVTextBox.Enabled = False
            BasisPrivatePVTextBox.Enabled = False
            AGZuschussCheckBox.Enabled = False
        End If

    End Sub

    Private Sub BgruppeKVComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles BgruppeKVComboBox.Validating
        ' The messages are built from the combo's text before any reset below. They therefore name
        ' the group the user chose, not the one the handler falls back to.
        Dim minimeldung As String
        minimeldung = "Minijob in der KV: " & vbCrLf _
                     & "Beitragsgruppe " & BgruppeKVComboBox.Text & " ist ungültig."
        Dim glitzonemeldung As String
        glitzonemeldung = "Gleitzone in der KV: " & vbCrLf _
                     & "Beitragsgruppe 6 nur für Übergangsgregelung Gleitzone 2012"
        Dim keinmeldung As String
        keinmeldung = "Kein Minijob in der KV: " & vbCrLf _
                    & "Beitragsgruppe " & BgruppeKVComboBox.Text & " ist ungültig."
        ' An empty or unparsable private amount counts as 0 and does not, by itself, trigger the
        ' clearing below.
        Dim mVBeiKV As Double
        Dim mVBeiPV As Double
        Dim mVBasBeiKV As Double
        Dim mVBasBeiPV As Double
        Double.TryParse(PrivateKVTextBox.Text, mVBeiKV)
        Double.TryParse(PrivatePVTextBox.Text, mVBeiPV)
        Double.TryParse(BasisPrivateKVTextBox.Text, mVBasBeiKV)
        Double.TryParse(BasisPrivatePVTextBox.Text, mVBasBeiPV)

        ' The same condition as in BgruppeKVComboBox_SelectedIndexChanged is checked again here.
        ' The field state is then right even when the mini-job flag changed after the last index
        ' change.
        If BgruppeKVComboBox.SelectedIndex = 0 And MinijobCheckBox.Checked = False Then
            PrivateKVTextBox.Enabled = True
            PrivatePVTextBox.Enabled = True
            BasisPrivateKVTextBox.Enabled = True
            BasisPrivatePVTextBox.Enabled = True
            AGZuschussCheckBox.Enabled = True
        Else
            PrivateKVTextBox.Enabled = False
            BasisPrivateKVTextBox.Enabled = False
            ' Any positive private amount clears all four boxes together, so no partial private
            ' data is left behind.
            If mVBeiKV > 0 Or mVBeiPV > 0 Or mVBasBeiKV > 0 Or mVBasBeiPV > 0 Then
                PrivateKVTextBox.Text = "0"
                PrivatePVTextBox.Text = "0"
                BasisPrivateKVTextBox.Text = "0"
                BasisPrivatePVTextBox.Text = "0"
            End If
            PrivatePVTextBox.Enabled = False
            BasisPrivatePVTextBox.Enabled = False
            AGZuschussCheckBox.Enabled = False
            ' The employer-subsidy flag belongs to private KV. It is unticked whenever the private
            ' fields are closed, so no subsidy stays selected without them.
            If AGZuschussCheckBox.Checked = True Then
                AGZuschussCheckBox.Checked = False
            End If

        End If

        ' A mini-job allows KV index 0 or 3 only; anything else is forced to 3. Setting the index
        ' raises SelectedIndexChanged, which then disables the private fields.
        If MinijobCheckBox.Checked = True Then 'gilt auch bei Minigleitzone-Mini
            ' Example: with a mini-job, index 1 is refused, replaced by 3, and e.Cancel keeps
            ' focus on the combo. Indexes 0 and 3 pass unchanged.
            If BgruppeKVComboBox.SelectedIndex <> 0 And BgruppeKVComboBox.SelectedIndex <> 3 Then
                MessageBox.Show(minimeldung,
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                BgruppeKVComboBox.SelectedIndex = 3
                Exit Sub
            End If
        Else
            ' With the sliding zone, index 3 is refused and replaced by 1.
            If GleitzoneCheckBox.Checked = True Then
                ' The sliding-zone test is reached only without a mini-job, because
                ' GleitzoneCheckBox_CheckedChanged and MinijobCheckBox_CheckedChanged disable each
                ' other's checkbox.
                If BgruppeKVComboBox.SelectedIndex = 3 Then
                    MessageBox.Show(glitzonemeldung,
                                    "Plausiprüfung",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Exclamation)
                    e.Cancel = True
                    BgruppeKVComboBox.SelectedIndex = 1
                    Exit Sub
                End If
            ElseIf BgruppeKVComboBox.SelectedIndex = 3 Then
                ' Without a mini-job or sliding zone, index 3 is refused as well. It is the last
                ' check, so no Exit Sub is needed.
                MessageBox.Show(keinmeldung,
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                BgruppeKVComboBox.SelectedIndex = 1
            End If

        End If

    End Sub
    Private Sub BgruppeRVComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles BgruppeRVComboBox.Validating
        Dim keinmeldung As String
        keinmeldung = "Kein Minijob in der RV: " & vbCrLf _
                     & "Beitragsgruppe " & BgruppeRVComboBox.Text & " ist ungültig."
        ' RV index 3 is allowed only with a mini-job or the sliding-zone continuation flag.
        If MinijobCheckBox.Checked = False And GleitzoneBesitzCheckBox.Checked = False Then

            ' Example: neither flag ticked and index 3 chosen gives the message and index 1. With
            ' either flag ticked, every index passes.
            If BgruppeRVComboBox.SelectedIndex = 3 Then
                MessageBox.Show(keinmeldung,
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                BgruppeRVComboBox.SelectedIndex = 1
            End If
        End If
    End Sub

    Private Sub BgruppePVComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles BgruppePVComboBox.Validating
        Dim minimeldung As String
        minimeldung = "Minijob in der PV: " & vbCrLf _
                     & "Beitragsgruppe " & BgruppePVComboBox.Text & " ist ungültig."
        ' A mini-job allows PV index 0 only.
        If MinijobCheckBox.Checked = True Then
            ' Any index other than 0 is refused under a mini-job. MinijobCheckBox_Validating sets
            ' the same index 0 when the flag is ticked.
            If BgruppePVComboBox.SelectedIndex <> 0 Then
                MessageBox.Show(minimeldung,
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                BgruppePVComboBox.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub BgruppeAVComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles BgruppeAVComboBox.Validating
        Dim minimeldung As String
        minimeldung = "Minijob in der AV: " & vbCrLf _
                     & "Beitragsgruppe " & BgruppeAVComboBox.Text & " ist ungültig."
        ' This check has no Exit Sub. After a mini-job reset to index 0 the age checks below still
        ' run, but they do not act on index 0.
        If MinijobCheckBox.Checked = True Then
            If BgruppeAVComboBox.SelectedIndex <> 0 Then
                MessageBox.Show(minimeldung,
                                "Plausiprüfung",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Exclamation)
                e.Cancel = True
                BgruppeAVComboBox.SelectedIndex = 0
            End If
        End If
        ' nyearsrente is shared by all Form1 instances. At 65 or more, index 1 is moved to 2;
        ' below 65, index 2 is moved to 1. The mini-job block above may already have set index 0,
        ' which neither check touches.
        If nyearsrente >= 65 And BgruppeAVComboBox.SelectedIndex = 1 Then
            ' Example: nyearsrente = 66 with index 1 gives the message and index 2. With
            ' nyearsrente = 64 and index 1 the combo passes.
            MessageBox.Show("Regelaltersgrenze erreicht, nur halber Beitragssatz in der AV" & vbCrLf _
                            & " (Vom 01.01.17 - 31.12.21 kein Beitrag zur AV)",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            BgruppeAVComboBox.SelectedIndex = 2
            e.Cancel = True
            Exit Sub
        End If
        ' Example: nyearsrente = 64 with index 2 is moved to index 1. Because this is the last
        ' check, e.Cancel is the only effect besides the reset.
        If nyearsrente < 65 And BgruppeAVComboBox.SelectedIndex = 2 Then
            MessageBox.Show("Regelaltersgrenze noch nicht erreicht, kein halber Beitragssatz in der AV",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            BgruppeAVComboBox.SelectedIndex = 1
            e.Cancel = True
        End If
    End Sub

    Private Sub PersgruppeComboBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles PersgruppeComboBox.Validating
        Dim keinmeldung As String
        keinmeldung = "Kein Minijob, Personengruppe 109 ist ungültig"
        Dim minimeldung As String
        minimeldung = "Bei Minijob ist nur Personengruppe 109 zulässig"
        ' The sliding-zone continuation flag forces the same person group as a mini-job. Index 8
        ' is the item the messages call Personengruppe 109.
        If MinijobCheckBox.Checked = True Or GleitzoneBesitzCheckBox.Checked = True Then
            ' Example: mini-job ticked and index 0 chosen gives the message, index 8, and focus
            ' stays on the combo.
            If PersgruppeComboBox.SelectedIndex <> 8 Then
                MessageBox.Show(minimeldung,
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
                e.Cancel = True
                PersgruppeComboBox.SelectedIndex = 8
                Exit Sub
            End If
        Else
            ' Without either flag, index 8 is refused and replaced by index 0, the first item.
            ' Every other index passes.
            If PersgruppeComboBox.SelectedIndex = 8 Then
                MessageBox.Show(keinmeldung,
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
                e.Cancel = True
                PersgruppeComboBox.SelectedIndex = 0
                Exit Sub
            End If
        End If
    End Sub

    Private Sub GleitzoneCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) _
        Handles GleitzoneCheckBox.CheckedChanged
        ' Mini-job and sliding zone lock each other out. Unchecking the sliding zone also clears
        ' its continuation flag and resets UgbZAGTextBox to "0".
        If GleitzoneCheckBox.Checked = True Then
            ' Ticking the sliding zone opens the continuation flag and the UgbZAG amount. Their
            ' values are kept while the sliding zone stays ticked.
            GleitzoneBesitzCheckBox.Enabled = True
            MinijobCheckBox.Enabled = False
            UgbZAGTextBox.Enabled = True
        Else
            GleitzoneBesitzCheckBox.Enabled = False
            GleitzoneBesitzCheckBox.Checked = False
            MinijobCheckBox.Enabled = True
            UgbZAGTextBox.Text = "0"
            UgbZAGTextBox.Enabled = False
        End If

    End Sub
    Private Sub GleitzoneCheckBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles GleitzoneCheckBox.Validating
        ' The low-earner flag excludes both the sliding zone and a mini-job. Each check drops a
        ' flag without setting e.Cancel.
        If GleitzoneCheckBox.Checked = True And GeringCheckBox.Checked = True Then
            ' The check runs when focus leaves the sliding-zone checkbox.
            ' GeringCheckBox_Validating checks the same pair from the other side and unticks the
            ' other flag.
            MessageBox.Show("Bei Gleitzone kein Geringverdiener möglich",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            GeringCheckBox.Checked = False
        End If
    End Sub

    Private Sub MinijobCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) _
        Handles MinijobCheckBox.CheckedChanged
        If MinijobCheckBox.Checked = True Then
            ' While the mini-job is ticked, the sliding zone cannot be ticked. Together with
            ' GleitzoneCheckBox_CheckedChanged, at most one of the two can be set through the UI.
            GleitzoneCheckBox.Enabled = False
            ' Only checking sets person group 109. Unchecking leaves it in place until
            ' PersgruppeComboBox_Validating changes it.
            PersgruppeComboBox.SelectedIndex = 8
        Else
            ' Unticking reopens the sliding-zone checkbox but leaves the contribution groups as
            ' they are. MinijobCheckBox_Validating resets them when focus leaves.
            GleitzoneCheckBox.Enabled = True
        End If
    End Sub

    Private Sub MinijobCheckBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles MinijobCheckBox.Validating
        If MinijobCheckBox.Checked = True Then
            ' Mini-job defaults are KV 3, RV 1, AV 0 and PV 0. Each assignment raises the combo's
            ' SelectedIndexChanged, which for KV disables the private fields.
            BgruppeKVComboBox.SelectedIndex = 3
            ' RV index 1 is set even though BgruppeRVComboBox_Validating would also accept index 3
            ' with a mini-job.
            BgruppeRVComboBox.SelectedIndex = 1
            BgruppeAVComboBox.SelectedIndex = 0
            BgruppePVComboBox.SelectedIndex = 0
        Else
            ' Only index 3 is moved to 1 for KV and RV. Any other group chosen with the mini-job
            ' stays.
            If BgruppeKVComboBox.SelectedIndex = 3 Then
                BgruppeKVComboBox.SelectedIndex = 1
            End If
            If BgruppeRVComboBox.SelectedIndex = 3 Then
                BgruppeRVComboBox.SelectedIndex = 1
            End If
            ' Leaving the mini-job keeps AV index 2, the half rate after the standard retirement
            ' age. Every other AV value becomes 1, and PV always becomes 1.
            If BgruppeAVComboBox.SelectedIndex <> 2 Then
                BgruppeAVComboBox.SelectedIndex = 1
            End If
            BgruppePVComboBox.SelectedIndex = 1
        End If

        ' This test runs after the group defaults are set. Ticking the mini-job with the
        ' low-earner flag set therefore both assigns the defaults and drops the low-earner flag.
        If MinijobCheckBox.Checked = True And GeringCheckBox.Checked = True Then
            MessageBox.Show("Bei Minijob kein Geringverdiener möglich",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            GeringCheckBox.Checked = False
        End If

    End Sub

    Private Sub GeringCheckBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
    Handles GeringCheckBox.Validating
        ' Example: low-earner and mini-job both ticked gives the message, and both the sliding
        ' zone and the mini-job are unticked, even though only one of them was set.
        If GeringCheckBox.Checked = True And (GleitzoneCheckBox.Checked = True _
                                                      Or MinijobCheckBox.Checked = True) Then
            MessageBox.Show("Keine Gleitzone oder Minijob bei Geringverdienern",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            ' Unchecking both raises their CheckedChanged handlers. Those handlers re-enable the
            ' other checkbox, clear the sliding-zone continuation flag and reset UgbZAGTextBox.
            GleitzoneCheckBox.Checked = False
            MinijobCheckBox.Checked = False
        End If
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles BeendenToolStripMenuItem.Click
        ' Close raises the form's closing events. Nothing in this handler saves edits that are
        ' still pending.
        Me.Close()
    End Sub

    Private Sub TabPage6_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage6.Enter
        ' The three exception types caught first are swallowed silently, as the comment in the
        ' general handler explains. Any other exception is shown by its message.
        Try
            'Zahlfelder vor Abrechnung plausibilisieren und Verzeichnisse befüllen
            Me.Validate()
            ' EndEdit writes the bound controls' values into the current Personalstamm row, so the
            ' calculation runs on what is shown and not on the last saved state.
            Me.PersonalstammBindingSource.EndEdit()
            Call Altersermittlung()

            ' abrechnung runs before ausgabe inside one Try block. An exception in abrechnung
            ' therefore skips ausgabe as well.
            rechne.abrechnung(echtabrechnung)
            rechne.ausgabe()

        Catch ex As IndexOutOfRangeException
        Catch ex As DeletedRowInaccessibleException
        Catch ex As InvalidCastException
        Catch ex As Exception
            ' Only exceptions other than the three caught above reach this message. Those three
            ' end the calculation without any notice, and Enter runs it again each time the tab is
            ' opened.
            MessageBox.Show(ex.Message)


        End Try

    End Sub

    'Setzt den Color auf Gelb beim Eintragen
    Private Sub VornameTextBox_Enter(sender As System.Object, e As System.EventArgs) _
        Handles AbfindungEinmalTextBox.Enter, AbfindungTextBox.Enter, AbfindungVBTextBox.Enter,
        AnzUTextBox.Enter, AushilfePVAGTextBox.Enter, AushilfePVANTextBox.Enter,
        BICTextBox.Enter, BanknameTextBox.Enter, BasisPrivateKVTextBox.Enter,
        BasisPrivatePVTextBox.Enter, BemerkungTextBox.Enter, DVPVAGEinTextBox.Enter,
        DVPVAGlfdTextBox.Enter, DVPVANEinTextBox.Enter, DVPVANlfdTextBox.Enter,
        DVeinmalTextBox.Enter, DVlfdTextBox.Enter, ETinTextBox.Enter,
        EinmalbezugTextBox.Enter, EntfKMTextBox.Enter, ErhBeihilfePVAGTextBox.Enter,
        ErhBeihilfePVANTextBox.Enter, FahrgeldFreiTextBox.Enter, FahrgeldPVAGTextBox.Enter,
        FahrgeldPVANTextBox.Enter, FahrgeldPflTextBox.Enter, FaktorTextBox.Enter,
        Feiertag1FaktorTextBox.Enter, Feiertag1ProzentTextBox.Enter, Feiertag1StdTextBox.Enter,
        FeiertagFaktorTextBox.Enter, FeiertagProzentTextBox.Enter, FeiertagStdTextBox.Enter,
        FeiertagTextBox.Enter, FirmenwagenTextBox.Enter, GeburtsnameTextBox.Enter,
        GehaltTextBox.Enter, HaushaltTextBox.Enter, IbanTextBox.Enter,
        JFreibetragTextBox.Enter, JobTicketFreiTextBox.Enter, JobTicketPVAGTextBox.Enter,
        JobTicketPVANTextBox.Enter, JobTicketPflTextBox.Enter, JubiläumTextBox.Enter,
        JubiläumVBTextBox.Enter, KUGAGZuschTextBox.Enter, KUGAusfallStdTextBox.Enter,
        KUGFeiertagTextBox.Enter, KUGGeldTextBox.Enter, KUGIstLstgSatzTextBox.Enter,
        KUGIstentgeltTextBox.Enter, KUGKrankStdTextBox.Enter, KUGKrankengeldTextBox.Enter,
        KUGKrkgeldStdTextBox.Enter, KUGSollLstgSatzTextBox.Enter, KUGSollentgeltTextBox.Enter,
        KmVersteuerungTextBox.Enter, LFZFeiertagFaktorTextBox.Enter, LFZFeiertagStdTextBox.Enter,
        LFZFeiertagTextBox.Enter, LFZKrankFaktorTextBox.Enter, LFZKrankStdTextBox.Enter,
        LFZKrankTextBox.Enter, LFZUrlaubFaktorTextBox.Enter, LFZUrlaubStdTextBox.Enter,
        LFZUrlaubTextBox.Enter, MFreibetragTextBox.Enter, MutterschutzTextBox.Enter,
        NachnameTextBox.Enter, Nacht1FaktorTextBox.Enter, Nacht1ProzentTextBox.Enter,
        Nacht1StdTextBox.Enter, NachtFaktorTextBox.Enter, NachtProzentTextBox.Enter,
        NachtStdTextBox.Enter, NachtTextBox.Enter, NettoausTextBox.Enter,
        NettoeinTextBox.Enter, NettoeinmalTextBox.Enter, NettolfdTextBox.Enter,
        OrtBOTextBox.Enter, OrtTextBox.Enter, PLZBOTextBox.Enter,
        PLZTextBox.Enter, PensionEinTextBox.Enter, PensionTextBox.Enter,
        PrivateKVTextBox.Enter, PrivatePVTextBox.Enter, ProvisionTextBox.Enter,
        ResturlaubTextBox.Enter, SVBruttoVBTextBox.Enter, SachbezugEinmalTextBox.Enter,
        SachbezugFreiTextBox.Enter, SachbezugTextBox.Enter, SamstagFaktorTextBox.Enter,
        SamstagProzentTextBox.Enter, SamstagStdTextBox.Enter, SamstagTextBox.Enter,
        Sonntag1FaktorTextBox.Enter, Sonntag1ProzentTextBox.Enter, Sonntag1StdTextBox.Enter,
        SonntagFaktorTextBox.Enter, SonntagProzentTextBox.Enter, SonntagStdTextBox.Enter,
        SonntagTextBox.Enter, SonstVBTextBox.Enter, SonsterstjahrTextBox.Enter,
        StaatTextBox.Enter, StdlFaktorTextBox.Enter, StdlStundenTextBox.Enter,
        SterbegeldTextBox.Enter, SteuerIDTextBox.Enter, StrasseBOTextBox.Enter,
        StrasseTextBox.Enter, TaetigkeitTextBox.Enter, TaetigkeitTextBox1.Enter,
        TitelTextBox.Enter, UgbZAGTextBox.Enter, UrlAnspruchTextBox.Enter,
        UrlabgeltungTextBox.Enter, UrlgeldTextBox.Enter, VWLAGTextBox.Enter,
        VWLANTextBox.Enter, VbezerstjahrTextBox.Enter, VerpflegungTextBox.Enter,
        VersnrTextBox.Enter, VersorgungsbezugTextBox.Enter, VornameTextBox.Enter,
        WeihngeldTextBox.Enter, Wert1TextBox.Enter, Wert2TextBox.Enter,
        Wert3TextBox.Enter, Wert4TextBox.Enter, WoeAZTextBox.Enter,
        ZahlungSTSVFreiTextBox.Enter, ZulageBAVTextBox.Enter, ZulageTextBox.Enter,
        ÜleiterTextBox.Enter, ÜzeitFaktorTextBox.Enter, ÜzeitStdTextBox.Enter,
        ÜzeitZFaktorTextBox.Enter, ÜzeitZProzentTextBox.Enter, ÜzeitZStdTextBox.Enter
        ' Every control in the Handles list is a TextBox, so the cast to Control always succeeds.
        ' The yellow marks the box that has focus.
        CType(sender, Control).BackColor = Color.Yellow
    End Sub

    'Setzt den Color auf Weiß nach dem Validieren
    Private Sub VornameTextBox_Validated(sender As System.Object, e As System.EventArgs) _
        Handles AbfindungEinmalTextBox.Validated, AbfindungTextBox.Validated, AbfindungVBTextBox.Validated,
        AnzUTextBox.Validated, AushilfePVAGTextBox.Validated, AushilfePVANTextBox.Validated,
        BICTextBox.Validated, BanknameTextBox.Validated, BasisPrivateKVTextBox.Validated,
        BasisPrivatePVTextBox.Validated, BemerkungTextBox.Validated, DVPVAGEinTextBox.Validated,
        DVPVAGlfdTextBox.Validated, DVPVANEinTextBox.Validated, DVPVANlfdTextBox.Validated,
        DVeinmalTextBox.Validated, DVlfdTextBox.Validated, ETinTextBox.Validated,
        EinmalbezugTextBox.Validated, EntfKMTextBox.Validated, ErhBeihilfePVAGTextBox.Validated,
        ErhBeihilfePVANTextBox.Validated, FahrgeldFreiTextBox.Validated, FahrgeldPVAGTextBox.Validated,
        FahrgeldPVANTextBox.Validated, FahrgeldPflTextBox.Validated, FaktorTextBox.Validated,
        Feiertag1FaktorTextBox.Validated, Feiertag1ProzentTextBox.Validated, Feiertag1StdTextBox.Validated,
        FeiertagFaktorTextBox.Validated, FeiertagProzentTextBox.Validated, FeiertagStdTextBox.Validated,
        FeiertagTextBox.Validated, FirmenwagenTextBox.Validated, GeburtsnameTextBox.Validated,
        GehaltTextBox.Validated, HaushaltTextBox.Validated, IbanTextBox.Validated,
        JFreibetragTextBox.Validated, JobTicketFreiTextBox.Validated, JobTicketPVAGTextBox.Validated,
        JobTicketPVANTextBox.Validated, JobTicketPflTextBox.Validated, JubiläumTextBox.Validated,
        JubiläumVBTextBox.Validated, KUGAGZuschTextBox.Validated, KUGAusfallStdTextBox.Validated,
        KUGFeiertagTextBox.Validated, KUGGeldTextBox.Validated, KUGIstLstgSatzTextBox.Validated,
        KUGIstentgeltTextBox.Validated, KUGKrankStdTextBox.Validated, KUGKrankengeldTextBox.Validated,
        KUGKrkgeldStdTextBox.Validated, KUGSollLstgSatzTextBox.Validated, KUGSollentgeltTextBox.Validated,
        KmVersteuerungTextBox.Validated, LFZFeiertagFaktorTextBox.Validated, LFZFeiertagStdTextBox.Validated,
        LFZFeiertagTextBox.Validated, LFZKrankFaktorTextBox.Validated, LFZKrankStdTextBox.Validated,
        LFZKrankTextBox.Validated, LFZUrlaubFaktorTextBox.Validated, LFZUrlaubStdTextBox.Validated,
        LFZUrlaubTextBox.Validated, MFreibetragTextBox.Validated, MutterschutzTextBox.Validated,
        NachnameTextBox.Validated, Nacht1FaktorTextBox.Validated, Nacht1ProzentTextBox.Validated,
        Nacht1StdTextBox.Validated, NachtFaktorTextBox.Validated, NachtProzentTextBox.Validated,
        NachtStdTextBox.Validated, NachtTextBox.Validated, NettoausTextBox.Validated,
        NettoeinTextBox.Validated, NettoeinmalTextBox.Validated, NettolfdTextBox.Validated,
        OrtBOTextBox.Validated, OrtTextBox.Validated, PLZBOTextBox.Validated,
        PLZTextBox.Validated, PensionEinTextBox.Validated, PensionTextBox.Validated,
        PrivateKVTextBox.Validated, PrivatePVTextBox.Validated, ProvisionTextBox.Validated,
        ResturlaubTextBox.Validated, SVBruttoVBTextBox.Validated, SachbezugEinmalTextBox.Validated,
        SachbezugFreiTextBox.Validated, SachbezugTextBox.Validated, SamstagFaktorTextBox.Validated,
        SamstagProzentTextBox.Validated, SamstagStdTextBox.Validated, SamstagTextBox.Validated,
        Sonntag1FaktorTextBox.Validated, Sonntag1ProzentTextBox.Validated, Sonntag1StdTextBox.Validated,
        SonntagFaktorTextBox.Validated, SonntagProzentTextBox.Validated, SonntagStdTextBox.Validated,
        SonntagTextBox.Validated, SonstVBTextBox.Validated, SonsterstjahrTextBox.Validated,
        StaatTextBox.Validated, StdlFaktorTextBox.Validated, StdlStundenTextBox.Validated,
        SterbegeldTextBox.Validated, SteuerIDTextBox.Validated, StrasseBOTextBox.Validated,
        StrasseTextBox.Validated, TaetigkeitTextBox.Validated, TaetigkeitTextBox1.Validated,
        TitelTextBox.Validated, UgbZAGTextBox.Validated, UrlAnspruchTextBox.Validated,
        UrlabgeltungTextBox.Validated, UrlgeldTextBox.Validated, VWLAGTextBox.Validated,
        VWLANTextBox.Validated, VbezerstjahrTextBox.Validated, VerpflegungTextBox.Validated,
        VersnrTextBox.Validated, VersorgungsbezugTextBox.Validated, VornameTextBox.Validated,
        WeihngeldTextBox.Validated, Wert1TextBox.Validated, Wert2TextBox.Validated,
        Wert3TextBox.Validated, Wert4TextBox.Validated, WoeAZTextBox.Validated,
        ZahlungSTSVFreiTextBox.Validated, ZulageBAVTextBox.Validated, ZulageTextBox.Validated,
        ÜleiterTextBox.Validated, ÜzeitFaktorTextBox.Validated, ÜzeitStdTextBox.Validated,
        ÜzeitZFaktorTextBox.Validated, ÜzeitZProzentTextBox.Validated, ÜzeitZStdTextBox.Validated
        ' Validated is raised only when Validating was not cancelled. A box rejected by one of the
        ' checks above keeps the yellow from Enter until its input passes.
        CType(sender, Control).BackColor = Color.White
    End Sub

    'Vor- und Nachname dürfen nicht leer sein
    Private Sub VornameTextBox_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) _
        Handles VornameTextBox.Validating, NachnameTextBox.Validating
        ' Without a record on screen there is no name to check.
        If PersonalstammBindingSource.Current IsNot Nothing And Trim(CType(sender, Control).Text) = "" Then
            ' Trim makes a name of only spaces count as empty. Both name boxes share this handler
            ' and each tests only its own text.
            MessageBox.Show("Bitte Vor- und Nachnamen eingeben !",
                            "Plausiprüfung",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

    'Beträge der Stunden und Zuschläge für den Datensatz am Bildschirm, wie Berechnung.lst2010 sie rechnet
    Private Sub StdlStundenTextBox_TextChanged(sender As System.Object, e As System.EventArgs) _
        Handles StdlFaktorTextBox.TextChanged, StdlStundenTextBox.TextChanged, ÜzeitFaktorTextBox.TextChanged,
        ÜzeitStdTextBox.TextChanged, ÜzeitZFaktorTextBox.TextChanged, ÜzeitZStdTextBox.TextChanged,
        ÜzeitZProzentTextBox.TextChanged, SamstagFaktorTextBox.TextChanged, SamstagStdTextBox.TextChanged,
        SamstagProzentTextBox.TextChanged, SonntagFaktorTextBox.TextChanged, SonntagStdTextBox.TextChanged,
        SonntagProzentTextBox.TextChanged, Sonntag1FaktorTextBox.TextChanged, Sonntag1StdTextBox.TextChanged,
        Sonntag1ProzentTextBox.TextChanged, FeiertagFaktorTextBox.TextChanged, FeiertagStdTextBox.TextChanged,
        FeiertagProzentTextBox.TextChanged, Feiertag1FaktorTextBox.TextChanged, Feiertag1StdTextBox.TextChanged,
        Feiertag1ProzentTextBox.TextChanged, NachtFaktorTextBox.TextChanged, NachtStdTextBox.TextChanged,
        NachtProzentTextBox.TextChanged, Nacht1FaktorTextBox.TextChanged, Nacht1StdTextBox.TextChanged,
        Nacht1ProzentTextBox.TextChanged, LFZUrlaubFaktorTextBox.TextChanged, LFZUrlaubStdTextBox.TextChanged,
        LFZKrankFaktorTextBox.TextChanged, LFZKrankStdTextBox.TextChanged, LFZFeiertagFaktorTextBox.TextChanged,
        LFZFeiertagStdTextBox.TextChanged, Feiertag1BetragTextBox.TextChanged, FeiertagBetragTextBox.TextChanged,
        LFZFeiertagBetragTextBox.TextChanged, LFZKrankBetragTextBox.TextChanged, LFZUrlaubBetragTextBox.TextChanged,
        Nacht1BetragTextBox.TextChanged, NachtBetragTextBox.TextChanged, SamstagBetragTextBox.TextChanged,
        Sonntag1BetragTextBox.TextChanged, SonntagBetragTextBox.TextChanged, StdlBetragTextBox.TextChanged,
        ÜstBetragTextBox.TextChanged, ÜstZBetragTextBox.TextChanged, NachnameLabel10.TextChanged,
        NachnameLabel11.TextChanged, NachnameLabel2.TextChanged, NachnameLabel3.TextChanged,
        NachnameLabel4.TextChanged, NachnameLabel5.TextChanged, NachnameLabel6.TextChanged,
        NachnameLabel7.TextChanged, NachnameLabel8.TextChanged, NachnameLabel9.TextChanged,
        VornameLabel10.TextChanged, VornameLabel11.TextChanged, VornameLabel2.TextChanged,
        VornameLabel3.TextChanged, VornameLabel4.TextChanged, VornameLabel5.TextChanged,
        VornameLabel6.TextChanged, VornameLabel7.TextChanged, VornameLabel8.TextChanged,
        VornameLabel9.TextChanged
        ' The bindings set texts before Form1_Load has created rechne.
        If rechne Is Nothing Then Exit Sub
        ' Each of the thirteen amounts is recomputed on any change to any listed control,
        ' including the name labels. The Betrag boxes are in the list too, so writing a new amount
        ' raises this handler again from inside itself with the same inputs.
        StdlBetragTextBox.Text = Betrag(StdlFaktorTextBox, StdlStundenTextBox)
        ÜstBetragTextBox.Text = Betrag(ÜzeitFaktorTextBox, ÜzeitStdTextBox)
        ÜstZBetragTextBox.Text = Betrag(ÜzeitZFaktorTextBox, ÜzeitZStdTextBox, ÜzeitZProzentTextBox)
        SamstagBetragTextBox.Text = Betrag(SamstagFaktorTextBox, SamstagStdTextBox, SamstagProzentTextBox)
        SonntagBetragTextBox.Text = Betrag(SonntagFaktorTextBox, SonntagStdTextBox, SonntagProzentTextBox)
        Sonntag1BetragTextBox.Text = Betrag(Sonntag1FaktorTextBox, Sonntag1StdTextBox, Sonntag1ProzentTextBox)
        FeiertagBetragTextBox.Text = Betrag(FeiertagFaktorTextBox, FeiertagStdTextBox, FeiertagProzentTextBox)
        Feiertag1BetragTextBox.Text = Betrag(Feiertag1FaktorTextBox, Feiertag1StdTextBox, Feiertag1ProzentTextBox)
        NachtBetragTextBox.Text = Betrag(NachtFaktorTextBox, NachtStdTextBox, NachtProzentTextBox)
        Nacht1BetragTextBox.Text = Betrag(Nacht1FaktorTextBox, Nacht1StdTextBox, Nacht1ProzentTextBox)
        LFZUrlaubBetragTextBox.Text = Betrag(LFZUrlaubFaktorTextBox, LFZUrlaubStdTextBox)
        LFZKrankBetragTextBox.Text = Betrag(LFZKrankFaktorTextBox, LFZKrankStdTextBox)
        LFZFeiertagBetragTextBox.Text = Betrag(LFZFeiertagFaktorTextBox, LFZFeiertagStdTextBox)
    End Sub

    ''' <summary>
    ''' Hours times rate rounded to cents and, with a percent box, that percentage of it rounded
    ''' again: the steps of Berechnung.lst2010 with its myRound. Unparsable text counts as 0.
    ''' </summary>
    Private Function Betrag(faktor As TextBox, stunden As TextBox, Optional prozent As TextBox = Nothing) As String
        ' All three values start at 0, and TryParse leaves them there for unparsable text. An
        ' empty hours or rate box therefore gives an amount of 0,00.
        Dim f, s, p As Double
        Double.TryParse(faktor.Text, f)
        Double.TryParse(stunden.Text, s)
        ' Example: rate 12,50 and 7,5 hours give 93.75. With a percent box of 25, 93.75 / 100 * 25
        ' = 23.4375, which is rounded to two places again as 23.44.
        Dim b As Double = rechne.myRound(f * s, 2)
        If prozent IsNot Nothing Then
            Double.TryParse(prozent.Text, p)
            b = rechne.myRound((b / 100) * p, 2)
        End If
        ' FormatNumber with two decimals uses the current regional settings. Under dot grouping
        ' and a decimal comma, 1234.5 is shown as "1.234,50".
        Return FormatNumber(b, 2)
    End Function

    'Eingaben in den Lohndaten sind noch nicht gespeichert
    Private Sub GehaltTextBox_TextChanged(sender As System.Object, e As System.EventArgs) _
        Handles AbfindungEinmalTextBox.TextChanged, AbfindungTextBox.TextChanged, AbfindungVBTextBox.TextChanged,
        AushilfePVAGTextBox.TextChanged, AushilfePVANTextBox.TextChanged, DVPVAGEinTextBox.TextChanged,
        DVPVAGlfdTextBox.TextChanged, DVPVANEinTextBox.TextChanged, DVPVANlfdTextBox.TextChanged,
        DVeinmalTextBox.TextChanged, DVlfdTextBox.TextChanged, EinmalbezugTextBox.TextChanged,
        ErhBeihilfePVAGTextBox.TextChanged, ErhBeihilfePVANTextBox.TextChanged, FahrgeldFreiTextBox.TextChanged,
        FahrgeldPVAGTextBox.TextChanged, FahrgeldPVANTextBox.TextChanged, FahrgeldPflTextBox.TextChanged,
        Feiertag1FaktorTextBox.TextChanged, Feiertag1ProzentTextBox.TextChanged, Feiertag1StdTextBox.TextChanged,
        FeiertagFaktorTextBox.TextChanged, FeiertagProzentTextBox.TextChanged, FeiertagStdTextBox.TextChanged,
        FeiertagTextBox.TextChanged, FirmenwagenTextBox.TextChanged, GehaltTextBox.TextChanged,
        HaushaltTextBox.TextChanged, JobTicketFreiTextBox.TextChanged, JobTicketPVAGTextBox.TextChanged,
        JobTicketPVANTextBox.TextChanged, JobTicketPflTextBox.TextChanged, JubiläumTextBox.TextChanged,
        JubiläumVBTextBox.TextChanged, KUGAGZuschTextBox.TextChanged, KUGAusfallStdTextBox.TextChanged,
        KUGFeiertagTextBox.TextChanged, KUGGeldTextBox.TextChanged, KUGIstLstgSatzTextBox.TextChanged,
        KUGIstentgeltTextBox.TextChanged, KUGKrankStdTextBox.TextChanged, KUGKrankengeldTextBox.TextChanged,
        KUGKrkgeldStdTextBox.TextChanged, KUGSollLstgSatzTextBox.TextChanged, KUGSollentgeltTextBox.TextChanged,
        KmVersteuerungTextBox.TextChanged, LFZFeiertagFaktorTextBox.TextChanged, LFZFeiertagStdTextBox.TextChanged,
        LFZFeiertagTextBox.TextChanged, LFZKrankFaktorTextBox.TextChanged, LFZKrankStdTextBox.TextChanged,
        LFZKrankTextBox.TextChanged, LFZUrlaubFaktorTextBox.TextChanged, LFZUrlaubStdTextBox.TextChanged,
        LFZUrlaubTextBox.TextChanged, MutterschutzTextBox.TextChanged, Nacht1FaktorTextBox.TextChanged,
        Nacht1ProzentTextBox.TextChanged, Nacht1StdTextBox.TextChanged, NachtFaktorTextBox.TextChanged,
        NachtProzentTextBox.TextChanged, NachtStdTextBox.TextChanged, NachtTextBox.TextChanged,
        NettoausTextBox.TextChanged, NettoeinTextBox.TextChanged, NettoeinmalTextBox.TextChanged,
        NettolfdTextBox.TextChanged, PensionEinTextBox.TextChanged, PensionTextBox.TextChanged,
        ProvisionTextBox.TextChanged, SVBruttoVBTextBox.TextChanged, SachbezugEinmalTextBox.TextChanged,
        SachbezugFreiTextBox.TextChanged, SachbezugTextBox.TextChanged, SamstagFaktorTextBox.TextChanged,
        SamstagProzentTextBox.TextChanged, SamstagStdTextBox.TextChanged, SamstagTextBox.TextChanged,
        Sonntag1FaktorTextBox.TextChanged, Sonntag1ProzentTextBox.TextChanged, Sonntag1StdTextBox.TextChanged,
        SonntagFaktorTextBox.TextChanged, SonntagProzentTextBox.TextChanged, SonntagStdTextBox.TextChanged,
        SonntagTextBox.TextChanged, SonstVBTextBox.TextChanged, SonsterstjahrTextBox.TextChanged,
        StdlFaktorTextBox.TextChanged, StdlStundenTextBox.TextChanged, SterbegeldTextBox.TextChanged,
        UrlabgeltungTextBox.TextChanged, UrlgeldTextBox.TextChanged, VWLAGTextBox.TextChanged,
        VWLANTextBox.TextChanged, VbezerstjahrTextBox.TextChanged, VerpflegungTextBox.TextChanged,
        VersorgungsbezugTextBox.TextChanged, WeihngeldTextBox.TextChanged, ZahlungSTSVFreiTextBox.TextChanged,
        ZulageBAVTextBox.TextChanged, ZulageTextBox.TextChanged, ÜleiterTextBox.TextChanged,
        ÜzeitFaktorTextBox.TextChanged, ÜzeitStdTextBox.TextChanged, ÜzeitZFaktorTextBox.TextChanged,
        ÜzeitZProzentTextBox.TextChanged, ÜzeitZStdTextBox.TextChanged
        ' Only typing counts: the bindings also set the texts when another record is shown.
        If CType(sender, Control).Focused Then
            ' This handler only sets the status text. Nothing shown here sets it back after a
            ' save.
            ToolStripStatusLabel5.Text = "Nicht gespeichert"
        End If
    End Sub

    'Ungespeicherte Änderungen nach Rückfrage verwerfen
    Private Sub PersonalstammBindingNavigatorCancelItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles PersonalstammBindingNavigatorCancelItem.Click
        Try
            ' Validate runs the Validating handlers of the focused box first, so its value is
            ' checked and corrected before EndEdit takes it over.
            Me.Validate()
            Me.PersonalstammBindingSource.EndEdit()
            ' HasChanges is checked after EndEdit, so it also counts edits to the current record
            ' that were still in the controls.
            If Me.Test1DataSet.HasChanges() Then
                If MessageBox.Show("Daten wurden geändert " + vbCrLf + "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' RejectChanges rolls back every table in the dataset, not only the record on
                    ' screen. ResetBindings(False) then reloads the controls from the restored
                    ' values, with the column layout unchanged.
                    Me.Test1DataSet.RejectChanges()
                    Me.PersonalstammBindingSource.ResetBindings(False)
                End If
            End If
        Catch ex As System.Data.NoNullAllowedException
            ' EndEdit raises NoNullAllowedException when a required column of the current row is
            ' empty. The pending edit is dropped with CancelEdit before RejectChanges restores the
            ' dataset.
            If MessageBox.Show(ex.Message + vbCrLf + "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.PersonalstammBindingSource.CancelEdit()
                Me.Test1DataSet.RejectChanges()
                Me.PersonalstammBindingSource.ResetBindings(False)
            End If
        Catch ex As Exception
            ' Any other failure is reported only by its message, and the data stays as it was.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    'Jahr für die Jahresberichte (Jahr2, LabelJahr4) und das Lohnkonto
    Private Sub JahrDataGridView_SelectionChanged(sender As System.Object, e As System.EventArgs) _
        Handles JahrDataGridView.SelectionChanged
        ' A new DataSource without rows also raises SelectionChanged.
        If JahrDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Cells(0) is read as text. A DBNull value gives "" through ToString, and Lohnkontofiltern
        ' then builds no year condition.
        Jahr2 = JahrDataGridView.CurrentRow.Cells(0).Value.ToString
        LabelJahr4.Text = Jahr2
        ' The filter is rebuilt from both choices each time, so the month chosen in ComboBox1
        ' stays in effect when the year changes.
        Lohnkontofiltern()
    End Sub

    'Monat des Lohnkontos
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles ComboBox1.SelectedIndexChanged
        ' Index 0 removes the month condition. Any later index filters on the item's text.
        Lohnkontofiltern()
    End Sub

    ''' <summary>
    ''' The payroll-account grid shows the year chosen in JahrDataGridView and, unless ComboBox1
    ''' stands on its first item (all months), only the month chosen there.
    ''' </summary>
    Private Sub Lohnkontofiltern()
        ' Example: a year in Jahr2 and a month item chosen give "Jahr = <year> and Monat = '<item
        ' text>'". The year is compared as a number and the month as quoted text. With neither
        ' set, the filter is "" and all rows are shown.
        Dim filter As String = ""
        If Jahr2 <> "" Then
            filter = "Jahr = " & Jahr2
        End If
        If ComboBox1.SelectedIndex > 0 Then
            If filter <> "" Then
                filter = filter & " and "
            End If
            filter = filter & "Monat = '" & ComboBox1.Text & "'"
        End If
        LohnkontoBindingSource.Filter = filter
    End Sub

    'KUG: Kurzarbeitergeld aus den rechnerischen Leistungssätzen, Krankengeld für die Krankengeldstunden
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        ' Without a current record there is no row to write into, so the button does nothing.
        If PersonalstammBindingSource.Current Is Nothing Then Exit Sub
        ' Empty or unparsable boxes count as 0. With every hour box at 0, the whole amount goes to
        ' KUGGeld.
        Dim soll, ist, ausfallStd, krankStd, krkgeldStd As Double
        Double.TryParse(KUGSollLstgSatzTextBox.Text, soll)
        Double.TryParse(KUGIstLstgSatzTextBox.Text, ist)
        Double.TryParse(KUGAusfallStdTextBox.Text, ausfallStd)
        Double.TryParse(KUGKrankStdTextBox.Text, krankStd)
        Double.TryParse(KUGKrkgeldStdTextBox.Text, krkgeldStd)
        ' The difference of the two rates covers all lost hours. As in Berechnung.Kv, the hours
        ' with sick pay take their share of it as KUGKrankengeld.
        Dim kug As Double = Math.Max(rechne.myRound(soll - ist, 2), 0)
        ' Example: soll 1200 and ist 800 give kug 400. With 60 lost hours, 10 sick hours and 10
        ' sick-pay hours, the share is 400 * 10 / 80 = 50, so KUGGeld becomes 350 and
        ' KUGKrankengeld 50.
        Dim krankengeld As Double = 0
        ' The sum of all three hour counts is the divisor. Testing it against 0 avoids dividing by
        ' zero when no hours are entered.
        If ausfallStd + krankStd + krkgeldStd > 0 Then
            krankengeld = rechne.myRound(kug * krkgeldStd / (ausfallStd + krankStd + krkgeldStd), 2)
        End If
        ' Current is a DataRowView over the typed Personalstamm row, so the columns can be set
        ' directly without going through the text boxes.
        Dim pers = CType(CType(PersonalstammBindingSource.Current, DataRowView).Row, Test1DataSet.PersonalstammRow)
        ' KUGGeld gets the remainder after the sick-pay share, so the two amounts always add up to
        ' the rounded kug.
        pers.KUGGeld = kug - krankengeld
        pers.KUGKrankengeld = krankengeld
        ' The boxes show the new values, so the next EndEdit takes them over unchanged.
        PersonalstammBindingSource.ResetBindings(False)
    End Sub

    'Registrierungsschlüssel erfassen; Berechnung.abrechnung vergleicht ihn
    Private Sub RegistrierungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles RegistrierungToolStripMenuItem.Click
        ' The stored key is offered as the default answer, so it can be checked or edited in
        ' place.
        Dim wert As String = InputBox("Bitte den Registrierungsschlüssel eingeben:", "Registrierung", My.Settings.Setting)
        ' An empty answer (also Abbrechen) keeps the stored value.
        If wert <> "" Then
            ' Trim removes spaces pasted around the key before it is stored.
            My.Settings.Setting = wert.Trim
            ' Save writes the setting to the user's settings file, so the key is still there on
            ' the next start.
            My.Settings.Save()
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            ' Process.Start with a bare file name opens KUG.pdf from the current working directory
            ' with the program registered for that file type.
            Process.Start("KUG.pdf")
        Catch ex As Exception
            ' The file name is added to the message, so a missing file or a missing viewer shows
            ' which document was meant.
            MessageBox.Show(ex.Message + "- KUG.pdf")
        End Try
    End Sub

End Class
