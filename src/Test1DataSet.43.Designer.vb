Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettobruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettobruttoLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettobruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettobruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettobruttoEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettobruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LohnsteuerLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LohnsteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LohnsteuerEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LohnsteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerGes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KirchensteuerGesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerGes in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KirchensteuerGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KirchensteuerLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KirchensteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KirchensteuerEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KirchensteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KirchensteuerMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KirchensteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SolizuschlagLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SolizuschlagLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SolizuschlagEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SolizuschlagEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerANLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerANLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerANLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerANEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerANEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerANEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerAGLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAGLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerAGLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerAGEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAGEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerAGEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolohn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettolohnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettolohn in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettolohnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettolohnLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettolohnLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettolohnLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettolohnEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettolohnEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettolohnEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzGes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.InsolvenzGesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzGes in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.InsolvenzGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.InsolvenzLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.InsolvenzLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.InsolvenzEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.InsolvenzEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeKV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.BgruppeKVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeKV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.BgruppeKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeAV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.BgruppeAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeAV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.BgruppeAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppePV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.BgruppePVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppePV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.BgruppePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivateKV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PrivateKVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PrivateKV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PrivateKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivatePV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PrivatePVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PrivatePV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PrivatePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschuss() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AGZuschussColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschuss in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AGZuschussColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BBGOst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.BBGOstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BBGOst in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.BBGOstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GleitzoneRV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.GleitzoneRVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GleitzoneRV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.GleitzoneRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SVTage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SVTageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SVTage in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SVTageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVBrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVBrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBruttolfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBruttoein in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.RVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBruttolfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.RVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.RVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBruttoein in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.RVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVBruttolfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AVBruttolfdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
