Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        Private columnKUGSollentgelt As Global.System.Data.DataColumn
        
        Private columnKUGIstentgelt As Global.System.Data.DataColumn
        
        Private columnKUGAusfallStd As Global.System.Data.DataColumn
        
        Private columnKUGKrankStd As Global.System.Data.DataColumn
        
        Private columnKUGGeld As Global.System.Data.DataColumn
        
        Private columnKUGLstgSatz As Global.System.Data.DataColumn
        
        Private columnKUGSollLstgSatz As Global.System.Data.DataColumn
        
        Private columnKUGIstLstgSatz As Global.System.Data.DataColumn
        
        Private columnKUGAGZusch As Global.System.Data.DataColumn
        
        Private columnKUGFeiertag As Global.System.Data.DataColumn
        
        Private columnKUGKrankengeld As Global.System.Data.DataColumn
        
        Private columnKUGKrkgeldStd As Global.System.Data.DataColumn
        
        Private columnZulageBAV As Global.System.Data.DataColumn
        
        Private columnPensionEin As Global.System.Data.DataColumn
        
        Private columnDVlfd As Global.System.Data.DataColumn
        
        Private columnDVeinmal As Global.System.Data.DataColumn
        
        Private columnDVPVAGlfd As Global.System.Data.DataColumn
        
        Private columnDVPVANlfd As Global.System.Data.DataColumn
        
        Private columnDVPVAGEin As Global.System.Data.DataColumn
        
        Private columnDVPVANEin As Global.System.Data.DataColumn
        
        Private columnEnergie As Global.System.Data.DataColumn
        
        Private columnGleitzoneBesitz As Global.System.Data.DataColumn
        
        Private columnInflation As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGSollentgeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGSollentgelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGIstentgeltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGIstentgelt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGAusfallStdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGAusfallStd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGKrankStdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGKrankStd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGGeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGGeld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGLstgSatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGLstgSatz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGSollLstgSatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGSollLstgSatz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGIstLstgSatzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGIstLstgSatz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGAGZuschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGAGZusch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGFeiertagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGFeiertag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGKrankengeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGKrankengeld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KUGKrkgeldStdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKUGKrkgeldStd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZulageBAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZulageBAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PensionEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPensionEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVeinmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVeinmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVPVAGlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVPVAGlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVPVANlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVPVANlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVPVAGEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVPVAGEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVPVANEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVPVANEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnergieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnergie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GleitzoneBesitzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGleitzoneBesitz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InflationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInflation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PersonalstammRow
            Get
                Return CType(Me.Rows(index),PersonalstammRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowChanging As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowChanged As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowDeleting As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowDeleted As PersonalstammRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPersonalstammRow(ByVal row As PersonalstammRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPersonalstammRow( _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Steuerklasse As Integer,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Eintritt As Date,  _
                    ByVal Kinderfreibetrag As Double,  _
                    ByVal Faktor As Double,  _
                    ByVal Minijob As Boolean,  _
                    ByVal Kirchensteuer As String,  _
                    ByVal MFreibetrag As Integer,  _
                    ByVal JFreibetrag As Integer,  _
                    ByVal Pausteuer As Boolean,  _
                    ByVal Gleitzone As Boolean,  _
                    ByVal Steuertage As Integer,  _
                    ByVal Gehalt As Double,  _
                    ByVal Einmalbezug As Double,  _
                    ByVal Abfindung As Double,  _
                    ByVal Jubiläum As Double,  _
                    ByVal Nettolfd As Double,  _
                    ByVal Nettoeinmal As Double,  _
                    ByVal Versorgungsbezug As Double,  _
                    ByVal Erstbezugsjahr As String,  _
                    ByVal Vbezerstjahr As Double,  _
                    ByVal Sonsterstjahr As Double,  _
                    ByVal AbfindungEinmal As Double,  _
                    ByVal Sterbegeld As Double,  _
                    ByVal SonstVB As Double,  _
                    ByVal AbfindungVB As Double,  _
                    ByVal JubiläumVB As Double,  _
                    ByVal Austritt As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal BgruppeKV As String,  _
                    ByVal BgruppeRV As String,  _
                    ByVal BgruppeAV As String,  _
                    ByVal BgruppePV As String,  _
                    ByVal PrivateKV As Double,  _
                    ByVal PrivatePV As Double,  _
                    ByVal AGZuschuss As Boolean,  _
                    ByVal PVZuschlag As Boolean,  _
                    ByVal PVSachsen As Boolean,  _
                    ByVal BBGOst As Boolean,  _
                    ByVal GleitzoneRV As Boolean,  _
                    ByVal SVTage As Integer,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Versnr As String,  _
                    ByVal BasisPrivateKV As Double,  _
                    ByVal BasisPrivatePV As Double,  _
                    ByVal SteuerID As Long,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VWLAG As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal Mehrfach As Boolean,  _
                    ByVal Gering As Boolean,  _
                    ByVal KKnummer As Integer,  _
                    ByVal KeineInso As Boolean,  _
                    ByVal Sonntag As Double,  _
                    ByVal Feiertag As Double,  _
                    ByVal Nacht As Double,  _
                    ByVal Urlgeld As Double,  _
                    ByVal Weihngeld As Double,  _
                    ByVal Sachbezug As Double,  _
                    ByVal Pension As Double,  _
                    ByVal Nettoein As Double,  _
                    ByVal Nettoaus As Double,  _
                    ByVal Zulage As Double,  _
                    ByVal Konfession As String,  _
                    ByVal KonfessionEhe As String,  _
                    ByVal Provision As Double,  _
                    ByVal Bankname As String,  _
                    ByVal Iban As String,  _
                    ByVal UrlAnspruch As Double,  _
                    ByVal Resturlaub As Double,  _
                    ByVal StdlStunden As Double,  _
                    ByVal StdlFaktor As Double,  _
                    ByVal BGGTS As String,  _
                    ByVal BGStunden As Double,  _
                    ByVal FahrgeldPVAG As Double,  _
                    ByVal FahrgeldPVAN As Double,  _
                    ByVal FahrgeldPfl As Double,  _
                    ByVal FahrgeldFrei As Double,  _
                    ByVal JobTicketPVAG As Double,  _
                    ByVal JobTicketPVAN As Double,  _
                    ByVal JobTicketPfl As Double,  _
                    ByVal JobTicketFrei As Double,  _
                    ByVal Mutterschutz As Double,  _
                    ByVal Haushalt As Double,  _
                    ByVal Verpflegung As Double,  _
                    ByVal AushilfePVAG As Double,  _
                    ByVal AushilfePVAN As Double,  _
                    ByVal SachbezugEinmal As Double,  _
                    ByVal ÜzeitStd As Double,  _
                    ByVal ÜzeitFaktor As Double,  _
                    ByVal ÜzeitZStd As Double,  _
                    ByVal ÜzeitZFaktor As Double,  _
                    ByVal ÜzeitZProzent As Double,  _
                    ByVal SonntagStd As Double,  _
                    ByVal SonntagFaktor As Double,  _
                    ByVal SonntagProzent As Double,  _
                    ByVal Sonntag1Std As Double,  _
                    ByVal Sonntag1Faktor As Double,  _
                    ByVal Sonntag1Prozent As Double,  _
                    ByVal FeiertagStd As Double,  _
                    ByVal FeiertagFaktor As Double,  _
                    ByVal FeiertagProzent As Double,  _
                    ByVal Feiertag1Std As Double,  _
                    ByVal Feiertag1Faktor As Double,  _
                    ByVal Feiertag1Prozent As Double,  _
                    ByVal NachtStd As Double,  _
                    ByVal NachtFaktor As Double,  _
                    ByVal NachtProzent As Double,  _
                    ByVal Nacht1Std As Double,  _
                    ByVal Nacht1Faktor As Double,  _
                    ByVal Nacht1Prozent As Double,  _
                    ByVal Üleiter As Double,  _
                    ByVal AKSaar As Boolean,  _
                    ByVal AKBremen As Boolean,  _
                    ByVal ErhBeihilfePVAN As Double,  _
                    ByVal ErhBeihilfePVAG As Double,  _
                    ByVal ZahlungSTSVFrei As Double,  _
                    ByVal Urlabgeltung As Double,  _
                    ByVal LFZUrlaub As Double,  _
                    ByVal LFZKrank As Double,  _
                    ByVal LFZFeiertag As Double,  _
                    ByVal LFZUrlaubStd As Double,  _
                    ByVal LFZUrlaubFaktor As Double,  _
                    ByVal LFZKrankStd As Double,  _
                    ByVal LFZKrankFaktor As Double,  _
                    ByVal LFZFeiertagStd As Double,  _
                    ByVal LFZFeiertagFaktor As Double,  _
                    ByVal Persgruppe As String,  _
                    ByVal WoeAZ As Double,  _
                    ByVal Geburtsname As String,  _
                    ByVal Titel As String,  _
                    ByVal Geschlecht As String,  _
                    ByVal EntfKM As Double,  _
                    ByVal eTin As String,  _
                    ByVal Beruf As String,  _
                    ByVal BIC As String,  _
                    ByVal StrasseBO As String,  _
                    ByVal PLZBO As String,  _
                    ByVal OrtBO As String,  _
                    ByVal AnzU As Integer,  _
                    ByVal Taetigkeit As Long,  _
                    ByVal Staat As String,  _
                    ByVal Firmenwagen As Double,  _
                    ByVal KmVersteuerung As Double,  _
                    ByVal UgbZAG As Double,  _
                    ByVal Samstag As Double,  _
                    ByVal SachbezugFrei As Double,  _
                    ByVal SamstagStd As Double,  _
                    ByVal SamstagFaktor As Double,  _
                    ByVal SamstagProzent As Double,  _
                    ByVal KUGSollentgelt As Double,  _
                    ByVal KUGIstentgelt As Double,  _
                    ByVal KUGAusfallStd As Double,  _
                    ByVal KUGKrankStd As Double,  _
                    ByVal KUGGeld As Double,  _
                    ByVal KUGLstgSatz As Double,  _
                    ByVal KUGSollLstgSatz As Double,  _
                    ByVal KUGIstLstgSatz As Double,  _
                    ByVal KUGAGZusch As Double,  _
                    ByVal KUGFeiertag As Double,  _
                    ByVal KUGKrankengeld As Double,  _
                    ByVal KUGKrkgeldStd As Double,  _
                    ByVal ZulageBAV As Double,  _
                    ByVal PensionEin As Double,  _
                    ByVal DVlfd As Double,  _
                    ByVal DVeinmal As Double,  _
                    ByVal DVPVAGlfd As Double,  _
                    ByVal DVPVANlfd As Double,  _
                    ByVal DVPVAGEin As Double,  _
                    ByVal DVPVANEin As Double,  _
                    ByVal Energie As Double,  _
                    ByVal GleitzoneBesitz As Boolean,  _
                    ByVal Inflation As Double) As PersonalstammRow
            Dim rowPersonalstammRow As PersonalstammRow = CType(Me.NewRow,PersonalstammRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vorname, Nachname, Steuerklasse, Geburtsdatum, Eintritt, Kinderfreibetrag, Faktor, Minijob, Kirchensteuer, MFreibetrag, JFreibetrag, Pausteuer, Gleitzone, Steuertage, Gehalt, Einmalbezug, Abfindung, Jubiläum, Nettolfd, Nettoeinmal, Versorgungsbezug, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, AbfindungEinmal, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, Austritt, Bemerkung, BgruppeKV, BgruppeRV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, PVZuschlag, PVSachsen, BBGOst, GleitzoneRV, SVTage, Strasse, PLZ, Ort, Versnr, BasisPrivateKV, BasisPrivatePV, SteuerID, SVBruttoVB, VWLAG, VWLAN, Firmennummer, Mehrfach, Gering, KKnummer, KeineInso, Sonntag, Feiertag, Nacht, Urlgeld, Weihngeld, Sachbezug, Pension, Nettoein, Nettoaus, Zulage, Konfession, KonfessionEhe, Provision, Bankname, Iban, UrlAnspruch, Resturlaub, StdlStunden, StdlFaktor, BGGTS, BGStunden, FahrgeldPVAG, FahrgeldPVAN, FahrgeldPfl, FahrgeldFrei, JobTicketPVAG, JobTicketPVAN, JobTicketPfl, JobTicketFrei, Mutterschutz, Haushalt, Verpflegung, AushilfePVAG, AushilfePVAN, SachbezugEinmal, ÜzeitStd, ÜzeitFaktor, ÜzeitZStd, ÜzeitZFaktor, ÜzeitZProzent, SonntagStd, SonntagFaktor, SonntagProzent, Sonntag1Std, Sonntag1Faktor, Sonntag1Prozent, FeiertagStd, FeiertagFaktor, FeiertagProzent, Feiertag1Std, Feiertag1Faktor, Feiertag1Prozent, NachtStd, NachtFaktor, NachtProzent, Nacht1Std, Nacht1Faktor, Nacht1Prozent, Üleiter, AKSaar, AKBremen, ErhBeihilfePVAN, ErhBeihilfePVAG, ZahlungSTSVFrei, Urlabgeltung, LFZUrlaub, LFZKrank, LFZFeiertag, LFZUrlaubStd, LFZUrlaubFaktor, LFZKrankStd, LFZKrankFaktor, LFZFeiertagStd, LFZFeiertagFaktor, Persgruppe, WoeAZ, Geburtsname, Titel, Geschlecht, EntfKM, eTin, Beruf, BIC, StrasseBO, PLZBO, OrtBO, AnzU, Taetigkeit, Staat, Firmenwagen, KmVersteuerung, UgbZAG, Samstag, SachbezugFrei, SamstagStd, SamstagFaktor, SamstagProzent, KUGSollentgelt, KUGIstentgelt, KUGAusfallStd, KUGKrankStd, KUGGeld, KUGLstgSatz, KUGSollLstgSatz, KUGIstLstgSatz, KUGAGZusch, KUGFeiertag, KUGKrankengeld, KUGKrkgeldStd, ZulageBAV, PensionEin, DVlfd, DVeinmal, DVPVAGlfd, DVPVANlfd, DVPVAGEin, DVPVANEin, Energie, GleitzoneBesitz, Inflation}
            rowPersonalstammRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPersonalstammRow)
            Return rowPersonalstammRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPersNummer(ByVal PersNummer As Integer) As PersonalstammRow
            Return CType(Me.Rows.Find(New Object() {PersNummer}),PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PersonalstammDataTable = CType(MyBase.Clone,PersonalstammDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PersonalstammDataTable()
        End Function
        
    End Class
    
End Class
