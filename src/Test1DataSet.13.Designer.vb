Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportLstBeschDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportLstBeschRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddReportLstBeschRow(ByVal row As ReportLstBeschRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportLstBeschRow( _
                    ByVal Persnr As Integer,  _
                    ByVal Jahr As Integer,  _
                    ByVal LktoID As Integer,  _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Steuerbrutto As Double,  _
                    ByVal Lohnsteuer As Double,  _
                    ByVal Expr1 As Integer,  _
                    ByVal Stkl1 As Integer,  _
                    ByVal Gültigab1 As Date,  _
                    ByVal Stkl2 As Integer,  _
                    ByVal Gültigab2 As Date,  _
                    ByVal Stkl3 As Integer,  _
                    ByVal Gültigab3 As Date,  _
                    ByVal Stkl4 As Integer,  _
                    ByVal Gültigab4 As Date,  _
                    ByVal Versorgungsbrutto As Double,  _
                    ByVal SteuerbruttoMehr As Double,  _
                    ByVal VersorgungsbruttoMehr As Double,  _
                    ByVal LohnsteuerMehr As Double,  _
                    ByVal Solizuschlag As Double,  _
                    ByVal SolizuschlagMehr As Double,  _
                    ByVal AbfindungEinmal As Double,  _
                    ByVal RVANant As Double,  _
                    ByVal RVAGant As Double,  _
                    ByVal AGZuschKV As Double,  _
                    ByVal AGZuschPV As Double,  _
                    ByVal FrwKV As Double,  _
                    ByVal FrwPV As Double,  _
                    ByVal KVANant As Double,  _
                    ByVal AVANant As Double,  _
                    ByVal PVANant As Double,  _
                    ByVal KiStAN As Double,  _
                    ByVal KiStEhe As Double,  _
                    ByVal KistANMehr As Double,  _
                    ByVal KistEheMehr As Double,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal SteuerID As Long,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Kifrei1 As Double,  _
                    ByVal Kifreiab1 As Date,  _
                    ByVal Kifrei2 As Double,  _
                    ByVal Kifreiab2 As Date,  _
                    ByVal Kifrei3 As Double,  _
                    ByVal Kifreiab3 As Date,  _
                    ByVal Kifrei4 As Double,  _
                    ByVal Kifreiab4 As Date,  _
                    ByVal Firmenname As String,  _
                    ByVal Expr2 As String,  _
                    ByVal Expr3 As String,  _
                    ByVal Expr4 As String,  _
                    ByVal Finanzamt As String,  _
                    ByVal FiamtNr As Integer,  _
                    ByVal Giltvon As Date,  _
                    ByVal Giltbis As Date,  _
                    ByVal Mvp As Double,  _
                    ByVal AGZuschKVPrivat As Double,  _
                    ByVal AGZuschKVFreiw As Double,  _
                    ByVal JFrei1 As Integer,  _
                    ByVal JFreiab1 As Date,  _
                    ByVal JFrei2 As Integer,  _
                    ByVal JFreiab2 As Date,  _
                    ByVal JFrei3 As Integer,  _
                    ByVal JFreiab3 As Date,  _
                    ByVal JFrei4 As Integer,  _
                    ByVal JFreiab4 As Date,  _
                    ByVal JHinzu1 As Integer,  _
                    ByVal JHinzuab1 As Date,  _
                    ByVal JHinzu2 As Integer,  _
                    ByVal JHinzuab2 As Date,  _
                    ByVal JHinzu3 As Integer,  _
                    ByVal JHinzu4 As Integer,  _
                    ByVal JHinzuab3 As Date,  _
                    ByVal JHinzuab4 As Date,  _
                    ByVal Kirche1 As String,  _
                    ByVal Kircheab1 As Date,  _
                    ByVal Kirche2 As String,  _
                    ByVal Kircheab2 As Date,  _
                    ByVal Kirche3 As String,  _
                    ByVal Kircheab3 As Date,  _
                    ByVal Kirche4 As String,  _
                    ByVal Kircheab4 As Date,  _
                    ByVal Faktor1 As Double,  _
                    ByVal Faktor2 As Double,  _
                    ByVal Faktor3 As Double,  _
                    ByVal Faktor4 As Double,  _
                    ByVal FahrgeldPVAG As Double,  _
                    ByVal FahrgeldPVAN As Double,  _
                    ByVal FahrgeldFrei As Double,  _
                    ByVal JobTicketPVAG As Double,  _
                    ByVal JobTicketPVAN As Double,  _
                    ByVal JobTicketFrei As Double,  _
                    ByVal Mutterschutz As Double,  _
                    ByVal Haushalt As Double,  _
                    ByVal Verpflegung As Double,  _
                    ByVal Stnummer As String,  _
                    ByVal AnzahlU As Integer) As ReportLstBeschRow
            Dim rowReportLstBeschRow As ReportLstBeschRow = CType(Me.NewRow,ReportLstBeschRow)
            Dim columnValuesArray() As Object = New Object() {Persnr, Jahr, LktoID, Vorname, Nachname, Steuerbrutto, Lohnsteuer, Expr1, Stkl1, Gültigab1, Stkl2, Gültigab2, Stkl3, Gültigab3, Stkl4, Gültigab4, Versorgungsbrutto, SteuerbruttoMehr, VersorgungsbruttoMehr, LohnsteuerMehr, Solizuschlag, SolizuschlagMehr, AbfindungEinmal, RVANant, RVAGant, AGZuschKV, AGZuschPV, FrwKV, FrwPV, KVANant, AVANant, PVANant, KiStAN, KiStEhe, KistANMehr, KistEheMehr, Strasse, PLZ, Ort, SteuerID, Geburtsdatum, Kifrei1, Kifreiab1, Kifrei2, Kifreiab2, Kifrei3, Kifreiab3, Kifrei4, Kifreiab4, Firmenname, Expr2, Expr3, Expr4, Finanzamt, FiamtNr, Giltvon, Giltbis, Mvp, AGZuschKVPrivat, AGZuschKVFreiw, JFrei1, JFreiab1, JFrei2, JFreiab2, JFrei3, JFreiab3, JFrei4, JFreiab4, JHinzu1, JHinzuab1, JHinzu2, JHinzuab2, JHinzu3, JHinzu4, JHinzuab3, JHinzuab4, Kirche1, Kircheab1, Kirche2, Kircheab2, Kirche3, Kircheab3, Kirche4, Kircheab4, Faktor1, Faktor2, Faktor3, Faktor4, FahrgeldPVAG, FahrgeldPVAN, FahrgeldFrei, JobTicketPVAG, JobTicketPVAN, JobTicketFrei, Mutterschutz, Haushalt, Verpflegung, Stnummer, AnzahlU}
            rowReportLstBeschRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportLstBeschRow)
            Return rowReportLstBeschRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLktoID(ByVal LktoID As Integer) As ReportLstBeschRow
            Return CType(Me.Rows.Find(New Object() {LktoID}),ReportLstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportLstBeschDataTable = CType(MyBase.Clone,ReportLstBeschDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportLstBeschDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersnr = MyBase.Columns("Persnr")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnLktoID = MyBase.Columns("LktoID")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnSteuerbrutto = MyBase.Columns("Steuerbrutto")
            Me.columnLohnsteuer = MyBase.Columns("Lohnsteuer")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnStkl1 = MyBase.Columns("Stkl1")
            Me.columnGültigab1 = MyBase.Columns("Gültigab1")
            Me.columnStkl2 = MyBase.Columns("Stkl2")
            Me.columnGültigab2 = MyBase.Columns("Gültigab2")
            Me.columnStkl3 = MyBase.Columns("Stkl3")
            Me.columnGültigab3 = MyBase.Columns("Gültigab3")
            Me.columnStkl4 = MyBase.Columns("Stkl4")
            Me.columnGültigab4 = MyBase.Columns("Gültigab4")
            Me.columnVersorgungsbrutto = MyBase.Columns("Versorgungsbrutto")
            Me.columnSteuerbruttoMehr = MyBase.Columns("SteuerbruttoMehr")
            Me.columnVersorgungsbruttoMehr = MyBase.Columns("VersorgungsbruttoMehr")
            Me.columnLohnsteuerMehr = MyBase.Columns("LohnsteuerMehr")
            Me.columnSolizuschlag = MyBase.Columns("Solizuschlag")
            Me.columnSolizuschlagMehr = MyBase.Columns("SolizuschlagMehr")
            Me.columnAbfindungEinmal = MyBase.Columns("AbfindungEinmal")
            Me.columnRVANant = MyBase.Columns("RVANant")
            Me.columnRVAGant = MyBase.Columns("RVAGant")
            Me.columnAGZuschKV = MyBase.Columns("AGZuschKV")
            Me.columnAGZuschPV = MyBase.Columns("AGZuschPV")
            Me.columnFrwKV = MyBase.Columns("FrwKV")
            Me.columnFrwPV = MyBase.Columns("FrwPV")
            Me.columnKVANant = MyBase.Columns("KVANant")
            Me.columnAVANant = MyBase.Columns("AVANant")
            Me.columnPVANant = MyBase.Columns("PVANant")
            Me.columnKiStAN = MyBase.Columns("KiStAN")
            Me.columnKiStEhe = MyBase.Columns("KiStEhe")
            Me.columnKistANMehr = MyBase.Columns("KistANMehr")
            Me.columnKistEheMehr = MyBase.Columns("KistEheMehr")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnSteuerID = MyBase.Columns("SteuerID")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnKifrei1 = MyBase.Columns("Kifrei1")
            Me.columnKifreiab1 = MyBase.Columns("Kifreiab1")
            Me.columnKifrei2 = MyBase.Columns("Kifrei2")
            Me.columnKifreiab2 = MyBase.Columns("Kifreiab2")
            Me.columnKifrei3 = MyBase.Columns("Kifrei3")
            Me.columnKifreiab3 = MyBase.Columns("Kifreiab3")
            Me.columnKifrei4 = MyBase.Columns("Kifrei4")
            Me.columnKifreiab4 = MyBase.Columns("Kifreiab4")
            Me.columnFirmenname = MyBase.Columns("Firmenname")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnExpr4 = MyBase.Columns("Expr4")
            Me.columnFinanzamt = MyBase.Columns("Finanzamt")
            Me.columnFiamtNr = MyBase.Columns("FiamtNr")
            Me.columnGiltvon = MyBase.Columns("Giltvon")
            Me.columnGiltbis = MyBase.Columns("Giltbis")
            Me.columnMvp = MyBase.Columns("Mvp")
            Me.columnAGZuschKVPrivat = MyBase.Columns("AGZuschKVPrivat")
            Me.columnAGZuschKVFreiw = MyBase.Columns("AGZuschKVFreiw")
            Me.columnJFrei1 = MyBase.Columns("JFrei1")
            Me.columnJFreiab1 = MyBase.Columns("JFreiab1")
            Me.columnJFrei2 = MyBase.Columns("JFrei2")
            Me.columnJFreiab2 = MyBase.Columns("JFreiab2")
            Me.columnJFrei3 = MyBase.Columns("JFrei3")
            Me.columnJFreiab3 = MyBase.Columns("JFreiab3")
            Me.columnJFrei4 = MyBase.Columns("JFrei4")
            Me.columnJFreiab4 = MyBase.Columns("JFreiab4")
            Me.columnJHinzu1 = MyBase.Columns("JHinzu1")
            Me.columnJHinzuab1 = MyBase.Columns("JHinzuab1")
            Me.columnJHinzu2 = MyBase.Columns("JHinzu2")
            Me.columnJHinzuab2 = MyBase.Columns("JHinzuab2")
            Me.columnJHinzu3 = MyBase.Columns("JHinzu3")
            Me.columnJHinzu4 = MyBase.Columns("JHinzu4")
            Me.columnJHinzuab3 = MyBase.Columns("JHinzuab3")
            Me.columnJHinzuab4 = MyBase.Columns("JHinzuab4")
            Me.columnKirche1 = MyBase.Columns("Kirche1")
            Me.columnKircheab1 = MyBase.Columns("Kircheab1")
            Me.columnKirche2 = MyBase.Columns("Kirche2")
            Me.columnKircheab2 = MyBase.Columns("Kircheab2")
            Me.columnKirche3 = MyBase.Columns("Kirche3")
            Me.columnKircheab3 = MyBase.Columns("Kircheab3")
            Me.columnKirche4 = MyBase.Columns("Kirche4")
            Me.columnKircheab4 = MyBase.Columns("Kircheab4")
            Me.columnFaktor1 = MyBase.Columns("Faktor1")
            Me.columnFaktor2 = MyBase.Columns("Faktor2")
            Me.columnFaktor3 = MyBase.Columns("Faktor3")
            Me.columnFaktor4 = MyBase.Columns("Faktor4")
            Me.columnFahrgeldPVAG = MyBase.Columns("FahrgeldPVAG")
            Me.columnFahrgeldPVAN = MyBase.Columns("FahrgeldPVAN")
            Me.columnFahrgeldFrei = MyBase.Columns("FahrgeldFrei")
            Me.columnJobTicketPVAG = MyBase.Columns("JobTicketPVAG")
            Me.columnJobTicketPVAN = MyBase.Columns("JobTicketPVAN")
            Me.columnJobTicketFrei = MyBase.Columns("JobTicketFrei")
            Me.columnMutterschutz = MyBase.Columns("Mutterschutz")
            Me.columnHaushalt = MyBase.Columns("Haushalt")
            Me.columnVerpflegung = MyBase.Columns("Verpflegung")
            Me.columnStnummer = MyBase.Columns("Stnummer")
            Me.columnAnzahlU = MyBase.Columns("AnzahlU")
        End Sub
        
    End Class
    
End Class
