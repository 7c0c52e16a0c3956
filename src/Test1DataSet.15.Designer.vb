Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnMonat As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnEintritt As Global.System.Data.DataColumn
        
        Private columnSteuerklasse As Global.System.Data.DataColumn
        
        Private columnKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnKirchensteuer As Global.System.Data.DataColumn
        
        Private columnMFreibetrag As Global.System.Data.DataColumn
        
        Private columnJFreibetrag As Global.System.Data.DataColumn
        
        Private columnLktoID As Global.System.Data.DataColumn
        
        Private columnGleitzone As Global.System.Data.DataColumn
        
        Private columnSteuertage As Global.System.Data.DataColumn
        
        Private columnGehalt As Global.System.Data.DataColumn
        
        Private columnEinmalbezug As Global.System.Data.DataColumn
        
        Private columnAbfindung As Global.System.Data.DataColumn
        
        Private columnJubiläum As Global.System.Data.DataColumn
        
        Private columnNettolfd As Global.System.Data.DataColumn
        
        Private columnNettoeinmal As Global.System.Data.DataColumn
        
        Private columnVersorgungsbezug As Global.System.Data.DataColumn
        
        Private columnAbfindungEinmal As Global.System.Data.DataColumn
        
        Private columnSterbegeld As Global.System.Data.DataColumn
        
        Private columnSonstVB As Global.System.Data.DataColumn
        
        Private columnAbfindungVB As Global.System.Data.DataColumn
        
        Private columnJubiläumVB As Global.System.Data.DataColumn
        
        Private columnSteuerbrutto As Global.System.Data.DataColumn
        
        Private columnVersorgungsbrutto As Global.System.Data.DataColumn
        
        Private columnLohnsteuer As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoLfd As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoEin As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoMehr As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoLfd As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoEin As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoMehr As Global.System.Data.DataColumn
        
        Private columnNettobruttoLfd As Global.System.Data.DataColumn
        
        Private columnNettobruttoEin As Global.System.Data.DataColumn
        
        Private columnLohnsteuerLfd As Global.System.Data.DataColumn
        
        Private columnLohnsteuerEin As Global.System.Data.DataColumn
        
        Private columnLohnsteuerMehr As Global.System.Data.DataColumn
        
        Private columnKirchensteuerGes As Global.System.Data.DataColumn
        
        Private columnKirchensteuerLfd As Global.System.Data.DataColumn
        
        Private columnKirchensteuerEin As Global.System.Data.DataColumn
        
        Private columnKirchensteuerMehr As Global.System.Data.DataColumn
        
        Private columnSolizuschlag As Global.System.Data.DataColumn
        
        Private columnSolizuschlagLfd As Global.System.Data.DataColumn
        
        Private columnSolizuschlagEin As Global.System.Data.DataColumn
        
        Private columnSolizuschlagMehr As Global.System.Data.DataColumn
        
        Private columnPausteuerAN As Global.System.Data.DataColumn
        
        Private columnPausteuerANLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerANEin As Global.System.Data.DataColumn
        
        Private columnPausteuerAG As Global.System.Data.DataColumn
        
        Private columnPausteuerAGLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerAGEin As Global.System.Data.DataColumn
        
        Private columnNettolohn As Global.System.Data.DataColumn
        
        Private columnNettolohnLfd As Global.System.Data.DataColumn
        
        Private columnNettolohnEin As Global.System.Data.DataColumn
        
        Private columnInsolvenzGes As Global.System.Data.DataColumn
        
        Private columnInsolvenzLfd As Global.System.Data.DataColumn
        
        Private columnInsolvenzEin As Global.System.Data.DataColumn
        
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
        
        Private columnKVBrutto As Global.System.Data.DataColumn
        
        Private columnRVBrutto As Global.System.Data.DataColumn
        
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
        
        Private columnKVANant As Global.System.Data.DataColumn
        
        Private columnKVANantlfd As Global.System.Data.DataColumn
        
        Private columnKVANantein As Global.System.Data.DataColumn
        
        Private columnRVANant As Global.System.Data.DataColumn
        
        Private columnRVANantlfd As Global.System.Data.DataColumn
        
        Private columnRVANantein As Global.System.Data.DataColumn
        
        Private columnAVANant As Global.System.Data.DataColumn
        
        Private columnAVANantlfd As Global.System.Data.DataColumn
        
        Private columnAVANantein As Global.System.Data.DataColumn
        
        Private columnPVANant As Global.System.Data.DataColumn
        
        Private columnPVANantlfd As Global.System.Data.DataColumn
        
        Private columnPVANantein As Global.System.Data.DataColumn
        
        Private columnKVAGant As Global.System.Data.DataColumn
        
        Private columnKVAGantlfd As Global.System.Data.DataColumn
        
        Private columnKVAGantein As Global.System.Data.DataColumn
        
        Private columnRVAGant As Global.System.Data.DataColumn
        
        Private columnRVAGantlfd As Global.System.Data.DataColumn
        
        Private columnRVAGantein As Global.System.Data.DataColumn
        
        Private columnAVAGant As Global.System.Data.DataColumn
        
        Private columnAVAGantlfd As Global.System.Data.DataColumn
        
        Private columnAVAGantein As Global.System.Data.DataColumn
        
        Private columnPVAGant As Global.System.Data.DataColumn
        
        Private columnPVAGantlfd As Global.System.Data.DataColumn
        
        Private columnPVAGantein As Global.System.Data.DataColumn
        
        Private columnKVANProzent As Global.System.Data.DataColumn
        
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
        
        Private columnAGZuschPV As Global.System.Data.DataColumn
        
        Private columnAuszahlung As Global.System.Data.DataColumn
        
        Private columnAuszahlungLfd As Global.System.Data.DataColumn
        
        Private columnAuszahlungEin As Global.System.Data.DataColumn
        
        Private columnSVBruttoVB As Global.System.Data.DataColumn
        
        Private columnVersbezJahr As Global.System.Data.DataColumn
        
        Private columnVersbruttoJahr As Global.System.Data.DataColumn
        
        Private columnVWLAN As Global.System.Data.DataColumn
        
        Private columnMehrfach As Global.System.Data.DataColumn
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnKKnummer As Global.System.Data.DataColumn
        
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
        
        Private columnGesamtbrutto As Global.System.Data.DataColumn
        
        Private columnGesamtbruttoJahr As Global.System.Data.DataColumn
        
        Private columnKiStRK As Global.System.Data.DataColumn
        
        Private columnKiStEV As Global.System.Data.DataColumn
        
        Private columnKonfession As Global.System.Data.DataColumn
        
        Private columnKonfessionEhe As Global.System.Data.DataColumn
        
        Private columnProvision As Global.System.Data.DataColumn
        
        Private columnKeineInso As Global.System.Data.DataColumn
        
        Private columnGering As Global.System.Data.DataColumn
        
        Private columnMvp As Global.System.Data.DataColumn
        
        Private columnUrlAnspruch As Global.System.Data.DataColumn
        
        Private columnStdlStunden As Global.System.Data.DataColumn
        
        Private columnStdlFaktor As Global.System.Data.DataColumn
        
        Private columnResturlaub As Global.System.Data.DataColumn
        
        Private columnStdlBetrag As Global.System.Data.DataColumn
        
        Private columnStdlBetragJahr As Global.System.Data.DataColumn
        
        Private columnKiStAN As Global.System.Data.DataColumn
        
        Private columnKiStEhe As Global.System.Data.DataColumn
        
        Private columnBGGTS As Global.System.Data.DataColumn
        
        Private columnBGStunden As Global.System.Data.DataColumn
        
        Private columnBGBrutto As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAG As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAN As Global.System.Data.DataColumn
        
        Private columnFahrgeldPfl As Global.System.Data.DataColumn
        
        Private columnFahrgeldFrei As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAG As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAN As Global.System.Data.DataColumn
        
        Private columnJobTicketPfl As Global.System.Data.DataColumn
        
        Private columnJobTicketFrei As Global.System.Data.DataColumn
        
        Private columnPauLstAG As Global.System.Data.DataColumn
        
        Private columnPauSoliAG As Global.System.Data.DataColumn
        
        Private columnPauKiStAG As Global.System.Data.DataColumn
        
        Private columnPauLstAN As Global.System.Data.DataColumn
        
        Private columnPauSoliAN As Global.System.Data.DataColumn
        
        Private columnPauKiStAN As Global.System.Data.DataColumn
        
        Private columnMutterschutz As Global.System.Data.DataColumn
        
        Private columnHaushalt As Global.System.Data.DataColumn
        
        Private columnVerpflegung As Global.System.Data.DataColumn
        
        Private columnAushilfePVAG As Global.System.Data.DataColumn
        
        Private columnAushilfePVAN As Global.System.Data.DataColumn
        
        Private columnSachbezugEinmal As Global.System.Data.DataColumn
        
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
        
        Private columnNachtBetrag As Global.System.Data.DataColumn
        
        Private columnNacht1Std As Global.System.Data.DataColumn
        
        Private columnNachtProzent As Global.System.Data.DataColumn
        
        Private columnNacht1Faktor As Global.System.Data.DataColumn
        
        Private columnNacht1Prozent As Global.System.Data.DataColumn
        
        Private columnNacht1Betrag As Global.System.Data.DataColumn
        
        Private columnÜleiter As Global.System.Data.DataColumn
        
        Private columnAKSaarBeitrag As Global.System.Data.DataColumn
        
        Private columnAKBremenBeitrag As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAN As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAG As Global.System.Data.DataColumn
        
        Private columnZahlungSTSVFrei As Global.System.Data.DataColumn
        
        Private columnAustritt As Global.System.Data.DataColumn
        
        Private columnUrlabgeltung As Global.System.Data.DataColumn
        
        Private columnLFZUrlaub As Global.System.Data.DataColumn
        
        Private columnLFZKrank As Global.System.Data.DataColumn
        
        Private columnLFZFeiertag As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubStd As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubFaktor As Global.System.Data.DataColumn
        
        Private columnLFZUrlaubBetrag As Global.System.Data.DataColumn
        
        Private columnLFZKrankStd As Global.System.Data.DataColumn
        
        Private columnLFZKrankFaktor As Global.System.Data.DataColumn
        
        Private columnLFZKrankBetrag As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagStd As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagFaktor As Global.System.Data.DataColumn
        
        Private columnLFZFeiertagBetrag As Global.System.Data.DataColumn
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
        Private columnPersgruppe As Global.System.Data.DataColumn
        
        Private columnWoeAZ As Global.System.Data.DataColumn
        
        Private columnAnzahlU As Global.System.Data.DataColumn
        
        Private columnErstbezugsjahr As Global.System.Data.DataColumn
        
        Private columnVbezerstjahr As Global.System.Data.DataColumn
        
        Private columnSonsterstjahr As Global.System.Data.DataColumn
        
        Private columnKistANMehr As Global.System.Data.DataColumn
        
        Private columnKistEheMehr As Global.System.Data.DataColumn
        
        Private columnAGZuschKVPrivat As Global.System.Data.DataColumn
        
        Private columnAGZuschKVFreiw As Global.System.Data.DataColumn
        
        Private columnAKSaar As Global.System.Data.DataColumn
        
        Private columnAKBremen As Global.System.Data.DataColumn
        
        Private columnAMT As Global.System.Data.DataColumn
        
        Private columnLstAnmeldung As Global.System.Data.DataColumn
        
        Private columnAfrei As Global.System.Data.DataColumn
        
        Private columnPauschaleKiStVV As Global.System.Data.DataColumn
        
        Private columnFiwagen As Global.System.Data.DataColumn
        
        Private columnKmVerst As Global.System.Data.DataColumn
        
        Private columnPersNummer As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnVersnr As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnBankname As Global.System.Data.DataColumn
        
        Private columnIban As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnFirmenname As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnExpr4 As Global.System.Data.DataColumn
        
        Private columnExpr5 As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnTelefax As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnKKname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Report"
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
        Public ReadOnly Property MonatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonat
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
        Public ReadOnly Property EintrittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEintritt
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
        Public ReadOnly Property KinderfreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinderfreibetrag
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
        Public ReadOnly Property KirchensteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuer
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
        Public ReadOnly Property LktoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLktoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GleitzoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGleitzone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuertageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuertage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GehaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGehalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EinmalbezugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinmalbezug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JubiläumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJubiläum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettoeinmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettoeinmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbezugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbezug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungEinmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindungEinmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SterbegeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSterbegeld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindungVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JubiläumVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJubiläumVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettobruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettobruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettobruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettobruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerMehr
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportRowChanging As ReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportRowChanged As ReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportRowDeleting As ReportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportRowDeleted As ReportRowChangeEventHandler
        
    End Class
    
End Class
