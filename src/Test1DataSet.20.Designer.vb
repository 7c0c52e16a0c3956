Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReportDLSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportDLSRow)
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnAMT As Global.System.Data.DataColumn
        
        Private columnLstAnmeldung As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnAustritt As Global.System.Data.DataColumn
        
        Private columnKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnSteuerklasse As Global.System.Data.DataColumn
        
        Private columnEintritt As Global.System.Data.DataColumn
        
        Private columnKonfession As Global.System.Data.DataColumn
        
        Private columnKonfessionEhe As Global.System.Data.DataColumn
        
        Private columnMFreibetrag As Global.System.Data.DataColumn
        
        Private columnJFreibetrag As Global.System.Data.DataColumn
        
        Private columnBgruppeRV As Global.System.Data.DataColumn
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnWoeAZ As Global.System.Data.DataColumn
        
        Private columnAfrei As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnPVZuschlag As Global.System.Data.DataColumn
        
        Private columnPVSachsen As Global.System.Data.DataColumn
        
        Private columnKVANProzent As Global.System.Data.DataColumn
        
        Private columnSteuerbrutto As Global.System.Data.DataColumn
        
        Private columnLohnsteuer As Global.System.Data.DataColumn
        
        Private columnSolizuschlag As Global.System.Data.DataColumn
        
        Private columnKiStAN As Global.System.Data.DataColumn
        
        Private columnKiStEhe As Global.System.Data.DataColumn
        
        Private columnVersorgungsbrutto As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoMehr As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoMehr As Global.System.Data.DataColumn
        
        Private columnLohnsteuerMehr As Global.System.Data.DataColumn
        
        Private columnSolizuschlagMehr As Global.System.Data.DataColumn
        
        Private columnKistANMehr As Global.System.Data.DataColumn
        
        Private columnKistEheMehr As Global.System.Data.DataColumn
        
        Private columnFahrgeldFrei As Global.System.Data.DataColumn
        
        Private columnJobTicketFrei As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAG As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAN As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAG As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAN As Global.System.Data.DataColumn
        
        Private columnMutterschutz As Global.System.Data.DataColumn
        
        Private columnAbfindungEinmal As Global.System.Data.DataColumn
        
        Private columnHaushalt As Global.System.Data.DataColumn
        
        Private columnVerpflegung As Global.System.Data.DataColumn
        
        Private columnRVANant As Global.System.Data.DataColumn
        
        Private columnRVAGant As Global.System.Data.DataColumn
        
        Private columnAGZuschKVFreiw As Global.System.Data.DataColumn
        
        Private columnAGZuschKVPrivat As Global.System.Data.DataColumn
        
        Private columnAGZuschPV As Global.System.Data.DataColumn
        
        Private columnKVANant As Global.System.Data.DataColumn
        
        Private columnAVANant As Global.System.Data.DataColumn
        
        Private columnPVANant As Global.System.Data.DataColumn
        
        Private columnMvp As Global.System.Data.DataColumn
        
        Private columnAushilfePVAG As Global.System.Data.DataColumn
        
        Private columnAushilfePVAN As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAN As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAG As Global.System.Data.DataColumn
        
        Private columnPauLstAG As Global.System.Data.DataColumn
        
        Private columnPauSoliAG As Global.System.Data.DataColumn
        
        Private columnPauKiStAG As Global.System.Data.DataColumn
        
        Private columnPauLstAN As Global.System.Data.DataColumn
        
        Private columnPauSoliAN As Global.System.Data.DataColumn
        
        Private columnPauKiStAN As Global.System.Data.DataColumn
        
        Private columnPausteuerAN As Global.System.Data.DataColumn
        
        Private columnPausteuerAG As Global.System.Data.DataColumn
        
        Private columnSteuertage As Global.System.Data.DataColumn
        
        Private columnRVBrutto As Global.System.Data.DataColumn
        
        Private columnAKSaarBeitrag As Global.System.Data.DataColumn
        
        Private columnAKBremenBeitrag As Global.System.Data.DataColumn
        
        Private columnAuszahlung As Global.System.Data.DataColumn
        
        Private columnGehalt As Global.System.Data.DataColumn
        
        Private columnZulage As Global.System.Data.DataColumn
        
        Private columnProvision As Global.System.Data.DataColumn
        
        Private columnNettolfd As Global.System.Data.DataColumn
        
        Private columnSachbezug As Global.System.Data.DataColumn
        
        Private columnLFZUrlaub As Global.System.Data.DataColumn
        
        Private columnLFZKrank As Global.System.Data.DataColumn
        
        Private columnLFZFeiertag As Global.System.Data.DataColumn
        
        Private columnPension As Global.System.Data.DataColumn
        
        Private columnUrlgeld As Global.System.Data.DataColumn
        
        Private columnEinmalbezug As Global.System.Data.DataColumn
        
        Private columnUrlabgeltung As Global.System.Data.DataColumn
        
        Private columnSachbezugEinmal As Global.System.Data.DataColumn
        
        Private columnWeihngeld As Global.System.Data.DataColumn
        
        Private columnNettoeinmal As Global.System.Data.DataColumn
        
        Private columnAbfindung As Global.System.Data.DataColumn
        
        Private columnJubiläum As Global.System.Data.DataColumn
        
        Private columnSonntag As Global.System.Data.DataColumn
        
        Private columnFeiertag As Global.System.Data.DataColumn
        
        Private columnNacht As Global.System.Data.DataColumn
        
        Private columnNettoein As Global.System.Data.DataColumn
        
        Private columnNettoaus As Global.System.Data.DataColumn
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
        Private columnÜleiter As Global.System.Data.DataColumn
        
        Private columnZahlungSTSVFrei As Global.System.Data.DataColumn
        
        Private columnVWLAN As Global.System.Data.DataColumn
        
        Private columnFahrgeldPfl As Global.System.Data.DataColumn
        
        Private columnJobTicketPfl As Global.System.Data.DataColumn
        
        Private columnStdlStunden As Global.System.Data.DataColumn
        
        Private columnStdlFaktor As Global.System.Data.DataColumn
        
        Private columnStdlBetrag As Global.System.Data.DataColumn
        
        Private columnÜzeitStd As Global.System.Data.DataColumn
        
        Private columnÜzeitFaktor As Global.System.Data.DataColumn
        
        Private columnÜzeitBetrag As Global.System.Data.DataColumn
        
        Private columnÜzeitZStd As Global.System.Data.DataColumn
        
        Private columnÜzeitZFaktor As Global.System.Data.DataColumn
        
        Private columnÜzeitZBetrag As Global.System.Data.DataColumn
        
        Private columnÜzeitZProzent As Global.System.Data.DataColumn
        
        Private columnSonntagStd As Global.System.Data.DataColumn
        
        Private columnSonntagFaktor As Global.System.Data.DataColumn
        
        Private columnSonntagProzent As Global.System.Data.DataColumn
        
        Private columnSonntagBetrag As Global.System.Data.DataColumn
        
        Private columnSonntag1Std As Global.System.Data.DataColumn
        
        Private columnSonntag1Faktor As Global.System.Data.DataColumn
        
        Private columnSonntag1Prozent As Global.System.Data.DataColumn
        
        Private columnSonntag1Betrag As Global.System.Data.DataColumn
        
        Private columnFeiertagStd As Global.System.Data.DataColumn
        
        Private columnFeiertagFaktor As Global.System.Data.DataColumn
        
        Private columnFeiertagProzent As Global.System.Data.DataColumn
        
        Private columnFeiertagBetrag As Global.System.Data.DataColumn
        
        Private columnFeiertag1Std As Global.System.Data.DataColumn
        
        Private columnFeiertag1Faktor As Global.System.Data.DataColumn
        
        Private columnFeiertag1Prozent As Global.System.Data.DataColumn
        
        Private columnFeiertag1Betrag As Global.System.Data.DataColumn
        
        Private columnNachtStd As Global.System.Data.DataColumn
        
        Private columnNachtFaktor As Global.System.Data.DataColumn
        
        Private columnNachtProzent As Global.System.Data.DataColumn
        
        Private columnNachtBetrag As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubStd As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubFaktor As Global.System.Data.DataColumn
        
        Private columnMonat As Global.System.Data.DataColumn
        
        Private columnKirchensteuer As Global.System.Data.DataColumn
        
        Private columnLktoID As Global.System.Data.DataColumn
        
        Private columnGleitzone As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
        Private columnVersorgungsbezug As Global.System.Data.DataColumn
        
        Private columnErstbezugsjahr As Global.System.Data.DataColumn
        
        Private columnVbezerstjahr As Global.System.Data.DataColumn
        
        Private columnSonsterstjahr As Global.System.Data.DataColumn
        
        Private columnSterbegeld As Global.System.Data.DataColumn
        
        Private columnSonstVB As Global.System.Data.DataColumn
        
        Private columnAbfindungVB As Global.System.Data.DataColumn
        
        Private columnJubiläumVB As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoLfd As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoEin As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoLfd As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoEin As Global.System.Data.DataColumn
        
        Private columnNettobruttoLfd As Global.System.Data.DataColumn
        
        Private columnNettobruttoEin As Global.System.Data.DataColumn
        
        Private columnLohnsteuerLfd As Global.System.Data.DataColumn
        
        Private columnLohnsteuerEin As Global.System.Data.DataColumn
        
        Private columnKirchensteuerGes As Global.System.Data.DataColumn
        
        Private columnKirchensteuerLfd As Global.System.Data.DataColumn
        
        Private columnKirchensteuerEin As Global.System.Data.DataColumn
        
        Private columnKirchensteuerMehr As Global.System.Data.DataColumn
        
        Private columnSolizuschlagLfd As Global.System.Data.DataColumn
        
        Private columnSolizuschlagEin As Global.System.Data.DataColumn
        
        Private columnPausteuerANLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerANEin As Global.System.Data.DataColumn
        
        Private columnPausteuerAGLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerAGEin As Global.System.Data.DataColumn
        
        Private columnNettolohn As Global.System.Data.DataColumn
        
        Private columnNettolohnLfd As Global.System.Data.DataColumn
        
        Private columnNettolohnEin As Global.System.Data.DataColumn
        
        Private columnInsolvenzGes As Global.System.Data.DataColumn
        
        Private columnInsolvenzLfd As Global.System.Data.DataColumn
        
        Private columnInsolvenzEin As Global.System.Data.DataColumn
        
        Private columnBgruppeKV As Global.System.Data.DataColumn
        
        Private columnBgruppeAV As Global.System.Data.DataColumn
        
        Private columnBgruppePV As Global.System.Data.DataColumn
        
        Private columnPrivateKV As Global.System.Data.DataColumn
        
        Private columnPrivatePV As Global.System.Data.DataColumn
        
        Private columnAGZuschuss As Global.System.Data.DataColumn
        
        Private columnBBGOst As Global.System.Data.DataColumn
        
        Private columnGleitzoneRV As Global.System.Data.DataColumn
        
        Private columnSVTage As Global.System.Data.DataColumn
        
        Private columnKVBrutto As Global.System.Data.DataColumn
        
        Private columnAVBrutto As Global.System.Data.DataColumn
        
        Private columnPVBrutto As Global.System.Data.DataColumn
        
        Private columnKVBruttolfd As Global.System.Data.DataColumn
        
        Private columnKVBruttoein As Global.System.Data.DataColumn
        
        Private columnRVBruttolfd As Global.System.Data.DataColumn
        
        Private columnRVBruttoein As Global.System.Data.DataColumn
        
        Private columnAVBruttolfd As Global.System.Data.DataColumn
        
        Private columnAVBruttoein As Global.System.Data.DataColumn
        
        Private columnPVBruttolfd As Global.System.Data.DataColumn
        
        Private columnPVBruttoein As Global.System.Data.DataColumn
        
        Private columnKVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnRVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnAVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnPVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnKVANantlfd As Global.System.Data.DataColumn
        
        Private columnKVANantein As Global.System.Data.DataColumn
        
        Private columnRVANantlfd As Global.System.Data.DataColumn
        
        Private columnRVANantein As Global.System.Data.DataColumn
        
        Private columnAVANantlfd As Global.System.Data.DataColumn
        
        Private columnAVANantein As Global.System.Data.DataColumn
        
        Private columnPVANantlfd As Global.System.Data.DataColumn
        
        Private columnPVANantein As Global.System.Data.DataColumn
        
        Private columnKVAGant As Global.System.Data.DataColumn
        
        Private columnKVAGantlfd As Global.System.Data.DataColumn
        
        Private columnKVAGantein As Global.System.Data.DataColumn
        
        Private columnRVAGantlfd As Global.System.Data.DataColumn
        
        Private columnRVAGantein As Global.System.Data.DataColumn
        
        Private columnAVAGant As Global.System.Data.DataColumn
        
        Private columnAVAGantlfd As Global.System.Data.DataColumn
        
        Private columnAVAGantein As Global.System.Data.DataColumn
        
        Private columnPVAGant As Global.System.Data.DataColumn
        
        Private columnPVAGantlfd As Global.System.Data.DataColumn
        
        Private columnPVAGantein As Global.System.Data.DataColumn
        
        Private columnKVAGProzent As Global.System.Data.DataColumn
        
        Private columnRVANProzent As Global.System.Data.DataColumn
        
        Private columnRVAGProzent As Global.System.Data.DataColumn
        
        Private columnAVANProzent As Global.System.Data.DataColumn
        
        Private columnAVAGProzent As Global.System.Data.DataColumn
        
        Private columnPVANProzent As Global.System.Data.DataColumn
        
        Private columnPVAGProzent As Global.System.Data.DataColumn
        
        Private columnInsolvProzent As Global.System.Data.DataColumn
        
        Private columnU1Prozent As Global.System.Data.DataColumn
        
        Private columnU1Beitrag As Global.System.Data.DataColumn
        
        Private columnU2Prozent As Global.System.Data.DataColumn
        
        Private columnU2Beitrag As Global.System.Data.DataColumn
        
        Private columnGehaltJahr As Global.System.Data.DataColumn
        
        Private columnEinmalbezugJahr As Global.System.Data.DataColumn
        
        Private columnNettolfdJahr As Global.System.Data.DataColumn
        
        Private columnNettoeinmalJahr As Global.System.Data.DataColumn
        
        Private columnLohnsteuerJahr As Global.System.Data.DataColumn
        
        Private columnSolizuschlagJahr As Global.System.Data.DataColumn
        
        Private columnKirchensteuerJahr As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoJahr As Global.System.Data.DataColumn
        
        Private columnKVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnRVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnAVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnPVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnKVANantJahr As Global.System.Data.DataColumn
        
        Private columnRVANantJahr As Global.System.Data.DataColumn
        
        Private columnAVANantJahr As Global.System.Data.DataColumn
        
        Private columnPVANantJahr As Global.System.Data.DataColumn
        
        Private columnPausteuerANJahr As Global.System.Data.DataColumn
        
        Private columnBasisPrivateKV As Global.System.Data.DataColumn
        
        Private columnBasisPrivatePV As Global.System.Data.DataColumn
        
        Private columnFrwKV As Global.System.Data.DataColumn
        
        Private columnFrwPV As Global.System.Data.DataColumn
        
        Private columnAGZuschKV As Global.System.Data.DataColumn
        
        Private columnAuszahlungLfd As Global.System.Data.DataColumn
        
        Private columnAuszahlungEin As Global.System.Data.DataColumn
        
        Private columnSVBruttoVB As Global.System.Data.DataColumn
        
        Private columnVersbezJahr As Global.System.Data.DataColumn
        
        Private columnVersbruttoJahr As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnMehrfach As Global.System.Data.DataColumn
        
        Private columnGering As Global.System.Data.DataColumn
        
        Private columnKKnummer As Global.System.Data.DataColumn
        
        Private columnKeineInso As Global.System.Data.DataColumn
        
        Private columnGesamtbrutto As Global.System.Data.DataColumn
        
        Private columnGesamtbruttoJahr As Global.System.Data.DataColumn
        
        Private columnKiStRK As Global.System.Data.DataColumn
        
        Private columnKiStEV As Global.System.Data.DataColumn
        
        Private columnUrlAnspruch As Global.System.Data.DataColumn
        
        Private columnResturlaub As Global.System.Data.DataColumn
        
        Private columnStdlBetragJahr As Global.System.Data.DataColumn
        
        Private columnBGGTS As Global.System.Data.DataColumn
        
        Private columnBGStunden As Global.System.Data.DataColumn
        
        Private columnBGBrutto As Global.System.Data.DataColumn
        
        Private columnNacht1Std As Global.System.Data.DataColumn
        
        Private columnNacht1Faktor As Global.System.Data.DataColumn
        
        Private columnNacht1Prozent As Global.System.Data.DataColumn
        
        Private columnNacht1Betrag As Global.System.Data.DataColumn
        
        Private columnAKSaar As Global.System.Data.DataColumn
        
        Private columnAKBremen As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubBetrag As Global.System.Data.DataColumn
        
        Private columnLFZKrankStd As Global.System.Data.DataColumn
        
        Private columnLFZKrankFaktor As Global.System.Data.DataColumn
        
        Private columnLFZKrankBetrag As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagStd As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagFaktor As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagBetrag As Global.System.Data.DataColumn
        
        Private columnPersgruppe As Global.System.Data.DataColumn
        
        Private columnPersNummer As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnVersnr As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnBankname As Global.System.Data.DataColumn
        
        Private columnIban As Global.System.Data.DataColumn
        
        Private columnGeburtsname As Global.System.Data.DataColumn
        
        Private columnTitel As Global.System.Data.DataColumn
        
        Private columnGeschlecht As Global.System.Data.DataColumn
        
        Private columnEntfKM As Global.System.Data.DataColumn
        
        Private columneTin As Global.System.Data.DataColumn
        
        Private columnBeruf As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnStrasseBO As Global.System.Data.DataColumn
        
        Private columnPLZBO As Global.System.Data.DataColumn
        
        Private columnOrtBO As Global.System.Data.DataColumn
        
        Private columnAnzU As Global.System.Data.DataColumn
        
        Private columnTaetigkeit As Global.System.Data.DataColumn
        
        Private columnStaat As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnExpr4 As Global.System.Data.DataColumn
        
        Private columnExpr5 As Global.System.Data.DataColumn
        
        Private columnExpr6 As Global.System.Data.DataColumn
        
        Private columnExpr7 As Global.System.Data.DataColumn
        
        Private columnExpr8 As Global.System.Data.DataColumn
        
        Private columnExpr9 As Global.System.Data.DataColumn
        
        Private columnExpr10 As Global.System.Data.DataColumn
        
        Private columnExpr11 As Global.System.Data.DataColumn
        
        Private columnExpr12 As Global.System.Data.DataColumn
        
        Private columnExpr13 As Global.System.Data.DataColumn
        
        Private columnExpr14 As Global.System.Data.DataColumn
        
        Private columnExpr15 As Global.System.Data.DataColumn
        
        Private columnExpr16 As Global.System.Data.DataColumn
        
        Private columnExpr17 As Global.System.Data.DataColumn
        
        Private columnExpr18 As Global.System.Data.DataColumn
        
        Private columnExpr19 As Global.System.Data.DataColumn
        
        Private columnExpr20 As Global.System.Data.DataColumn
        
        Private columnExpr21 As Global.System.Data.DataColumn
        
        Private columnExpr22 As Global.System.Data.DataColumn
        
        Private columnExpr23 As Global.System.Data.DataColumn
        
        Private columnExpr24 As Global.System.Data.DataColumn
        
        Private columnExpr25 As Global.System.Data.DataColumn
        
        Private columnExpr26 As Global.System.Data.DataColumn
        
        Private columnExpr27 As Global.System.Data.DataColumn
        
        Private columnExpr28 As Global.System.Data.DataColumn
        
        Private columnExpr29 As Global.System.Data.DataColumn
        
        Private columnExpr30 As Global.System.Data.DataColumn
        
        Private columnExpr31 As Global.System.Data.DataColumn
        
        Private columnExpr32 As Global.System.Data.DataColumn
        
        Private columnExpr33 As Global.System.Data.DataColumn
        
        Private columnExpr34 As Global.System.Data.DataColumn
        
        Private columnExpr35 As Global.System.Data.DataColumn
        
        Private columnExpr36 As Global.System.Data.DataColumn
        
        Private columnExpr37 As Global.System.Data.DataColumn
        
        Private columnExpr38 As Global.System.Data.DataColumn
        
        Private columnExpr39 As Global.System.Data.DataColumn
        
        Private columnExpr40 As Global.System.Data.DataColumn
        
        Private columnExpr41 As Global.System.Data.DataColumn
        
        Private columnExpr42 As Global.System.Data.DataColumn
        
        Private columnExpr43 As Global.System.Data.DataColumn
        
        Private columnExpr44 As Global.System.Data.DataColumn
        
        Private columnExpr45 As Global.System.Data.DataColumn
        
        Private columnExpr46 As Global.System.Data.DataColumn
        
        Private columnExpr47 As Global.System.Data.DataColumn
        
        Private columnExpr48 As Global.System.Data.DataColumn
        
        Private columnExpr49 As Global.System.Data.DataColumn
        
        Private columnExpr50 As Global.System.Data.DataColumn
        
        Private columnExpr51 As Global.System.Data.DataColumn
        
        Private columnExpr52 As Global.System.Data.DataColumn
        
        Private columnExpr53 As Global.System.Data.DataColumn
        
        Private columnExpr54 As Global.System.Data.DataColumn
        
        Private columnExpr55 As Global.System.Data.DataColumn
        
        Private columnExpr56 As Global.System.Data.DataColumn
        
        Private columnExpr57 As Global.System.Data.DataColumn
        
        Private columnExpr58 As Global.System.Data.DataColumn
        
        Private columnExpr59 As Global.System.Data.DataColumn
        
        Private columnExpr60 As Global.System.Data.DataColumn
        
        Private columnExpr61 As Global.System.Data.DataColumn
        
        Private columnExpr62 As Global.System.Data.DataColumn
        
        Private columnExpr63 As Global.System.Data.DataColumn
        
        Private columnExpr64 As Global.System.Data.DataColumn
        
        Private columnExpr65 As Global.System.Data.DataColumn
        
        Private columnExpr66 As Global.System.Data.DataColumn
        
        Private columnExpr67 As Global.System.Data.DataColumn
        
        Private columnExpr68 As Global.System.Data.DataColumn
        
        Private columnExpr69 As Global.System.Data.DataColumn
        
        Private columnExpr70 As Global.System.Data.DataColumn
        
        Private columnExpr71 As Global.System.Data.DataColumn
        
        Private columnExpr72 As Global.System.Data.DataColumn
        
        Private columnExpr73 As Global.System.Data.DataColumn
        
        Private columnExpr74 As Global.System.Data.DataColumn
        
        Private columnExpr75 As Global.System.Data.DataColumn
        
        Private columnExpr76 As Global.System.Data.DataColumn
        
        Private columnExpr77 As Global.System.Data.DataColumn
        
        Private columnExpr78 As Global.System.Data.DataColumn
        
        Private columnExpr79 As Global.System.Data.DataColumn
        
        Private columnExpr80 As Global.System.Data.DataColumn
        
        Private columnExpr81 As Global.System.Data.DataColumn
        
        Private columnExpr82 As Global.System.Data.DataColumn
        
        Private columnExpr83 As Global.System.Data.DataColumn
        
        Private columnExpr84 As Global.System.Data.DataColumn
        
        Private columnExpr85 As Global.System.Data.DataColumn
        
        Private columnExpr86 As Global.System.Data.DataColumn
        
        Private columnExpr87 As Global.System.Data.DataColumn
        
        Private columnExpr88 As Global.System.Data.DataColumn
        
        Private columnExpr89 As Global.System.Data.DataColumn
        
        Private columnExpr90 As Global.System.Data.DataColumn
        
        Private columnExpr91 As Global.System.Data.DataColumn
        
        Private columnExpr92 As Global.System.Data.DataColumn
        
        Private columnExpr93 As Global.System.Data.DataColumn
        
        Private columnExpr94 As Global.System.Data.DataColumn
        
        Private columnExpr95 As Global.System.Data.DataColumn
        
        Private columnExpr96 As Global.System.Data.DataColumn
        
        Private columnExpr97 As Global.System.Data.DataColumn
        
        Private columnExpr98 As Global.System.Data.DataColumn
        
        Private columnExpr99 As Global.System.Data.DataColumn
        
        Private columnExpr100 As Global.System.Data.DataColumn
        
        Private columnExpr101 As Global.System.Data.DataColumn
        
        Private columnExpr102 As Global.System.Data.DataColumn
        
        Private columnExpr103 As Global.System.Data.DataColumn
        
        Private columnExpr104 As Global.System.Data.DataColumn
        
        Private columnExpr105 As Global.System.Data.DataColumn
        
        Private columnExpr106 As Global.System.Data.DataColumn
        
        Private columnExpr107 As Global.System.Data.DataColumn
        
        Private columnExpr108 As Global.System.Data.DataColumn
        
        Private columnExpr109 As Global.System.Data.DataColumn
        
        Private columnExpr110 As Global.System.Data.DataColumn
        
        Private columnExpr111 As Global.System.Data.DataColumn
        
        Private columnExpr112 As Global.System.Data.DataColumn
        
        Private columnExpr113 As Global.System.Data.DataColumn
        
        Private columnExpr114 As Global.System.Data.DataColumn
        
        Private columnExpr115 As Global.System.Data.DataColumn
        
        Private columnExpr116 As Global.System.Data.DataColumn
        
        Private columnExpr117 As Global.System.Data.DataColumn
        
        Private columnExpr118 As Global.System.Data.DataColumn
        
        Private columnExpr119 As Global.System.Data.DataColumn
        
        Private columnExpr120 As Global.System.Data.DataColumn
        
        Private columnExpr121 As Global.System.Data.DataColumn
        
        Private columnExpr122 As Global.System.Data.DataColumn
        
        Private columnExpr123 As Global.System.Data.DataColumn
        
        Private columnExpr124 As Global.System.Data.DataColumn
        
        Private columnBetriebsnrBG As Global.System.Data.DataColumn
        
        Private columnBetriebsnummer As Global.System.Data.DataColumn
        
        Private columnPauschaleKiStVV As Global.System.Data.DataColumn
        
        Private columnKKname As Global.System.Data.DataColumn
        
        Private columnExpr125 As Global.System.Data.DataColumn
        
        Private columnAnzahlU As Global.System.Data.DataColumn
        
        Private columnFiwagen As Global.System.Data.DataColumn
        
        Private columnKmVerst As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReportDLS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PersnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LstAnmeldungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLstAnmeldung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeburtsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AustrittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAustritt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinderfreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinderfreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerklasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerklasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EintrittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEintritt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KonfessionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonfession
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KonfessionEheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonfessionEhe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MFreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMFreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BgruppeRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBgruppeRV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinijobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinijob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WoeAZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWoeAZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AfreiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfrei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVZuschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVZuschlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVSachsenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVSachsen
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportDLSRowChanging As ReportDLSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportDLSRowChanged As ReportDLSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportDLSRowDeleting As ReportDLSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportDLSRowDeleted As ReportDLSRowChangeEventHandler
        
    End Class
    
End Class
