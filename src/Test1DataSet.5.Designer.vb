Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPersonalstammRow() As PersonalstammRow
            Return CType(Me.NewRow,PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonalstammRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PersonalstammRowChangedEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowChanged(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PersonalstammRowChangingEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowChanging(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PersonalstammRowDeletedEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowDeleted(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PersonalstammRowDeletingEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowDeleting(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePersonalstammRow(ByVal row As PersonalstammRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Test1DataSet = New Test1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PersonalstammDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LohnkontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LohnkontoRow)
        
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
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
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
        
        Private columnAustritt As Global.System.Data.DataColumn
        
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
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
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
        
        Private columnGesamtbrutto As Global.System.Data.DataColumn
        
        Private columnGesamtbruttoJahr As Global.System.Data.DataColumn
        
        Private columnKonfession As Global.System.Data.DataColumn
        
        Private columnKonfessionEhe As Global.System.Data.DataColumn
        
        Private columnKiStAN As Global.System.Data.DataColumn
        
        Private columnKiStEhe As Global.System.Data.DataColumn
        
        Private columnKiStRK As Global.System.Data.DataColumn
        
        Private columnKiStEV As Global.System.Data.DataColumn
        
        Private columnKistANMehr As Global.System.Data.DataColumn
        
        Private columnKistEheMehr As Global.System.Data.DataColumn
        
        Private columnMvp As Global.System.Data.DataColumn
        
        Private columnAGZuschKVPrivat As Global.System.Data.DataColumn
        
        Private columnAGZuschKVFreiw As Global.System.Data.DataColumn
        
        Private columnProvision As Global.System.Data.DataColumn
        
        Private columnUrlAnspruch As Global.System.Data.DataColumn
        
        Private columnResturlaub As Global.System.Data.DataColumn
        
        Private columnStdlStunden As Global.System.Data.DataColumn
        
        Private columnStdlFaktor As Global.System.Data.DataColumn
        
        Private columnStdlBetrag As Global.System.Data.DataColumn
        
        Private columnStdlBetragJahr As Global.System.Data.DataColumn
        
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
        
        Private columnNachtProzent As Global.System.Data.DataColumn
        
        Private columnNachtBetrag As Global.System.Data.DataColumn
        
        Private columnNacht1Std As Global.System.Data.DataColumn
        
        Private columnNacht1Faktor As Global.System.Data.DataColumn
        
        Private columnNacht1Prozent As Global.System.Data.DataColumn
        
        Private columnNacht1Betrag As Global.System.Data.DataColumn
        
        Private columnÜleiter As Global.System.Data.DataColumn
        
        Private columnAKSaar As Global.System.Data.DataColumn
        
        Private columnAKBremen As Global.System.Data.DataColumn
        
        Private columnAKSaarBeitrag As Global.System.Data.DataColumn
        
        Private columnAKBremenBeitrag As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAN As Global.System.Data.DataColumn
        
        Private columnErhBeihilfePVAG As Global.System.Data.DataColumn
        
        Private columnZahlungSTSVFrei As Global.System.Data.DataColumn
        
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
        
        Private columnPersgruppe As Global.System.Data.DataColumn
        
        Private columnWoeAZ As Global.System.Data.DataColumn
        
        Private columnAMT As Global.System.Data.DataColumn
        
        Private columnLstAnmeldung As Global.System.Data.DataColumn
        
        Private columnAfrei As Global.System.Data.DataColumn
        
        Private columnPauschaleKiStVV As Global.System.Data.DataColumn
        
        Private columnAnzahlU As Global.System.Data.DataColumn
        
        Private columnFiwagen As Global.System.Data.DataColumn
        
        Private columnKmVerst As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnKKName As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnVersnr As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnBankname As Global.System.Data.DataColumn
        
        Private columnIban As Global.System.Data.DataColumn
        
        Private columnFirmenname As Global.System.Data.DataColumn
        
        Private columnFirmenstrasse As Global.System.Data.DataColumn
        
        Private columnFirmenPLZ As Global.System.Data.DataColumn
        
        Private columnFirmenOrt As Global.System.Data.DataColumn
        
        Private columnFirmenTelefon As Global.System.Data.DataColumn
        
        Private columnFirmenFax As Global.System.Data.DataColumn
        
        Private columnFirmenMail As Global.System.Data.DataColumn
        
        Private columnLAustritt As Global.System.Data.DataColumn
        
        Private columnLSteuerklasse As Global.System.Data.DataColumn
        
        Private columnLFaktor As Global.System.Data.DataColumn
        
        Private columnLKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnLJfrei As Global.System.Data.DataColumn
        
        Private columnLHinzu As Global.System.Data.DataColumn
        
        Private columnLKirche As Global.System.Data.DataColumn
        
        Private columnLStnummer As Global.System.Data.DataColumn
        
        Private columnLFinanzamt As Global.System.Data.DataColumn
        
        Private columnLFiamtNr As Global.System.Data.DataColumn
        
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
        
        Private columnTaetigkeit As Global.System.Data.DataColumn
        
        Private columnStaat As Global.System.Data.DataColumn
        
        Private columnKKBetriebsnummer As Global.System.Data.DataColumn
        
        Private columnBetriebsnummer As Global.System.Data.DataColumn
        
        Private columnLGiltab As Global.System.Data.DataColumn
        
        Private columnLGiltbis As Global.System.Data.DataColumn
        
        Private columnUgbZAG As Global.System.Data.DataColumn
        
        Private columnSamstag As Global.System.Data.DataColumn
        
        Private columnSachbezugFrei As Global.System.Data.DataColumn
        
        Private columnSamstagStd As Global.System.Data.DataColumn
        
        Private columnSamstagFaktor As Global.System.Data.DataColumn
        
        Private columnSamstagProzent As Global.System.Data.DataColumn
        
        Private columnSamstagBetrag As Global.System.Data.DataColumn
        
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
        
        Private columnKUGKVbrutto As Global.System.Data.DataColumn
        
        Private columnKUGRVbrutto As Global.System.Data.DataColumn
        
        Private columnKUGAVbrutto As Global.System.Data.DataColumn
        
        Private columnKUGPVbrutto As Global.System.Data.DataColumn
        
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
        
        Private columnKVANGleitbrutto As Global.System.Data.DataColumn
        
        Private columnRVANGleitbrutto As Global.System.Data.DataColumn
        
        Private columnAVANGleitbrutto As Global.System.Data.DataColumn
        
        Private columnPVANGleitbrutto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Lohnkonto"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowChanging As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowChanged As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowDeleting As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowDeleted As LohnkontoRowChangeEventHandler
        
    End Class
    
End Class
