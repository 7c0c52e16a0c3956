Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportLstBeschDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportLstBeschRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnLktoID = New Global.System.Data.DataColumn("LktoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLktoID)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnSteuerbrutto = New Global.System.Data.DataColumn("Steuerbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbrutto)
            Me.columnLohnsteuer = New Global.System.Data.DataColumn("Lohnsteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuer)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnStkl1 = New Global.System.Data.DataColumn("Stkl1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl1)
            Me.columnGültigab1 = New Global.System.Data.DataColumn("Gültigab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab1)
            Me.columnStkl2 = New Global.System.Data.DataColumn("Stkl2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl2)
            Me.columnGültigab2 = New Global.System.Data.DataColumn("Gültigab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab2)
            Me.columnStkl3 = New Global.System.Data.DataColumn("Stkl3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl3)
            Me.columnGültigab3 = New Global.System.Data.DataColumn("Gültigab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab3)
            Me.columnStkl4 = New Global.System.Data.DataColumn("Stkl4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl4)
            Me.columnGültigab4 = New Global.System.Data.DataColumn("Gültigab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab4)
            Me.columnVersorgungsbrutto = New Global.System.Data.DataColumn("Versorgungsbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbrutto)
            Me.columnSteuerbruttoMehr = New Global.System.Data.DataColumn("SteuerbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoMehr)
            Me.columnVersorgungsbruttoMehr = New Global.System.Data.DataColumn("VersorgungsbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoMehr)
            Me.columnLohnsteuerMehr = New Global.System.Data.DataColumn("LohnsteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerMehr)
            Me.columnSolizuschlag = New Global.System.Data.DataColumn("Solizuschlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlag)
            Me.columnSolizuschlagMehr = New Global.System.Data.DataColumn("SolizuschlagMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagMehr)
            Me.columnAbfindungEinmal = New Global.System.Data.DataColumn("AbfindungEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungEinmal)
            Me.columnRVANant = New Global.System.Data.DataColumn("RVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANant)
            Me.columnRVAGant = New Global.System.Data.DataColumn("RVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGant)
            Me.columnAGZuschKV = New Global.System.Data.DataColumn("AGZuschKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKV)
            Me.columnAGZuschPV = New Global.System.Data.DataColumn("AGZuschPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschPV)
            Me.columnFrwKV = New Global.System.Data.DataColumn("FrwKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwKV)
            Me.columnFrwPV = New Global.System.Data.DataColumn("FrwPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwPV)
            Me.columnKVANant = New Global.System.Data.DataColumn("KVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANant)
            Me.columnAVANant = New Global.System.Data.DataColumn("AVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANant)
            Me.columnPVANant = New Global.System.Data.DataColumn("PVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANant)
            Me.columnKiStAN = New Global.System.Data.DataColumn("KiStAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStAN)
            Me.columnKiStEhe = New Global.System.Data.DataColumn("KiStEhe", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEhe)
            Me.columnKistANMehr = New Global.System.Data.DataColumn("KistANMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistANMehr)
            Me.columnKistEheMehr = New Global.System.Data.DataColumn("KistEheMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKistEheMehr)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnSteuerID = New Global.System.Data.DataColumn("SteuerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerID)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnKifrei1 = New Global.System.Data.DataColumn("Kifrei1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifrei1)
            Me.columnKifreiab1 = New Global.System.Data.DataColumn("Kifreiab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifreiab1)
            Me.columnKifrei2 = New Global.System.Data.DataColumn("Kifrei2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifrei2)
            Me.columnKifreiab2 = New Global.System.Data.DataColumn("Kifreiab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifreiab2)
            Me.columnKifrei3 = New Global.System.Data.DataColumn("Kifrei3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifrei3)
            Me.columnKifreiab3 = New Global.System.Data.DataColumn("Kifreiab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifreiab3)
            Me.columnKifrei4 = New Global.System.Data.DataColumn("Kifrei4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifrei4)
            Me.columnKifreiab4 = New Global.System.Data.DataColumn("Kifreiab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKifreiab4)
            Me.columnFirmenname = New Global.System.Data.DataColumn("Firmenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnExpr4 = New Global.System.Data.DataColumn("Expr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr4)
            Me.columnFinanzamt = New Global.System.Data.DataColumn("Finanzamt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanzamt)
            Me.columnFiamtNr = New Global.System.Data.DataColumn("FiamtNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiamtNr)
            Me.columnGiltvon = New Global.System.Data.DataColumn("Giltvon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiltvon)
            Me.columnGiltbis = New Global.System.Data.DataColumn("Giltbis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiltbis)
            Me.columnMvp = New Global.System.Data.DataColumn("Mvp", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMvp)
            Me.columnAGZuschKVPrivat = New Global.System.Data.DataColumn("AGZuschKVPrivat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVPrivat)
            Me.columnAGZuschKVFreiw = New Global.System.Data.DataColumn("AGZuschKVFreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKVFreiw)
            Me.columnJFrei1 = New Global.System.Data.DataColumn("JFrei1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFrei1)
            Me.columnJFreiab1 = New Global.System.Data.DataColumn("JFreiab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreiab1)
            Me.columnJFrei2 = New Global.System.Data.DataColumn("JFrei2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFrei2)
            Me.columnJFreiab2 = New Global.System.Data.DataColumn("JFreiab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreiab2)
            Me.columnJFrei3 = New Global.System.Data.DataColumn("JFrei3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFrei3)
            Me.columnJFreiab3 = New Global.System.Data.DataColumn("JFreiab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreiab3)
            Me.columnJFrei4 = New Global.System.Data.DataColumn("JFrei4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFrei4)
            Me.columnJFreiab4 = New Global.System.Data.DataColumn("JFreiab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreiab4)
            Me.columnJHinzu1 = New Global.System.Data.DataColumn("JHinzu1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzu1)
            Me.columnJHinzuab1 = New Global.System.Data.DataColumn("JHinzuab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzuab1)
            Me.columnJHinzu2 = New Global.System.Data.DataColumn("JHinzu2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzu2)
            Me.columnJHinzuab2 = New Global.System.Data.DataColumn("JHinzuab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzuab2)
            Me.columnJHinzu3 = New Global.System.Data.DataColumn("JHinzu3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzu3)
            Me.columnJHinzu4 = New Global.System.Data.DataColumn("JHinzu4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzu4)
            Me.columnJHinzuab3 = New Global.System.Data.DataColumn("JHinzuab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzuab3)
            Me.columnJHinzuab4 = New Global.System.Data.DataColumn("JHinzuab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzuab4)
            Me.columnKirche1 = New Global.System.Data.DataColumn("Kirche1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirche1)
            Me.columnKircheab1 = New Global.System.Data.DataColumn("Kircheab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKircheab1)
            Me.columnKirche2 = New Global.System.Data.DataColumn("Kirche2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirche2)
            Me.columnKircheab2 = New Global.System.Data.DataColumn("Kircheab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKircheab2)
            Me.columnKirche3 = New Global.System.Data.DataColumn("Kirche3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirche3)
            Me.columnKircheab3 = New Global.System.Data.DataColumn("Kircheab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKircheab3)
            Me.columnKirche4 = New Global.System.Data.DataColumn("Kirche4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirche4)
            Me.columnKircheab4 = New Global.System.Data.DataColumn("Kircheab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKircheab4)
            Me.columnFaktor1 = New Global.System.Data.DataColumn("Faktor1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor1)
            Me.columnFaktor2 = New Global.System.Data.DataColumn("Faktor2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor2)
            Me.columnFaktor3 = New Global.System.Data.DataColumn("Faktor3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor3)
            Me.columnFaktor4 = New Global.System.Data.DataColumn("Faktor4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor4)
            Me.columnFahrgeldPVAG = New Global.System.Data.DataColumn("FahrgeldPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAG)
            Me.columnFahrgeldPVAN = New Global.System.Data.DataColumn("FahrgeldPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldPVAN)
            Me.columnFahrgeldFrei = New Global.System.Data.DataColumn("FahrgeldFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFahrgeldFrei)
            Me.columnJobTicketPVAG = New Global.System.Data.DataColumn("JobTicketPVAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAG)
            Me.columnJobTicketPVAN = New Global.System.Data.DataColumn("JobTicketPVAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketPVAN)
            Me.columnJobTicketFrei = New Global.System.Data.DataColumn("JobTicketFrei", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTicketFrei)
            Me.columnMutterschutz = New Global.System.Data.DataColumn("Mutterschutz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMutterschutz)
            Me.columnHaushalt = New Global.System.Data.DataColumn("Haushalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaushalt)
            Me.columnVerpflegung = New Global.System.Data.DataColumn("Verpflegung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerpflegung)
            Me.columnStnummer = New Global.System.Data.DataColumn("Stnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStnummer)
            Me.columnAnzahlU = New Global.System.Data.DataColumn("AnzahlU", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLktoID}, true))
            Me.columnLktoID.AllowDBNull = false
            Me.columnLktoID.Unique = true
            Me.columnVorname.ReadOnly = true
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.ReadOnly = true
            Me.columnNachname.MaxLength = 30
            Me.columnSteuerbrutto.ReadOnly = true
            Me.columnLohnsteuer.ReadOnly = true
            Me.columnExpr1.ReadOnly = true
            Me.columnStkl1.ReadOnly = true
            Me.columnGültigab1.ReadOnly = true
            Me.columnStkl2.ReadOnly = true
            Me.columnGültigab2.ReadOnly = true
            Me.columnStkl3.ReadOnly = true
            Me.columnGültigab3.ReadOnly = true
            Me.columnStkl4.ReadOnly = true
            Me.columnGültigab4.ReadOnly = true
            Me.columnVersorgungsbrutto.ReadOnly = true
            Me.columnSteuerbruttoMehr.ReadOnly = true
            Me.columnVersorgungsbruttoMehr.ReadOnly = true
            Me.columnLohnsteuerMehr.ReadOnly = true
            Me.columnSolizuschlag.ReadOnly = true
            Me.columnSolizuschlagMehr.ReadOnly = true
            Me.columnAbfindungEinmal.ReadOnly = true
            Me.columnRVANant.ReadOnly = true
            Me.columnRVAGant.ReadOnly = true
            Me.columnAGZuschKV.ReadOnly = true
            Me.columnAGZuschPV.ReadOnly = true
            Me.columnFrwKV.ReadOnly = true
            Me.columnFrwPV.ReadOnly = true
            Me.columnKVANant.ReadOnly = true
            Me.columnAVANant.ReadOnly = true
            Me.columnPVANant.ReadOnly = true
            Me.columnKiStAN.ReadOnly = true
            Me.columnKiStEhe.ReadOnly = true
            Me.columnKistANMehr.ReadOnly = true
            Me.columnKistEheMehr.ReadOnly = true
            Me.columnStrasse.ReadOnly = true
            Me.columnStrasse.MaxLength = 35
            Me.columnPLZ.ReadOnly = true
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.ReadOnly = true
            Me.columnOrt.MaxLength = 35
            Me.columnSteuerID.ReadOnly = true
            Me.columnGeburtsdatum.ReadOnly = true
            Me.columnKifrei1.ReadOnly = true
            Me.columnKifreiab1.ReadOnly = true
            Me.columnKifrei2.ReadOnly = true
            Me.columnKifreiab2.ReadOnly = true
            Me.columnKifrei3.ReadOnly = true
            Me.columnKifreiab3.ReadOnly = true
            Me.columnKifrei4.ReadOnly = true
            Me.columnKifreiab4.ReadOnly = true
            Me.columnFirmenname.ReadOnly = true
            Me.columnFirmenname.MaxLength = 50
            Me.columnExpr2.ReadOnly = true
            Me.columnExpr2.MaxLength = 35
            Me.columnExpr3.ReadOnly = true
            Me.columnExpr3.MaxLength = 35
            Me.columnExpr4.ReadOnly = true
            Me.columnExpr4.MaxLength = 5
            Me.columnFinanzamt.ReadOnly = true
            Me.columnFinanzamt.MaxLength = 50
            Me.columnFiamtNr.ReadOnly = true
            Me.columnGiltvon.ReadOnly = true
            Me.columnGiltbis.ReadOnly = true
            Me.columnMvp.ReadOnly = true
            Me.columnAGZuschKVPrivat.ReadOnly = true
            Me.columnAGZuschKVFreiw.ReadOnly = true
            Me.columnJFrei1.ReadOnly = true
            Me.columnJFreiab1.ReadOnly = true
            Me.columnJFrei2.ReadOnly = true
            Me.columnJFreiab2.ReadOnly = true
            Me.columnJFrei3.ReadOnly = true
            Me.columnJFreiab3.ReadOnly = true
            Me.columnJFrei4.ReadOnly = true
            Me.columnJFreiab4.ReadOnly = true
            Me.columnJHinzu1.ReadOnly = true
            Me.columnJHinzuab1.ReadOnly = true
            Me.columnJHinzu2.ReadOnly = true
            Me.columnJHinzuab2.ReadOnly = true
            Me.columnJHinzu3.ReadOnly = true
            Me.columnJHinzu4.ReadOnly = true
            Me.columnJHinzuab3.ReadOnly = true
            Me.columnJHinzuab4.ReadOnly = true
            Me.columnKirche1.ReadOnly = true
            Me.columnKirche1.MaxLength = 4
            Me.columnKircheab1.ReadOnly = true
            Me.columnKirche2.ReadOnly = true
            Me.columnKirche2.MaxLength = 4
            Me.columnKircheab2.ReadOnly = true
            Me.columnKirche3.ReadOnly = true
            Me.columnKirche3.MaxLength = 4
            Me.columnKircheab3.ReadOnly = true
            Me.columnKirche4.ReadOnly = true
            Me.columnKirche4.MaxLength = 4
            Me.columnKircheab4.ReadOnly = true
            Me.columnFaktor1.ReadOnly = true
            Me.columnFaktor2.ReadOnly = true
            Me.columnFaktor3.ReadOnly = true
            Me.columnFaktor4.ReadOnly = true
            Me.columnFahrgeldPVAG.ReadOnly = true
            Me.columnFahrgeldPVAN.ReadOnly = true
            Me.columnFahrgeldFrei.ReadOnly = true
            Me.columnJobTicketPVAG.ReadOnly = true
            Me.columnJobTicketPVAN.ReadOnly = true
            Me.columnJobTicketFrei.ReadOnly = true
            Me.columnMutterschutz.ReadOnly = true
            Me.columnHaushalt.ReadOnly = true
            Me.columnVerpflegung.ReadOnly = true
            Me.columnStnummer.ReadOnly = true
            Me.columnStnummer.MaxLength = 15
            Me.columnAnzahlU.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewReportLstBeschRow() As ReportLstBeschRow
            Return CType(Me.NewRow,ReportLstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReportLstBeschRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReportLstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ReportLstBeschRowChangedEvent) Is Nothing) Then
                RaiseEvent ReportLstBeschRowChanged(Me, New ReportLstBeschRowChangeEvent(CType(e.Row,ReportLstBeschRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ReportLstBeschRowChangingEvent) Is Nothing) Then
                RaiseEvent ReportLstBeschRowChanging(Me, New ReportLstBeschRowChangeEvent(CType(e.Row,ReportLstBeschRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ReportLstBeschRowDeletedEvent) Is Nothing) Then
                RaiseEvent ReportLstBeschRowDeleted(Me, New ReportLstBeschRowChangeEvent(CType(e.Row,ReportLstBeschRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ReportLstBeschRowDeletingEvent) Is Nothing) Then
                RaiseEvent ReportLstBeschRowDeleting(Me, New ReportLstBeschRowChangeEvent(CType(e.Row,ReportLstBeschRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveReportLstBeschRow(ByVal row As ReportLstBeschRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Test1DataSet = New Test1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ReportLstBeschDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
