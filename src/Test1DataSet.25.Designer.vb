Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AushilfePVAG() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.AushilfePVAGColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.AushilfePVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AushilfePVAN() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.AushilfePVANColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.AushilfePVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SachbezugEinmal() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SachbezugEinmalColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SachbezugEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜzeitStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜzeitStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜzeitFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜzeitFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜzeitZStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜzeitZStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜzeitZFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜzeitZFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ÜzeitZProzent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜzeitZProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜzeitZProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SonntagStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SonntagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SonntagFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SonntagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonntagProzent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.SonntagProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.SonntagProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Std() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Sonntag1StdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Sonntag1StdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Faktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Sonntag1FaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Sonntag1FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonntag1Prozent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Sonntag1ProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Sonntag1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.FeiertagStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.FeiertagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.FeiertagFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.FeiertagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeiertagProzent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.FeiertagProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.FeiertagProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Std() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Feiertag1StdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Feiertag1StdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Faktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Feiertag1FaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Feiertag1FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Feiertag1Prozent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Feiertag1ProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Feiertag1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.NachtStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.NachtStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.NachtFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.NachtFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NachtProzent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.NachtProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.NachtProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nacht1Std() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Nacht1StdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Nacht1StdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nacht1Faktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Nacht1FaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Nacht1FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nacht1Prozent() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.Nacht1ProzentColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.Nacht1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Üleiter() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ÜleiterColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ÜleiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKSaar() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.AKSaarColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.AKSaarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKBremen() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.AKBremenColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.AKBremenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAN() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ErhBeihilfePVANColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ErhBeihilfePVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAG() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ErhBeihilfePVAGColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ErhBeihilfePVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZahlungSTSVFrei() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.ZahlungSTSVFreiColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.ZahlungSTSVFreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Urlabgeltung() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.UrlabgeltungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Urlabgeltung in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.UrlabgeltungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaub() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.LFZUrlaubColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZUrlaub in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZUrlaubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrank() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.LFZKrankColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZKrank in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZKrankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertag() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.LFZFeiertagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFZFeiertag in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZFeiertagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZUrlaubStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZUrlaubStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZUrlaubFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZUrlaubFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrankStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZKrankStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZKrankStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrankFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZKrankFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZKrankFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertagStd() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZFeiertagStdColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZFeiertagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertagFaktor() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.LFZFeiertagFaktorColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.LFZFeiertagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Persgruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.PersgruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persgruppe in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.PersgruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoeAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.WoeAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WoeAZ in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.WoeAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsname() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.GeburtsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsname in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.GeburtsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Titel in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.TitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geschlecht() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.GeschlechtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geschlecht in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.GeschlechtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntfKM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.EntfKMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EntfKM in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.EntfKMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eTin() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.eTinColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.eTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beruf() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.BerufColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.BerufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIC() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.BICColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.BICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StrasseBO() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.StrasseBOColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.StrasseBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZBO() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.PLZBOColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.PLZBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrtBO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.OrtBOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OrtBO in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.OrtBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzU() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.AnzUColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.AnzUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taetigkeit() As Long
            Get
                Return CType(Me(Me.tablePersonalstamm.TaetigkeitColumn),Long)
            End Get
            Set
                Me(Me.tablePersonalstamm.TaetigkeitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
