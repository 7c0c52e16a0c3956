' Computes the RV and AV contributions for the Personalstamm row at index, for the month chosen in
' Form1.AbrechnungDateTimePicker, and splits each into employee and employer shares and into
' running and one-off parts. Rv and AV follow the same path. Each caps the SV gross at the
' contribution ceiling and fits the one-off payment into what is left of the annual ceiling. Each
' then picks rates by year and contribution group, takes the regular, Gleitzone, Minijob or
' geringbrutto branch, and writes its results into class members. Rv also produces the Inso,
' U1/U2, AKBremen, AKSaar and pauSteuer amounts.
Partial Public Class Berechnung
    ''' <summary>
    ''' Employee RV total set by Rv as running share plus one-off share (anteilAN + anteilzusatz).
    ''' It also feeds RVvoll, RVhalb or RVpauschale.
    ''' </summary>
    Public RVANAnteil As Double
    ''' <summary>
    ''' Employee AV total set by AV as anteilAN + anteilzusatz. It also feeds AVvoll or AVhalb.
    ''' </summary>
    Public AVANAnteil As Double

    ''' <summary>
    ''' Takes ceilings and gross parts from the caller and returns nothing. Every result goes to
    ''' class members such as RVANAnteil, InsolGesamt, Uml1Gesamt, AKBremen and pauSteuerAN.
    ''' Parameters passed ByVal, such as gleitbrutto, may be reset inside without affecting the
    ''' caller.
    ''' </summary>
    Private Sub Rv(
                   ByVal BBGRVant As Double, ByVal steuerbrutto As Double,
                   ByVal gleitbrutto As Double, ByVal svtage As Integer, ByVal einmalbrutto As Double,
                   ByVal bisherbrutto As Double, ByVal BBGRVantEinmal As Double, ByVal gleitumlage As Double,
                   ByVal geringbrutto As Double, ByVal geringbruttomax As Double, ByVal gleitbruttoRVAN As Double,
                   ByVal gleitumlage1 As Double, ByVal besitz As Boolean)
        ' Set by the year case below and shown on Form1.Label56 when the Minijob limit is
        ' exceeded. For an unhandled year it stays a single space.
        Dim hinweistext As String = " "
        ' pausch is used as a percentage: the flat employer rate for Minijob and "5
        ' Pausch.Beitrag", and the amount subtracted from the full rate for the Minijob employee
        ' share. pausstfreibetrag is the percentage for the pauSteuer amounts.
        Dim pausch As Double = 15
        Dim pausstfreibetrag As Double = 2
        Dim RVsatzAG As Double
        Dim RVsatzAN As Double
        Dim BgruppeRVAN As Double
        Dim BgruppeRVAG As Double
        Dim BgruppeRVSATZAN As Double
        Dim AVSATZAN As Double
        Dim minijobgrenze As Double
        Dim minijobgrenzeAusnahme As Double
        Dim minijobdifferenz As Double
        Dim InsoproztempAG As Double
        Dim InsoproztempAN As Double
        Dim BgruppeRV As String
        Dim jahrNeu As Integer
        Dim monatNeu As Integer
        Dim anteilAN As Double
        Dim anteilAG As Double
        Dim anteilzusatz As Double
        Dim anteilzusatzag As Double
        Dim anteilGleitumlage As Double
        Dim anteilzusatz1 As Double
        Dim geringAnteil As Double
        Dim einmalgering As Double
        Dim einmallauf As Double
        Dim Insoanteil As Double
        Dim Insoeinmalneu As Double
        Dim pauTemp As Double
        Dim pauAN As Double
        Dim pauANEinmal As Double
        Dim pauAG As Double
        Dim pauAGEinmal As Double

        ' All five reads share one Try, so a failure skips the rest. If KKnummer is missing from
        ' dicU1, dicU2 is never read, both levy rates stay 0, and U1/U2 come out as 0 without any
        ' message. If the first read fails, BgruppeRV stays Nothing and jahrNeu stays 0, so no
        ' case below matches and every contribution stays 0.
        Try
            BgruppeRV = Form1.Test1DataSet.Personalstamm.Item(index).BgruppeRV
            jahrNeu = Form1.AbrechnungDateTimePicker.Value.Year
            monatNeu = Form1.AbrechnungDateTimePicker.Value.Month
            InsoproztempAG = Form1.dicU1.Item(Form1.Test1DataSet.Personalstamm.Item(index).KKnummer)
            InsoproztempAN = Form1.dicU2.Item(Form1.Test1DataSet.Personalstamm.Item(index).KKnummer)
        Catch ex As System.Collections.Generic.KeyNotFoundException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Example: Soll 3000, Ist 2000 gives 1000 * 80 / 100 = 800. With 40 Ausfall+Krank hours
        ' and 10 Krkgeld hours, 800 * 40 / 50 = 640, and KUGFeiertag is then added.
        Dim kugStdAnteil As Double = Form1.Test1DataSet.Personalstamm.Item(index).KUGAusfallStd + Form1.Test1DataSet.Personalstamm.Item(index).KUGKrankStd
        Dim kugkrkgeldStd As Double = Form1.Test1DataSet.Personalstamm.Item(index).KUGKrkgeldStd
        Dim kugAnteil As Double = Form1.Test1DataSet.Personalstamm.Item(index).KUGSollentgelt - Form1.Test1DataSet.Personalstamm.Item(index).KUGIstentgelt
        kugAnteil = myRound(kugAnteil / 100 * 80, 2)
        ' The split by hours happens only when both hour kinds are positive. Otherwise the full
        ' 80% of the Soll/Ist gap is kept.
        If kugStdAnteil > 0 And
            kugkrkgeldStd > 0 Then
            kugAnteil = myRound(kugAnteil * kugStdAnteil / (kugStdAnteil + kugkrkgeldStd), 2)
        End If

        ' The holiday amount is added after the split by hours, so it is never reduced by it.
        kugAnteil = kugAnteil + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag

        'steuerbrutto ist das SV-Brutto
        Dim lfdbrutto As Double = steuerbrutto
        ' lfdbrutto is the running SV gross capped at BBGRVant. Every RV share and the Inso and
        ' Umlage bases below use this capped value.
        If lfdbrutto > BBGRVant Then
            lfdbrutto = BBGRVant
        End If

        'Übersteigt das SV-Brutto die BBG, darf kein KUG hinzugerechnet werden
        If kugAnteil > 0 Then
            If lfdbrutto = BBGRVant Then
                kugAnteil = 0
            Else
                If BBGRVant - lfdbrutto < kugAnteil Then
                    kugAnteil = BBGRVant - lfdbrutto
                End If
            End If
        End If

        ' This is the annual ceiling left after this month's running gross and the gross already
        ' counted. Example: 10000 - 3000 - 5000 = 2000.
        Dim lfdminusbisher As Double = BBGRVantEinmal - lfdbrutto - bisherbrutto

        Dim einmalneu As Double
        ' einmalneu is the part of the one-off payment that still fits under the annual ceiling.
        ' With 2000 left, a 1000 one-off counts in full and a 2500 one-off counts only 2000; with
        ' 0 or less left, nothing counts.
        If lfdminusbisher <= 0 Then
            einmalneu = 0
        Else
            If lfdminusbisher < einmalbrutto Then
                einmalneu = lfdminusbisher
            Else
                einmalneu = einmalbrutto
            End If
        End If
        'Bgruppe sverhalt/gesetz. VG
        Select Case jahrNeu
            Case 2022
                RVsatzAG = 9.3
                RVsatzAN = 9.3
                BgruppeRVSATZAN = 9.3
                AVSATZAN = 0.09
                minijobgrenze = 175
                minijobgrenzeAusnahme = 450
                hinweistext = "Minijob 450,00 € Grenze überschritten"
                ' From October 2022 on, the exceeded-limit notice switches from 450 to 520.
                If monatNeu >= 10 Then
                    minijobgrenzeAusnahme = 520
                    hinweistext = "Minijob 520,00 € Grenze überschritten"
                End If
            Case 2023
                RVsatzAG = 9.3
                RVsatzAN = 9.3
                BgruppeRVSATZAN = 9.3
                AVSATZAN = 0.06
                minijobgrenze = 175
                minijobgrenzeAusnahme = 520
                hinweistext = "Minijob 520,00 € Grenze überschritten"
        End Select
        'Wert für Arbeitnehmer BgruppeRV
        'Wert für Arbeitgeber BgruppeRV
        Select Case BgruppeRV
            Case "0 Kein Beitrag"
                BgruppeRVAG = 0
                BgruppeRVAN = 0
            Case "1 Voller Beitrag"
                BgruppeRVAG = RVsatzAG
                BgruppeRVAN = RVsatzAN
            Case "3 Halber Beitrag"
                BgruppeRVAG = 0
                BgruppeRVAN = BgruppeRVSATZAN
            Case "5 Pausch.Beitrag"
                BgruppeRVAG = 0
                BgruppeRVAN = pausch
        End Select

        'Sonderregelung Minijob Besitzstand
        Select Case BgruppeRV
            Case "0 Kein Beitrag"
                anteilAN = 0
                anteilAG = 0
                gleitbrutto = 0
                gleitumlage = 0
                gleitbruttoRVAN = 0
                gleitumlage1 = 0
            Case "1 Voller Beitrag", "3 Halber Beitrag"
                ' The Minijob rules apply to a Minijob row or to a besitz case, and only when the
                ' counted gross is positive. Otherwise the regular or Gleitzone branch runs.
                If (Form1.Test1DataSet.Personalstamm.Item(index).Minijob Or besitz) And lfdbrutto + einmalneu > 0 Then
                    ' The minimum base is prorated by SV days in two roundings. Example: 175 * 15
                    ' = 2625, then 2625 / 30 = 87.50; with 30 days it stays 175.
                    minijobgrenze = myRound(minijobgrenze * svtage, 3)
                    minijobgrenze = myRound(minijobgrenze / 30, 2)
                    ' Below the minimum base, the employee pays the full rate on the minimum base
                    ' less the employer's 15% on the actual gross. Example for full rates: 175 *
                    ' 18.6 / 100 = 32.55, and 100 gross gives an employer share of 15.00, so the
                    ' employee pays 17.55.
                    If lfdbrutto + einmalneu <= minijobgrenze And
                        Form1.Test1DataSet.Personalstamm.Item(index).Mehrfach = False Then


                        'anteilan
                        anteilAN = myRound(minijobgrenze * (BgruppeRVAG + BgruppeRVAN), 3)
                        anteilAN = myRound(anteilAN / 100, 2)
                        'anteilag
                        anteilAG = myRound((lfdbrutto + einmalneu) * pausch, 3)
                        anteilAG = myRound(anteilAG / 100, 2)
                        'anteilneu
                        anteilAN = anteilAN - anteilAG
                        ' The gap up to the minimum base (75 in the example above) is added to
                        ' RVBruttoGes at the end.
                        minijobdifferenz = minijobgrenze - lfdbrutto - einmalneu

                    Else

                        'anteilan
                        anteilAN = myRound(lfdbrutto * (BgruppeRVAG + BgruppeRVAN - 15), 3)
                        anteilAN = myRound(anteilAN / 100, 2)


                        'anteilzusatz
                        anteilzusatz = myRound(einmalneu * (BgruppeRVAG + BgruppeRVAN - 15), 3)
                        anteilzusatz = myRound(anteilzusatz / 100, 2)

                        'anteilag
                        anteilAG = myRound(lfdbrutto * pausch, 3)
                        anteilAG = myRound(anteilAG / 100, 2)

                        anteilzusatzag = myRound(einmalneu * pausch, 3)
                        anteilzusatzag = myRound(anteilzusatzag / 100, 2)


                    End If

                    ' The pauSteuer amount is taken at pausstfreibetrag percent of the gross,
                    ' floored to whole cents before dividing. Example: 333.33 * 2 = 666.66,
                    ' floored to 666, gives 6.66. The Pausteuer flag decides whether the employee
                    ' amounts or the employer amounts are filled.
                    If stkl = 0 Then
                        pauTemp = myRound((lfdbrutto + einmalneu) * pausstfreibetrag, 3)
                        pauTemp = myRound(pauTemp / 100, 2)


                        If Form1.Test1DataSet.Personalstamm.Item(index).Pausteuer = True Then
                            pauAN = Math.Floor((lfdbrutto + einmalneu) * pausstfreibetrag)
                            pauAN = myRound(pauAN / 100, 2)

                            pauANEinmal = Math.Floor(einmalneu * pausstfreibetrag)
                            pauANEinmal = myRound(pauANEinmal / 100, 2)


                        Else
                            pauAG = Math.Floor((lfdbrutto + einmalneu) * pausstfreibetrag)
                            pauAG = myRound(pauAG / 100, 2)

                            pauAGEinmal = Math.Floor(einmalneu * pausstfreibetrag)
                            pauAGEinmal = myRound(pauAGEinmal / 100, 2)

                        End If
                    End If

                    ' The notice is only set here when the gross exceeds the limit. Nothing in
                    ' this method clears Label56 when it does not.
                    If lfdbrutto + einmalneu > minijobgrenzeAusnahme Then
                        Form1.Label56.Text = "Hinweis:" & vbNewLine & hinweistext
                    End If
                Else
                    ' Regular case with the crossed rates. Example, "1 Voller Beitrag" in 2023
                    ' with 3000 running gross: employee 279.00 and employer 279.00.
                    If gleitbrutto = 0 Then
                        anteilAN = myRound(lfdbrutto * BgruppeRVAG, 3)
                        anteilAN = myRound(anteilAN / 100, 2)

                        anteilzusatz = myRound(einmalneu * BgruppeRVAG, 3)
                        anteilzusatz = myRound(anteilzusatz / 100, 2)


                        anteilAG = myRound(lfdbrutto * BgruppeRVAN, 3)
                        anteilAG = myRound(anteilAG / 100, 2)

                        anteilzusatzag = myRound(einmalneu * BgruppeRVAN, 3)
                        anteilzusatzag = myRound(anteilzusatzag / 100, 2)


                    Else
                        'Hochrechnung wegen Jahresgrenze RVAN
                        anteilAN = myRound(gleitbrutto * RVsatzAN, 3)
                        anteilAN = myRound(anteilAN / 100, 2) * 2

                        anteilAG = myRound((lfdbrutto + einmalbrutto) * RVsatzAN, 3)
                        anteilAG = myRound(anteilAG / 100, 2)
                        ' If the doubled amount is below the employer share on the actual gross,
                        ' the employer takes the whole amount and the employee pays nothing. A "3
                        ' Halber Beitrag" employee also pays nothing here.
                        If myRound(anteilAN - anteilAG, 2) < 0 Then
                            anteilAG = anteilAN
                            anteilAN = 0
                        Else
                            If BgruppeRV = "1 Voller Beitrag" Then
                                anteilAN = myRound(anteilAN - anteilAG, 2)
                            Else
                                anteilAN = 0
                            End If
                        End If


                        'Hochrechnung wegen Jahresgrenze RVAN AG wg. Besitzstand
                        If Not (besitz) Then
                            anteilAN = 0
                            anteilAN = myRound(gleitbruttoRVAN * BgruppeRVAG / 100, 2)
                            anteilAG = 0
                            If BgruppeRVAG = 0 Then
                                anteilAG = myRound(gleitbrutto * BgruppeRVAN / 100, 2) * 2
                                anteilAN = myRound(gleitbruttoRVAN * BgruppeRVAN / 100, 2)
                                anteilAG = anteilAG - anteilAN
                                anteilAN = 0
                            Else
                                anteilAG = myRound(gleitbrutto * BgruppeRVAN / 100, 2) * 2
                            End If
                            anteilAG = anteilAG - anteilAN
                        End If


                        'hochgerechnet
                        anteilGleitumlage = myRound(gleitumlage * BgruppeRVAN, 3)
                        anteilGleitumlage = myRound(anteilGleitumlage / 100, 2) * 2


                        'anteilzusatz
                        anteilzusatz1 = myRound(lfdbrutto * BgruppeRVAN, 3)
                        anteilzusatz1 = myRound(anteilzusatz1 / 100, 2)

                        If myRound(anteilGleitumlage - anteilzusatz1, 2) < 0 Then
                            anteilzusatz1 = anteilGleitumlage
                            anteilGleitumlage = 0
                        Else
                            If BgruppeRV = "1 Voller Beitrag" Then
                                anteilGleitumlage = myRound(anteilGleitumlage - anteilzusatz1, 2)
                            Else
                                anteilGleitumlage = 0
                            End If
                        End If

                        'keine Errechnung Gleitumlage für alle
                        anteilGleitumlage = 0
                        anteilzusatz1 = 0

                    End If
                End If


                ' The KUG contribution is charged at the combined rate and is later added only to
                ' the employer side. Example: 640 * 18.6 / 100 = 119.04.
                geringAnteil = myRound(kugAnteil * (BgruppeRVAN + BgruppeRVAG), 3)
                geringAnteil = myRound(geringAnteil / 100, 2)
                ' With a geringbrutto, every share computed above is discarded. The employer pays
                ' the combined rate on geringbrutto and on the part of the one-off payment that
                ' fits under geringbruttomax.
                If geringbrutto > 0 Then

                    anteilAN = 0
                    anteilzusatz = 0
                    anteilAG = 0
                    anteilzusatzag = 0


                    ' Example: geringbruttomax 500, geringbrutto 400 and einmalneu 300 give
                    ' einmalgering 100 and einmallauf 200. When einmalneu is 0, both stay 0.
                    If einmalneu > 0 Then
                        Dim geringdifferenz As Double = geringbruttomax - geringbrutto
                        If einmalneu <= geringdifferenz Then
                            einmalgering = einmalneu
                        Else
                            einmalgering = geringdifferenz
                            einmallauf = einmalneu - geringdifferenz
                        End If
                    End If

                    anteilAG = myRound(geringbrutto * (BgruppeRVAN + BgruppeRVAG) / 100, 2)
                    anteilzusatzag = myRound(einmalgering * (BgruppeRVAN + BgruppeRVAG) / 100, 2)

                    ' The overflow einmallauf is split with the crossed rates. The employee part
                    ' goes into anteilzusatz and the employer part is added to anteilzusatzag.
                    anteilzusatz = myRound(einmallauf * BgruppeRVAG / 100, 2)
                    Dim zusatzgering As Double = myRound(einmallauf * BgruppeRVAN / 100, 2)
                    anteilzusatzag = anteilzusatzag + zusatzgering


                End If



            ' The flat group charges only the employer, at pausch percent, separately on the
            ' running and the one-off part. Example: 450 running gives 67.50.
            Case "5 Pausch.Beitrag"
                anteilAN = 0
                anteilAG = myRound(lfdbrutto * pausch, 3)
                anteilAG = myRound(anteilAG / 100, 2)

                anteilzusatzag = myRound(einmalneu * pausch, 3)
                anteilzusatzag = myRound(anteilzusatzag / 100, 2)

                ' The same pauSteuer rule as the Minijob branch above, with flooring to whole
                ' cents.
                If stkl = 0 Then

                    pauTemp = myRound((lfdbrutto + einmalneu) * pausstfreibetrag, 3)
                    pauTemp = myRound(pauTemp / 100, 2)

                    If Form1.Test1DataSet.Personalstamm.Item(index).Pausteuer = True Then
                        pauAN = Math.Floor((lfdbrutto + einmalneu) * pausstfreibetrag)
                        pauAN = myRound(pauAN / 100, 2)

                        pauANEinmal = Math.Floor(einmalneu * pausstfreibetrag)
                        pauANEinmal = myRound(pauANEinmal / 100, 2)
                    Else
                        pauAG = Math.Floor((lfdbrutto + einmalneu) * pausstfreibetrag)
                        pauAG = myRound(pauAG / 100, 2)

                        pauAGEinmal = Math.Floor(einmalneu * pausstfreibetrag)
                        pauAGEinmal = myRound(pauAGEinmal / 100, 2)
                    End If
                End If

                If lfdbrutto + einmalneu > minijobgrenzeAusnahme Then
                    Form1.Label56.Text = "Hinweis:" & vbNewLine & hinweistext

                End If

        End Select


        'RV END


        'Berechnung INSO Anteil


        If Form1.Test1DataSet.Personalstamm.Item(index).KeineInso = False Then
            ' Example for the normal base: (2000 + 0 KUGFeiertag) * 0.06 = 120, rounded as 1.20.
            ' The one-off part is computed separately on einmalneu.
            If gleitbrutto = 0 Or besitz Then
                'normale Berechnung
                Insoanteil = myRound((lfdbrutto + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * AVSATZAN, 3)
                Insoanteil = myRound(Insoanteil / 100, 2)


                Insoeinmalneu = myRound(einmalneu * AVSATZAN, 3)
                Insoeinmalneu = myRound(Insoeinmalneu / 100, 2)

            Else
                ' In the Gleitzone without besitz, the reduced base gleitbrutto replaces lfdbrutto
                ' for the running Inso share.
                Insoanteil = myRound((gleitbrutto + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * AVSATZAN, 3)
                Insoanteil = myRound(Insoanteil / 100, 2)
                'Hochrechnung wegen Jahresgrenze INSO AN wg. Besitzstand
                If Not (besitz) Then
                    Insoanteil = myRound((gleitbrutto + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * AVSATZAN, 3)
                    Insoanteil = myRound(Insoanteil / 100, 2)
                End If
            End If

            Dim InsoanteilAushilfe As Double
            ' The two AushilfePV fields are summed as an extra Inso base and added to the running
            ' share only.
            Dim Anteilges As Double = Form1.Test1DataSet.Personalstamm.Item(index).AushilfePVAG + Form1.Test1DataSet.Personalstamm.Item(index).AushilfePVAN
            InsoanteilAushilfe = myRound(Anteilges * AVSATZAN, 3)
            InsoanteilAushilfe = myRound(InsoanteilAushilfe / 100, 2)

            Insoanteil = Insoanteil + InsoanteilAushilfe

        End If

        'Berechnung Umlagen Anteil
        Dim Uml1Anteil As Double
        Dim Uml2Anteil As Double

        ' The levies use the dicU1/dicU2 rates read at the top. Those rates are 0 when the lookup
        ' failed. The base is gleitumlage in the Gleitzone and lfdbrutto otherwise, plus
        ' KUGFeiertag in both cases.
        If gleitumlage = 0 Or besitz Then

            Uml1Anteil = myRound((lfdbrutto + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAG, 3)
            Uml1Anteil = myRound(Uml1Anteil / 100, 2)

            Uml2Anteil = myRound((lfdbrutto + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAN, 3)
            Uml2Anteil = myRound(Uml2Anteil / 100, 2)
        Else
            Uml1Anteil = myRound((gleitumlage + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAG, 3)
            Uml1Anteil = myRound(Uml1Anteil / 100, 2)

            Uml2Anteil = myRound((gleitumlage + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAN, 3)
            Uml2Anteil = myRound(Uml2Anteil / 100, 2)

            'gleitumlageBesitzstand
            If Not (besitz) Then
                'normale Berechnung
                Uml1Anteil = myRound((gleitumlage + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAG, 3)
                Uml1Anteil = myRound(Uml1Anteil / 100, 2)

                Uml2Anteil = myRound((gleitumlage + Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag) * InsoproztempAN, 3)
                Uml2Anteil = myRound(Uml2Anteil / 100, 2)
            End If


        End If

        'Berechnung Aushilfe aus Umlagen berücksichtigen 
        Dim Uml1AnteilAush As Double
        Dim Uml2AnteilAush As Double
        Dim AushSumme As Double

        ' The same AushilfePV sum also goes into both levies at their own rates.
        AushSumme = Form1.Test1DataSet.Personalstamm.Item(index).AushilfePVAG + Form1.Test1DataSet.Personalstamm.Item(index).AushilfePVAN


        Uml1AnteilAush = myRound(AushSumme * InsoproztempAG, 3)
        Uml1AnteilAush = myRound(Uml1AnteilAush / 100, 2)

        Uml2AnteilAush = myRound(AushSumme * InsoproztempAN, 3)
        Uml2AnteilAush = myRound(Uml2AnteilAush / 100, 2)

        Uml1Anteil = Uml1Anteil + Uml1AnteilAush
        Uml2Anteil = Uml2Anteil + Uml2AnteilAush

        ' These Persgruppe checks run after the Aushilfe amounts are added, so they zero the
        ' complete levy. "123" clears only U1, while "000" clears both.
        If Form1.Test1DataSet.Personalstamm.Item(index).Persgruppe = "123" Then
            Uml1Anteil = 0
        End If

        If Form1.Test1DataSet.Personalstamm.Item(index).Persgruppe = "000" Then
            Uml1Anteil = 0
        End If


        If Form1.Test1DataSet.Personalstamm.Item(index).Persgruppe = "000" Then
            Uml2Anteil = 0
        End If

        'Berechnung Akbremen
        Dim akbremenAnteil As Double
        ' Uses the uncapped steuerbrutto, einmalbrutto and Abfindung at 0.15 percent, floored to
        ' whole cents. Example: 3000 * 0.15 = 450, giving 4.50.
        If Form1.Test1DataSet.Personalstamm.Item(index).AKBremen = True Then
            Dim akbubetrag As Double = Form1.Test1DataSet.Personalstamm.Item(index).Abfindung
            akbremenAnteil = (steuerbrutto + einmalbrutto + akbubetrag) * 0.15
            akbremenAnteil = Math.Floor(akbremenAnteil)
            akbremenAnteil = myRound(akbremenAnteil / 100, 2)

        End If

        'Berechnung AKSaar
        Dim aksaarAnteil As Double
        ' Skipped for Minijob rows. A Gleitzone row uses gleitbrutto, and any other row uses the
        ' capped lfdbrutto + einmalneu. Example: 2500 * 0.15 = 375, giving 3.75.
        If Form1.Test1DataSet.Personalstamm.Item(index).AKSaar = True And Form1.Test1DataSet.Personalstamm.Item(index).Minijob = False Then
            Dim Beitragsbemessungsgrenze As Double = lfdbrutto + einmalneu
            If Form1.Test1DataSet.Personalstamm.Item(index).Gleitzone Then
                aksaarAnteil = (gleitbrutto) * 0.15
                aksaarAnteil = Math.Floor(aksaarAnteil)
                aksaarAnteil = myRound(aksaarAnteil / 100, 2)
            Else
                aksaarAnteil = (Beitragsbemessungsgrenze) * 0.15
                aksaarAnteil = Math.Floor(aksaarAnteil)
                aksaarAnteil = myRound(aksaarAnteil / 100, 2)
            End If
        End If
        AKBremen = akbremenAnteil
        AKSaar = aksaarAnteil

        RVANAnteil = anteilAN + anteilzusatz
        RVANAnteilLfd = anteilAN
        RVANAnteilEin = anteilzusatz

        ' geringAnteil (the KUG contribution) counts only on the employer side and only in the
        ' running part.
        RVAGAnteil = anteilAG + anteilzusatzag + geringAnteil
        RVAGAnteilLfd = anteilAG + geringAnteil
        RVAGAnteilEin = anteilzusatzag

        ' The one-off Gleitzone part is derived as the difference between gleitbrutto and
        ' gleitumlage.
        RVGleitbrutto = gleitbrutto
        RVGleitLfd = gleitumlage
        RVGleitEin = gleitbrutto - gleitumlage

        RVAVGleitbruttoAN = gleitbruttoRVAN

        pauSteuerAN = pauAN
        ' The running pauSteuer part is derived by subtracting the one-off part from the total. It
        ' is 0 when stkl is not 0.
        pauSteuerANLfd = pauAN - pauANEinmal
        pauSteuerANEin = pauANEinmal
        pauSteuerAG = pauAG
        pauSteuerAGLfd = pauAG - pauAGEinmal
        pauSteuerAGEin = pauAGEinmal

        ' For a full-rate Minijob, the reported percentages are 15 for the employer and 18.6 - 15
        ' = 3.6 for the employee. Otherwise the crossed group rates are reported.
        If Form1.Test1DataSet.Personalstamm.Item(index).Minijob = True And BgruppeRV = "1 Voller Beitrag" Then
            RVAGproz = pausch
            RVANproz = BgruppeRVAG + BgruppeRVAN - pausch
        Else
            RVAGproz = BgruppeRVAN
            RVANproz = BgruppeRVAG

        End If

        Insolproz = AVSATZAN

        InsolGesamt = Insoanteil + Insoeinmalneu
        InsolLfd = Insoanteil
        InsolEinmal = Insoeinmalneu
        Uml1proz = InsoproztempAG
        Uml2proz = InsoproztempAN

        Uml1Gesamt = Uml1Anteil
        Uml2Gesamt = Uml2Anteil

        ' In the Gleitzone, the running parts take the values zeroed earlier and the one-off parts
        ' end as 0. The totals RVANAnteil and RVAGAnteil keep the full amounts.
        If gleitbrutto > 0 Then
            RVANAnteilLfd = anteilGleitumlage
            RVAGAnteilLfd = anteilzusatz1
            RVANAnteilEin = anteilAN - anteilGleitumlage
            RVAGAnteilEin = anteilAG - anteilzusatz1
            RVANAnteilEin = 0
            RVAGAnteilEin = 0
        End If
        ' The gross reported for the summary sheet includes minijobdifferenz, so a 100 Minijob
        ' under a 175 minimum base reports 175 plus KUG.
        If BgruppeRV <> "0 Kein Beitrag" Then
            'für Summenbogen beitragsführende Sozialversicherung
            RVBruttoGes = lfdbrutto + einmalneu + minijobdifferenz + kugAnteil
            RVBruttoLfd = lfdbrutto + kugAnteil
            RVBruttoEin = einmalneu
            KUGRVBruttoGes = kugAnteil

        Else
            RVBruttoGes = 0
            RVBruttoLfd = 0
            RVBruttoEin = 0
            KUGRVBruttoGes = 0
        End If


        ' All three buckets are cleared first, so only the bucket of the current group holds a
        ' value and the others do not keep earlier results.
        RVvoll = 0
        RVhalb = 0
        RVpauschale = 0

        Select Case BgruppeRV
            Case "1 Voller Beitrag"
                RVvoll = RVANAnteil + RVAGAnteil
            Case "3 Halber Beitrag"
                RVhalb = RVANAnteil + RVAGAnteil
            Case "5 Pausch.Beitrag"
                RVpauschale = RVANAnteil + RVAGAnteil
        End Select


    End Sub


    ''' <summary>
    ''' Mirrors Rv for AV. The differences: there is no Minijob or flat-rate branch, the half group
    ''' is "2 Halber Beitrag", KUG is only KUGFeiertag, and no minijobdifferenz is added. The Form1
    ''' reads are outside a Try, so their exceptions reach the caller.
    ''' </summary>
    Private Sub AV(
                   ByVal BBGAVant As Double, ByVal steuerbrutto As Double,
                   ByVal gleitbrutto As Double, ByVal einmalbrutto As Double,
                   ByVal bisherbrutto As Double, ByVal BBGAVantEinmal As Double, ByVal gleitumlage As Double,
                   ByVal geringbrutto As Double, ByVal geringbruttomax As Double, ByVal gleitbruttoRVAN As Double,
                   ByVal besitz As Boolean)


        Dim AVsatzAG As Double
        Dim AVsatzAN As Double
        Dim BgruppeAVAN As Double
        Dim BgruppeAVAG As Double
        Dim BgruppeAVSATZ As Double
        Dim anteilAN As Double
        Dim anteilAG As Double
        Dim anteilzusatz As Double
        Dim anteilzusatzag As Double
        Dim anteilGleitumlage As Double
        Dim anteilzusatz1 As Double
        Dim einmalgering As Double
        Dim einmallauf As Double
        Dim kurzAnteil As Double
        Dim BgruppeAV As String = Form1.Test1DataSet.Personalstamm.Item(index).BgruppeAV
        Dim jahrNeu As Integer = Form1.AbrechnungDateTimePicker.Value.Year
        Dim monatNeu As Integer = Form1.AbrechnungDateTimePicker.Value.Month
        ' Only the holiday KUG amount enters AV. It is capped against BBGAVant in the same way as
        ' in Rv.
        Dim kugAnteil As Double = Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag
        'steuerbrutto ist das SV-Brutto
        Dim lfdbrutto As Double = steuerbrutto
        If lfdbrutto > BBGAVant Then
            lfdbrutto = BBGAVant
        End If
        'Übersteigt das SV-Brutto die BBG, darf kein KUG hinzugerechnet werden
        If kugAnteil > 0 Then
            If lfdbrutto = BBGAVant Then
                kugAnteil = 0
            Else
                If BBGAVant - lfdbrutto < kugAnteil Then
                    kugAnteil = BBGAVant - lfdbrutto
                End If
            End If
        End If
        ' This fits the one-off payment into the remaining annual AV ceiling, with the same rule
        ' and example as in Rv.
        Dim lfdminusbisher As Double = BBGAVantEinmal - lfdbrutto - bisherbrutto

        Dim einmalneu As Double
        If lfdminusbisher <= 0 Then
            einmalneu = 0
        Else
            If lfdminusbisher < einmalbrutto Then
                einmalneu = lfdminusbisher
            Else
                einmalneu = einmalbrutto
            End If
        End If
        'Bgruppe sverhalt/gesetz. VG
        Select Case jahrNeu
            Case 2022
                AVsatzAG = 1.2
                AVsatzAN = 1.2
                BgruppeAVSATZ = 1.2
            Case 2023
                AVsatzAG = 1.3
                AVsatzAN = 1.3
                BgruppeAVSATZ = 1.3
        End Select

        'Wert für Arbeitnehmer BgruppeAV
        'Wert für Arbeitgeber BgruppeAV
        Select Case BgruppeAV
            Case "0 Kein Beitrag"
                BgruppeAVAG = 0
                BgruppeAVAN = 0
            Case "1 Voller Beitrag"
                BgruppeAVAG = AVsatzAG
                BgruppeAVAN = AVsatzAN
            Case "2 Halber Beitrag"
                BgruppeAVAG = 0
                BgruppeAVAN = BgruppeAVSATZ
        End Select
        Select Case BgruppeAV
            Case "0 Kein Beitrag"
                anteilAN = 0
                anteilAG = 0
                gleitbrutto = 0
                gleitumlage = 0
                gleitbruttoRVAN = 0
            Case "1 Voller Beitrag", "2 Halber Beitrag"
                ' Example for full rates in 2023 with 3000 running gross: 3000 * 1.3 / 100 = 39.00
                ' for each side.
                If gleitbrutto = 0 Then
                    anteilAN = myRound(lfdbrutto * BgruppeAVAG, 3)
                    anteilAN = myRound(anteilAN / 100, 2)

                    anteilzusatz = myRound(einmalneu * BgruppeAVAG, 3)
                    anteilzusatz = myRound(anteilzusatz / 100, 2)


                    anteilAG = myRound(lfdbrutto * BgruppeAVAN, 3)
                    anteilAG = myRound(anteilAG / 100, 2)

                    anteilzusatzag = myRound(einmalneu * BgruppeAVAN, 3)
                    anteilzusatzag = myRound(anteilzusatzag / 100, 2)


                Else

                    'Hochrechnung wegen Jahresgrenze AVAN
                    anteilAN = myRound(gleitbrutto * BgruppeAVAN, 3)
                    anteilAN = myRound(anteilAN / 100, 2) * 2

                    anteilAG = myRound((lfdbrutto + einmalbrutto) * BgruppeAVAN, 3)
                    anteilAG = myRound(anteilAG / 100, 2)
                    If myRound(anteilAN - anteilAG, 2) < 0 Then
                        anteilAG = anteilAN
                        anteilAN = 0
                    Else
                        If BgruppeAV = "1 Voller Beitrag" Then
                            anteilAN = myRound(anteilAN - anteilAG, 2)
                        Else
                            anteilAN = 0
                        End If
                    End If
                    'Hochrechnung wegen Jahresgrenze AVAN AG wg. Besitzstand
                    If Not (besitz) Then
                        anteilAN = 0
                        anteilAN = myRound(gleitbruttoRVAN * BgruppeAVAG / 100, 2)
                        anteilAG = 0
                        If BgruppeAVAG = 0 Then
                            anteilAG = myRound(gleitbrutto * BgruppeAVAN / 100, 2) * 2
                            anteilAN = myRound(gleitbruttoRVAN * BgruppeAVAN / 100, 2)
                            anteilAG = anteilAG - anteilAN
                            anteilAN = 0
                        Else
                            anteilAG = myRound(gleitbrutto * BgruppeAVAN / 100, 2) * 2
                        End If
                        anteilAG = anteilAG - anteilAN


                        'hochgerechnet
                        anteilGleitumlage = myRound(gleitumlage * BgruppeAVAN, 3)
                        anteilGleitumlage = myRound(anteilGleitumlage / 100, 2) * 2


                        'anteilzusatz
                        anteilzusatz1 = myRound(lfdbrutto * BgruppeAVAN, 3)
                        anteilzusatz1 = myRound(anteilzusatz1 / 100, 2)

                        If myRound(anteilGleitumlage - anteilzusatz1, 2) < 0 Then
                            anteilzusatz1 = anteilGleitumlage
                            anteilGleitumlage = 0
                        Else
                            If BgruppeAV = "1 Voller Beitrag" Then
                                anteilGleitumlage = myRound(anteilGleitumlage - anteilzusatz1, 2)
                            Else
                                anteilGleitumlage = 0
                            End If
                        End If

                        'keine Errechnung Gleitumlage für alle
                        anteilGleitumlage = 0
                        anteilzusatz1 = 0

                    End If
                End If
                'kug wieder
                kurzAnteil = myRound(kugAnteil * (BgruppeAVAN + BgruppeAVAG), 3)
                kurzAnteil = myRound(kurzAnteil / 100, 2)
                ' With a geringbrutto, the shares are recomputed with the same
                ' einmalgering/einmallauf split as in Rv. Here each product is rounded to three
                ' places before dividing by 100.
                If geringbrutto > 0 Then
                    anteilAN = 0
                    anteilzusatz = 0
                    anteilAG = 0
                    anteilzusatzag = 0

                    If einmalneu > 0 Then
                        Dim geringdifferenz As Double = geringbruttomax - geringbrutto
                        If einmalneu <= geringdifferenz Then
                            einmalgering = einmalneu
                        Else
                            einmalgering = geringdifferenz
                            einmallauf = einmalneu - geringdifferenz
                        End If
                    End If


                    anteilAG = myRound(geringbrutto * (BgruppeAVAN + BgruppeAVAG), 3)
                    anteilAG = myRound(anteilAG / 100, 2)

                    anteilzusatzag = myRound(einmalgering * (BgruppeAVAN + BgruppeAVAG), 3)
                    anteilzusatzag = myRound(anteilzusatzag / 100, 2)

                    anteilzusatz = myRound(einmallauf * BgruppeAVAG, 3)
                    anteilzusatz = myRound(anteilzusatz / 100, 2)
                    Dim zusatzgering As Double = myRound(einmallauf * BgruppeAVAN, 3)
                    zusatzgering = myRound(zusatzgering / 100, 2)
                    anteilzusatzag = anteilzusatzag + zusatzgering


                End If
        End Select

        'Ende AV
        AVANAnteil = anteilAN + anteilzusatz
        AVANAnteilLfd = anteilAN
        AVANAnteilEin = anteilzusatz

        AVAGAnteil = anteilAG + anteilzusatzag + kurzAnteil
        AVAGAnteilLfd = anteilAG + kurzAnteil
        AVAGAnteilEin = anteilzusatzag

        AVGleitbrutto = gleitbrutto
        AVGleitLfd = gleitumlage
        AVGleitEin = gleitbrutto - gleitumlage

        ' The reported percentages carry the crossed rates, matching how the shares were charged.
        AVAGproz = BgruppeAVAN
        AVANproz = BgruppeAVAG

        ' In the Gleitzone, the running parts take the zeroed Gleitumlage values and the one-off
        ' parts end as 0, while AVANAnteil and AVAGAnteil keep the totals.
        If gleitbrutto > 0 Then
            AVANAnteilLfd = anteilGleitumlage
            AVAGAnteilLfd = anteilzusatz1
            AVANAnteilEin = anteilAN - anteilGleitumlage
            AVAGAnteilEin = anteilAG - anteilzusatz1
            AVANAnteilEin = 0
            AVAGAnteilEin = 0
        End If
        'für Summenbogen beitragsführende Sozialversicherungen
        If BgruppeAV <> "0 Kein Beitrag" Then
            ' Unlike RVBruttoGes, no minijobdifferenz is added here. A "0 Kein Beitrag" row
            ' reports 0 gross.
            AVBruttoGes = lfdbrutto + einmalneu + kugAnteil
            AVBruttoLfd = lfdbrutto + kugAnteil
            AVBruttoEin = einmalneu
            KUGAVBruttoGes = kugAnteil

        Else
            AVBruttoGes = 0
            AVBruttoLfd = 0
            AVBruttoEin = 0
            KUGAVBruttoGes = 0
        End If

        AVvoll = 0
        AVhalb = 0

        Select Case BgruppeAV
            Case "1 Voller Beitrag"
                AVvoll = AVANAnteil + AVAGAnteil
            Case "2 Halber Beitrag"
                AVhalb = AVANAnteil + AVAGAnteil
        End Select

    End Sub


End Class
