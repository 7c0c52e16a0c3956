Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportDLSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnAMT = New Global.System.Data.DataColumn("AMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT)
            Me.columnLstAnmeldung = New Global.System.Data.DataColumn("LstAnmeldung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstAnmeldung)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
            Me.columnKinderfreibetrag = New Global.System.Data.DataColumn("Kinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinderfreibetrag)
            Me.columnSteuerklasse = New Global.System.Data.DataColumn("Steuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerklasse)
            Me.columnEintritt = New Global.System.Data.DataColumn("Eintritt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEintritt)
            Me.columnKonfession = New Global.System.Data.DataColumn("Konfession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfession)
            Me.columnKonfessionEhe = New Global.System.Data.DataColumn("KonfessionEhe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfessionEhe)
            Me.columnMFreibetrag = New Global.System.Data.DataColumn("MFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreibetrag)
            Me.columnJFreibetrag = New Global.System.Data.DataColumn("JFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreibetrag)
            Me.columnBgruppeRV = New Global.System.Data.DataColumn("BgruppeRV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeRV)
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnWoeAZ = New Global.System.Data.DataColumn("WoeAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoeAZ)
            Me.columnAfrei = New Global.System.Data.DataColumn("Afrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfrei)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnPVZuschlag = New Global.System.Data.DataColumn("PVZuschlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVZuschlag)
            Me.columnPVSachsen = New Global.System.Data.DataColumn("PVSachsen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVSachsen)
            Me.columnKVANProzent = New Global.System.Data.DataColumn("KVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANProzent)
            Me.columnSteuerbrutto = New Global.System.Data.DataColumn("Steuerbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbrutto)
            Me.columnLohnsteuer = New Global.System.Data.DataColumn("Lohnsteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuer)
            Me.columnSolizuschlag = New Global.System.Data.DataColumn("Solizuschlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlag)
            Me.columnKiStAN = New Global.System.Data.DataColumn("KiStAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStAN)
            Me.columnKiStEhe = New Global.System.Data.DataColumn("KiStEhe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEhe)
            Me.columnVersorgungsbrutto = New Global.System.Data.DataColumn("Versorgungsbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbrutto)
            Me.columnSteuerbruttoMehr = New Global.System.Data.DataColumn("SteuerbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoMehr)
            Me.columnVersorgungsbruttoMehr = New Global.System.Data.DataColumn("VersorgungsbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoMehr)
            Me.columnLohnsteuerMehr = New Global.System.Data.DataColumn("LohnsteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerMehr)
            Me.columnSolizuschlagMehr = New Global.System.Data.DataColumn("SolizuschlagMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagMehr)
            Me.columnKistANMehr = New Global.System.Data.DataColumn("KistANMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistANMehr)
            Me.columnKistEheMehr = New Global.System.Data.DataColumn("KistEheMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistEheMehr)
            Me.columnFahrgeldFrei = New Global.System.Data.DataColumn("FahrgeldFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldFrei)
            Me.columnJobTicketFrei = New Global.System.Data.DataColumn("JobTicketFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketFrei)
            Me.columnFahrgeldPVAG = New Global.System.Data.DataColumn("FahrgeldPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAG)
            Me.columnFahrgeldPVAN = New Global.System.Data.DataColumn("FahrgeldPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAN)
            Me.columnJobTicketPVAG = New Global.System.Data.DataColumn("JobTicketPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAG)
            Me.columnJobTicketPVAN = New Global.System.Data.DataColumn("JobTicketPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAN)
            Me.columnMutterschutz = New Global.System.Data.DataColumn("Mutterschutz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutterschutz)
            Me.columnAbfindungEinmal = New Global.System.Data.DataColumn("AbfindungEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungEinmal)
            Me.columnHaushalt = New Global.System.Data.DataColumn("Haushalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaushalt)
            Me.columnVerpflegung = New Global.System.Data.DataColumn("Verpflegung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerpflegung)
            Me.columnRVANant = New Global.System.Data.DataColumn("RVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANant)
            Me.columnRVAGant = New Global.System.Data.DataColumn("RVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGant)
            Me.columnAGZuschKVFreiw = New Global.System.Data.DataColumn("AGZuschKVFreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVFreiw)
            Me.columnAGZuschKVPrivat = New Global.System.Data.DataColumn("AGZuschKVPrivat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVPrivat)
            Me.columnAGZuschPV = New Global.System.Data.DataColumn("AGZuschPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschPV)
            Me.columnKVANant = New Global.System.Data.DataColumn("KVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANant)
            Me.columnAVANant = New Global.System.Data.DataColumn("AVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANant)
            Me.columnPVANant = New Global.System.Data.DataColumn("PVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANant)
            Me.columnMvp = New Global.System.Data.DataColumn("Mvp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMvp)
            Me.columnAushilfePVAG = New Global.System.Data.DataColumn("AushilfePVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAushilfePVAG)
            Me.columnAushilfePVAN = New Global.System.Data.DataColumn("AushilfePVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAushilfePVAN)
            Me.columnErhBeihilfePVAN = New Global.System.Data.DataColumn("ErhBeihilfePVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErhBeihilfePVAN)
            Me.columnErhBeihilfePVAG = New Global.System.Data.DataColumn("ErhBeihilfePVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErhBeihilfePVAG)
            Me.columnPauLstAG = New Global.System.Data.DataColumn("PauLstAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauLstAG)
            Me.columnPauSoliAG = New Global.System.Data.DataColumn("PauSoliAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauSoliAG)
            Me.columnPauKiStAG = New Global.System.Data.DataColumn("PauKiStAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauKiStAG)
            Me.columnPauLstAN = New Global.System.Data.DataColumn("PauLstAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauLstAN)
            Me.columnPauSoliAN = New Global.System.Data.DataColumn("PauSoliAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauSoliAN)
            Me.columnPauKiStAN = New Global.System.Data.DataColumn("PauKiStAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauKiStAN)
            Me.columnPausteuerAN = New Global.System.Data.DataColumn("PausteuerAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAN)
            Me.columnPausteuerAG = New Global.System.Data.DataColumn("PausteuerAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAG)
            Me.columnSteuertage = New Global.System.Data.DataColumn("Steuertage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuertage)
            Me.columnRVBrutto = New Global.System.Data.DataColumn("RVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBrutto)
            Me.columnAKSaarBeitrag = New Global.System.Data.DataColumn("AKSaarBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaarBeitrag)
            Me.columnAKBremenBeitrag = New Global.System.Data.DataColumn("AKBremenBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremenBeitrag)
            Me.columnAuszahlung = New Global.System.Data.DataColumn("Auszahlung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlung)
            Me.columnGehalt = New Global.System.Data.DataColumn("Gehalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGehalt)
            Me.columnZulage = New Global.System.Data.DataColumn("Zulage", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZulage)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnNettolfd = New Global.System.Data.DataColumn("Nettolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolfd)
            Me.columnSachbezug = New Global.System.Data.DataColumn("Sachbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSachbezug)
            Me.columnLFZUrlaub = New Global.System.Data.DataColumn("LFZUrlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaub)
            Me.columnLFZKrank = New Global.System.Data.DataColumn("LFZKrank", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrank)
            Me.columnLFZFeiertag = New Global.System.Data.DataColumn("LFZFeiertag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertag)
            Me.columnPension = New Global.System.Data.DataColumn("Pension", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPension)
            Me.columnUrlgeld = New Global.System.Data.DataColumn("Urlgeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlgeld)
            Me.columnEinmalbezug = New Global.System.Data.DataColumn("Einmalbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinmalbezug)
            Me.columnUrlabgeltung = New Global.System.Data.DataColumn("Urlabgeltung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlabgeltung)
            Me.columnSachbezugEinmal = New Global.System.Data.DataColumn("SachbezugEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSachbezugEinmal)
            Me.columnWeihngeld = New Global.System.Data.DataColumn("Weihngeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeihngeld)
            Me.columnNettoeinmal = New Global.System.Data.DataColumn("Nettoeinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoeinmal)
            Me.columnAbfindung = New Global.System.Data.DataColumn("Abfindung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindung)
            Me.columnJubiläum = New Global.System.Data.DataColumn("Jubiläum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläum)
            Me.columnSonntag = New Global.System.Data.DataColumn("Sonntag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag)
            Me.columnFeiertag = New Global.System.Data.DataColumn("Feiertag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag)
            Me.columnNacht = New Global.System.Data.DataColumn("Nacht", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht)
            Me.columnNettoein = New Global.System.Data.DataColumn("Nettoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoein)
            Me.columnNettoaus = New Global.System.Data.DataColumn("Nettoaus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoaus)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
            Me.columnÜleiter = New Global.System.Data.DataColumn("Üleiter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜleiter)
            Me.columnZahlungSTSVFrei = New Global.System.Data.DataColumn("ZahlungSTSVFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlungSTSVFrei)
            Me.columnVWLAN = New Global.System.Data.DataColumn("VWLAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAN)
            Me.columnFahrgeldPfl = New Global.System.Data.DataColumn("FahrgeldPfl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPfl)
            Me.columnJobTicketPfl = New Global.System.Data.DataColumn("JobTicketPfl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPfl)
            Me.columnStdlStunden = New Global.System.Data.DataColumn("StdlStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlStunden)
            Me.columnStdlFaktor = New Global.System.Data.DataColumn("StdlFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlFaktor)
            Me.columnStdlBetrag = New Global.System.Data.DataColumn("StdlBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetrag)
            Me.columnÜzeitStd = New Global.System.Data.DataColumn("ÜzeitStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitStd)
            Me.columnÜzeitFaktor = New Global.System.Data.DataColumn("ÜzeitFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitFaktor)
            Me.columnÜzeitBetrag = New Global.System.Data.DataColumn("ÜzeitBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitBetrag)
            Me.columnÜzeitZStd = New Global.System.Data.DataColumn("ÜzeitZStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZStd)
            Me.columnÜzeitZFaktor = New Global.System.Data.DataColumn("ÜzeitZFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZFaktor)
            Me.columnÜzeitZBetrag = New Global.System.Data.DataColumn("ÜzeitZBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZBetrag)
            Me.columnÜzeitZProzent = New Global.System.Data.DataColumn("ÜzeitZProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜzeitZProzent)
            Me.columnSonntagStd = New Global.System.Data.DataColumn("SonntagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagStd)
            Me.columnSonntagFaktor = New Global.System.Data.DataColumn("SonntagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagFaktor)
            Me.columnSonntagProzent = New Global.System.Data.DataColumn("SonntagProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagProzent)
            Me.columnSonntagBetrag = New Global.System.Data.DataColumn("SonntagBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntagBetrag)
            Me.columnSonntag1Std = New Global.System.Data.DataColumn("Sonntag1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Std)
            Me.columnSonntag1Faktor = New Global.System.Data.DataColumn("Sonntag1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Faktor)
            Me.columnSonntag1Prozent = New Global.System.Data.DataColumn("Sonntag1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Prozent)
            Me.columnSonntag1Betrag = New Global.System.Data.DataColumn("Sonntag1Betrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonntag1Betrag)
            Me.columnFeiertagStd = New Global.System.Data.DataColumn("FeiertagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagStd)
            Me.columnFeiertagFaktor = New Global.System.Data.DataColumn("FeiertagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagFaktor)
            Me.columnFeiertagProzent = New Global.System.Data.DataColumn("FeiertagProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagProzent)
            Me.columnFeiertagBetrag = New Global.System.Data.DataColumn("FeiertagBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertagBetrag)
            Me.columnFeiertag1Std = New Global.System.Data.DataColumn("Feiertag1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Std)
            Me.columnFeiertag1Faktor = New Global.System.Data.DataColumn("Feiertag1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Faktor)
            Me.columnFeiertag1Prozent = New Global.System.Data.DataColumn("Feiertag1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Prozent)
            Me.columnFeiertag1Betrag = New Global.System.Data.DataColumn("Feiertag1Betrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeiertag1Betrag)
            Me.columnNachtStd = New Global.System.Data.DataColumn("NachtStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtStd)
            Me.columnNachtFaktor = New Global.System.Data.DataColumn("NachtFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtFaktor)
            Me.columnNachtProzent = New Global.System.Data.DataColumn("NachtProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtProzent)
            Me.columnNachtBetrag = New Global.System.Data.DataColumn("NachtBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtBetrag)
            Me.columnLFZUrlaubStd = New Global.System.Data.DataColumn("LFZUrlaubStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaubStd)
            Me.columnLFZUrlaubFaktor = New Global.System.Data.DataColumn("LFZUrlaubFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaubFaktor)
            Me.columnMonat = New Global.System.Data.DataColumn("Monat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonat)
            Me.columnKirchensteuer = New Global.System.Data.DataColumn("Kirchensteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuer)
            Me.columnLktoID = New Global.System.Data.DataColumn("LktoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLktoID)
            Me.columnGleitzone = New Global.System.Data.DataColumn("Gleitzone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzone)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnVersorgungsbezug = New Global.System.Data.DataColumn("Versorgungsbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbezug)
            Me.columnErstbezugsjahr = New Global.System.Data.DataColumn("Erstbezugsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstbezugsjahr)
            Me.columnVbezerstjahr = New Global.System.Data.DataColumn("Vbezerstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVbezerstjahr)
            Me.columnSonsterstjahr = New Global.System.Data.DataColumn("Sonsterstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonsterstjahr)
            Me.columnSterbegeld = New Global.System.Data.DataColumn("Sterbegeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSterbegeld)
            Me.columnSonstVB = New Global.System.Data.DataColumn("SonstVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstVB)
            Me.columnAbfindungVB = New Global.System.Data.DataColumn("AbfindungVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungVB)
            Me.columnJubiläumVB = New Global.System.Data.DataColumn("JubiläumVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläumVB)
            Me.columnSteuerbruttoLfd = New Global.System.Data.DataColumn("SteuerbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoLfd)
            Me.columnSteuerbruttoEin = New Global.System.Data.DataColumn("SteuerbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoEin)
            Me.columnVersorgungsbruttoLfd = New Global.System.Data.DataColumn("VersorgungsbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoLfd)
            Me.columnVersorgungsbruttoEin = New Global.System.Data.DataColumn("VersorgungsbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoEin)
            Me.columnNettobruttoLfd = New Global.System.Data.DataColumn("NettobruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoLfd)
            Me.columnNettobruttoEin = New Global.System.Data.DataColumn("NettobruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoEin)
            Me.columnLohnsteuerLfd = New Global.System.Data.DataColumn("LohnsteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerLfd)
            Me.columnLohnsteuerEin = New Global.System.Data.DataColumn("LohnsteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerEin)
            Me.columnKirchensteuerGes = New Global.System.Data.DataColumn("KirchensteuerGes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerGes)
            Me.columnKirchensteuerLfd = New Global.System.Data.DataColumn("KirchensteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerLfd)
            Me.columnKirchensteuerEin = New Global.System.Data.DataColumn("KirchensteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerEin)
            Me.columnKirchensteuerMehr = New Global.System.Data.DataColumn("KirchensteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerMehr)
            Me.columnSolizuschlagLfd = New Global.System.Data.DataColumn("SolizuschlagLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagLfd)
            Me.columnSolizuschlagEin = New Global.System.Data.DataColumn("SolizuschlagEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagEin)
            Me.columnPausteuerANLfd = New Global.System.Data.DataColumn("PausteuerANLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANLfd)
            Me.columnPausteuerANEin = New Global.System.Data.DataColumn("PausteuerANEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANEin)
            Me.columnPausteuerAGLfd = New Global.System.Data.DataColumn("PausteuerAGLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGLfd)
            Me.columnPausteuerAGEin = New Global.System.Data.DataColumn("PausteuerAGEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGEin)
            Me.columnNettolohn = New Global.System.Data.DataColumn("Nettolohn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohn)
            Me.columnNettolohnLfd = New Global.System.Data.DataColumn("NettolohnLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohnLfd)
            Me.columnNettolohnEin = New Global.System.Data.DataColumn("NettolohnEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohnEin)
            Me.columnInsolvenzGes = New Global.System.Data.DataColumn("InsolvenzGes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzGes)
            Me.columnInsolvenzLfd = New Global.System.Data.DataColumn("InsolvenzLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzLfd)
            Me.columnInsolvenzEin = New Global.System.Data.DataColumn("InsolvenzEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzEin)
            Me.columnBgruppeKV = New Global.System.Data.DataColumn("BgruppeKV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeKV)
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
            Me.columnBBGOst = New Global.System.Data.DataColumn("BBGOst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBGOst)
            Me.columnGleitzoneRV = New Global.System.Data.DataColumn("GleitzoneRV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzoneRV)
            Me.columnSVTage = New Global.System.Data.DataColumn("SVTage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTage)
            Me.columnKVBrutto = New Global.System.Data.DataColumn("KVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBrutto)
            Me.columnAVBrutto = New Global.System.Data.DataColumn("AVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBrutto)
            Me.columnPVBrutto = New Global.System.Data.DataColumn("PVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBrutto)
            Me.columnKVBruttolfd = New Global.System.Data.DataColumn("KVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttolfd)
            Me.columnKVBruttoein = New Global.System.Data.DataColumn("KVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttoein)
            Me.columnRVBruttolfd = New Global.System.Data.DataColumn("RVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttolfd)
            Me.columnRVBruttoein = New Global.System.Data.DataColumn("RVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttoein)
            Me.columnAVBruttolfd = New Global.System.Data.DataColumn("AVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttolfd)
            Me.columnAVBruttoein = New Global.System.Data.DataColumn("AVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttoein)
            Me.columnPVBruttolfd = New Global.System.Data.DataColumn("PVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttolfd)
            Me.columnPVBruttoein = New Global.System.Data.DataColumn("PVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttoein)
            Me.columnKVGleitbrutto = New Global.System.Data.DataColumn("KVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVGleitbrutto)
            Me.columnRVGleitbrutto = New Global.System.Data.DataColumn("RVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVGleitbrutto)
            Me.columnAVGleitbrutto = New Global.System.Data.DataColumn("AVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVGleitbrutto)
            Me.columnPVGleitbrutto = New Global.System.Data.DataColumn("PVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVGleitbrutto)
            Me.columnKVANantlfd = New Global.System.Data.DataColumn("KVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantlfd)
            Me.columnKVANantein = New Global.System.Data.DataColumn("KVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantein)
            Me.columnRVANantlfd = New Global.System.Data.DataColumn("RVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantlfd)
            Me.columnRVANantein = New Global.System.Data.DataColumn("RVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantein)
            Me.columnAVANantlfd = New Global.System.Data.DataColumn("AVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantlfd)
            Me.columnAVANantein = New Global.System.Data.DataColumn("AVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantein)
            Me.columnPVANantlfd = New Global.System.Data.DataColumn("PVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantlfd)
            Me.columnPVANantein = New Global.System.Data.DataColumn("PVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantein)
            Me.columnKVAGant = New Global.System.Data.DataColumn("KVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGant)
            Me.columnKVAGantlfd = New Global.System.Data.DataColumn("KVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGantlfd)
            Me.columnKVAGantein = New Global.System.Data.DataColumn("KVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGantein)
            Me.columnRVAGantlfd = New Global.System.Data.DataColumn("RVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGantlfd)
            Me.columnRVAGantein = New Global.System.Data.DataColumn("RVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGantein)
            Me.columnAVAGant = New Global.System.Data.DataColumn("AVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGant)
            Me.columnAVAGantlfd = New Global.System.Data.DataColumn("AVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGantlfd)
            Me.columnAVAGantein = New Global.System.Data.DataColumn("AVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGantein)
            Me.columnPVAGant = New Global.System.Data.DataColumn("PVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGant)
            Me.columnPVAGantlfd = New Global.System.Data.DataColumn("PVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGantlfd)
            Me.columnPVAGantein = New Global.System.Data.DataColumn("PVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGantein)
            Me.columnKVAGProzent = New Global.System.Data.DataColumn("KVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGProzent)
            Me.columnRVANProzent = New Global.System.Data.DataColumn("RVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANProzent)
            Me.columnRVAGProzent = New Global.System.Data.DataColumn("RVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGProzent)
            Me.columnAVANProzent = New Global.System.Data.DataColumn("AVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANProzent)
            Me.columnAVAGProzent = New Global.System.Data.DataColumn("AVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGProzent)
            Me.columnPVANProzent = New Global.System.Data.DataColumn("PVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANProzent)
            Me.columnPVAGProzent = New Global.System.Data.DataColumn("PVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGProzent)
            Me.columnInsolvProzent = New Global.System.Data.DataColumn("InsolvProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvProzent)
            Me.columnU1Prozent = New Global.System.Data.DataColumn("U1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU1Prozent)
            Me.columnU1Beitrag = New Global.System.Data.DataColumn("U1Beitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU1Beitrag)
            Me.columnU2Prozent = New Global.System.Data.DataColumn("U2Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU2Prozent)
            Me.columnU2Beitrag = New Global.System.Data.DataColumn("U2Beitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU2Beitrag)
            Me.columnGehaltJahr = New Global.System.Data.DataColumn("GehaltJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGehaltJahr)
            Me.columnEinmalbezugJahr = New Global.System.Data.DataColumn("EinmalbezugJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinmalbezugJahr)
            Me.columnNettolfdJahr = New Global.System.Data.DataColumn("NettolfdJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolfdJahr)
            Me.columnNettoeinmalJahr = New Global.System.Data.DataColumn("NettoeinmalJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoeinmalJahr)
            Me.columnLohnsteuerJahr = New Global.System.Data.DataColumn("LohnsteuerJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerJahr)
            Me.columnSolizuschlagJahr = New Global.System.Data.DataColumn("SolizuschlagJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagJahr)
            Me.columnKirchensteuerJahr = New Global.System.Data.DataColumn("KirchensteuerJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerJahr)
            Me.columnSteuerbruttoJahr = New Global.System.Data.DataColumn("SteuerbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoJahr)
            Me.columnKVBruttoJahr = New Global.System.Data.DataColumn("KVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttoJahr)
            Me.columnRVBruttoJahr = New Global.System.Data.DataColumn("RVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttoJahr)
            Me.columnAVBruttoJahr = New Global.System.Data.DataColumn("AVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttoJahr)
            Me.columnPVBruttoJahr = New Global.System.Data.DataColumn("PVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttoJahr)
            Me.columnKVANantJahr = New Global.System.Data.DataColumn("KVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantJahr)
            Me.columnRVANantJahr = New Global.System.Data.DataColumn("RVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantJahr)
            Me.columnAVANantJahr = New Global.System.Data.DataColumn("AVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantJahr)
            Me.columnPVANantJahr = New Global.System.Data.DataColumn("PVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantJahr)
            Me.columnPausteuerANJahr = New Global.System.Data.DataColumn("PausteuerANJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANJahr)
            Me.columnBasisPrivateKV = New Global.System.Data.DataColumn("BasisPrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivateKV)
            Me.columnBasisPrivatePV = New Global.System.Data.DataColumn("BasisPrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivatePV)
            Me.columnFrwKV = New Global.System.Data.DataColumn("FrwKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwKV)
            Me.columnFrwPV = New Global.System.Data.DataColumn("FrwPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwPV)
            Me.columnAGZuschKV = New Global.System.Data.DataColumn("AGZuschKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKV)
            Me.columnAuszahlungLfd = New Global.System.Data.DataColumn("AuszahlungLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlungLfd)
            Me.columnAuszahlungEin = New Global.System.Data.DataColumn("AuszahlungEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlungEin)
            Me.columnSVBruttoVB = New Global.System.Data.DataColumn("SVBruttoVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVBruttoVB)
            Me.columnVersbezJahr = New Global.System.Data.DataColumn("VersbezJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersbezJahr)
            Me.columnVersbruttoJahr = New Global.System.Data.DataColumn("VersbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersbruttoJahr)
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
            Me.columnGesamtbrutto = New Global.System.Data.DataColumn("Gesamtbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtbrutto)
            Me.columnGesamtbruttoJahr = New Global.System.Data.DataColumn("GesamtbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtbruttoJahr)
            Me.columnKiStRK = New Global.System.Data.DataColumn("KiStRK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStRK)
            Me.columnKiStEV = New Global.System.Data.DataColumn("KiStEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEV)
            Me.columnUrlAnspruch = New Global.System.Data.DataColumn("UrlAnspruch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlAnspruch)
            Me.columnResturlaub = New Global.System.Data.DataColumn("Resturlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResturlaub)
            Me.columnStdlBetragJahr = New Global.System.Data.DataColumn("StdlBetragJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetragJahr)
            Me.columnBGGTS = New Global.System.Data.DataColumn("BGGTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGGTS)
            Me.columnBGStunden = New Global.System.Data.DataColumn("BGStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGStunden)
            Me.columnBGBrutto = New Global.System.Data.DataColumn("BGBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGBrutto)
            Me.columnNacht1Std = New Global.System.Data.DataColumn("Nacht1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Std)
            Me.columnNacht1Faktor = New Global.System.Data.DataColumn("Nacht1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Faktor)
            Me.columnNacht1Prozent = New Global.System.Data.DataColumn("Nacht1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Prozent)
            Me.columnNacht1Betrag = New Global.System.Data.DataColumn("Nacht1Betrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Betrag)
            Me.columnAKSaar = New Global.System.Data.DataColumn("AKSaar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaar)
            Me.columnAKBremen = New Global.System.Data.DataColumn("AKBremen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremen)
            Me.columnLFZUrlaubBetrag = New Global.System.Data.DataColumn("LFZUrlaubBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZUrlaubBetrag)
            Me.columnLFZKrankStd = New Global.System.Data.DataColumn("LFZKrankStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrankStd)
            Me.columnLFZKrankFaktor = New Global.System.Data.DataColumn("LFZKrankFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrankFaktor)
            Me.columnLFZKrankBetrag = New Global.System.Data.DataColumn("LFZKrankBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZKrankBetrag)
            Me.columnLFZFeiertagStd = New Global.System.Data.DataColumn("LFZFeiertagStd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertagStd)
            Me.columnLFZFeiertagFaktor = New Global.System.Data.DataColumn("LFZFeiertagFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertagFaktor)
            Me.columnLFZFeiertagBetrag = New Global.System.Data.DataColumn("LFZFeiertagBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFZFeiertagBetrag)
            Me.columnPersgruppe = New Global.System.Data.DataColumn("Persgruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersgruppe)
            Me.columnPersNummer = New Global.System.Data.DataColumn("PersNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersNummer)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnVersnr = New Global.System.Data.DataColumn("Versnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersnr)
            Me.columnSteuerID = New Global.System.Data.DataColumn("SteuerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerID)
            Me.columnBankname = New Global.System.Data.DataColumn("Bankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankname)
            Me.columnIban = New Global.System.Data.DataColumn("Iban", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIban)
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
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr5)
            Me.columnExpr6 = New Global.System.Data.DataColumn("Expr6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr6)
            Me.columnExpr7 = New Global.System.Data.DataColumn("Expr7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr7)
            Me.columnExpr8 = New Global.System.Data.DataColumn("Expr8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr8)
            Me.columnExpr9 = New Global.System.Data.DataColumn("Expr9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr9)
            Me.columnExpr10 = New Global.System.Data.DataColumn("Expr10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr10)
            Me.columnExpr11 = New Global.System.Data.DataColumn("Expr11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr11)
            Me.columnExpr12 = New Global.System.Data.DataColumn("Expr12", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr12)
            Me.columnExpr13 = New Global.System.Data.DataColumn("Expr13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr13)
            Me.columnExpr14 = New Global.System.Data.DataColumn("Expr14", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr14)
            Me.columnExpr15 = New Global.System.Data.DataColumn("Expr15", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr15)
            Me.columnExpr16 = New Global.System.Data.DataColumn("Expr16", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr16)
            Me.columnExpr17 = New Global.System.Data.DataColumn("Expr17", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr17)
            Me.columnExpr18 = New Global.System.Data.DataColumn("Expr18", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr18)
            Me.columnExpr19 = New Global.System.Data.DataColumn("Expr19", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr19)
            Me.columnExpr20 = New Global.System.Data.DataColumn("Expr20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr20)
            Me.columnExpr21 = New Global.System.Data.DataColumn("Expr21", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr21)
            Me.columnExpr22 = New Global.System.Data.DataColumn("Expr22", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr22)
            Me.columnExpr23 = New Global.System.Data.DataColumn("Expr23", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr23)
            Me.columnExpr24 = New Global.System.Data.DataColumn("Expr24", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr24)
            Me.columnExpr25 = New Global.System.Data.DataColumn("Expr25", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr25)
            Me.columnExpr26 = New Global.System.Data.DataColumn("Expr26", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr26)
            Me.columnExpr27 = New Global.System.Data.DataColumn("Expr27", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr27)
            Me.columnExpr28 = New Global.System.Data.DataColumn("Expr28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr28)
            Me.columnExpr29 = New Global.System.Data.DataColumn("Expr29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr29)
            Me.columnExpr30 = New Global.System.Data.DataColumn("Expr30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr30)
            Me.columnExpr31 = New Global.System.Data.DataColumn("Expr31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr31)
            Me.columnExpr32 = New Global.System.Data.DataColumn("Expr32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr32)
            Me.columnExpr33 = New Global.System.Data.DataColumn("Expr33", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr33)
            Me.columnExpr34 = New Global.System.Data.DataColumn("Expr34", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr34)
            Me.columnExpr35 = New Global.System.Data.DataColumn("Expr35", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr35)
            Me.columnExpr36 = New Global.System.Data.DataColumn("Expr36", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr36)
            Me.columnExpr37 = New Global.System.Data.DataColumn("Expr37", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr37)
            Me.columnExpr38 = New Global.System.Data.DataColumn("Expr38", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr38)
            Me.columnExpr39 = New Global.System.Data.DataColumn("Expr39", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr39)
            Me.columnExpr40 = New Global.System.Data.DataColumn("Expr40", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr40)
            Me.columnExpr41 = New Global.System.Data.DataColumn("Expr41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr41)
            Me.columnExpr42 = New Global.System.Data.DataColumn("Expr42", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr42)
            Me.columnExpr43 = New Global.System.Data.DataColumn("Expr43", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr43)
            Me.columnExpr44 = New Global.System.Data.DataColumn("Expr44", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr44)
            Me.columnExpr45 = New Global.System.Data.DataColumn("Expr45", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr45)
            Me.columnExpr46 = New Global.System.Data.DataColumn("Expr46", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr46)
            Me.columnExpr47 = New Global.System.Data.DataColumn("Expr47", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr47)
            Me.columnExpr48 = New Global.System.Data.DataColumn("Expr48", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr48)
            Me.columnExpr49 = New Global.System.Data.DataColumn("Expr49", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr49)
            Me.columnExpr50 = New Global.System.Data.DataColumn("Expr50", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr50)
            Me.columnExpr51 = New Global.System.Data.DataColumn("Expr51", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr51)
            Me.columnExpr52 = New Global.System.Data.DataColumn("Expr52", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr52)
            Me.columnExpr53 = New Global.System.Data.DataColumn("Expr53", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr53)
            Me.columnExpr54 = New Global.System.Data.DataColumn("Expr54", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr54)
            Me.columnExpr55 = New Global.System.Data.DataColumn("Expr55", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr55)
            Me.columnExpr56 = New Global.System.Data.DataColumn("Expr56", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr56)
            Me.columnExpr57 = New Global.System.Data.DataColumn("Expr57", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr57)
            Me.columnExpr58 = New Global.System.Data.DataColumn("Expr58", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr58)
            Me.columnExpr59 = New Global.System.Data.DataColumn("Expr59", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr59)
            Me.columnExpr60 = New Global.System.Data.DataColumn("Expr60", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr60)
            Me.columnExpr61 = New Global.System.Data.DataColumn("Expr61", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr61)
            Me.columnExpr62 = New Global.System.Data.DataColumn("Expr62", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr62)
            Me.columnExpr63 = New Global.System.Data.DataColumn("Expr63", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr63)
            Me.columnExpr64 = New Global.System.Data.DataColumn("Expr64", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr64)
            Me.columnExpr65 = New Global.System.Data.DataColumn("Expr65", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr65)
            Me.columnExpr66 = New Global.System.Data.DataColumn("Expr66", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr66)
            Me.columnExpr67 = New Global.System.Data.DataColumn("Expr67", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr67)
            Me.columnExpr68 = New Global.System.Data.DataColumn("Expr68", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr68)
            Me.columnExpr69 = New Global.System.Data.DataColumn("Expr69", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr69)
            Me.columnExpr70 = New Global.System.Data.DataColumn("Expr70", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr70)
            Me.columnExpr71 = New Global.System.Data.DataColumn("Expr71", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr71)
            Me.columnExpr72 = New Global.System.Data.DataColumn("Expr72", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr72)
            Me.columnExpr73 = New Global.System.Data.DataColumn("Expr73", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr73)
            Me.columnExpr74 = New Global.System.Data.DataColumn("Expr74", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr74)
            Me.columnExpr75 = New Global.System.Data.DataColumn("Expr75", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr75)
            Me.columnExpr76 = New Global.System.Data.DataColumn("Expr76", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr76)
            Me.columnExpr77 = New Global.System.Data.DataColumn("Expr77", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr77)
            Me.columnExpr78 = New Global.System.Data.DataColumn("Expr78", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr78)
            Me.columnExpr79 = New Global.System.Data.DataColumn("Expr79", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr79)
            Me.columnExpr80 = New Global.System.Data.DataColumn("Expr80", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr80)
            Me.columnExpr81 = New Global.System.Data.DataColumn("Expr81", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr81)
            Me.columnExpr82 = New Global.System.Data.DataColumn("Expr82", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr82)
            Me.columnExpr83 = New Global.System.Data.DataColumn("Expr83", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr83)
            Me.columnExpr84 = New Global.System.Data.DataColumn("Expr84", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr84)
            Me.columnExpr85 = New Global.System.Data.DataColumn("Expr85", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr85)
            Me.columnExpr86 = New Global.System.Data.DataColumn("Expr86", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr86)
            Me.columnExpr87 = New Global.System.Data.DataColumn("Expr87", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr87)
            Me.columnExpr88 = New Global.System.Data.DataColumn("Expr88", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr88)
            Me.columnExpr89 = New Global.System.Data.DataColumn("Expr89", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr89)
            Me.columnExpr90 = New Global.System.Data.DataColumn("Expr90", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr90)
            Me.columnExpr91 = New Global.System.Data.DataColumn("Expr91", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr91)
            Me.columnExpr92 = New Global.System.Data.DataColumn("Expr92", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr92)
            Me.columnExpr93 = New Global.System.Data.DataColumn("Expr93", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr93)
            Me.columnExpr94 = New Global.System.Data.DataColumn("Expr94", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr94)
            Me.columnExpr95 = New Global.System.Data.DataColumn("Expr95", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr95)
            Me.columnExpr96 = New Global.System.Data.DataColumn("Expr96", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr96)
            Me.columnExpr97 = New Global.System.Data.DataColumn("Expr97", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr97)
            Me.columnExpr98 = New Global.System.Data.DataColumn("Expr98", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr98)
            Me.columnExpr99 = New Global.System.Data.DataColumn("Expr99", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr99)
            Me.columnExpr100 = New Global.System.Data.DataColumn("Expr100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr100)
            Me.columnExpr101 = New Global.System.Data.DataColumn("Expr101", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr101)
            Me.columnExpr102 = New Global.System.Data.DataColumn("Expr102", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr102)
            Me.columnExpr103 = New Global.System.Data.DataColumn("Expr103", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr103)
            Me.columnExpr104 = New Global.System.Data.DataColumn("Expr104", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr104)
            Me.columnExpr105 = New Global.System.Data.DataColumn("Expr105", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr105)
            Me.columnExpr106 = New Global.System.Data.DataColumn("Expr106", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr106)
            Me.columnExpr107 = New Global.System.Data.DataColumn("Expr107", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr107)
            Me.columnExpr108 = New Global.System.Data.DataColumn("Expr108", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr108)
            Me.columnExpr109 = New Global.System.Data.DataColumn("Expr109", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr109)
            Me.columnExpr110 = New Global.System.Data.DataColumn("Expr110", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr110)
            Me.columnExpr111 = New Global.System.Data.DataColumn("Expr111", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr111)
            Me.columnExpr112 = New Global.System.Data.DataColumn("Expr112", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr112)
            Me.columnExpr113 = New Global.System.Data.DataColumn("Expr113", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr113)
            Me.columnExpr114 = New Global.System.Data.DataColumn("Expr114", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr114)
            Me.columnExpr115 = New Global.System.Data.DataColumn("Expr115", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr115)
            Me.columnExpr116 = New Global.System.Data.DataColumn("Expr116", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr116)
            Me.columnExpr117 = New Global.System.Data.DataColumn("Expr117", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr117)
            Me.columnExpr118 = New Global.System.Data.DataColumn("Expr118", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr118)
            Me.columnExpr119 = New Global.System.Data.DataColumn("Expr119", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr119)
            Me.columnExpr120 = New Global.System.Data.DataColumn("Expr120", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr120)
            Me.columnExpr121 = New Global.System.Data.DataColumn("Expr121", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr121)
            Me.columnExpr122 = New Global.System.Data.DataColumn("Expr122", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr122)
            Me.columnExpr123 = New Global.System.Data.DataColumn("Expr123", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr123)
            Me.columnExpr124 = New Global.System.Data.DataColumn("Expr124", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr124)
            Me.columnBetriebsnrBG = New Global.System.Data.DataColumn("BetriebsnrBG", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetriebsnrBG)
            Me.columnBetriebsnummer = New Global.System.Data.DataColumn("Betriebsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetriebsnummer)
            Me.columnPauschaleKiStVV = New Global.System.Data.DataColumn("PauschaleKiStVV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauschaleKiStVV)
            Me.columnKKname = New Global.System.Data.DataColumn("KKname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKname)
            Me.columnExpr125 = New Global.System.Data.DataColumn("Expr125", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr125)
            Me.columnAnzahlU = New Global.System.Data.DataColumn("AnzahlU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlU)
            Me.columnFiwagen = New Global.System.Data.DataColumn("Fiwagen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiwagen)
            Me.columnKmVerst = New Global.System.Data.DataColumn("KmVerst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmVerst)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLktoID}, true))
            Me.columnPersnr.ReadOnly = true
            Me.columnJahr.ReadOnly = true
            Me.columnAMT.ReadOnly = true
            Me.columnLstAnmeldung.ReadOnly = true
            Me.columnGeburtsdatum.ReadOnly = true
            Me.columnAustritt.ReadOnly = true
            Me.columnAustritt.MaxLength = 10
            Me.columnKinderfreibetrag.ReadOnly = true
            Me.columnSteuerklasse.ReadOnly = true
            Me.columnEintritt.ReadOnly = true
            Me.columnKonfession.ReadOnly = true
            Me.columnKonfession.MaxLength = 2
            Me.columnKonfessionEhe.ReadOnly = true
            Me.columnKonfessionEhe.MaxLength = 2
            Me.columnMFreibetrag.ReadOnly = true
            Me.columnJFreibetrag.ReadOnly = true
            Me.columnBgruppeRV.ReadOnly = true
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnMinijob.ReadOnly = true
            Me.columnWoeAZ.ReadOnly = true
            Me.columnAfrei.ReadOnly = true
            Me.columnFaktor.ReadOnly = true
            Me.columnPVZuschlag.ReadOnly = true
            Me.columnPVSachsen.ReadOnly = true
            Me.columnKVANProzent.ReadOnly = true
            Me.columnSteuerbrutto.ReadOnly = true
            Me.columnLohnsteuer.ReadOnly = true
            Me.columnSolizuschlag.ReadOnly = true
            Me.columnKiStAN.ReadOnly = true
            Me.columnKiStEhe.ReadOnly = true
            Me.columnVersorgungsbrutto.ReadOnly = true
            Me.columnSteuerbruttoMehr.ReadOnly = true
            Me.columnVersorgungsbruttoMehr.ReadOnly = true
            Me.columnLohnsteuerMehr.ReadOnly = true
            Me.columnSolizuschlagMehr.ReadOnly = true
            Me.columnKistANMehr.ReadOnly = true
            Me.columnKistEheMehr.ReadOnly = true
            Me.columnFahrgeldFrei.ReadOnly = true
            Me.columnJobTicketFrei.ReadOnly = true
            Me.columnFahrgeldPVAG.ReadOnly = true
            Me.columnFahrgeldPVAN.ReadOnly = true
            Me.columnJobTicketPVAG.ReadOnly = true
            Me.columnJobTicketPVAN.ReadOnly = true
            Me.columnMutterschutz.ReadOnly = true
            Me.columnAbfindungEinmal.ReadOnly = true
            Me.columnHaushalt.ReadOnly = true
            Me.columnVerpflegung.ReadOnly = true
            Me.columnRVANant.ReadOnly = true
            Me.columnRVAGant.ReadOnly = true
            Me.columnAGZuschKVFreiw.ReadOnly = true
            Me.columnAGZuschKVPrivat.ReadOnly = true
            Me.columnAGZuschPV.ReadOnly = true
            Me.columnKVANant.ReadOnly = true
            Me.columnAVANant.ReadOnly = true
            Me.columnPVANant.ReadOnly = true
            Me.columnMvp.ReadOnly = true
            Me.columnAushilfePVAG.ReadOnly = true
            Me.columnAushilfePVAN.ReadOnly = true
            Me.columnErhBeihilfePVAN.ReadOnly = true
            Me.columnErhBeihilfePVAG.ReadOnly = true
            Me.columnPauLstAG.ReadOnly = true
            Me.columnPauSoliAG.ReadOnly = true
            Me.columnPauKiStAG.ReadOnly = true
            Me.columnPauLstAN.ReadOnly = true
            Me.columnPauSoliAN.ReadOnly = true
            Me.columnPauKiStAN.ReadOnly = true
            Me.columnPausteuerAN.ReadOnly = true
            Me.columnPausteuerAG.ReadOnly = true
            Me.columnSteuertage.ReadOnly = true
            Me.columnRVBrutto.ReadOnly = true
            Me.columnAKSaarBeitrag.ReadOnly = true
            Me.columnAKBremenBeitrag.ReadOnly = true
            Me.columnAuszahlung.ReadOnly = true
            Me.columnGehalt.ReadOnly = true
            Me.columnZulage.ReadOnly = true
            Me.columnProvision.ReadOnly = true
            Me.columnNettolfd.ReadOnly = true
            Me.columnSachbezug.ReadOnly = true
            Me.columnLFZUrlaub.ReadOnly = true
            Me.columnLFZKrank.ReadOnly = true
            Me.columnLFZFeiertag.ReadOnly = true
            Me.columnPension.ReadOnly = true
            Me.columnUrlgeld.ReadOnly = true
            Me.columnEinmalbezug.ReadOnly = true
            Me.columnUrlabgeltung.ReadOnly = true
            Me.columnSachbezugEinmal.ReadOnly = true
            Me.columnWeihngeld.ReadOnly = true
            Me.columnNettoeinmal.ReadOnly = true
            Me.columnAbfindung.ReadOnly = true
            Me.columnJubiläum.ReadOnly = true
            Me.columnSonntag.ReadOnly = true
            Me.columnFeiertag.ReadOnly = true
            Me.columnNacht.ReadOnly = true
            Me.columnNettoein.ReadOnly = true
            Me.columnNettoaus.ReadOnly = true
            Me.columnVWLAG.ReadOnly = true
            Me.columnÜleiter.ReadOnly = true
            Me.columnZahlungSTSVFrei.ReadOnly = true
            Me.columnVWLAN.ReadOnly = true
            Me.columnFahrgeldPfl.ReadOnly = true
            Me.columnJobTicketPfl.ReadOnly = true
            Me.columnStdlStunden.ReadOnly = true
            Me.columnStdlFaktor.ReadOnly = true
            Me.columnStdlBetrag.ReadOnly = true
            Me.columnÜzeitStd.ReadOnly = true
            Me.columnÜzeitFaktor.ReadOnly = true
            Me.columnÜzeitBetrag.ReadOnly = true
            Me.columnÜzeitZStd.ReadOnly = true
            Me.columnÜzeitZFaktor.ReadOnly = true
            Me.columnÜzeitZBetrag.ReadOnly = true
            Me.columnÜzeitZProzent.ReadOnly = true
            Me.columnSonntagStd.ReadOnly = true
            Me.columnSonntagFaktor.ReadOnly = true
            Me.columnSonntagProzent.ReadOnly = true
            Me.columnSonntagBetrag.ReadOnly = true
            Me.columnSonntag1Std.ReadOnly = true
            Me.columnSonntag1Faktor.ReadOnly = true
            Me.columnSonntag1Prozent.ReadOnly = true
            Me.columnSonntag1Betrag.ReadOnly = true
            Me.columnFeiertagStd.ReadOnly = true
            Me.columnFeiertagFaktor.ReadOnly = true
            Me.columnFeiertagProzent.ReadOnly = true
            Me.columnFeiertagBetrag.ReadOnly = true
            Me.columnFeiertag1Std.ReadOnly = true
            Me.columnFeiertag1Faktor.ReadOnly = true
            Me.columnFeiertag1Prozent.ReadOnly = true
            Me.columnFeiertag1Betrag.ReadOnly = true
            Me.columnNachtStd.ReadOnly = true
            Me.columnNachtFaktor.ReadOnly = true
            Me.columnNachtProzent.ReadOnly = true
            Me.columnNachtBetrag.ReadOnly = true
            Me.columnLFZUrlaubStd.ReadOnly = true
            Me.columnLFZUrlaubFaktor.ReadOnly = true
            Me.columnMonat.MaxLength = 10
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnLktoID.AllowDBNull = false
            Me.columnLktoID.Unique = true
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.MaxLength = 20
            Me.columnBGGTS.MaxLength = 10
            Me.columnPersgruppe.MaxLength = 3
            Me.columnPersNummer.ReadOnly = true
            Me.columnVorname.ReadOnly = true
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.ReadOnly = true
            Me.columnNachname.MaxLength = 30
            Me.columnBemerkung.ReadOnly = true
            Me.columnBemerkung.MaxLength = 500
            Me.columnStrasse.ReadOnly = true
            Me.columnStrasse.MaxLength = 35
            Me.columnPLZ.ReadOnly = true
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.ReadOnly = true
            Me.columnOrt.MaxLength = 35
            Me.columnVersnr.ReadOnly = true
            Me.columnVersnr.MaxLength = 12
            Me.columnSteuerID.ReadOnly = true
            Me.columnBankname.ReadOnly = true
            Me.columnBankname.MaxLength = 50
            Me.columnIban.ReadOnly = true
            Me.columnIban.MaxLength = 22
            Me.columnGeburtsname.ReadOnly = true
            Me.columnGeburtsname.MaxLength = 30
            Me.columnTitel.ReadOnly = true
            Me.columnTitel.MaxLength = 10
            Me.columnGeschlecht.ReadOnly = true
            Me.columnGeschlecht.MaxLength = 8
            Me.columnEntfKM.ReadOnly = true
            Me.columneTin.ReadOnly = true
            Me.columneTin.MaxLength = 14
            Me.columnBeruf.ReadOnly = true
            Me.columnBeruf.MaxLength = 50
            Me.columnBIC.ReadOnly = true
            Me.columnBIC.MaxLength = 11
            Me.columnStrasseBO.ReadOnly = true
            Me.columnStrasseBO.MaxLength = 35
            Me.columnPLZBO.ReadOnly = true
            Me.columnPLZBO.MaxLength = 5
            Me.columnOrtBO.ReadOnly = true
            Me.columnOrtBO.MaxLength = 35
            Me.columnAnzU.ReadOnly = true
            Me.columnTaetigkeit.ReadOnly = true
            Me.columnStaat.ReadOnly = true
            Me.columnStaat.MaxLength = 3
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr2.ReadOnly = true
            Me.columnExpr3.ReadOnly = true
            Me.columnExpr4.ReadOnly = true
            Me.columnExpr5.ReadOnly = true
            Me.columnExpr6.ReadOnly = true
            Me.columnExpr7.ReadOnly = true
            Me.columnExpr7.MaxLength = 20
            Me.columnExpr8.ReadOnly = true
            Me.columnExpr9.ReadOnly = true
            Me.columnExpr10.ReadOnly = true
            Me.columnExpr11.ReadOnly = true
            Me.columnExpr12.ReadOnly = true
            Me.columnExpr13.ReadOnly = true
            Me.columnExpr14.ReadOnly = true
            Me.columnExpr15.ReadOnly = true
            Me.columnExpr16.ReadOnly = true
            Me.columnExpr17.ReadOnly = true
            Me.columnExpr18.ReadOnly = true
            Me.columnExpr19.ReadOnly = true
            Me.columnExpr20.ReadOnly = true
            Me.columnExpr20.MaxLength = 10
            Me.columnExpr21.ReadOnly = true
            Me.columnExpr22.ReadOnly = true
            Me.columnExpr23.ReadOnly = true
            Me.columnExpr24.ReadOnly = true
            Me.columnExpr25.ReadOnly = true
            Me.columnExpr26.ReadOnly = true
            Me.columnExpr27.ReadOnly = true
            Me.columnExpr28.ReadOnly = true
            Me.columnExpr28.MaxLength = 10
            Me.columnExpr29.ReadOnly = true
            Me.columnExpr29.MaxLength = 20
            Me.columnExpr30.ReadOnly = true
            Me.columnExpr30.MaxLength = 20
            Me.columnExpr31.ReadOnly = true
            Me.columnExpr31.MaxLength = 20
            Me.columnExpr32.ReadOnly = true
            Me.columnExpr32.MaxLength = 20
            Me.columnExpr33.ReadOnly = true
            Me.columnExpr34.ReadOnly = true
            Me.columnExpr35.ReadOnly = true
            Me.columnExpr36.ReadOnly = true
            Me.columnExpr37.ReadOnly = true
            Me.columnExpr38.ReadOnly = true
            Me.columnExpr39.ReadOnly = true
            Me.columnExpr40.ReadOnly = true
            Me.columnExpr41.ReadOnly = true
            Me.columnExpr42.ReadOnly = true
            Me.columnExpr43.ReadOnly = true
            Me.columnExpr44.ReadOnly = true
            Me.columnExpr45.ReadOnly = true
            Me.columnExpr46.ReadOnly = true
            Me.columnExpr47.ReadOnly = true
            Me.columnExpr48.ReadOnly = true
            Me.columnExpr49.ReadOnly = true
            Me.columnExpr50.ReadOnly = true
            Me.columnExpr51.ReadOnly = true
            Me.columnExpr52.ReadOnly = true
            Me.columnExpr53.ReadOnly = true
            Me.columnExpr54.ReadOnly = true
            Me.columnExpr55.ReadOnly = true
            Me.columnExpr56.ReadOnly = true
            Me.columnExpr57.ReadOnly = true
            Me.columnExpr58.ReadOnly = true
            Me.columnExpr59.ReadOnly = true
            Me.columnExpr60.ReadOnly = true
            Me.columnExpr61.ReadOnly = true
            Me.columnExpr61.MaxLength = 2
            Me.columnExpr62.ReadOnly = true
            Me.columnExpr62.MaxLength = 2
            Me.columnExpr63.ReadOnly = true
            Me.columnExpr64.ReadOnly = true
            Me.columnExpr65.ReadOnly = true
            Me.columnExpr66.ReadOnly = true
            Me.columnExpr67.ReadOnly = true
            Me.columnExpr68.ReadOnly = true
            Me.columnExpr68.MaxLength = 10
            Me.columnExpr69.ReadOnly = true
            Me.columnExpr70.ReadOnly = true
            Me.columnExpr71.ReadOnly = true
            Me.columnExpr72.ReadOnly = true
            Me.columnExpr73.ReadOnly = true
            Me.columnExpr74.ReadOnly = true
            Me.columnExpr75.ReadOnly = true
            Me.columnExpr76.ReadOnly = true
            Me.columnExpr77.ReadOnly = true
            Me.columnExpr78.ReadOnly = true
            Me.columnExpr79.ReadOnly = true
            Me.columnExpr80.ReadOnly = true
            Me.columnExpr81.ReadOnly = true
            Me.columnExpr82.ReadOnly = true
            Me.columnExpr83.ReadOnly = true
            Me.columnExpr84.ReadOnly = true
            Me.columnExpr85.ReadOnly = true
            Me.columnExpr86.ReadOnly = true
            Me.columnExpr87.ReadOnly = true
            Me.columnExpr88.ReadOnly = true
            Me.columnExpr89.ReadOnly = true
            Me.columnExpr90.ReadOnly = true
            Me.columnExpr91.ReadOnly = true
            Me.columnExpr92.ReadOnly = true
            Me.columnExpr93.ReadOnly = true
            Me.columnExpr94.ReadOnly = true
            Me.columnExpr95.ReadOnly = true
            Me.columnExpr96.ReadOnly = true
            Me.columnExpr97.ReadOnly = true
            Me.columnExpr98.ReadOnly = true
            Me.columnExpr99.ReadOnly = true
            Me.columnExpr100.ReadOnly = true
            Me.columnExpr101.ReadOnly = true
            Me.columnExpr102.ReadOnly = true
            Me.columnExpr103.ReadOnly = true
            Me.columnExpr104.ReadOnly = true
            Me.columnExpr105.ReadOnly = true
            Me.columnExpr106.ReadOnly = true
            Me.columnExpr107.ReadOnly = true
            Me.columnExpr108.ReadOnly = true
            Me.columnExpr109.ReadOnly = true
            Me.columnExpr110.ReadOnly = true
            Me.columnExpr111.ReadOnly = true
            Me.columnExpr112.ReadOnly = true
            Me.columnExpr113.ReadOnly = true
            Me.columnExpr114.ReadOnly = true
            Me.columnExpr115.ReadOnly = true
            Me.columnExpr116.ReadOnly = true
            Me.columnExpr117.ReadOnly = true
            Me.columnExpr118.ReadOnly = true
            Me.columnExpr119.ReadOnly = true
            Me.columnExpr120.ReadOnly = true
            Me.columnExpr121.ReadOnly = true
            Me.columnExpr122.ReadOnly = true
            Me.columnExpr123.ReadOnly = true
            Me.columnExpr123.MaxLength = 3
            Me.columnExpr124.ReadOnly = true
            Me.columnBetriebsnrBG.ReadOnly = true
            Me.columnBetriebsnummer.ReadOnly = true
            Me.columnPauschaleKiStVV.ReadOnly = true
            Me.columnKKname.ReadOnly = true
            Me.columnKKname.MaxLength = 50
            Me.columnExpr125.ReadOnly = true
            Me.columnAnzahlU.ReadOnly = true
            Me.columnFiwagen.ReadOnly = true
            Me.columnKmVerst.ReadOnly = true
        End Sub
        
    End Class
    
End Class
