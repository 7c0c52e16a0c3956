Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LstBeschDataTable
        Inherits Global.System.Data.TypedTableBase(Of LstBeschRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnLstID = New Global.System.Data.DataColumn("LstID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLstID)
            Me.columnStkl1 = New Global.System.Data.DataColumn("Stkl1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl1)
            Me.columnGültigab1 = New Global.System.Data.DataColumn("Gültigab1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab1)
            Me.columnStkl2 = New Global.System.Data.DataColumn("Stkl2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl2)
            Me.columnGültigab2 = New Global.System.Data.DataColumn("Gültigab2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab2)
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnStkl3 = New Global.System.Data.DataColumn("Stkl3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl3)
            Me.columnGültigab3 = New Global.System.Data.DataColumn("Gültigab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab3)
            Me.columnStkl4 = New Global.System.Data.DataColumn("Stkl4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStkl4)
            Me.columnGültigab4 = New Global.System.Data.DataColumn("Gültigab4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGültigab4)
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
            Me.columnGiltvon = New Global.System.Data.DataColumn("Giltvon", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiltvon)
            Me.columnGiltbis = New Global.System.Data.DataColumn("Giltbis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiltbis)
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
            Me.columnJHinzuab3 = New Global.System.Data.DataColumn("JHinzuab3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzuab3)
            Me.columnJHinzu4 = New Global.System.Data.DataColumn("JHinzu4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJHinzu4)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLstID}, true))
            Me.columnJahr.AllowDBNull = false
            Me.columnLstID.AutoIncrement = true
            Me.columnLstID.AutoIncrementSeed = 1
            Me.columnLstID.AllowDBNull = false
            Me.columnLstID.Unique = true
            Me.columnStkl1.AllowDBNull = false
            Me.columnGültigab1.AllowDBNull = false
            Me.columnStkl2.AllowDBNull = false
            Me.columnStkl2.DefaultValue = CType(99,Integer)
            Me.columnGültigab2.AllowDBNull = false
            Me.columnGültigab2.DefaultValue = CType(LstBeschDataTable.columnGültigab2_defaultValue,Object)
            Me.columnPersnr.AllowDBNull = false
            Me.columnStkl3.AllowDBNull = false
            Me.columnStkl3.DefaultValue = CType(99,Integer)
            Me.columnGültigab3.AllowDBNull = false
            Me.columnGültigab3.DefaultValue = CType(LstBeschDataTable.columnGültigab3_defaultValue,Object)
            Me.columnStkl4.AllowDBNull = false
            Me.columnStkl4.DefaultValue = CType(99,Integer)
            Me.columnGültigab4.AllowDBNull = false
            Me.columnGültigab4.DefaultValue = CType(LstBeschDataTable.columnGültigab4_defaultValue,Object)
            Me.columnKifrei1.AllowDBNull = false
            Me.columnKifreiab1.AllowDBNull = false
            Me.columnKifrei2.AllowDBNull = false
            Me.columnKifrei2.DefaultValue = CType(99,Double)
            Me.columnKifreiab2.AllowDBNull = false
            Me.columnKifreiab2.DefaultValue = CType(LstBeschDataTable.columnKifreiab2_defaultValue,Object)
            Me.columnKifrei3.AllowDBNull = false
            Me.columnKifrei3.DefaultValue = CType(99,Double)
            Me.columnKifreiab3.AllowDBNull = false
            Me.columnKifreiab3.DefaultValue = CType(LstBeschDataTable.columnKifreiab3_defaultValue,Object)
            Me.columnKifrei4.AllowDBNull = false
            Me.columnKifrei4.DefaultValue = CType(99,Double)
            Me.columnKifreiab4.AllowDBNull = false
            Me.columnKifreiab4.DefaultValue = CType(LstBeschDataTable.columnKifreiab4_defaultValue,Object)
            Me.columnGiltvon.AllowDBNull = false
            Me.columnGiltbis.AllowDBNull = false
            Me.columnJFrei1.AllowDBNull = false
            Me.columnJFreiab1.AllowDBNull = false
            Me.columnJFrei2.AllowDBNull = false
            Me.columnJFrei2.DefaultValue = CType(-1,Integer)
            Me.columnJFreiab2.AllowDBNull = false
            Me.columnJFreiab2.DefaultValue = CType(LstBeschDataTable.columnJFreiab2_defaultValue,Object)
            Me.columnJFrei3.AllowDBNull = false
            Me.columnJFrei3.DefaultValue = CType(-1,Integer)
            Me.columnJFreiab3.AllowDBNull = false
            Me.columnJFreiab3.DefaultValue = CType(LstBeschDataTable.columnJFreiab3_defaultValue,Object)
            Me.columnJFrei4.AllowDBNull = false
            Me.columnJFrei4.DefaultValue = CType(-1,Integer)
            Me.columnJFreiab4.AllowDBNull = false
            Me.columnJFreiab4.DefaultValue = CType(LstBeschDataTable.columnJFreiab4_defaultValue,Object)
            Me.columnJHinzu1.AllowDBNull = false
            Me.columnJHinzuab1.AllowDBNull = false
            Me.columnJHinzu2.AllowDBNull = false
            Me.columnJHinzu2.DefaultValue = CType(-1,Integer)
            Me.columnJHinzuab2.AllowDBNull = false
            Me.columnJHinzuab2.DefaultValue = CType(LstBeschDataTable.columnJHinzuab2_defaultValue,Object)
            Me.columnJHinzu3.AllowDBNull = false
            Me.columnJHinzu3.DefaultValue = CType(-1,Integer)
            Me.columnJHinzuab3.AllowDBNull = false
            Me.columnJHinzuab3.DefaultValue = CType(LstBeschDataTable.columnJHinzuab3_defaultValue,Object)
            Me.columnJHinzu4.AllowDBNull = false
            Me.columnJHinzu4.DefaultValue = CType(-1,Integer)
            Me.columnJHinzuab4.AllowDBNull = false
            Me.columnJHinzuab4.DefaultValue = CType(LstBeschDataTable.columnJHinzuab4_defaultValue,Object)
            Me.columnKirche1.AllowDBNull = false
            Me.columnKirche1.MaxLength = 4
            Me.columnKircheab1.AllowDBNull = false
            Me.columnKirche2.AllowDBNull = false
            Me.columnKirche2.DefaultValue = CType("oo",String)
            Me.columnKirche2.MaxLength = 4
            Me.columnKircheab2.AllowDBNull = false
            Me.columnKircheab2.DefaultValue = CType(LstBeschDataTable.columnKircheab2_defaultValue,Object)
            Me.columnKirche3.AllowDBNull = false
            Me.columnKirche3.DefaultValue = CType("oo",String)
            Me.columnKirche3.MaxLength = 4
            Me.columnKircheab3.AllowDBNull = false
            Me.columnKircheab3.DefaultValue = CType(LstBeschDataTable.columnKircheab3_defaultValue,Object)
            Me.columnKirche4.AllowDBNull = false
            Me.columnKirche4.DefaultValue = CType("oo",String)
            Me.columnKirche4.MaxLength = 4
            Me.columnKircheab4.AllowDBNull = false
            Me.columnKircheab4.DefaultValue = CType(LstBeschDataTable.columnKircheab4_defaultValue,Object)
            Me.columnFaktor1.AllowDBNull = false
            Me.columnFaktor2.AllowDBNull = false
            Me.columnFaktor2.DefaultValue = CType(99,Double)
            Me.columnFaktor3.AllowDBNull = false
            Me.columnFaktor3.DefaultValue = CType(99,Double)
            Me.columnFaktor4.AllowDBNull = false
            Me.columnFaktor4.DefaultValue = CType(99,Double)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLstBeschRow() As LstBeschRow
            Return CType(Me.NewRow,LstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LstBeschRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LstBeschRowChanged(Me, New LstBeschRowChangeEvent(CType(e.Row,LstBeschRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LstBeschRowChanging(Me, New LstBeschRowChangeEvent(CType(e.Row,LstBeschRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LstBeschRowDeleted(Me, New LstBeschRowChangeEvent(CType(e.Row,LstBeschRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LstBeschRowDeleting(Me, New LstBeschRowChangeEvent(CType(e.Row,LstBeschRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLstBeschRow(ByVal row As LstBeschRow)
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
            attribute2.FixedValue = "LstBeschDataTable"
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
    Partial Public Class ReportLstBeschDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportLstBeschRow)
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnLktoID As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnSteuerbrutto As Global.System.Data.DataColumn
        
        Private columnLohnsteuer As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnStkl1 As Global.System.Data.DataColumn
        
        Private columnGültigab1 As Global.System.Data.DataColumn
        
        Private columnStkl2 As Global.System.Data.DataColumn
        
        Private columnGültigab2 As Global.System.Data.DataColumn
        
        Private columnStkl3 As Global.System.Data.DataColumn
        
        Private columnGültigab3 As Global.System.Data.DataColumn
        
        Private columnStkl4 As Global.System.Data.DataColumn
        
        Private columnGültigab4 As Global.System.Data.DataColumn
        
        Private columnVersorgungsbrutto As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoMehr As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoMehr As Global.System.Data.DataColumn
        
        Private columnLohnsteuerMehr As Global.System.Data.DataColumn
        
        Private columnSolizuschlag As Global.System.Data.DataColumn
        
        Private columnSolizuschlagMehr As Global.System.Data.DataColumn
        
        Private columnAbfindungEinmal As Global.System.Data.DataColumn
        
        Private columnRVANant As Global.System.Data.DataColumn
        
        Private columnRVAGant As Global.System.Data.DataColumn
        
        Private columnAGZuschKV As Global.System.Data.DataColumn
        
        Private columnAGZuschPV As Global.System.Data.DataColumn
        
        Private columnFrwKV As Global.System.Data.DataColumn
        
        Private columnFrwPV As Global.System.Data.DataColumn
        
        Private columnKVANant As Global.System.Data.DataColumn
        
        Private columnAVANant As Global.System.Data.DataColumn
        
        Private columnPVANant As Global.System.Data.DataColumn
        
        Private columnKiStAN As Global.System.Data.DataColumn
        
        Private columnKiStEhe As Global.System.Data.DataColumn
        
        Private columnKistANMehr As Global.System.Data.DataColumn
        
        Private columnKistEheMehr As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnKifrei1 As Global.System.Data.DataColumn
        
        Private columnKifreiab1 As Global.System.Data.DataColumn
        
        Private columnKifrei2 As Global.System.Data.DataColumn
        
        Private columnKifreiab2 As Global.System.Data.DataColumn
        
        Private columnKifrei3 As Global.System.Data.DataColumn
        
        Private columnKifreiab3 As Global.System.Data.DataColumn
        
        Private columnKifrei4 As Global.System.Data.DataColumn
        
        Private columnKifreiab4 As Global.System.Data.DataColumn
        
        Private columnFirmenname As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnExpr4 As Global.System.Data.DataColumn
        
        Private columnFinanzamt As Global.System.Data.DataColumn
        
        Private columnFiamtNr As Global.System.Data.DataColumn
        
        Private columnGiltvon As Global.System.Data.DataColumn
        
        Private columnGiltbis As Global.System.Data.DataColumn
        
        Private columnMvp As Global.System.Data.DataColumn
        
        Private columnAGZuschKVPrivat As Global.System.Data.DataColumn
        
        Private columnAGZuschKVFreiw As Global.System.Data.DataColumn
        
        Private columnJFrei1 As Global.System.Data.DataColumn
        
        Private columnJFreiab1 As Global.System.Data.DataColumn
        
        Private columnJFrei2 As Global.System.Data.DataColumn
        
        Private columnJFreiab2 As Global.System.Data.DataColumn
        
        Private columnJFrei3 As Global.System.Data.DataColumn
        
        Private columnJFreiab3 As Global.System.Data.DataColumn
        
        Private columnJFrei4 As Global.System.Data.DataColumn
        
        Private columnJFreiab4 As Global.System.Data.DataColumn
        
        Private columnJHinzu1 As Global.System.Data.DataColumn
        
        Private columnJHinzuab1 As Global.System.Data.DataColumn
        
        Private columnJHinzu2 As Global.System.Data.DataColumn
        
        Private columnJHinzuab2 As Global.System.Data.DataColumn
        
        Private columnJHinzu3 As Global.System.Data.DataColumn
        
        Private columnJHinzu4 As Global.System.Data.DataColumn
        
        Private columnJHinzuab3 As Global.System.Data.DataColumn
        
        Private columnJHinzuab4 As Global.System.Data.DataColumn
        
        Private columnKirche1 As Global.System.Data.DataColumn
        
        Private columnKircheab1 As Global.System.Data.DataColumn
        
        Private columnKirche2 As Global.System.Data.DataColumn
        
        Private columnKircheab2 As Global.System.Data.DataColumn
        
        Private columnKirche3 As Global.System.Data.DataColumn
        
        Private columnKircheab3 As Global.System.Data.DataColumn
        
        Private columnKirche4 As Global.System.Data.DataColumn
        
        Private columnKircheab4 As Global.System.Data.DataColumn
        
        Private columnFaktor1 As Global.System.Data.DataColumn
        
        Private columnFaktor2 As Global.System.Data.DataColumn
        
        Private columnFaktor3 As Global.System.Data.DataColumn
        
        Private columnFaktor4 As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAG As Global.System.Data.DataColumn
        
        Private columnFahrgeldPVAN As Global.System.Data.DataColumn
        
        Private columnFahrgeldFrei As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAG As Global.System.Data.DataColumn
        
        Private columnJobTicketPVAN As Global.System.Data.DataColumn
        
        Private columnJobTicketFrei As Global.System.Data.DataColumn
        
        Private columnMutterschutz As Global.System.Data.DataColumn
        
        Private columnHaushalt As Global.System.Data.DataColumn
        
        Private columnVerpflegung As Global.System.Data.DataColumn
        
        Private columnStnummer As Global.System.Data.DataColumn
        
        Private columnAnzahlU As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ReportLstBesch"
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
        Public ReadOnly Property LktoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLktoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbrutto
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportLstBeschRowChanging As ReportLstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportLstBeschRowChanged As ReportLstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportLstBeschRowDeleting As ReportLstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ReportLstBeschRowDeleted As ReportLstBeschRowChangeEventHandler
        
    End Class
    
End Class
