' Fills Form1.DataGridView2 with a pay statement for the employee row at index in
' Form1.Test1DataSet.Personalstamm. It combines that row's stored pay components with tax,
' contribution and gross amounts held in fields of this class. ausgabe first derives the gross
' totals per column, then clears the grid and appends a fixed sequence of rows, colours some of
' them, and finally hides rows that are zero or do not apply. Every style and visibility step
' addresses rows by position, so it depends on the exact order of the Rows.Add calls. The class
' fields read here must already hold their results when ausgabe runs.
Imports CALRILIN.Berechnung
Partial Public Class Berechnung

    ''' <summary>
    ''' Produces no return value; its only effect is the rebuilt grid, so calling it twice for the
    ''' same index gives the same grid because the rows are cleared first.
    ''' </summary>
    Public Sub ausgabe()

        'Gesamt
        Dim Gesamtbrutto As Double = Form1.Test1DataSet.Personalstamm(index).Gehalt + Form1.Test1DataSet.Personalstamm(index).VWLAG - Form1.Test1DataSet.Personalstamm(index).PensionEin - Form1.Test1DataSet.Personalstamm(index).DVlfd - Form1.Test1DataSet.Personalstamm(index).DVeinmal - Form1.Test1DataSet.Personalstamm(index).DVPVAGlfd - Form1.Test1DataSet.Personalstamm(index).DVPVAGEin - Form1.Test1DataSet.Personalstamm(index).DVPVANlfd - Form1.Test1DataSet.Personalstamm(index).DVPVANEin - Form1.Test1DataSet.Personalstamm(index).Pension + Form1.Test1DataSet.Personalstamm(index).ZulageBAV + Form1.Test1DataSet.Personalstamm(index).Zulage + Form1.Test1DataSet.Personalstamm(index).Provision + Form1.Test1DataSet.Personalstamm(index).LFZUrlaub + Form1.Test1DataSet.Personalstamm(index).LFZKrank + Form1.Test1DataSet.Personalstamm(index).LFZFeiertag + Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).Urlgeld + Form1.Test1DataSet.Personalstamm(index).Urlabgeltung + Form1.Test1DataSet.Personalstamm(index).Weihngeld + Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal + Form1.Test1DataSet.Personalstamm(index).Energie + Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).Jubiläum + nettolfd + nettoeinmal + Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug + Form1.Test1DataSet.Personalstamm(index).Sterbegeld + Form1.Test1DataSet.Personalstamm(index).SonstVB + Form1.Test1DataSet.Personalstamm(index).AbfindungVB + Form1.Test1DataSet.Personalstamm(index).JubiläumVB + Form1.Test1DataSet.Personalstamm(index).Sonntag + Form1.Test1DataSet.Personalstamm(index).Feiertag + Form1.Test1DataSet.Personalstamm(index).Samstag + Form1.Test1DataSet.Personalstamm(index).Nacht + Stundenlohn + Überstd + ÜberstdZ + Sonntag + Sonntag1 + Feiertag + Feiertag1 + Nacht + Nacht1 + LFZUrlaub + LFZKrank + LFZFeiertag + Samstag + Form1.Test1DataSet.Personalstamm(index).FahrgeldPfl + Form1.Test1DataSet.Personalstamm(index).FahrgeldFrei + Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAG + Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAN + Form1.Test1DataSet.Personalstamm(index).Mutterschutz + Form1.Test1DataSet.Personalstamm(index).Haushalt + Form1.Test1DataSet.Personalstamm(index).Verpflegung + Form1.Test1DataSet.Personalstamm(index).Üleiter + Form1.Test1DataSet.Personalstamm(index).AushilfePVAG + Form1.Test1DataSet.Personalstamm(index).AushilfePVAN + Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAG + Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAN + Form1.Test1DataSet.Personalstamm(index).ZahlungSTSVFrei + Form1.Test1DataSet.Personalstamm(index).Inflation + Form1.Test1DataSet.Personalstamm(index).KUGGeld + Form1.Test1DataSet.Personalstamm(index).KUGAGZusch + Form1.Test1DataSet.Personalstamm(index).KUGFeiertag + Form1.Test1DataSet.Personalstamm(index).KUGKrankengeld
        ' Gesamtbruttoarb is the regular (lfd) column: recurring pay plus nettolfd, minus the
        ' recurring DV amounts and Pension. Each column has its own field list, so a component
        ' that is added or removed must be edited in every expression it appears in.
        Dim Gesamtbruttoarb As Double = Form1.Test1DataSet.Personalstamm(index).Gehalt + nettolfd + Form1.Test1DataSet.Personalstamm(index).VWLAG + Form1.Test1DataSet.Personalstamm(index).Firmenwagen + Form1.Test1DataSet.Personalstamm(index).KmVersteuerung + Form1.Test1DataSet.Personalstamm(index).Sachbezug - Form1.Test1DataSet.Personalstamm(index).DVlfd - Form1.Test1DataSet.Personalstamm(index).DVPVAGlfd - Form1.Test1DataSet.Personalstamm(index).DVPVANlfd - Form1.Test1DataSet.Personalstamm(index).Pension + Form1.Test1DataSet.Personalstamm(index).Zulage + Form1.Test1DataSet.Personalstamm(index).ZulageBAV + Form1.Test1DataSet.Personalstamm(index).Provision + Form1.Test1DataSet.Personalstamm(index).Samstag + Form1.Test1DataSet.Personalstamm(index).LFZUrlaub + Form1.Test1DataSet.Personalstamm(index).LFZKrank + Form1.Test1DataSet.Personalstamm(index).LFZFeiertag + Form1.Test1DataSet.Personalstamm(index).FahrgeldPfl + Form1.Test1DataSet.Personalstamm(index).JobTicketPfl + Form1.Test1DataSet.Personalstamm(index).KUGFeiertag + Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug + Stundenlohn + Überstd + ÜberstdZ + LFZUrlaub + LFZKrank + LFZFeiertag + Samstag
        ' Gesamtbruttoein is the one-off (Einmal) column: one-off payments plus nettoeinmal and
        ' SonstVB, minus the one-off DV and PensionEin amounts.
        Dim Gesamtbruttoein As Double = Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).Urlgeld + Form1.Test1DataSet.Personalstamm(index).Urlabgeltung + Form1.Test1DataSet.Personalstamm(index).Weihngeld + Form1.Test1DataSet.Personalstamm(index).SachbezugEinmal + Form1.Test1DataSet.Personalstamm(index).Energie + Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal + nettoeinmal + Form1.Test1DataSet.Personalstamm(index).Sterbegeld - Form1.Test1DataSet.Personalstamm(index).PensionEin - Form1.Test1DataSet.Personalstamm(index).DVeinmal - Form1.Test1DataSet.Personalstamm(index).DVPVAGEin - Form1.Test1DataSet.Personalstamm(index).DVPVANEin + Form1.Test1DataSet.Personalstamm(index).SonstVB
        ' Gesamtbruttovb feeds the last column of the gross row and is later folded into the
        ' Einmal column of the Nettolohn and Auszahlung rows.
        Dim Gesamtbruttovb As Double = Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).Jubiläum + Form1.Test1DataSet.Personalstamm(index).AbfindungVB + Form1.Test1DataSet.Personalstamm(index).JubiläumVB
        ' Zuschlag collects the surcharges, allowances and other amounts shown in the frei/VG
        ' column. It is carried unchanged into that column of the Nettolohn and Auszahlung rows,
        ' with no deductions taken from it.
        Dim Zuschlag As Double = Form1.Test1DataSet.Personalstamm(index).Sonntag + Form1.Test1DataSet.Personalstamm(index).Feiertag + Form1.Test1DataSet.Personalstamm(index).Nacht + Sonntag + Sonntag1 + Feiertag + Feiertag1 + Nacht + Nacht1 + Form1.Test1DataSet.Personalstamm(index).FahrgeldFrei + Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAG + Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAN + Form1.Test1DataSet.Personalstamm(index).JobTicketFrei + Form1.Test1DataSet.Personalstamm(index).JobTicketPVAG + Form1.Test1DataSet.Personalstamm(index).JobTicketPVAN + Form1.Test1DataSet.Personalstamm(index).Mutterschutz + Form1.Test1DataSet.Personalstamm(index).Haushalt + Form1.Test1DataSet.Personalstamm(index).Verpflegung + Form1.Test1DataSet.Personalstamm(index).Üleiter + Form1.Test1DataSet.Personalstamm(index).AushilfePVAG + Form1.Test1DataSet.Personalstamm(index).AushilfePVAN + Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAG + Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAN + Form1.Test1DataSet.Personalstamm(index).ZahlungSTSVFrei + Form1.Test1DataSet.Personalstamm(index).Inflation + Form1.Test1DataSet.Personalstamm(index).KUGGeld + Form1.Test1DataSet.Personalstamm(index).KUGAGZusch + Form1.Test1DataSet.Personalstamm(index).KUGKrankengeld
        ' Each tax total joins its regular, one-off and last-column part; for example lstlzz 300,
        ' sts 100 and stv 0 give sumlst 400.
        Dim sumlst As Double = lstlzz + sts + stv
        Dim sumsoli As Double = solzlzz + solzs + solzv
        Dim sumks As Double = kistlzz + kists + kistv
        Dim VWLAN As Double = Form1.Test1DataSet.Personalstamm(index).VWLAN
        Dim Nettoeinbehalt As Double = Form1.Test1DataSet.Personalstamm(index).Nettoein
        Dim Nettoauszahlung As Double = Form1.Test1DataSet.Personalstamm(index).Nettoaus
        ' jahr and monat come from the selected payroll date and are used only for the cut-off at
        ' the end.
        Dim jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year
        Dim monat As Integer = Form1.AbrechnungDateTimePicker.Value.Month

        With Form1.DataGridView2
            ' Clearing first keeps rows from piling up across calls and makes the positional
            ' indices below start at 0.
            .Rows.Clear()

            'Füllen der Zahlen	über	rows.add
            ' Beschreibung  Info	Gesamt	lfd	Einmal	frei/VG	Abgabe
            .Rows.Add("Bruttolohn", "", Gesamtbrutto, Gesamtbruttoarb, Gesamtbruttoein, Zuschlag, Gesamtbruttovb)
            ' Employee deductions are multiplied by -1 so they show as negative amounts beside the
            ' positive gross row. The empty string leaves the frei/VG cell blank for tax rows.
            .Rows.Add("Lohnsteuer", "", sumlst * -1, lstlzz * -1, sts * -1, "", stv * -1)
            ' The Info column holds a literal here, while the contribution rows below take their
            ' ...proz fields.
            .Rows.Add("Solizuschlag", 5.5, sumsoli * -1, solzlzz * -1, solzs * -1, "", solzv * -1)
            .Rows.Add("Kirchensteuer", kistproz, sumks * -1, kistlzz * -1, kists * -1, "", kistv * -1)
            .Rows.Add("Pauschsteuer", 2.0, pauSteuerAN * -1, pauSteuerANLfd * -1, pauSteuerANEin * -1)
            ' Only Gesamt and lfd are passed, so the remaining cells of this row stay empty. The
            ' same holds for every Rows.Add with fewer values.
            .Rows.Add("Pausch.St.AN", "", (pauLstAN + pauSoliAN + pauKiStAN) * -1, (pauLstAN + pauSoliAN + pauKiStAN) * -1)
            ' The Gesamt sum adds the total taxes and both flat-tax groups. The lfd sum uses only
            ' the regular taxes plus the flat taxes, and the last column sums only the stv, solzv
            ' and kistv parts.
            .Rows.Add("Summe Steuer", "", (sumlst + sumsoli + sumks + pauSteuerAN + pauLstAN + pauSoliAN + pauKiStAN) * -1, (lstlzz + solzlzz + kistlzz + pauSteuerANLfd + pauLstAN + pauSoliAN + pauKiStAN) * -1, (sts + solzs + kists + pauSteuerANEin) * -1, "", (stv + solzv + kistv) * -1)
            .Rows.Add("KV-AN-Anteil", KVANproz, KVANAnteil * -1, KVANAnteilLfd * -1, KVANAnteilEin * -1)
            .Rows.Add("RV-AN-Anteil", RVANproz, RVANAnteil * -1, RVANAnteilLfd * -1, RVANAnteilEin * -1)
            .Rows.Add("AV-AN-Anteil", AVANproz, AVANAnteil * -1, AVANAnteilLfd * -1, AVANAnteilEin * -1)
            .Rows.Add("PV-AN-Anteil", PVANproz, PVANAnteil * -1, PVANAnteilLfd * -1, PVANAnteilEin * -1)
            .Rows.Add("Summe SV-AN", "", (KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil) * -1, (KVANAnteilLfd + RVANAnteilLfd + AVANAnteilLfd + PVANAnteilLfd) * -1, (KVANAnteilEin + RVANAnteilEin + AVANAnteilEin + PVANAnteilEin) * -1)
            ' Nettolohn is gross minus all taxes and employee contributions, per column. For
            ' example, Gesamtbrutto 3000, sumlst 400, sumsoli 0, sumks 36 and SV 600 give 1964.
            ' The Einmal cell also adds Gesamtbruttovb minus its taxes, and frei/VG repeats
            ' Zuschlag.
            .Rows.Add("Nettolohn", "", Gesamtbrutto - sumlst - sumsoli - sumks - pauSteuerAN - pauLstAN - pauSoliAN - pauKiStAN - KVANAnteil - RVANAnteil - AVANAnteil - PVANAnteil, Gesamtbruttoarb - lstlzz - solzlzz - kistlzz - pauSteuerANLfd - pauLstAN - pauSoliAN - pauKiStAN - KVANAnteilLfd - RVANAnteilLfd - AVANAnteilLfd - PVANAnteilLfd, Gesamtbruttoein - sts - solzs - kists - pauSteuerANEin - KVANAnteilEin - RVANAnteilEin - AVANAnteilEin - PVANAnteilEin + (Gesamtbruttovb - stv - solzv - kistv), Zuschlag)
            ' From here to Nettoauszahlung, each row fills only Gesamt and lfd, with the same
            ' value in both.
            .Rows.Add("VWL", "", VWLAN * -1, VWLAN * -1)
            .Rows.Add("Freiw. KV", "", KVFreiwillig * -1, KVFreiwillig * -1)
            .Rows.Add("Freiw. PV", "", PVFreiwillig * -1, PVFreiwillig * -1)
            ' Employer subsidies are not negated because they raise the payout.
            .Rows.Add("AG-Zuschuss KV", "", KVAGZuschuss, KVAGZuschuss)
            .Rows.Add("AG-Zuschuss PV", "", PVAGZuschuss, PVAGZuschuss)
            .Rows.Add("Kammer Saar", "", AKSaar * -1, AKSaar * -1)
            .Rows.Add("Kammer Bremen", "", AKBremen * -1, AKBremen * -1)
            .Rows.Add("Nettoeinbehalt", "", Nettoeinbehalt * -1, Nettoeinbehalt * -1)
            .Rows.Add("Nettoauszahlung", "", Nettoauszahlung, Nettoauszahlung)
            ' Auszahlung starts from the Nettolohn expressions and then subtracts VWL, voluntary
            ' KV/PV, both chamber amounts and Nettoeinbehalt, while adding the subsidies and
            ' Nettoauszahlung. For example, Nettolohn 1964, VWLAN 40, Nettoeinbehalt 20 and
            ' Nettoauszahlung 50 give 1954. The Einmal cell is identical to the one in Nettolohn.
            .Rows.Add("Auszahlung", "", Gesamtbrutto - sumlst - sumsoli - sumks - pauSteuerAN - pauLstAN - pauSoliAN - pauKiStAN - AKBremen - AKSaar - KVANAnteil - RVANAnteil - AVANAnteil - PVANAnteil - KVFreiwillig - PVFreiwillig + KVAGZuschuss + PVAGZuschuss - VWLAN - Nettoeinbehalt + Nettoauszahlung, Gesamtbruttoarb - lstlzz - solzlzz - kistlzz - pauSteuerANLfd - pauLstAN - pauSoliAN - pauKiStAN - AKBremen - AKSaar - KVANAnteilLfd - RVANAnteilLfd - AVANAnteilLfd - PVANAnteilLfd - KVFreiwillig - PVFreiwillig + KVAGZuschuss + PVAGZuschuss - VWLAN - Nettoeinbehalt + Nettoauszahlung, Gesamtbruttoein - sts - solzs - kists - pauSteuerANEin - KVANAnteilEin - RVANAnteilEin - AVANAnteilEin - PVANAnteilEin + (Gesamtbruttovb - stv - solzv - kistv), Zuschlag)

            ' Blank separator rows still occupy an index, so removing one shifts every later index
            ' used below.
            .Rows.Add("")
            ' Employer amounts are shown positive, because they are costs and not deductions from
            ' pay.
            .Rows.Add("KV-AG-Anteil", KVAGproz, KVAGAnteil, KVAGAnteilLfd, KVAGAnteilEin)
            .Rows.Add("RV-AG-Anteil", RVAGproz, RVAGAnteil, RVAGAnteilLfd, RVAGAnteilEin)
            .Rows.Add("AV-AG-Anteil", AVAGproz, AVAGAnteil, AVAGAnteilLfd, AVAGAnteilEin)
            .Rows.Add("PV-AG-Anteil", PVAGproz, PVAGAnteil, PVAGAnteilLfd, PVAGAnteilEin)
            .Rows.Add("Pauschsteuer", 2.0, pauSteuerAG, pauSteuerAGLfd, pauSteuerAGEin)
            .Rows.Add("Pausch.St.AG", "", pauLstAG + pauSoliAG + pauKiStAG, pauLstAG + pauSoliAG + pauKiStAG)
            .Rows.Add("Insolvenzgeld", Insolproz, InsolGesamt, InsolLfd, InsolEinmal)
            ' U1 and U2 have only a total, which is shown in both Gesamt and lfd.
            .Rows.Add("Umlage U1", Uml1proz, Uml1Gesamt, Uml1Gesamt)
            .Rows.Add("Umlage U2", Uml2proz, Uml2Gesamt, Uml2Gesamt)
            ' The lfd sum includes U1, U2 and the employer flat taxes, but the Einmal sum includes
            ' only the contributions, the Pauschsteuer one-off part and InsolEinmal.
            .Rows.Add("Summe SV-AG", "", KVAGAnteil + RVAGAnteil + AVAGAnteil + PVAGAnteil + pauSteuerAG + InsolGesamt + Uml1Gesamt + Uml2Gesamt + pauLstAG + pauSoliAG + pauKiStAG, KVAGAnteilLfd + RVAGAnteilLfd + AVAGAnteilLfd + PVAGAnteilLfd + pauSteuerAGLfd + InsolLfd + Uml1Gesamt + Uml2Gesamt + pauLstAG + pauSoliAG + pauKiStAG, KVAGAnteilEin + RVAGAnteilEin + AVAGAnteilEin + PVAGAnteilEin + pauSteuerAGEin + InsolEinmal)

            .Rows.Add("")
            ' The four contribution bases are shown per column for reference and take part in no
            ' sum in this grid.
            .Rows.Add("KV-Brutto", "", KVBruttoGes, KVBruttoLfd, KVBruttoEin)
            .Rows.Add("RV-Brutto", "", RVBruttoGes, RVBruttoLfd, RVBruttoEin)
            .Rows.Add("AV-Brutto", "", AVBruttoGes, AVBruttoLfd, AVBruttoEin)
            .Rows.Add("PV-Brutto", "", PVBruttoGes, PVBruttoLfd, PVBruttoEin)

            .Rows.Add("")
            .Rows.Add("Zusatzinfo")
            ' The Zusatzinfo block occupies rows 40 to 46, which the visibility rules at the end
            ' hide as a group or one by one.
            .Rows.Add("Hochr. Netto auf Brutto lfd", "", nettolfd)
            .Rows.Add("Hochr. Netto auf Brutto einmal", "", nettoeinmal)
            .Rows.Add("KV/PV-GlZ-Brutto", "", KVGleitbrutto)
            .Rows.Add("RV/AV-GlZ-Brutto", "", RVGleitbrutto)
            .Rows.Add("KVPV-GlZ-Brutto AN", "", KVPVGleitbruttoAN)
            .Rows.Add("RVAV-GlZ-Brutto AN", "", RVAVGleitbruttoAN)

            ' The styled indices are the heading and total rows: 0 Bruttolohn, 6 Summe Steuer, 11
            ' Summe SV-AN, 12 Nettolohn, 22 Auszahlung, 33 Summe SV-AG and 40 Zusatzinfo.
            .Rows(0).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(0).DefaultCellStyle.BackColor = Color.Beige

            .Rows(6).DefaultCellStyle.BackColor = Color.Beige
            .Rows(6).DefaultCellStyle.ForeColor = Color.DarkBlue

            .Rows(11).DefaultCellStyle.BackColor = Color.Beige
            .Rows(11).DefaultCellStyle.ForeColor = Color.DarkBlue

            .Rows(12).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(12).DefaultCellStyle.BackColor = Color.Beige

            .Rows(22).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(22).DefaultCellStyle.BackColor = Color.Beige

            .Rows(33).DefaultCellStyle.ForeColor = Color.DarkBlue
            .Rows(33).DefaultCellStyle.BackColor = Color.Beige

            .Rows(40).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(40).DefaultCellStyle.BackColor = Color.Beige


            ' The With block switches to the employee row, so .Minijob, .Steuerklasse and
            ' .Pausteuer refer to it, while grid rows are reached through Form1.DataGridView2.
            With Form1.Test1DataSet.Personalstamm(index)

                ' For a Minijob, the employee KV, AV and PV rows and the employer AV and PV rows
                ' are hidden whatever their values are.
                If .Minijob Then
                    Form1.DataGridView2.Rows(7).Visible = False 'KV
                    ' The employee RV row stays visible when a RV share was computed, and is
                    ' hidden only when it is zero.
                    If RVANAnteil = 0 Then
                        Form1.DataGridView2.Rows(8).Visible = False 'RV
                    End If
                    Form1.DataGridView2.Rows(9).Visible = False 'AV
                    Form1.DataGridView2.Rows(10).Visible = False 'PV
                    Form1.DataGridView2.Rows(26).Visible = False 'AV-AG
                    Form1.DataGridView2.Rows(27).Visible = False 'PV-AG
                    ' Steuerklasse 0 hides the Lohnsteuer, Soli and Kirchensteuer rows (1 to 3)
                    ' for Minijob rows.
                    If .Steuerklasse = 0 Then
                        Form1.DataGridView2.Rows(1).Visible = False ' alle Steuern
                        Form1.DataGridView2.Rows(2).Visible = False
                        Form1.DataGridView2.Rows(3).Visible = False
                        ' With Pausteuer set, the employee flat-tax row 4 is made visible;
                        ' otherwise the employer flat-tax row 28 is.
                        If .Pausteuer Then
                            Form1.DataGridView2.Rows(4).Visible = True

                        Else
                            Form1.DataGridView2.Rows(28).Visible = True

                        End If
                    End If

                End If
            End With

            ' Each amount that is exactly zero hides its own row. These checks run after the
            ' Minijob block and can hide further rows, but they never make a row visible again.
            If InsolGesamt = 0 Then
                .Rows(30).Visible = False
            End If
            If Uml1Gesamt = 0 Then
                .Rows(31).Visible = False
            End If
            If Uml2Gesamt = 0 Then
                .Rows(32).Visible = False
            End If
            If VWLAN = 0 Then
                .Rows(13).Visible = False
            End If
            If KVFreiwillig = 0 Then
                .Rows(14).Visible = False
            End If
            If PVFreiwillig = 0 Then
                .Rows(15).Visible = False
            End If
            If KVAGZuschuss = 0 Then
                .Rows(16).Visible = False
            End If
            If PVAGZuschuss = 0 Then
                .Rows(17).Visible = False
            End If
            If AKSaar = 0 Then
                .Rows(18).Visible = False
            End If
            If AKBremen = 0 Then
                .Rows(19).Visible = False
            End If
            ' These read Nettoein and Nettoaus from the row again; they match Nettoeinbehalt and
            ' Nettoauszahlung above.
            If Form1.Test1DataSet.Personalstamm(index).Nettoein = 0 Then
                .Rows(20).Visible = False
            End If
            If Form1.Test1DataSet.Personalstamm(index).Nettoaus = 0 Then
                .Rows(21).Visible = False
            End If
            ' A flat-tax row is hidden only when its three parts sum to zero, so a positive and a
            ' negative part that cancel also hide it.
            If pauLstAG + pauSoliAG + pauKiStAG = 0 Then
                .Rows(29).Visible = False
            End If
            If pauLstAN + pauSoliAN + pauKiStAN = 0 Then
                .Rows(5).Visible = False
            End If

            ' When the two gross-up amounts and all four sliding-zone bases sum to zero, the whole
            ' Zusatzinfo block (40 to 46), including its heading, is hidden.
            If nettolfd + nettoeinmal + KVGleitbrutto + RVGleitbrutto + AVGleitbrutto + PVGleitbrutto = 0 Then
                For i = 40 To 46
                    .Rows(i).Visible = False
                Next
            End If

            ' Even when the block stays visible, each gross-up row is hidden on its own when its
            ' value is zero.
            If nettolfd = 0 Then
                .Rows(41).Visible = False
            End If


            If nettoeinmal = 0 Then
                .Rows(42).Visible = False
            End If

            ' The sliding-zone rows 43 to 46 are hidden together when the four sliding-zone values
            ' sum to zero.
            If KVGleitbrutto + RVGleitbrutto + AVGleitbrutto + PVGleitbrutto = 0 Then
                For i = 43 To 46
                    .Rows(i).Visible = False
                Next
            End If


            'Übergangsregelung
            'monatliche Auswertung erst ab Okt 2022
            If jahr < 2022 Or (jahr = 2022 And monat <= 9) Then
                ' Rows 45 and 46 are hidden for any payroll date before October 2022: for example,
                ' 2022/9 and 2021/12 hide them, while 2022/10 shows them if the earlier checks
                ' left them visible.
                .Rows(45).Visible = False
                .Rows(46).Visible = False
            End If
        End With
    End Sub

End Class
