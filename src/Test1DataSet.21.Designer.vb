Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportDLSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddReportDLSRow(ByVal row As ReportDLSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportDLSRow( _
                    ByVal Persnr As Integer,  _
                    ByVal Jahr As Integer,  _
                    ByVal AMT As Integer,  _
                    ByVal LstAnmeldung As Integer,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Austritt As String,  _
                    ByVal Kinderfreibetrag As Double,  _
                    ByVal Steuerklasse As Integer,  _
                    ByVal Eintritt As Date,  _
                    ByVal Konfession As String,  _
                    ByVal KonfessionEhe As String,  _
                    ByVal MFreibetrag As Integer,  _
                    ByVal JFreibetrag As Integer,  _
                    ByVal BgruppeRV As String,  _
                    ByVal Minijob As Boolean,  _
                    ByVal WoeAZ As Double,  _
                    ByVal Afrei As Double,  _
                    ByVal Faktor As Double,  _
                    ByVal PVZuschlag As Boolean,  _
                    ByVal PVSachsen As Boolean,  _
                    ByVal KVANProzent As Double,  _
                    ByVal Steuerbrutto As Double,  _
                    ByVal Lohnsteuer As Double,  _
                    ByVal Solizuschlag As Double,  _
                    ByVal KiStAN As Double,  _
                    ByVal KiStEhe As Double,  _
                    ByVal Versorgungsbrutto As Double,  _
                    ByVal SteuerbruttoMehr As Double,  _
                    ByVal VersorgungsbruttoMehr As Double,  _
                    ByVal LohnsteuerMehr As Double,  _
                    ByVal SolizuschlagMehr As Double,  _
                    ByVal KistANMehr As Double,  _
                    ByVal KistEheMehr As Double,  _
                    ByVal FahrgeldFrei As Double,  _
                    ByVal JobTicketFrei As Double,  _
                    ByVal FahrgeldPVAG As Double,  _
                    ByVal FahrgeldPVAN As Double,  _
                    ByVal JobTicketPVAG As Double,  _
                    ByVal JobTicketPVAN As Double,  _
                    ByVal Mutterschutz As Double,  _
                    ByVal AbfindungEinmal As Double,  _
                    ByVal Haushalt As Double,  _
                    ByVal Verpflegung As Double,  _
                    ByVal RVANant As Double,  _
                    ByVal RVAGant As Double,  _
                    ByVal AGZuschKVFreiw As Double,  _
                    ByVal AGZuschKVPrivat As Double,  _
                    ByVal AGZuschPV As Double,  _
                    ByVal KVANant As Double,  _
                    ByVal AVANant As Double,  _
                    ByVal PVANant As Double,  _
                    ByVal Mvp As Double,  _
                    ByVal AushilfePVAG As Double,  _
                    ByVal AushilfePVAN As Double,  _
                    ByVal ErhBeihilfePVAN As Double,  _
                    ByVal ErhBeihilfePVAG As Double,  _
                    ByVal PauLstAG As Double,  _
                    ByVal PauSoliAG As Double,  _
                    ByVal PauKiStAG As Double,  _
                    ByVal PauLstAN As Double,  _
                    ByVal PauSoliAN As Double,  _
                    ByVal PauKiStAN As Double,  _
                    ByVal PausteuerAN As Double,  _
                    ByVal PausteuerAG As Double,  _
                    ByVal Steuertage As Integer,  _
                    ByVal RVBrutto As Double,  _
                    ByVal AKSaarBeitrag As Double,  _
                    ByVal AKBremenBeitrag As Double,  _
                    ByVal Auszahlung As Double,  _
                    ByVal Gehalt As Double,  _
                    ByVal Zulage As Double,  _
                    ByVal Provision As Double,  _
                    ByVal Nettolfd As Double,  _
                    ByVal Sachbezug As Double,  _
                    ByVal LFZUrlaub As Double,  _
                    ByVal LFZKrank As Double,  _
                    ByVal LFZFeiertag As Double,  _
                    ByVal Pension As Double,  _
                    ByVal Urlgeld As Double,  _
                    ByVal Einmalbezug As Double,  _
                    ByVal Urlabgeltung As Double,  _
                    ByVal SachbezugEinmal As Double,  _
                    ByVal Weihngeld As Double,  _
                    ByVal Nettoeinmal As Double,  _
                    ByVal Abfindung As Double,  _
                    ByVal Jubiläum As Double,  _
                    ByVal Sonntag As Double,  _
                    ByVal Feiertag As Double,  _
                    ByVal Nacht As Double,  _
                    ByVal Nettoein As Double,  _
                    ByVal Nettoaus As Double,  _
                    ByVal VWLAG As Double,  _
                    ByVal Üleiter As Double,  _
                    ByVal ZahlungSTSVFrei As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal FahrgeldPfl As Double,  _
                    ByVal JobTicketPfl As Double,  _
                    ByVal StdlStunden As Double,  _
                    ByVal StdlFaktor As Double,  _
                    ByVal StdlBetrag As Double,  _
                    ByVal ÜzeitStd As Double,  _
                    ByVal ÜzeitFaktor As Double,  _
                    ByVal ÜzeitBetrag As Double,  _
                    ByVal ÜzeitZStd As Double,  _
                    ByVal ÜzeitZFaktor As Double,  _
                    ByVal ÜzeitZBetrag As Double,  _
                    ByVal ÜzeitZProzent As Double,  _
                    ByVal SonntagStd As Double,  _
                    ByVal SonntagFaktor As Double,  _
                    ByVal SonntagProzent As Double,  _
                    ByVal SonntagBetrag As Double,  _
                    ByVal Sonntag1Std As Double,  _
                    ByVal Sonntag1Faktor As Double,  _
                    ByVal Sonntag1Prozent As Double,  _
                    ByVal Sonntag1Betrag As Double,  _
                    ByVal FeiertagStd As Double,  _
                    ByVal FeiertagFaktor As Double,  _
                    ByVal FeiertagProzent As Double,  _
                    ByVal FeiertagBetrag As Double,  _
                    ByVal Feiertag1Std As Double,  _
                    ByVal Feiertag1Faktor As Double,  _
                    ByVal Feiertag1Prozent As Double,  _
                    ByVal Feiertag1Betrag As Double,  _
                    ByVal NachtStd As Double,  _
                    ByVal NachtFaktor As Double,  _
                    ByVal NachtProzent As Double,  _
                    ByVal NachtBetrag As Double,  _
                    ByVal LFZUrlaubStd As Double,  _
                    ByVal LFZUrlaubFaktor As Double,  _
                    ByVal Monat As String,  _
                    ByVal Kirchensteuer As String,  _
                    ByVal LktoID As Integer,  _
                    ByVal Gleitzone As Boolean,  _
                    ByVal Pausteuer As Boolean,  _
                    ByVal Versorgungsbezug As Double,  _
                    ByVal Erstbezugsjahr As String,  _
                    ByVal Vbezerstjahr As Double,  _
                    ByVal Sonsterstjahr As Double,  _
                    ByVal Sterbegeld As Double,  _
                    ByVal SonstVB As Double,  _
                    ByVal AbfindungVB As Double,  _
                    ByVal JubiläumVB As Double,  _
                    ByVal SteuerbruttoLfd As Double,  _
                    ByVal SteuerbruttoEin As Double,  _
                    ByVal VersorgungsbruttoLfd As Double,  _
                    ByVal VersorgungsbruttoEin As Double,  _
                    ByVal NettobruttoLfd As Double,  _
                    ByVal NettobruttoEin As Double,  _
                    ByVal LohnsteuerLfd As Double,  _
                    ByVal LohnsteuerEin As Double,  _
                    ByVal KirchensteuerGes As Double,  _
                    ByVal KirchensteuerLfd As Double,  _
                    ByVal KirchensteuerEin As Double,  _
                    ByVal KirchensteuerMehr As Double,  _
                    ByVal SolizuschlagLfd As Double,  _
                    ByVal SolizuschlagEin As Double,  _
                    ByVal PausteuerANLfd As Double,  _
                    ByVal PausteuerANEin As Double,  _
                    ByVal PausteuerAGLfd As Double,  _
                    ByVal PausteuerAGEin As Double,  _
                    ByVal Nettolohn As Double,  _
                    ByVal NettolohnLfd As Double,  _
                    ByVal NettolohnEin As Double,  _
                    ByVal InsolvenzGes As Double,  _
                    ByVal InsolvenzLfd As Double,  _
                    ByVal InsolvenzEin As Double,  _
                    ByVal BgruppeKV As String,  _
                    ByVal BgruppeAV As String,  _
                    ByVal BgruppePV As String,  _
                    ByVal PrivateKV As Double,  _
                    ByVal PrivatePV As Double,  _
                    ByVal AGZuschuss As Boolean,  _
                    ByVal BBGOst As Boolean,  _
                    ByVal GleitzoneRV As Boolean,  _
                    ByVal SVTage As Integer,  _
                    ByVal KVBrutto As Double,  _
                    ByVal AVBrutto As Double,  _
                    ByVal PVBrutto As Double,  _
                    ByVal KVBruttolfd As Double,  _
                    ByVal KVBruttoein As Double,  _
                    ByVal RVBruttolfd As Double,  _
                    ByVal RVBruttoein As Double,  _
                    ByVal AVBruttolfd As Double,  _
                    ByVal AVBruttoein As Double,  _
                    ByVal PVBruttolfd As Double,  _
                    ByVal PVBruttoein As Double,  _
                    ByVal KVGleitbrutto As Double,  _
                    ByVal RVGleitbrutto As Double,  _
                    ByVal AVGleitbrutto As Double,  _
                    ByVal PVGleitbrutto As Double,  _
                    ByVal KVANantlfd As Double,  _
                    ByVal KVANantein As Double,  _
                    ByVal RVANantlfd As Double,  _
                    ByVal RVANantein As Double,  _
                    ByVal AVANantlfd As Double,  _
                    ByVal AVANantein As Double,  _
                    ByVal PVANantlfd As Double,  _
                    ByVal PVANantein As Double,  _
                    ByVal KVAGant As Double,  _
                    ByVal KVAGantlfd As Double,  _
                    ByVal KVAGantein As Double,  _
                    ByVal RVAGantlfd As Double,  _
                    ByVal RVAGantein As Double,  _
                    ByVal AVAGant As Double,  _
                    ByVal AVAGantlfd As Double,  _
                    ByVal AVAGantein As Double,  _
                    ByVal PVAGant As Double,  _
                    ByVal PVAGantlfd As Double,  _
                    ByVal PVAGantein As Double,  _
                    ByVal KVAGProzent As Double,  _
                    ByVal RVANProzent As Double,  _
                    ByVal RVAGProzent As Double,  _
                    ByVal AVANProzent As Double,  _
                    ByVal AVAGProzent As Double,  _
                    ByVal PVANProzent As Double,  _
                    ByVal PVAGProzent As Double,  _
                    ByVal InsolvProzent As Double,  _
                    ByVal U1Prozent As Double,  _
                    ByVal U1Beitrag As Double,  _
                    ByVal U2Prozent As Double,  _
                    ByVal U2Beitrag As Double,  _
                    ByVal GehaltJahr As Double,  _
                    ByVal EinmalbezugJahr As Double,  _
                    ByVal NettolfdJahr As Double,  _
                    ByVal NettoeinmalJahr As Double,  _
                    ByVal LohnsteuerJahr As Double,  _
                    ByVal SolizuschlagJahr As Double,  _
                    ByVal KirchensteuerJahr As Double,  _
                    ByVal SteuerbruttoJahr As Double,  _
                    ByVal KVBruttoJahr As Double,  _
                    ByVal RVBruttoJahr As Double,  _
                    ByVal AVBruttoJahr As Double,  _
                    ByVal PVBruttoJahr As Double,  _
                    ByVal KVANantJahr As Double,  _
                    ByVal RVANantJahr As Double,  _
                    ByVal AVANantJahr As Double,  _
                    ByVal PVANantJahr As Double,  _
                    ByVal PausteuerANJahr As Double,  _
                    ByVal BasisPrivateKV As Double,  _
                    ByVal BasisPrivatePV As Double,  _
                    ByVal FrwKV As Double,  _
                    ByVal FrwPV As Double,  _
                    ByVal AGZuschKV As Double,  _
                    ByVal AuszahlungLfd As Double,  _
                    ByVal AuszahlungEin As Double,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VersbezJahr As Double,  _
                    ByVal VersbruttoJahr As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal Mehrfach As Boolean,  _
                    ByVal Gering As Boolean,  _
                    ByVal KKnummer As Integer,  _
                    ByVal KeineInso As Boolean,  _
                    ByVal Gesamtbrutto As Double,  _
                    ByVal GesamtbruttoJahr As Double,  _
                    ByVal KiStRK As Double,  _
                    ByVal KiStEV As Double,  _
                    ByVal UrlAnspruch As Double,  _
                    ByVal Resturlaub As Double,  _
                    ByVal StdlBetragJahr As Double,  _
                    ByVal BGGTS As String,  _
                    ByVal BGStunden As Double,  _
                    ByVal BGBrutto As Double,  _
                    ByVal Nacht1Std As Double,  _
                    ByVal Nacht1Faktor As Double,  _
                    ByVal Nacht1Prozent As Double,  _
                    ByVal Nacht1Betrag As Double,  _
                    ByVal AKSaar As Boolean,  _
                    ByVal AKBremen As Boolean,  _
                    ByVal LFZUrlaubBetrag As Double,  _
                    ByVal LFZKrankStd As Double,  _
                    ByVal LFZKrankFaktor As Double,  _
                    ByVal LFZKrankBetrag As Double,  _
                    ByVal LFZFeiertagStd As Double,  _
                    ByVal LFZFeiertagFaktor As Double,  _
                    ByVal LFZFeiertagBetrag As Double,  _
                    ByVal Persgruppe As String,  _
                    ByVal PersNummer As Integer,  _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Versnr As String,  _
                    ByVal SteuerID As Long,  _
                    ByVal Bankname As String,  _
                    ByVal Iban As String,  _
                    ByVal Geburtsname As String,  _
                    ByVal Titel As String,  _
                    ByVal Geschlecht As String,  _
                    ByVal EntfKM As Double,  _
                    ByVal eTin As String,  _
                    ByVal Beruf As String,  _
                    ByVal BIC As String,  _
                    ByVal StrasseBO As String,  _
                    ByVal PLZBO As String,  _
                    ByVal OrtBO As String,  _
                    ByVal AnzU As Integer,  _
                    ByVal Taetigkeit As Long,  _
                    ByVal Staat As String,  _
                    ByVal Expr1 As Integer,  _
                    ByVal Expr2 As Date,  _
                    ByVal Expr3 As Date,  _
                    ByVal Expr4 As Double,  _
                    ByVal Expr5 As Boolean,  _
                    ByVal Expr6 As Double,  _
                    ByVal Expr7 As String,  _
                    ByVal Expr8 As Integer,  _
                    ByVal Expr9 As Integer,  _
                    ByVal Expr10 As Boolean,  _
                    ByVal Expr11 As Boolean,  _
                    ByVal Expr12 As Integer,  _
                    ByVal Expr13 As Double,  _
                    ByVal Expr14 As Double,  _
                    ByVal Expr15 As Double,  _
                    ByVal Expr16 As Double,  _
                    ByVal Expr17 As Double,  _
                    ByVal Expr18 As Double,  _
                    ByVal Expr19 As Double,  _
                    ByVal Expr20 As String,  _
                    ByVal Expr21 As Double,  _
                    ByVal Expr22 As Double,  _
                    ByVal Expr23 As Double,  _
                    ByVal Expr24 As Double,  _
                    ByVal Expr25 As Double,  _
                    ByVal Expr26 As Double,  _
                    ByVal Expr27 As Double,  _
                    ByVal Expr28 As String,  _
                    ByVal Expr29 As String,  _
                    ByVal Expr30 As String,  _
                    ByVal Expr31 As String,  _
                    ByVal Expr32 As String,  _
                    ByVal Expr33 As Double,  _
                    ByVal Expr34 As Double,  _
                    ByVal Expr35 As Boolean,  _
                    ByVal Expr36 As Boolean,  _
                    ByVal Expr37 As Boolean,  _
                    ByVal Expr38 As Boolean,  _
                    ByVal Expr39 As Boolean,  _
                    ByVal Expr40 As Integer,  _
                    ByVal Expr41 As Double,  _
                    ByVal Expr42 As Double,  _
                    ByVal Expr43 As Double,  _
                    ByVal Expr44 As Double,  _
                    ByVal Expr45 As Double,  _
                    ByVal Expr46 As Integer,  _
                    ByVal Expr47 As Boolean,  _
                    ByVal Expr48 As Boolean,  _
                    ByVal Expr49 As Integer,  _
                    ByVal Expr50 As Boolean,  _
                    ByVal Expr51 As Double,  _
                    ByVal Expr52 As Double,  _
                    ByVal Expr53 As Double,  _
                    ByVal Expr54 As Double,  _
                    ByVal Expr55 As Double,  _
                    ByVal Expr56 As Double,  _
                    ByVal Expr57 As Double,  _
                    ByVal Expr58 As Double,  _
                    ByVal Expr59 As Double,  _
                    ByVal Expr60 As Double,  _
                    ByVal Expr61 As String,  _
                    ByVal Expr62 As String,  _
                    ByVal Expr63 As Double,  _
                    ByVal Expr64 As Double,  _
                    ByVal Expr65 As Double,  _
                    ByVal Expr66 As Double,  _
                    ByVal Expr67 As Double,  _
                    ByVal Expr68 As String,  _
                    ByVal Expr69 As Double,  _
                    ByVal Expr70 As Double,  _
                    ByVal Expr71 As Double,  _
                    ByVal Expr72 As Double,  _
                    ByVal Expr73 As Double,  _
                    ByVal Expr74 As Double,  _
                    ByVal Expr75 As Double,  _
                    ByVal Expr76 As Double,  _
                    ByVal Expr77 As Double,  _
                    ByVal Expr78 As Double,  _
                    ByVal Expr79 As Double,  _
                    ByVal Expr80 As Double,  _
                    ByVal Expr81 As Double,  _
                    ByVal Expr82 As Double,  _
                    ByVal Expr83 As Double,  _
                    ByVal Expr84 As Double,  _
                    ByVal Expr85 As Double,  _
                    ByVal Expr86 As Double,  _
                    ByVal Expr87 As Double,  _
                    ByVal Expr88 As Double,  _
                    ByVal Expr89 As Double,  _
                    ByVal Expr90 As Double,  _
                    ByVal Expr91 As Double,  _
                    ByVal Expr92 As Double,  _
                    ByVal Expr93 As Double,  _
                    ByVal Expr94 As Double,  _
                    ByVal Expr95 As Double,  _
                    ByVal Expr96 As Double,  _
                    ByVal Expr97 As Double,  _
                    ByVal Expr98 As Double,  _
                    ByVal Expr99 As Double,  _
                    ByVal Expr100 As Double,  _
                    ByVal Expr101 As Double,  _
                    ByVal Expr102 As Double,  _
                    ByVal Expr103 As Double,  _
                    ByVal Expr104 As Double,  _
                    ByVal Expr105 As Double,  _
                    ByVal Expr106 As Double,  _
                    ByVal Expr107 As Double,  _
                    ByVal Expr108 As Boolean,  _
                    ByVal Expr109 As Boolean,  _
                    ByVal Expr110 As Double,  _
                    ByVal Expr111 As Double,  _
                    ByVal Expr112 As Double,  _
                    ByVal Expr113 As Double,  _
                    ByVal Expr114 As Double,  _
                    ByVal Expr115 As Double,  _
                    ByVal Expr116 As Double,  _
                    ByVal Expr117 As Double,  _
                    ByVal Expr118 As Double,  _
                    ByVal Expr119 As Double,  _
                    ByVal Expr120 As Double,  _
                    ByVal Expr121 As Double,  _
                    ByVal Expr122 As Double,  _
                    ByVal Expr123 As String,  _
                    ByVal Expr124 As Double,  _
                    ByVal BetriebsnrBG As Long,  _
                    ByVal Betriebsnummer As Long,  _
                    ByVal PauschaleKiStVV As Double,  _
                    ByVal KKname As String,  _
                    ByVal Expr125 As Long,  _
                    ByVal AnzahlU As Integer,  _
                    ByVal Fiwagen As Double,  _
                    ByVal KmVerst As Double) As ReportDLSRow
            Dim rowReportDLSRow As ReportDLSRow = CType(Me.NewRow,ReportDLSRow)
            Dim columnValuesArray() As Object = New Object() {Persnr, Jahr, AMT, LstAnmeldung, Geburtsdatum, Austritt, Kinderfreibetrag, Steuerklasse, Eintritt, Konfession, KonfessionEhe, MFreibetrag, JFreibetrag, BgruppeRV, Minijob, WoeAZ, Afrei, Faktor, PVZuschlag, PVSachsen, KVANProzent, Steuerbrutto, Lohnsteuer, Solizuschlag, KiStAN, KiStEhe, Versorgungsbrutto, SteuerbruttoMehr, VersorgungsbruttoMehr, LohnsteuerMehr, SolizuschlagMehr, KistANMehr, KistEheMehr, FahrgeldFrei, JobTicketFrei, FahrgeldPVAG, FahrgeldPVAN, JobTicketPVAG, JobTicketPVAN, Mutterschutz, AbfindungEinmal, Haushalt, Verpflegung, RVANant, RVAGant, AGZuschKVFreiw, AGZuschKVPrivat, AGZuschPV, KVANant, AVANant, PVANant, Mvp, AushilfePVAG, AushilfePVAN, ErhBeihilfePVAN, ErhBeihilfePVAG, PauLstAG, PauSoliAG, PauKiStAG, PauLstAN, PauSoliAN, PauKiStAN, PausteuerAN, PausteuerAG, Steuertage, RVBrutto, AKSaarBeitrag, AKBremenBeitrag, Auszahlung, Gehalt, Zulage, Provision, Nettolfd, Sachbezug, LFZUrlaub, LFZKrank, LFZFeiertag, Pension, Urlgeld, Einmalbezug, Urlabgeltung, SachbezugEinmal, Weihngeld, Nettoeinmal, Abfindung, Jubiläum, Sonntag, Feiertag, Nacht, Nettoein, Nettoaus, VWLAG, Üleiter, ZahlungSTSVFrei, VWLAN, FahrgeldPfl, JobTicketPfl, StdlStunden, StdlFaktor, StdlBetrag, ÜzeitStd, ÜzeitFaktor, ÜzeitBetrag, ÜzeitZStd, ÜzeitZFaktor, ÜzeitZBetrag, ÜzeitZProzent, SonntagStd, SonntagFaktor, SonntagProzent, SonntagBetrag, Sonntag1Std, Sonntag1Faktor, Sonntag1Prozent, Sonntag1Betrag, FeiertagStd, FeiertagFaktor, FeiertagProzent, FeiertagBetrag, Feiertag1Std, Feiertag1Faktor, Feiertag1Prozent, Feiertag1Betrag, NachtStd, NachtFaktor, NachtProzent, NachtBetrag, LFZUrlaubStd, LFZUrlaubFaktor, Monat, Kirchensteuer, LktoID, Gleitzone, Pausteuer, Versorgungsbezug, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, SteuerbruttoLfd, SteuerbruttoEin, VersorgungsbruttoLfd, VersorgungsbruttoEin, NettobruttoLfd, NettobruttoEin, LohnsteuerLfd, LohnsteuerEin, KirchensteuerGes, KirchensteuerLfd, KirchensteuerEin, KirchensteuerMehr, SolizuschlagLfd, SolizuschlagEin, PausteuerANLfd, PausteuerANEin, PausteuerAGLfd, PausteuerAGEin, Nettolohn, NettolohnLfd, NettolohnEin, InsolvenzGes, InsolvenzLfd, InsolvenzEin, BgruppeKV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, BBGOst, GleitzoneRV, SVTage, KVBrutto, AVBrutto, PVBrutto, KVBruttolfd, KVBruttoein, RVBruttolfd, RVBruttoein, AVBruttolfd, AVBruttoein, PVBruttolfd, PVBruttoein, KVGleitbrutto, RVGleitbrutto, AVGleitbrutto, PVGleitbrutto, KVANantlfd, KVANantein, RVANantlfd, RVANantein, AVANantlfd, AVANantein, PVANantlfd, PVANantein, KVAGant, KVAGantlfd, KVAGantein, RVAGantlfd, RVAGantein, AVAGant, AVAGantlfd, AVAGantein, PVAGant, PVAGantlfd, PVAGantein, KVAGProzent, RVANProzent, RVAGProzent, AVANProzent, AVAGProzent, PVANProzent, PVAGProzent, InsolvProzent, U1Prozent, U1Beitrag, U2Prozent, U2Beitrag, GehaltJahr, EinmalbezugJahr, NettolfdJahr, NettoeinmalJahr, LohnsteuerJahr, SolizuschlagJahr, KirchensteuerJahr, SteuerbruttoJahr, KVBruttoJahr, RVBruttoJahr, AVBruttoJahr, PVBruttoJahr, KVANantJahr, RVANantJahr, AVANantJahr, PVANantJahr, PausteuerANJahr, BasisPrivateKV, BasisPrivatePV, FrwKV, FrwPV, AGZuschKV, AuszahlungLfd, AuszahlungEin, SVBruttoVB, VersbezJahr, VersbruttoJahr, Firmennummer, Mehrfach, Gering, KKnummer, KeineInso, Gesamtbrutto, GesamtbruttoJahr, KiStRK, KiStEV, UrlAnspruch, Resturlaub, StdlBetragJahr, BGGTS, BGStunden, BGBrutto, Nacht1Std, Nacht1Faktor, Nacht1Prozent, Nacht1Betrag, AKSaar, AKBremen, LFZUrlaubBetrag, LFZKrankStd, LFZKrankFaktor, LFZKrankBetrag, LFZFeiertagStd, LFZFeiertagFaktor, LFZFeiertagBetrag, Persgruppe, PersNummer, Vorname, Nachname, Bemerkung, Strasse, PLZ, Ort, Versnr, SteuerID, Bankname, Iban, Geburtsname, Titel, Geschlecht, EntfKM, eTin, Beruf, BIC, StrasseBO, PLZBO, OrtBO, AnzU, Taetigkeit, Staat, Expr1, Expr2, Expr3, Expr4, Expr5, Expr6, Expr7, Expr8, Expr9, Expr10, Expr11, Expr12, Expr13, Expr14, Expr15, Expr16, Expr17, Expr18, Expr19, Expr20, Expr21, Expr22, Expr23, Expr24, Expr25, Expr26, Expr27, Expr28, Expr29, Expr30, Expr31, Expr32, Expr33, Expr34, Expr35, Expr36, Expr37, Expr38, Expr39, Expr40, Expr41, Expr42, Expr43, Expr44, Expr45, Expr46, Expr47, Expr48, Expr49, Expr50, Expr51, Expr52, Expr53, Expr54, Expr55, Expr56, Expr57, Expr58, Expr59, Expr60, Expr61, Expr62, Expr63, Expr64, Expr65, Expr66, Expr67, Expr68, Expr69, Expr70, Expr71, Expr72, Expr73, Expr74, Expr75, Expr76, Expr77, Expr78, Expr79, Expr80, Expr81, Expr82, Expr83, Expr84, Expr85, Expr86, Expr87, Expr88, Expr89, Expr90, Expr91, Expr92, Expr93, Expr94, Expr95, Expr96, Expr97, Expr98, Expr99, Expr100, Expr101, Expr102, Expr103, Expr104, Expr105, Expr106, Expr107, Expr108, Expr109, Expr110, Expr111, Expr112, Expr113, Expr114, Expr115, Expr116, Expr117, Expr118, Expr119, Expr120, Expr121, Expr122, Expr123, Expr124, BetriebsnrBG, Betriebsnummer, PauschaleKiStVV, KKname, Expr125, AnzahlU, Fiwagen, KmVerst}
            rowReportDLSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportDLSRow)
            Return rowReportDLSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLktoID(ByVal LktoID As Integer) As ReportDLSRow
            Return CType(Me.Rows.Find(New Object() {LktoID}),ReportDLSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDLSDataTable = CType(MyBase.Clone,ReportDLSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDLSDataTable()
        End Function
        
    End Class
    
End Class
