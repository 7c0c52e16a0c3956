Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDLSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagProzent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonntagProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonntagProzent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonntagProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonntagBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonntagBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonntagBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Std() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Sonntag1StdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonntag1Std in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Sonntag1StdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Sonntag1FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonntag1Faktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Sonntag1FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Prozent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Sonntag1ProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonntag1Prozent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Sonntag1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Betrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Sonntag1BetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonntag1Betrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Sonntag1BetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FeiertagStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FeiertagStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FeiertagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FeiertagFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FeiertagFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FeiertagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagProzent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FeiertagProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FeiertagProzent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FeiertagProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FeiertagBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FeiertagBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FeiertagBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Std() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Feiertag1StdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feiertag1Std in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Feiertag1StdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Feiertag1FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feiertag1Faktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Feiertag1FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Prozent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Feiertag1ProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feiertag1Prozent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Feiertag1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Betrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.Feiertag1BetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Feiertag1Betrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.Feiertag1BetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NachtStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NachtStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NachtFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NachtFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtProzent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NachtProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtProzent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NachtProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtBetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.NachtBetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte NachtBetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.NachtBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubStd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LFZUrlaubStdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZUrlaubStd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LFZUrlaubStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LFZUrlaubFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZUrlaubFaktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LFZUrlaubFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Monat() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.MonatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Monat in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.MonatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirchensteuer() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KirchensteuerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirchensteuer in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KirchensteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LktoID() As Integer
            Get
                Return CType(Me(Me.tableReportDLS.LktoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableReportDLS.LktoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gleitzone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.GleitzoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gleitzone in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.GleitzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pausteuer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PausteuerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pausteuer in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PausteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VersorgungsbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbezug in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VersorgungsbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Erstbezugsjahr() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.ErstbezugsjahrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstbezugsjahr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.ErstbezugsjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vbezerstjahr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VbezerstjahrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vbezerstjahr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VbezerstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonsterstjahr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonsterstjahrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonsterstjahr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonsterstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbegeld() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SterbegeldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sterbegeld in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SterbegeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SonstVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonstVB in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SonstVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AbfindungVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungVB in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AbfindungVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JubiläumVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JubiläumVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JubiläumVB in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JubiläumVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuerbruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuerbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuerbruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuerbruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoLfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VersorgungsbruttoLfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoLfd in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VersorgungsbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoEin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VersorgungsbruttoEinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoEin in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VersorgungsbruttoEinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
