Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettolfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sachbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SachbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sachbezug in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SachbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaub() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LFZUrlaubColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZUrlaub in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LFZUrlaubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrank() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LFZKrankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZKrank in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LFZKrankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LFZFeiertagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZFeiertag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LFZFeiertagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pension() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PensionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pension in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Urlgeld() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.UrlgeldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Urlgeld in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.UrlgeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einmalbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.EinmalbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einmalbezug in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.EinmalbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Urlabgeltung() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.UrlabgeltungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Urlabgeltung in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.UrlabgeltungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SachbezugEinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SachbezugEinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SachbezugEinmal in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SachbezugEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weihngeld() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.WeihngeldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Weihngeld in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.WeihngeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoeinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettoeinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettoeinmal in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettoeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abfindung() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AbfindungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abfindung in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AbfindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jubiläum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JubiläumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jubiläum in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JubiläumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonntagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonntag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonntagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FeiertagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feiertag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FeiertagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nacht() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NachtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nacht in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NachtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettoeinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettoein in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoaus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NettoausColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettoaus in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NettoausColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VWLAG() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VWLAGColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VWLAG in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VWLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Üleiter() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜleiterColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Üleiter in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜleiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZahlungSTSVFrei() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ZahlungSTSVFreiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZahlungSTSVFrei in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ZahlungSTSVFreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VWLAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VWLANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VWLAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VWLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FahrgeldPfl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FahrgeldPflColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FahrgeldPfl in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FahrgeldPflColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTicketPfl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JobTicketPflColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JobTicketPfl in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JobTicketPflColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StdlStunden() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.StdlStundenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StdlStunden in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.StdlStundenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StdlFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.StdlFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StdlFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.StdlFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StdlBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.StdlBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StdlBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.StdlBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitZStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitZStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitZStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitZFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitZFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitZFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitZBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitZBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitZBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZProzent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ÜzeitZProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ÜzeitZProzent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ÜzeitZProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonntagStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonntagStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonntagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonntagFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonntagFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonntagFaktorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
