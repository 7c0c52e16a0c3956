Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportLstBeschRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Expr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Expr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Finanzamt() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.FinanzamtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Finanzamt in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.FinanzamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FiamtNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.FiamtNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FiamtNr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.FiamtNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giltvon() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.GiltvonColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Giltvon in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.GiltvonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giltbis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.GiltbisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Giltbis in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.GiltbisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mvp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.MvpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mvp in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.MvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKVPrivat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AGZuschKVPrivatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschKVPrivat in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AGZuschKVPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKVFreiw() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AGZuschKVFreiwColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschKVFreiw in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AGZuschKVFreiwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFrei1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFrei1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFrei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFreiab1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreiab1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFreiab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFrei2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFrei2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFrei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFreiab2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreiab2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFreiab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFrei3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFrei3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFrei3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFreiab3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreiab3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFreiab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFrei4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFrei4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFrei4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFrei4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreiab4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JFreiab4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreiab4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JFreiab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzu1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzu1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzuab1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzuab1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzuab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzu2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzu2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzuab2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzuab2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzuab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzu3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzu3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzu4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzu4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzu4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzu4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzuab3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzuab3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzuab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JHinzuab4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.JHinzuab4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JHinzuab4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.JHinzuab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kirche1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirche1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kirche1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kircheab1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kircheab1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kircheab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kirche2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirche2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kirche2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kircheab2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kircheab2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kircheab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche3() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kirche3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirche3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kirche3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kircheab3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kircheab3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kircheab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirche4() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kirche4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirche4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kirche4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kircheab4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kircheab4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kircheab4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kircheab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Faktor1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Faktor1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Faktor2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Faktor2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Faktor3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Faktor3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Faktor4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Faktor4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
