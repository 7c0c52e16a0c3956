Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LohnkontoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnMonat = New Global.System.Data.DataColumn("Monat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonat)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnEintritt = New Global.System.Data.DataColumn("Eintritt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEintritt)
            Me.columnSteuerklasse = New Global.System.Data.DataColumn("Steuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerklasse)
            Me.columnKinderfreibetrag = New Global.System.Data.DataColumn("Kinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinderfreibetrag)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnKirchensteuer = New Global.System.Data.DataColumn("Kirchensteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuer)
            Me.columnMFreibetrag = New Global.System.Data.DataColumn("MFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreibetrag)
            Me.columnJFreibetrag = New Global.System.Data.DataColumn("JFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreibetrag)
            Me.columnLktoID = New Global.System.Data.DataColumn("LktoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLktoID)
            Me.columnGleitzone = New Global.System.Data.DataColumn("Gleitzone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzone)
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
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
            Me.columnSteuerbrutto = New Global.System.Data.DataColumn("Steuerbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbrutto)
            Me.columnVersorgungsbrutto = New Global.System.Data.DataColumn("Versorgungsbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbrutto)
            Me.columnLohnsteuer = New Global.System.Data.DataColumn("Lohnsteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuer)
            Me.columnSteuerbruttoLfd = New Global.System.Data.DataColumn("SteuerbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoLfd)
            Me.columnSteuerbruttoEin = New Global.System.Data.DataColumn("SteuerbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoEin)
            Me.columnSteuerbruttoMehr = New Global.System.Data.DataColumn("SteuerbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoMehr)
            Me.columnVersorgungsbruttoLfd = New Global.System.Data.DataColumn("VersorgungsbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoLfd)
            Me.columnVersorgungsbruttoEin = New Global.System.Data.DataColumn("VersorgungsbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoEin)
            Me.columnVersorgungsbruttoMehr = New Global.System.Data.DataColumn("VersorgungsbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoMehr)
            Me.columnNettobruttoLfd = New Global.System.Data.DataColumn("NettobruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoLfd)
            Me.columnNettobruttoEin = New Global.System.Data.DataColumn("NettobruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoEin)
            Me.columnLohnsteuerLfd = New Global.System.Data.DataColumn("LohnsteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerLfd)
            Me.columnLohnsteuerEin = New Global.System.Data.DataColumn("LohnsteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerEin)
            Me.columnLohnsteuerMehr = New Global.System.Data.DataColumn("LohnsteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerMehr)
            Me.columnKirchensteuerGes = New Global.System.Data.DataColumn("KirchensteuerGes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerGes)
            Me.columnKirchensteuerLfd = New Global.System.Data.DataColumn("KirchensteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerLfd)
            Me.columnKirchensteuerEin = New Global.System.Data.DataColumn("KirchensteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerEin)
            Me.columnKirchensteuerMehr = New Global.System.Data.DataColumn("KirchensteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerMehr)
            Me.columnSolizuschlag = New Global.System.Data.DataColumn("Solizuschlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlag)
            Me.columnSolizuschlagLfd = New Global.System.Data.DataColumn("SolizuschlagLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagLfd)
            Me.columnSolizuschlagEin = New Global.System.Data.DataColumn("SolizuschlagEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagEin)
            Me.columnSolizuschlagMehr = New Global.System.Data.DataColumn("SolizuschlagMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagMehr)
            Me.columnPausteuerAN = New Global.System.Data.DataColumn("PausteuerAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAN)
            Me.columnPausteuerANLfd = New Global.System.Data.DataColumn("PausteuerANLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANLfd)
            Me.columnPausteuerANEin = New Global.System.Data.DataColumn("PausteuerANEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANEin)
            Me.columnPausteuerAG = New Global.System.Data.DataColumn("PausteuerAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAG)
            Me.columnPausteuerAGLfd = New Global.System.Data.DataColumn("PausteuerAGLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGLfd)
            Me.columnPausteuerAGEin = New Global.System.Data.DataColumn("PausteuerAGEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGEin)
            Me.columnNettolohn = New Global.System.Data.DataColumn("Nettolohn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohn)
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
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
            Me.columnKVBrutto = New Global.System.Data.DataColumn("KVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBrutto)
            Me.columnRVBrutto = New Global.System.Data.DataColumn("RVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBrutto)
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
            Me.columnKVANant = New Global.System.Data.DataColumn("KVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANant)
            Me.columnKVANantlfd = New Global.System.Data.DataColumn("KVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantlfd)
            Me.columnKVANantein = New Global.System.Data.DataColumn("KVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantein)
            Me.columnRVANant = New Global.System.Data.DataColumn("RVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANant)
            Me.columnRVANantlfd = New Global.System.Data.DataColumn("RVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantlfd)
            Me.columnRVANantein = New Global.System.Data.DataColumn("RVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantein)
            Me.columnAVANant = New Global.System.Data.DataColumn("AVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANant)
            Me.columnAVANantlfd = New Global.System.Data.DataColumn("AVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantlfd)
            Me.columnAVANantein = New Global.System.Data.DataColumn("AVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantein)
            Me.columnPVANant = New Global.System.Data.DataColumn("PVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANant)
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
            Me.columnRVAGant = New Global.System.Data.DataColumn("RVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGant)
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
            Me.columnKVANProzent = New Global.System.Data.DataColumn("KVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANProzent)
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
            Me.columnAGZuschPV = New Global.System.Data.DataColumn("AGZuschPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschPV)
            Me.columnAuszahlung = New Global.System.Data.DataColumn("Auszahlung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlung)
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
            Me.columnVWLAN = New Global.System.Data.DataColumn("VWLAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAN)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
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
            Me.columnGesamtbrutto = New Global.System.Data.DataColumn("Gesamtbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtbrutto)
            Me.columnGesamtbruttoJahr = New Global.System.Data.DataColumn("GesamtbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGesamtbruttoJahr)
            Me.columnKonfession = New Global.System.Data.DataColumn("Konfession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfession)
            Me.columnKonfessionEhe = New Global.System.Data.DataColumn("KonfessionEhe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfessionEhe)
            Me.columnKiStAN = New Global.System.Data.DataColumn("KiStAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStAN)
            Me.columnKiStEhe = New Global.System.Data.DataColumn("KiStEhe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEhe)
            Me.columnKiStRK = New Global.System.Data.DataColumn("KiStRK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStRK)
            Me.columnKiStEV = New Global.System.Data.DataColumn("KiStEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEV)
            Me.columnKistANMehr = New Global.System.Data.DataColumn("KistANMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistANMehr)
            Me.columnKistEheMehr = New Global.System.Data.DataColumn("KistEheMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistEheMehr)
            Me.columnMvp = New Global.System.Data.DataColumn("Mvp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMvp)
            Me.columnAGZuschKVPrivat = New Global.System.Data.DataColumn("AGZuschKVPrivat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVPrivat)
            Me.columnAGZuschKVFreiw = New Global.System.Data.DataColumn("AGZuschKVFreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVFreiw)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnUrlAnspruch = New Global.System.Data.DataColumn("UrlAnspruch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlAnspruch)
            Me.columnResturlaub = New Global.System.Data.DataColumn("Resturlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResturlaub)
            Me.columnStdlStunden = New Global.System.Data.DataColumn("StdlStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlStunden)
            Me.columnStdlFaktor = New Global.System.Data.DataColumn("StdlFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlFaktor)
            Me.columnStdlBetrag = New Global.System.Data.DataColumn("StdlBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetrag)
            Me.columnStdlBetragJahr = New Global.System.Data.DataColumn("StdlBetragJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetragJahr)
            Me.columnBGGTS = New Global.System.Data.DataColumn("BGGTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGGTS)
            Me.columnBGStunden = New Global.System.Data.DataColumn("BGStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGStunden)
            Me.columnBGBrutto = New Global.System.Data.DataColumn("BGBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBGBrutto)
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
            Me.columnNacht1Std = New Global.System.Data.DataColumn("Nacht1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Std)
            Me.columnNacht1Faktor = New Global.System.Data.DataColumn("Nacht1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Faktor)
            Me.columnNacht1Prozent = New Global.System.Data.DataColumn("Nacht1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Prozent)
            Me.columnNacht1Betrag = New Global.System.Data.DataColumn("Nacht1Betrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Betrag)
            Me.columnÜleiter = New Global.System.Data.DataColumn("Üleiter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜleiter)
            Me.columnAKSaar = New Global.System.Data.DataColumn("AKSaar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaar)
            Me.columnAKBremen = New Global.System.Data.DataColumn("AKBremen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremen)
            Me.columnAKSaarBeitrag = New Global.System.Data.DataColumn("AKSaarBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaarBeitrag)
            Me.columnAKBremenBeitrag = New Global.System.Data.DataColumn("AKBremenBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremenBeitrag)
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
            Me.columnWoeAZ = New Global.System.Data.DataColumn("WoeAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoeAZ)
            Me.columnAMT = New Global.System.Data.DataColumn("AMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT)
            Me.columnLstAnmeldung = New Global.System.Data.DataColumn("LstAnmeldung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstAnmeldung)
            Me.columnAfrei = New Global.System.Data.DataColumn("Afrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfrei)
            Me.columnPauschaleKiStVV = New Global.System.Data.DataColumn("PauschaleKiStVV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauschaleKiStVV)
            Me.columnAnzahlU = New Global.System.Data.DataColumn("AnzahlU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlU)
            Me.columnFiwagen = New Global.System.Data.DataColumn("Fiwagen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiwagen)
            Me.columnKmVerst = New Global.System.Data.DataColumn("KmVerst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmVerst)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnKKName = New Global.System.Data.DataColumn("KKName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKName)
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
            Me.columnFirmenname = New Global.System.Data.DataColumn("Firmenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname)
            Me.columnFirmenstrasse = New Global.System.Data.DataColumn("Firmenstrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenstrasse)
            Me.columnFirmenPLZ = New Global.System.Data.DataColumn("FirmenPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenPLZ)
            Me.columnFirmenOrt = New Global.System.Data.DataColumn("FirmenOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenOrt)
            Me.columnFirmenTelefon = New Global.System.Data.DataColumn("FirmenTelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenTelefon)
            Me.columnFirmenFax = New Global.System.Data.DataColumn("FirmenFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenFax)
            Me.columnFirmenMail = New Global.System.Data.DataColumn("FirmenMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenMail)
            Me.columnLAustritt = New Global.System.Data.DataColumn("LAustritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAustritt)
            Me.columnLSteuerklasse = New Global.System.Data.DataColumn("LSteuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLSteuerklasse)
            Me.columnLFaktor = New Global.System.Data.DataColumn("LFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFaktor)
            Me.columnLKinderfreibetrag = New Global.System.Data.DataColumn("LKinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKinderfreibetrag)
            Me.columnLJfrei = New Global.System.Data.DataColumn("LJfrei", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLJfrei)
            Me.columnLHinzu = New Global.System.Data.DataColumn("LHinzu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLHinzu)
            Me.columnLKirche = New Global.System.Data.DataColumn("LKirche", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKirche)
            Me.columnLStnummer = New Global.System.Data.DataColumn("LStnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLStnummer)
            Me.columnLFinanzamt = New Global.System.Data.DataColumn("LFinanzamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFinanzamt)
            Me.columnLFiamtNr = New Global.System.Data.DataColumn("LFiamtNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLFiamtNr)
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
            Me.columnTaetigkeit = New Global.System.Data.DataColumn("Taetigkeit", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaetigkeit)
            Me.columnStaat = New Global.System.Data.DataColumn("Staat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaat)
            Me.columnKKBetriebsnummer = New Global.System.Data.DataColumn("KKBetriebsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKBetriebsnummer)
            Me.columnBetriebsnummer = New Global.System.Data.DataColumn("Betriebsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetriebsnummer)
            Me.columnLGiltab = New Global.System.Data.DataColumn("LGiltab", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLGiltab)
            Me.columnLGiltbis = New Global.System.Data.DataColumn("LGiltbis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLGiltbis)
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
            Me.columnSamstagBetrag = New Global.System.Data.DataColumn("SamstagBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamstagBetrag)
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
            Me.columnKUGKVbrutto = New Global.System.Data.DataColumn("KUGKVbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGKVbrutto)
            Me.columnKUGRVbrutto = New Global.System.Data.DataColumn("KUGRVbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGRVbrutto)
            Me.columnKUGAVbrutto = New Global.System.Data.DataColumn("KUGAVbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGAVbrutto)
            Me.columnKUGPVbrutto = New Global.System.Data.DataColumn("KUGPVbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUGPVbrutto)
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
            Me.columnKVANGleitbrutto = New Global.System.Data.DataColumn("KVANGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANGleitbrutto)
            Me.columnRVANGleitbrutto = New Global.System.Data.DataColumn("RVANGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANGleitbrutto)
            Me.columnAVANGleitbrutto = New Global.System.Data.DataColumn("AVANGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANGleitbrutto)
            Me.columnPVANGleitbrutto = New Global.System.Data.DataColumn("PVANGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANGleitbrutto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLktoID}, true))
            Me.columnPersnr.AllowDBNull = false
            Me.columnJahr.AllowDBNull = false
            Me.columnMonat.AllowDBNull = false
            Me.columnMonat.MaxLength = 10
            Me.columnGeburtsdatum.AllowDBNull = false
            Me.columnEintritt.AllowDBNull = false
            Me.columnSteuerklasse.AllowDBNull = false
            Me.columnKinderfreibetrag.AllowDBNull = false
            Me.columnFaktor.AllowDBNull = false
            Me.columnKirchensteuer.AllowDBNull = false
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.AllowDBNull = false
            Me.columnJFreibetrag.AllowDBNull = false
            Me.columnLktoID.AutoIncrement = true
            Me.columnLktoID.AutoIncrementSeed = 1
            Me.columnLktoID.AllowDBNull = false
            Me.columnLktoID.Unique = true
            Me.columnGleitzone.AllowDBNull = false
            Me.columnMinijob.AllowDBNull = false
            Me.columnPausteuer.AllowDBNull = false
            Me.columnSteuertage.AllowDBNull = false
            Me.columnGehalt.AllowDBNull = false
            Me.columnEinmalbezug.AllowDBNull = false
            Me.columnAbfindung.AllowDBNull = false
            Me.columnJubiläum.AllowDBNull = false
            Me.columnNettolfd.AllowDBNull = false
            Me.columnNettoeinmal.AllowDBNull = false
            Me.columnVersorgungsbezug.AllowDBNull = false
            Me.columnErstbezugsjahr.AllowDBNull = false
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnVbezerstjahr.AllowDBNull = false
            Me.columnSonsterstjahr.AllowDBNull = false
            Me.columnAbfindungEinmal.AllowDBNull = false
            Me.columnSterbegeld.AllowDBNull = false
            Me.columnSonstVB.AllowDBNull = false
            Me.columnAbfindungVB.AllowDBNull = false
            Me.columnJubiläumVB.AllowDBNull = false
            Me.columnSteuerbrutto.AllowDBNull = false
            Me.columnVersorgungsbrutto.AllowDBNull = false
            Me.columnLohnsteuer.AllowDBNull = false
            Me.columnSteuerbruttoLfd.AllowDBNull = false
            Me.columnSteuerbruttoEin.AllowDBNull = false
            Me.columnSteuerbruttoMehr.AllowDBNull = false
            Me.columnVersorgungsbruttoLfd.AllowDBNull = false
            Me.columnVersorgungsbruttoEin.AllowDBNull = false
            Me.columnVersorgungsbruttoMehr.AllowDBNull = false
            Me.columnNettobruttoLfd.AllowDBNull = false
            Me.columnNettobruttoEin.AllowDBNull = false
            Me.columnLohnsteuerLfd.AllowDBNull = false
            Me.columnLohnsteuerEin.AllowDBNull = false
            Me.columnLohnsteuerMehr.AllowDBNull = false
            Me.columnKirchensteuerGes.AllowDBNull = false
            Me.columnKirchensteuerLfd.AllowDBNull = false
            Me.columnKirchensteuerEin.AllowDBNull = false
            Me.columnKirchensteuerMehr.AllowDBNull = false
            Me.columnSolizuschlag.AllowDBNull = false
            Me.columnSolizuschlagLfd.AllowDBNull = false
            Me.columnSolizuschlagEin.AllowDBNull = false
            Me.columnSolizuschlagMehr.AllowDBNull = false
            Me.columnPausteuerAN.AllowDBNull = false
            Me.columnPausteuerANLfd.AllowDBNull = false
            Me.columnPausteuerANEin.AllowDBNull = false
            Me.columnPausteuerAG.AllowDBNull = false
            Me.columnPausteuerAGLfd.AllowDBNull = false
            Me.columnPausteuerAGEin.AllowDBNull = false
            Me.columnNettolohn.AllowDBNull = false
            Me.columnAustritt.AllowDBNull = false
            Me.columnAustritt.MaxLength = 10
            Me.columnNettolohnLfd.AllowDBNull = false
            Me.columnNettolohnEin.AllowDBNull = false
            Me.columnInsolvenzGes.AllowDBNull = false
            Me.columnInsolvenzLfd.AllowDBNull = false
            Me.columnInsolvenzEin.AllowDBNull = false
            Me.columnBgruppeKV.AllowDBNull = false
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.AllowDBNull = false
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.AllowDBNull = false
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.AllowDBNull = false
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.AllowDBNull = false
            Me.columnPrivatePV.AllowDBNull = false
            Me.columnAGZuschuss.AllowDBNull = false
            Me.columnPVZuschlag.AllowDBNull = false
            Me.columnPVSachsen.AllowDBNull = false
            Me.columnBBGOst.AllowDBNull = false
            Me.columnGleitzoneRV.AllowDBNull = false
            Me.columnSVTage.AllowDBNull = false
            Me.columnKVBrutto.AllowDBNull = false
            Me.columnRVBrutto.AllowDBNull = false
            Me.columnAVBrutto.AllowDBNull = false
            Me.columnPVBrutto.AllowDBNull = false
            Me.columnKVBruttolfd.AllowDBNull = false
            Me.columnKVBruttoein.AllowDBNull = false
            Me.columnRVBruttolfd.AllowDBNull = false
            Me.columnRVBruttoein.AllowDBNull = false
            Me.columnAVBruttolfd.AllowDBNull = false
            Me.columnAVBruttoein.AllowDBNull = false
            Me.columnPVBruttolfd.AllowDBNull = false
            Me.columnPVBruttoein.AllowDBNull = false
            Me.columnKVGleitbrutto.AllowDBNull = false
            Me.columnRVGleitbrutto.AllowDBNull = false
            Me.columnAVGleitbrutto.AllowDBNull = false
            Me.columnPVGleitbrutto.AllowDBNull = false
            Me.columnKVANant.AllowDBNull = false
            Me.columnKVANantlfd.AllowDBNull = false
            Me.columnKVANantein.AllowDBNull = false
            Me.columnRVANant.AllowDBNull = false
            Me.columnRVANantlfd.AllowDBNull = false
            Me.columnRVANantein.AllowDBNull = false
            Me.columnAVANant.AllowDBNull = false
            Me.columnAVANantlfd.AllowDBNull = false
            Me.columnAVANantein.AllowDBNull = false
            Me.columnPVANant.AllowDBNull = false
            Me.columnPVANantlfd.AllowDBNull = false
            Me.columnPVANantein.AllowDBNull = false
            Me.columnKVAGant.AllowDBNull = false
            Me.columnKVAGantlfd.AllowDBNull = false
            Me.columnKVAGantein.AllowDBNull = false
            Me.columnRVAGant.AllowDBNull = false
            Me.columnRVAGantlfd.AllowDBNull = false
            Me.columnRVAGantein.AllowDBNull = false
            Me.columnAVAGant.AllowDBNull = false
            Me.columnAVAGantlfd.AllowDBNull = false
            Me.columnAVAGantein.AllowDBNull = false
            Me.columnPVAGant.AllowDBNull = false
            Me.columnPVAGantlfd.AllowDBNull = false
            Me.columnPVAGantein.AllowDBNull = false
            Me.columnKVANProzent.AllowDBNull = false
            Me.columnKVAGProzent.AllowDBNull = false
            Me.columnRVANProzent.AllowDBNull = false
            Me.columnRVAGProzent.AllowDBNull = false
            Me.columnAVANProzent.AllowDBNull = false
            Me.columnAVAGProzent.AllowDBNull = false
            Me.columnPVANProzent.AllowDBNull = false
            Me.columnPVAGProzent.AllowDBNull = false
            Me.columnInsolvProzent.AllowDBNull = false
            Me.columnU1Prozent.AllowDBNull = false
            Me.columnU1Beitrag.AllowDBNull = false
            Me.columnU2Prozent.AllowDBNull = false
            Me.columnU2Beitrag.AllowDBNull = false
            Me.columnGehaltJahr.AllowDBNull = false
            Me.columnEinmalbezugJahr.AllowDBNull = false
            Me.columnNettolfdJahr.AllowDBNull = false
            Me.columnNettoeinmalJahr.AllowDBNull = false
            Me.columnLohnsteuerJahr.AllowDBNull = false
            Me.columnSolizuschlagJahr.AllowDBNull = false
            Me.columnKirchensteuerJahr.AllowDBNull = false
            Me.columnSteuerbruttoJahr.AllowDBNull = false
            Me.columnKVBruttoJahr.AllowDBNull = false
            Me.columnRVBruttoJahr.AllowDBNull = false
            Me.columnAVBruttoJahr.AllowDBNull = false
            Me.columnPVBruttoJahr.AllowDBNull = false
            Me.columnKVANantJahr.AllowDBNull = false
            Me.columnRVANantJahr.AllowDBNull = false
            Me.columnAVANantJahr.AllowDBNull = false
            Me.columnPVANantJahr.AllowDBNull = false
            Me.columnPausteuerANJahr.AllowDBNull = false
            Me.columnBasisPrivateKV.AllowDBNull = false
            Me.columnBasisPrivatePV.AllowDBNull = false
            Me.columnFrwKV.AllowDBNull = false
            Me.columnFrwPV.AllowDBNull = false
            Me.columnAGZuschKV.AllowDBNull = false
            Me.columnAGZuschPV.AllowDBNull = false
            Me.columnAuszahlung.AllowDBNull = false
            Me.columnAuszahlungLfd.AllowDBNull = false
            Me.columnAuszahlungEin.AllowDBNull = false
            Me.columnSVBruttoVB.AllowDBNull = false
            Me.columnVersbezJahr.AllowDBNull = false
            Me.columnVersbruttoJahr.AllowDBNull = false
            Me.columnVWLAN.AllowDBNull = false
            Me.columnVWLAG.AllowDBNull = false
            Me.columnFirmennummer.AllowDBNull = false
            Me.columnMehrfach.AllowDBNull = false
            Me.columnGering.AllowDBNull = false
            Me.columnKKnummer.AllowDBNull = false
            Me.columnKeineInso.AllowDBNull = false
            Me.columnSonntag.AllowDBNull = false
            Me.columnFeiertag.AllowDBNull = false
            Me.columnNacht.AllowDBNull = false
            Me.columnUrlgeld.AllowDBNull = false
            Me.columnWeihngeld.AllowDBNull = false
            Me.columnSachbezug.AllowDBNull = false
            Me.columnPension.AllowDBNull = false
            Me.columnNettoein.AllowDBNull = false
            Me.columnNettoaus.AllowDBNull = false
            Me.columnZulage.AllowDBNull = false
            Me.columnGesamtbrutto.AllowDBNull = false
            Me.columnGesamtbruttoJahr.AllowDBNull = false
            Me.columnKonfession.AllowDBNull = false
            Me.columnKonfession.MaxLength = 2
            Me.columnKonfessionEhe.AllowDBNull = false
            Me.columnKonfessionEhe.MaxLength = 2
            Me.columnKiStAN.AllowDBNull = false
            Me.columnKiStEhe.AllowDBNull = false
            Me.columnKiStRK.AllowDBNull = false
            Me.columnKiStEV.AllowDBNull = false
            Me.columnKistANMehr.AllowDBNull = false
            Me.columnKistEheMehr.AllowDBNull = false
            Me.columnMvp.AllowDBNull = false
            Me.columnAGZuschKVPrivat.AllowDBNull = false
            Me.columnAGZuschKVPrivat.DefaultValue = CType(0, Double)
            Me.columnAGZuschKVFreiw.AllowDBNull = false
            Me.columnAGZuschKVFreiw.DefaultValue = CType(0, Double)
            Me.columnProvision.AllowDBNull = false
            Me.columnUrlAnspruch.AllowDBNull = false
            Me.columnResturlaub.AllowDBNull = false
            Me.columnStdlStunden.AllowDBNull = false
            Me.columnStdlFaktor.AllowDBNull = false
            Me.columnStdlBetrag.AllowDBNull = false
            Me.columnStdlBetragJahr.AllowDBNull = false
            Me.columnBGGTS.AllowDBNull = false
            Me.columnBGGTS.MaxLength = 10
            Me.columnBGStunden.AllowDBNull = false
            Me.columnBGBrutto.AllowDBNull = false
            Me.columnFahrgeldPVAG.AllowDBNull = false
            Me.columnFahrgeldPVAN.AllowDBNull = false
            Me.columnFahrgeldPfl.AllowDBNull = false
            Me.columnFahrgeldFrei.AllowDBNull = false
            Me.columnJobTicketPVAG.AllowDBNull = false
            Me.columnJobTicketPVAN.AllowDBNull = false
            Me.columnJobTicketPfl.AllowDBNull = false
            Me.columnJobTicketFrei.AllowDBNull = false
            Me.columnPauLstAG.AllowDBNull = false
            Me.columnPauSoliAG.AllowDBNull = false
            Me.columnPauKiStAG.AllowDBNull = false
            Me.columnPauLstAN.AllowDBNull = false
            Me.columnPauSoliAN.AllowDBNull = false
            Me.columnPauKiStAN.AllowDBNull = false
            Me.columnMutterschutz.AllowDBNull = false
            Me.columnHaushalt.AllowDBNull = false
            Me.columnVerpflegung.AllowDBNull = false
            Me.columnAushilfePVAG.AllowDBNull = false
            Me.columnAushilfePVAN.AllowDBNull = false
            Me.columnSachbezugEinmal.AllowDBNull = false
            Me.columnSachbezugEinmal.DefaultValue = CType(0, Double)
            Me.columnÜzeitStd.AllowDBNull = false
            Me.columnÜzeitFaktor.AllowDBNull = false
            Me.columnÜzeitBetrag.AllowDBNull = false
            Me.columnÜzeitZStd.AllowDBNull = false
            Me.columnÜzeitZFaktor.AllowDBNull = false
            Me.columnÜzeitZBetrag.AllowDBNull = false
            Me.columnÜzeitZProzent.AllowDBNull = false
            Me.columnSonntagStd.AllowDBNull = false
            Me.columnSonntagFaktor.AllowDBNull = false
            Me.columnSonntagProzent.AllowDBNull = false
            Me.columnSonntagBetrag.AllowDBNull = false
            Me.columnSonntag1Std.AllowDBNull = false
            Me.columnSonntag1Faktor.AllowDBNull = false
            Me.columnSonntag1Prozent.AllowDBNull = false
            Me.columnSonntag1Betrag.AllowDBNull = false
            Me.columnFeiertagStd.AllowDBNull = false
            Me.columnFeiertagFaktor.AllowDBNull = false
            Me.columnFeiertagProzent.AllowDBNull = false
            Me.columnFeiertagBetrag.AllowDBNull = false
            Me.columnFeiertag1Std.AllowDBNull = false
            Me.columnFeiertag1Faktor.AllowDBNull = false
            Me.columnFeiertag1Prozent.AllowDBNull = false
            Me.columnFeiertag1Betrag.AllowDBNull = false
            Me.columnNachtStd.AllowDBNull = false
            Me.columnNachtFaktor.AllowDBNull = false
            Me.columnNachtProzent.AllowDBNull = false
            Me.columnNachtBetrag.AllowDBNull = false
            Me.columnNacht1Std.AllowDBNull = false
            Me.columnNacht1Faktor.AllowDBNull = false
            Me.columnNacht1Prozent.AllowDBNull = false
            Me.columnNacht1Betrag.AllowDBNull = false
            Me.columnÜleiter.AllowDBNull = false
            Me.columnAKSaar.AllowDBNull = false
            Me.columnAKBremen.AllowDBNull = false
            Me.columnAKSaarBeitrag.AllowDBNull = false
            Me.columnAKBremenBeitrag.AllowDBNull = false
            Me.columnErhBeihilfePVAN.AllowDBNull = false
            Me.columnErhBeihilfePVAG.AllowDBNull = false
            Me.columnZahlungSTSVFrei.AllowDBNull = false
            Me.columnUrlabgeltung.AllowDBNull = false
            Me.columnLFZUrlaub.AllowDBNull = false
            Me.columnLFZKrank.AllowDBNull = false
            Me.columnLFZFeiertag.AllowDBNull = false
            Me.columnLFZUrlaubStd.AllowDBNull = false
            Me.columnLFZUrlaubFaktor.AllowDBNull = false
            Me.columnLFZUrlaubBetrag.AllowDBNull = false
            Me.columnLFZKrankStd.AllowDBNull = false
            Me.columnLFZKrankFaktor.AllowDBNull = false
            Me.columnLFZKrankBetrag.AllowDBNull = false
            Me.columnLFZFeiertagStd.AllowDBNull = false
            Me.columnLFZFeiertagFaktor.AllowDBNull = false
            Me.columnLFZFeiertagBetrag.AllowDBNull = false
            Me.columnPersgruppe.MaxLength = 3
            Me.columnAMT.AllowDBNull = false
            Me.columnLstAnmeldung.AllowDBNull = false
            Me.columnAfrei.AllowDBNull = false
            Me.columnPauschaleKiStVV.AllowDBNull = false
            Me.columnAnzahlU.AllowDBNull = false
            Me.columnFiwagen.AllowDBNull = false
            Me.columnKmVerst.AllowDBNull = false
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.MaxLength = 30
            Me.columnKKName.MaxLength = 50
            Me.columnStrasse.MaxLength = 35
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.MaxLength = 35
            Me.columnVersnr.MaxLength = 12
            Me.columnBankname.MaxLength = 50
            Me.columnIban.MaxLength = 50
            Me.columnFirmenname.MaxLength = 50
            Me.columnFirmenstrasse.MaxLength = 35
            Me.columnFirmenPLZ.MaxLength = 5
            Me.columnFirmenOrt.MaxLength = 35
            Me.columnFirmenTelefon.MaxLength = 25
            Me.columnFirmenFax.MaxLength = 25
            Me.columnFirmenMail.MaxLength = 50
            Me.columnGeburtsname.MaxLength = 30
            Me.columnTitel.MaxLength = 10
            Me.columnGeschlecht.MaxLength = 8
            Me.columnEntfKM.DefaultValue = CType(0, Double)
            Me.columneTin.MaxLength = 14
            Me.columnBeruf.MaxLength = 50
            Me.columnBIC.MaxLength = 11
            Me.columnStrasseBO.MaxLength = 35
            Me.columnPLZBO.MaxLength = 5
            Me.columnOrtBO.MaxLength = 35
            Me.columnTaetigkeit.DefaultValue = CType(0, Long)
            Me.columnStaat.MaxLength = 3
            Me.columnKKBetriebsnummer.DefaultValue = CType(0, Long)
            Me.columnBetriebsnummer.DefaultValue = CType(0, Long)
            Me.columnUgbZAG.AllowDBNull = false
            Me.columnUgbZAG.DefaultValue = CType(0, Double)
            Me.columnSamstag.AllowDBNull = false
            Me.columnSamstag.DefaultValue = CType(0, Double)
            Me.columnSachbezugFrei.AllowDBNull = false
            Me.columnSachbezugFrei.DefaultValue = CType(0, Double)
            Me.columnSamstagStd.AllowDBNull = false
            Me.columnSamstagStd.DefaultValue = CType(0, Double)
            Me.columnSamstagFaktor.AllowDBNull = false
            Me.columnSamstagFaktor.DefaultValue = CType(0, Double)
            Me.columnSamstagProzent.AllowDBNull = false
            Me.columnSamstagProzent.DefaultValue = CType(0, Double)
            Me.columnSamstagBetrag.AllowDBNull = false
            Me.columnSamstagBetrag.DefaultValue = CType(0, Double)
            Me.columnKUGSollentgelt.AllowDBNull = false
            Me.columnKUGSollentgelt.DefaultValue = CType(0, Double)
            Me.columnKUGIstentgelt.AllowDBNull = false
            Me.columnKUGIstentgelt.DefaultValue = CType(0, Double)
            Me.columnKUGAusfallStd.AllowDBNull = false
            Me.columnKUGAusfallStd.DefaultValue = CType(0, Double)
            Me.columnKUGKrankStd.AllowDBNull = false
            Me.columnKUGKrankStd.DefaultValue = CType(0, Double)
            Me.columnKUGGeld.AllowDBNull = false
            Me.columnKUGGeld.DefaultValue = CType(0, Double)
            Me.columnKUGLstgSatz.AllowDBNull = false
            Me.columnKUGLstgSatz.DefaultValue = CType(0, Double)
            Me.columnKUGSollLstgSatz.AllowDBNull = false
            Me.columnKUGSollLstgSatz.DefaultValue = CType(0, Double)
            Me.columnKUGIstLstgSatz.AllowDBNull = false
            Me.columnKUGIstLstgSatz.DefaultValue = CType(0, Double)
            Me.columnKUGAGZusch.AllowDBNull = false
            Me.columnKUGAGZusch.DefaultValue = CType(0, Double)
            Me.columnKUGFeiertag.AllowDBNull = false
            Me.columnKUGFeiertag.DefaultValue = CType(0, Double)
            Me.columnKUGKrankengeld.AllowDBNull = false
            Me.columnKUGKrankengeld.DefaultValue = CType(0, Double)
            Me.columnKUGKrkgeldStd.AllowDBNull = false
            Me.columnKUGKrkgeldStd.DefaultValue = CType(0, Double)
            Me.columnKUGKVbrutto.AllowDBNull = false
            Me.columnKUGKVbrutto.DefaultValue = CType(0, Double)
            Me.columnKUGRVbrutto.AllowDBNull = false
            Me.columnKUGRVbrutto.DefaultValue = CType(0, Double)
            Me.columnKUGAVbrutto.AllowDBNull = false
            Me.columnKUGAVbrutto.DefaultValue = CType(0, Double)
            Me.columnKUGPVbrutto.AllowDBNull = false
            Me.columnKUGPVbrutto.DefaultValue = CType(0, Double)
            Me.columnZulageBAV.AllowDBNull = false
            Me.columnZulageBAV.DefaultValue = CType(0, Double)
            Me.columnPensionEin.AllowDBNull = false
            Me.columnPensionEin.DefaultValue = CType(0, Double)
            Me.columnDVlfd.AllowDBNull = false
            Me.columnDVlfd.DefaultValue = CType(0, Double)
            Me.columnDVeinmal.AllowDBNull = false
            Me.columnDVeinmal.DefaultValue = CType(0, Double)
            Me.columnDVPVAGlfd.AllowDBNull = false
            Me.columnDVPVAGlfd.DefaultValue = CType(0, Double)
            Me.columnDVPVANlfd.AllowDBNull = false
            Me.columnDVPVANlfd.DefaultValue = CType(0, Double)
            Me.columnDVPVAGEin.AllowDBNull = false
            Me.columnDVPVAGEin.DefaultValue = CType(0, Double)
            Me.columnDVPVANEin.AllowDBNull = false
            Me.columnDVPVANEin.DefaultValue = CType(0, Double)
            Me.columnEnergie.AllowDBNull = false
            Me.columnEnergie.DefaultValue = CType(0, Double)
            Me.columnGleitzoneBesitz.AllowDBNull = false
            Me.columnGleitzoneBesitz.DefaultValue = CType(false, Boolean)
            Me.columnInflation.AllowDBNull = false
            Me.columnInflation.DefaultValue = CType(0, Double)
            Me.columnKVANGleitbrutto.AllowDBNull = false
            Me.columnKVANGleitbrutto.DefaultValue = CType(0, Double)
            Me.columnRVANGleitbrutto.AllowDBNull = false
            Me.columnRVANGleitbrutto.DefaultValue = CType(0, Double)
            Me.columnAVANGleitbrutto.AllowDBNull = false
            Me.columnAVANGleitbrutto.DefaultValue = CType(0, Double)
            Me.columnPVANGleitbrutto.AllowDBNull = false
            Me.columnPVANGleitbrutto.DefaultValue = CType(0, Double)
        End Sub
        
    End Class
    
End Class
