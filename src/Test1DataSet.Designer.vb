'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Test1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePersonalstamm As PersonalstammDataTable
    
    Private tableLohnkonto As LohnkontoDataTable
    
    Private tableFirmenstamm As FirmenstammDataTable
    
    Private tableKKstamm As KKstammDataTable
    
    Private tableBnachweis As BnachweisDataTable
    
    Private tableReportSV As ReportSVDataTable
    
    Private tableLstBesch As LstBeschDataTable
    
    Private tableReportLstBesch As ReportLstBeschDataTable
    
    Private tableJahr As JahrDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableMonatJahr As MonatJahrDataTable
    
    Private tableReportDLS As ReportDLSDataTable
    
    Private tableFehlzeiten As FehlzeitenDataTable
    
    Private relationFK_Personalstamm_Lohnkonto As Global.System.Data.DataRelation
    
    Private relationFK_Personalstamm_Bnachweis As Global.System.Data.DataRelation
    
    Private relationFK_Personalstamm_LstBesch As Global.System.Data.DataRelation
    
    Private relationFK_Personalstamm_Fehlzeiten As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Personalstamm")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalstammDataTable(ds.Tables("Personalstamm")))
            End If
            If (Not (ds.Tables("Lohnkonto")) Is Nothing) Then
                MyBase.Tables.Add(New LohnkontoDataTable(ds.Tables("Lohnkonto")))
            End If
            If (Not (ds.Tables("Firmenstamm")) Is Nothing) Then
                MyBase.Tables.Add(New FirmenstammDataTable(ds.Tables("Firmenstamm")))
            End If
            If (Not (ds.Tables("KKstamm")) Is Nothing) Then
                MyBase.Tables.Add(New KKstammDataTable(ds.Tables("KKstamm")))
            End If
            If (Not (ds.Tables("Bnachweis")) Is Nothing) Then
                MyBase.Tables.Add(New BnachweisDataTable(ds.Tables("Bnachweis")))
            End If
            If (Not (ds.Tables("ReportSV")) Is Nothing) Then
                MyBase.Tables.Add(New ReportSVDataTable(ds.Tables("ReportSV")))
            End If
            If (Not (ds.Tables("LstBesch")) Is Nothing) Then
                MyBase.Tables.Add(New LstBeschDataTable(ds.Tables("LstBesch")))
            End If
            If (Not (ds.Tables("ReportLstBesch")) Is Nothing) Then
                MyBase.Tables.Add(New ReportLstBeschDataTable(ds.Tables("ReportLstBesch")))
            End If
            If (Not (ds.Tables("Jahr")) Is Nothing) Then
                MyBase.Tables.Add(New JahrDataTable(ds.Tables("Jahr")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("MonatJahr")) Is Nothing) Then
                MyBase.Tables.Add(New MonatJahrDataTable(ds.Tables("MonatJahr")))
            End If
            If (Not (ds.Tables("ReportDLS")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDLSDataTable(ds.Tables("ReportDLS")))
            End If
            If (Not (ds.Tables("Fehlzeiten")) Is Nothing) Then
                MyBase.Tables.Add(New FehlzeitenDataTable(ds.Tables("Fehlzeiten")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personalstamm() As PersonalstammDataTable
        Get
            Return Me.tablePersonalstamm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lohnkonto() As LohnkontoDataTable
        Get
            Return Me.tableLohnkonto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Firmenstamm() As FirmenstammDataTable
        Get
            Return Me.tableFirmenstamm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KKstamm() As KKstammDataTable
        Get
            Return Me.tableKKstamm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bnachweis() As BnachweisDataTable
        Get
            Return Me.tableBnachweis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportSV() As ReportSVDataTable
        Get
            Return Me.tableReportSV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LstBesch() As LstBeschDataTable
        Get
            Return Me.tableLstBesch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportLstBesch() As ReportLstBeschDataTable
        Get
            Return Me.tableReportLstBesch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Jahr() As JahrDataTable
        Get
            Return Me.tableJahr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonatJahr() As MonatJahrDataTable
        Get
            Return Me.tableMonatJahr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReportDLS() As ReportDLSDataTable
        Get
            Return Me.tableReportDLS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fehlzeiten() As FehlzeitenDataTable
        Get
            Return Me.tableFehlzeiten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Test1DataSet = CType(MyBase.Clone,Test1DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Personalstamm")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalstammDataTable(ds.Tables("Personalstamm")))
            End If
            If (Not (ds.Tables("Lohnkonto")) Is Nothing) Then
                MyBase.Tables.Add(New LohnkontoDataTable(ds.Tables("Lohnkonto")))
            End If
            If (Not (ds.Tables("Firmenstamm")) Is Nothing) Then
                MyBase.Tables.Add(New FirmenstammDataTable(ds.Tables("Firmenstamm")))
            End If
            If (Not (ds.Tables("KKstamm")) Is Nothing) Then
                MyBase.Tables.Add(New KKstammDataTable(ds.Tables("KKstamm")))
            End If
            If (Not (ds.Tables("Bnachweis")) Is Nothing) Then
                MyBase.Tables.Add(New BnachweisDataTable(ds.Tables("Bnachweis")))
            End If
            If (Not (ds.Tables("ReportSV")) Is Nothing) Then
                MyBase.Tables.Add(New ReportSVDataTable(ds.Tables("ReportSV")))
            End If
            If (Not (ds.Tables("LstBesch")) Is Nothing) Then
                MyBase.Tables.Add(New LstBeschDataTable(ds.Tables("LstBesch")))
            End If
            If (Not (ds.Tables("ReportLstBesch")) Is Nothing) Then
                MyBase.Tables.Add(New ReportLstBeschDataTable(ds.Tables("ReportLstBesch")))
            End If
            If (Not (ds.Tables("Jahr")) Is Nothing) Then
                MyBase.Tables.Add(New JahrDataTable(ds.Tables("Jahr")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("MonatJahr")) Is Nothing) Then
                MyBase.Tables.Add(New MonatJahrDataTable(ds.Tables("MonatJahr")))
            End If
            If (Not (ds.Tables("ReportDLS")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDLSDataTable(ds.Tables("ReportDLS")))
            End If
            If (Not (ds.Tables("Fehlzeiten")) Is Nothing) Then
                MyBase.Tables.Add(New FehlzeitenDataTable(ds.Tables("Fehlzeiten")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePersonalstamm = CType(MyBase.Tables("Personalstamm"),PersonalstammDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonalstamm) Is Nothing) Then
                Me.tablePersonalstamm.InitVars
            End If
        End If
        Me.tableLohnkonto = CType(MyBase.Tables("Lohnkonto"),LohnkontoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLohnkonto) Is Nothing) Then
                Me.tableLohnkonto.InitVars
            End If
        End If
        Me.tableFirmenstamm = CType(MyBase.Tables("Firmenstamm"),FirmenstammDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirmenstamm) Is Nothing) Then
                Me.tableFirmenstamm.InitVars
            End If
        End If
        Me.tableKKstamm = CType(MyBase.Tables("KKstamm"),KKstammDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKKstamm) Is Nothing) Then
                Me.tableKKstamm.InitVars
            End If
        End If
        Me.tableBnachweis = CType(MyBase.Tables("Bnachweis"),BnachweisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBnachweis) Is Nothing) Then
                Me.tableBnachweis.InitVars
            End If
        End If
        Me.tableReportSV = CType(MyBase.Tables("ReportSV"),ReportSVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportSV) Is Nothing) Then
                Me.tableReportSV.InitVars
            End If
        End If
        Me.tableLstBesch = CType(MyBase.Tables("LstBesch"),LstBeschDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLstBesch) Is Nothing) Then
                Me.tableLstBesch.InitVars
            End If
        End If
        Me.tableReportLstBesch = CType(MyBase.Tables("ReportLstBesch"),ReportLstBeschDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportLstBesch) Is Nothing) Then
                Me.tableReportLstBesch.InitVars
            End If
        End If
        Me.tableJahr = CType(MyBase.Tables("Jahr"),JahrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJahr) Is Nothing) Then
                Me.tableJahr.InitVars
            End If
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tableMonatJahr = CType(MyBase.Tables("MonatJahr"),MonatJahrDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonatJahr) Is Nothing) Then
                Me.tableMonatJahr.InitVars
            End If
        End If
        Me.tableReportDLS = CType(MyBase.Tables("ReportDLS"),ReportDLSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReportDLS) Is Nothing) Then
                Me.tableReportDLS.InitVars
            End If
        End If
        Me.tableFehlzeiten = CType(MyBase.Tables("Fehlzeiten"),FehlzeitenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFehlzeiten) Is Nothing) Then
                Me.tableFehlzeiten.InitVars
            End If
        End If
        Me.relationFK_Personalstamm_Lohnkonto = Me.Relations("FK_Personalstamm_Lohnkonto")
        Me.relationFK_Personalstamm_Bnachweis = Me.Relations("FK_Personalstamm_Bnachweis")
        Me.relationFK_Personalstamm_LstBesch = Me.Relations("FK_Personalstamm_LstBesch")
        Me.relationFK_Personalstamm_Fehlzeiten = Me.Relations("FK_Personalstamm_Fehlzeiten")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Test1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Test1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePersonalstamm = New PersonalstammDataTable()
        MyBase.Tables.Add(Me.tablePersonalstamm)
        Me.tableLohnkonto = New LohnkontoDataTable()
        MyBase.Tables.Add(Me.tableLohnkonto)
        Me.tableFirmenstamm = New FirmenstammDataTable()
        MyBase.Tables.Add(Me.tableFirmenstamm)
        Me.tableKKstamm = New KKstammDataTable()
        MyBase.Tables.Add(Me.tableKKstamm)
        Me.tableBnachweis = New BnachweisDataTable()
        MyBase.Tables.Add(Me.tableBnachweis)
        Me.tableReportSV = New ReportSVDataTable()
        MyBase.Tables.Add(Me.tableReportSV)
        Me.tableLstBesch = New LstBeschDataTable()
        MyBase.Tables.Add(Me.tableLstBesch)
        Me.tableReportLstBesch = New ReportLstBeschDataTable()
        MyBase.Tables.Add(Me.tableReportLstBesch)
        Me.tableJahr = New JahrDataTable()
        MyBase.Tables.Add(Me.tableJahr)
        Me.tableReport = New ReportDataTable()
        MyBase.Tables.Add(Me.tableReport)
        Me.tableMonatJahr = New MonatJahrDataTable()
        MyBase.Tables.Add(Me.tableMonatJahr)
        Me.tableReportDLS = New ReportDLSDataTable()
        MyBase.Tables.Add(Me.tableReportDLS)
        Me.tableFehlzeiten = New FehlzeitenDataTable()
        MyBase.Tables.Add(Me.tableFehlzeiten)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Personalstamm_Lohnkonto", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableLohnkonto.PersnrColumn})
        Me.tableLohnkonto.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Personalstamm_Bnachweis", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableBnachweis.PersnrColumn})
        Me.tableBnachweis.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Personalstamm_LstBesch", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableLstBesch.PersnrColumn})
        Me.tableLstBesch.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_Personalstamm_Fehlzeiten", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableFehlzeiten.PersnrColumn})
        Me.tableFehlzeiten.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_Personalstamm_Lohnkonto = New Global.System.Data.DataRelation("FK_Personalstamm_Lohnkonto", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableLohnkonto.PersnrColumn}, false)
        Me.Relations.Add(Me.relationFK_Personalstamm_Lohnkonto)
        Me.relationFK_Personalstamm_Bnachweis = New Global.System.Data.DataRelation("FK_Personalstamm_Bnachweis", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableBnachweis.PersnrColumn}, false)
        Me.Relations.Add(Me.relationFK_Personalstamm_Bnachweis)
        Me.relationFK_Personalstamm_LstBesch = New Global.System.Data.DataRelation("FK_Personalstamm_LstBesch", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableLstBesch.PersnrColumn}, false)
        Me.Relations.Add(Me.relationFK_Personalstamm_LstBesch)
        Me.relationFK_Personalstamm_Fehlzeiten = New Global.System.Data.DataRelation("FK_Personalstamm_Fehlzeiten", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableFehlzeiten.PersnrColumn}, false)
        Me.Relations.Add(Me.relationFK_Personalstamm_Fehlzeiten)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePersonalstamm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLohnkonto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFirmenstamm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKKstamm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBnachweis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReportSV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLstBesch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReportLstBesch() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeJahr() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReport() As Boolean
        Return false
    End Function
    
End Class
