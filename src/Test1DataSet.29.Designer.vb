Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LstBeschRow
        Inherits Global.System.Data.DataRow
        
        Private tableLstBesch As LstBeschDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab3() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Gültigab3Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Gültigab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stkl4() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.Stkl4Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.Stkl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab4() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Gültigab4Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Gültigab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei1() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Kifrei1Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Kifrei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab1() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kifreiab1Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kifreiab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei2() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Kifrei2Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Kifrei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab2() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kifreiab2Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kifreiab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei3() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Kifrei3Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Kifrei3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab3() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kifreiab3Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kifreiab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei4() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Kifrei4Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Kifrei4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab4() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kifreiab4Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kifreiab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giltvon() As Date
            Get
                Return CType(Me(Me.tableLstBesch.GiltvonColumn),Date)
            End Get
            Set
                Me(Me.tableLstBesch.GiltvonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giltbis() As Date
            Get
                Return CType(Me(Me.tableLstBesch.GiltbisColumn),Date)
            End Get
            Set
                Me(Me.tableLstBesch.GiltbisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei1() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JFrei1Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JFrei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab1() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JFreiab1Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JFreiab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei2() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JFrei2Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JFrei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab2() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JFreiab2Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JFreiab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei3() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JFrei3Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JFrei3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab3() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JFreiab3Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JFreiab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei4() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JFrei4Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JFrei4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab4() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JFreiab4Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JFreiab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu1() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JHinzu1Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab1() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JHinzuab1Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzuab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu2() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JHinzu2Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab2() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JHinzuab2Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzuab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu3() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JHinzu3Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab3() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JHinzuab3Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzuab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu4() As Integer
            Get
                Return CType(Me(Me.tableLstBesch.JHinzu4Column),Integer)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab4() As Date
            Get
                Return CType(Me(Me.tableLstBesch.JHinzuab4Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.JHinzuab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche1() As String
            Get
                Return CType(Me(Me.tableLstBesch.Kirche1Column),String)
            End Get
            Set
                Me(Me.tableLstBesch.Kirche1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab1() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kircheab1Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kircheab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche2() As String
            Get
                Return CType(Me(Me.tableLstBesch.Kirche2Column),String)
            End Get
            Set
                Me(Me.tableLstBesch.Kirche2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab2() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kircheab2Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kircheab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche3() As String
            Get
                Return CType(Me(Me.tableLstBesch.Kirche3Column),String)
            End Get
            Set
                Me(Me.tableLstBesch.Kirche3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab3() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kircheab3Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kircheab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche4() As String
            Get
                Return CType(Me(Me.tableLstBesch.Kirche4Column),String)
            End Get
            Set
                Me(Me.tableLstBesch.Kirche4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab4() As Date
            Get
                Return CType(Me(Me.tableLstBesch.Kircheab4Column),Date)
            End Get
            Set
                Me(Me.tableLstBesch.Kircheab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor1() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Faktor1Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Faktor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor2() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Faktor2Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Faktor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor3() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Faktor3Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Faktor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor4() As Double
            Get
                Return CType(Me(Me.tableLstBesch.Faktor4Column),Double)
            End Get
            Set
                Me(Me.tableLstBesch.Faktor4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonalstammRow() As PersonalstammRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Personalstamm_LstBesch")),PersonalstammRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Personalstamm_LstBesch"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReportLstBeschRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportLstBesch As ReportLstBeschDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportLstBesch = CType(Me.Table,ReportLstBeschDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Persnr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.PersnrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persnr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.PersnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LktoID() As Integer
            Get
                Return CType(Me(Me.tableReportLstBesch.LktoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableReportLstBesch.LktoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.VornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorname in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.VornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachname() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.NachnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachname in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.NachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.SteuerbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuerbrutto in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.SteuerbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lohnsteuer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.LohnsteuerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Lohnsteuer in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.LohnsteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Expr1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stkl1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Stkl1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stkl1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Stkl1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Gültigab1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gültigab1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Gültigab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stkl2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Stkl2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stkl2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Stkl2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Gültigab2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gültigab2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Gültigab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stkl3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Stkl3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stkl3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Stkl3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Gültigab3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gültigab3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Gültigab3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
