Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FahrgeldPVAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FahrgeldPVAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FahrgeldPVAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FahrgeldPVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FahrgeldPVAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FahrgeldPVANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FahrgeldPVAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FahrgeldPVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTicketPVAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JobTicketPVAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JobTicketPVAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JobTicketPVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTicketPVAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JobTicketPVANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JobTicketPVAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JobTicketPVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mutterschutz() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.MutterschutzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mutterschutz in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.MutterschutzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AbfindungEinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungEinmal in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Haushalt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.HaushaltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Haushalt in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.HaushaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verpflegung() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VerpflegungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Verpflegung in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VerpflegungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.RVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVANant in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.RVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.RVAGantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVAGant in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.RVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKVFreiw() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AGZuschKVFreiwColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschKVFreiw in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AGZuschKVFreiwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKVPrivat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AGZuschKVPrivatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschKVPrivat in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AGZuschKVPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschPV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AGZuschPVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AGZuschPV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AGZuschPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANant in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVANant in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANant() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PVANantColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVANant in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mvp() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.MvpColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mvp in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.MvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AushilfePVAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AushilfePVAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AushilfePVAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AushilfePVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AushilfePVAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AushilfePVANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AushilfePVAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AushilfePVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ErhBeihilfePVANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ErhBeihilfePVAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ErhBeihilfePVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ErhBeihilfePVAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ErhBeihilfePVAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ErhBeihilfePVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauLstAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauLstAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauLstAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauLstAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauSoliAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauSoliAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauSoliAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauSoliAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauKiStAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauKiStAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauKiStAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauKiStAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauLstAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauLstANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauLstAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauLstANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauSoliAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauSoliANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauSoliAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauSoliANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauKiStAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PauKiStANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauKiStAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PauKiStANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PausteuerAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuertage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuertageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuertage in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuertageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.RVBruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVBrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.RVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKSaarBeitrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AKSaarBeitragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKSaarBeitrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AKSaarBeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKBremenBeitrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AKBremenBeitragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBremenBeitrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AKBremenBeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Auszahlung() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AuszahlungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auszahlung in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AuszahlungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gehalt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.GehaltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gehalt in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.GehaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zulage() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ZulageColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zulage in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ZulageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provision() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ProvisionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Provision in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ProvisionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
