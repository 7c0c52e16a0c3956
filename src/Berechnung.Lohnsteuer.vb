' Computes per-period payroll tax figures for the employee row
' Form1.Test1DataSet.Personalstamm(index) in the month chosen in Form1.AbrechnungDateTimePicker.
' lst2010 is the entry point: it derives hourly and surcharge amounts, then routes by tax class
' and billing date to a zero result, the 2015-12 double pass, the path for 2016 onward, or the
' older inline path. Every path that computes tax runs the same sequence: year parameters from
' mpara, annual wage and allowances from mre4jl, age and pension relief from mre4, an allowance
' step filling ztabfb, then mlstjahr, uplstlzz, upvkvlzz and msolz. The steps pass their values
' mostly through shared class fields, so the call order is part of the result.
Partial Public Class Berechnung

    ''' <summary>
    ''' Entry point for the regular run. It first turns each factor and hour pair into an amount
    ''' that mre4jl later adds to the annual wage, and scales each surcharge by its percentage. For
    ''' example, factor 15 and 10 hours give 150, and 25 percent of that gives 37.5. The tax class
    ''' is checked only afterwards, so these fields are filled even when no tax is computed.
    ''' </summary>
    Private Sub lst2010()

        Dim wjahr, wmonat As Integer

        wjahr = Form1.AbrechnungDateTimePicker.Value.Year
        wmonat = Form1.AbrechnungDateTimePicker.Value.Month

        Stundenlohn = myRound(Form1.Test1DataSet.Personalstamm(index).StdlFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).StdlStunden, 2)
        Überstd = myRound(Form1.Test1DataSet.Personalstamm(index).ÜzeitFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).ÜzeitStd, 2)
        ÜberstdZ = myRound(Form1.Test1DataSet.Personalstamm(index).ÜzeitZFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).ÜzeitZStd, 2)
        ÜberstdZ = myRound((ÜberstdZ / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).ÜzeitZProzent, 2)

        Samstag = myRound(Form1.Test1DataSet.Personalstamm(index).SamstagFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).SamstagStd, 2)
        Samstag = myRound((Samstag / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).SamstagProzent, 2)

        Sonntag = myRound(Form1.Test1DataSet.Personalstamm(index).SonntagFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).SonntagStd, 2)
        Sonntag = myRound((Sonntag / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).SonntagProzent, 2)

        Sonntag1 = myRound(Form1.Test1DataSet.Personalstamm(index).Sonntag1Faktor _
                     * Form1.Test1DataSet.Personalstamm(index).Sonntag1Std, 2)
        Sonntag1 = myRound((Sonntag1 / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).Sonntag1Prozent, 2)

        Feiertag = myRound(Form1.Test1DataSet.Personalstamm(index).FeiertagFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).FeiertagStd, 2)
        Feiertag = myRound((Feiertag / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).FeiertagProzent, 2)

        Feiertag1 = myRound(Form1.Test1DataSet.Personalstamm(index).Feiertag1Faktor _
                     * Form1.Test1DataSet.Personalstamm(index).Feiertag1Std, 2)
        Feiertag1 = myRound((Feiertag1 / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).Feiertag1Prozent, 2)

        Nacht = myRound(Form1.Test1DataSet.Personalstamm(index).NachtFaktor _
                     * Form1.Test1DataSet.Personalstamm(index).NachtStd, 2)
        Nacht = myRound((Nacht / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).NachtProzent, 2)

        Nacht1 = myRound(Form1.Test1DataSet.Personalstamm(index).Nacht1Faktor _
                     * Form1.Test1DataSet.Personalstamm(index).Nacht1Std, 2)
        Nacht1 = myRound((Nacht1 / 100) _
                     * Form1.Test1DataSet.Personalstamm(index).Nacht1Prozent, 2)

        LFZUrlaub = myRound(Form1.Test1DataSet.Personalstamm(index).LFZUrlaubFaktor _
                      * Form1.Test1DataSet.Personalstamm(index).LFZUrlaubStd, 2)

        LFZKrank = myRound(Form1.Test1DataSet.Personalstamm(index).LFZKrankFaktor _
                      * Form1.Test1DataSet.Personalstamm(index).LFZKrankStd, 2)

        LFZFeiertag = myRound(Form1.Test1DataSet.Personalstamm(index).LFZFeiertagFaktor _
                      * Form1.Test1DataSet.Personalstamm(index).LFZFeiertagStd, 2)

        ' stkl lives in a field, and lst2010nettolfd and the allowance routines read it without
        ' reloading it.
        stkl = CInt(Form1.Test1DataSet.Personalstamm(index).Steuerklasse)

        ' With tax class 0, every per-period output and mvp are zeroed, and the method returns
        ' before any parameters or wage sums are built.
        If stkl = 0 Then
            lstlzz = 0
            sts = 0
            stv = 0
            solzlzz = 0
            solzs = 0
            solzv = 0
            kistlzz = 0
            kists = 0
            kistv = 0
            vkvlzz = 0
            mvp = 0
            Return
        End If
        ' The 2015-12 case must be tested before the 2015 branch below. Everything from 2016 on
        ' goes to lst2016, so the rest of this method runs only for years up to 2015.
        If wjahr = 2015 And wmonat = 12 Then
            lst2015Dezember()
            Exit Sub
        End If
        If wjahr >= 2016 Then
            lst2016()
            Exit Sub
        End If


        ' Only January to November 2015 load parameters here. mpara has no case for earlier years,
        ' so those years run on the parameter fields as they already stand.
        If wjahr >= 2015 Then
            mpara()
        End If
        mre4jl()
        vbezbso = 0
        kennvmt = 0
        mre4()
        mre4abz()
        mztabfb()
        mlstjahr()
        ' hoch is the value mlstjahr leaves in st, scaled by faktor and rounded down. faktor
        ' cannot be 0 here, because mre4jl replaces 0 with 1.
        Dim hoch As Double = Math.Floor(st * faktor)
        uplstlzz(hoch)
        If wjahr >= 2012 Then
            upvkvlzz()
        End If
        ' With children counted, uplstlzz has already received the figure computed without kfb.
        ' kfb is then added to ztabfb, and mre4abz and mlstjahr rerun so that only jbmg includes
        ' it. Moving these lines before uplstlzz would change its input. ztabfb stays raised after
        ' this block.
        If zkf > 0 Then
            ztabfb = ztabfb + kfb
            mre4abz()
            mlstjahr()
            jbmg = Math.Floor(st * faktor)
        Else
            jbmg = hoch
        End If
        msolz()
    End Sub
    ''' <summary>
    ''' Same steps as the older part of lst2010, but it sets neither stkl nor Stundenlohn nor the
    ''' surcharge fields, so it uses them as they stand. With stkl 0 it exits and leaves every
    ''' output field untouched. For 2015 before December it does not call mpara.
    ''' </summary>
    Private Sub lst2010nettolfd()

        Dim wjahr, wmonat As Integer

        wjahr = Form1.AbrechnungDateTimePicker.Value.Year
        wmonat = Form1.AbrechnungDateTimePicker.Value.Month

        If stkl = 0 Then Exit Sub
        If wjahr = 2015 And wmonat = 12 Then
            lst2015Dezember()
            Exit Sub
        End If
        If wjahr >= 2016 Then
            lst2016()
            Exit Sub
        End If

        mre4jl()
        vbezbso = 0
        kennvmt = 0
        mre4()
        mre4abz()
        mztabfb()
        mlstjahr()
        Dim hoch As Double = Math.Floor(st * faktor)
        uplstlzz(hoch)
        If wjahr >= 2012 Then
            upvkvlzz()
        End If
        If zkf > 0 Then
            ztabfb = ztabfb + kfb
            mre4abz()
            mlstjahr()
            jbmg = Math.Floor(st * faktor)
        Else
            jbmg = hoch
        End If
        msolz()
    End Sub
    ''' <summary>
    ''' This method and lst2010nettoeinmal both only call msonst, so any difference between their
    ''' results comes from the state of the shared fields at call time.
    ''' </summary>
    Private Sub lst2010einmal()

        msonst()

    End Sub

    Private Sub lst2010nettoeinmal()

        msonst()

    End Sub

    Private Sub lst2010mehrjahr()

        mvmt()

    End Sub

    ''' <summary>
    ''' Two allowance passes start from the same prepared wage. zre4vp is saved before the first
    ''' pass and restored before the second, so the second does not see whatever the first left
    ''' there. mlst1215 then combines the paired jw fields into the period amounts.
    ''' </summary>
    Private Sub lst2015Dezember()

        mpara()
        mre4jl()
        vbezbso = 0
        kennvmt = 0
        mre4()
        mre4abz()
        zre4vpm = zre4vp
        schleifz = 1 'Berechnung des Solldezember
        mberech2015_12()
        schleifz = 2 'Berechnung des Solldezember
        ' Only the second pass uses this w1stkl5; for 2015-12, mpara had set 9763.
        w1stkl5 = 9873
        zre4vp = zre4vpm
        mberech2015_12()
        mlst1215()

    End Sub
    ''' <summary>
    ''' Same preparation as the older inline path, except that mpara always runs and the allowance,
    ''' tax and surcharge steps are grouped in mberech.
    ''' </summary>
    Private Sub lst2016()

        mpara()
        mre4jl()
        vbezbso = 0
        kennvmt = 0
        mre4()
        mre4abz()
        mberech()

    End Sub
    ''' <summary>
    ''' The child-allowance handling matches lst2010, including the rule that uplstlzz and upvkvlzz
    ''' must run before kfb is added. ztabfb remains increased by kfb after return.
    ''' </summary>
    Private Sub mberech()
        Dim hoch As Double
        mztabfb()
        mlstjahr()
        hoch = Math.Floor(st * faktor)
        uplstlzz(hoch)
        upvkvlzz()
        If zkf > 0 Then
            ztabfb += kfb
            mre4abz()
            mlstjahr()
            jbmg = Math.Floor(st * faktor)
        Else
            jbmg = hoch
        End If
        msolz()
    End Sub

    ''' <summary>
    ''' Same steps as mberech, except that schleifz picks the allowance routine: 1 selects mztabfba,
    ''' any other value selects mztabfbn. Both routines reload zkf from Personalstamm, and the zkf
    ''' test below depends on that.
    ''' </summary>
    Private Sub mberech2015_12()
        Dim hoch As Double
        If schleifz = 1 Then
            mztabfba()
        Else
            mztabfbn()
        End If
        mlstjahr()
        hoch = Math.Floor(st * faktor)
        uplstlzz(hoch)
        upvkvlzz()
        If zkf > 0 Then
            ztabfb += kfb
            mre4abz()
            mlstjahr()
            jbmg = Math.Floor(st * faktor)
        Else
            jbmg = hoch
        End If
        msolz()
    End Sub


    ''' <summary>
    ''' Builds ztabfb as the sum of wmvbz (class 2 only), wfvbz, w1 and fvbz, and sets kztab and kfb
    ''' by tax class. Example for 2015, stkl 1, one child, zvbez 0, zre4 30000 and fvbz 0: the first
    ''' block leaves wfvbz at 0. zre4 minus zvbez is not below 1000, so wfvbz becomes 1000. ztabfb
    ''' is then 0 + 1000 + 36 + 0 = 1036, and kfb is 7008.
    ''' </summary>
    Private Sub mztabfba()

        Dim wfvbz As Double
        Dim wjahr, wmonat As Integer
        Dim w1, wmvbz, wvb As Double
        wmonat = Form1.AbrechnungDateTimePicker.Value.Month
        wjahr = Form1.AbrechnungDateTimePicker.Value.Year
        zkf = Form1.Test1DataSet.Personalstamm(index).Kinderfreibetrag
        ' Years before 2010 match no case and leave wvb at 0.
        Select Case wjahr
            Case 2010, 2011
                wvb = 920
            Case Is >= 2012
                wvb = 1000
        End Select
        ' fvbz from mre4 is lowered to zvbez when zvbez is smaller; a negative zvbez leaves fvbz
        ' unchanged.
        If zvbez >= 0 Then
            If zvbez < fvbz Then fvbz = zvbez
        End If
        If stkl < 6 Then
            If zvbez > 0 Then
                ' wfvbz starts as the part of zvbez above fvbz, rounded up and capped at 102. When
                ' zvbez is 0, wfvbz keeps its default of 0.
                If zvbez - fvbz < 102 Then
                    wfvbz = Math.Ceiling(zvbez - fvbz)
                Else
                    wfvbz = 102
                End If
            End If
        Else
            ' Classes 6 and above lose fvbz and fvbzso. Because wfvbz, w1 and wmvbz also stay 0
            ' for them, ztabfb ends at 0.
            fvbz = 0
            fvbzso = 0
        End If
        If stkl < 6 Then
            If zre4 > zvbez Then
                ' In 2011-12, upanp12 receives wfvbz. In every other month, the part of zre4 above
                ' zvbez is added, rounded up, but at most wvb.
                If wmonat = 12 And wjahr = 2011 Then
                    upanp12(wfvbz)
                Else
                    If zre4 - zvbez < wvb Then
                        wfvbz = Math.Ceiling(wfvbz + zre4 - zvbez)
                    Else
                        wfvbz += wvb
                    End If
                End If
            End If

        End If
        ' kztab is 1 except in class 3, where it is 2; uptab15 multiplies its result by it. kfb is
        ' zkf times 7008, the half amount 3504 in class 4, and 0 in class 5 and above.
        kztab = 1
        Select Case stkl
            Case 1
                w1 = 36
                kfb = zkf * 7008
            Case 2
                wmvbz = 1308
                w1 = 36
                kfb = zkf * 7008
            Case 3
                kztab = 2
                w1 = 36
                kfb = zkf * 7008
            Case 4
                w1 = 36
                kfb = zkf * 3504
            Case 5
                w1 = 36
                kfb = 0
            Case Else
                w1 = 0
                kfb = 0
        End Select
        ztabfb = wmvbz + wfvbz + w1 + fvbz


    End Sub
    ''' <summary>
    ''' Identical to mztabfba except for the amounts: the per-child factor is 7152 (3576 in class
    ''' 4), and class 2 adds 1908 instead of 1308. mberech2015_12 uses it for its second pass.
    ''' </summary>
    Private Sub mztabfbn()
        Dim wfvbz As Double
        Dim wjahr, wmonat As Integer
        Dim w1, wmvbz, wvb As Double
        wmonat = Form1.AbrechnungDateTimePicker.Value.Month
        wjahr = Form1.AbrechnungDateTimePicker.Value.Year
        zkf = Form1.Test1DataSet.Personalstamm(index).Kinderfreibetrag
        Select Case wjahr
            Case 2010, 2011
                wvb = 920
            Case Is >= 2012
                wvb = 1000
        End Select
        If zvbez >= 0 Then
            If zvbez < fvbz Then fvbz = zvbez
        End If
        If stkl < 6 Then
            If zvbez > 0 Then
                If zvbez - fvbz < 102 Then
                    wfvbz = Math.Ceiling(zvbez - fvbz)
                Else
                    wfvbz = 102
                End If
            End If
        Else
            fvbz = 0
            fvbzso = 0
        End If
        If stkl < 6 Then
            If zre4 > zvbez Then
                If wmonat = 12 And wjahr = 2011 Then
                    upanp12(wfvbz)
                Else
                    If zre4 - zvbez < wvb Then
                        wfvbz = Math.Ceiling(wfvbz + zre4 - zvbez)
                    Else
                        wfvbz += wvb
                    End If
                End If
            End If

        End If
        kztab = 1
        Select Case stkl
            Case 1
                w1 = 36
                kfb = zkf * 7152
            Case 2
                wmvbz = 1908
                w1 = 36
                kfb = zkf * 7152
            Case 3
                kztab = 2
                w1 = 36
                kfb = zkf * 7152
            Case 4
                w1 = 36
                kfb = zkf * 3576
            Case 5
                w1 = 36
                kfb = 0
            Case Else
                w1 = 0
                kfb = 0
        End Select
        ztabfb = wmvbz + wfvbz + w1 + fvbz
    End Sub

    ''' <summary>
    ''' Maps x to st in bands. Below 8473 the result is 0. Two quadratic bands follow, then linear
    ''' bands at 0.42 and 0.45, and the result is finally multiplied by kztab. Example x = 10000: x1
    ''' = 0.1528 and x2 = 152.43328, truncated to 152.433. Adding 1400 gives 1552.433, and st =
    ''' Floor(1552.433 * 0.1528) = 237, or 474 when kztab is 2.
    ''' </summary>
    Private Sub uptab15()

        Dim x1, x2 As Double

        If x < 8473 Then
            st = 0
        ElseIf x < 13470 Then
            x1 = (x - 8472) / 10000
            x2 = x1 * 997.6
            ' The truncation to three decimals before adding the constant is part of the result.
            ' Dropping it can move st by one where the product lands just above a whole number.
            x2 = Math.Floor(x2 * 1000) / 1000
            x2 = x2 + 1400
            st = Math.Floor(x2 * x1)
        ElseIf x < 52882 Then
            x1 = (x - 13469) / 10000
            x2 = x1 * 228.74
            x2 = Math.Floor(x2 * 1000) / 1000
            x2 = x2 + 2397
            x2 = x2 * x1
            st = Math.Floor(x2 + 948.68)
        ElseIf x < 250731 Then
            st = Math.Floor(x * 0.42 - 8261.29)
        Else
            st = Math.Floor(x * 0.45 - 15783.19)
        End If
        st = st * kztab

    End Sub
    ''' <summary>
    ''' Runs only when lzz is at least 1; mre4jl sets lzz to 1 or 2. For each field pair, jw is the
    ''' n value minus eleven times the excess of the a value over it. So a = 1250 and n = 1200 give
    ''' 1200 - 11 * 50 = 650. A negative jw yields 0; otherwise upanteil is called and its anteil1
    ''' is taken.
    ''' </summary>
    Private Sub mlst1215()


        If lzz >= 1 Then
            jw = jwlstn - 11 * (jwlsta - jwlstn)
            If jw < 0 Then
                anteil1 = 0
            Else
                upanteil()
            End If
            lstlzz = anteil1
            jw = jwsolzn - 11 * (jwsolza - jwsolzn)
            If jw < 0 Then
                anteil1 = 0
            Else
                upanteil()
            End If
            solzlzz = anteil1
            jw = jwbkn - 11 * (jwbka - jwbkn)
            If jw < 0 Then
                anteil1 = 0
            Else
                upanteil()
            End If
            Dim wanteil As Double
            ' kistlzz uses anteil1 from the third pair. For daily periods (lzz 2) the share is
            ' computed per tax day, rounded down after applying kistproz, and scaled back. With
            ' anteil1 300, 15 days and kistproz 9, that gives 20 per day, Floor(180) / 100 = 1.8,
            ' times 15 = 27. Monthly periods give Floor(300 * 9) / 100 = 27 directly.
            Select Case lzz
                Case 2
                    wanteil = anteil1 / steuertage
                    kistlzz = Math.Floor(wanteil * kistproz) / 100 * steuertage
                Case Else
                    wanteil = anteil1
                    kistlzz = Math.Floor(wanteil * kistproz) / 100
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Loads the billing year's limits and rates into fields. Only 2015 to 2023 have cases. For any
    ''' other year the local rates stay 0, and w1stkl5, w2stkl5, w3stkl5, gfb and solzfrei keep
    ''' their previous values. In 2015, w1stkl5 is set only for month 12.
    ''' </summary>
    Private Sub mpara()

        Dim wanteilig, wanteilik, wpvzuschlag As Integer
        Dim wjahr, wmonat As Integer

        wjahr = Form1.AbrechnungDateTimePicker.Value.Year
        wmonat = Form1.AbrechnungDateTimePicker.Value.Month
        Dim wbbgrente_w, wbbgrente_o, wrvbeitrsatz_an, wtbsvorv, wbbgkvpv, wkbeitrsatz, wzsatz, wvhsatz_an As Double
        Dim wpvbeitrsatz_an, wvhsatz_ag, wpvbeitrsatz_as, wvhsatz_ag_as, wzusatz_BaB As Double
        Select Case wjahr
            Case 2015
                wbbgrente_w = 62400
                wbbgrente_o = 72600
                wrvbeitrsatz_an = 0.0935
                wtbsvorv = 0.6
                wbbgkvpv = 49500
                wkbeitrsatz = 0.07
                ' wzsatz comes from Form1.dicZu keyed by the employee's KKnummer and is treated as
                ' a percentage when KVSatzAN is built below.
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07
                wpvbeitrsatz_an = 0.01175
                wvhsatz_ag = 0.01175
                wpvbeitrsatz_as = 0.01675
                wvhsatz_ag_as = 0.00675
                wzusatz_BaB = 0.0025
                If wmonat = 12 Then
                    w1stkl5 = 9763

                End If

            Case 2016
                wbbgrente_w = 64800
                wbbgrente_o = 74400
                wrvbeitrsatz_an = 0.0935
                wtbsvorv = 0.64
                wbbgkvpv = 50850
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07
                wpvbeitrsatz_an = 0.01175
                wvhsatz_ag = 0.01175
                wpvbeitrsatz_as = 0.01675
                wvhsatz_ag_as = 0.00675
                wzusatz_BaB = 0.0025
                w1stkl5 = 10070
                w2stkl5 = 26832
                w3stkl5 = 203557
                gfb = 8652
                solzfrei = 972

            Case 2017
                wbbgrente_w = 68400
                wbbgrente_o = 76200
                wrvbeitrsatz_an = 0.0935
                wtbsvorv = 0.68
                wbbgkvpv = 52200
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07
                wpvbeitrsatz_an = 0.01275
                wvhsatz_ag = 0.01275
                wpvbeitrsatz_as = 0.01775
                wvhsatz_ag_as = 0.00775
                wzusatz_BaB = 0.0025
                w1stkl5 = 10240
                w2stkl5 = 27029
                w3stkl5 = 205043
                gfb = 8820
                solzfrei = 972

            Case 2018

                wbbgrente_w = 69600
                wbbgrente_o = 78000
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 0.72
                wbbgkvpv = 53100
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07
                wpvbeitrsatz_an = 0.01275
                wvhsatz_ag = 0.01275
                wpvbeitrsatz_as = 0.01775
                wvhsatz_ag_as = 0.00775
                wzusatz_BaB = 0.0025
                w1stkl5 = 10440
                w2stkl5 = 27475
                w3stkl5 = 208426
                gfb = 9000
                solzfrei = 972

            Case 2019

                wbbgrente_w = 73800
                wbbgrente_o = 80400
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 0.76
                wbbgkvpv = 54450
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07450000000000001
                wpvbeitrsatz_an = 0.01525
                wvhsatz_ag = 0.01525
                wpvbeitrsatz_as = 0.02025
                wvhsatz_ag_as = 0.01025
                wzusatz_BaB = 0.0025
                w1stkl5 = 10635
                w2stkl5 = 27980
                w3stkl5 = 212261
                gfb = 9168
                solzfrei = 972

            Case 2020

                wbbgrente_w = 77400
                wbbgrente_o = 82800
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 0.8
                wbbgkvpv = 56250
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07550000000000001
                wpvbeitrsatz_an = 0.01525
                wvhsatz_ag = 0.01525
                wpvbeitrsatz_as = 0.02025
                wvhsatz_ag_as = 0.01025
                wzusatz_BaB = 0.0025
                w1stkl5 = 10898
                w2stkl5 = 28526
                w3stkl5 = 216400
                gfb = 9408
                solzfrei = 972

            Case 2021

                wbbgrente_w = 80400
                wbbgrente_o = 85200
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 0.84
                wbbgkvpv = 58050
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07650000000000001
                wpvbeitrsatz_an = 0.01525
                wvhsatz_ag = 0.01525
                wpvbeitrsatz_as = 0.02025
                wvhsatz_ag_as = 0.01025
                wzusatz_BaB = 0.0025
                w1stkl5 = 11237
                w2stkl5 = 28959
                w3stkl5 = 219690
                gfb = 9744
                solzfrei = 16956
            Case 2022

                wbbgrente_w = 81000
                wbbgrente_o = 84600
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 0.88
                wbbgkvpv = 58050
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07650000000000001
                wpvbeitrsatz_an = 0.01525
                wvhsatz_ag = 0.01525
                wpvbeitrsatz_as = 0.02025
                wvhsatz_ag_as = 0.01025
                wzusatz_BaB = 0.0035
                w1stkl5 = 11793
                w2stkl5 = 29298
                w3stkl5 = 222260
                gfb = 10347
                solzfrei = 16956
            Case 2023

                wbbgrente_w = 85200
                wbbgrente_o = 87600
                wrvbeitrsatz_an = 0.093
                wtbsvorv = 1
                wbbgkvpv = 59850
                wkbeitrsatz = 0.07
                wzsatz = Form1.dicZu(Form1.Test1DataSet.Personalstamm(index).KKnummer)
                wvhsatz_an = 0.07800000000000001
                wpvbeitrsatz_an = 0.01525
                wvhsatz_ag = 0.01525
                wpvbeitrsatz_as = 0.02025
                wvhsatz_ag_as = 0.01025
                wzusatz_BaB = 0.0035
                w1stkl5 = 12485
                w2stkl5 = 31404
                w3stkl5 = 222260
                gfb = 10908
                solzfrei = 17543
        End Select

        ' The RV fields are set only for the exact group text "1 Voller Beitrag". BBGOst true
        ' selects wbbgrente_w and false selects wbbgrente_o. Any other group leaves BBGRV,
        ' RVSatzAN and TBSVorv as they were.
        If Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And _
                Form1.Test1DataSet.Personalstamm(index).BBGOst = True Then
            wanteilig = 1
        ElseIf Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And _
                Form1.Test1DataSet.Personalstamm(index).BBGOst = False Then
            wanteilig = 0
        Else
            wanteilig = 2
        End If
        If Form1.Test1DataSet.Personalstamm(index).PVSachsen = True Then wanteilik = 1

        ' The surcharge needs both the PVZuschlag flag and Form1.nyears of at least 23, and it is
        ' added to PVSatzAN only, not to PVSatzAG.
        If Form1.Test1DataSet.Personalstamm(index).PVZuschlag = True And Form1.nyears >= 23 Then
            wpvzuschlag = 1
        End If
        If wanteilig < 2 Then
            If wanteilig = 0 Then
                BBGRV = wbbgrente_o
            Else
                BBGRV = wbbgrente_w
            End If

            RVSatzAN = wrvbeitrsatz_an
            TBSVorv = wtbsvorv
        End If
        BBGKVPV = wbbgkvpv
        KVSatzAG = wvhsatz_an
        ' Up to 2018 the full wzsatz percentage is added to wkbeitrsatz; from 2019 only half of it
        ' is, and the sum is passed through myRound with 5. For wzsatz 1.1 this gives 0.011 + 0.07
        ' = 0.081 in 2018 and 0.0055 + 0.07 = 0.0755 in 2019.
        If wjahr <= 2018 Then
            KVSatzAN = (wzsatz / 100) + wkbeitrsatz
        Else
            KVSatzAN = ((wzsatz / 2) / 100) + wkbeitrsatz
            KVSatzAN = myRound(KVSatzAN, 5)
        End If

        ' PVSachsen switches both PV rates to the _as values. Otherwise wanteilik keeps its
        ' default 0 and the regular rates apply.
        If wanteilik = 1 Then
            PVSatzAN = wpvbeitrsatz_as
            PVSatzAG = wvhsatz_ag_as
        Else
            PVSatzAN = wpvbeitrsatz_an
            PVSatzAG = wvhsatz_ag
        End If
        If wpvzuschlag = 1 Then
            PVSatzAN += wzusatz_BaB
        End If
    End Sub

    ''' <summary>
    ''' Turns the stored period amounts into annual figures: zre4j, zvbezj, and either jlfreib or
    ''' jlhinzu. lzz is 1 only for exactly 30 Steuertage and 2 for any other count, and later steps
    ''' branch on it.
    ''' </summary>
    Private Sub mre4jl()
        steuertage = Form1.Test1DataSet.Personalstamm(index).Steuertage
        If steuertage = 30 Then
            lzz = 1
        Else
            lzz = 2
        End If
        ' The sum mixes stored Personalstamm amounts with the fields lst2010 computed (Stundenlohn
        ' and the surcharges), so those fields must be current. Pension and the three DV amounts
        ' are subtracted.
        zre4j = Form1.Test1DataSet.Personalstamm(index).Gehalt _
            + Form1.Test1DataSet.Personalstamm(index).VWLAG _
            + Form1.Test1DataSet.Personalstamm(index).Sachbezug _
            + Form1.Test1DataSet.Personalstamm(index).Firmenwagen _
            + Form1.Test1DataSet.Personalstamm(index).KmVersteuerung _
            - Form1.Test1DataSet.Personalstamm(index).Pension _
            + Form1.Test1DataSet.Personalstamm(index).Zulage _
            + Form1.Test1DataSet.Personalstamm(index).Provision _
            + Form1.Test1DataSet.Personalstamm(index).Samstag _
            + Form1.Test1DataSet.Personalstamm(index).ZulageBAV _
            + Form1.Test1DataSet.Personalstamm(index).LFZUrlaub _
            + Form1.Test1DataSet.Personalstamm(index).LFZKrank _
            + Form1.Test1DataSet.Personalstamm(index).LFZFeiertag _
            + Stundenlohn _
            + Überstd _
            + ÜberstdZ _
            + LFZUrlaub _
            + LFZKrank _
            + LFZFeiertag _
            + Samstag _
            + Form1.Test1DataSet.Personalstamm(index).FahrgeldPfl _
            + Form1.Test1DataSet.Personalstamm(index).JobTicketPfl _
            + Form1.Test1DataSet.Personalstamm(index).KUGFeiertag _
            - Form1.Test1DataSet.Personalstamm(index).DVlfd _
            - Form1.Test1DataSet.Personalstamm(index).DVPVAGlfd _
            - Form1.Test1DataSet.Personalstamm(index).DVPVANlfd


        zvbezj = Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug
        Dim wfreibetrag As Double = Form1.Test1DataSet.Personalstamm(index).MFreibetrag
        Dim wjfreibetrag As Double = Form1.Test1DataSet.Personalstamm(index).JFreibetrag
        faktor = Form1.Test1DataSet.Personalstamm(index).Faktor
        ' A stored faktor of 0 is read as 1, so Floor(st * faktor) in the callers is not forced to
        ' 0.
        If faktor = 0 Then
            faktor = 1
        End If
        ' nettolfd is added before annualizing, so it is scaled exactly like the wage.
        zre4j += nettolfd

        Select Case lzz
            Case 1
                ' For monthly periods every amount is multiplied by 12. An MFreibetrag of 200
                ' gives jlfreib 2400; -200 instead gives jlhinzu 2400. In both cases the other
                ' field is 0.
                zre4j *= 12
                zvbezj *= 12
                If wfreibetrag > 0 Then
                    jlfreib = wfreibetrag * 12
                    jlhinzu = 0
                ElseIf wfreibetrag < 0 Then
                    jlhinzu = wfreibetrag * 12 * -1
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If

            Case 2
                ' For daily periods the per-day amount is rounded to cents and scaled to 360 days:
                ' 1500 over 15 days gives 100.00 * 360 = 36000. The monthly allowance is spread
                ' over 30 days the same way.
                zre4j = Math.Round(zre4j / steuertage, 2) * 360
                zvbezj = Math.Round(zvbezj / steuertage, 2) * 360
                If wfreibetrag > 0 Then
                    jlfreib = Math.Round(wfreibetrag / 30, 2) * 360
                    jlhinzu = 0
                ElseIf wfreibetrag < 0 Then
                    jlhinzu = Math.Round(wfreibetrag / 30 * -1, 2) * 360
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If
            Case Else
                If wjfreibetrag > 0 Then
                    jlfreib = wjfreibetrag
                    jlhinzu = 0
                ElseIf wjfreibetrag < 0 Then
                    jlhinzu = wjfreibetrag * -1
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If
        End Select

    End Sub


    ''' <summary>
    ''' Derives alte from age and zre4j, then fvb, fvbz, fvbso and fvbzso from the pension fields.
    ''' Every lookup uses a single index, wjahrdiff, into parallel 37-entry tables whose entries 0
    ''' and 36 are zero.
    ''' </summary>
    Private Sub mre4()

        Dim wfvbtage As Integer = 12
        Dim wmre4, wwvbez, wevp, blberech, wzhj, wfvbjso, wuvbez, wmvbez As Double
        Dim wbjahr, wfaktor As Double
        Dim wjahr, wjahralt, wjahrneu, wjahrdiff, wejahr As Integer
        Dim TAB4_EUR() As Double = {0, 0.4, 0.384, 0.368, 0.352, 0.336, 0.32, 0.304, 0.288, 0.272, 0.256, 0.24, 0.224, 0.208, 0.192,
                    0.176, 0.16, 0.152, 0.144, 0.136, 0.128, 0.12, 0.112, 0.104, 0.096, 0.088, 0.08, 0.072,
                    0.064, 0.056, 0.048, 0.04, 0.032, 0.024, 0.016, 0.008, 0}
        Dim TAB4_FVB() As Integer = {0, 3000, 2880, 2760, 2640, 2520, 2400, 2280, 2160, 2040, 1920, 1800, 1680, 1560, 1440,
                                      1320, 1200, 1140, 1080, 1020, 960, 900, 840, 780, 720, 660, 600, 540, 480, 420,
                                      360, 300, 240, 180, 120, 60, 0}
        Dim TAB4_FVBZ() As Integer = {0, 900, 864, 828, 792, 756, 720, 684, 648, 612, 576, 540, 504, 468, 432,
                                      396, 360, 342, 324, 306, 288, 270, 252, 234, 216, 198, 180, 162, 144, 126, 108,
                                      90, 72, 54, 36, 18, 0}
        ' TAB4_ALT refers to the same array as TAB4_EUR, so both lookups give identical rates.
        Dim TAB4_ALT() As Double = TAB4_EUR
        Dim TAB4_ALTEU() As Integer = {0, 1900, 1824, 1748, 1672, 1596, 1520, 1444, 1368, 1292, 1216, 1140, 1064, 988, 912,
                                      836, 760, 722, 684, 646, 608, 570, 532, 494, 456, 418, 380, 342, 304, 266,
                                      228, 190, 152, 114, 76, 38, 0}

        wzhj = Form1.Test1DataSet.Personalstamm(index).Vbezerstjahr
        wbjahr = Form1.Test1DataSet.Personalstamm(index).Sonsterstjahr
        wjahr = DatePart(DateInterval.Year, Form1.AbrechnungDateTimePicker.Value)
        ' Age is counted as completed at the start of the billing year. A 63-year-old born in
        ' January on the first day of the month is moved up to 64.
        wjahralt = wjahr - Year(Form1.Test1DataSet.Personalstamm(index).Geburtsdatum) - 1
        If wjahralt = 63 And
            Month(Form1.Test1DataSet.Personalstamm(index).Geburtsdatum) = 1 And
            DateAndTime.Day(Form1.Test1DataSet.Personalstamm(index).Geburtsdatum) = 1 Then
            wjahralt += 1
        End If
        ' From 64 completed years on, the index comes from birth year plus 65. Younger employees
        ' get 9999, which maps to index 36, where rate and cap are 0, so alte is 0. Example: born
        ' 1955 and billed in 2021 gives age 65, wjahrneu 2020, index 16, rate 0.16 and cap 760. A
        ' zre4j of 40000 then gives 6400, which is capped to 760.
        If wjahralt >= 64 Then
            wjahrneu = (Year(Form1.Test1DataSet.Personalstamm(index).Geburtsdatum) + 64) + 1
        Else
            wjahrneu = 9999
        End If

        Select Case wjahrneu
            Case Is < 2006
                wjahrdiff = 1
            Case Is < 2040
                wjahrdiff = wjahrneu - 2004
            Case Else
                wjahrdiff = 36
        End Select
        '  Ermittlung Altersentlastungsbetrag
        blberech = zre4j
        alte = Math.Ceiling(blberech * TAB4_ALT(wjahrdiff))
        wfaktor = TAB4_ALTEU(wjahrdiff)
        If alte > wfaktor Then
            alte = wfaktor
        End If

        ' Without an annual zvbezj, all four amounts are zeroed and the method stops; alte has
        ' already been set above.
        If zvbezj = 0 Then
            fvb = 0
            fvbz = 0
            fvbzso = 0
            fvbso = 0
            Exit Sub
        End If
        '  Ermittlung Versorgungsfreibetrag
        If Form1.Test1DataSet.Personalstamm(index).Erstbezugsjahr = "vor 2006" Then
            wjahrdiff = 1
        Else
            wejahr = Integer.Parse(Form1.Test1DataSet.Personalstamm(index).Erstbezugsjahr)
            If wejahr < 2040 Then

                wjahrdiff = wejahr - 2004
            Else
                wjahrdiff = 36
            End If
        End If

        If lzz = 3 Then
            wmre4 = wzhj * wfvbtage + wbjahr
            wfvbjso = TAB4_FVB(wjahrdiff) / 12 * wfvbtage
            fvbz = Math.Ceiling(TAB4_FVBZ(wjahrdiff) / 12 * wfvbtage)
        Else
            ' wmre4 is twelve times Vbezerstjahr plus Sonsterstjahr.
            wmre4 = wzhj * 12 + wbjahr
            wfvbjso = TAB4_FVB(wjahrdiff)
            fvbz = TAB4_FVBZ(wjahrdiff)
        End If
        ' fvb is that base times the year rate, rounded to cents, then capped at TAB4_FVB; from
        ' 2016 it also may not exceed zvbezj. Example with first year 2010 (index 6) and
        ' Vbezerstjahr 1000: 12000 * 0.32 is about 3840, which is capped to 2400, and fvbz is 720.
        wwvbez = wmre4 * TAB4_EUR(wjahrdiff) + 0.005
        fvb = Math.Round(wwvbez, 2)
        If fvb > wfvbjso Then
            fvb = wfvbjso
        End If
        If wjahr >= 2016 Then
            If fvb > zvbezj Then
                fvb = zvbezj
            End If
        End If
        '  Ermittlung Zuschussrente
        fvbso = fvb + Math.Round(wevp * TAB4_EUR(wjahrdiff) + 0.005, 2)
        If fvbso > TAB4_FVB(wjahrdiff) Then
            fvbso = TAB4_FVB(wjahrdiff)
        End If
        ' fvbzso is fvbz rounded up, then capped at the rounded-up remaining base wuvbez and at
        ' TAB4_FVBZ.
        wuvbez = wmre4 + wevp - fvbso
        fvbzso = Math.Ceiling(fvbz + wevp)
        If fvbzso > wuvbez Then
            fvbzso = Math.Ceiling(wuvbez)
        End If
        If fvbzso > TAB4_FVBZ(wjahrdiff) Then
            fvbzso = TAB4_FVBZ(wjahrdiff)
        End If
        ' fvbz is finally limited to the rounded-up base left after fvb. In the example above,
        ' 12000 - 2400 = 9600 leaves fvbz at 720.
        wmvbez = wmre4 - fvb ' ungerundeter Hinzurechnungsbetrag zum Versorgungsbezug
        If fvbz > wmvbez Then
            fvbz = Math.Ceiling(wmvbez)
        End If

    End Sub

End Class
