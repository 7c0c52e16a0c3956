' Works out the yearly income tax on other pay, and the share of that tax owed on multi-year
' payments, from the selected employee's master record and their year-to-date Lohnkonto sums.
' mosonst projects the regular pay over the rest of the year, fills the shared year fields and
' stores the baseline tax in lstoso. mvmt takes that baseline (or lstso when it is nonzero), then
' runs mlstjahr twice, once with kennvmt 2 and once with kennvmt 1. The smaller of the two
' increases over the baseline becomes stv, which drives solzv and kistv. All these methods read
' and write fields of the class and depend on the index of the current employee.
Imports System
Partial Public Class Berechnung


    ''' <summary>
    ''' Finds the yearly tax without other pay by adding year-to-date Lohnkonto sums to regular pay
    ''' projected to December, and leaves it in lstoso scaled by 100.
    ''' </summary>
    Private Sub mosonst()
        Try
            Dim j As Double
            Dim bisher, zusammen, Lzz
            Dim jahr As Integer
            Dim monat As Integer
            Dim monatnu
            Dim ergebnis As Double
            Dim abc1 As Double
            Dim entmonate As Integer
            Dim erg, erg1 As Double

            jahr = Form1.AbrechnungDateTimePicker.Value.Year
            monat = Form1.AbrechnungDateTimePicker.Value.Month
            ' The current month counts as well, so April gives 12 - 4 + 1 = 9 months.
            entmonate = 12 - monat + 1
            ergebnis = (Form1.Test1DataSet.Personalstamm.Item(index).Gehalt + nettolfd + _
            Form1.Test1DataSet.Personalstamm.Item(index).VWLAG + _
            Form1.Test1DataSet.Personalstamm.Item(index).Sachbezug + Form1.Test1DataSet.Personalstamm.Item(index).Firmenwagen + _
            Form1.Test1DataSet.Personalstamm.Item(index).KmVersteuerung - _
            Form1.Test1DataSet.Personalstamm.Item(index).Pension + Form1.Test1DataSet.Personalstamm.Item(index).Provision + _
            Form1.Test1DataSet.Personalstamm.Item(index).Samstag + Form1.Test1DataSet.Personalstamm.Item(index).LFZUrlaub + _
            Form1.Test1DataSet.Personalstamm.Item(index).LFZKrank + _
            Form1.Test1DataSet.Personalstamm.Item(index).LFZFeiertag + _
            Form1.Test1DataSet.Personalstamm.Item(index).FahrgeldPfl + Form1.Test1DataSet.Personalstamm.Item(index).JobTicketPfl + _
            Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag - Form1.Test1DataSet.Personalstamm.Item(index).DVlfd - _
            Form1.Test1DataSet.Personalstamm.Item(index).DVPVAGlfd - Form1.Test1DataSet.Personalstamm.Item(index).DVPVANlfd + _
            Form1.Test1DataSet.Personalstamm.Item(index).Zulage + Form1.Test1DataSet.Personalstamm.Item(index).ZulageBAV + Stundenlohn + _
            Überstd + ÜberstdZ + LFZUrlaub + Samstag + LFZKrank + LFZFeiertag) * entmonate
            abc1 = (Form1.Test1DataSet.Personalstamm.Item(index).Versorgungsbezug) * entmonate
            j = Form1.Test1DataSet.Personalstamm.Item(index).JFreibetrag
            Dim nummer As Integer = Form1.Test1DataSet.Personalstamm.Item(index).PersNummer
            ' Compute returns DBNull when no row matches the employee and year.
            bisher = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Steuerbrutto)", "Persnr = " & nummer & " and Jahr = " & jahr)
            zusammen = Form1.Test1DataSet.Lohnkonto.Compute("SUM(AbfindungEinmal)", "Persnr = " & nummer & " and Jahr = " & jahr)
            Lzz = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Energie)", "Persnr = " & nummer & " and Jahr = " & jahr)
            monatnu = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Versorgungsbrutto)", "Persnr = " & nummer & " and Jahr = " & jahr)
            ' If any one sum is DBNull, all three year fields start again from zero, so partial
            ' sums are never mixed.
            If IsDBNull(bisher) Or IsDBNull(zusammen) Or IsDBNull(monatnu) Or IsDBNull(Lzz) Then
                zre4j = 0.0
                jre4ent = 0.0
                zvbezj = 0.0
            Else
                ' The AbfindungEinmal and Energie sums are kept apart in jre4ent, so they can be
                ' taken off zre4vp after mre4abz.
                jre4ent = CDbl(zusammen) + CDbl(Lzz)
                zre4j = bisher
                zvbezj = monatnu
            End If
            zvbezj += abc1
            zre4j += ergebnis
            ' A positive yearly allowance goes to jlfreib. A negative one goes to jlhinzu as its
            ' size, so -300 sets jlhinzu to 300 and jlfreib to 0.
            If j > 0 Then
                jlfreib = j
                jlhinzu = 0.0
            ElseIf j < 0 Then
                jlhinzu = j * -1.0
                jlfreib = 0.0
            Else
                jlfreib = 0.0
                jlhinzu = 0.0
            End If

            ' mre4abz must run after mre4, and zre4vp is reduced only after that, so the one-off
            ' amounts stay out of the pension-base figure.
            mre4()
            mre4abz()
            zre4vp -= jre4ent

            ' December 2015 uses mztabfbn. In 2016 and later, mztabfb runs in the Else branch and
            ' then once more on the following line.
            If jahr = 2015 And monat = 12 Then
                mztabfbn()
            Else
                mztabfb()
            End If
            If jahr >= 2016 Then mztabfb()

            vfrbs1 = (anp + fvb + fvbz) * 100.0


            mlstjahr()

            erg = (zve - gfb) * 100.0
            erg1 = st * 100

            ' Scaled by 100. mvmt reads this as its baseline when lstso is zero.
            lstoso = erg1

        Catch ex0 As System.IndexOutOfRangeException

        Catch ex1 As System.Data.DeletedRowInaccessibleException

        Catch ex2 As System.InvalidCastException

        Catch ex3 As System.Exception
            ' Only exceptions not listed above reach this message. Index, deleted-row and cast
            ' errors end the method with no message and leave lstoso as it was.
            MessageBox.Show(ex3.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Redoes the allowance steps for other pay. fvb is replaced by fvbso before mre4abz uses it,
    ''' while fvbz is replaced only afterwards and so is first used by the table step.
    ''' </summary>
    Private Sub mre4sonst()
        Dim jahr As Integer
        Dim monat As Integer
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        monat = Form1.AbrechnungDateTimePicker.Value.Month

        mre4()
        fvb = fvbso
        mre4abz()
        ' Takes off sonstent as well as the one-off amounts, unlike mosonst.
        zre4vp -= jre4ent + sonstent
        fvbz = fvbzso
        If jahr = 2015 And monat = 12 Then
            mztabfbn()
        Else
            mztabfb()
        End If
        If jahr >= 2016 Then mztabfb()
    End Sub

    ''' <summary>
    ''' Works out tax, surcharge and church tax on the multi-year payments vmt and vkapa, on top of
    ''' the baseline yearly tax.
    ''' </summary>
    Private Sub mvmt()
        Dim j As Double
        Dim bisher, zusammen, monatnu, Lzz
        Dim jahr As Integer
        Dim monat As Integer
        Dim entmonate As Integer
        Dim ergebnis As Double
        Dim A0 As Double
        Dim A1 As Double
        Dim VBEZm As Double
        Dim VBEZvorj As Double
        Dim freibetrag As Double
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        monat = Form1.AbrechnungDateTimePicker.Value.Month
        entmonate = 12 - monat + 1

        ergebnis = (Form1.Test1DataSet.Personalstamm.Item(index).Gehalt + nettolfd + _
                    Form1.Test1DataSet.Personalstamm.Item(index).VWLAG + _
                    Form1.Test1DataSet.Personalstamm.Item(index).Sachbezug + _
                    Form1.Test1DataSet.Personalstamm.Item(index).Firmenwagen + _
                    Form1.Test1DataSet.Personalstamm.Item(index).KmVersteuerung - _
                    Form1.Test1DataSet.Personalstamm.Item(index).Pension + _
                    Form1.Test1DataSet.Personalstamm.Item(index).Provision + _
                    Form1.Test1DataSet.Personalstamm.Item(index).Samstag + _
                    Form1.Test1DataSet.Personalstamm.Item(index).LFZUrlaub + _
                    Form1.Test1DataSet.Personalstamm.Item(index).LFZKrank + _
                    Form1.Test1DataSet.Personalstamm.Item(index).LFZFeiertag + _
                    Form1.Test1DataSet.Personalstamm.Item(index).FahrgeldPfl + _
                    Form1.Test1DataSet.Personalstamm.Item(index).JobTicketPfl + _
                    Form1.Test1DataSet.Personalstamm.Item(index).KUGFeiertag - _
                    Form1.Test1DataSet.Personalstamm.Item(index).DVlfd - _
                    Form1.Test1DataSet.Personalstamm.Item(index).DVPVAGlfd - _
                    Form1.Test1DataSet.Personalstamm.Item(index).DVPVANlfd + _
                    Form1.Test1DataSet.Personalstamm.Item(index).Zulage + _
                    Form1.Test1DataSet.Personalstamm.Item(index).ZulageBAV + _
                    Stundenlohn + Überstd + ÜberstdZ + LFZUrlaub + Samstag + LFZKrank + LFZFeiertag) * entmonate
        VBEZm = (Form1.Test1DataSet.Personalstamm.Item(index).Versorgungsbezug) * entmonate

        A0 = Form1.Test1DataSet.Personalstamm.Item(index).AbfindungVB
        A1 = Form1.Test1DataSet.Personalstamm.Item(index).JubiläumVB
        VBEZvorj = Form1.Test1DataSet.Personalstamm.Item(index).Abfindung
        freibetrag = Form1.Test1DataSet.Personalstamm.Item(index).Jubiläum

        j = Form1.Test1DataSet.Personalstamm.Item(index).JFreibetrag
        If j > 0 Then
            jlfreib = j
            jlhinzu = 0.0
        ElseIf j < 0 Then
            jlhinzu = j * -1.0
            jlfreib = 0.0
        Else
            jlfreib = 0.0
            jlhinzu = 0.0
        End If

        ' vkapa is clamped at zero but vmt is not. The tax block runs only when their sum is
        ' positive.
        vkapa = A0 + A1
        vmt = VBEZvorj + freibetrag

        If vkapa < 0 Then vkapa = 0.0

        If vmt + vkapa > 0 Then
            Dim lstoso0 As Double = 0.0
            Dim erg00 As Double
            Dim abcd As Double
            ' mosonst must run before the Lohnkonto reads below, because it overwrites zre4j,
            ' jre4ent and zvbezj, which are then set afresh here.
            If lstso = 0 Then
                mosonst()
                lstoso0 = lstoso
            Else
                lstoso0 = lstso
            End If

            vbezbso = sterbe + vkapa
            Dim nummer As Integer = Form1.Test1DataSet.Personalstamm.Item(index).PersNummer
            bisher = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Steuerbrutto)", "Persnr = " & nummer & " and Jahr = " & jahr)
            zusammen = Form1.Test1DataSet.Lohnkonto.Compute("SUM(AbfindungEinmal)", "Persnr = " & nummer & " and Jahr = " & jahr)
            Lzz = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Energie)", "Persnr = " & nummer & " and Jahr = " & jahr)
            monatnu = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Versorgungsbrutto)", "Persnr = " & nummer & " and Jahr = " & jahr)
            If IsDBNull(bisher) Or IsDBNull(zusammen) Or IsDBNull(monatnu) Or IsDBNull(Lzz) Then
                zre4j = 0.0
                jre4ent = 0.0
                zvbezj = 0.0
            Else
                jre4ent = CDbl(zusammen) + CDbl(Lzz)
                zre4j = bisher
                zvbezj = monatnu
            End If

            ' Unlike mosonst, the year wage here also holds the other pay sonstb, vmt and
            ' nettoeinmal, and the pension pay holds vbs and vkapa.
            zre4j = zre4j + sonstb + vmt + ergebnis + nettoeinmal
            zvbezj = zvbezj + vbs + vkapa + VBEZm

            ' First pass with kennvmt 2 gives erg00. The allowances are then recomputed and a
            ' second pass with kennvmt 1 gives abcd.
            kennvmt = 2
            mre4sonst()
            mlstjahr()

            erg00 = st * 100

            mre4abz()
            zre4vp -= jre4ent + sonstent

            kennvmt = 1
            mlstjahr()

            abcd = (st * 100)
            stv = abcd - lstoso0

            erg00 -= lstoso0

            ' stv is the smaller increase over the baseline. For example, with lstoso0 100000,
            ' abcd 150000 and erg00 160000 the increases are 50000 and 60000, so stv is 50000.
            ' With faktor 1 it becomes Floor(50000) / 100 = 500.
            If erg00 < stv Then stv = erg00
            If stv < 0 Then
                stv = 0.0
            Else
                stv = Math.Floor(stv * faktor) / 100.0

            End If
            ' With stv 500: Floor(2750) / 100 = 27.50. Floor cuts off fractions of a cent.
            solzv = Math.Floor(stv * 5.5) / 100.0
            kistv = Math.Floor(stv * kistproz) / 100.0
            ' From 2021 the surcharge is set to zero unless stv plus jbmg exceeds solzfrei.
            ' Before 2021 it is always charged.
            If jahr >= 2021 Then
                If stv + jbmg > solzfrei Then
                    solzv = Math.Floor(stv * 5.5) / 100.0
                Else
                    solzv = 0.0
                End If
            End If
        Else
            stv = 0.0
            solzv = 0.0
            kistv = 0.0
        End If
        ' mvpSonst is rescaled in place, so the field holds the divided value once this call ends.
        ' mvp is then cut off to two decimals.
        If mvpSonst < 0 Then
            mvpSonst = 0.0
        Else
            mvpSonst /= 100.0
        End If
        mvp = Math.Floor(((mvpSonst + vkvlzz) * 100.0)) / 100.0
    End Sub


End Class
