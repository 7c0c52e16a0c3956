Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportRow( _
                    ByVal Persnr As Integer,  _
                    ByVal Jahr As Integer,  _
                    ByVal Monat As String,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Eintritt As Date,  _
                    ByVal Steuerklasse As Integer,  _
                    ByVal Kinderfreibetrag As Double,  _
                    ByVal Faktor As Double,  _
                    ByVal Kirchensteuer As String,  _
                    ByVal MFreibetrag As Integer,  _
                    ByVal JFreibetrag As Integer,  _
                    ByVal LktoID As Integer,  _
                    ByVal Gleitzone As Boolean,  _
                    ByVal Steuertage As Integer,  _
                    ByVal Gehalt As Double,  _
                    ByVal Einmalbezug As Double,  _
                    ByVal Abfindung As Double,  _
                    ByVal Jubiläum As Double,  _
                    ByVal Nettolfd As Double,  _
                    ByVal Nettoeinmal As Double,  _
                    ByVal Versorgungsbezug As Double,  _
                    ByVal AbfindungEinmal As Double,  _
                    ByVal Sterbegeld As Double,  _
                    ByVal SonstVB As Double,  _
                    ByVal AbfindungVB As Double,  _
                    ByVal JubiläumVB As Double,  _
                    ByVal Steuerbrutto As Double,  _
                    ByVal Versorgungsbrutto As Double,  _
                    ByVal Lohnsteuer As Double,  _
                    ByVal SteuerbruttoLfd As Double,  _
                    ByVal SteuerbruttoEin As Double,  _
                    ByVal SteuerbruttoMehr As Double,  _
                    ByVal VersorgungsbruttoLfd As Double,  _
                    ByVal VersorgungsbruttoEin As Double,  _
                    ByVal VersorgungsbruttoMehr As Double,  _
                    ByVal NettobruttoLfd As Double,  _
                    ByVal NettobruttoEin As Double,  _
                    ByVal LohnsteuerLfd As Double,  _
                    ByVal LohnsteuerEin As Double,  _
                    ByVal LohnsteuerMehr As Double,  _
                    ByVal KirchensteuerGes As Double,  _
                    ByVal KirchensteuerLfd As Double,  _
                    ByVal KirchensteuerEin As Double,  _
                    ByVal KirchensteuerMehr As Double,  _
                    ByVal Solizuschlag As Double,  _
                    ByVal SolizuschlagLfd As Double,  _
                    ByVal SolizuschlagEin As Double,  _
                    ByVal SolizuschlagMehr As Double,  _
                    ByVal PausteuerAN As Double,  _
                    ByVal PausteuerANLfd As Double,  _
                    ByVal PausteuerANEin As Double,  _
                    ByVal PausteuerAG As Double,  _
                    ByVal PausteuerAGLfd As Double,  _
                    ByVal PausteuerAGEin As Double,  _
                    ByVal Nettolohn As Double,  _
                    ByVal NettolohnLfd As Double,  _
                    ByVal NettolohnEin As Double,  _
                    ByVal InsolvenzGes As Double,  _
                    ByVal InsolvenzLfd As Double,  _
                    ByVal InsolvenzEin As Double,  _
                    ByVal BgruppeKV As String,  _
                    ByVal BgruppeRV As String,  _
                    ByVal BgruppeAV As String,  _
                    ByVal BgruppePV As String,  _
                    ByVal PrivateKV As Double,  _
                    ByVal PrivatePV As Double,  _
                    ByVal AGZuschuss As Boolean,  _
                    ByVal PVZuschlag As Boolean,  _
                    ByVal PVSachsen As Boolean,  _
                    ByVal BBGOst As Boolean,  _
                    ByVal GleitzoneRV As Boolean,  _
                    ByVal SVTage As Integer,  _
                    ByVal KVBrutto As Double,  _
                    ByVal RVBrutto As Double,  _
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
                    ByVal KVANant As Double,  _
                    ByVal KVANantlfd As Double,  _
                    ByVal KVANantein As Double,  _
                    ByVal RVANant As Double,  _
                    ByVal RVANantlfd As Double,  _
                    ByVal RVANantein As Double,  _
                    ByVal AVANant As Double,  _
                    ByVal AVANantlfd As Double,  _
                    ByVal AVANantein As Double,  _
                    ByVal PVANant As Double,  _
                    ByVal PVANantlfd As Double,  _
                    ByVal PVANantein As Double,  _
                    ByVal KVAGant As Double,  _
                    ByVal KVAGantlfd As Double,  _
                    ByVal KVAGantein As Double,  _
                    ByVal RVAGant As Double,  _
                    ByVal RVAGantlfd As Double,  _
                    ByVal RVAGantein As Double,  _
                    ByVal AVAGant As Double,  _
                    ByVal AVAGantlfd As Double,  _
                    ByVal AVAGantein As Double,  _
                    ByVal PVAGant As Double,  _
                    ByVal PVAGantlfd As Double,  _
                    ByVal PVAGantein As Double,  _
                    ByVal KVANProzent As Double,  _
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
                    ByVal AGZuschPV As Double,  _
                    ByVal Auszahlung As Double,  _
                    ByVal AuszahlungLfd As Double,  _
                    ByVal AuszahlungEin As Double,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VersbezJahr As Double,  _
                    ByVal VersbruttoJahr As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal Mehrfach As Boolean,  _
                    ByVal VWLAG As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal KKnummer As Integer,  _
                    ByVal Sonntag As Double,  _
                    ByVal Feiertag As Double,  _
                    ByVal Nacht As Double,  _
                    ByVal Urlgeld As Double,  _
                    ByVal Weihngeld As Double,  _
                    ByVal Sachbezug As Double,  _
                    ByVal Pension As Double,  _
                    ByVal Nettoein As Double,  _
                    ByVal Nettoaus As Double,  _
                    ByVal Zulage As Double,  _
                    ByVal Gesamtbrutto As Double,  _
                    ByVal GesamtbruttoJahr As Double,  _
                    ByVal KiStRK As Double,  _
                    ByVal KiStEV As Double,  _
                    ByVal Konfession As String,  _
                    ByVal KonfessionEhe As String,  _
                    ByVal Provision As Double,  _
                    ByVal KeineInso As Boolean,  _
                    ByVal Gering As Boolean,  _
                    ByVal Mvp As Double,  _
                    ByVal UrlAnspruch As Double,  _
                    ByVal StdlStunden As Double,  _
                    ByVal StdlFaktor As Double,  _
                    ByVal Resturlaub As Double,  _
                    ByVal StdlBetrag As Double,  _
                    ByVal StdlBetragJahr As Double,  _
                    ByVal KiStAN As Double,  _
                    ByVal KiStEhe As Double,  _
                    ByVal BGGTS As String,  _
                    ByVal BGStunden As Double,  _
                    ByVal BGBrutto As Double,  _
                    ByVal FahrgeldPVAG As Double,  _
                    ByVal FahrgeldPVAN As Double,  _
                    ByVal FahrgeldPfl As Double,  _
                    ByVal FahrgeldFrei As Double,  _
                    ByVal JobTicketPVAG As Double,  _
                    ByVal JobTicketPVAN As Double,  _
                    ByVal JobTicketPfl As Double,  _
                    ByVal JobTicketFrei As Double,  _
                    ByVal PauLstAG As Double,  _
                    ByVal PauSoliAG As Double,  _
                    ByVal PauKiStAG As Double,  _
                    ByVal PauLstAN As Double,  _
                    ByVal PauSoliAN As Double,  _
                    ByVal PauKiStAN As Double,  _
                    ByVal Mutterschutz As Double,  _
                    ByVal Haushalt As Double,  _
                    ByVal Verpflegung As Double,  _
                    ByVal AushilfePVAG As Double,  _
                    ByVal AushilfePVAN As Double,  _
                    ByVal SachbezugEinmal As Double,  _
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
                    ByVal NachtBetrag As Double,  _
                    ByVal Nacht1Std As Double,  _
                    ByVal NachtProzent As Double,  _
                    ByVal Nacht1Faktor As Double,  _
                    ByVal Nacht1Prozent As Double,  _
                    ByVal Nacht1Betrag As Double,  _
                    ByVal Üleiter As Double,  _
                    ByVal AKSaarBeitrag As Double,  _
                    ByVal AKBremenBeitrag As Double,  _
                    ByVal ErhBeihilfePVAN As Double,  _
                    ByVal ErhBeihilfePVAG As Double,  _
                    ByVal ZahlungSTSVFrei As Double,  _
                    ByVal Austritt As String,  _
                    ByVal Urlabgeltung As Double,  _
                    ByVal LFZUrlaub As Double,  _
                    ByVal LFZKrank As Double,  _
                    ByVal LFZFeiertag As Double,  _
                    ByVal LFZUrlaubStd As Double,  _
                    ByVal LFZUrlaubFaktor As Double,  _
                    ByVal LFZUrlaubBetrag As Double,  _
                    ByVal LFZKrankStd As Double,  _
                    ByVal LFZKrankFaktor As Double,  _
                    ByVal LFZKrankBetrag As Double,  _
                    ByVal LFZFeiertagStd As Double,  _
                    ByVal LFZFeiertagFaktor As Double,  _
                    ByVal LFZFeiertagBetrag As Double,  _
                    ByVal Minijob As Boolean,  _
                    ByVal Pausteuer As Boolean,  _
                    ByVal Persgruppe As String,  _
                    ByVal WoeAZ As Double,  _
                    ByVal AnzahlU As Integer,  _
                    ByVal Erstbezugsjahr As String,  _
                    ByVal Vbezerstjahr As Double,  _
                    ByVal Sonsterstjahr As Double,  _
                    ByVal KistANMehr As Double,  _
                    ByVal KistEheMehr As Double,  _
                    ByVal AGZuschKVPrivat As Double,  _
                    ByVal AGZuschKVFreiw As Double,  _
                    ByVal AKSaar As Boolean,  _
                    ByVal AKBremen As Boolean,  _
                    ByVal AMT As Integer,  _
                    ByVal LstAnmeldung As Integer,  _
                    ByVal Afrei As Double,  _
                    ByVal PauschaleKiStVV As Double,  _
                    ByVal Fiwagen As Double,  _
                    ByVal KmVerst As Double,  _
                    ByVal PersNummer As Integer,  _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Expr1 As String,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Versnr As String,  _
                    ByVal SteuerID As Long,  _
                    ByVal Bankname As String,  _
                    ByVal Iban As String,  _
                    ByVal Expr2 As Integer,  _
                    ByVal Firmenname As String,  _
                    ByVal Expr3 As String,  _
                    ByVal Expr4 As String,  _
                    ByVal Expr5 As String,  _
                    ByVal Telefon As String,  _
                    ByVal Telefax As String,  _
                    ByVal EMail As String,  _
                    ByVal KKname As String) As ReportRow
            Dim rowReportRow As ReportRow = CType(Me.NewRow,ReportRow)
            Dim columnValuesArray() As Object = New Object() {Persnr, Jahr, Monat, Geburtsdatum, Eintritt, Steuerklasse, Kinderfreibetrag, Faktor, Kirchensteuer, MFreibetrag, JFreibetrag, LktoID, Gleitzone, Steuertage, Gehalt, Einmalbezug, Abfindung, Jubiläum, Nettolfd, Nettoeinmal, Versorgungsbezug, AbfindungEinmal, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, Steuerbrutto, Versorgungsbrutto, Lohnsteuer, SteuerbruttoLfd, SteuerbruttoEin, SteuerbruttoMehr, VersorgungsbruttoLfd, VersorgungsbruttoEin, VersorgungsbruttoMehr, NettobruttoLfd, NettobruttoEin, LohnsteuerLfd, LohnsteuerEin, LohnsteuerMehr, KirchensteuerGes, KirchensteuerLfd, KirchensteuerEin, KirchensteuerMehr, Solizuschlag, SolizuschlagLfd, SolizuschlagEin, SolizuschlagMehr, PausteuerAN, PausteuerANLfd, PausteuerANEin, PausteuerAG, PausteuerAGLfd, PausteuerAGEin, Nettolohn, NettolohnLfd, NettolohnEin, InsolvenzGes, InsolvenzLfd, InsolvenzEin, BgruppeKV, BgruppeRV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, PVZuschlag, PVSachsen, BBGOst, GleitzoneRV, SVTage, KVBrutto, RVBrutto, AVBrutto, PVBrutto, KVBruttolfd, KVBruttoein, RVBruttolfd, RVBruttoein, AVBruttolfd, AVBruttoein, PVBruttolfd, PVBruttoein, KVGleitbrutto, RVGleitbrutto, AVGleitbrutto, PVGleitbrutto, KVANant, KVANantlfd, KVANantein, RVANant, RVANantlfd, RVANantein, AVANant, AVANantlfd, AVANantein, PVANant, PVANantlfd, PVANantein, KVAGant, KVAGantlfd, KVAGantein, RVAGant, RVAGantlfd, RVAGantein, AVAGant, AVAGantlfd, AVAGantein, PVAGant, PVAGantlfd, PVAGantein, KVANProzent, KVAGProzent, RVANProzent, RVAGProzent, AVANProzent, AVAGProzent, PVANProzent, PVAGProzent, InsolvProzent, U1Prozent, U1Beitrag, U2Prozent, U2Beitrag, GehaltJahr, EinmalbezugJahr, NettolfdJahr, NettoeinmalJahr, LohnsteuerJahr, SolizuschlagJahr, KirchensteuerJahr, SteuerbruttoJahr, KVBruttoJahr, RVBruttoJahr, AVBruttoJahr, PVBruttoJahr, KVANantJahr, RVANantJahr, AVANantJahr, PVANantJahr, PausteuerANJahr, BasisPrivateKV, BasisPrivatePV, FrwKV, FrwPV, AGZuschKV, AGZuschPV, Auszahlung, AuszahlungLfd, AuszahlungEin, SVBruttoVB, VersbezJahr, VersbruttoJahr, VWLAN, Mehrfach, VWLAG, Firmennummer, KKnummer, Sonntag, Feiertag, Nacht, Urlgeld, Weihngeld, Sachbezug, Pension, Nettoein, Nettoaus, Zulage, Gesamtbrutto, GesamtbruttoJahr, KiStRK, KiStEV, Konfession, KonfessionEhe, Provision, KeineInso, Gering, Mvp, UrlAnspruch, StdlStunden, StdlFaktor, Resturlaub, StdlBetrag, StdlBetragJahr, KiStAN, KiStEhe, BGGTS, BGStunden, BGBrutto, FahrgeldPVAG, FahrgeldPVAN, FahrgeldPfl, FahrgeldFrei, JobTicketPVAG, JobTicketPVAN, JobTicketPfl, JobTicketFrei, PauLstAG, PauSoliAG, PauKiStAG, PauLstAN, PauSoliAN, PauKiStAN, Mutterschutz, Haushalt, Verpflegung, AushilfePVAG, AushilfePVAN, SachbezugEinmal, ÜzeitStd, ÜzeitFaktor, ÜzeitBetrag, ÜzeitZStd, ÜzeitZFaktor, ÜzeitZBetrag, ÜzeitZProzent, SonntagStd, SonntagFaktor, SonntagProzent, SonntagBetrag, Sonntag1Std, Sonntag1Faktor, Sonntag1Prozent, Sonntag1Betrag, FeiertagStd, FeiertagFaktor, FeiertagProzent, FeiertagBetrag, Feiertag1Std, Feiertag1Faktor, Feiertag1Prozent, Feiertag1Betrag, NachtStd, NachtFaktor, NachtBetrag, Nacht1Std, NachtProzent, Nacht1Faktor, Nacht1Prozent, Nacht1Betrag, Üleiter, AKSaarBeitrag, AKBremenBeitrag, ErhBeihilfePVAN, ErhBeihilfePVAG, ZahlungSTSVFrei, Austritt, Urlabgeltung, LFZUrlaub, LFZKrank, LFZFeiertag, LFZUrlaubStd, LFZUrlaubFaktor, LFZUrlaubBetrag, LFZKrankStd, LFZKrankFaktor, LFZKrankBetrag, LFZFeiertagStd, LFZFeiertagFaktor, LFZFeiertagBetrag, Minijob, Pausteuer, Persgruppe, WoeAZ, AnzahlU, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, KistANMehr, KistEheMehr, AGZuschKVPrivat, AGZuschKVFreiw, AKSaar, AKBremen, AMT, LstAnmeldung, Afrei, PauschaleKiStVV, Fiwagen, KmVerst, PersNummer, Vorname, Nachname, Expr1, Strasse, PLZ, Ort, Versnr, SteuerID, Bankname, Iban, Expr2, Firmenname, Expr3, Expr4, Expr5, Telefon, Telefax, EMail, KKname}
            rowReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportRow)
            Return rowReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLktoID(ByVal LktoID As Integer) As ReportRow
            Return CType(Me.Rows.Find(New Object() {LktoID}),ReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDataTable = CType(MyBase.Clone,ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDataTable()
        End Function
        
    End Class
    
End Class
