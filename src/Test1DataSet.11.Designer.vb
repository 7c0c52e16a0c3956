Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LstBeschDataTable
        Inherits Global.System.Data.TypedTableBase(Of LstBeschRow)
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnLstID As Global.System.Data.DataColumn
        
        Private columnStkl1 As Global.System.Data.DataColumn
        
        Private columnGültigab1 As Global.System.Data.DataColumn
        
        Private columnStkl2 As Global.System.Data.DataColumn
        
        Private columnGültigab2 As Global.System.Data.DataColumn
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnStkl3 As Global.System.Data.DataColumn
        
        Private columnGültigab3 As Global.System.Data.DataColumn
        
        Private columnStkl4 As Global.System.Data.DataColumn
        
        Private columnGültigab4 As Global.System.Data.DataColumn
        
        Private columnKifrei1 As Global.System.Data.DataColumn
        
        Private columnKifreiab1 As Global.System.Data.DataColumn
        
        Private columnKifrei2 As Global.System.Data.DataColumn
        
        Private columnKifreiab2 As Global.System.Data.DataColumn
        
        Private columnKifrei3 As Global.System.Data.DataColumn
        
        Private columnKifreiab3 As Global.System.Data.DataColumn
        
        Private columnKifrei4 As Global.System.Data.DataColumn
        
        Private columnKifreiab4 As Global.System.Data.DataColumn
        
        Private columnGiltvon As Global.System.Data.DataColumn
        
        Private columnGiltbis As Global.System.Data.DataColumn
        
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
        
        Private columnJHinzuab3 As Global.System.Data.DataColumn
        
        Private columnJHinzu4 As Global.System.Data.DataColumn
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifrei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifrei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifreiab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifreiab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifrei3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifrei3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifreiab3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifreiab3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifrei4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifrei4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kifreiab4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKifreiab4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiltvonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiltvon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GiltbisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiltbis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFrei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFrei1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreiab1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreiab1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFrei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFrei2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreiab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreiab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFrei3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFrei3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreiab3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreiab3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFrei4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFrei4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreiab4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreiab4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzu1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzu1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzuab1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzuab1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzu2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzu2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzuab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzuab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzu3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzu3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzuab3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzuab3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzu4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzu4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JHinzuab4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJHinzuab4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kirche1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirche1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kircheab1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKircheab1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kirche2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirche2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kircheab2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKircheab2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kirche3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirche3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kircheab3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKircheab3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kirche4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirche4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kircheab4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKircheab4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Faktor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Faktor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Faktor3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Faktor4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LstBeschRow
            Get
                Return CType(Me.Rows(index),LstBeschRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LstBeschRowChanging As LstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LstBeschRowChanged As LstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LstBeschRowDeleting As LstBeschRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LstBeschRowDeleted As LstBeschRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLstBeschRow(ByVal row As LstBeschRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLstBeschRow( _
                    ByVal Jahr As Integer,  _
                    ByVal Stkl1 As Integer,  _
                    ByVal Gültigab1 As Date,  _
                    ByVal Stkl2 As Integer,  _
                    ByVal Gültigab2 As Date,  _
                    ByVal parentPersonalstammRowByFK_Personalstamm_LstBesch As PersonalstammRow,  _
                    ByVal Stkl3 As Integer,  _
                    ByVal Gültigab3 As Date,  _
                    ByVal Stkl4 As Integer,  _
                    ByVal Gültigab4 As Date,  _
                    ByVal Kifrei1 As Double,  _
                    ByVal Kifreiab1 As Date,  _
                    ByVal Kifrei2 As Double,  _
                    ByVal Kifreiab2 As Date,  _
                    ByVal Kifrei3 As Double,  _
                    ByVal Kifreiab3 As Date,  _
                    ByVal Kifrei4 As Double,  _
                    ByVal Kifreiab4 As Date,  _
                    ByVal Giltvon As Date,  _
                    ByVal Giltbis As Date,  _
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
                    ByVal JHinzuab3 As Date,  _
                    ByVal JHinzu4 As Integer,  _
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
                    ByVal Faktor4 As Double) As LstBeschRow
            Dim rowLstBeschRow As LstBeschRow = CType(Me.NewRow,LstBeschRow)
            Dim columnValuesArray() As Object = New Object() {Jahr, Nothing, Stkl1, Gültigab1, Stkl2, Gültigab2, Nothing, Stkl3, Gültigab3, Stkl4, Gültigab4, Kifrei1, Kifreiab1, Kifrei2, Kifreiab2, Kifrei3, Kifreiab3, Kifrei4, Kifreiab4, Giltvon, Giltbis, JFrei1, JFreiab1, JFrei2, JFreiab2, JFrei3, JFreiab3, JFrei4, JFreiab4, JHinzu1, JHinzuab1, JHinzu2, JHinzuab2, JHinzu3, JHinzuab3, JHinzu4, JHinzuab4, Kirche1, Kircheab1, Kirche2, Kircheab2, Kirche3, Kircheab3, Kirche4, Kircheab4, Faktor1, Faktor2, Faktor3, Faktor4}
            If (Not (parentPersonalstammRowByFK_Personalstamm_LstBesch) Is Nothing) Then
                columnValuesArray(6) = parentPersonalstammRowByFK_Personalstamm_LstBesch(0)
            End If
            rowLstBeschRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLstBeschRow)
            Return rowLstBeschRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLstID(ByVal LstID As Integer) As LstBeschRow
            Return CType(Me.Rows.Find(New Object() {LstID}),LstBeschRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LstBeschDataTable = CType(MyBase.Clone,LstBeschDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LstBeschDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnLstID = MyBase.Columns("LstID")
            Me.columnStkl1 = MyBase.Columns("Stkl1")
            Me.columnGültigab1 = MyBase.Columns("Gültigab1")
            Me.columnStkl2 = MyBase.Columns("Stkl2")
            Me.columnGültigab2 = MyBase.Columns("Gültigab2")
            Me.columnPersnr = MyBase.Columns("Persnr")
            Me.columnStkl3 = MyBase.Columns("Stkl3")
            Me.columnGültigab3 = MyBase.Columns("Gültigab3")
            Me.columnStkl4 = MyBase.Columns("Stkl4")
            Me.columnGültigab4 = MyBase.Columns("Gültigab4")
            Me.columnKifrei1 = MyBase.Columns("Kifrei1")
            Me.columnKifreiab1 = MyBase.Columns("Kifreiab1")
            Me.columnKifrei2 = MyBase.Columns("Kifrei2")
            Me.columnKifreiab2 = MyBase.Columns("Kifreiab2")
            Me.columnKifrei3 = MyBase.Columns("Kifrei3")
            Me.columnKifreiab3 = MyBase.Columns("Kifreiab3")
            Me.columnKifrei4 = MyBase.Columns("Kifrei4")
            Me.columnKifreiab4 = MyBase.Columns("Kifreiab4")
            Me.columnGiltvon = MyBase.Columns("Giltvon")
            Me.columnGiltbis = MyBase.Columns("Giltbis")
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
            Me.columnJHinzuab3 = MyBase.Columns("JHinzuab3")
            Me.columnJHinzu4 = MyBase.Columns("JHinzu4")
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
        End Sub
        
    End Class
    
End Class
