Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        Private columnPersNummer As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnSteuerklasse As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnEintritt As Global.System.Data.DataColumn
        
        Private columnKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnKirchensteuer As Global.System.Data.DataColumn
        
        Private columnMFreibetrag As Global.System.Data.DataColumn
        
        Private columnJFreibetrag As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
        Private columnGleitzone As Global.System.Data.DataColumn
        
        Private columnSteuertage As Global.System.Data.DataColumn
        
        Private columnGehalt As Global.System.Data.DataColumn
        
        Private columnEinmalbezug As Global.System.Data.DataColumn
        
        Private columnAbfindung As Global.System.Data.DataColumn
        
        Private columnJubiläum As Global.System.Data.DataColumn
        
        Private columnNettolfd As Global.System.Data.DataColumn
        
        Private columnNettoeinmal As Global.System.Data.DataColumn
        
        Private columnVersorgungsbezug As Global.System.Data.DataColumn
        
        Private columnErstbezugsjahr As Global.System.Data.DataColumn
        
        Private columnVbezerstjahr As Global.System.Data.DataColumn
        
        Private columnSonsterstjahr As Global.System.Data.DataColumn
        
        Private columnAbfindungEinmal As Global.System.Data.DataColumn
        
        Private columnSterbegeld As Global.System.Data.DataColumn
        
        Private columnSonstVB As Global.System.Data.DataColumn
        
        Private columnAbfindungVB As Global.System.Data.DataColumn
        
        Private columnJubiläumVB As Global.System.Data.DataColumn
        
        Private columnAustritt As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnBgruppeKV As Global.System.Data.DataColumn
        
        Private columnBgruppeRV As Global.System.Data.DataColumn
        
        Private columnBgruppeAV As Global.System.Data.DataColumn
        
        Private columnBgruppePV As Global.System.Data.DataColumn
        
        Private columnPrivateKV As Global.System.Data.DataColumn
        
        Private columnPrivatePV As Global.System.Data.DataColumn
        
        Private columnAGZuschuss As Global.System.Data.DataColumn
        
        Private columnPVZuschlag As Global.System.Data.DataColumn
        
        Private columnPVSachsen As Global.System.Data.DataColumn
        
        Private columnBBGOst As Global.System.Data.DataColumn
        
        Private columnGleitzoneRV As Global.System.Data.DataColumn
        
        Private columnSVTage As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnVersnr As Global.System.Data.DataColumn
        
        Private columnBasisPrivateKV As Global.System.Data.DataColumn
        
        Private columnBasisPrivatePV As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnSVBruttoVB As Global.System.Data.DataColumn
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
        Private columnVWLAN As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnMehrfach As Global.System.Data.DataColumn
        
        Private columnGering As Global.System.Data.DataColumn
        
        Private columnKKnummer As Global.System.Data.DataColumn
        
        Private columnKeineInso As Global.System.Data.DataColumn
        
        Private columnSonntag As Global.System.Data.DataColumn
        
        Private columnFeiertag As Global.System.Data.DataColumn
        
        Private columnNacht As Global.System.Data.DataColumn
        
        Private columnUrlgeld As Global.System.Data.DataColumn
        
        Private columnWeihngeld As Global.System.Data.DataColumn
        
        Private columnSachbezug As Global.System.Data.DataColumn
        
        Private columnPension As Global.System.Data.DataColumn
        
        Private columnNettoein As Global.System.Data.DataColumn
        
        Private columnNettoaus As Global.System.Data.DataColumn
        
        Private columnZulage As Global.System.Data.DataColumn
        
        Private columnKonfession As Global.System.Data.DataColumn
        
        Private columnKonfessionEhe As Global.System.Data.DataColumn
        
        Private columnProvision As Global.System.Data.DataColumn
        
        Private columnBankname As Global.System.Data.DataColumn
        
        Private columnIban As Global.System.Data.DataColumn
        
        Private columnUrlAnspruch As Global.System.Data.DataColumn
        
        Private columnResturlaub As Global.System.Data.DataColumn
        
        Private columnStdlStunden As Global.System.Data.DataColumn
        
        Private columnStdlFaktor As Global.System.Data.DataColumn
        
        Private columnBGGTS As Global.System.Data.DataColumn
        
        Private columnBGStunden As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAG As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAN As Global.System.Data.DataColumn
        
        Private columnFahrgeldPfl As Global.System.Data.DataColumn
        
        Private columnFahrgeldFrei As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAG As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAN As Global.System.Data.DataColumn
        
        Private columnJobTicketPfl As Global.System.Data.DataColumn
        
        Private columnJobTicketFrei As Global.System.Data.DataColumn
        
        Private columnMutterschutz As Global.System.Data.DataColumn
        
        Private columnHaushalt As Global.System.Data.DataColumn
        
        Private columnVerpflegung As Global.System.Data.DataColumn
        
        Private columnAushilfePVAG As Global.System.Data.DataColumn
        
        Private columnAushilfePVAN As Global.System.Data.DataColumn
        
        Private columnSachbezugEinmal As Global.System.Data.DataColumn
        
        Private columnÜzeitStd As Global.System.Data.DataColumn
        
        Private columnÜzeitFaktor As Global.System.Data.DataColumn
        
        Private columnÜzeitZStd As Global.System.Data.DataColumn
        
        Private columnÜzeitZFaktor As Global.System.Data.DataColumn
        
        Private columnÜzeitZProzent As Global.System.Data.DataColumn
        
        Private columnSonntagStd As Global.System.Data.DataColumn
        
        Private columnSonntagFaktor As Global.System.Data.DataColumn
        
        Private columnSonntagProzent As Global.System.Data.DataColumn
        
        Private columnSonntag1Std As Global.System.Data.DataColumn
        
        Private columnSonntag1Faktor As Global.System.Data.DataColumn
        
        Private columnSonntag1Prozent As Global.System.Data.DataColumn
        
        Private columnFeiertagStd As Global.System.Data.DataColumn
        
        Private columnFeiertagFaktor As Global.System.Data.DataColumn
        
        Private columnFeiertagProzent As Global.System.Data.DataColumn
        
        Private columnFeiertag1Std As Global.System.Data.DataColumn
        
        Private columnFeiertag1Faktor As Global.System.Data.DataColumn
        
        Private columnFeiertag1Prozent As Global.System.Data.DataColumn
        
        Private columnNachtStd As Global.System.Data.DataColumn
        
        Private columnNachtFaktor As Global.System.Data.DataColumn
        
        Private columnNachtProzent As Global.System.Data.DataColumn
        
        Private columnNacht1Std As Global.System.Data.DataColumn
        
        Private columnNacht1Faktor As Global.System.Data.DataColumn
        
        Private columnNacht1Prozent As Global.System.Data.DataColumn
        
        Private columnÜleiter As Global.System.Data.DataColumn
        
        Private columnAKSaar As Global.System.Data.DataColumn
        
        Private columnAKBremen As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAN As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAG As Global.System.Data.DataColumn
        
        Private columnZahlungSTSVFrei As Global.System.Data.DataColumn
        
        Private columnUrlabgeltung As Global.System.Data.DataColumn
        
        Private columnLFZUrlaub As Global.System.Data.DataColumn
        
        Private columnLFZKrank As Global.System.Data.DataColumn
        
        Private columnLFZFeiertag As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubStd As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubFaktor As Global.System.Data.DataColumn
        
        Private columnLFZKrankStd As Global.System.Data.DataColumn
        
        Private columnLFZKrankFaktor As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagStd As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagFaktor As Global.System.Data.DataColumn
        
        Private columnPersgruppe As Global.System.Data.DataColumn
        
        Private columnWoeAZ As Global.System.Data.DataColumn
        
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
        
        Private columnFirmenwagen As Global.System.Data.DataColumn
        
        Private columnKmVersteuerung As Global.System.Data.DataColumn
        
        Private columnUgbZAG As Global.System.Data.DataColumn
        
        Private columnSamstag As Global.System.Data.DataColumn
        
        Private columnSachbezugFrei As Global.System.Data.DataColumn
        
        Private columnSamstagStd As Global.System.Data.DataColumn
        
        Private columnSamstagFaktor As Global.System.Data.DataColumn
        
        Private columnSamstagProzent As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersNummer = MyBase.Columns("PersNummer")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnSteuerklasse = MyBase.Columns("Steuerklasse")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnEintritt = MyBase.Columns("Eintritt")
            Me.columnKinderfreibetrag = MyBase.Columns("Kinderfreibetrag")
            Me.columnFaktor = MyBase.Columns("Faktor")
            Me.columnMinijob = MyBase.Columns("Minijob")
            Me.columnKirchensteuer = MyBase.Columns("Kirchensteuer")
            Me.columnMFreibetrag = MyBase.Columns("MFreibetrag")
            Me.columnJFreibetrag = MyBase.Columns("JFreibetrag")
            Me.columnPausteuer = MyBase.Columns("Pausteuer")
            Me.columnGleitzone = MyBase.Columns("Gleitzone")
            Me.columnSteuertage = MyBase.Columns("Steuertage")
            Me.columnGehalt = MyBase.Columns("Gehalt")
            Me.columnEinmalbezug = MyBase.Columns("Einmalbezug")
            Me.columnAbfindung = MyBase.Columns("Abfindung")
            Me.columnJubiläum = MyBase.Columns("Jubiläum")
            Me.columnNettolfd = MyBase.Columns("Nettolfd")
            Me.columnNettoeinmal = MyBase.Columns("Nettoeinmal")
            Me.columnVersorgungsbezug = MyBase.Columns("Versorgungsbezug")
            Me.columnErstbezugsjahr = MyBase.Columns("Erstbezugsjahr")
            Me.columnVbezerstjahr = MyBase.Columns("Vbezerstjahr")
            Me.columnSonsterstjahr = MyBase.Columns("Sonsterstjahr")
            Me.columnAbfindungEinmal = MyBase.Columns("AbfindungEinmal")
            Me.columnSterbegeld = MyBase.Columns("Sterbegeld")
            Me.columnSonstVB = MyBase.Columns("SonstVB")
            Me.columnAbfindungVB = MyBase.Columns("AbfindungVB")
            Me.columnJubiläumVB = MyBase.Columns("JubiläumVB")
            Me.columnAustritt = MyBase.Columns("Austritt")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnBgruppeKV = MyBase.Columns("BgruppeKV")
            Me.columnBgruppeRV = MyBase.Columns("BgruppeRV")
            Me.columnBgruppeAV = MyBase.Columns("BgruppeAV")
            Me.columnBgruppePV = MyBase.Columns("BgruppePV")
            Me.columnPrivateKV = MyBase.Columns("PrivateKV")
            Me.columnPrivatePV = MyBase.Columns("PrivatePV")
            Me.columnAGZuschuss = MyBase.Columns("AGZuschuss")
            Me.columnPVZuschlag = MyBase.Columns("PVZuschlag")
            Me.columnPVSachsen = MyBase.Columns("PVSachsen")
            Me.columnBBGOst = MyBase.Columns("BBGOst")
            Me.columnGleitzoneRV = MyBase.Columns("GleitzoneRV")
            Me.columnSVTage = MyBase.Columns("SVTage")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnVersnr = MyBase.Columns("Versnr")
            Me.columnBasisPrivateKV = MyBase.Columns("BasisPrivateKV")
            Me.columnBasisPrivatePV = MyBase.Columns("BasisPrivatePV")
            Me.columnSteuerID = MyBase.Columns("SteuerID")
            Me.columnSVBruttoVB = MyBase.Columns("SVBruttoVB")
            Me.columnVWLAG = MyBase.Columns("VWLAG")
            Me.columnVWLAN = MyBase.Columns("VWLAN")
            Me.columnFirmennummer = MyBase.Columns("Firmennummer")
            Me.columnMehrfach = MyBase.Columns("Mehrfach")
            Me.columnGering = MyBase.Columns("Gering")
            Me.columnKKnummer = MyBase.Columns("KKnummer")
            Me.columnKeineInso = MyBase.Columns("KeineInso")
            Me.columnSonntag = MyBase.Columns("Sonntag")
            Me.columnFeiertag = MyBase.Columns("Feiertag")
            Me.columnNacht = MyBase.Columns("Nacht")
            Me.columnUrlgeld = MyBase.Columns("Urlgeld")
            Me.columnWeihngeld = MyBase.Columns("Weihngeld")
            Me.columnSachbezug = MyBase.Columns("Sachbezug")
            Me.columnPension = MyBase.Columns("Pension")
            Me.columnNettoein = MyBase.Columns("Nettoein")
            Me.columnNettoaus = MyBase.Columns("Nettoaus")
            Me.columnZulage = MyBase.Columns("Zulage")
            Me.columnKonfession = MyBase.Columns("Konfession")
            Me.columnKonfessionEhe = MyBase.Columns("KonfessionEhe")
            Me.columnProvision = MyBase.Columns("Provision")
            Me.columnBankname = MyBase.Columns("Bankname")
            Me.columnIban = MyBase.Columns("Iban")
            Me.columnUrlAnspruch = MyBase.Columns("UrlAnspruch")
            Me.columnResturlaub = MyBase.Columns("Resturlaub")
            Me.columnStdlStunden = MyBase.Columns("StdlStunden")
            Me.columnStdlFaktor = MyBase.Columns("StdlFaktor")
            Me.columnBGGTS = MyBase.Columns("BGGTS")
            Me.columnBGStunden = MyBase.Columns("BGStunden")
            Me.columnFahrgeldPVAG = MyBase.Columns("FahrgeldPVAG")
            Me.columnFahrgeldPVAN = MyBase.Columns("FahrgeldPVAN")
            Me.columnFahrgeldPfl = MyBase.Columns("FahrgeldPfl")
            Me.columnFahrgeldFrei = MyBase.Columns("FahrgeldFrei")
            Me.columnJobTicketPVAG = MyBase.Columns("JobTicketPVAG")
            Me.columnJobTicketPVAN = MyBase.Columns("JobTicketPVAN")
            Me.columnJobTicketPfl = MyBase.Columns("JobTicketPfl")
            Me.columnJobTicketFrei = MyBase.Columns("JobTicketFrei")
            Me.columnMutterschutz = MyBase.Columns("Mutterschutz")
            Me.columnHaushalt = MyBase.Columns("Haushalt")
            Me.columnVerpflegung = MyBase.Columns("Verpflegung")
            Me.columnAushilfePVAG = MyBase.Columns("AushilfePVAG")
            Me.columnAushilfePVAN = MyBase.Columns("AushilfePVAN")
            Me.columnSachbezugEinmal = MyBase.Columns("SachbezugEinmal")
            Me.columnÜzeitStd = MyBase.Columns("ÜzeitStd")
            Me.columnÜzeitFaktor = MyBase.Columns("ÜzeitFaktor")
            Me.columnÜzeitZStd = MyBase.Columns("ÜzeitZStd")
            Me.columnÜzeitZFaktor = MyBase.Columns("ÜzeitZFaktor")
            Me.columnÜzeitZProzent = MyBase.Columns("ÜzeitZProzent")
            Me.columnSonntagStd = MyBase.Columns("SonntagStd")
            Me.columnSonntagFaktor = MyBase.Columns("SonntagFaktor")
            Me.columnSonntagProzent = MyBase.Columns("SonntagProzent")
            Me.columnSonntag1Std = MyBase.Columns("Sonntag1Std")
            Me.columnSonntag1Faktor = MyBase.Columns("Sonntag1Faktor")
            Me.columnSonntag1Prozent = MyBase.Columns("Sonntag1Prozent")
            Me.columnFeiertagStd = MyBase.Columns("FeiertagStd")
            Me.columnFeiertagFaktor = MyBase.Columns("FeiertagFaktor")
            Me.columnFeiertagProzent = MyBase.Columns("FeiertagProzent")
            Me.columnFeiertag1Std = MyBase.Columns("Feiertag1Std")
            Me.columnFeiertag1Faktor = MyBase.Columns("Feiertag1Faktor")
            Me.columnFeiertag1Prozent = MyBase.Columns("Feiertag1Prozent")
            Me.columnNachtStd = MyBase.Columns("NachtStd")
            Me.columnNachtFaktor = MyBase.Columns("NachtFaktor")
            Me.columnNachtProzent = MyBase.Columns("NachtProzent")
            Me.columnNacht1Std = MyBase.Columns("Nacht1Std")
            Me.columnNacht1Faktor = MyBase.Columns("Nacht1Faktor")
            Me.columnNacht1Prozent = MyBase.Columns("Nacht1Prozent")
            Me.columnÜleiter = MyBase.Columns("Üleiter")
            Me.columnAKSaar = MyBase.Columns("AKSaar")
            Me.columnAKBremen = MyBase.Columns("AKBremen")
            Me.columnErhBeihilfePVAN = MyBase.Columns("ErhBeihilfePVAN")
            Me.columnErhBeihilfePVAG = MyBase.Columns("ErhBeihilfePVAG")
            Me.columnZahlungSTSVFrei = MyBase.Columns("ZahlungSTSVFrei")
            Me.columnUrlabgeltung = MyBase.Columns("Urlabgeltung")
            Me.columnLFZUrlaub = MyBase.Columns("LFZUrlaub")
            Me.columnLFZKrank = MyBase.Columns("LFZKrank")
            Me.columnLFZFeiertag = MyBase.Columns("LFZFeiertag")
            Me.columnLFZUrlaubStd = MyBase.Columns("LFZUrlaubStd")
            Me.columnLFZUrlaubFaktor = MyBase.Columns("LFZUrlaubFaktor")
            Me.columnLFZKrankStd = MyBase.Columns("LFZKrankStd")
            Me.columnLFZKrankFaktor = MyBase.Columns("LFZKrankFaktor")
            Me.columnLFZFeiertagStd = MyBase.Columns("LFZFeiertagStd")
            Me.columnLFZFeiertagFaktor = MyBase.Columns("LFZFeiertagFaktor")
            Me.columnPersgruppe = MyBase.Columns("Persgruppe")
            Me.columnWoeAZ = MyBase.Columns("WoeAZ")
            Me.columnGeburtsname = MyBase.Columns("Geburtsname")
            Me.columnTitel = MyBase.Columns("Titel")
            Me.columnGeschlecht = MyBase.Columns("Geschlecht")
            Me.columnEntfKM = MyBase.Columns("EntfKM")
            Me.columneTin = MyBase.Columns("eTin")
            Me.columnBeruf = MyBase.Columns("Beruf")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnStrasseBO = MyBase.Columns("StrasseBO")
            Me.columnPLZBO = MyBase.Columns("PLZBO")
            Me.columnOrtBO = MyBase.Columns("OrtBO")
            Me.columnAnzU = MyBase.Columns("AnzU")
            Me.columnTaetigkeit = MyBase.Columns("Taetigkeit")
            Me.columnStaat = MyBase.Columns("Staat")
            Me.columnFirmenwagen = MyBase.Columns("Firmenwagen")
            Me.columnKmVersteuerung = MyBase.Columns("KmVersteuerung")
            Me.columnUgbZAG = MyBase.Columns("UgbZAG")
            Me.columnSamstag = MyBase.Columns("Samstag")
            Me.columnSachbezugFrei = MyBase.Columns("SachbezugFrei")
            Me.columnSamstagStd = MyBase.Columns("SamstagStd")
            Me.columnSamstagFaktor = MyBase.Columns("SamstagFaktor")
            Me.columnSamstagProzent = MyBase.Columns("SamstagProzent")
            Me.columnKUGSollentgelt = MyBase.Columns("KUGSollentgelt")
            Me.columnKUGIstentgelt = MyBase.Columns("KUGIstentgelt")
            Me.columnKUGAusfallStd = MyBase.Columns("KUGAusfallStd")
            Me.columnKUGKrankStd = MyBase.Columns("KUGKrankStd")
            Me.columnKUGGeld = MyBase.Columns("KUGGeld")
            Me.columnKUGLstgSatz = MyBase.Columns("KUGLstgSatz")
            Me.columnKUGSollLstgSatz = MyBase.Columns("KUGSollLstgSatz")
            Me.columnKUGIstLstgSatz = MyBase.Columns("KUGIstLstgSatz")
            Me.columnKUGAGZusch = MyBase.Columns("KUGAGZusch")
            Me.columnKUGFeiertag = MyBase.Columns("KUGFeiertag")
            Me.columnKUGKrankengeld = MyBase.Columns("KUGKrankengeld")
            Me.columnKUGKrkgeldStd = MyBase.Columns("KUGKrkgeldStd")
            Me.columnZulageBAV = MyBase.Columns("ZulageBAV")
            Me.columnPensionEin = MyBase.Columns("PensionEin")
            Me.columnDVlfd = MyBase.Columns("DVlfd")
            Me.columnDVeinmal = MyBase.Columns("DVeinmal")
            Me.columnDVPVAGlfd = MyBase.Columns("DVPVAGlfd")
            Me.columnDVPVANlfd = MyBase.Columns("DVPVANlfd")
            Me.columnDVPVAGEin = MyBase.Columns("DVPVAGEin")
            Me.columnDVPVANEin = MyBase.Columns("DVPVANEin")
            Me.columnEnergie = MyBase.Columns("Energie")
            Me.columnGleitzoneBesitz = MyBase.Columns("GleitzoneBesitz")
            Me.columnInflation = MyBase.Columns("Inflation")
        End Sub
        
    End Class
    
End Class
