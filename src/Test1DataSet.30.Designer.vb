Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportLstBeschRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stkl4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Stkl4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stkl4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Stkl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gültigab4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Gültigab4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gültigab4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Gültigab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.VersorgungsbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbrutto in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.VersorgungsbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.SteuerbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.SteuerbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.VersorgungsbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.VersorgungsbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.LohnsteuerMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.LohnsteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Solizuschlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.SolizuschlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Solizuschlag in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.SolizuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.SolizuschlagMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.SolizuschlagMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AbfindungEinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungEinmal in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.RVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVANant in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.RVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.RVAGantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVAGant in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.RVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AGZuschKVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschKV in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AGZuschKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschPV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AGZuschPVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschPV in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AGZuschPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrwKV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.FrwKVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FrwKV in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.FrwKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrwPV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.FrwPVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FrwPV in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.FrwPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.KVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANant in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.KVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.AVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVANant in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.AVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.PVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVANant in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.PVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.KiStANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStAN in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.KiStANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStEhe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.KiStEheColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStEhe in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.KiStEheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KistANMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.KistANMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KistANMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.KistANMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KistEheMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.KistEheMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KistEheMehr in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.KistEheMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.SteuerIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerID in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.SteuerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.GeburtsdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsdatum in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.GeburtsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifrei1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifrei1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifrei1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifreiab1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifreiab1 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifreiab1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifrei2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifrei2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifrei2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifreiab2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifreiab2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifreiab2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifrei3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifrei3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifrei3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifreiab3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifreiab3 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifreiab3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifrei4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifrei4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifrei4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifrei4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kifreiab4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Kifreiab4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kifreiab4 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Kifreiab4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firmenname() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.FirmennameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Firmenname in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.FirmennameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportLstBesch.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr2 in Tabelle ReportLstBesch ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportLstBesch.Expr2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
