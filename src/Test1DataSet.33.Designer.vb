Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettolohnEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettolohnEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettolohnEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzGes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.InsolvenzGesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzGes in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.InsolvenzGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.InsolvenzLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.InsolvenzLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.InsolvenzEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte InsolvenzEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.InsolvenzEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeKV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BgruppeKVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeKV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BgruppeKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeRV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BgruppeRVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeRV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BgruppeRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeAV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BgruppeAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeAV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BgruppeAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppePV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport.BgruppePVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppePV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BgruppePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivateKV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PrivateKVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PrivateKV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PrivateKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivatePV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PrivatePVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PrivatePV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PrivatePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschuss() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.AGZuschussColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschuss in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AGZuschussColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVZuschlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVZuschlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVZuschlag in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVZuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVSachsen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVSachsenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVSachsen in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVSachsenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BBGOst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.BBGOstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BBGOst in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.BBGOstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GleitzoneRV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReport.GleitzoneRVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GleitzoneRV in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.GleitzoneRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SVTage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReport.SVTageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SVTage in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SVTageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVBrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVBrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBruttolfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVBruttoein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBruttolfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBruttoein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVBruttolfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVBruttoein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBruttolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVBruttolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVBruttolfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBruttoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVBruttoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVBruttoein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVGleitbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVGleitbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVGleitbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVGleitbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVGleitbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVGleitbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVGleitbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AVGleitbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVGleitbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVGleitbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PVGleitbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVGleitbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANant in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANantlfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVANantlfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANantlfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANantein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KVANanteinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANantein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KVANanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVANant in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANantlfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVANantlfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVANantlfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANantein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.RVANanteinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVANantein in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.RVANanteinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
