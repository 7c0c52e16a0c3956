' Computes the care-insurance contributions and the flat-rate wage tax with its Soli and church
' tax for the employee row at index in one payroll month. Results are written into class fields,
' not returned. PV takes the capped pay bases from its caller and reads the contribution groups
' and KUG figures from the Personalstamm row. It then picks percentage rates by year and the
' Sachsen flag and splits employee and employer shares for current pay, one-off pay, the VB base
' and the KUG base. Pauschalversteuerung reads the flat-tax bases from the same row and taxes each
' base per side. Both need index pointing at the right row before they are called.
Imports System.Math
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms

Partial Public Class Berechnung

    ''' <summary>
    ''' Every contribution follows the same pattern: base times percentage rounded to 3 places, then
    ''' divided by 100 and rounded to cents. Employee parts are summed into PVANAnteil*, employer
    ''' parts into PVAGAnteil*. The parameters are ByVal, so the resets of gleitbrutto and
    ''' gleitumlage below only affect the fields this method sets.
    ''' </summary>
    Private Sub PV(BBGPVant As Double, steuerbrutto As Double, vbbrutto As Double, gleitbrutto As Double, Sachsen As Boolean, Zuschlag As Boolean, einmalbrutto As Double,
                   bisherbrutto As Double, BBGPVantEinmal As Double, gleitumlage As Double, geringbrutto As Double, geringbruttomax As Double, gleitbruttoKVAN As Double, besitz As Boolean)

        Dim Jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year
        Dim Monat As Integer = Form1.AbrechnungDateTimePicker.Value.Month
        Dim kvb As String = Form1.Test1DataSet.Personalstamm(index).BgruppeKV
        Dim pvb As String = Form1.Test1DataSet.Personalstamm(index).BgruppePV
        Dim pvprivat As Double = Form1.Test1DataSet.Personalstamm(index).PrivatePV
        Dim istGleitzone As Boolean = Form1.Test1DataSet.Personalstamm(index).Gleitzone

        Dim PVarbeit As Double
        Dim PVzuschuss As Double
        Dim PVEinmal As Double
        Dim pvBeitragglEinmalArbeitgeber As Double
        Dim pvBeitragglArbeitgeber As Double
        Dim pvBeitragglLfdArbeitgeber As Double
        Dim pvBeitragglIstArbeitgeber As Double
        Dim pvBeitragglArbeitnehmer As Double
        Dim pvBeitragGleitZuschlag As Double

        Dim pvProzentArbeitnehmer As Double
        Dim pvProzentArbeitgeber As Double
        Dim pvProzentGleitAg As Double

        Dim pvbrutto As Double
        Dim pvbeitragIst As Double
        Dim zuschussbrutto As Double
        Dim einmalvorbrutto As Double
        Dim einmalvorbruttoEnd As Double

        Dim pvBeitragLfdAN As Double
        Dim pvBeitragEinmalAN As Double
        Dim pvBeitragLfdAG As Double
        Dim pvBeitragEinmalAG As Double
        Dim pvBeitragVB As Double
        Dim pvBeitragGleitKVAN As Double
        Dim pvBeitragGleitKVANReduced As Double
        Dim pvBeitragGleitAGReduced As Double
        Dim pvBeitragVollZuschuss As Double
        Dim pvZuschussBetrag As Double
        Dim pvmax As Double
        Dim zmax As Double
        Dim pvBeitragKUGAG As Double

        Dim BBGrest As Double
        Dim geringBeitragEinmal As Double
        Dim einmalvorbruttoReduced As Double
        Dim pvBeitragEinmalReducedAG As Double

        Dim pvBeitragKUG As Double
        Dim KUGGesamt As Double
        Dim KUGKrkgeld As Double

        ' KUGGesamt and KUGKrkgeld are hour counts, used only as the ratio that prorates the KUG
        ' base below.
        KUGGesamt = Form1.Test1DataSet.Personalstamm(index).KUGAusfallStd + Form1.Test1DataSet.Personalstamm(index).KUGKrankStd
        KUGKrkgeld = Form1.Test1DataSet.Personalstamm(index).KUGKrkgeldStd

        'KUGFaktor
        pvBeitragKUG = Form1.Test1DataSet.Personalstamm(index).KUGSollentgelt - Form1.Test1DataSet.Personalstamm(index).KUGIstentgelt
        ' 80 % of the gap between target and actual pay, e.g. Soll 3000 and Ist 1000 give 2000 *
        ' 80 / 100 = 1600.00.
        pvBeitragKUG = myRound(pvBeitragKUG / 100 * 80, 2)

        ' When both hour counts are positive, the base is prorated. For example, 1600 with 60 and
        ' 20 hours gives 1600 * 60 / 80 = 1200.00. With zero hours on either side the base stays
        ' whole, and the ratio never divides by zero.
        If KUGGesamt > 0 And KUGKrkgeld > 0 Then
            pvBeitragKUG = myRound(pvBeitragKUG * KUGGesamt / (KUGGesamt + KUGKrkgeld), 2)
        End If

        pvBeitragKUG = pvBeitragKUG + Form1.Test1DataSet.Personalstamm(index).KUGFeiertag

        pvbrutto = steuerbrutto
        pvbeitragIst = vbbrutto
        ' A VB base of 169.75 or less counts as 0, so it adds no contribution and no PV gross.
        If pvbeitragIst <= 169.75 Then
            pvbeitragIst = 0
        End If
        zuschussbrutto = steuerbrutto

        ' Current pay is capped at BBGPVant first, and the KUG base may only fill what is left
        ' under that ceiling. At pay 4500 with a ceiling of 5000, a KUG base of 1200 shrinks to
        ' 500. At the ceiling it becomes 0.
        If pvbrutto > BBGPVant Then pvbrutto = BBGPVant
        If pvBeitragKUG > 0 Then
            If pvbrutto = BBGPVant Then
                pvBeitragKUG = 0
            ElseIf BBGPVant - pvbrutto < pvBeitragKUG Then
                pvBeitragKUG = BBGPVant - pvbrutto
            End If
        End If
        If pvbeitragIst > BBGPVant Then pvbeitragIst = BBGPVant

        ' The one-off base is limited to the room left under BBGPVantEinmal after this month's
        ' capped pay and the earlier pay in bisherbrutto. For example, 10000 - 3000 - 5000 leaves
        ' 2000, so a one-off of 3000 counts only 2000. Room of zero or less yields 0.
        einmalvorbrutto = BBGPVantEinmal - pvbrutto - bisherbrutto
        If einmalvorbrutto <= 0 Then
            einmalvorbruttoEnd = 0
        ElseIf einmalvorbrutto < einmalbrutto Then
            einmalvorbruttoEnd = einmalvorbrutto
        Else
            einmalvorbruttoEnd = einmalbrutto
        End If

        ' Rates are set only for 2022 and 2023. In any other year every rate stays 0, so every
        ' contribution below comes out 0. From July 2023 the total rate is 3.4 % and the
        ' surcharge 0.6 %.
        If Jahr = 2022 OrElse Jahr = 2023 Then
            PVarbeit = 1.525
            PVzuschuss = 1.525
            PVEinmal = 2.025
            pvBeitragglEinmalArbeitgeber = 1.025
            pvBeitragglArbeitgeber = 0.7625
            pvBeitragglLfdArbeitgeber = 0.7625
            pvBeitragglIstArbeitgeber = 1.0125
            pvBeitragglArbeitnehmer = 0.5125
            pvBeitragGleitZuschlag = 0.35 '(1.05 / 2)
            If Jahr = 2023 And Monat >= 7 Then
                PVarbeit = 1.7
                PVzuschuss = 1.7
                PVEinmal = 2.2
                pvBeitragglEinmalArbeitgeber = 1.2
                pvBeitragglArbeitgeber = 0.85
                pvBeitragglLfdArbeitgeber = 0.85
                pvBeitragglIstArbeitgeber = 1.1
                pvBeitragglArbeitnehmer = 0.6
                pvBeitragGleitZuschlag = 0.6
            End If
        End If

        ' Only the percentages are chosen here. With Sachsen set, the employer and employee rates
        ' are taken from other rate variables than without it. pvProzentGleitAg is the half rate
        ' later doubled in the gleitbrutto branch.
        Select Case pvb
            Case "0 Kein Beitrag"
                If Sachsen = True Then
                    pvProzentArbeitgeber = pvBeitragglEinmalArbeitgeber
                    pvProzentArbeitnehmer = PVEinmal
                Else
                    pvProzentArbeitgeber = PVzuschuss
                    pvProzentArbeitnehmer = PVarbeit
                End If
            Case "1 Voller Beitrag"
                If Sachsen = True Then
                    pvProzentArbeitgeber = pvBeitragglEinmalArbeitgeber
                    pvProzentArbeitnehmer = PVEinmal
                    pvProzentGleitAg = PVarbeit
                    ' For a Sachsen employee with Gleitzone set and besitz false, the half rate
                    ' and the employer rate change again.
                    If istGleitzone And Not besitz Then
                        pvProzentGleitAg = PVEinmal
                        pvProzentArbeitgeber = PVzuschuss
                    End If
                Else
                    pvProzentArbeitgeber = PVzuschuss
                    pvProzentArbeitnehmer = PVarbeit
                    pvProzentGleitAg = PVarbeit
                End If
            Case "2 Halber Beitrag"
                If Sachsen = True Then
                    pvProzentArbeitgeber = pvBeitragglArbeitnehmer
                    pvProzentArbeitnehmer = pvBeitragglIstArbeitgeber
                    pvProzentGleitAg = pvBeitragglArbeitgeber
                Else
                    pvProzentArbeitgeber = pvBeitragglLfdArbeitgeber
                    pvProzentArbeitnehmer = pvBeitragglArbeitgeber
                    pvProzentGleitAg = pvBeitragglArbeitgeber
                End If
        End Select

        ' Without Zuschlag the surcharge rate is 0, so every later base times (rate + surcharge)
        ' carries the plain rate only.
        If Zuschlag = False Then
            pvBeitragGleitZuschlag = 0.0
        End If
        Select Case pvb
            Case "0 Kein Beitrag"
                ' Without contributions nothing is reported as gleitbrutto, and the employee pays
                ' nothing. An employer amount appears only through an AGZuschuss flag.
                gleitbrutto = 0
                gleitumlage = 0
                pvBeitragLfdAN = 0
                ' A Minijob row zeroes every rate. Exit Select leaves the case early, so all
                ' amounts and reported percentages end as 0.
                If Form1.Test1DataSet.Personalstamm(index).Minijob = True Then
                    pvBeitragLfdAG = 0
                    pvProzentArbeitgeber = 0
                    pvProzentArbeitnehmer = 0
                    pvBeitragGleitZuschlag = 0
                    Exit Select

                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss = True And Sachsen = False Then
                    ' The subsidy is the employer rate on zuschussbrutto. It is capped by half of
                    ' PrivatePV and by the rate on BBGPVant, whichever is lower. For example, 4000
                    ' at 1.7 gives 68.00, and a PrivatePV of 120 caps it at 60.00. The amount
                    ' counts both as PVAGZuschuss and in the employer totals.
                    pvmax = myRound(BBGPVant * pvProzentArbeitgeber, 3)
                    pvmax = myRound(pvmax / 100, 2)
                    zmax = myRound(pvprivat / 2, 2)         'Pauschbetrag -pv-Beiträge
                    pvBeitragLfdAG = myRound(zuschussbrutto * PVzuschuss, 3)
                    pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)
                    If pvBeitragLfdAG > zmax Then pvBeitragLfdAG = zmax
                    If pvBeitragLfdAG > pvmax Then pvBeitragLfdAG = pvmax
                    pvZuschussBetrag = pvBeitragLfdAG
                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss = True And Sachsen = True Then
                    pvmax = myRound(BBGPVant * pvBeitragglEinmalArbeitgeber, 3)
                    pvmax = myRound(pvmax / 100, 2)
                    zmax = myRound(pvprivat / 2, 2)         'Pauschbetrag -pv-Beiträge
                    pvBeitragLfdAG = myRound(zuschussbrutto * pvBeitragglEinmalArbeitgeber, 3)
                    pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)
                    If pvBeitragLfdAG > zmax Then pvBeitragLfdAG = zmax
                    If pvBeitragLfdAG > pvmax Then pvBeitragLfdAG = pvmax
                    pvZuschussBetrag = pvBeitragLfdAG
                End If
            Case "1 Voller Beitrag", "2 Halber Beitrag"
                ' For a voluntarily insured employee the else branch bills nothing against pay.
                ' Only the full rate on the ceiling and the employer share of it are reported.
                If kvb <> "9 Freiw. Vers." Then
                    ' No gleitbrutto means the regular split. The employee pays their rate plus
                    ' surcharge and the employer pays its rate, each on current pay and on the
                    ' capped one-off base.
                    If gleitbrutto = 0 Then
                        pvBeitragLfdAN = myRound(pvbrutto * (pvProzentArbeitnehmer + pvBeitragGleitZuschlag), 3)
                        pvBeitragLfdAN = myRound(pvBeitragLfdAN / 100, 2)

                        pvBeitragEinmalAN = myRound(einmalvorbruttoEnd * (pvProzentArbeitnehmer + pvBeitragGleitZuschlag), 3)
                        pvBeitragEinmalAN = myRound(pvBeitragEinmalAN / 100, 2)

                        pvBeitragLfdAG = myRound(pvbrutto * pvProzentArbeitgeber, 3)
                        pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)

                        pvBeitragEinmalAG = myRound(einmalvorbruttoEnd * pvProzentArbeitgeber, 3)
                        pvBeitragEinmalAG = myRound(pvBeitragEinmalAG / 100, 2)

                    Else
                        ' The total is taken as the half rate on gleitbrutto doubled. The employer
                        ' share is based on full pay plus the uncapped einmalbrutto. The employee
                        ' keeps the rest plus the surcharge. If the total is below the employer
                        ' share, the employer takes the whole total and the employee pays only the
                        ' surcharge. No separate one-off amounts arise on this path.
                        pvBeitragGleitKVAN = myRound(gleitbrutto * pvBeitragGleitZuschlag, 3)
                        pvBeitragGleitKVAN = myRound(pvBeitragGleitKVAN / 100, 2)

                        pvBeitragLfdAN = myRound(gleitbrutto * pvProzentGleitAg, 3)
                        pvBeitragLfdAN = myRound(pvBeitragLfdAN / 100, 2) * 2

                        pvBeitragLfdAG = myRound((pvbrutto + einmalbrutto) * pvProzentArbeitgeber, 3)
                        pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)

                        If myRound(pvBeitragLfdAN - pvBeitragLfdAG, 2) < 0 Then
                            'm.s. steuerabzug immer ganze centbeträge
                            pvBeitragLfdAG = pvBeitragLfdAN
                            pvBeitragLfdAN = pvBeitragGleitKVAN
                        Else
                            pvBeitragLfdAN = myRound(pvBeitragLfdAN + pvBeitragGleitKVAN - pvBeitragLfdAG, 2)
                        End If
                        ' Without besitz the shares are recomputed. The employee pays the half
                        ' rate on gleitbruttoKVAN plus the surcharge on gleitbrutto. The employer
                        ' pays double its rate on gleitbrutto minus the employee's base share.
                        If Not besitz Then
                            ' ANpv - Anteil
                            pvBeitragGleitKVAN = myRound(gleitbrutto * pvBeitragGleitZuschlag / 100, 2)
                            pvBeitragLfdAN = myRound(gleitbruttoKVAN * pvProzentGleitAg / 100, 2)
                            pvBeitragLfdAN = pvBeitragLfdAN + pvBeitragGleitKVAN

                            pvBeitragLfdAG = 0
                            pvBeitragLfdAG = myRound(gleitbrutto * pvProzentArbeitgeber / 100, 2) * 2

                            pvBeitragLfdAG = pvBeitragLfdAG - pvBeitragLfdAN + pvBeitragGleitKVAN
                        End If

                        pvBeitragGleitKVAN = myRound(gleitumlage * pvBeitragGleitZuschlag, 3)
                        pvBeitragGleitKVAN = myRound(pvBeitragGleitKVAN / 100, 2)

                        pvBeitragGleitKVANReduced = myRound(gleitumlage * pvProzentGleitAg, 3)
                        pvBeitragGleitKVANReduced = myRound(pvBeitragGleitKVANReduced / 100, 2) * 2

                        pvBeitragGleitAGReduced = myRound(pvbrutto * pvProzentArbeitgeber, 3)
                        pvBeitragGleitAGReduced = myRound(pvBeitragGleitAGReduced / 100, 2)

                        If myRound(pvBeitragGleitKVANReduced - pvBeitragGleitAGReduced, 2) < 0 Then
                            pvBeitragGleitAGReduced = pvBeitragGleitKVANReduced
                            pvBeitragGleitKVANReduced = pvBeitragGleitKVAN
                        Else
                            pvBeitragGleitKVANReduced = myRound(pvBeitragGleitKVANReduced + pvBeitragGleitKVAN - pvBeitragGleitAGReduced, 2)
                        End If

                        pvBeitragGleitKVANReduced = 0
                        pvBeitragGleitAGReduced = 0
                    End If
                Else
                    ' PVFreiwillig holds all rates plus surcharge on BBGPVant. The employer part,
                    ' based on the ceiling rather than on pay, goes to both PVAGZuschuss and the
                    ' employer totals.
                    pvBeitragVollZuschuss = myRound(BBGPVant * (pvProzentArbeitnehmer + pvProzentArbeitgeber + pvBeitragGleitZuschlag), 3)
                    pvBeitragVollZuschuss = myRound(pvBeitragVollZuschuss / 100, 2)

                    pvBeitragLfdAG = myRound(BBGPVant * pvProzentArbeitgeber, 3)
                    pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)
                    pvZuschussBetrag = pvBeitragLfdAG
                End If

                ' The employer carries both rates on the KUG base with no surcharge, and this
                ' amount is added to the employer totals only.
                pvBeitragKUGAG = myRound(pvBeitragKUG * (pvProzentArbeitgeber + pvProzentArbeitnehmer), 3)
                pvBeitragKUGAG = myRound(pvBeitragKUGAG / 100, 2)

                ' A positive geringbrutto discards the split above. The employer pays all rates
                ' plus surcharge on geringbrutto, and on the one-off base up to geringbruttomax -
                ' geringbrutto. Any one-off excess is split normally. For example, a max of 500,
                ' geringbrutto 400 and a one-off of 300 give 100 borne by the employer alone and
                ' 200 shared.
                If geringbrutto > 0 Then
                    pvBeitragLfdAN = 0
                    pvBeitragEinmalAN = 0
                    pvBeitragLfdAG = 0
                    pvBeitragEinmalAG = 0

                    If einmalvorbruttoEnd > 0 Then
                        BBGrest = geringbruttomax - geringbrutto
                        If einmalvorbruttoEnd <= BBGrest Then
                            geringBeitragEinmal = einmalvorbruttoEnd
                        Else
                            geringBeitragEinmal = BBGrest
                            einmalvorbruttoReduced = einmalvorbruttoEnd - BBGrest
                        End If
                    End If

                    pvBeitragLfdAG = myRound(geringbrutto * (pvProzentArbeitgeber + pvProzentArbeitnehmer + pvBeitragGleitZuschlag), 3)
                    pvBeitragLfdAG = myRound(pvBeitragLfdAG / 100, 2)

                    pvBeitragEinmalAG = myRound(geringBeitragEinmal * (pvProzentArbeitgeber + pvProzentArbeitnehmer + pvBeitragGleitZuschlag), 3)
                    pvBeitragEinmalAG = myRound(pvBeitragEinmalAG / 100, 2)

                    pvBeitragEinmalAN = myRound(einmalvorbruttoReduced * (pvProzentArbeitnehmer + pvBeitragGleitZuschlag), 3)
                    pvBeitragEinmalAN = myRound(pvBeitragEinmalAN / 100, 2)

                    pvBeitragEinmalReducedAG = myRound(einmalvorbruttoReduced * pvProzentArbeitgeber, 3)
                    pvBeitragEinmalReducedAG = myRound(pvBeitragEinmalReducedAG / 100, 2)
                    pvBeitragEinmalAG = pvBeitragEinmalAG + pvBeitragEinmalReducedAG
                End If
        End Select

        ' Only a full-contribution employee pays all rates plus surcharge on the VB base, booked
        ' on the employee side. For other groups the VB base is cleared so it stays out of the PV
        ' gross.
        If vbbrutto > 0 Then
            Select Case pvb
                Case "1 Voller Beitrag"
                    pvBeitragVB = myRound(pvbeitragIst * (pvProzentArbeitnehmer + pvProzentArbeitgeber + pvBeitragGleitZuschlag), 3)
                    pvBeitragVB = myRound(pvBeitragVB / 100, 2)

                Case Else
                    pvbeitragIst = 0
            End Select

        End If

        'FÜR PVA
        PVANAnteil = pvBeitragLfdAN + pvBeitragEinmalAN + pvBeitragVB
        PVANAnteilLfd = pvBeitragLfdAN + pvBeitragVB
        PVANAnteilEin = pvBeitragEinmalAN
        PVAGAnteil = pvBeitragLfdAG + pvBeitragEinmalAG + pvBeitragKUGAG
        PVAGAnteilLfd = pvBeitragLfdAG + pvBeitragKUGAG
        PVAGAnteilEin = pvBeitragEinmalAG
        PVGleitbrutto = gleitbrutto
        PVGleitLfd = gleitumlage
        PVGleitEin = gleitbrutto - gleitumlage
        ' In a month with only a VB base, the whole rate is reported on the employee side and 0
        ' for the employer, matching where pvBeitragVB was booked.
        If vbbrutto > 0 And pvb = "1 Voller Beitrag" And steuerbrutto = 0 Then
            PVAGproz = 0
            PVANproz = pvProzentArbeitnehmer + pvProzentArbeitgeber + pvBeitragGleitZuschlag
        Else
            PVAGproz = pvProzentArbeitgeber
            PVANproz = pvProzentArbeitnehmer + pvBeitragGleitZuschlag
        End If

        PVAGZuschuss = pvZuschussBetrag
        PVFreiwillig = pvBeitragVollZuschuss
        If gleitbrutto > 0 Then
            PVANAnteilLfd = pvBeitragGleitKVANReduced
            PVAGAnteilLfd = pvBeitragGleitAGReduced
            PVANAnteilEin = (pvBeitragLfdAN - pvBeitragGleitKVANReduced)
            PVAGAnteilEin = (pvBeitragLfdAG - pvBeitragGleitAGReduced)
            PVANAnteilEin = 0
            PVAGAnteilEin = 0
        End If

        ' PV gross is reported only when contributions are due and health insurance is not
        ' voluntary. It includes the capped current pay, one-off, VB and KUG bases.
        If pvb <> "0 Kein Beitrag" And kvb <> "9 Freiw. Vers." Then
            PVBruttoGes = pvbrutto + einmalvorbruttoEnd + pvbeitragIst + pvBeitragKUG
            PVBruttoLfd = pvbrutto + pvbeitragIst + pvBeitragKUG
            PVBruttoEin = einmalvorbruttoEnd
            KUGPVBruttoGes = pvBeitragKUG

        Else
            PVBruttoGes = 0
            PVBruttoLfd = 0
            PVBruttoEin = 0
            KUGPVBruttoGes = 0
        End If

        ' The month's total lands in exactly one group field, or in neither for no contribution or
        ' for full contributions with voluntary health insurance.
        PVvoll = 0
        PVhalb = 0

        Select Case pvb
            Case "1 Voller Beitrag"
                If kvb = "9 Freiw. Vers." Then
                    Exit Select
                Else
                    PVvoll = PVANAnteil + PVAGAnteil
                End If
            Case "2 Halber Beitrag"
                PVhalb = PVANAnteil + PVAGAnteil
        End Select

    End Sub

    ''' <summary>
    ''' Each flat-tax base is taxed separately for employee and employer: 15 % for Fahrgeld and
    ''' JobTicket, 25 % for Aushilfe and Beihilfe, 20 % for DV. Soli and church tax are then taken
    ''' from that tax amount.
    ''' </summary>
    Private Sub Pauschalversteuerung()
        Dim PauschSteuer As Double = 15
        Dim PauschSteuerAushilfe As Double = 25
        Dim PauschSteuerDV As Double = 20
        Dim SoliPauSt As Double = 5.5

        ' The company's Firmennummer decides whether church tax uses the company-wide setting or
        ' the employee's own Kirchensteuer.
        Dim KiStPauschal As Boolean = Form1.dicPauKistVV(Form1.Test1DataSet.Personalstamm(index).Firmennummer)
        Dim SteuerPau As Double
        If KiStPauschal = True Then
            ' The first character of the setting string is converted to a number and used as the
            ' church-tax percentage. If it is neither company-wide nor Konfession is "--", it
            ' stays 0 and no church tax arises.
            SteuerPau = Left(Form1.dicKistVV(Form1.Test1DataSet.Personalstamm(index).Firmennummer), 1)
        ElseIf Form1.Test1DataSet.Personalstamm(index).Konfession <> "--" Then
            SteuerPau = Left(Form1.Test1DataSet.Personalstamm(index).Kirchensteuer, 1)
        End If

        Dim FahrgeldPVAN As Double
        Dim FahrgeldPVAG As Double
        Dim FahrgeldPVANSoli As Double
        Dim FahrgeldPVAGSoli As Double
        Dim FahrgeldPVANkist As Double
        Dim FahrgeldPVAGkist As Double
        Dim AushilfePVAN As Double
        Dim AushilfePVAG As Double
        Dim AushilfePVANSoli As Double
        Dim AushilfePVAGSoli As Double
        Dim AushilfePVANkist As Double
        Dim AushilfePVAGkist As Double
        Dim DVPVAN As Double
        Dim DVPVAG As Double
        Dim DVPVANSoli As Double
        Dim DVPVAGSoli As Double
        Dim DVPVANkist As Double
        Dim DVPVAGkist As Double

        ' Employee and employer bases are kept apart so each side's tax lands in its own totals.
        Dim Fahrgeld As Double = Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAN + Form1.Test1DataSet.Personalstamm(index).JobTicketPVAN
        Dim FahrgeldAG As Double = Form1.Test1DataSet.Personalstamm(index).FahrgeldPVAG + Form1.Test1DataSet.Personalstamm(index).JobTicketPVAG
        Dim Aushilfe As Double = Form1.Test1DataSet.Personalstamm(index).AushilfePVAN
        Dim AushilfeAG As Double = Form1.Test1DataSet.Personalstamm(index).AushilfePVAG
        Dim BeihilfeAG As Double = Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAG
        Dim Beihilfe As Double = Form1.Test1DataSet.Personalstamm(index).ErhBeihilfePVAN
        Dim dv As Double = Form1.Test1DataSet.Personalstamm(index).DVPVANlfd + Form1.Test1DataSet.Personalstamm(index).DVPVANEin
        Dim dvAG As Double = Form1.Test1DataSet.Personalstamm(index).DVPVAGlfd + Form1.Test1DataSet.Personalstamm(index).DVPVAGEin

        If Fahrgeld > 0 Then
            ' Floor before dividing by 100 cuts to whole cents instead of rounding. For example,
            ' 100.37 * 15 = 1505.55 becomes 15.05. Soli and church tax are then cut the same way
            ' from that 15.05.
            FahrgeldPVAN = myRound(Floor(Fahrgeld * PauschSteuer) / 100, 2)
            FahrgeldPVANSoli = myRound(Floor(FahrgeldPVAN * SoliPauSt) / 100, 2)
            FahrgeldPVANkist = myRound(Floor(FahrgeldPVAN * SteuerPau) / 100, 2)
        End If
        If FahrgeldAG > 0 Then
            FahrgeldPVAG = myRound(Floor(FahrgeldAG * PauschSteuer) / 100, 2)
            FahrgeldPVAGSoli = myRound(Floor(FahrgeldPVAG * SoliPauSt) / 100, 2)
            FahrgeldPVAGkist = myRound(Floor(FahrgeldPVAG * SteuerPau) / 100, 2)
        End If

        ' Aushilfe and Beihilfe share the 25 % rate, so their bases are summed before taxing.
        If AushilfeAG + BeihilfeAG > 0 Then
            AushilfePVAG = myRound(Floor((AushilfeAG + BeihilfeAG) * PauschSteuerAushilfe) / 100, 2)
            AushilfePVAGSoli = myRound(Floor(AushilfePVAG * SoliPauSt) / 100, 2)
            AushilfePVAGkist = myRound(Floor(AushilfePVAG * SteuerPau) / 100, 2)
        End If
        If Aushilfe + Beihilfe > 0 Then
            AushilfePVAN = myRound(Floor((Aushilfe + Beihilfe) * PauschSteuerAushilfe) / 100, 2)
            AushilfePVANSoli = myRound(Floor(AushilfePVAN * SoliPauSt) / 100, 2)
            AushilfePVANkist = myRound(Floor(AushilfePVAN * SteuerPau) / 100, 2)
        End If
        If dv > 0 Then
            DVPVAN = myRound(Floor(dv * PauschSteuerDV) / 100, 2)
            DVPVANSoli = myRound(Floor(DVPVAN * SoliPauSt) / 100, 2)
            DVPVANkist = myRound(Floor(DVPVAN * SteuerPau) / 100, 2)
        End If
        If dvAG > 0 Then
            DVPVAG = myRound(Floor(dvAG * PauschSteuerDV) / 100, 2)
            DVPVAGSoli = myRound(Floor(DVPVAG * SoliPauSt) / 100, 2)
            DVPVAGkist = myRound(Floor(DVPVAG * SteuerPau) / 100, 2)
        End If

        ' With company-wide church tax, all six church-tax amounts are also summed into
        ' pauKistVVGesamt. The per-side church-tax fields below are filled either way.
        If KiStPauschal = True Then pauKistVVGesamt = FahrgeldPVANkist + FahrgeldPVAGkist + AushilfePVANkist + AushilfePVAGkist + DVPVANkist + DVPVAGkist Else pauKistVVGesamt = 0
        pauLstAN = FahrgeldPVAN + AushilfePVAN + DVPVAN
        pauSoliAN = FahrgeldPVANSoli + AushilfePVANSoli + DVPVANSoli
        pauKiStAN = FahrgeldPVANkist + AushilfePVANkist + DVPVANkist
        pauLstAG = FahrgeldPVAG + AushilfePVAG + DVPVAG
        pauSoliAG = FahrgeldPVAGSoli + AushilfePVAGSoli + DVPVAGSoli
        pauKiStAG = FahrgeldPVAGkist + AushilfePVAGkist + DVPVAGkist
    End Sub

End Class
