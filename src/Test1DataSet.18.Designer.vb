Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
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
            Me.columnMehrfach = New Global.System.Data.DataColumn("Mehrfach", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMehrfach)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
            Me.columnFirmennummer = New Global.System.Data.DataColumn("Firmennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmennummer)
            Me.columnKKnummer = New Global.System.Data.DataColumn("KKnummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKnummer)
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
            Me.columnKiStRK = New Global.System.Data.DataColumn("KiStRK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStRK)
            Me.columnKiStEV = New Global.System.Data.DataColumn("KiStEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEV)
            Me.columnKonfession = New Global.System.Data.DataColumn("Konfession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfession)
            Me.columnKonfessionEhe = New Global.System.Data.DataColumn("KonfessionEhe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonfessionEhe)
            Me.columnProvision = New Global.System.Data.DataColumn("Provision", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvision)
            Me.columnKeineInso = New Global.System.Data.DataColumn("KeineInso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeineInso)
            Me.columnGering = New Global.System.Data.DataColumn("Gering", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGering)
            Me.columnMvp = New Global.System.Data.DataColumn("Mvp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMvp)
            Me.columnUrlAnspruch = New Global.System.Data.DataColumn("UrlAnspruch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlAnspruch)
            Me.columnStdlStunden = New Global.System.Data.DataColumn("StdlStunden", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlStunden)
            Me.columnStdlFaktor = New Global.System.Data.DataColumn("StdlFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlFaktor)
            Me.columnResturlaub = New Global.System.Data.DataColumn("Resturlaub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResturlaub)
            Me.columnStdlBetrag = New Global.System.Data.DataColumn("StdlBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetrag)
            Me.columnStdlBetragJahr = New Global.System.Data.DataColumn("StdlBetragJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdlBetragJahr)
            Me.columnKiStAN = New Global.System.Data.DataColumn("KiStAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStAN)
            Me.columnKiStEhe = New Global.System.Data.DataColumn("KiStEhe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEhe)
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
            Me.columnNachtBetrag = New Global.System.Data.DataColumn("NachtBetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtBetrag)
            Me.columnNacht1Std = New Global.System.Data.DataColumn("Nacht1Std", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Std)
            Me.columnNachtProzent = New Global.System.Data.DataColumn("NachtProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachtProzent)
            Me.columnNacht1Faktor = New Global.System.Data.DataColumn("Nacht1Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Faktor)
            Me.columnNacht1Prozent = New Global.System.Data.DataColumn("Nacht1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Prozent)
            Me.columnNacht1Betrag = New Global.System.Data.DataColumn("Nacht1Betrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacht1Betrag)
            Me.columnÜleiter = New Global.System.Data.DataColumn("Üleiter", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÜleiter)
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
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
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
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnPersgruppe = New Global.System.Data.DataColumn("Persgruppe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersgruppe)
            Me.columnWoeAZ = New Global.System.Data.DataColumn("WoeAZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoeAZ)
            Me.columnAnzahlU = New Global.System.Data.DataColumn("AnzahlU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlU)
            Me.columnErstbezugsjahr = New Global.System.Data.DataColumn("Erstbezugsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstbezugsjahr)
            Me.columnVbezerstjahr = New Global.System.Data.DataColumn("Vbezerstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVbezerstjahr)
            Me.columnSonsterstjahr = New Global.System.Data.DataColumn("Sonsterstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonsterstjahr)
            Me.columnKistANMehr = New Global.System.Data.DataColumn("KistANMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistANMehr)
            Me.columnKistEheMehr = New Global.System.Data.DataColumn("KistEheMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistEheMehr)
            Me.columnAGZuschKVPrivat = New Global.System.Data.DataColumn("AGZuschKVPrivat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVPrivat)
            Me.columnAGZuschKVFreiw = New Global.System.Data.DataColumn("AGZuschKVFreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVFreiw)
            Me.columnAKSaar = New Global.System.Data.DataColumn("AKSaar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaar)
            Me.columnAKBremen = New Global.System.Data.DataColumn("AKBremen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremen)
            Me.columnAMT = New Global.System.Data.DataColumn("AMT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAMT)
            Me.columnLstAnmeldung = New Global.System.Data.DataColumn("LstAnmeldung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstAnmeldung)
            Me.columnAfrei = New Global.System.Data.DataColumn("Afrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAfrei)
            Me.columnPauschaleKiStVV = New Global.System.Data.DataColumn("PauschaleKiStVV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauschaleKiStVV)
            Me.columnFiwagen = New Global.System.Data.DataColumn("Fiwagen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiwagen)
            Me.columnKmVerst = New Global.System.Data.DataColumn("KmVerst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKmVerst)
            Me.columnPersNummer = New Global.System.Data.DataColumn("PersNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersNummer)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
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
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnFirmenname = New Global.System.Data.DataColumn("Firmenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columnExpr5 = New Global.System.Data.DataColumn("Expr5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr5)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnTelefax = New Global.System.Data.DataColumn("Telefax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefax)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnKKname = New Global.System.Data.DataColumn("KKname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKname)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLktoID}, true))
            Me.columnPersnr.ReadOnly = true
            Me.columnJahr.ReadOnly = true
            Me.columnMonat.ReadOnly = true
            Me.columnMonat.MaxLength = 10
            Me.columnGeburtsdatum.ReadOnly = true
            Me.columnEintritt.ReadOnly = true
            Me.columnSteuerklasse.ReadOnly = true
            Me.columnKinderfreibetrag.ReadOnly = true
            Me.columnFaktor.ReadOnly = true
            Me.columnKirchensteuer.ReadOnly = true
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.ReadOnly = true
            Me.columnJFreibetrag.ReadOnly = true
            Me.columnLktoID.AllowDBNull = false
            Me.columnLktoID.ReadOnly = true
            Me.columnLktoID.Unique = true
            Me.columnGleitzone.ReadOnly = true
            Me.columnSteuertage.ReadOnly = true
            Me.columnGehalt.ReadOnly = true
            Me.columnEinmalbezug.ReadOnly = true
            Me.columnAbfindung.ReadOnly = true
            Me.columnJubiläum.ReadOnly = true
            Me.columnNettolfd.ReadOnly = true
            Me.columnNettoeinmal.ReadOnly = true
            Me.columnVersorgungsbezug.ReadOnly = true
            Me.columnAbfindungEinmal.ReadOnly = true
            Me.columnSterbegeld.ReadOnly = true
            Me.columnSonstVB.ReadOnly = true
            Me.columnAbfindungVB.ReadOnly = true
            Me.columnJubiläumVB.ReadOnly = true
            Me.columnSteuerbrutto.ReadOnly = true
            Me.columnVersorgungsbrutto.ReadOnly = true
            Me.columnLohnsteuer.ReadOnly = true
            Me.columnSteuerbruttoLfd.ReadOnly = true
            Me.columnSteuerbruttoEin.ReadOnly = true
            Me.columnSteuerbruttoMehr.ReadOnly = true
            Me.columnVersorgungsbruttoLfd.ReadOnly = true
            Me.columnVersorgungsbruttoEin.ReadOnly = true
            Me.columnVersorgungsbruttoMehr.ReadOnly = true
            Me.columnNettobruttoLfd.ReadOnly = true
            Me.columnNettobruttoEin.ReadOnly = true
            Me.columnLohnsteuerLfd.ReadOnly = true
            Me.columnLohnsteuerEin.ReadOnly = true
            Me.columnLohnsteuerMehr.ReadOnly = true
            Me.columnKirchensteuerGes.ReadOnly = true
            Me.columnKirchensteuerLfd.ReadOnly = true
            Me.columnKirchensteuerEin.ReadOnly = true
            Me.columnKirchensteuerMehr.ReadOnly = true
            Me.columnSolizuschlag.ReadOnly = true
            Me.columnSolizuschlagLfd.ReadOnly = true
            Me.columnSolizuschlagEin.ReadOnly = true
            Me.columnSolizuschlagMehr.ReadOnly = true
            Me.columnPausteuerAN.ReadOnly = true
            Me.columnPausteuerANLfd.ReadOnly = true
            Me.columnPausteuerANEin.ReadOnly = true
            Me.columnPausteuerAG.ReadOnly = true
            Me.columnPausteuerAGLfd.ReadOnly = true
            Me.columnPausteuerAGEin.ReadOnly = true
            Me.columnNettolohn.ReadOnly = true
            Me.columnNettolohnLfd.ReadOnly = true
            Me.columnNettolohnEin.ReadOnly = true
            Me.columnInsolvenzGes.ReadOnly = true
            Me.columnInsolvenzLfd.ReadOnly = true
            Me.columnInsolvenzEin.ReadOnly = true
            Me.columnBgruppeKV.ReadOnly = true
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.ReadOnly = true
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.ReadOnly = true
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.ReadOnly = true
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.ReadOnly = true
            Me.columnPrivatePV.ReadOnly = true
            Me.columnAGZuschuss.ReadOnly = true
            Me.columnPVZuschlag.ReadOnly = true
            Me.columnPVSachsen.ReadOnly = true
            Me.columnBBGOst.ReadOnly = true
            Me.columnGleitzoneRV.ReadOnly = true
            Me.columnSVTage.ReadOnly = true
            Me.columnKVBrutto.ReadOnly = true
            Me.columnRVBrutto.ReadOnly = true
            Me.columnAVBrutto.ReadOnly = true
            Me.columnPVBrutto.ReadOnly = true
            Me.columnKVBruttolfd.ReadOnly = true
            Me.columnKVBruttoein.ReadOnly = true
            Me.columnRVBruttolfd.ReadOnly = true
            Me.columnRVBruttoein.ReadOnly = true
            Me.columnAVBruttolfd.ReadOnly = true
            Me.columnAVBruttoein.ReadOnly = true
            Me.columnPVBruttolfd.ReadOnly = true
            Me.columnPVBruttoein.ReadOnly = true
            Me.columnKVGleitbrutto.ReadOnly = true
            Me.columnRVGleitbrutto.ReadOnly = true
            Me.columnAVGleitbrutto.ReadOnly = true
            Me.columnPVGleitbrutto.ReadOnly = true
            Me.columnKVANant.ReadOnly = true
            Me.columnKVANantlfd.ReadOnly = true
            Me.columnKVANantein.ReadOnly = true
            Me.columnRVANant.ReadOnly = true
            Me.columnRVANantlfd.ReadOnly = true
            Me.columnRVANantein.ReadOnly = true
            Me.columnAVANant.ReadOnly = true
            Me.columnAVANantlfd.ReadOnly = true
            Me.columnAVANantein.ReadOnly = true
            Me.columnPVANant.ReadOnly = true
            Me.columnPVANantlfd.ReadOnly = true
            Me.columnPVANantein.ReadOnly = true
            Me.columnKVAGant.ReadOnly = true
            Me.columnKVAGantlfd.ReadOnly = true
            Me.columnKVAGantein.ReadOnly = true
            Me.columnRVAGant.ReadOnly = true
            Me.columnRVAGantlfd.ReadOnly = true
            Me.columnRVAGantein.ReadOnly = true
            Me.columnAVAGant.ReadOnly = true
            Me.columnAVAGantlfd.ReadOnly = true
            Me.columnAVAGantein.ReadOnly = true
            Me.columnPVAGant.ReadOnly = true
            Me.columnPVAGantlfd.ReadOnly = true
            Me.columnPVAGantein.ReadOnly = true
            Me.columnKVANProzent.ReadOnly = true
            Me.columnKVAGProzent.ReadOnly = true
            Me.columnRVANProzent.ReadOnly = true
            Me.columnRVAGProzent.ReadOnly = true
            Me.columnAVANProzent.ReadOnly = true
            Me.columnAVAGProzent.ReadOnly = true
            Me.columnPVANProzent.ReadOnly = true
            Me.columnPVAGProzent.ReadOnly = true
            Me.columnInsolvProzent.ReadOnly = true
            Me.columnU1Prozent.ReadOnly = true
            Me.columnU1Beitrag.ReadOnly = true
            Me.columnU2Prozent.ReadOnly = true
            Me.columnU2Beitrag.ReadOnly = true
            Me.columnGehaltJahr.ReadOnly = true
            Me.columnEinmalbezugJahr.ReadOnly = true
            Me.columnNettolfdJahr.ReadOnly = true
            Me.columnNettoeinmalJahr.ReadOnly = true
            Me.columnLohnsteuerJahr.ReadOnly = true
            Me.columnSolizuschlagJahr.ReadOnly = true
            Me.columnKirchensteuerJahr.ReadOnly = true
            Me.columnSteuerbruttoJahr.ReadOnly = true
            Me.columnKVBruttoJahr.ReadOnly = true
            Me.columnRVBruttoJahr.ReadOnly = true
            Me.columnAVBruttoJahr.ReadOnly = true
            Me.columnPVBruttoJahr.ReadOnly = true
            Me.columnKVANantJahr.ReadOnly = true
            Me.columnRVANantJahr.ReadOnly = true
            Me.columnAVANantJahr.ReadOnly = true
            Me.columnPVANantJahr.ReadOnly = true
            Me.columnPausteuerANJahr.ReadOnly = true
            Me.columnBasisPrivateKV.ReadOnly = true
            Me.columnBasisPrivatePV.ReadOnly = true
            Me.columnFrwKV.ReadOnly = true
            Me.columnFrwPV.ReadOnly = true
            Me.columnAGZuschKV.ReadOnly = true
            Me.columnAGZuschPV.ReadOnly = true
            Me.columnAuszahlung.ReadOnly = true
            Me.columnAuszahlungLfd.ReadOnly = true
            Me.columnAuszahlungEin.ReadOnly = true
            Me.columnSVBruttoVB.ReadOnly = true
            Me.columnVersbezJahr.ReadOnly = true
            Me.columnVersbruttoJahr.ReadOnly = true
            Me.columnVWLAN.ReadOnly = true
            Me.columnMehrfach.ReadOnly = true
            Me.columnVWLAG.ReadOnly = true
            Me.columnFirmennummer.ReadOnly = true
            Me.columnKKnummer.ReadOnly = true
            Me.columnSonntag.ReadOnly = true
            Me.columnFeiertag.ReadOnly = true
            Me.columnNacht.ReadOnly = true
            Me.columnUrlgeld.ReadOnly = true
            Me.columnWeihngeld.ReadOnly = true
            Me.columnSachbezug.ReadOnly = true
            Me.columnPension.ReadOnly = true
            Me.columnNettoein.ReadOnly = true
            Me.columnNettoaus.ReadOnly = true
            Me.columnZulage.ReadOnly = true
            Me.columnGesamtbrutto.ReadOnly = true
            Me.columnGesamtbruttoJahr.ReadOnly = true
            Me.columnKiStRK.ReadOnly = true
            Me.columnKiStEV.ReadOnly = true
            Me.columnKonfession.ReadOnly = true
            Me.columnKonfession.MaxLength = 2
            Me.columnKonfessionEhe.ReadOnly = true
            Me.columnKonfessionEhe.MaxLength = 2
            Me.columnProvision.ReadOnly = true
            Me.columnKeineInso.ReadOnly = true
            Me.columnGering.ReadOnly = true
            Me.columnMvp.ReadOnly = true
            Me.columnUrlAnspruch.ReadOnly = true
            Me.columnStdlStunden.ReadOnly = true
            Me.columnStdlFaktor.ReadOnly = true
            Me.columnResturlaub.ReadOnly = true
            Me.columnStdlBetrag.ReadOnly = true
            Me.columnStdlBetragJahr.ReadOnly = true
            Me.columnKiStAN.ReadOnly = true
            Me.columnKiStEhe.ReadOnly = true
            Me.columnBGGTS.ReadOnly = true
            Me.columnBGGTS.MaxLength = 10
            Me.columnBGStunden.ReadOnly = true
            Me.columnBGBrutto.ReadOnly = true
            Me.columnFahrgeldPVAG.ReadOnly = true
            Me.columnFahrgeldPVAN.ReadOnly = true
            Me.columnFahrgeldPfl.ReadOnly = true
            Me.columnFahrgeldFrei.ReadOnly = true
            Me.columnJobTicketPVAG.ReadOnly = true
            Me.columnJobTicketPVAN.ReadOnly = true
            Me.columnJobTicketPfl.ReadOnly = true
            Me.columnJobTicketFrei.ReadOnly = true
            Me.columnPauLstAG.ReadOnly = true
            Me.columnPauSoliAG.ReadOnly = true
            Me.columnPauKiStAG.ReadOnly = true
            Me.columnPauLstAN.ReadOnly = true
            Me.columnPauSoliAN.ReadOnly = true
            Me.columnPauKiStAN.ReadOnly = true
            Me.columnMutterschutz.ReadOnly = true
            Me.columnHaushalt.ReadOnly = true
            Me.columnVerpflegung.ReadOnly = true
            Me.columnAushilfePVAG.ReadOnly = true
            Me.columnAushilfePVAN.ReadOnly = true
            Me.columnSachbezugEinmal.ReadOnly = true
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
            Me.columnNachtBetrag.ReadOnly = true
            Me.columnNacht1Std.ReadOnly = true
            Me.columnNachtProzent.ReadOnly = true
            Me.columnNacht1Faktor.ReadOnly = true
            Me.columnNacht1Prozent.ReadOnly = true
            Me.columnNacht1Betrag.ReadOnly = true
            Me.columnÜleiter.ReadOnly = true
            Me.columnAKSaarBeitrag.ReadOnly = true
            Me.columnAKBremenBeitrag.ReadOnly = true
            Me.columnErhBeihilfePVAN.ReadOnly = true
            Me.columnErhBeihilfePVAG.ReadOnly = true
            Me.columnZahlungSTSVFrei.ReadOnly = true
            Me.columnAustritt.ReadOnly = true
            Me.columnAustritt.MaxLength = 10
            Me.columnUrlabgeltung.ReadOnly = true
            Me.columnLFZUrlaub.ReadOnly = true
            Me.columnLFZKrank.ReadOnly = true
            Me.columnLFZFeiertag.ReadOnly = true
            Me.columnLFZUrlaubStd.ReadOnly = true
            Me.columnLFZUrlaubFaktor.ReadOnly = true
            Me.columnLFZUrlaubBetrag.ReadOnly = true
            Me.columnLFZKrankStd.ReadOnly = true
            Me.columnLFZKrankFaktor.ReadOnly = true
            Me.columnLFZKrankBetrag.ReadOnly = true
            Me.columnLFZFeiertagStd.ReadOnly = true
            Me.columnLFZFeiertagFaktor.ReadOnly = true
            Me.columnLFZFeiertagBetrag.ReadOnly = true
            Me.columnMinijob.ReadOnly = true
            Me.columnPausteuer.ReadOnly = true
            Me.columnPersgruppe.ReadOnly = true
            Me.columnPersgruppe.MaxLength = 3
            Me.columnWoeAZ.ReadOnly = true
            Me.columnAnzahlU.ReadOnly = true
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnPersNummer.ReadOnly = true
            Me.columnVorname.ReadOnly = true
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.ReadOnly = true
            Me.columnNachname.MaxLength = 30
            Me.columnExpr1.ReadOnly = true
            Me.columnExpr1.MaxLength = 10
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
            Me.columnExpr2.ReadOnly = true
            Me.columnFirmenname.ReadOnly = true
            Me.columnFirmenname.MaxLength = 50
            Me.columnExpr3.ReadOnly = true
            Me.columnExpr3.MaxLength = 35
            Me.columnExpr4.ReadOnly = true
            Me.columnExpr4.MaxLength = 35
            Me.columnExpr5.ReadOnly = true
            Me.columnExpr5.MaxLength = 5
            Me.columnTelefon.ReadOnly = true
            Me.columnTelefon.MaxLength = 25
            Me.columnTelefax.ReadOnly = true
            Me.columnTelefax.MaxLength = 25
            Me.columnEMail.ReadOnly = true
            Me.columnEMail.MaxLength = 50
            Me.columnKKname.ReadOnly = true
            Me.columnKKname.MaxLength = 50
        End Sub
        
    End Class
    
End Class
