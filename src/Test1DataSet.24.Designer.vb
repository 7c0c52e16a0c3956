Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FehlzeitenDataTable
        Inherits Global.System.Data.TypedTableBase(Of FehlzeitenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FehlzeitenDataTable = CType(MyBase.Clone,FehlzeitenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FehlzeitenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersnr = MyBase.Columns("Persnr")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnMonat = MyBase.Columns("Monat")
            Me.columnEins = MyBase.Columns("Eins")
            Me.columnZwei = MyBase.Columns("Zwei")
            Me.columnDrei = MyBase.Columns("Drei")
            Me.columnVier = MyBase.Columns("Vier")
            Me.columnFuenf = MyBase.Columns("Fuenf")
            Me.columnSechs = MyBase.Columns("Sechs")
            Me.columnSieben = MyBase.Columns("Sieben")
            Me.columnAcht = MyBase.Columns("Acht")
            Me.columnNeun = MyBase.Columns("Neun")
            Me.columnZehn = MyBase.Columns("Zehn")
            Me.columnElf = MyBase.Columns("Elf")
            Me.columnZwoelf = MyBase.Columns("Zwoelf")
            Me.columnEinsdrei = MyBase.Columns("Einsdrei")
            Me.columnEinsvier = MyBase.Columns("Einsvier")
            Me.columnEinsfuenf = MyBase.Columns("Einsfuenf")
            Me.columnEinssechs = MyBase.Columns("Einssechs")
            Me.columnEinssieben = MyBase.Columns("Einssieben")
            Me.columnEinsacht = MyBase.Columns("Einsacht")
            Me.columnEinsneun = MyBase.Columns("Einsneun")
            Me.columnZwanzig = MyBase.Columns("Zwanzig")
            Me.columnZweieins = MyBase.Columns("Zweieins")
            Me.columnZweizwei = MyBase.Columns("Zweizwei")
            Me.columnZweidrei = MyBase.Columns("Zweidrei")
            Me.columnZweivier = MyBase.Columns("Zweivier")
            Me.columnZweifuenf = MyBase.Columns("Zweifuenf")
            Me.columnZweisechs = MyBase.Columns("Zweisechs")
            Me.columnZweisieben = MyBase.Columns("Zweisieben")
            Me.columnZweiacht = MyBase.Columns("Zweiacht")
            Me.columnZweineun = MyBase.Columns("Zweineun")
            Me.columnDreissig = MyBase.Columns("Dreissig")
            Me.columnDreieins = MyBase.Columns("Dreieins")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnMonat = New Global.System.Data.DataColumn("Monat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonat)
            Me.columnEins = New Global.System.Data.DataColumn("Eins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEins)
            Me.columnZwei = New Global.System.Data.DataColumn("Zwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZwei)
            Me.columnDrei = New Global.System.Data.DataColumn("Drei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrei)
            Me.columnVier = New Global.System.Data.DataColumn("Vier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVier)
            Me.columnFuenf = New Global.System.Data.DataColumn("Fuenf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuenf)
            Me.columnSechs = New Global.System.Data.DataColumn("Sechs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSechs)
            Me.columnSieben = New Global.System.Data.DataColumn("Sieben", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSieben)
            Me.columnAcht = New Global.System.Data.DataColumn("Acht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcht)
            Me.columnNeun = New Global.System.Data.DataColumn("Neun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeun)
            Me.columnZehn = New Global.System.Data.DataColumn("Zehn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZehn)
            Me.columnElf = New Global.System.Data.DataColumn("Elf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElf)
            Me.columnZwoelf = New Global.System.Data.DataColumn("Zwoelf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZwoelf)
            Me.columnEinsdrei = New Global.System.Data.DataColumn("Einsdrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinsdrei)
            Me.columnEinsvier = New Global.System.Data.DataColumn("Einsvier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinsvier)
            Me.columnEinsfuenf = New Global.System.Data.DataColumn("Einsfuenf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinsfuenf)
            Me.columnEinssechs = New Global.System.Data.DataColumn("Einssechs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinssechs)
            Me.columnEinssieben = New Global.System.Data.DataColumn("Einssieben", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinssieben)
            Me.columnEinsacht = New Global.System.Data.DataColumn("Einsacht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinsacht)
            Me.columnEinsneun = New Global.System.Data.DataColumn("Einsneun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinsneun)
            Me.columnZwanzig = New Global.System.Data.DataColumn("Zwanzig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZwanzig)
            Me.columnZweieins = New Global.System.Data.DataColumn("Zweieins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweieins)
            Me.columnZweizwei = New Global.System.Data.DataColumn("Zweizwei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweizwei)
            Me.columnZweidrei = New Global.System.Data.DataColumn("Zweidrei", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweidrei)
            Me.columnZweivier = New Global.System.Data.DataColumn("Zweivier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweivier)
            Me.columnZweifuenf = New Global.System.Data.DataColumn("Zweifuenf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweifuenf)
            Me.columnZweisechs = New Global.System.Data.DataColumn("Zweisechs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweisechs)
            Me.columnZweisieben = New Global.System.Data.DataColumn("Zweisieben", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweisieben)
            Me.columnZweiacht = New Global.System.Data.DataColumn("Zweiacht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweiacht)
            Me.columnZweineun = New Global.System.Data.DataColumn("Zweineun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZweineun)
            Me.columnDreissig = New Global.System.Data.DataColumn("Dreissig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDreissig)
            Me.columnDreieins = New Global.System.Data.DataColumn("Dreieins", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDreieins)
            Me.columnPersnr.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFehlzeitenRow() As FehlzeitenRow
            Return CType(Me.NewRow,FehlzeitenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FehlzeitenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FehlzeitenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FehlzeitenRowChangedEvent) Is Nothing) Then
                RaiseEvent FehlzeitenRowChanged(Me, New FehlzeitenRowChangeEvent(CType(e.Row,FehlzeitenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FehlzeitenRowChangingEvent) Is Nothing) Then
                RaiseEvent FehlzeitenRowChanging(Me, New FehlzeitenRowChangeEvent(CType(e.Row,FehlzeitenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FehlzeitenRowDeletedEvent) Is Nothing) Then
                RaiseEvent FehlzeitenRowDeleted(Me, New FehlzeitenRowChangeEvent(CType(e.Row,FehlzeitenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FehlzeitenRowDeletingEvent) Is Nothing) Then
                RaiseEvent FehlzeitenRowDeleting(Me, New FehlzeitenRowChangeEvent(CType(e.Row,FehlzeitenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFehlzeitenRow(ByVal row As FehlzeitenRow)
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
            attribute2.FixedValue = "FehlzeitenDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PersonalstammRow
        Inherits Global.System.Data.DataRow
        
        Private tablePersonalstamm As PersonalstammDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePersonalstamm = CType(Me.Table,PersonalstammDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersNummer() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.PersNummerColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.PersNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorname() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.VornameColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.VornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachname() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.NachnameColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.NachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerklasse() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.SteuerklasseColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.SteuerklasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsdatum() As Date
            Get
                Return CType(Me(Me.tablePersonalstamm.GeburtsdatumColumn),Date)
            End Get
            Set
                Me(Me.tablePersonalstamm.GeburtsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eintritt() As Date
            Get
                Return CType(Me(Me.tablePersonalstamm.EintrittColumn),Date)
            End Get
            Set
                Me(Me.tablePersonalstamm.EintrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kinderfreibetrag() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.KinderfreibetragColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.KinderfreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.FaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minijob() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.MinijobColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.MinijobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirchensteuer() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.KirchensteuerColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.KirchensteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MFreibetrag() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.MFreibetragColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.MFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreibetrag() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.JFreibetragColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.JFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pausteuer() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.PausteuerColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.PausteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gleitzone() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.GleitzoneColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.GleitzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuertage() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.SteuertageColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.SteuertageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gehalt() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.GehaltColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.GehaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einmalbezug() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.EinmalbezugColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.EinmalbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abfindung() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.AbfindungColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jubiläum() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.JubiläumColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.JubiläumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolfd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.NettolfdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.NettolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoeinmal() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.NettoeinmalColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.NettoeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbezug() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.VersorgungsbezugColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.VersorgungsbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Erstbezugsjahr() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.ErstbezugsjahrColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.ErstbezugsjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vbezerstjahr() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.VbezerstjahrColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.VbezerstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonsterstjahr() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SonsterstjahrColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SonsterstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.AbfindungEinmalColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbegeld() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SterbegeldColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SterbegeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstVB() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SonstVBColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SonstVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungVB() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.AbfindungVBColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JubiläumVB() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.JubiläumVBColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.JubiläumVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Austritt() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.AustrittColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.AustrittColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
