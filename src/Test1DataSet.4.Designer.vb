Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersNummer = New Global.System.Data.DataColumn("PersNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersNummer)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnSteuerklasse = New Global.System.Data.DataColumn("Steuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerklasse)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnEintritt = New Global.System.Data.DataColumn("Eintritt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEintritt)
            Me.columnKinderfreibetrag = New Global.System.Data.DataColumn("Kinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinderfreibetrag)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnKirchensteuer = New Global.System.Data.DataColumn("Kirchensteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuer)
            Me.columnMFreibetrag = New Global.System.Data.DataColumn("MFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreibetrag)
            Me.columnJFreibetrag = New Global.System.Data.DataColumn("JFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreibetrag)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnGleitzone = New Global.System.Data.DataColumn("Gleitzone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzone)
            Me.columnSteuertage = New Global.System.Data.DataColumn("Steuertage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuertage)
            Me.columnGehalt = New Global.System.Data.DataColumn("Gehalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGehalt)
            Me.columnEinmalbezug = New Global.System.Data.DataColumn("Einmalbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinmalbezug)
            Me.columnAbfindung = New Global.System.Data.DataColumn("Abfindung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindung)
            Me.columnJubiläum = New Global.System.Data.DataColumn("Jubiläum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläum)
            Me.columnNettolfd = New Global.System.Data.DataColumn("Nettolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolfd)
            Me.columnNettoeinmal = New Global.System.Data.DataColumn("Nettoeinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoeinmal)
            Me.columnVersorgungsbezug = New Global.System.Data.DataColumn("Versorgungsbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbezug)
            Me.columnErstbezugsjahr = New Global.System.Data.DataColumn("Erstbezugsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstbezugsjahr)
            Me.columnVbezerstjahr = New Global.System.Data.DataColumn("Vbezerstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVbezerstjahr)
            Me.columnSonsterstjahr = New Global.System.Data.DataColumn("Sonsterstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonsterstjahr)
            Me.columnAbfindungEinmal = New Global.System.Data.DataColumn("AbfindungEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungEinmal)
            Me.columnSterbegeld = New Global.System.Data.DataColumn("Sterbegeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSterbegeld)
            Me.columnSonstVB = New Global.System.Data.DataColumn("SonstVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstVB)
            Me.columnAbfindungVB = New Global.System.Data.DataColumn("AbfindungVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungVB)
            Me.columnJubiläumVB = New Global.System.Data.DataColumn("JubiläumVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläumVB)
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnBgruppeKV = New Global.System.Data.DataColumn("BgruppeKV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeKV)
            Me.columnBgruppeRV = New Global.System.Data.DataColumn("BgruppeRV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeRV)
            Me.columnBgruppeAV = New Global.System.Data.DataColumn("BgruppeAV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeAV)
            Me.columnBgruppePV = New Global.System.Data.DataColumn("BgruppePV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppePV)
            Me.columnPrivateKV = New Global.System.Data.DataColumn("PrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivateKV)
            Me.columnPrivatePV = New Global.System.Data.DataColumn("PrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivatePV)
            Me.columnAGZuschuss = New Global.System.Data.DataColumn("AGZuschuss", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschuss)
            Me.columnPVZuschlag = New Global.System.Data.DataColumn("PVZuschlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVZuschlag)
            Me.columnPVSachsen = New Global.System.Data.DataColumn("PVSachsen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVSachsen)
            Me.columnBBGOst = New Global.System.Data.DataColumn("BBGOst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBGOst)
            Me.columnGleitzoneRV = New Global.System.Data.DataColumn("GleitzoneRV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzoneRV)
            Me.columnSVTage = New Global.System.Data.DataColumn("SVTage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTage)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnVersnr = New Global.System.Data.DataColumn("Versnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersnr)
            Me.columnBasisPrivateKV = New Global.System.Data.DataColumn("BasisPrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivateKV)
            Me.columnBasisPrivatePV = New Global.System.Data.DataColumn("BasisPrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivatePV)
            Me.columnSteuerID = New Global.System.Data.DataColumn("SteuerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerID)
            Me.columnSVBruttoVB = New Global.System.Data.DataColumn("SVBruttoVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVBruttoVB)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
            Me.columnVWLAN = New Global.System.Data.DataColumn("VWLAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAN)
            Me.columnFirmennummer = New Global.System.Data.DataColumn("Firmennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmennummer)
            Me.columnMehrfach = New Global.System.Data.DataColumn("Mehrfach", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMehrfach)
            Me.columnGering = New Global.System.Data.DataColumn("Gering", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGering)
            Me.columnKKnummer = New Global.System.Data.DataColumn("KKnummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKnummer)
            Me.columnKeineInso = New Global.System.Data.DataColumn("KeineInso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeineInso)
            Me.columnSonntag = New Global.System.Data.DataColumn("Sonntag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag)
            Me.columnFeiertag = New Global.System.Data.DataColumn("Feiertag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag)
            Me.columnNacht = New Global.System.Data.DataColumn("Nacht", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht)
            Me.columnUrlgeld = New Global.System.Data.DataColumn("Urlgeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlgeld)
            Me.columnWeihngeld = New Global.System.Data.DataColumn("Weihngeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeihngeld)
            Me.columnSachbezug = New Global.System.Data.DataColumn("Sachbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSachbezug)
            Me.columnPension = New Global.System.Data.DataColumn("Pension", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPension)
            Me.columnNettoein = New Global.System.Data.DataColumn("Nettoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoein)
            Me.columnNettoaus = New Global.System.Data.DataColumn("Nettoaus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoaus)
            Me.columnZulage = New Global.System.Data.DataColumn("Zulage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZulage)
            Me.columnKonfession = New Global.System.Data.DataColumn("Konfession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfession)
            Me.columnKonfessionEhe = New Global.System.Data.DataColumn("KonfessionEhe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfessionEhe)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnBankname = New Global.System.Data.DataColumn("Bankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankname)
            Me.columnIban = New Global.System.Data.DataColumn("Iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIban)
            Me.columnUrlAnspruch = New Global.System.Data.DataColumn("UrlAnspruch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlAnspruch)
            Me.columnResturlaub = New Global.System.Data.DataColumn("Resturlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResturlaub)
            Me.columnStdlStunden = New Global.System.Data.DataColumn("StdlStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlStunden)
            Me.columnStdlFaktor = New Global.System.Data.DataColumn("StdlFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlFaktor)
            Me.columnBGGTS = New Global.System.Data.DataColumn("BGGTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGGTS)
            Me.columnBGStunden = New Global.System.Data.DataColumn("BGStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGStunden)
            Me.columnFahrgeldPVAG = New Global.System.Data.DataColumn("FahrgeldPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAG)
            Me.columnFahrgeldPVAN = New Global.System.Data.DataColumn("FahrgeldPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAN)
            Me.columnFahrgeldPfl = New Global.System.Data.DataColumn("FahrgeldPfl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPfl)
            Me.columnFahrgeldFrei = New Global.System.Data.DataColumn("FahrgeldFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldFrei)
            Me.columnJobTicketPVAG = New Global.System.Data.DataColumn("JobTicketPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAG)
            Me.columnJobTicketPVAN = New Global.System.Data.DataColumn("JobTicketPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAN)
            Me.columnJobTicketPfl = New Global.System.Data.DataColumn("JobTicketPfl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPfl)
            Me.columnJobTicketFrei = New Global.System.Data.DataColumn("JobTicketFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketFrei)
            Me.columnMutterschutz = New Global.System.Data.DataColumn("Mutterschutz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutterschutz)
            Me.columnHaushalt = New Global.System.Data.DataColumn("Haushalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaushalt)
            Me.columnVerpflegung = New Global.System.Data.DataColumn("Verpflegung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerpflegung)
            Me.columnAushilfePVAG = New Global.System.Data.DataColumn("AushilfePVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAushilfePVAG)
            Me.columnAushilfePVAN = New Global.System.Data.DataColumn("AushilfePVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAushilfePVAN)
            Me.columnSachbezugEinmal = New Global.System.Data.DataColumn("SachbezugEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSachbezugEinmal)
            Me.columnÜzeitStd = New Global.System.Data.DataColumn("ÜzeitStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitStd)
            Me.columnÜzeitFaktor = New Global.System.Data.DataColumn("ÜzeitFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitFaktor)
            Me.columnÜzeitZStd = New Global.System.Data.DataColumn("ÜzeitZStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZStd)
            Me.columnÜzeitZFaktor = New Global.System.Data.DataColumn("ÜzeitZFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZFaktor)
            Me.columnÜzeitZProzent = New Global.System.Data.DataColumn("ÜzeitZProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZProzent)
            Me.columnSonntagStd = New Global.System.Data.DataColumn("SonntagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagStd)
            Me.columnSonntagFaktor = New Global.System.Data.DataColumn("SonntagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagFaktor)
            Me.columnSonntagProzent = New Global.System.Data.DataColumn("SonntagProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagProzent)
            Me.columnSonntag1Std = New Global.System.Data.DataColumn("Sonntag1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Std)
            Me.columnSonntag1Faktor = New Global.System.Data.DataColumn("Sonntag1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Faktor)
            Me.columnSonntag1Prozent = New Global.System.Data.DataColumn("Sonntag1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Prozent)
            Me.columnFeiertagStd = New Global.System.Data.DataColumn("FeiertagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagStd)
            Me.columnFeiertagFaktor = New Global.System.Data.DataColumn("FeiertagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagFaktor)
            Me.columnFeiertagProzent = New Global.System.Data.DataColumn("FeiertagProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagProzent)
            Me.columnFeiertag1Std = New Global.System.Data.DataColumn("Feiertag1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Std)
            Me.columnFeiertag1Faktor = New Global.System.Data.DataColumn("Feiertag1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Faktor)
            Me.columnFeiertag1Prozent = New Global.System.Data.DataColumn("Feiertag1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Prozent)
            Me.columnNachtStd = New Global.System.Data.DataColumn("NachtStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtStd)
            Me.columnNachtFaktor = New Global.System.Data.DataColumn("NachtFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFaktor)
            Me.columnNachtProzent = New Global.System.Data.DataColumn("NachtProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtProzent)
            Me.columnNacht1Std = New Global.System.Data.DataColumn("Nacht1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Std)
            Me.columnNacht1Faktor = New Global.System.Data.DataColumn("Nacht1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Faktor)
            Me.columnNacht1Prozent = New Global.System.Data.DataColumn("Nacht1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Prozent)
            Me.columnÜleiter = New Global.System.Data.DataColumn("Üleiter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜleiter)
            Me.columnAKSaar = New Global.System.Data.DataColumn("AKSaar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaar)
            Me.columnAKBremen = New Global.System.Data.DataColumn("AKBremen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremen)
            Me.columnErhBeihilfePVAN = New Global.System.Data.DataColumn("ErhBeihilfePVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErhBeihilfePVAN)
            Me.columnErhBeihilfePVAG = New Global.System.Data.DataColumn("ErhBeihilfePVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErhBeihilfePVAG)
            Me.columnZahlungSTSVFrei = New Global.System.Data.DataColumn("ZahlungSTSVFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlungSTSVFrei)
            Me.columnUrlabgeltung = New Global.System.Data.DataColumn("Urlabgeltung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlabgeltung)
            Me.columnLFZUrlaub = New Global.System.Data.DataColumn("LFZUrlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaub)
            Me.columnLFZKrank = New Global.System.Data.DataColumn("LFZKrank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrank)
            Me.columnLFZFeiertag = New Global.System.Data.DataColumn("LFZFeiertag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertag)
            Me.columnLFZUrlaubStd = New Global.System.Data.DataColumn("LFZUrlaubStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaubStd)
            Me.columnLFZUrlaubFaktor = New Global.System.Data.DataColumn("LFZUrlaubFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaubFaktor)
            Me.columnLFZKrankStd = New Global.System.Data.DataColumn("LFZKrankStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrankStd)
            Me.columnLFZKrankFaktor = New Global.System.Data.DataColumn("LFZKrankFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrankFaktor)
            Me.columnLFZFeiertagStd = New Global.System.Data.DataColumn("LFZFeiertagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertagStd)
            Me.columnLFZFeiertagFaktor = New Global.System.Data.DataColumn("LFZFeiertagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertagFaktor)
            Me.columnPersgruppe = New Global.System.Data.DataColumn("Persgruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersgruppe)
            Me.columnWoeAZ = New Global.System.Data.DataColumn("WoeAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoeAZ)
            Me.columnGeburtsname = New Global.System.Data.DataColumn("Geburtsname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsname)
            Me.columnTitel = New Global.System.Data.DataColumn("Titel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitel)
            Me.columnGeschlecht = New Global.System.Data.DataColumn("Geschlecht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeschlecht)
            Me.columnEntfKM = New Global.System.Data.DataColumn("EntfKM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntfKM)
            Me.columneTin = New Global.System.Data.DataColumn("eTin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneTin)
            Me.columnBeruf = New Global.System.Data.DataColumn("Beruf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeruf)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnStrasseBO = New Global.System.Data.DataColumn("StrasseBO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasseBO)
            Me.columnPLZBO = New Global.System.Data.DataColumn("PLZBO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZBO)
            Me.columnOrtBO = New Global.System.Data.DataColumn("OrtBO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrtBO)
            Me.columnAnzU = New Global.System.Data.DataColumn("AnzU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzU)
            Me.columnTaetigkeit = New Global.System.Data.DataColumn("Taetigkeit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaetigkeit)
            Me.columnStaat = New Global.System.Data.DataColumn("Staat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaat)
            Me.columnFirmenwagen = New Global.System.Data.DataColumn("Firmenwagen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenwagen)
            Me.columnKmVersteuerung = New Global.System.Data.DataColumn("KmVersteuerung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmVersteuerung)
            Me.columnUgbZAG = New Global.System.Data.DataColumn("UgbZAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgbZAG)
            Me.columnSamstag = New Global.System.Data.DataColumn("Samstag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamstag)
            Me.columnSachbezugFrei = New Global.System.Data.DataColumn("SachbezugFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSachbezugFrei)
            Me.columnSamstagStd = New Global.System.Data.DataColumn("SamstagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamstagStd)
            Me.columnSamstagFaktor = New Global.System.Data.DataColumn("SamstagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamstagFaktor)
            Me.columnSamstagProzent = New Global.System.Data.DataColumn("SamstagProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamstagProzent)
            Me.columnKUGSollentgelt = New Global.System.Data.DataColumn("KUGSollentgelt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGSollentgelt)
            Me.columnKUGIstentgelt = New Global.System.Data.DataColumn("KUGIstentgelt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGIstentgelt)
            Me.columnKUGAusfallStd = New Global.System.Data.DataColumn("KUGAusfallStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGAusfallStd)
            Me.columnKUGKrankStd = New Global.System.Data.DataColumn("KUGKrankStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGKrankStd)
            Me.columnKUGGeld = New Global.System.Data.DataColumn("KUGGeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGGeld)
            Me.columnKUGLstgSatz = New Global.System.Data.DataColumn("KUGLstgSatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGLstgSatz)
            Me.columnKUGSollLstgSatz = New Global.System.Data.DataColumn("KUGSollLstgSatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGSollLstgSatz)
            Me.columnKUGIstLstgSatz = New Global.System.Data.DataColumn("KUGIstLstgSatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGIstLstgSatz)
            Me.columnKUGAGZusch = New Global.System.Data.DataColumn("KUGAGZusch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGAGZusch)
            Me.columnKUGFeiertag = New Global.System.Data.DataColumn("KUGFeiertag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGFeiertag)
            Me.columnKUGKrankengeld = New Global.System.Data.DataColumn("KUGKrankengeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGKrankengeld)
            Me.columnKUGKrkgeldStd = New Global.System.Data.DataColumn("KUGKrkgeldStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGKrkgeldStd)
            Me.columnZulageBAV = New Global.System.Data.DataColumn("ZulageBAV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZulageBAV)
            Me.columnPensionEin = New Global.System.Data.DataColumn("PensionEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPensionEin)
            Me.columnDVlfd = New Global.System.Data.DataColumn("DVlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVlfd)
            Me.columnDVeinmal = New Global.System.Data.DataColumn("DVeinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVeinmal)
            Me.columnDVPVAGlfd = New Global.System.Data.DataColumn("DVPVAGlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVPVAGlfd)
            Me.columnDVPVANlfd = New Global.System.Data.DataColumn("DVPVANlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVPVANlfd)
            Me.columnDVPVAGEin = New Global.System.Data.DataColumn("DVPVAGEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVPVAGEin)
            Me.columnDVPVANEin = New Global.System.Data.DataColumn("DVPVANEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVPVANEin)
            Me.columnEnergie = New Global.System.Data.DataColumn("Energie", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergie)
            Me.columnGleitzoneBesitz = New Global.System.Data.DataColumn("GleitzoneBesitz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzoneBesitz)
            Me.columnInflation = New Global.System.Data.DataColumn("Inflation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInflation)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPersNummer}, true))
            Me.columnPersNummer.AutoIncrement = true
            Me.columnPersNummer.AutoIncrementSeed = 1
            Me.columnPersNummer.AllowDBNull = false
            Me.columnPersNummer.Unique = true
            Me.columnVorname.AllowDBNull = false
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.AllowDBNull = false
            Me.columnNachname.MaxLength = 30
            Me.columnSteuerklasse.AllowDBNull = false
            Me.columnGeburtsdatum.AllowDBNull = false
            Me.columnEintritt.AllowDBNull = false
            Me.columnKinderfreibetrag.AllowDBNull = false
            Me.columnFaktor.AllowDBNull = false
            Me.columnMinijob.AllowDBNull = false
            Me.columnKirchensteuer.AllowDBNull = false
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.AllowDBNull = false
            Me.columnMFreibetrag.DefaultValue = CType(0,Integer)
            Me.columnJFreibetrag.AllowDBNull = false
            Me.columnJFreibetrag.DefaultValue = CType(0,Integer)
            Me.columnPausteuer.AllowDBNull = false
            Me.columnGleitzone.AllowDBNull = false
            Me.columnSteuertage.AllowDBNull = false
            Me.columnGehalt.AllowDBNull = false
            Me.columnGehalt.DefaultValue = CType(0,Double)
            Me.columnEinmalbezug.AllowDBNull = false
            Me.columnEinmalbezug.DefaultValue = CType(0,Double)
            Me.columnAbfindung.AllowDBNull = false
            Me.columnAbfindung.DefaultValue = CType(0,Double)
            Me.columnJubiläum.AllowDBNull = false
            Me.columnJubiläum.DefaultValue = CType(0,Double)
            Me.columnNettolfd.AllowDBNull = false
            Me.columnNettolfd.DefaultValue = CType(0,Double)
            Me.columnNettoeinmal.AllowDBNull = false
            Me.columnNettoeinmal.DefaultValue = CType(0,Double)
            Me.columnVersorgungsbezug.AllowDBNull = false
            Me.columnVersorgungsbezug.DefaultValue = CType(0,Double)
            Me.columnErstbezugsjahr.AllowDBNull = false
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnVbezerstjahr.AllowDBNull = false
            Me.columnVbezerstjahr.DefaultValue = CType(0,Double)
            Me.columnSonsterstjahr.AllowDBNull = false
            Me.columnSonsterstjahr.DefaultValue = CType(0,Double)
            Me.columnAbfindungEinmal.AllowDBNull = false
            Me.columnAbfindungEinmal.DefaultValue = CType(0,Double)
            Me.columnSterbegeld.AllowDBNull = false
            Me.columnSterbegeld.DefaultValue = CType(0,Double)
            Me.columnSonstVB.AllowDBNull = false
            Me.columnSonstVB.DefaultValue = CType(0,Double)
            Me.columnAbfindungVB.AllowDBNull = false
            Me.columnAbfindungVB.DefaultValue = CType(0,Double)
            Me.columnJubiläumVB.AllowDBNull = false
            Me.columnJubiläumVB.DefaultValue = CType(0,Double)
            Me.columnAustritt.AllowDBNull = false
            Me.columnAustritt.MaxLength = 10
            Me.columnBemerkung.AllowDBNull = false
            Me.columnBemerkung.MaxLength = 500
            Me.columnBgruppeKV.AllowDBNull = false
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.AllowDBNull = false
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.AllowDBNull = false
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.AllowDBNull = false
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.AllowDBNull = false
            Me.columnPrivateKV.DefaultValue = CType(0,Double)
            Me.columnPrivatePV.AllowDBNull = false
            Me.columnPrivatePV.DefaultValue = CType(0,Double)
            Me.columnAGZuschuss.AllowDBNull = false
            Me.columnPVZuschlag.AllowDBNull = false
            Me.columnPVSachsen.AllowDBNull = false
            Me.columnBBGOst.AllowDBNull = false
            Me.columnGleitzoneRV.AllowDBNull = false
            Me.columnSVTage.AllowDBNull = false
            Me.columnStrasse.AllowDBNull = false
            Me.columnStrasse.MaxLength = 35
            Me.columnPLZ.AllowDBNull = false
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.AllowDBNull = false
            Me.columnOrt.MaxLength = 35
            Me.columnVersnr.AllowDBNull = false
            Me.columnVersnr.MaxLength = 12
            Me.columnBasisPrivateKV.AllowDBNull = false
            Me.columnBasisPrivateKV.DefaultValue = CType(0,Double)
            Me.columnBasisPrivatePV.AllowDBNull = false
            Me.columnBasisPrivatePV.DefaultValue = CType(0,Double)
            Me.columnSteuerID.AllowDBNull = false
            Me.columnSteuerID.DefaultValue = CType(0,Long)
            Me.columnSVBruttoVB.AllowDBNull = false
            Me.columnSVBruttoVB.DefaultValue = CType(0,Double)
            Me.columnVWLAG.AllowDBNull = false
            Me.columnVWLAG.DefaultValue = CType(0,Double)
            Me.columnVWLAN.AllowDBNull = false
            Me.columnVWLAN.DefaultValue = CType(0,Double)
            Me.columnFirmennummer.AllowDBNull = false
            Me.columnFirmennummer.DefaultValue = CType(1,Integer)
            Me.columnMehrfach.AllowDBNull = false
            Me.columnGering.AllowDBNull = false
            Me.columnKKnummer.AllowDBNull = false
            Me.columnKKnummer.DefaultValue = CType(1,Integer)
            Me.columnKeineInso.AllowDBNull = false
            Me.columnSonntag.AllowDBNull = false
            Me.columnSonntag.DefaultValue = CType(0,Double)
            Me.columnFeiertag.AllowDBNull = false
            Me.columnFeiertag.DefaultValue = CType(0,Double)
            Me.columnNacht.AllowDBNull = false
            Me.columnNacht.DefaultValue = CType(0,Double)
            Me.columnUrlgeld.AllowDBNull = false
            Me.columnUrlgeld.DefaultValue = CType(0,Double)
            Me.columnWeihngeld.AllowDBNull = false
            Me.columnWeihngeld.DefaultValue = CType(0,Double)
            Me.columnSachbezug.AllowDBNull = false
            Me.columnSachbezug.DefaultValue = CType(0,Double)
            Me.columnPension.AllowDBNull = false
            Me.columnPension.DefaultValue = CType(0,Double)
            Me.columnNettoein.AllowDBNull = false
            Me.columnNettoein.DefaultValue = CType(0,Double)
            Me.columnNettoaus.AllowDBNull = false
            Me.columnNettoaus.DefaultValue = CType(0,Double)
            Me.columnZulage.AllowDBNull = false
            Me.columnZulage.DefaultValue = CType(0,Double)
            Me.columnKonfession.AllowDBNull = false
            Me.columnKonfession.MaxLength = 2
            Me.columnKonfessionEhe.AllowDBNull = false
            Me.columnKonfessionEhe.MaxLength = 2
            Me.columnProvision.AllowDBNull = false
            Me.columnProvision.DefaultValue = CType(0,Double)
            Me.columnBankname.MaxLength = 50
            Me.columnIban.MaxLength = 50
            Me.columnUrlAnspruch.DefaultValue = CType(0,Double)
            Me.columnResturlaub.DefaultValue = CType(0,Double)
            Me.columnStdlStunden.DefaultValue = CType(0,Double)
            Me.columnStdlFaktor.DefaultValue = CType(0,Double)
            Me.columnBGGTS.MaxLength = 10
            Me.columnBGStunden.DefaultValue = CType(0,Double)
            Me.columnFahrgeldPVAG.AllowDBNull = false
            Me.columnFahrgeldPVAG.DefaultValue = CType(0,Double)
            Me.columnFahrgeldPVAN.AllowDBNull = false
            Me.columnFahrgeldPVAN.DefaultValue = CType(0,Double)
            Me.columnFahrgeldPfl.AllowDBNull = false
            Me.columnFahrgeldPfl.DefaultValue = CType(0,Double)
            Me.columnFahrgeldFrei.AllowDBNull = false
            Me.columnFahrgeldFrei.DefaultValue = CType(0,Double)
            Me.columnJobTicketPVAG.AllowDBNull = false
            Me.columnJobTicketPVAG.DefaultValue = CType(0,Double)
            Me.columnJobTicketPVAN.AllowDBNull = false
            Me.columnJobTicketPVAN.DefaultValue = CType(0,Double)
            Me.columnJobTicketPfl.AllowDBNull = false
            Me.columnJobTicketPfl.DefaultValue = CType(0,Double)
            Me.columnJobTicketFrei.AllowDBNull = false
            Me.columnJobTicketFrei.DefaultValue = CType(0,Double)
            Me.columnMutterschutz.AllowDBNull = false
            Me.columnMutterschutz.DefaultValue = CType(0,Double)
            Me.columnHaushalt.AllowDBNull = false
            Me.columnHaushalt.DefaultValue = CType(0,Double)
            Me.columnVerpflegung.AllowDBNull = false
            Me.columnVerpflegung.DefaultValue = CType(0,Double)
            Me.columnAushilfePVAG.AllowDBNull = false
            Me.columnAushilfePVAG.DefaultValue = CType(0,Double)
            Me.columnAushilfePVAN.AllowDBNull = false
            Me.columnAushilfePVAN.DefaultValue = CType(0,Double)
            Me.columnSachbezugEinmal.AllowDBNull = false
            Me.columnSachbezugEinmal.DefaultValue = CType(0,Double)
            Me.columnÜzeitStd.AllowDBNull = false
            Me.columnÜzeitStd.DefaultValue = CType(0,Double)
            Me.columnÜzeitFaktor.AllowDBNull = false
            Me.columnÜzeitFaktor.DefaultValue = CType(0,Double)
            Me.columnÜzeitZStd.AllowDBNull = false
            Me.columnÜzeitZStd.DefaultValue = CType(0,Double)
            Me.columnÜzeitZFaktor.AllowDBNull = false
            Me.columnÜzeitZFaktor.DefaultValue = CType(0,Double)
            Me.columnÜzeitZProzent.AllowDBNull = false
            Me.columnÜzeitZProzent.DefaultValue = CType(0,Double)
            Me.columnSonntagStd.AllowDBNull = false
            Me.columnSonntagStd.DefaultValue = CType(0,Double)
            Me.columnSonntagFaktor.AllowDBNull = false
            Me.columnSonntagFaktor.DefaultValue = CType(0,Double)
            Me.columnSonntagProzent.AllowDBNull = false
            Me.columnSonntagProzent.DefaultValue = CType(0,Double)
            Me.columnSonntag1Std.AllowDBNull = false
            Me.columnSonntag1Std.DefaultValue = CType(0,Double)
            Me.columnSonntag1Faktor.AllowDBNull = false
            Me.columnSonntag1Faktor.DefaultValue = CType(0,Double)
            Me.columnSonntag1Prozent.AllowDBNull = false
            Me.columnSonntag1Prozent.DefaultValue = CType(0,Double)
            Me.columnFeiertagStd.AllowDBNull = false
            Me.columnFeiertagStd.DefaultValue = CType(0,Double)
            Me.columnFeiertagFaktor.AllowDBNull = false
            Me.columnFeiertagFaktor.DefaultValue = CType(0,Double)
            Me.columnFeiertagProzent.AllowDBNull = false
            Me.columnFeiertagProzent.DefaultValue = CType(0,Double)
            Me.columnFeiertag1Std.AllowDBNull = false
            Me.columnFeiertag1Std.DefaultValue = CType(0,Double)
            Me.columnFeiertag1Faktor.AllowDBNull = false
            Me.columnFeiertag1Faktor.DefaultValue = CType(0,Double)
            Me.columnFeiertag1Prozent.AllowDBNull = false
            Me.columnFeiertag1Prozent.DefaultValue = CType(0,Double)
            Me.columnNachtStd.AllowDBNull = false
            Me.columnNachtStd.DefaultValue = CType(0,Double)
            Me.columnNachtFaktor.AllowDBNull = false
            Me.columnNachtFaktor.DefaultValue = CType(0,Double)
            Me.columnNachtProzent.AllowDBNull = false
            Me.columnNachtProzent.DefaultValue = CType(0,Double)
            Me.columnNacht1Std.AllowDBNull = false
            Me.columnNacht1Std.DefaultValue = CType(0,Double)
            Me.columnNacht1Faktor.AllowDBNull = false
            Me.columnNacht1Faktor.DefaultValue = CType(0,Double)
            Me.columnNacht1Prozent.AllowDBNull = false
            Me.columnNacht1Prozent.DefaultValue = CType(0,Double)
            Me.columnÜleiter.AllowDBNull = false
            Me.columnÜleiter.DefaultValue = CType(0,Double)
            Me.columnAKSaar.AllowDBNull = false
            Me.columnAKBremen.AllowDBNull = false
            Me.columnErhBeihilfePVAN.AllowDBNull = false
            Me.columnErhBeihilfePVAN.DefaultValue = CType(0,Double)
            Me.columnErhBeihilfePVAG.AllowDBNull = false
            Me.columnErhBeihilfePVAG.DefaultValue = CType(0,Double)
            Me.columnZahlungSTSVFrei.AllowDBNull = false
            Me.columnZahlungSTSVFrei.DefaultValue = CType(0,Double)
            Me.columnUrlabgeltung.DefaultValue = CType(0,Double)
            Me.columnLFZUrlaub.DefaultValue = CType(0,Double)
            Me.columnLFZKrank.DefaultValue = CType(0,Double)
            Me.columnLFZFeiertag.DefaultValue = CType(0,Double)
            Me.columnLFZUrlaubStd.AllowDBNull = false
            Me.columnLFZUrlaubStd.DefaultValue = CType(0,Double)
            Me.columnLFZUrlaubFaktor.AllowDBNull = false
            Me.columnLFZUrlaubFaktor.DefaultValue = CType(0,Double)
            Me.columnLFZKrankStd.AllowDBNull = false
            Me.columnLFZKrankStd.DefaultValue = CType(0,Double)
            Me.columnLFZKrankFaktor.AllowDBNull = false
            Me.columnLFZKrankFaktor.DefaultValue = CType(0,Double)
            Me.columnLFZFeiertagStd.AllowDBNull = false
            Me.columnLFZFeiertagStd.DefaultValue = CType(0,Double)
            Me.columnLFZFeiertagFaktor.AllowDBNull = false
            Me.columnLFZFeiertagFaktor.DefaultValue = CType(0,Double)
            Me.columnPersgruppe.MaxLength = 3
            Me.columnWoeAZ.DefaultValue = CType(0,Double)
            Me.columnGeburtsname.MaxLength = 30
            Me.columnTitel.MaxLength = 10
            Me.columnGeschlecht.MaxLength = 8
            Me.columnEntfKM.DefaultValue = CType(0,Double)
            Me.columneTin.AllowDBNull = false
            Me.columneTin.MaxLength = 14
            Me.columnBeruf.AllowDBNull = false
            Me.columnBeruf.MaxLength = 50
            Me.columnBIC.AllowDBNull = false
            Me.columnBIC.MaxLength = 11
            Me.columnStrasseBO.AllowDBNull = false
            Me.columnStrasseBO.MaxLength = 35
            Me.columnPLZBO.AllowDBNull = false
            Me.columnPLZBO.MaxLength = 5
            Me.columnOrtBO.MaxLength = 35
            Me.columnAnzU.AllowDBNull = false
            Me.columnAnzU.DefaultValue = CType(0,Integer)
            Me.columnTaetigkeit.AllowDBNull = false
            Me.columnTaetigkeit.DefaultValue = CType(0,Long)
            Me.columnStaat.MaxLength = 3
            Me.columnFirmenwagen.DefaultValue = CType(0,Double)
            Me.columnKmVersteuerung.DefaultValue = CType(0,Double)
            Me.columnUgbZAG.AllowDBNull = false
            Me.columnUgbZAG.DefaultValue = CType(0,Double)
            Me.columnSamstag.AllowDBNull = false
            Me.columnSamstag.DefaultValue = CType(0,Double)
            Me.columnSachbezugFrei.AllowDBNull = false
            Me.columnSachbezugFrei.DefaultValue = CType(0,Double)
            Me.columnSamstagStd.AllowDBNull = false
            Me.columnSamstagStd.DefaultValue = CType(0,Double)
            Me.columnSamstagFaktor.AllowDBNull = false
            Me.columnSamstagFaktor.DefaultValue = CType(0,Double)
            Me.columnSamstagProzent.AllowDBNull = false
            Me.columnSamstagProzent.DefaultValue = CType(0,Double)
            Me.columnKUGSollentgelt.AllowDBNull = false
            Me.columnKUGSollentgelt.DefaultValue = CType(0,Double)
            Me.columnKUGIstentgelt.AllowDBNull = false
            Me.columnKUGIstentgelt.DefaultValue = CType(0,Double)
            Me.columnKUGAusfallStd.AllowDBNull = false
            Me.columnKUGAusfallStd.DefaultValue = CType(0,Double)
            Me.columnKUGKrankStd.AllowDBNull = false
            Me.columnKUGKrankStd.DefaultValue = CType(0,Double)
            Me.columnKUGGeld.AllowDBNull = false
            Me.columnKUGGeld.DefaultValue = CType(0,Double)
            Me.columnKUGLstgSatz.AllowDBNull = false
            Me.columnKUGLstgSatz.DefaultValue = CType(2,Double)
            Me.columnKUGSollLstgSatz.AllowDBNull = false
            Me.columnKUGSollLstgSatz.DefaultValue = CType(0,Double)
            Me.columnKUGIstLstgSatz.AllowDBNull = false
            Me.columnKUGIstLstgSatz.DefaultValue = CType(0,Double)
            Me.columnKUGAGZusch.AllowDBNull = false
            Me.columnKUGAGZusch.DefaultValue = CType(0,Double)
            Me.columnKUGFeiertag.AllowDBNull = false
            Me.columnKUGFeiertag.DefaultValue = CType(0,Double)
            Me.columnKUGKrankengeld.AllowDBNull = false
            Me.columnKUGKrankengeld.DefaultValue = CType(0,Double)
            Me.columnKUGKrkgeldStd.AllowDBNull = false
            Me.columnKUGKrkgeldStd.DefaultValue = CType(0,Double)
            Me.columnZulageBAV.AllowDBNull = false
            Me.columnZulageBAV.DefaultValue = CType(0,Double)
            Me.columnPensionEin.AllowDBNull = false
            Me.columnPensionEin.DefaultValue = CType(0,Double)
            Me.columnDVlfd.AllowDBNull = false
            Me.columnDVlfd.DefaultValue = CType(0,Double)
            Me.columnDVeinmal.AllowDBNull = false
            Me.columnDVeinmal.DefaultValue = CType(0,Double)
            Me.columnDVPVAGlfd.AllowDBNull = false
            Me.columnDVPVAGlfd.DefaultValue = CType(0,Double)
            Me.columnDVPVANlfd.AllowDBNull = false
            Me.columnDVPVANlfd.DefaultValue = CType(0,Double)
            Me.columnDVPVAGEin.AllowDBNull = false
            Me.columnDVPVAGEin.DefaultValue = CType(0,Double)
            Me.columnDVPVANEin.AllowDBNull = false
            Me.columnDVPVANEin.DefaultValue = CType(0,Double)
            Me.columnEnergie.AllowDBNull = false
            Me.columnEnergie.DefaultValue = CType(0,Double)
            Me.columnGleitzoneBesitz.AllowDBNull = false
            Me.columnGleitzoneBesitz.DefaultValue = false
            Me.columnInflation.AllowDBNull = false
            Me.columnInflation.DefaultValue = CType(0,Double)
        End Sub
        
    End Class
    
End Class
