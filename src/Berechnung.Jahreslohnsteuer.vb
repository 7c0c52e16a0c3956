' Computes German annual wage tax and its add-ons for the employee row Personalstamm(index), with
' the year and month taken from Form1.AbrechnungDateTimePicker. mre4abz derives the wage bases and
' mztabfb the allowances and the splitting divisor kztab. mlstjahr then builds zve using the
' provision allowance from upevp and mvsp, and upmlst applies the year's tariff routine or the
' class 5/6 procedure to it. All steps pass results through shared fields such as zre4, zre4vp,
' zvbez, ztabfb, vsp, x, st, jw and anteil1, so each routine must run after the ones that set the
' fields it reads. upanteil converts annual cent amounts to the pay period lzz; msolz and msonst
' derive the solidarity surcharge, church tax and the tax on one-off payments.
Partial Public Class Berechnung

    ''' <summary>
    ''' Rate that mvsp adds to PVSatzAN for statutory cover in years from 2015.
    ''' </summary>
    Dim KVSatzAN As Double


    ''' <summary>
    ''' Annual wage tax in cents, stored by uplstlzz only when schleifz is 1; schleifz 2 stores into
    ''' jwlstn instead.
    ''' </summary>
    Dim jwlsta As Double
    ''' <summary>
    ''' Derives three bases from the annual totals: zre4 for the tariff, zre4vp for the provision
    ''' allowance and zvbez for pension-type pay. zre4 and zvbez are floored at zero, e.g. zre4j
    ''' 500, zvbezj 0 and fvb 800 give zre4 0 instead of -300.
    ''' </summary>
    Private Sub mre4abz()
        Dim abfs As Double
        ' abfs is subtracted only when kennvmt is 2, so only then does severance stay out of the
        ' contribution base.
        abfs = Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).AbfindungVB
        zre4 = zre4j + zvbezj - fvb - alte - jlfreib + jlhinzu
        If zre4 < 0 Then
            zre4 = 0
        End If

        ' zre4vp ignores fvb, alte, jlfreib and jlhinzu, so it is the gross sum; upevp and mvsp
        ' later cap this same field in place.
        zre4vp = zre4j + zvbezj
        If kennvmt = 2 Then
            zre4vp = zre4j + zvbezj - abfs
        End If

        ' mztabfb uses zvbez both to limit fvbz and to separate pension-type pay from the rest of
        ' zre4.
        zvbez = zvbezj - fvb
        If zvbez < 0 Then
            zvbez = 0
        End If
    End Sub

    ''' <summary>
    ''' Sums the deductions made before the tariff into ztabfb and sets kztab and the child
    ''' allowance kfb; it needs zre4 and zvbez from mre4abz. Example for 2023, class 1, zre4 30000,
    ''' zvbez 0: fvbz becomes 0, anp 1230, PBV 36 and MAXI 0, so ztabfb = 1266.
    ''' </summary>
    Private Sub mztabfb()
        anp = 0
        Dim PBV As Double, MAXI As Double
        Dim Monat As Integer, Jahr As Integer
        Dim EFA As Double
        Dim WK1 As Integer, SAP As Integer, FVBMAX As Integer

        Monat = Form1.AbrechnungDateTimePicker.Value.Month
        Jahr = Form1.AbrechnungDateTimePicker.Value.Year
        ' kfb scales linearly with zkf; for example, zkf 1 in 2023 gives kfb 8952 in classes 1 to
        ' 3 but 4476 in class 4.
        zkf = Form1.Test1DataSet.Personalstamm(index).Kinderfreibetrag

        ' EFA caps the employment lump sum that is added to anp below; a year before 2010 also
        ' falls into the 1000 branch through Is <= 2021.
        Select Case Jahr
            Case 2010, 2011
                EFA = 920
            Case Is <= 2021
                EFA = 1000
            Case 2022
                EFA = 1200
            Case Is >= 2023
                EFA = 1230
        End Select

        ' In every case WK1 is twice SAP, so class 4 gets half the child allowance; FVBMAX enters
        ' ztabfb only in class 2, through MAXI.
        Select Case Jahr
            Case Is <= 2015
                WK1 = 7008
                SAP = 3504
                FVBMAX = 1308
            Case 2016
                WK1 = 7248
                SAP = 3624
                FVBMAX = 1908
            Case 2017
                WK1 = 7356
                SAP = 3678
                FVBMAX = 1908
            Case 2018
                WK1 = 7428
                SAP = 3714
                FVBMAX = 1908
            Case 2019
                WK1 = 7620
                SAP = 3810
                FVBMAX = 1908
            Case 2020
                WK1 = 7812
                SAP = 3906
                FVBMAX = 1908
            Case 2021
                WK1 = 8388
                SAP = 4194
                FVBMAX = 1908
            Case 2022
                WK1 = 8388
                SAP = 4194
                FVBMAX = 4008
            Case 2023
                WK1 = 8952
                SAP = 4476
                FVBMAX = 4260
        End Select


        ' fvbz may not exceed the pension-type pay; e.g. zvbez 800 with fvbz 1000 gives fvbz 800,
        ' so the next step sees zvbez - fvbz = 0 and anp stays 0.
        If zvbez >= 0 AndAlso zvbez < fvbz Then
            fvbz = zvbez
        End If

        ' Classes 1 to 5 get a pension lump sum of at most 102, with a smaller remainder rounded
        ' up; class 6 instead loses fvbz and fvbzso entirely.
        If stkl < 6 Then
            If zvbez > 0 Then
                If zvbez - fvbz < 102 Then
                    anp = Math.Ceiling(zvbez - fvbz)
                Else
                    anp = 102
                End If
            End If
        Else
            fvbz = 0
            fvbzso = 0
        End If

        ' The employment lump sum covers only the part of zre4 above zvbez and is added on top of
        ' any pension lump sum already in anp. Example for 2023: zre4 900 and zvbez 0 give anp =
        ' ceil(0 + 900) = 900.
        If stkl < 6 AndAlso zre4 > zvbez Then
            ' For December 2011, upanp12 changes anp through ByRef and uses a cap of 1000 for
            ' yearly periods (lzz 3) and 1880 for all others.
            If Monat = 12 And Jahr = 2011 Then
                upanp12(anp)
            Else
                If zre4 - zvbez < EFA Then
                    anp = Math.Ceiling(anp + zre4 - zvbez)
                Else
                    anp = anp + EFA
                End If
            End If
        End If

        ' kztab is read by upmlst, the tariff routines and msolz, so it is reset on every run to
        ' keep an earlier class 3 value from carrying over to other classes.
        kztab = 1

        ' Class 6 and any value outside 1 to 5 get neither PBV nor a child allowance.
        Select Case stkl
            Case 1
                PBV = 36
                kfb = zkf * WK1
            Case 2
                MAXI = FVBMAX
                PBV = 36
                kfb = zkf * WK1
            Case 3
                kztab = 2
                PBV = 36
                kfb = zkf * WK1
            Case 4
                PBV = 36
                kfb = zkf * SAP
            Case 5
                PBV = 36
                kfb = 0
            Case Else
                PBV = 0
                kfb = 0
        End Select
        ztabfb = MAXI + anp + PBV + fvbz
    End Sub
    ''' <summary>
    ''' Computes the annual tax st from zre4 less ztabfb and vsp; upevp has to run first because it
    ''' sets vsp. With kennvmt 1, vmt and vkapa are taxed by the fifth rule: one fifth of them is
    ''' added to the ordinary income and the extra tax is multiplied by five.
    ''' </summary>
    Private Sub mlstjahr()
        Call upevp()
        If kennvmt <> 1 Then
            zve = zre4 - ztabfb - vsp
            Call upmlst()
        Else
            Dim UJLST As Double
            ' Example: an ordinary zve of 30000 with vmt + vkapa of 10000 gives UJLST as the tax
            ' on 30000 and st as the tax on 32000; the result is (st - UJLST) * 5 + UJLST.
            zve = zre4 - ztabfb - vsp - vmt - vkapa
            ' A negative ordinary part is offset by adding vmt and vkapa back, and the tax on one
            ' fifth of the sum is multiplied by five; e.g. zve -2000 with vmt 10000 gives five
            ' times the tax on 1600.
            If zve < 0 Then
                zve = (zve + vmt + vkapa) / 5
                Call upmlst()
                st = st * 5
            Else
                Call upmlst()
                UJLST = st
                zve = zve + (vmt + vkapa) / 5
                Call upmlst()
                st = (st - UJLST) * 5 + UJLST
            End If
        End If
    End Sub
    ''' <summary>
    ''' Applies the same rounding rule as the general EFA branch: a remainder below the cap is
    ''' rounded up, otherwise the full cap is added.
    ''' </summary>
    Private Sub upanp12(ByRef anp As Double)
        If lzz = 3 Then
            If zre4 - zvbez < 1000 Then
                anp = Math.Ceiling(anp + zre4 - zvbez)
            Else
                anp = anp + 1000
            End If
        Else
            If zre4 - zvbez < 1880 Then
                anp = Math.Ceiling(anp + zre4 - zvbez)
            Else
                anp = anp + 1880
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the pension part vsp1 and the lump-sum variant vsp2, has mvsp compute vsp, and then
    ''' keeps the larger of vsp and ceil(vsp1 + vsp2). mlstjahr calls it first because mvsp adds
    ''' vsp1 and relies on zre4vp already being capped here.
    ''' </summary>
    Private Sub upevp()
        Dim EVPMAX As Double, pvsn As Integer, idx As Integer
        Dim BBGRValt As Double, BBGKVPValt As Double, TBSalt As Double, RVSatzalt As Double
        ' Year-indexed values are set only for 2010 to 2014; from 2015 the fields BBGRV, TBSVorv
        ' and RVSatzAN are used instead.
        idx = Form1.AbrechnungDateTimePicker.Value.Year
        Select Case idx
            Case 2010
                BBGRValt = 55800
                BBGKVPValt = 66000
                TBSalt = 0.4
                RVSatzalt = 0.0995
            Case 2011
                BBGRValt = 57600
                BBGKVPValt = 66000
                TBSalt = 0.44
                RVSatzalt = 0.0995
            Case 2012
                BBGRValt = 57600
                BBGKVPValt = 67200
                TBSalt = 0.48
                RVSatzalt = 0.098
            Case 2013
                BBGRValt = 58800
                BBGKVPValt = 69600
                TBSalt = 0.52
                RVSatzalt = 0.0945
            Case 2014
                BBGRValt = 60000
                BBGKVPValt = 71400
                TBSalt = 0.56
                RVSatzalt = 0.0945
        End Select
        ' pvsn 0 and 1 both mean a full pension contribution, told apart by BBGOst, which picks
        ' the cap before 2015; any other BgruppeRV text gives pvsn 2 and vsp1 = 0. From 2015, pvsn
        ' 0 and 1 are treated the same.
        If Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And Form1.Test1DataSet.Personalstamm(index).BBGOst = True Then
            pvsn = 1
        ElseIf Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And Form1.Test1DataSet.Personalstamm(index).BBGOst = False Then
            pvsn = 0
        Else
            pvsn = 2
        End If

        If idx <= 2014 Then
            If pvsn = 0 Then
                If zre4vp > BBGKVPValt Then
                    zre4vp = BBGKVPValt
                End If

                ' Multiplying by 100, flooring and dividing again drops everything after the cent,
                ' e.g. 1234.567 becomes 1234.56.
                vsp1 = Math.Floor(TBSalt * zre4vp * RVSatzalt * 100) / 100

            ElseIf pvsn = 1 Then
                If zre4vp > BBGRValt Then
                    zre4vp = BBGRValt
                End If
                vsp1 = Math.Floor(TBSalt * zre4vp * RVSatzalt * 100) / 100
            Else
                vsp1 = 0
            End If
        End If

        If idx >= 2015 Then
            If pvsn <= 1 Then
                If zre4vp > BBGRV Then
                    zre4vp = BBGRV
                End If
                vsp1 = Math.Floor(TBSVorv * zre4vp * RVSatzAN * 100) / 100
            Else
                vsp1 = 0
            End If
        End If

        ' vsp2 is 12 percent of the capped zre4vp, limited to 3000 in class 3 and 1900 otherwise;
        ' e.g. zre4vp 20000 gives 2400, which is cut to 1900 outside class 3.
        vsp2 = Math.Floor(0.12 * zre4vp * 100) / 100
        If stkl = 3 Then
            EVPMAX = 3000
        Else
            EVPMAX = 1900
        End If
        If vsp2 > EVPMAX Then
            vsp2 = EVPMAX
        End If

        ' With the comparison after mvsp, vsp never ends below the rounded-up sum of vsp1 and
        ' vsp2.
        vspn = Math.Ceiling(vsp1 + vsp2)

        Call mvsp()

        If vspn > vsp Then
            vsp = vspn
        End If

    End Sub


    ''' <summary>
    ''' Sets vsp from health and care insurance plus vsp1. Statutory cover (pkv 0) applies rates to
    ''' the capped zre4vp. Private cover uses twelve times the monthly basic premiums, reduced by an
    ''' employer share when pkv is 2. From 2012, vsp3 holds the insurance part without vsp1, which
    ''' upvkv later compares with vsp2.
    ''' </summary>
    Private Sub mvsp()
        Dim ZUSCHLAG As Double, psa As Integer, psz As Integer, idx As Integer, kvalt As Double, paltg As Double, KPA As Double
        Dim BERBMAX As Double, BPKV As Double
        Dim PVGRPM As Double, BPPV As Double, BPVAN1 As Double, BPVAN2 As Double, BPVAG1 As Double, BPVAG2 As Double

        BPKV = Form1.Test1DataSet.Personalstamm(index).BasisPrivateKV
        BPPV = Form1.Test1DataSet.Personalstamm(index).BasisPrivatePV
        idx = Form1.AbrechnungDateTimePicker.Value.Year
        PVGRPM = BPKV + BPPV

        ' Rates and caps are set only for 2010 to 2014; the BPVAN and BPVAG rates exist only from
        ' 2012 and are used only in the 2012 to 2014 branch.
        Select Case idx
            Case 2010
                kvalt = 0.076
                KPA = 0.067
                BERBMAX = 45000
            Case 2011
                kvalt = 0.079
                KPA = 0.07
                BERBMAX = 44550
            Case 2012
                kvalt = 0.079
                KPA = 0.07
                BERBMAX = 45900
                BPVAN1 = 0.01475
                BPVAN2 = 0.00975
                BPVAG1 = 0.00475
                BPVAG2 = 0.00975
            Case 2013
                kvalt = 0.079
                KPA = 0.07
                BERBMAX = 47250
                BPVAN1 = 0.01525
                BPVAN2 = 0.01025
                BPVAG1 = 0.00525
                BPVAG2 = 0.01025
            Case 2014
                kvalt = 0.079
                KPA = 0.07
                BERBMAX = 48600
                BPVAN1 = 0.01525
                BPVAN2 = 0.01025
                BPVAG1 = 0.00525
                BPVAG2 = 0.01025
        End Select

        ' pkv is 0 for any BgruppeKV other than the two texts named; "0 Kein Beitrag" with
        ' AGZuschuss gives 2, and every remaining case gives 1. pkv is a field because upvkv reads
        ' it later.
        If Form1.Test1DataSet.Personalstamm(index).BgruppeKV <> "0 Kein Beitrag" And Form1.Test1DataSet.Personalstamm(index).BgruppeKV <> "6 Pausch.Beitrag" Then
            pkv = 0

        ElseIf Form1.Test1DataSet.Personalstamm(index).BgruppeKV = "0 Kein Beitrag" And Form1.Test1DataSet.Personalstamm(index).AGZuschuss = True Then
            pkv = 2
        Else
            pkv = 1
        End If

        ' psa and psz start at 0 and become 1 only when their flags are set; psa switches the care
        ' rate, and psz adds 0.0025 only for statutory cover.
        If Form1.Test1DataSet.Personalstamm(index).PVSachsen = True Then
            psa = 1
        End If
        If Form1.Test1DataSet.Personalstamm(index).PVZuschlag = True Then
            psz = 1
        End If


        ' Example for 2011 with statutory cover, psa 0 and psz 0: zre4vp capped at 44550 gives
        ' 44550 × (0.079 + 0.00975) = 3953.8125, and vsp1 is then added and the sum rounded up.
        If idx = 2010 Or idx = 2011 Then
            If zre4vp > BERBMAX Then
                zre4vp = BERBMAX
            End If
            Select Case pkv
                Case 0
                    ZUSCHLAG = kvalt
                    If psa = 1 Then
                        paltg = 0.01475
                    Else
                        paltg = 0.00975
                    End If
                    If psz = 1 Then
                        paltg = paltg + 0.0025
                    End If
                    vsp = zre4vp * (ZUSCHLAG + paltg)
                Case Else
                    If stkl = 6 Then
                        vsp = 0
                    Else
                        vsp = PVGRPM * 12
                        If pkv = 2 Then
                            ZUSCHLAG = KPA
                            If psa = 1 Then
                                paltg = 0.00475
                            Else
                                paltg = 0.00975
                            End If
                            vsp = vsp - zre4vp * (ZUSCHLAG + paltg)
                        End If
                    End If
            End Select
            vsp = Math.Ceiling(vsp + vsp1)
        ElseIf idx = 2012 Or idx = 2013 Or idx = 2014 Then
            If zre4vp > BERBMAX Then
                zre4vp = BERBMAX
            End If
            Select Case pkv
                Case 0
                    ZUSCHLAG = kvalt
                    If psa = 1 Then
                        paltg = BPVAN1
                    Else
                        paltg = BPVAN2
                    End If
                    If psz = 1 Then
                        paltg = paltg + 0.0025
                    End If
                    vsp3 = zre4vp * (ZUSCHLAG + paltg)
                Case Else
                    If stkl = 6 Then
                        vsp3 = 0
                    Else
                        vsp3 = PVGRPM * 12
                        If pkv = 2 Then
                            ZUSCHLAG = KPA
                            If psa = 1 Then
                                paltg = BPVAG1
                            Else
                                paltg = BPVAG2
                            End If
                            vsp3 = vsp3 - zre4vp * (ZUSCHLAG + paltg)
                            vsp = vsp3 - vsp1
                        End If
                    End If
            End Select
            vsp = Math.Ceiling(vsp3 + vsp1)
        End If


        ' Example with made-up values: zre4vp 30000, statutory rates summing to 0.1 and vsp1
        ' 2500.40 give vsp3 3000 and vsp = ceil(5500.40) = 5501.
        If idx >= 2015 Then
            If zre4vp > BBGKVPV Then
                zre4vp = BBGKVPV
            End If
            If pkv > 0 Then
                If stkl = 6 Then
                    vsp3 = 0
                Else
                    vsp3 = PVGRPM * 12
                    If pkv = 2 Then
                        vsp3 = vsp3 - zre4vp * (KVSatzAG + PVSatzAG)
                    End If
                End If
            Else
                vsp3 = zre4vp * (KVSatzAN + PVSatzAN)
            End If
            vsp = Math.Ceiling(vsp3 + vsp1)
        End If
    End Sub

    ''' <summary>
    ''' Turns zve into st: x is zve divided by kztab and rounded down, and the year's tariff routine
    ''' multiplies its result back by kztab. For example, class 3 with zve 40001 gives x 20000. A
    ''' zve below 1 is set to 0, and classes 5 and 6 go through mst5_6 instead.
    ''' </summary>
    Private Sub upmlst()
        Dim jahr As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        If zve < 1 Then
            zve = 0
            x = 0
        Else
            x = Math.Floor(zve / kztab)
        End If
        If stkl < 5 Then
            Select Case jahr
                Case 2010, 2011, 2012
                    Call uptab10()
                Case 2013
                    Call uptab13()
                Case 2014
                    Call uptab14()
                Case 2015
                    ' For 2015, schleifz 0 or 1 selects uptab14 and any other value uptab15; up5_6
                    ' repeats the same split.
                    If schleifz = 0 Or schleifz = 1 Then
                        Call uptab14()
                    Else
                        Call uptab15()
                    End If
                Case 2016
                    Call uptab16()
                Case 2017
                    Call uptab17()
                Case 2018
                    Call uptab18()
                Case 2019
                    Call uptab19()
                Case 2020
                    Call uptab20()
                Case 2021
                    Call uptab21()
                Case 2022
                    Call uptab22()
                Case 2023
                    Call uptab23()
            End Select
        Else
            Call mst5_6()
        End If
    End Sub
    ''' <summary>
    ''' Applies a five-zone tariff to x: zero up to the basic limit, two quadratic zones with Y
    ''' measured in steps of 10000, and linear zones with slopes 0.42 and 0.45. Intermediate
    ''' products are cut to three decimals and the result to whole units before st = ESt × kztab.
    ''' </summary>
    Private Sub uptab10()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < 8005 Then
            ESt = 0
        ElseIf xwert < 13470 Then
            Y = (xwert - 8004) / 10000
            ESt = Y * 912.17
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 52882 Then
            Y = (xwert - 13469) / 10000
            ESt = Y * 228.74
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 1038)
        ElseIf xwert < 250731 Then
            ESt = Int(xwert * 0.42 - 8172)
        Else
            ESt = Int(xwert * 0.45 - 15694)
        End If
        st = ESt * kztab
    End Sub

    Private Sub uptab13()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < 8131 Then
            ESt = 0
        ElseIf xwert < 13470 Then
            Y = (xwert - 8130) / 10000
            ESt = Y * 933.7
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 52882 Then
            Y = (xwert - 13469) / 10000
            ESt = Y * 228.74
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 1014)
        ElseIf xwert < 250731 Then
            ESt = Int(xwert * 0.42 - 8196)
        Else
            ESt = Int(xwert * 0.45 - 15718)
        End If
        st = ESt * kztab
    End Sub
    Private Sub uptab14()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < 8355 Then
            ESt = 0
        ElseIf xwert < 13470 Then
            Y = (xwert - 8354) / 10000
            ESt = Y * 974.58
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 52882 Then
            Y = (xwert - 13469) / 10000
            ESt = Y * 228.74
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 971)
        ElseIf xwert < 250731 Then
            ESt = Int(xwert * 0.42 - 8239)
        Else
            ESt = Int(xwert * 0.45 - 15761)
        End If
        st = ESt * kztab
    End Sub

    ''' <summary>
    ''' The zero zone now ends at the field gfb: x must exceed gfb to be taxed, and Y in the first
    ''' quadratic zone is measured from gfb.
    ''' </summary>
    Private Sub uptab16()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 13670 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 993.62
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 53666 Then
            Y = (xwert - 13669) / 10000
            ESt = Y * 225.4
            ESt = Int(ESt * 1000) / 1000
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 952.48)
        ElseIf xwert < 254447 Then
            ESt = Int(xwert * 0.42 - 8394.14)
        Else
            ESt = Int(xwert * 0.45 - 16027.52)
        End If
        st = ESt * kztab
    End Sub
    ''' <summary>
    ''' From this routine on, intermediate products are no longer cut to three decimals; only the
    ''' final Int truncates.
    ''' </summary>
    Private Sub uptab17()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 13770 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 1007.27
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 54058 Then
            Y = (xwert - 13769) / 10000
            ESt = Y * 223.76
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 939.57)
        ElseIf xwert < 256304 Then
            ESt = Int(xwert * 0.42 - 8475.44)
        Else
            ESt = Int(xwert * 0.45 - 16164.53)
        End If
        st = ESt * kztab
    End Sub

    Private Sub uptab18()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 13997 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 997.8
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 54950 Then
            Y = (xwert - 13996) / 10000
            ESt = Y * 220.13
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 948.49)
        ElseIf xwert < 260533 Then
            ESt = Int(xwert * 0.42 - 8621.75)
        Else
            ESt = Int(xwert * 0.45 - 16437.7)
        End If
        st = ESt * kztab
    End Sub
    Private Sub uptab19()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 14255 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 980.14
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 55961 Then
            Y = (xwert - 14254) / 10000
            ESt = Y * 216.16
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 965.58)
        ElseIf xwert < 265327 Then
            ESt = Int(xwert * 0.42 - 8780.9)
        Else
            ESt = Int(xwert * 0.45 - 16740.68)
        End If
        st = ESt * kztab
    End Sub
    Private Sub uptab20()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 14533 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 972.87
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 57052 Then
            Y = (xwert - 14532) / 10000
            ESt = Y * 212.02
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 972.79)
        ElseIf xwert < 270501 Then
            ESt = Int(xwert * 0.42 - 8963.74)
        Else
            ESt = Int(xwert * 0.45 - 17078.74)
        End If
        st = ESt * kztab
    End Sub

    Private Sub uptab21()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 14754 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 995.21
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 57919 Then
            Y = (xwert - 14753) / 10000
            ESt = Y * 208.85
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 950.96)
        ElseIf xwert < 274613 Then
            ESt = Int(xwert * 0.42 - 9136.63)
        Else
            ESt = Int(xwert * 0.45 - 17374.99)
        End If
        st = ESt * kztab
    End Sub

    Private Sub uptab22()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 14927 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 1088.67
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 58597 Then
            Y = (xwert - 14926) / 10000
            ESt = Y * 206.43
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 869.32)
        ElseIf xwert < 277826 Then
            ESt = Int(xwert * 0.42 - 9336.45)
        Else
            ESt = Int(xwert * 0.45 - 17671.2)
        End If
        st = ESt * kztab
    End Sub
    ''' <summary>
    ''' Example: x 20000 lies in the second zone, so Y = 0.4001 and (0.4001 × 192.59 + 2397) ×
    ''' 0.4001 + 966.53 ≈ 1956.40, giving ESt 1956.
    ''' </summary>
    Private Sub uptab23()
        Dim ESt As Double, xwert As Double, Y As Double
        xwert = Me.x
        If xwert < gfb + 1 Then
            ESt = 0
        ElseIf xwert < 16000 Then
            Y = (xwert - gfb) / 10000
            ESt = Y * 979.18
            ESt = ESt + 1400
            ESt = Int(ESt * Y)
        ElseIf xwert < 62810 Then
            Y = (xwert - 15999) / 10000
            ESt = Y * 192.59
            ESt = ESt + 2397
            ESt = ESt * Y
            ESt = Int(ESt + 966.53)
        ElseIf xwert < 277826 Then
            ESt = Int(xwert * 0.42 - 9972.98)
        Else
            ESt = Int(xwert * 0.45 - 18307.73)
        End If
        st = ESt * kztab
    End Sub
    ''' <summary>
    ''' Computes the tax for classes 5 and 6, where kztab is 1, and copies x into x1 first because
    ''' up5_6 overwrites x. Below the middle limit, st is the smaller of up5_6 at x1 and up5_6 at
    ''' the lower limit plus 42 percent of the excess. Above it, up5_6 at the middle limit is
    ''' extended linearly at 0.42, and beyond the upper limit at 0.45.
    ''' </summary>
    Private Sub mst5_6()
        Dim x1 As Double, ST1 As Double, ST2 As Double, ST3 As Double, jahr As Integer, monat As Integer
        Dim grenze As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        monat = Form1.AbrechnungDateTimePicker.Value.Month

        x1 = Me.x
        ' grenze applies only before 2016, and December 2015 takes w1stkl5 instead of the fixed
        ' value; from 2016 the three w-stkl5 fields take its place.
        Select Case jahr
            Case 2010, 2011, 2012
                grenze = 9429
            Case 2013
                grenze = 9550
            Case 2014
                grenze = 9763
            Case 2015
                If monat = 12 Then
                    grenze = Me.w1stkl5
                Else
                    grenze = 9763
                End If
        End Select


        ' Example: an x1 above w3stkl5 gives up5_6 at w2stkl5 plus 0.42 × (w3stkl5 − w2stkl5),
        ' truncated, plus 0.45 × (x1 − w3stkl5), truncated again.
        If jahr >= 2016 Then
            If x1 > w2stkl5 Then
                zx = Me.w2stkl5
                Call up5_6()
                ST2 = st
                If x1 > Me.w3stkl5 Then
                    ST2 = Int(ST2 + (Me.w3stkl5 - Me.w2stkl5) * 0.42)
                    ST3 = Int(ST2 + (x1 - Me.w3stkl5) * 0.45)
                    st = ST3
                Else
                    st = Int(ST2 + (x1 - Me.w2stkl5) * 0.42)
                End If
            Else
                zx = x1
                Call up5_6()
                ST1 = st
                If x1 > Me.w1stkl5 Then
                    zx = Me.w1stkl5
                    Call up5_6()
                    ST2 = Int(st + (x1 - w1stkl5) * 0.42)
                    If ST2 < ST1 Then
                        st = ST2
                    Else
                        st = ST1
                    End If
                End If
            End If
        Else
            If x1 > 26441 Then
                zx = 26441
                Call up5_6()
                ST2 = st
                If x1 > 200584 Then
                    ' 73140.06 equals (200584 − 26441) × 0.42, so the 45 percent zone continues
                    ' from where the 42 percent zone ends.
                    ST2 = ST2 + 73140.06
                    ST3 = Int(ST2 + (x1 - 200584) * 0.45)
                    st = ST3
                Else
                    st = Int(ST2 + (x1 - 26441) * 0.42)
                End If
            Else
                zx = x1
                Call up5_6()
                ST1 = st
                If x1 > grenze Then
                    zx = grenze
                    Call up5_6()
                    ST2 = Int(st + (x1 - grenze) * 0.42)
                    If ST2 < ST1 Then
                        st = ST2
                    Else
                        st = ST1
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies the tariff to 1.25 × zx and to 0.75 × zx and doubles the difference, but never below
    ''' 14 percent of zx, truncated. Example: zx 10000 taxes x 12500 and x 7500; if those give 1500
    ''' and 200, Mist = 2600 against Mist_0 = 1400, so st = 2600.
    ''' </summary>
    Private Sub up5_6()
        Dim Steuer_1 As Double, Steuer_2 As Double, Mist As Double, Mist_0 As Double, jahr As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        x = zx * 1.25

        Select Case jahr
            Case 2010, 2011, 2012
                Call uptab10()
            Case 2013
                Call uptab13()
            Case 2014
                Call uptab14()
            Case 2015
                If schleifz = 0 Or schleifz = 1 Then
                    Call uptab14()
                Else
                    Call uptab15()
                End If
            Case 2016
                Call uptab16()
            Case 2017
                Call uptab17()
            Case 2018
                Call uptab18()
            Case 2019
                Call uptab19()
            Case 2020
                Call uptab20()
            Case 2021
                Call uptab21()
            Case 2022
                Call uptab22()
            Case 2023
                Call uptab23()
        End Select

        Steuer_1 = st
        x = zx * 0.75
        Select Case jahr
            Case 2010, 2011, 2012
                Call uptab10()
            Case 2013
                Call uptab13()
            Case 2014
                Call uptab14()
            Case 2015
                If schleifz = 0 Or schleifz = 1 Then
                    Call uptab14()
                Else
                    Call uptab15()
                End If
            Case 2016
                Call uptab16()
            Case 2017
                Call uptab17()
            Case 2018
                Call uptab18()
            Case 2019
                Call uptab19()
            Case 2020
                Call uptab20()
            Case 2021
                Call uptab21()
            Case 2022
                Call uptab22()
            Case 2023
                Call uptab23()
        End Select
        Steuer_2 = st
        Mist = (Steuer_1 - Steuer_2) * 2
        Mist_0 = Int(zx * 0.14)
        If Mist_0 > Mist Then
            st = Mist_0
        Else
            st = Mist
        End If
    End Sub

    ''' <summary>
    ''' Converts jw, an annual amount in cents, to the amount for the pay period lzz: a monthly
    ''' period divides by 12 and truncates to cents, a daily one uses a 360-day share times
    ''' steuertage, and a yearly one just divides by 100. Example: jw 123456 gives 102.88 per month.
    ''' Any other lzz leaves anteil1 unchanged.
    ''' </summary>
    Private Sub upanteil()
        Select Case lzz
            Case 1
                anteil1 = Int(jw / 12) / 100
            Case 2
                anteil1 = Int(jw / 360) / 100 * steuertage
            Case 3
                anteil1 = jw / 100
        End Select
    End Sub

    ''' <summary>
    ''' Records the annual cent value in jwlsta or jwlstn depending on schleifz, and any other
    ''' schleifz records nothing; lstlzz receives the period share.
    ''' </summary>
    Private Sub uplstlzz(ByVal lstjahr As Double)
        'Aufruf im pap. Lohnsteuerabzug und Sonstiges
        jw = lstjahr * 100
        If schleifz = 1 Then
            jwlsta = jw
        ElseIf schleifz = 2 Then
            jwlstn = jw
        End If
        Call upanteil()
        lstlzz = anteil1
    End Sub
    ''' <summary>
    ''' Depends on vsp2 and vsp3 from the last upevp run and on pkv from mvsp.
    ''' </summary>
    Private Sub upvkvlzz()
        Call upvkv()
        jw = vkv
        Call upanteil()
        vkvlzz = anteil1
    End Sub
    ''' <summary>
    ''' Only private cover gives a value, namely the larger of vsp2 and vsp3 in cents; e.g. vsp2
    ''' 1900 and vsp3 2400 give 240000.
    ''' </summary>
    Private Sub upvkv()
        If pkv > 0 Then
            If vsp2 > vsp3 Then
                vkv = vsp2 * 100
            Else
                vkv = vsp3 * 100
            End If
        Else
            vkv = 0
        End If
    End Sub
    ''' <summary>
    ''' Computes the solidarity surcharge and church tax for the period from jbmg. The surcharge is
    ''' 5.5 percent of jbmg truncated to cents, but no more than 20 percent (up to 2020) or 11.9
    ''' percent of the excess over solzfrei. Example for 2015: jbmg 1000 and solzfrei 972 give 55.00
    ''' against 5.60, so 5.60 a year.
    ''' </summary>
    Private Sub msolz()
        Dim solzs As Double, solzmin As Double
        Dim Kirchensteuer As String, Konfession As String, Solz0 As Double
        Dim jahr As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        ' solzfrei is fixed at 972 up to 2015 and otherwise taken from the field, then multiplied
        ' by kztab in place, which doubles the limit in class 3.
        If jahr <= 2015 Then
            solzfrei = 972
        End If
        solzfrei = solzfrei * kztab
        If jbmg > solzfrei Then
            solzs = Int(jbmg * 5.5) / 100
            If jahr <= 2020 Then
                solzmin = (jbmg - solzfrei) * 20 / 100
            Else
                solzmin = (jbmg - solzfrei) * 11.9 / 100
            End If

            If solzmin < solzs Then
                solzs = solzmin
            End If
            jw = solzs * 100

            If schleifz = 1 Then
                jwsolza = jw
            ElseIf schleifz = 2 Then
                jwsolzn = jw
            End If
            Call upanteil()
            solzlzz = anteil1
        Else
            solzlzz = 0
        End If

        ' The church tax rate is 8 for the two Kirchensteuer texts named and 9 for any other, but
        ' only when Konfession is "rk" or "ev"; every other Konfession gives 0.
        Konfession = Form1.Test1DataSet.Personalstamm(index).Konfession

        If Konfession = "rk" Or Konfession = "ev" Then
            Kirchensteuer = Form1.Test1DataSet.Personalstamm(index).Kirchensteuer
            If Kirchensteuer = "8% Bayern" Or Kirchensteuer = "8% Baden-Württ." Then
                kistproz = 8
            Else
                kistproz = 9
            End If

        Else
            kistproz = 0

        End If
        If kistproz > 0 Then
            'die Kirchensteuer wird nach der Jahreslohnsteuer berechnet
            jw = jbmg * 100
            If schleifz = 1 Then
                jwbka = jw
            ElseIf schleifz = 2 Then
                jwbkn = jw
            End If
            Call upanteil()
            ' For daily periods the share is reduced to one day, church tax is truncated per day
            ' and then multiplied back; e.g. a daily share of 3.33 at 9 percent gives Int(29.97) /
            ' 100 = 0.29 per day.
            Select Case lzz
                Case 2
                    Solz0 = anteil1 / steuertage
                    kistlzz = Int(Solz0 * kistproz) / 100 * steuertage
                Case Else
                    Solz0 = anteil1
                    kistlzz = Int(Solz0 * kistproz) / 100
            End Select
        Else
            kistlzz = 0
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the tariff on zve less kfb, and only if that tax times faktor, truncated, exceeds
    ''' solzfrei does solzs become 5.5 percent of sts; otherwise solzs is 0. msonst calls it last
    ''' because it overwrites x and st.
    ''' </summary>
    Private Sub msolzsts()
        Dim bemgrund As Double
        Dim jahr As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        If zkf > 0 Then
            bemgrund = zve - kfb
        Else
            bemgrund = zve
        End If
        If bemgrund < 1 Then
            bemgrund = 0
            Me.x = 0
        Else
            Me.x = Math.Floor(bemgrund / kztab)
        End If
        ' Only the 2021 to 2023 tariffs can be selected here; classes 5 and 6 use mst5_6.
        If stkl < 5 Then
            Select Case jahr
                Case 2021
                    Call uptab21()
                Case 2022
                    Call uptab22()
                Case 2023
                    Call uptab23()
            End Select
        Else
            Call mst5_6()
        End If

        If Int(st * faktor) > solzfrei Then
            solzs = Int(sts * 5.5) / 100
        Else
            solzs = 0
        End If
    End Sub

    ''' <summary>
    ''' Computes the tax on one-off payments: it adds them to the annual totals, reruns the base and
    ''' annual-tax steps, and scales the rise over lstoso by faktor. lzz is forced to 3 and stays 3
    ''' after return, so upanteil gives whole-year amounts until lzz is set again.
    ''' </summary>
    Private Sub msonst()
        Dim kvsa As Double, jahr As Integer
        Dim mvpTeil As Double
        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        kvsa = 0
        ' The pension and both DVPV amounts are subtracted, so sonstb can drop below zero.
        sonstb = Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).Urlgeld +
            Form1.Test1DataSet.Personalstamm(index).Weihngeld + Form1.Test1DataSet.Personalstamm(index).Urlabgeltung +
            Form1.Test1DataSet.Personalstamm(index).SachbezugEinmal -
            Form1.Test1DataSet.Personalstamm(index).PensionEin - Form1.Test1DataSet.Personalstamm(index).DVPVAGEin -
            Form1.Test1DataSet.Personalstamm(index).DVPVANEin

        sonstent = Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal + Form1.Test1DataSet.Personalstamm(index).Energie

        sterbe = Form1.Test1DataSet.Personalstamm(index).Sterbegeld
        vbs = Form1.Test1DataSet.Personalstamm(index).SonstVB + sterbe

        lzz = 3


        sonstb += sonstent + kvsa

        ' With no one-off payment, no VB amount and no nettoeinmal, everything is zeroed, and the
        ' lines after this block still compute kists and solzs from sts 0.
        If sonstb = 0 And vbs = 0 And nettoeinmal = 0 Then
            lstso = 0
            sts = 0
            solzs = 0
            kists = 0
            mvpTeil = 0
        Else
            Call mosonst()
            ' vkv is taken before and after the rerun, and the difference becomes mvpSonst; e.g.
            ' 240000 before and 252000 after give 12000 cents.
            If jahr >= 2012 Then
                upvkv()
                mvpTeil = vkv
            End If
            ' zre4j and zvbezj are raised in place, so every later step sees annual totals that
            ' include the one-off payments.
            zre4j += sonstb + nettoeinmal
            zvbezj += vbs
            vbezbso = sterbe

            Call mre4sonst()
            Call mlstjahr()
            If jahr >= 2012 Then
                'anteiliger Vorsorgepauschale f.d. KV-VV-Anteil
                upvkv()
                mvpTeil = vkv - mvpTeil
            End If
            ' lstso is in cents, like lstoso; e.g. st 5200 gives lstso 520000, and with lstoso
            ' 480000 and faktor 1, sts = 400, truncated and floored at zero.
            lstso = st * 100
            sts = (lstso - lstoso) * faktor / 100
            sts = Int(sts)
            If sts < 0 Then
                sts = 0
            End If
        End If

        ' Both are plain percentages of sts truncated to cents; e.g. sts 400 at kistproz 9 gives
        ' 36.00 and solzs 22.00. From 2021, msolzsts sets solzs again.
        kists = Int(sts * kistproz) / 100
        solzs = Int(sts * 5.5) / 100
        If jahr >= 2021 Then
            Call msolzsts()
        End If
        mvpSonst = mvpTeil
    End Sub


End Class
