Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportRow
        Inherits Global.System.Data.DataRow
        
        Private tableReport As ReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoeinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettoeinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettoeinmal in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettoeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.VersorgungsbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbezug in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VersorgungsbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AbfindungEinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungEinmal in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbegeld() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SterbegeldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sterbegeld in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SterbegeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SonstVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonstVB in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SonstVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.AbfindungVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungVB in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.AbfindungVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JubiläumVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.JubiläumVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JubiläumVB in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.JubiläumVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SteuerbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuerbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SteuerbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.VersorgungsbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbrutto in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VersorgungsbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lohnsteuer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.LohnsteuerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Lohnsteuer in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LohnsteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SteuerbruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SteuerbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SteuerbruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SteuerbruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SteuerbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoMehr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SteuerbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.VersorgungsbruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VersorgungsbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.VersorgungsbruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VersorgungsbruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.VersorgungsbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoMehr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.VersorgungsbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettobruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettobruttoLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettobruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettobruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettobruttoEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettobruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.LohnsteuerLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LohnsteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.LohnsteuerEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LohnsteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.LohnsteuerMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerMehr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.LohnsteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerGes() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KirchensteuerGesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerGes in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KirchensteuerGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KirchensteuerLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KirchensteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KirchensteuerEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KirchensteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.KirchensteuerMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KirchensteuerMehr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.KirchensteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Solizuschlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SolizuschlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Solizuschlag in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SolizuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SolizuschlagLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SolizuschlagLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SolizuschlagEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SolizuschlagEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.SolizuschlagMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagMehr in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.SolizuschlagMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAN in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerANLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerANLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerANLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerANEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerANEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerANEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAG in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerAGLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAGLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerAGLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.PausteuerAGEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAGEin in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.PausteuerAGEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolohn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettolohnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettolohn in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettolohnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReport.NettolohnLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NettolohnLfd in Tabelle Report ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport.NettolohnLfdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
