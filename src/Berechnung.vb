Partial Public Class Berechnung
    ''' <summary>
    ''' All inputs, rates and results of a payroll run live in fields of this instance, and the
    ''' methods overwrite them in place. Values therefore persist from one call to the next unless
    ''' they are reset explicitly, as abrechnung does with the jw*, schleifz and zre4vpm fields.
    ''' </summary>
    Dim stkl As Integer       'Steuerklasse
    Dim jw As Double          'Jahreswerte
    Dim jbmg As Double        'BMG Jahr
    Dim vbezbso As Double     'bruttoBMG für Lohnsteuer
    Public Stundenlohn As Double
    Public Überstd As Double
    Public ÜberstdZ As Double
    Public Samstag As Double
    Public Sonntag As Double
    Public Sonntag1 As Double
    Public Feiertag As Double
    Public Feiertag1 As Double
    Public Nacht As Double
    Public Nacht1 As Double
    Public LFZUrlaub As Double
    Public LFZKrank As Double
    Public LFZFeiertag As Double
    Private BBGRV As Double                     'Rentenversicherung
    Private RVSatzAN As Double
    Private TBSVorv As Double
    Private BBGKVPV As Double                   'Bemessungsgrundlage Krankenversicherung, Pflegeversicherung
    Private KVSatzAG As Double
    Private PVSatzAN As Double
    Private PVSatzAG As Double
    Private w1stkl5 As Integer
    Private w2stkl5 As Integer
    Private w3stkl5 As Integer
    Private gfb As Integer                      'Grundfreibetrag
    Private solzfrei As Double                  'Solidaritätszuschlag-Freigrenze
    Private zre4j As Double                     'ZRE4J Jahresfreibetrag
    Private zvbezj As Double                    'ZVBEZ Jahresversorgungsbezug + Jahresversorgungsbezug bei Altersentlastungsbetrag
    Private jlfreib As Double                   'JLFREIB Lohnsteuer Jahresfreibetrag bzw. eingetragener Freibetrag aus ELStAM
    Private jlhinzu As Double                   'JLHINZU Jahresfreibetrag lt. ELStAM, Hinzurechnungsbetrag
    Private lzz As Integer                      '1 Jahr, 2 Monat, 3 Woche, 4 Tag
    Private steuertage As Integer               '12 monat, 52 woche
    Private faktor As Double                    '12 monat, 0,1923076 woche
    Public alte As Double                       'ALTE Altersentlastungsbetrag
    Private fvb As Double
    Private fvbz As Double
    Private fvbzso As Double
    Private fvbso As Double
    Private zre4 As Double
    Private zre4vp As Double
    Private zvbez As Double
    Private kennvmt As Integer                  '1 j/2 m
    Private zkf As Double                       'Kinderfreibetrag
    Private kztab As Integer                    'Kennzeichen Splittingverfahren
    Private kfb As Double
    Private ztabfb As Double
    Private anp As Double
    Private zve As Double
    Private vsp1 As Double
    Private vsp2 As Double
    Private vspn As Double
    Private vsp As Double
    Private vsp3 As Double
    Private pkv As Integer
    Private x As Double
    Private st As Double
    Private zx As Double
    Private anteil1 As Double
    Private kistproz As Double
    Private sonstb As Double
    Private sonstent As Double
    Private sterbe As Double
    Private vbs As Double
    Private lstso As Double
    Private lstoso As Double
    Private jre4ent As Double
    Private vfrbs1 As Double
    Private vmt As Double
    Private vkapa As Double
    Private vkv As Double
    Private vkvlzz As Double
    Private zre4vpm As Double
    Private schleifz As Integer
    Private jwlstn As Double
    Private jwsolza As Double
    Private jwsolzn As Double
    Private jwbka As Double
    Private jwbkn As Double
    Public nettolfd As Double
    Public nettoeinmal As Double
    Public lstlzz As Double
    Public solzlzz As Double
    Public kistlzz As Double
    Public sts As Double
    Public solzs As Double
    Public kists As Double
    Public stv As Double
    Public solzv As Double
    Public kistv As Double
    Public mvp As Double
    Private mvpSonst As Double
    Public KVANAnteil As Double                 'AN Anteil KV gesamt
    Public KVANAnteilLfd As Double              'AN Anteil KV laufend
    Public KVANAnteilEin As Double              'AN Anteil KV einmalig
    Public KVAGAnteil As Double                 'AG Anteil KV gesamt
    Public KVAGAnteilLfd As Double              'AG Anteil KV laufend
    Public KVAGAnteilEin As Double              'AG Anteil KV einmalig
    Public KVBruttoGes As Double                'Bruttoimme besch KV gesamt
    Public KVBruttoLfd As Double                'Bruttoimme besch KV laufend
    Public KVBruttoEin As Double                'Bruttoimme besch KV einmalig
    Public KVPVGleitbruttoAN As Double
    Public KVGleitbrutto As Double              'SV - GZBpflko KV Gesamt
    Public KVGleitLfd As Double                 'SV - GZBpflko KV Laufend
    Public KVGleitEin As Double                 'SV - GZBpflko KV Einmalig
    Public KVANproz As Double                   'SV - KV AN %
    Public KVAGproz As Double                   'SV - KV AG %
    Public KVAGZuschuss As Double
    Public KVFreiwillig As Double               'SV - KV Freiwillige zus. KVuR für AG
    Public KVallg As Double                     'SV - KVuR allg
    Public KVerm As Double                      'SV Ermäßigung KVuRBsatz
    Public KVpauschale As Double                'SV - KVuR pauschal
    Public KVZusatz As Double                   'SV - KV Zusatz
    Public KVFreiwZusatz As Double              'SV Beitrag des AN allein zur freiwilligen KV
    Public KUGKVBruttoGes As Double
    Public RVANAnteilLfd As Double              'AN Anteil RV laufend
    Public RVANAnteilEin As Double              'AN Anteil RV einmalig
    Public RVAGAnteil As Double                 'AG Anteil RV Gesamt
    Public RVAGAnteilLfd As Double              'AG Anteil RV laufend
    Public RVAGAnteilEin As Double              'AG Anteil RV einmalig
    Public RVBruttoGes As Double                'Bruttoimme SV RV Gesamt
    Public RVBruttoLfd As Double                'Bruttoimme SV RV Laufend
    Public RVBruttoEin As Double                'Bruttoimme SV RV Einmalig
    Public RVAVGleitbruttoAN As Double          'SV GZ Gleitbrutto RV/AV
    Public RVGleitbrutto As Double              'SV GZ BPfl Gl Gesamt
    Public RVGleitLfd As Double                 'SV GZ BPfl Gl laufend
    Public RVGleitEin As Double                 'SV GZ BPfl Gl Einmalig
    Public RVANproz As Double                   'SV - Rv AN %
    Public RVAGproz As Double                   'SV - Rv AG %
    Public Insolproz As Double                  'SV % Umlage Insolvenz
    Public InsolGesamt As Double
    Public InsolLfd As Double
    Public InsolEinmal As Double
    Public Uml1proz As Double
    Public Uml2proz As Double
    Public Uml1Gesamt As Double
    Public Uml2Gesamt As Double
    Public RVvoll As Double                     'SV RV voll
    Public RVhalb As Double
    Public RVpauschale As Double
    Public AKBremen As Double
    Public AKSaar As Double
    Public KUGRVBruttoGes As Double
    Public AVANAnteilLfd As Double              'AN Anteil AV laufend
    Public AVANAnteilEin As Double              'AN Anteil AV einmalig
    Public AVAGAnteil As Double                 'AG Anteil AV Gesamt
    Public AVAGAnteilLfd As Double              'AG Anteil AV laufend
    Public AVAGAnteilEin As Double              'AG Anteil AV einmalig
    Public AVBruttoGes As Double                'Bruttoimme SV AV Gesamt
    Public AVBruttoLfd As Double                'Bruttoimme SV AV Laufend
    Public AVBruttoEin As Double                'Bruttoimme SV AV Einmalig
    Public AVGleitbrutto As Double              'SV GZ Bpfl Gl AV  / RV Gesamt
    Public AVGleitLfd As Double                 'SV GZ Bpfl Gl AV  / RV laufend
    Public AVGleitEin As Double                 'SV GZ Bpfl Gl AV  / RV Einmalig
    Public AVANproz As Double                   'SV - AV AN %
    Public AVAGproz As Double                   'SV - AV AG %
    Public AVvoll As Double                     'SV AV voll
    Public AVhalb As Double
    Public KUGAVBruttoGes As Double
    Public PVANAnteil As Double                 'AN Anteil PV Gesamt
    Public PVANAnteilLfd As Double              'AN Anteil PV laufend
    Public PVANAnteilEin As Double              'AN Anteil PV einmalig
    Public PVAGAnteil As Double                 'AG Anteil PV Gesamt
    Public PVAGAnteilLfd As Double              'AG Anteil PV laufend
    Public PVAGAnteilEin As Double              'AG Anteil PV einmalig
    Public PVBruttoGes As Double                'Bruttoimme besch PV Gesamt
    Public PVBruttoLfd As Double                'Bruttoimme besch PV Laufend
    Public PVBruttoEin As Double                'Bruttoimme besch PV Einmalig
    Public PVGleitbrutto As Double              'SV GZ Bpfl Gl PV Gesamt
    Public PVGleitLfd As Double                 'SV GZ Bpfl Gl PV laufend
    Public PVGleitEin As Double                 'SV GZ Bpfl Gl PV Einmalig
    Public PVANproz As Double                   'SV - PV AN %
    Public PVAGproz As Double                   'SV - PV AG %
    Public PVAGZuschuss As Double               'SV Zuschuss PV
    Public PVFreiwillig As Double
    Public PVvoll As Double                     'SV - PV voll
    Public PVhalb As Double                     'SV - Pv halb
    Public KUGPVBruttoGes As Double
    Public pauSteuerAN As Double                '***AN*** Pauschale Stuer AN Gesamt   
    Public pauSteuerANLfd As Double             '***AN*** Pauschale Stuer AN laufend   
    Public pauSteuerANEin As Double             '***AN*** Pauschale Stuer AN einmalig   
    Public pauSteuerAG As Double                '***AG*** Pauschale Steuer AG Gesamt  
    Public pauSteuerAGLfd As Double             '***AG*** Pauschale Steuer AG Laufend  
    Public pauSteuerAGEin As Double             '***AG*** Pauschale Steuer AG Einmalig  
    Public pauLstAN As Double                   '***AN*** Lohnsteuer
    Public pauSoliAN As Double                  '***AN*** Solidaritätszuschlag
    Public pauKiStAN As Double                  '***AN*** Kirchensteuer
    Public pauLstAG As Double                   '***AG*** Lohnsteuer
    Public pauSoliAG As Double                  '***AG*** Solidaritätszuschlag
    Public pauKiStAG As Double                  '***AG*** Kirchensteuer
    Public pauKistVVGesamt As Double
    Public index As Integer
    Public dv1 As DataView = Nothing
#Region "Funktionen"


    ''' <summary>
    ''' Rounds half away from zero: myRound(2.345, 2) gives 234.5 + 0.5 = 235, floored to 2.35, and
    ''' myRound(-2.345, 2) gives -2.35. Math.Round defaults to rounding halves to even, which this
    ''' avoids. Zero returns 0 because the sign is 0.
    ''' </summary>
    Function myRound(ByVal d As Double, ByVal decimals As Integer) As Double
        Dim sign As Integer = Math.Sign(d)
        ' New Decimal(Double) throws OverflowException for NaN, infinity or values beyond the
        ' Decimal range, so d must be a finite amount.
        Dim dec As Decimal = New Decimal(d)

        dec = Math.Abs(dec)
        dec = dec * (10 ^ decimals)
        dec = dec + 0.5
        dec = Math.Floor(dec) / (10 ^ decimals)
        d = dec

        Return sign * d
    End Function


#End Region
#Region "Funktionsaufrufe"


    ''' <summary>
    ''' Runs the whole payroll for one employee in a fixed order: regular pay, net-wage regular
    ''' gross-up, one-off pay, net-wage one-off gross-up, multi-year pay, then flat-rate tax. Each
    ''' tax step is followed by Sozialversicherung, because the sums below read the employee shares
    ''' it sets. With echtabrechnung True, the date and duplicate checks are skipped and index keeps
    ''' the value from the last preview.
    ''' </summary>
    Sub abrechnung(ByVal echtabrechnung As Boolean)
        Dim dv As Integer
        Dim dk As Integer
        Dim aktnettolfd As Double
        Dim aktnettoeinmal As Double
        Dim sumlfd As Double
        Dim sumein As Double
        Dim vgv As Boolean = True
        ' The real-run button is enabled first, so every later check can only disable it.
        Form1.Label56.Text = ""
        Form1.ButtonEchtabrechnung.Enabled = True
        If echtabrechnung = False Then
            ' The first column of the current row is used as the PersNummer key. That row must
            ' exist in Personalstamm, otherwise index becomes -1 and Item(index) throws.
            Dim was = CInt(DirectCast(Form1.PersonalstammBindingSource.Current, DataRowView)(0))
            Dim rowUs = Form1.Test1DataSet.Personalstamm.FindByPersNummer(was)
            index = Form1.Test1DataSet.Personalstamm.Rows.IndexOf(rowUs)
            ' The status label mirrors DataRowState. Deleted and Detached rows show an empty
            ' label.
            Select Case Form1.Test1DataSet.Personalstamm.Item(index).RowState.ToString
                Case "Unchanged"
                    Form1.ToolStripStatusLabel3.Text = "Aktuell"
                Case "Modified"
                    Form1.ToolStripStatusLabel3.Text = "Geändert"
                Case "Added"
                    Form1.ToolStripStatusLabel3.Text = "Neu"
                Case Else
                    Form1.ToolStripStatusLabel3.Text = ""
            End Select
            Dim austrittaufdemartig As Boolean = False
            Dim eintrittinkünftigermonat As Boolean = False
            Dim monateintritt As Integer                                                ' Sonstige Bezüge
            monateintritt = DatePart(DateInterval.Month, Form1.EintrittDateTimePicker.Value)
            ' Months are encoded as year * 100 + month, so month 7 of year Y becomes Y*100+7 and
            ' plain integer comparison is chronological across years.
            dv = DatePart(DateInterval.Year, Form1.EintrittDateTimePicker.Value) * 100 + monateintritt
            ' dk stays 0 when no leaving date is stored, and the check dk > 0 below relies on
            ' that. When the row has a leaving date, AustrittTextBox must hold text CDate can
            ' parse, or it throws.
            If Form1.Test1DataSet.Personalstamm.Item(index).Austritt <> "" Then
                Dim monataustritt As Integer
                monataustritt = DatePart(DateInterval.Month, CDate(Form1.AustrittTextBox.Text))
                dk = DatePart(DateInterval.Year, CDate(Form1.AustrittTextBox.Text)) * 100 + monataustritt
            End If
            Dim montabrechnung As Integer
            Dim monatabrechnung As Integer
            montabrechnung = DatePart(DateInterval.Month, Form1.AbrechnungDateTimePicker.Value)
            monatabrechnung = DatePart(DateInterval.Year, Form1.AbrechnungDateTimePicker.Value) * 100 + montabrechnung
            ' A hire month equal to the settlement month still passes. Only a later hire month
            ' blocks.
            If dv > monatabrechnung Then
                Form1.Label55.Text = "Abrechnung vor Eintritt" & vbNewLine
                Form1.GroupBox13.Visible = False
                austrittaufdemartig = True
            Else
                If dk > 0 Then
                    ' Settling the leaving month itself is allowed. Only months after it block.
                    If dk < monatabrechnung Then
                        Form1.Label55.Text = "Abrechnung nach Austritt" & vbNewLine
                        Form1.GroupBox13.Visible = False
                        eintrittinkünftigermonat = True
                    Else
                        Form1.Label55.Text = ""
                        Form1.GroupBox13.Visible = True
                        eintrittinkünftigermonat = False
                    End If
                Else
                    Form1.Label55.Text = ""
                    Form1.GroupBox13.Visible = True
                    austrittaufdemartig = False
                End If
            End If
            '''Warnen wenn laufender monat bereits abgerechnet ist
            Dim mname As String = MonthName(Form1.AbrechnungDateTimePicker.Value.Month, False)
            Dim iyear As Integer = DatePart(DateInterval.Year, Form1.AbrechnungDateTimePicker.Value)
            Dim strFilter As String = "Jahr = " & iyear.ToString & " and Monat = '" & mname & "'"
            dv1.RowFilter = strFilter
            If dv1.Count > 0 Then
                Form1.Label55.Text += "Monat bereits abgerechnet"
                Form1.GroupBox13.Visible = False
                Form1.ButtonEchtabrechnung.Enabled = False
            Else
                ' Either flag being True blocks the real run. Which of the two is set makes no
                ' difference here.
                If eintrittinkünftigermonat = True Or austrittaufdemartig = True Then
                    Form1.GroupBox13.Visible = False
                Else
                    Form1.Label55.Text = ""
                    Form1.GroupBox13.Visible = True
                    Form1.ButtonEchtabrechnung.Enabled = True
                End If
            End If

            ' This runs after the duplicate-month check and can only disable further. Unless the
            ' setting holds the expected value, a real run is refused once the grid shows two or
            ' more rows.
            If My.Settings.Setting <> "456O56" Then
                If Form1.MonatJahrDataGridView.RowCount >= 2 Then
                    Form1.ButtonEchtabrechnung.Enabled = False
                    Form1.GroupBox14.Visible = True
                End If
            End If
        End If
        ' Clears the net amounts of a previous run before the regular calculation. They are
        ' reloaded from the employee row only afterwards.
        nettolfd = 0
        nettoeinmal = 0

        lst2010()
        Sozialversicherung(vgv)
        ' vgv is True only for the first Sozialversicherung call and for the calls inside the
        ' regular net-wage loop. The one-off and multi-year calls get False.
        vgv = False
        ' A positive Nettolfd means a net-wage agreement. nettolfd starts at the agreed net amount
        ' and is raised each pass by however much the deductions grew. For example, deductions of
        ' 300 rising to 380 add 80, and a next pass rising to 395 adds 15. The loop ends on the
        ' first pass where deductions do not increase.
        nettolfd = Form1.Test1DataSet.Personalstamm.Item(index).Nettolfd
        If nettolfd > 0 Then ' Netto LFD
            vgv = True
            Do
                ' aktnettolfd must be taken before the recalculation so the pass can measure its
                ' own increase.
                aktnettolfd = lstlzz + solzlzz + kistlzz + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                lst2010nettolfd()
                Sozialversicherung(vgv)
                sumlfd = lstlzz + solzlzz + kistlzz + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                nettolfd = nettolfd + sumlfd - aktnettolfd
                zre4vpm = 0 : schleifz = 0 : jwlsta = 0 : jwlstn = 0 : jwsolza = 0 'abfangen alte werte
                jwsolzn = 0 : jwbka = 0 : jwbkn = 0
            Loop While sumlfd > aktnettolfd
        End If
        vgv = False
        lst2010einmal()
        Sozialversicherung(vgv)
        ' The same gross-up as above, applied to one-off pay with sts, solzs and kists instead of
        ' the regular tax results.
        nettoeinmal = Form1.Test1DataSet.Personalstamm.Item(index).Nettoeinmal
        If nettoeinmal > 0 Then ' Netto Einmalig
            Do
                aktnettoeinmal = sts + solzs + kists + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                lst2010nettoeinmal()
                Sozialversicherung(vgv)
                sumein = sts + solzs + kists + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                nettoeinmal = nettoeinmal + sumein - aktnettoeinmal
            Loop While sumein > aktnettoeinmal
        End If
        lst2010mehrjahr()
        Sozialversicherung(vgv)
        Pauschalversteuerung()

        ' The same reset also runs when there is no net-wage agreement, so the next run starts
        ' these fields from zero.
        zre4vpm = 0 : schleifz = 0 : jwlsta = 0 : jwlstn = 0 : jwsolza = 0 'abfangen alte werte
        jwsolzn = 0 : jwbka = 0 : jwbkn = 0

    End Sub

#End Region
End Class
