Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BnachweisDataTable
        Inherits Global.System.Data.TypedTableBase(Of BnachweisRow)
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnKKnummer As Global.System.Data.DataColumn
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnMonat As Global.System.Data.DataColumn
        
        Private columnBnachID As Global.System.Data.DataColumn
        
        Private columnBBGOst As Global.System.Data.DataColumn
        
        Private columnKVallg As Global.System.Data.DataColumn
        
        Private columnKVerm As Global.System.Data.DataColumn
        
        Private columnKVpausch As Global.System.Data.DataColumn
        
        Private columnRVvoll As Global.System.Data.DataColumn
        
        Private columnRVhalb As Global.System.Data.DataColumn
        
        Private columnRVpausch As Global.System.Data.DataColumn
        
        Private columnAVvoll As Global.System.Data.DataColumn
        
        Private columnAVhalb As Global.System.Data.DataColumn
        
        Private columnPVvoll As Global.System.Data.DataColumn
        
        Private columnPVhalb As Global.System.Data.DataColumn
        
        Private columnKVfreiw As Global.System.Data.DataColumn
        
        Private columnPVfreiw As Global.System.Data.DataColumn
        
        Private columnInsolvenz As Global.System.Data.DataColumn
        
        Private columnUmlageU1 As Global.System.Data.DataColumn
        
        Private columnUmlageU2 As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
        Private columnLohnsteuer As Global.System.Data.DataColumn
        
        Private columnSolizuschlag As Global.System.Data.DataColumn
        
        Private columnKiStRK As Global.System.Data.DataColumn
        
        Private columnKiStEV As Global.System.Data.DataColumn
        
        Private columnKVZusatz As Global.System.Data.DataColumn
        
        Private columnKVfreiwZusatz As Global.System.Data.DataColumn
        
        Private columnPauschaleLst As Global.System.Data.DataColumn
        
        Private columnPauschaleKiStVV As Global.System.Data.DataColumn
        
        Private columnAKSaarBeitrag As Global.System.Data.DataColumn
        
        Private columnAKBremenBeitrag As Global.System.Data.DataColumn
        
        Private columnLstAnmeldung As Global.System.Data.DataColumn
        
        Private columnFirmenname As Global.System.Data.DataColumn
        
        Private columnFirmenstrasse As Global.System.Data.DataColumn
        
        Private columnFirmenPLZ As Global.System.Data.DataColumn
        
        Private columnFirmenOrt As Global.System.Data.DataColumn
        
        Private columnStnummer As Global.System.Data.DataColumn
        
        Private columnBetriebsnummer As Global.System.Data.DataColumn
        
        Private columnKKName As Global.System.Data.DataColumn
        
        Private columnKKZusatz As Global.System.Data.DataColumn
        
        Private columnKKStrasse As Global.System.Data.DataColumn
        
        Private columnKKPLZ As Global.System.Data.DataColumn
        
        Private columnKKOrt As Global.System.Data.DataColumn
        
        Private columnKKBetriebsnummer As Global.System.Data.DataColumn
        
        Private columnEnergie As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BnachweisRowChanging As BnachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BnachweisRowChanged As BnachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BnachweisRowDeleting As BnachweisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BnachweisRowDeleted As BnachweisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBnachweisRow(ByVal row As BnachweisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBnachweisRow( _
                    ByVal parentPersonalstammRowByFK_Personalstamm_Bnachweis As PersonalstammRow,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal KKnummer As Integer,  _
                    ByVal Jahr As Integer,  _
                    ByVal Monat As String,  _
                    ByVal BBGOst As Boolean,  _
                    ByVal KVallg As Double,  _
                    ByVal KVerm As Double,  _
                    ByVal KVpausch As Double,  _
                    ByVal RVvoll As Double,  _
                    ByVal RVhalb As Double,  _
                    ByVal RVpausch As Double,  _
                    ByVal AVvoll As Double,  _
                    ByVal AVhalb As Double,  _
                    ByVal PVvoll As Double,  _
                    ByVal PVhalb As Double,  _
                    ByVal KVfreiw As Double,  _
                    ByVal PVfreiw As Double,  _
                    ByVal Insolvenz As Double,  _
                    ByVal UmlageU1 As Double,  _
                    ByVal UmlageU2 As Double,  _
                    ByVal Pausteuer As Double,  _
                    ByVal Lohnsteuer As Double,  _
                    ByVal Solizuschlag As Double,  _
                    ByVal KiStRK As Double,  _
                    ByVal KiStEV As Double,  _
                    ByVal KVZusatz As Double,  _
                    ByVal KVfreiwZusatz As Double,  _
                    ByVal PauschaleLst As Double,  _
                    ByVal PauschaleKiStVV As Double,  _
                    ByVal AKSaarBeitrag As Double,  _
                    ByVal AKBremenBeitrag As Double,  _
                    ByVal LstAnmeldung As Integer,  _
                    ByVal Firmenname As String,  _
                    ByVal Firmenstrasse As String,  _
                    ByVal FirmenPLZ As String,  _
                    ByVal FirmenOrt As String,  _
                    ByVal Stnummer As String,  _
                    ByVal Betriebsnummer As Long,  _
                    ByVal KKName As String,  _
                    ByVal KKZusatz As String,  _
                    ByVal KKStrasse As String,  _
                    ByVal KKPLZ As String,  _
                    ByVal KKOrt As String,  _
                    ByVal KKBetriebsnummer As Long,  _
                    ByVal Energie As Double) As BnachweisRow
            Dim rowBnachweisRow As BnachweisRow = CType(Me.NewRow,BnachweisRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Firmennummer, KKnummer, Jahr, Monat, Nothing, BBGOst, KVallg, KVerm, KVpausch, RVvoll, RVhalb, RVpausch, AVvoll, AVhalb, PVvoll, PVhalb, KVfreiw, PVfreiw, Insolvenz, UmlageU1, UmlageU2, Pausteuer, Lohnsteuer, Solizuschlag, KiStRK, KiStEV, KVZusatz, KVfreiwZusatz, PauschaleLst, PauschaleKiStVV, AKSaarBeitrag, AKBremenBeitrag, LstAnmeldung, Firmenname, Firmenstrasse, FirmenPLZ, FirmenOrt, Stnummer, Betriebsnummer, KKName, KKZusatz, KKStrasse, KKPLZ, KKOrt, KKBetriebsnummer, Energie}
            If (Not (parentPersonalstammRowByFK_Personalstamm_Bnachweis) Is Nothing) Then
                columnValuesArray(0) = parentPersonalstammRowByFK_Personalstamm_Bnachweis(0)
            End If
            rowBnachweisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBnachweisRow)
            Return rowBnachweisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBnachID(ByVal BnachID As Integer) As BnachweisRow
            Return CType(Me.Rows.Find(New Object() {BnachID}),BnachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BnachweisDataTable = CType(MyBase.Clone,BnachweisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BnachweisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersnr = MyBase.Columns("Persnr")
            Me.columnFirmennummer = MyBase.Columns("Firmennummer")
            Me.columnKKnummer = MyBase.Columns("KKnummer")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnMonat = MyBase.Columns("Monat")
            Me.columnBnachID = MyBase.Columns("BnachID")
            Me.columnBBGOst = MyBase.Columns("BBGOst")
            Me.columnKVallg = MyBase.Columns("KVallg")
            Me.columnKVerm = MyBase.Columns("KVerm")
            Me.columnKVpausch = MyBase.Columns("KVpausch")
            Me.columnRVvoll = MyBase.Columns("RVvoll")
            Me.columnRVhalb = MyBase.Columns("RVhalb")
            Me.columnRVpausch = MyBase.Columns("RVpausch")
            Me.columnAVvoll = MyBase.Columns("AVvoll")
            Me.columnAVhalb = MyBase.Columns("AVhalb")
            Me.columnPVvoll = MyBase.Columns("PVvoll")
            Me.columnPVhalb = MyBase.Columns("PVhalb")
            Me.columnKVfreiw = MyBase.Columns("KVfreiw")
            Me.columnPVfreiw = MyBase.Columns("PVfreiw")
            Me.columnInsolvenz = MyBase.Columns("Insolvenz")
            Me.columnUmlageU1 = MyBase.Columns("UmlageU1")
            Me.columnUmlageU2 = MyBase.Columns("UmlageU2")
            Me.columnPausteuer = MyBase.Columns("Pausteuer")
            Me.columnLohnsteuer = MyBase.Columns("Lohnsteuer")
            Me.columnSolizuschlag = MyBase.Columns("Solizuschlag")
            Me.columnKiStRK = MyBase.Columns("KiStRK")
            Me.columnKiStEV = MyBase.Columns("KiStEV")
            Me.columnKVZusatz = MyBase.Columns("KVZusatz")
            Me.columnKVfreiwZusatz = MyBase.Columns("KVfreiwZusatz")
            Me.columnPauschaleLst = MyBase.Columns("PauschaleLst")
            Me.columnPauschaleKiStVV = MyBase.Columns("PauschaleKiStVV")
            Me.columnAKSaarBeitrag = MyBase.Columns("AKSaarBeitrag")
            Me.columnAKBremenBeitrag = MyBase.Columns("AKBremenBeitrag")
            Me.columnLstAnmeldung = MyBase.Columns("LstAnmeldung")
            Me.columnFirmenname = MyBase.Columns("Firmenname")
            Me.columnFirmenstrasse = MyBase.Columns("Firmenstrasse")
            Me.columnFirmenPLZ = MyBase.Columns("FirmenPLZ")
            Me.columnFirmenOrt = MyBase.Columns("FirmenOrt")
            Me.columnStnummer = MyBase.Columns("Stnummer")
            Me.columnBetriebsnummer = MyBase.Columns("Betriebsnummer")
            Me.columnKKName = MyBase.Columns("KKName")
            Me.columnKKZusatz = MyBase.Columns("KKZusatz")
            Me.columnKKStrasse = MyBase.Columns("KKStrasse")
            Me.columnKKPLZ = MyBase.Columns("KKPLZ")
            Me.columnKKOrt = MyBase.Columns("KKOrt")
            Me.columnKKBetriebsnummer = MyBase.Columns("KKBetriebsnummer")
            Me.columnEnergie = MyBase.Columns("Energie")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnFirmennummer = New Global.System.Data.DataColumn("Firmennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmennummer)
            Me.columnKKnummer = New Global.System.Data.DataColumn("KKnummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKnummer)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnMonat = New Global.System.Data.DataColumn("Monat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonat)
            Me.columnBnachID = New Global.System.Data.DataColumn("BnachID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBnachID)
            Me.columnBBGOst = New Global.System.Data.DataColumn("BBGOst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBGOst)
            Me.columnKVallg = New Global.System.Data.DataColumn("KVallg", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVallg)
            Me.columnKVerm = New Global.System.Data.DataColumn("KVerm", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVerm)
            Me.columnKVpausch = New Global.System.Data.DataColumn("KVpausch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVpausch)
            Me.columnRVvoll = New Global.System.Data.DataColumn("RVvoll", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVvoll)
            Me.columnRVhalb = New Global.System.Data.DataColumn("RVhalb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVhalb)
            Me.columnRVpausch = New Global.System.Data.DataColumn("RVpausch", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVpausch)
            Me.columnAVvoll = New Global.System.Data.DataColumn("AVvoll", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVvoll)
            Me.columnAVhalb = New Global.System.Data.DataColumn("AVhalb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVhalb)
            Me.columnPVvoll = New Global.System.Data.DataColumn("PVvoll", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVvoll)
            Me.columnPVhalb = New Global.System.Data.DataColumn("PVhalb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVhalb)
            Me.columnKVfreiw = New Global.System.Data.DataColumn("KVfreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVfreiw)
            Me.columnPVfreiw = New Global.System.Data.DataColumn("PVfreiw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVfreiw)
            Me.columnInsolvenz = New Global.System.Data.DataColumn("Insolvenz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenz)
            Me.columnUmlageU1 = New Global.System.Data.DataColumn("UmlageU1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmlageU1)
            Me.columnUmlageU2 = New Global.System.Data.DataColumn("UmlageU2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmlageU2)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnLohnsteuer = New Global.System.Data.DataColumn("Lohnsteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuer)
            Me.columnSolizuschlag = New Global.System.Data.DataColumn("Solizuschlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlag)
            Me.columnKiStRK = New Global.System.Data.DataColumn("KiStRK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStRK)
            Me.columnKiStEV = New Global.System.Data.DataColumn("KiStEV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiStEV)
            Me.columnKVZusatz = New Global.System.Data.DataColumn("KVZusatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVZusatz)
            Me.columnKVfreiwZusatz = New Global.System.Data.DataColumn("KVfreiwZusatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVfreiwZusatz)
            Me.columnPauschaleLst = New Global.System.Data.DataColumn("PauschaleLst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauschaleLst)
            Me.columnPauschaleKiStVV = New Global.System.Data.DataColumn("PauschaleKiStVV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPauschaleKiStVV)
            Me.columnAKSaarBeitrag = New Global.System.Data.DataColumn("AKSaarBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKSaarBeitrag)
            Me.columnAKBremenBeitrag = New Global.System.Data.DataColumn("AKBremenBeitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKBremenBeitrag)
            Me.columnLstAnmeldung = New Global.System.Data.DataColumn("LstAnmeldung", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstAnmeldung)
            Me.columnFirmenname = New Global.System.Data.DataColumn("Firmenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname)
            Me.columnFirmenstrasse = New Global.System.Data.DataColumn("Firmenstrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenstrasse)
            Me.columnFirmenPLZ = New Global.System.Data.DataColumn("FirmenPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenPLZ)
            Me.columnFirmenOrt = New Global.System.Data.DataColumn("FirmenOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenOrt)
            Me.columnStnummer = New Global.System.Data.DataColumn("Stnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStnummer)
            Me.columnBetriebsnummer = New Global.System.Data.DataColumn("Betriebsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetriebsnummer)
            Me.columnKKName = New Global.System.Data.DataColumn("KKName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKName)
            Me.columnKKZusatz = New Global.System.Data.DataColumn("KKZusatz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKZusatz)
            Me.columnKKStrasse = New Global.System.Data.DataColumn("KKStrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKStrasse)
            Me.columnKKPLZ = New Global.System.Data.DataColumn("KKPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKPLZ)
            Me.columnKKOrt = New Global.System.Data.DataColumn("KKOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKOrt)
            Me.columnKKBetriebsnummer = New Global.System.Data.DataColumn("KKBetriebsnummer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKKBetriebsnummer)
            Me.columnEnergie = New Global.System.Data.DataColumn("Energie", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnergie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBnachID}, true))
            Me.columnPersnr.AllowDBNull = false
            Me.columnFirmennummer.AllowDBNull = false
            Me.columnKKnummer.AllowDBNull = false
            Me.columnJahr.AllowDBNull = false
            Me.columnMonat.AllowDBNull = false
            Me.columnMonat.MaxLength = 10
            Me.columnBnachID.AutoIncrement = true
            Me.columnBnachID.AutoIncrementSeed = 1
            Me.columnBnachID.AllowDBNull = false
            Me.columnBnachID.Unique = true
            Me.columnBBGOst.AllowDBNull = false
            Me.columnKVallg.AllowDBNull = false
            Me.columnKVerm.AllowDBNull = false
            Me.columnKVpausch.AllowDBNull = false
            Me.columnRVvoll.AllowDBNull = false
            Me.columnRVhalb.AllowDBNull = false
            Me.columnRVpausch.AllowDBNull = false
            Me.columnAVvoll.AllowDBNull = false
            Me.columnAVhalb.AllowDBNull = false
            Me.columnPVvoll.AllowDBNull = false
            Me.columnPVhalb.AllowDBNull = false
            Me.columnKVfreiw.AllowDBNull = false
            Me.columnPVfreiw.AllowDBNull = false
            Me.columnInsolvenz.AllowDBNull = false
            Me.columnUmlageU1.AllowDBNull = false
            Me.columnUmlageU2.AllowDBNull = false
            Me.columnPausteuer.AllowDBNull = false
            Me.columnLohnsteuer.AllowDBNull = false
            Me.columnSolizuschlag.AllowDBNull = false
            Me.columnKiStRK.AllowDBNull = false
            Me.columnKiStEV.AllowDBNull = false
            Me.columnKVZusatz.AllowDBNull = false
            Me.columnKVfreiwZusatz.AllowDBNull = false
            Me.columnPauschaleLst.AllowDBNull = false
            Me.columnPauschaleKiStVV.AllowDBNull = false
            Me.columnAKSaarBeitrag.AllowDBNull = false
            Me.columnAKBremenBeitrag.AllowDBNull = false
            Me.columnLstAnmeldung.AllowDBNull = false
            Me.columnFirmenname.MaxLength = 50
            Me.columnFirmenstrasse.MaxLength = 35
            Me.columnFirmenPLZ.MaxLength = 5
            Me.columnFirmenOrt.MaxLength = 35
            Me.columnStnummer.MaxLength = 15
            Me.columnBetriebsnummer.DefaultValue = CType(0,Long)
            Me.columnKKName.MaxLength = 50
            Me.columnKKZusatz.MaxLength = 35
            Me.columnKKStrasse.MaxLength = 35
            Me.columnKKPLZ.MaxLength = 5
            Me.columnKKOrt.MaxLength = 35
            Me.columnKKBetriebsnummer.DefaultValue = CType(0,Long)
            Me.columnEnergie.AllowDBNull = false
            Me.columnEnergie.DefaultValue = CType(0,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBnachweisRow() As BnachweisRow
            Return CType(Me.NewRow,BnachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BnachweisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BnachweisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BnachweisRowChangedEvent) Is Nothing) Then
                RaiseEvent BnachweisRowChanged(Me, New BnachweisRowChangeEvent(CType(e.Row,BnachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BnachweisRowChangingEvent) Is Nothing) Then
                RaiseEvent BnachweisRowChanging(Me, New BnachweisRowChangeEvent(CType(e.Row,BnachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BnachweisRowDeletedEvent) Is Nothing) Then
                RaiseEvent BnachweisRowDeleted(Me, New BnachweisRowChangeEvent(CType(e.Row,BnachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BnachweisRowDeletingEvent) Is Nothing) Then
                RaiseEvent BnachweisRowDeleting(Me, New BnachweisRowChangeEvent(CType(e.Row,BnachweisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBnachweisRow(ByVal row As BnachweisRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
