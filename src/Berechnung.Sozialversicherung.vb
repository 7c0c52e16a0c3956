' Works out the social insurance bases for the employee row Personalstamm(index) in the month
' chosen in Form1.AbrechnungDateTimePicker, and the health insurance (KV) shares for that row.
' Sozialversicherung adds up running pay (LMBasis) and one-off pay (mcTot) from the row and from
' class fields, and reads this year's summed bases from Lohnkonto. It then sets the ceilings for
' the year and scales them to the insured days, and works out reduced bases for the low-earner
' (Gering) and transition-zone (Gleitzone) cases. It passes all of this to Kv, Rv, AV and PV in
' that order. Kv returns nothing; it writes its results into class-level fields such as KVANAnteil
' and KVBruttoGes.
Imports System.Math


Partial Public Class Berechnung

    ''' <summary>
    ''' When schalter is False, one-off pay and this year's Lohnkonto totals are loaded. When it is
    ''' True they are skipped: EinmalSumme and Jubi stay 0, and the Object totals stay Nothing, so
    ''' the conversions further down turn them into 0.
    ''' </summary>
    Private Sub Sozialversicherung(schalter As Boolean)
        ' BBG*Jahr hold the annual ceilings, BBG*MonatO hold the ceilings scaled to this period's
        ' days, and Kvbrutto/Rvbrutto/Avbrutto/PVBrutto hold ceilings scaled to all days so far
        ' this year, not pay.
        Dim BBGKVJahr, BBGKVMonatO, Kvbrutto, BBGPVJahr, BBGPVMonatO, PVBrutto, BBGRVWest, BBGRVOst, BBGRVMonatO, Rvbrutto, BBGAVWest, BBGAVOst, BBGAVMonatO, Avbrutto, BBGRVJahr, BBGAVJahr As Double
        Dim Jahr, Monat As Integer
        Dim Sachsen, Kinderlos As Boolean
        Dim LMBasis, SBKVFreigrenze As Double
        Dim SVTageTotal As Integer
        Dim GBKVAN, GBKV, GBRVAN, GBRV, GBRVb As Double
        Dim Gleitzonebesitz As Boolean = False
        Dim GBKVAG, GBUmlage, Geringbrutto, Gering1, KVZusat, lwkv, lwkv1, lwkv2, GOZeAN, BisKV, UBkv As Double
        Dim mcTot, rest, rest2, EinmalSumme, Jubi, KVVorher As Double
        ' Declared as Object because DataTable.Compute returns DBNull when no Lohnkonto row
        ' matches the filter.
        Dim KVBruttoVorher As Object
        Dim RVVorher As Double
        Dim RVBruttoVorher As Object
        Dim AVVorher As Double
        Dim AVBruttoVorher As Object
        Dim PVVorher As Double
        Dim PVBruttoVorher As Object
        Dim SVageBisher As Integer
        Dim SVTageVorher As Object
        Dim Übergang As Double
        LMBasis = 0

        Try
            ' Running pay for the period: row amounts plus the class fields Stundenlohn, Überstd,
            ' ÜberstdZ, Samstag and LFZ*, minus Pension and DVlfd. Whatever those fields hold at
            ' call time is included.
            LMBasis = Form1.Test1DataSet.Personalstamm(index).Gehalt + Form1.Test1DataSet.Personalstamm(index).VWLAG +
             Form1.Test1DataSet.Personalstamm(index).Sachbezug + Form1.Test1DataSet.Personalstamm(index).Firmenwagen +
             Form1.Test1DataSet.Personalstamm(index).KmVersteuerung - Form1.Test1DataSet.Personalstamm(index).Pension +
             Form1.Test1DataSet.Personalstamm(index).Samstag - Form1.Test1DataSet.Personalstamm(index).DVlfd +
             Form1.Test1DataSet.Personalstamm(index).Zulage + Form1.Test1DataSet.Personalstamm(index).Provision + Stundenlohn +
             Überstd + ÜberstdZ + Samstag + Form1.Test1DataSet.Personalstamm(index).LFZUrlaub +
             Form1.Test1DataSet.Personalstamm(index).LFZKrank + Form1.Test1DataSet.Personalstamm(index).LFZFeiertag +
             LFZUrlaub + LFZKrank + LFZFeiertag +
             Form1.Test1DataSet.Personalstamm(index).FahrgeldPfl + Form1.Test1DataSet.Personalstamm(index).JobTicketPfl +
            Form1.Test1DataSet.Personalstamm(index).ZulageBAV
            ' Passed to Kv as vbbrutto, where 169.75 is taken off before use.
            SBKVFreigrenze = Form1.Test1DataSet.Personalstamm(index).SVBruttoVB
            ' Insured days in the period. The scaling below treats 30 days as a full month and 360
            ' as a year.
            SVTageTotal = Form1.Test1DataSet.Personalstamm(index).SVTage

            ' With lzz at 1, the Select Case on lzz below takes the day-based branch.
            lzz = 1 'Lohnzahlungszeitraum

            Jahr = Form1.AbrechnungDateTimePicker.Value.Year
            Monat = Form1.AbrechnungDateTimePicker.Value.Month

            If schalter = False Then      'Schalter für RV steht auf True,  bei den anderen immer auf False

                Dim PersNr As Integer = Form1.Test1DataSet.Personalstamm(index).PersNummer


                ' One-off pay for the month; pension and DVPV one-off amounts are subtracted.
                EinmalSumme = Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).Urlgeld +
                Form1.Test1DataSet.Personalstamm(index).Weihngeld + Form1.Test1DataSet.Personalstamm(index).Urlabgeltung +
             Form1.Test1DataSet.Personalstamm(index).SachbezugEinmal - Form1.Test1DataSet.Personalstamm(index).PensionEin -
             Form1.Test1DataSet.Personalstamm(index).DVPVAGEin - Form1.Test1DataSet.Personalstamm(index).DVPVANEin

                Jubi = Form1.Test1DataSet.Personalstamm(index).Jubiläum

                ' Sums every Lohnkonto row of this person for the whole year; the filter is built
                ' from the numeric PersNr and Jahr.
                SVTageVorher = Form1.Test1DataSet.Lohnkonto.Compute("SUM([SVTage])", "Persnr = " & CStr(PersNr) & " and Jahr = " & CStr(Jahr))
                KVBruttoVorher = Form1.Test1DataSet.Lohnkonto.Compute("SUM([KVBrutto])", "Persnr = " & CStr(PersNr) & " and Jahr = " & CStr(Jahr))
                RVBruttoVorher = Form1.Test1DataSet.Lohnkonto.Compute("SUM([RVBrutto])", "Persnr = " & CStr(PersNr) & " and Jahr = " & CStr(Jahr))
                AVBruttoVorher = Form1.Test1DataSet.Lohnkonto.Compute("SUM([AVBrutto])", "Persnr = " & CStr(PersNr) & " and Jahr = " & CStr(Jahr))
                PVBruttoVorher = Form1.Test1DataSet.Lohnkonto.Compute("SUM([PVBrutto])", "Persnr = " & CStr(PersNr) & " and Jahr = " & CStr(Jahr))

            End If

            ' Only SVTageVorher is checked for DBNull, so if it has a value the four other sums
            ' are converted as they are.
            If IsDBNull(SVTageVorher) Then
                SVageBisher = 0
                KVVorher = 0
                RVVorher = 0
                AVVorher = 0
                PVVorher = 0
            Else
                SVageBisher = CInt(SVTageVorher)
                KVVorher = CDbl(KVBruttoVorher)
                RVVorher = CDbl(RVBruttoVorher)
                AVVorher = CDbl(AVBruttoVorher)
                PVVorher = CDbl(PVBruttoVorher)
            End If

        Catch ex As System.IndexOutOfRangeException

        Catch e As System.Data.DeletedRowInaccessibleException

        Catch e As System.InvalidCastException

        Catch r As Exception
            ' Other exceptions only show a message; the calculation goes on with the values set
            ' before the error. The three exception types caught above are ignored without a
            ' message.
            MessageBox.Show(r.Message)

        End Try

        ' mcTot starts at 0 here, so it ends up as the one-off pay plus the class field
        ' nettoeinmal. nettolfd is added to running pay in the same way.
        mcTot += EinmalSumme + Jubi + nettoeinmal
        LMBasis += nettolfd

        ' Only 2022 and 2023 are set. Any other year leaves every ceiling at 0, and so every
        ' scaled ceiling is 0 too.
        Select Case Jahr
            Case 2022
                BBGKVJahr = 58050
                BBGPVJahr = 58050
                BBGRVWest = 84600
                BBGAVWest = 84600
                BBGRVOst = 81000
                BBGAVOst = 81000
            Case 2023
                BBGKVJahr = 59850
                BBGPVJahr = 59850
                BBGRVWest = 87600
                BBGAVWest = 87600
                BBGRVOst = 85200
                BBGAVOst = 85200
        End Select
        ' The BBGOst flag affects only the RV and AV ceilings; KV and PV have a single value.
        If Form1.Test1DataSet.Personalstamm(index).BBGOst = True Then
            BBGRVJahr = BBGRVOst
            BBGAVJahr = BBGAVOst
        Else
            BBGRVJahr = BBGRVWest
            BBGAVJahr = BBGAVWest
        End If

        Select Case lzz
            Case 1, 2

                ' Ceiling for the days of this period. Example for 2023 KV: 59850 / 360 = 166.25
                ' per day, and 166.25 × 30 days = 4987.50.
                BBGKVMonatO = myRound(((BBGKVJahr / 360) * SVTageTotal), 2)        'BBG
                BBGRVMonatO = myRound(((BBGRVJahr / 360) * SVTageTotal), 2)        'BBG
                BBGAVMonatO = myRound(((BBGAVJahr / 360) * SVTageTotal), 2)        'BBG
                BBGPVMonatO = myRound(((BBGPVJahr / 360) * SVTageTotal), 2)        'BBG

            ' Uses the annual ceiling unchanged.
            Case 3
                BBGKVMonatO = BBGKVJahr         'BBG
                BBGRVMonatO = BBGRVJahr         'BBG
                BBGAVMonatO = BBGAVJahr         'BBG
                BBGPVMonatO = BBGPVJahr         'BBG

        End Select


        ' Ceiling over the days already recorded this year plus this period's days. Example: 150
        ' earlier days + 30 = 180, and 59850 / 360 × 180 = 29925. Kv uses this to limit how much
        ' one-off pay counts.
        Kvbrutto = myRound(((BBGKVJahr / 360) * (SVTageTotal + SVageBisher)), 2)        'BBG
        Rvbrutto = myRound(((BBGRVJahr / 360) * (SVTageTotal + SVageBisher)), 2)        'BBG
        Avbrutto = myRound(((BBGAVJahr / 360) * (SVTageTotal + SVageBisher)), 2)        'BBG
        PVBrutto = myRound(((BBGPVJahr / 360) * (SVTageTotal + SVageBisher)), 2)        'BBG

        If Form1.Test1DataSet.Personalstamm(index).PVSachsen = True Then
            Sachsen = True
        Else
            Sachsen = False
        End If

        ' The PV surcharge flag counts only when Form1.nyears is at least 23.
        If Form1.Test1DataSet.Personalstamm(index).PVZuschlag = True And Form1.nyears >= 23 Then    'Pv Kinderlosenzuschlag).
            Kinderlos = True
        Else
            Kinderlos = False
        End If


        ' Year and month select the transition-zone parameters. GOZeAN is the upper pay limit,
        ' BisKV the lower one and UBkv the low-earner limit. lwkv is the factor used below BisKV,
        ' and lwkv1 and lwkv2 give the linear formula used above it. KVZusat goes to Kv as the
        ' average additional rate.
        Select Case Jahr
            Case 2022
                ' From October 2022 the earlier set is kept only for rows flagged GleitzoneBesitz
                ' with total pay of 520 or less, which also sets Gleitzonebesitz. All other rows
                ' get the new set.
                If Monat <= 9 Then
                    lwkv = 0.7509
                    lwkv1 = 1.131876471
                    lwkv2 = 171.4394118
                    GOZeAN = 1300
                    BisKV = 450
                    UBkv = 325
                    KVZusat = 1.3
                ElseIf Monat >= 10 And Form1.Test1DataSet.Personalstamm(index).GleitzoneBesitz = True And LMBasis + mcTot <= 520 Then
                    lwkv = 0.7509
                    lwkv1 = 1.131876471
                    lwkv2 = 171.4394118
                    GOZeAN = 1300
                    BisKV = 450
                    UBkv = 325
                    KVZusat = 1.3
                    Gleitzonebesitz = True
                Else
                    lwkv = 0.7009
                    lwkv1 = 1.144011111
                    lwkv2 = 230.4177778
                    GOZeAN = 1600
                    BisKV = 520
                    UBkv = 325
                    KVZusat = 1.3
                End If

            ' For 2023 the new set is the default. It is replaced by the GleitzoneBesitz set under
            ' the same flag and 520 condition.
            Case 2023
                lwkv = 0.6922
                lwkv1 = 1.10814595
                lwkv2 = 216.291892
                GOZeAN = 2000
                BisKV = 520
                UBkv = 325
                KVZusat = 1.6
                If Form1.Test1DataSet.Personalstamm(index).GleitzoneBesitz = True And LMBasis + mcTot <= 520 Then
                    lwkv = 0.7417
                    lwkv1 = 1.13674706
                    lwkv2 = 177.771176
                    GOZeAN = 1300
                    BisKV = 450
                    UBkv = 325
                    KVZusat = 1.6
                    Gleitzonebesitz = True
                End If

        End Select
        ' Geringbrutto is the pay to test and Gering1 its limit. Both are scaled up to a full
        ' month for part months.
        If Form1.Test1DataSet.Personalstamm(index).Gering = True Then
            ' With no insured days both stay 0, which also avoids dividing by zero below.
            If SVTageTotal = 0 Then
                Geringbrutto = 0
                Gering1 = 0
            ElseIf LMBasis <= UBkv And SVTageTotal <= 29 Then
                Geringbrutto = myRound(LMBasis * 30, 2)
                Geringbrutto = myRound(Geringbrutto / SVTageTotal, 2)
                Gering1 = myRound(UBkv * 30, 2)
                Gering1 = myRound(Gering1 / SVTageTotal, 2)
                If Geringbrutto > UBkv Then
                    Geringbrutto = 0
                    Gering1 = 0
                    Form1.Label56.Text = "Geringverdienergrenze überschritten" & vbNewLine & "Abrechnung ohne Geringverdienergrenze"
                End If
            ElseIf LMBasis <= UBkv Then
                Geringbrutto = LMBasis
                Gering1 = UBkv
            Else
                Geringbrutto = 0
                Gering1 = 0
                Form1.Label56.Text = "Geringverdienergrenze überschritten" & vbNewLine & "Abrechnung ohne Geringverdienergrenze"

            End If

        End If

        ' Übergang (UgbZAG) is added to pay when checking against GOZeAN. Further down it also
        ' scales the reduced bases by the share of GBKVAN that does not come from it.
        If Form1.Test1DataSet.Personalstamm(index).Gleitzone = True Then

            Übergang = Form1.Test1DataSet.Personalstamm(index).UgbZAG

            If SVTageTotal = 0 Then
                GBKVAN = 0
                GBKVAG = 0
            ElseIf LMBasis + mcTot + Übergang <= GOZeAN And SVTageTotal <= 29 Then
                GBKVAN = myRound(LMBasis * 30, 2)
                GBKVAN = myRound(GBKVAN / SVTageTotal, 2) + mcTot
                If GBKVAN > GOZeAN Then
                    GBKVAN = 0
                    Form1.Label56.Text = "Übergangsbereich überschritten" & vbNewLine & "Abrechnung ohne Übergangsbereich"
                End If
            ElseIf LMBasis + mcTot + Übergang <= GOZeAN Then
                GBKVAN = LMBasis + mcTot + Übergang
            Else
                GBKVAN = 0
                Form1.Label56.Text = "Übergangsbereich überschritten" & vbNewLine & "Abrechnung ohne Übergangsbereich"
            End If


            ' The employer-side base GBKVAG follows the same cases as GBKVAN but leaves out mcTot.
            ' For full months it adds Übergang.
            If SVTageTotal = 0 Then       '13.7.18


                GBKVAG = 0
            ElseIf LMBasis + mcTot + Übergang <= GOZeAN And SVTageTotal <= 29 Then
                GBKVAG = myRound(LMBasis * 30, 2)
                GBKVAG = myRound(GBKVAG / SVTageTotal, 2)
                If GBKVAG > GOZeAN Then
                    GBKVAG = 0
                End If
            ElseIf LMBasis + mcTot + Übergang <= GOZeAN Then
                GBKVAG = LMBasis + Übergang
            Else
                GBKVAG = 0
            End If


            ' rest is how far this period's pay goes above the year-to-date KV ceiling. A positive
            ' value lowers the KV base; rest2 does the same against the RV ceiling.
            rest = (Kvbrutto - LMBasis - mcTot) * (-1)
            rest2 = (Rvbrutto - LMBasis - mcTot) * (-1)
            If rest > 0 Then
                GBKV = GBKVAN - rest
            Else
                GBKV = GBKVAN

            End If

            ' Below BisKV the base is GBKV × lwkv, otherwise lwkv1 × GBKV − lwkv2. Example with
            ' 2023 values and 1000: 1.10814595 × 1000 − 216.291892 = 891.85. GBRV = 2000 / (2000 −
            ' 520) × (1000 − 520) = 648.65.
            If GBKV <= BisKV Then
                GBKV = myRound(GBKV * lwkv, 2)
                GBRV = myRound((GOZeAN / (GOZeAN - BisKV) * (GBKVAN - BisKV)), 2)
                If GBRV < 0 Then
                    GBRV = 0
                End If
            Else
                GBKV = myRound((lwkv1 * GBKV - lwkv2), 2)
                GBRV = myRound((GOZeAN / (GOZeAN - BisKV) * (GBKVAN - BisKV)), 2)
            End If
            ' Scales by the share that is not Übergang. Example: GBKVAN 1000 and Übergang 200
            ' multiply both values by 0.8.
            If Übergang > 0 AndAlso GBKV > 0 Then
                GBKV = myRound(GBKV * (GBKVAN - Übergang) / GBKVAN, 2)
                GBRV = myRound(GBRV * (GBKVAN - Übergang) / GBKVAN, 2)


            End If

            ' Part months scale back by days / 30, which undoes the earlier scaling to a full
            ' month. With 15 days the values are halved.
            If GBKV > 0 And SVTageTotal <= 29 Then
                GBKV = myRound(GBKV * SVTageTotal, 2)
                GBKV = myRound(GBKV / 30, 2)
                GBRV = myRound(GBRV * SVTageTotal, 2)
                GBRV = myRound(GBRV / 30, 2)


            End If

            ' The RV-side base goes through the same steps as GBKV, using rest2. GBRVb is again
            ' derived from GBKVAN.
            If rest2 > 0 Then
                GBRVAN = GBKVAN - rest2
            Else
                GBRVAN = GBKVAN
            End If

            If GBRVAN <= BisKV Then
                GBRVAN = myRound(GBRVAN * lwkv, 2)
                GBRVb = myRound((GOZeAN / (GOZeAN - BisKV) * (GBKVAN - BisKV)), 2)
                If GBRVb < 0 Then
                    GBRVb = 0
                End If
            Else

                GBRVAN = myRound((lwkv1 * GBRVAN - lwkv2), 2)

                GBRVb = myRound((GOZeAN / (GOZeAN - BisKV) * (GBKVAN - BisKV)), 2)

            End If
            If Übergang > 0 AndAlso GBRVAN > 0 Then
                GBRVAN = myRound(GBRVAN * (GBKVAN - Übergang) / GBKVAN, 2)
                GBRVb = myRound(GBRVb * (GBKVAN - Übergang) / GBKVAN, 2)


            End If
            If GBRVAN > 0 And SVTageTotal <= 29 Then
                GBRVAN = myRound(GBRVAN * SVTageTotal, 2)
                GBRVAN = myRound(GBRVAN / 30, 2)
                GBRVb = myRound(GBRVb * SVTageTotal, 2)
                GBRVb = myRound(GBRVb / 30, 2)


            End If

            ' The employer base uses the same two formulas but has no correction for the ceiling
            ' overrun.
            If GBKVAG <= BisKV Then
                GBKVAG = myRound(GBKVAG * lwkv, 2)
            Else
                GBKVAG = myRound((lwkv1 * GBKVAG - lwkv2), 2)
            End If
            If Übergang > 0 AndAlso GBKVAG > 0 Then
                GBKVAG = myRound(GBKVAG * (GBKVAN - Übergang) / GBKVAN, 2)
                GBUmlage = myRound(GBUmlage * (GBKVAN - Übergang) / GBKVAN, 2)
            End If
            If GBKVAG > 0 And SVTageTotal <= 29 Then
                GBKVAG = myRound(GBKVAG * SVTageTotal, 2)
                GBKVAG = myRound(GBKVAG / 30, 2)
                GBUmlage = myRound(GBUmlage * SVTageTotal, 2)
                GBUmlage = myRound(GBUmlage / 30, 2)
            End If

            ' All reduced bases are set to at least 0 before they go to the contribution routines.
            If GBKV < 0 Then
                GBKV = 0
            End If
            If GBRVAN < 0 Then
                GBRVAN = 0
            End If
            If GBKVAG < 0 Then
                GBKVAG = 0
            End If

            If GBRV < 0 Then
                GBRV = 0
            End If

            If GBRVb < 0 Then
                GBRVb = 0
            End If

            If GBUmlage < 0 Then
                GBUmlage = 0
            End If


        End If


        ' Kv takes its arguments by position: GBKV as gleitbrutto, mcTot as einmalbrutto, KVVorher
        ' as bisherbrutto, Kvbrutto as BBGKVantEinmal, GBKVAG as gleitumlage, Gering1 as
        ' geringbruttomax, KVZusat as KVZusatzdurch, GBRV as gleitbruttoKVAN and GBUmlage as
        ' gleitumlage1.
        Kv(BBGKVMonatO, LMBasis, SBKVFreigrenze, GBKV, mcTot, KVVorher, Kvbrutto, GBKVAG, Geringbrutto, Gering1, KVZusat, GBRV, GBUmlage, Gleitzonebesitz)
        ' Rv and AV both receive the RV-side bases GBRVAN and GBRVb; PV receives the KV-side
        ' bases, as Kv does.
        Rv(BBGRVMonatO, LMBasis, GBRVAN, SVTageTotal, mcTot, RVVorher, Rvbrutto, GBKVAG, Geringbrutto, Gering1, GBRVb,
                   GBUmlage, Gleitzonebesitz)
        AV(BBGAVMonatO, LMBasis, GBRVAN, mcTot, AVVorher, Avbrutto, GBKVAG, Geringbrutto, Gering1, GBRVb, Gleitzonebesitz)
        PV(BBGPVMonatO, LMBasis, SBKVFreigrenze, GBKV, Sachsen, Kinderlos, mcTot, PVVorher, PVBrutto, GBKVAG, Geringbrutto, Gering1, GBRV, Gleitzonebesitz)

    End Sub


    ''' <summary>
    ''' Works out the employee and employer KV shares on running pay, one-off pay, VB pay and
    ''' short-time-work shortfall, and stores them in class fields. The BgruppeKV text picks the
    ''' rates and the branch. Any group text not listed in the Select Case blocks leaves every rate
    ''' and share at 0.
    ''' </summary>
    Private Sub Kv(BBGKVant As Double, steuerbrutto As Double, vbbrutto As Double, gleitbrutto As Double, einmalbrutto As Double,
                          bisherbrutto As Double, BBGKVantEinmal As Double, gleitumlage As Double, geringbrutto As Double,
                geringbruttomax As Double, KVZusatzdurch As Double, gleitbruttoKVAN As Double, gleitumlage1 As Double, besitz As Boolean)

        Dim AN, AG, AGN, AGG, ANerm, AGerm, KVZus, KVAGK, KVANK, KVANKN, KVAGKN As Double
        Dim KVanLfd, KVanLfdZ, VbruttoAng, VbruttoAgg, KVagLfd, KVagLfdZ, KVanEin, KVanEinZ, KVagEin, KVagEinZ As Double
        Dim GleitumlageAn, GleitumlageAg, GleitbruttoAgN, KvagbemessGGNZ, KVAGBetragZ, KVAGbetragGGZ, KVANZb, Kvangekürz1 As Double
        Dim AGZuschuss, KVFreiwBeitrag, KVFreiwZus, EinmalbruttoAngekürzt, EinmalbruttoAntatsächl, KVdurchZusatz As Double
        Dim KUGKVANbemess, KUGKVAGbemess As Double
        Dim Jahr, Monat As Integer
        Dim steuerbruttoAN, VbruttoAn, EinmalbruttoAn, VbruttoAg As Double
        Dim BgruppeKV As String = Form1.Test1DataSet.Personalstamm(index).BgruppeKV
        Dim GleitumlageGN, KvagbemessN, KvergAGG, KVergHalb As Double
        Dim PrivatKV As Double = Form1.Test1DataSet.Personalstamm(index).PrivateKV 'Änderung ab 2015
        Dim KvergNNah, Geringbrutto2, KVAGbetragGGN As Double
        Dim KugStunden As Double
        Dim KrgldStd As Double
        Dim SollGesam As Double

        Jahr = Form1.AbrechnungDateTimePicker.Value.Year
        Monat = Form1.AbrechnungDateTimePicker.Value.Month   'Ermitteln aktellen Monat

        ' Short-time-work shortfall: 80 % of target pay minus actual pay. Example: (3000 − 1000) ×
        ' 0.8 = 1600. With 60 KUG hours and 20 sick-pay hours only 1600 × 60 / 80 = 1200 is kept.
        ' The KUGFeiertag amount is then added.
        KugStunden = Form1.Test1DataSet.Personalstamm(index).KUGAusfallStd +
            Form1.Test1DataSet.Personalstamm(index).KUGKrankStd
        KrgldStd = Form1.Test1DataSet.Personalstamm(index).KUGKrkgeldStd

        SollGesam = Form1.Test1DataSet.Personalstamm(index).KUGSollentgelt -
            Form1.Test1DataSet.Personalstamm(index).KUGIstentgelt
        SollGesam = myRound(SollGesam / 100 * 80, 2)          'Fehlentgelt Kug

        If KugStunden > 0 And KrgldStd > 0 Then               'Wenn Krankgeldstunden, dann Aufteilung auf AG und VS
            SollGesam = myRound(SollGesam * KugStunden / (KugStunden + KrgldStd), 2)
        End If

        SollGesam = SollGesam + Form1.Test1DataSet.Personalstamm(index).KUGFeiertag              'Fehlentgelt gesamt

        steuerbruttoAN = steuerbrutto                              'Steuerbrutto
        ' VB pay is reduced by 169.75, set to at least 0 and then capped at the ceiling below.
        VbruttoAn = vbbrutto - 169.75                          'VB-Brutto


        If VbruttoAn <= 0 Then                                 'VB-Brutto
            VbruttoAn = 0
        End If

        ' VbruttoAg keeps the uncapped pay; only the employer subsidy branch uses it.
        VbruttoAg = steuerbrutto
        If steuerbruttoAN > BBGKVant Then                      'Steuerbrutto
            steuerbruttoAN = BBGKVant
        End If

        ' The shortfall counts only up to the room left under the period ceiling. Example: ceiling
        ' 4987.50 and pay 4500 allow at most 487.50, and pay already at the ceiling allows
        ' nothing.
        If SollGesam > 0 Then
            If steuerbruttoAN = BBGKVant Then
                SollGesam = 0
            Else
                If BBGKVant - steuerbruttoAN < SollGesam Then
                    SollGesam = BBGKVant - steuerbruttoAN
                End If
            End If
        End If

        If VbruttoAn > BBGKVant Then                       'BB-Brutto
            VbruttoAn = BBGKVant
        End If

        ' Room left under the year-to-date ceiling for one-off pay. Example: 29925 − 4987.50 −
        ' 24937.50 = 0, so no one-off pay counts.
        Dim RestBBGAN As Double = BBGKVantEinmal - steuerbruttoAN - bisherbrutto

        If RestBBGAN <= 0 Then                             'Einmalzahlung
            EinmalbruttoAn = 0
        ElseIf RestBBGAN < einmalbrutto Then
            EinmalbruttoAn = RestBBGAN
        Else
            EinmalbruttoAn = einmalbrutto
        End If


        ' AN and AGG are the general half rates. AG and AGN are half of the dicZu entry for the
        ' row's KKnummer. Any year other than 2022 or 2023 leaves all rates at 0.
        Select Case Jahr

            Case 2022
                AN = 7.3
                AG = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer) / 2
                AGN = AG
                AGG = 7.3

                ANerm = 7
                AGerm = 7
                KVZus = 13
                KVdurchZusatz = KVZusatzdurch / 2

            Case 2023
                AN = 7.3
                AG = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer) / 2
                AGN = AG
                AGG = 7.3

                ANerm = 7
                AGerm = 7
                KVZus = 13
                KVdurchZusatz = KVZusatzdurch / 2

        End Select


        ' Maps the group to general rates (KVANK/KVAGK) and additional rates (KVANKN/KVAGKN). The
        ' flat-rate group sets only the employer rate KVZus, so its additional rates stay 0.
        Select Case BgruppeKV
            Case "0 Kein Beitrag"
                KVAGK = AGG
                KVANK = AN
                KVANKN = AG
                KVAGKN = AGN
            Case "1 Allg. Beitrag"
                KVAGK = AGG
                KVANK = AN
                KVANKN = AG
                KVAGKN = AGN
            Case "3 Erm. Beitrag"
                KVAGK = AGerm
                KVANK = ANerm
                KVANKN = AG
                KVAGKN = AGN
            Case "6 Pausch.Beitrag"
                KVAGK = KVZus
                KVANK = 0
            Case "9 Freiw. Vers."
                KVAGK = AGG
                KVANK = AN
                KVANKN = AG
                KVAGKN = AGN
        End Select


        Select Case BgruppeKV
            Case "0 Kein Beitrag"
                gleitbrutto = 0
                gleitumlage = 0
                gleitbruttoKVAN = 0
                gleitumlage1 = 0
                KVanLfd = 0
                ' A minijob pays nothing here. With an employer subsidy, the subsidy on actual pay
                ' is capped both at half of PrivatKV (600 gives 300) and at the ceiling times the
                ' general rate plus half the average additional rate.
                If Form1.Test1DataSet.Personalstamm(index).Minijob = True Then
                    KVagLfd = 0         'Minijob
                    KVAGK = 0
                    KVANK = 0
                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss = True Then
                    KvergNNah = myRound((BBGKVant * (AGG + KVdurchZusatz)), 3)      'AG Zuschuss
                    KvergNNah = myRound((KvergNNah / 100), 2)
                    KVergHalb = myRound(PrivatKV / 2, 2)
                    KVagLfd = myRound((VbruttoAg * (KVAGK + KVdurchZusatz)), 3)
                    KVagLfd = myRound(KVagLfd / 100, 2)
                    If KVagLfd > KVergHalb Then
                        KVagLfd = KVergHalb
                    End If
                    If KVagLfd > KvergNNah Then
                        KVagLfd = KvergNNah
                    End If
                    AGZuschuss = KVagLfd
                End If

            Case "1 Allg. Beitrag", "3 Erm. Beitrag"

                ' Outside the transition zone each amount is base × rate, rounded to 3 places,
                ' then / 100 rounded to 2. Example: 3000 × 7.3 = 21900, which gives 219.00.
                If gleitbrutto = 0 Then
                    KVanLfd = myRound((steuerbruttoAN * KVANK), 3)
                    KVanLfd = myRound((KVanLfd / 100), 2)             'AN-Anteil
                    KVanLfdZ = myRound((steuerbruttoAN * KVANKN), 3)
                    KVanLfdZ = myRound((KVanLfdZ / 100), 2)             'AN-Anteil Zusatzbeitrag

                    KVanEin = myRound((EinmalbruttoAn * KVANK), 3)
                    KVanEin = myRound((KVanEin / 100), 2)             'AN-Anteil
                    KVanEinZ = myRound((EinmalbruttoAn * KVANKN), 3)
                    KVanEinZ = myRound((KVanEinZ / 100), 2)             'AN-Anteil Zusatzbeitrag

                    KVagLfd = myRound((steuerbruttoAN * KVAGK), 3)
                    KVagLfd = myRound((KVagLfd / 100), 2)             'AG-Anteil
                    KVagLfdZ = myRound((steuerbruttoAN * KVAGKN), 3)
                    KVagLfdZ = myRound((KVagLfdZ / 100), 2)             'AG-Anteil Zusatzbeitrag

                    KVagEin = myRound((EinmalbruttoAn * KVAGK), 3)
                    KVagEin = myRound((KVagEin / 100), 2)             'AG-Anteil
                    KVagEinZ = myRound((EinmalbruttoAn * KVAGKN), 3)
                    KVagEinZ = myRound((KVagEinZ / 100), 2)             'AG-Anteil Zusatzbeitrag


                Else
                    ' Transition zone: the full contribution on the reduced base (half rates
                    ' doubled) minus the employer share on actual pay. The rest is the employee
                    ' share, and it is not allowed below 0; if it would be, the employer carries
                    ' the whole amount.
                    KVanLfd = myRound(((gleitbrutto * KVANK) / 100), 2) * 2           'AN-Anteil
                    GleitbruttoAgN = myRound(((gleitbrutto * KVANKN) / 100), 2) * 2
                    KVanLfd = KVanLfd + GleitbruttoAgN

                    KVagLfd = myRound(((steuerbruttoAN + einmalbrutto) * KVAGK / 100), 2)           'AN-Fiktiv
                    KvagbemessN = myRound(((steuerbruttoAN + einmalbrutto) * KVAGKN / 100), 2)      'AG-Fiktiv
                    KVagLfd = KVagLfd + KvagbemessN

                    If myRound((KVanLfd - KVagLfd), 2) < 0 Then
                        KVagLfd = KVanLfd
                        KVanLfd = 0
                    Else
                        KVanLfd = myRound((KVanLfd - KVagLfd), 2)
                    End If
                    ' Without Gleitzonebesitz, the employee pays on gleitbruttoKVAN (GBRV from the
                    ' caller), and the employer pays the full contribution on gleitbrutto minus
                    ' that employee share.
                    If besitz = False Then
                        KVanLfd = 0
                        KVanLfd = myRound(((gleitbruttoKVAN * KVANK) / 100), 2)           'AN-Anteil
                        GleitbruttoAgN = myRound(((gleitbruttoKVAN * KVANKN) / 100), 2)
                        KVanLfd = KVanLfd + GleitbruttoAgN

                        KVagLfd = 0
                        KVagLfd = myRound(((gleitbrutto * KVAGK) / 100), 2) * 2           'AN-Fiktiv
                        KvagbemessN = myRound(((gleitbrutto * AGN) / 100), 2) * 2         'AG-Fiktiv
                        KVagLfd = KVagLfd + KvagbemessN

                        KVagLfd = KVagLfd - KVanLfd
                        KvagbemessGGNZ = KvagbemessN - GleitbruttoAgN

                    End If
                    GleitumlageAn = myRound(((gleitumlage * KVANK) / 100), 2) * 2           'gleitumlage AN-Anteil
                    GleitumlageGN = myRound(((gleitumlage * KVANKN) / 100), 2) * 2              'gleitumlage AG-Anteil
                    GleitumlageAn = GleitumlageAn + GleitumlageGN
                    GleitumlageAg = myRound(((steuerbruttoAN * KVAGK) / 100), 2)           'Kverg-Fiktiv
                    KvergAGG = myRound(((steuerbruttoAN * KVAGKN) / 100), 2)
                    GleitumlageAg = GleitumlageAg + KvergAGG
                    If myRound((GleitumlageAn - GleitumlageAg), 2) < 0 Then
                        GleitumlageAg = GleitumlageAn
                        GleitumlageAn = 0
                    Else
                        GleitumlageAn = myRound((GleitumlageAn - GleitumlageAg), 2)         '25.5.18

                    End If
                    GleitumlageAn = 0
                    GleitumlageAg = 0

                End If

                ' Contributions on the short-time-work shortfall use both halves of each rate.
                ' They are added only to the employer totals further down.
                KUGKVANbemess = myRound((SollGesam * (KVAGK + KVANK)), 3)
                KUGKVANbemess = myRound(KUGKVANbemess / 100, 2)

                KUGKVAGbemess = myRound((SollGesam * (KVAGKN + KVANKN)), 3)
                KUGKVAGbemess = myRound(KUGKVAGbemess / 100, 2)

                ' For low earners, all normal shares are replaced. The employer pays the full
                ' general rate plus the average additional rate on geringbrutto. One-off pay
                ' counts as employer-only up to geringbruttomax − geringbrutto, and only the
                ' excess is shared. Example: limit 325, pay 300 and one-off 100 give 25
                ' employer-only and 75 shared.
                If geringbrutto > 0 Then
                    KVanLfd = 0
                    KVanEin = 0
                    KVanLfdZ = 0
                    KVanEinZ = 0
                    KVagLfd = 0
                    KVagEin = 0
                    KVagLfdZ = 0
                    KVagEinZ = 0

                    If EinmalbruttoAn > 0 Then
                        Geringbrutto2 = geringbruttomax - geringbrutto
                        If EinmalbruttoAn <= Geringbrutto2 Then
                            EinmalbruttoAngekürzt = EinmalbruttoAn
                        Else
                            EinmalbruttoAngekürzt = Geringbrutto2

                            EinmalbruttoAntatsächl = EinmalbruttoAn - Geringbrutto2
                        End If

                    End If

                    ' Up to 2018 the excess one-off pay carries the full additional rate for the
                    ' employee. From then on KVZusatzdurch is halved after the running-pay amount,
                    ' so every one-off amount below uses the half rate and the employer adds its
                    ' own half.
                    If Jahr <= 2018 Then
                        KVagLfd = myRound((geringbrutto * (KVAGK + KVANK) / 100), 2)
                        KVANZb = myRound((geringbrutto * KVZusatzdurch / 100), 2)
                        KVagLfd = KVagLfd + KVANZb
                        KVagEin = myRound((EinmalbruttoAngekürzt * (KVAGK + KVANK) / 100), 2)
                        Kvangekürz1 = myRound((EinmalbruttoAngekürzt * KVZusatzdurch / 100), 2)
                        KVagEin = KVagEin + Kvangekürz1

                        KVanEin = myRound((EinmalbruttoAntatsächl * KVANK / 100), 2)
                        KVAGBetragZ = myRound((EinmalbruttoAntatsächl * KVZusatzdurch / 100), 2)
                        KVanEin = KVanEin + KVAGBetragZ

                        KVAGbetragGGN = myRound((EinmalbruttoAntatsächl * KVAGK / 100), 2)           'Gering Besitz  AN-Fiktiv
                        KVagEin = KVagEin + KVAGbetragGGN
                    Else
                        KVagLfd = myRound((geringbrutto * (KVAGK + KVANK) / 100), 2)
                        KVANZb = myRound((geringbrutto * KVZusatzdurch / 100), 2)
                        KVagLfd = KVagLfd + KVANZb
                        KVZusatzdurch = KVZusatzdurch / 2

                        KVagEin = myRound((EinmalbruttoAngekürzt * (KVAGK + KVANK) / 100), 2)                 'Einmalzahlung
                        Kvangekürz1 = myRound((EinmalbruttoAngekürzt * KVZusatzdurch / 100), 2)
                        KVagEin = KVagEin + Kvangekürz1
                        KVanEin = myRound((EinmalbruttoAntatsächl * KVANK / 100), 2)
                        KVAGBetragZ = myRound((EinmalbruttoAntatsächl * KVZusatzdurch / 100), 2)
                        KVanEin = KVanEin + KVAGBetragZ

                        KVAGbetragGGN = myRound((EinmalbruttoAntatsächl * KVAGK / 100), 2)           'AG-Fiktiv
                        KVAGbetragGGZ = myRound((EinmalbruttoAntatsächl * KVZusatzdurch / 100), 2) 'AG-Zusatzbeitrag

                        KVagEin += KVAGbetragGGN + KVAGbetragGGZ
                    End If

                End If

            ' Flat-rate group: employer only, at KVZus on pay and on one-off pay. Example: 400 ×
            ' 13 = 5200, which gives 52.00.
            Case "6 Pausch.Beitrag"

                gleitbrutto = 0
                gleitumlage = 0
                gleitbruttoKVAN = 0
                gleitumlage1 = 0
                KVanLfd = 0

                KVagLfd = myRound((steuerbruttoAN * KVAGK), 3)
                KVagLfd = myRound(KVagLfd / 100, 2)                 'AG-Pauschal
                KVagEin = myRound((EinmalbruttoAn * KVAGK), 3)
                KVagEin = myRound(KVagEin / 100, 2)     'AG-Pauschal Einmalzahlung

            Case "9 Freiw. Vers."

                ' Voluntary members are charged on the period ceiling, not on pay. The employer
                ' part is also stored as the subsidy.
                KVFreiwBeitrag = myRound((BBGKVant * (AN + AGG)), 3)
                KVFreiwBeitrag = myRound(KVFreiwBeitrag / 100, 2)                       'Beitrag KVFrei
                KVFreiwZus = myRound((BBGKVant * (KVANKN + KVAGKN)), 3)
                KVFreiwZus = myRound(KVFreiwZus / 100, 2)                       'Zusatzbeitrag KVFrei
                KVagLfd = myRound((BBGKVant * (AGG + KVAGKN)), 3)
                KVagLfd = myRound(KVagLfd / 100, 2)                       'AG-Beitrag KVFrei
                AGZuschuss = KVagLfd

        End Select

        ' VB pay is charged only for group "1 Allg. Beitrag", where both halves of each rate are
        ' booked to the employee. For other groups VbruttoAn is set to 0, so it also stays out of
        ' the KV bases.
        If vbbrutto > 0 Then                                                'VB-Brutto
            If BgruppeKV = ("1 Allg. Beitrag") Then
                VbruttoAng = myRound((VbruttoAn * (KVANK + KVAGK)), 3)           'Allg. Beitrag
                VbruttoAng = myRound(VbruttoAng / 100, 2)
                VbruttoAgg = myRound((VbruttoAn * (KVANKN + KVAGKN)), 3)           'Zusatzbeitrag
                VbruttoAgg = myRound(VbruttoAgg / 100, 2)
            Else
                VbruttoAn = 0
            End If

        End If

        ' The totals are split into running (Lfd) and one-off (Ein) parts. Contributions on the
        ' short-time-work shortfall count only on the employer side.
        KVANAnteil = KVanLfd + KVanEin + VbruttoAng + KVanLfdZ + KVanEinZ + VbruttoAgg
        KVANAnteilLfd = KVanLfd + VbruttoAng + KVanLfdZ + VbruttoAgg
        KVANAnteilEin = KVanEin + KVanEinZ
        KVAGAnteil = KVagLfd + KVagEin + KVagLfdZ + KVagEinZ + KUGKVANbemess + KUGKVAGbemess
        KVAGAnteilLfd = KVagLfd + KVagLfdZ + KUGKVANbemess + KUGKVAGbemess
        KVAGAnteilEin = KVagEin + KVagEinZ
        KVGleitbrutto = gleitbrutto
        KVGleitLfd = gleitumlage
        KVGleitEin = gleitbrutto - gleitumlage
        KVPVGleitbruttoAN = gleitbruttoKVAN

        ' When there is VB pay but no regular pay, the whole rate is reported as the employee's
        ' and the employer rate as 0, matching how the VB amounts were booked.
        If vbbrutto > 0 And BgruppeKV = ("1 Allg. Beitrag") And steuerbrutto = 0 Then
            KVAGproz = 0
            KVANproz = KVANK + KVAGK + KVANKN + KVAGKN
        Else
            KVAGproz = KVAGK + KVAGKN
            KVANproz = KVANK + KVANKN
        End If
        KVAGZuschuss = AGZuschuss
        KVFreiwZusatz = KVFreiwZus
        KVFreiwillig = KVFreiwBeitrag + KVFreiwZus

        ' In the transition zone the running shares are replaced by the Gleitumlage values and the
        ' one-off shares are set to 0.
        If gleitbrutto > 0 Then
            KVANAnteilLfd = GleitumlageAn
            KVAGAnteilLfd = GleitumlageAg
            KVANAnteilEin = KVanLfd - GleitumlageAn                    'SV-Luft gesplittet, Anteil so klein
            KVAGAnteilEin = KVagLfd - GleitumlageAg                    'SV-Luft gesplittet, Anteil so klein
            KVANAnteilEin = 0
            KVAGAnteilEin = 0
        End If

        ' Groups 0 and 9 report no KV bases.
        If BgruppeKV <> "0 Kein Beitrag" And BgruppeKV <> "9 Freiw. Vers." Then
            KVBruttoGes = steuerbruttoAN + EinmalbruttoAn + VbruttoAn + SollGesam
            KVBruttoLfd = steuerbruttoAN + VbruttoAn + SollGesam
            KVBruttoEin = EinmalbruttoAn
            KUGKVBruttoGes = SollGesam
        Else
            KVBruttoGes = 0
            KVBruttoLfd = 0
            KVBruttoEin = 0
            KUGKVBruttoGes = 0
        End If
        KVallg = 0
        KVerm = 0
        KVpauschale = 0
        KVZusatz = 0

        ' KVZusatz collects every additional-rate amount from all branches; those not worked out
        ' in this run are still 0. The remainder of the total goes to KVallg or KVerm, and the
        ' flat-rate group puts its whole total into KVpauschale.
        Select Case BgruppeKV
            Case "1 Allg. Beitrag"
                KVZusatz = KVanLfdZ + KVanEinZ + VbruttoAgg + GleitbruttoAgN + KVAGBetragZ + KVagLfdZ + KVagEinZ +
                     KVANZb + Kvangekürz1 + KVAGbetragGGZ + KUGKVAGbemess + KvagbemessGGNZ
                KVallg = KVANAnteil + KVAGAnteil - KVZusatz
            Case "3 Erm. Beitrag"
                KVZusatz = KVanLfdZ + KVanEinZ + VbruttoAgg + GleitbruttoAgN + KVAGBetragZ + KVagLfdZ + KVagEinZ +
                     KVANZb + Kvangekürz1 + KVAGbetragGGZ + KUGKVAGbemess + KvagbemessGGNZ
                KVerm = KVANAnteil + KVAGAnteil - KVZusatz
            Case "6 Pausch.Beitrag"
                KVpauschale = KVANAnteil + KVAGAnteil
        End Select

    End Sub


End Class
