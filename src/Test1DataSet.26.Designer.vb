Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLohnkonto As LohnkontoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAN() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.ErhBeihilfePVANColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.ErhBeihilfePVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErhBeihilfePVAG() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.ErhBeihilfePVAGColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.ErhBeihilfePVAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZahlungSTSVFrei() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.ZahlungSTSVFreiColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.ZahlungSTSVFreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Urlabgeltung() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.UrlabgeltungColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.UrlabgeltungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaub() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZUrlaubColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZUrlaubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrank() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZKrankColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZKrankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZFeiertagColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZFeiertagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZUrlaubStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZUrlaubStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubFaktor() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZUrlaubFaktorColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZUrlaubFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZUrlaubBetrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZUrlaubBetragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZUrlaubBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrankStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZKrankStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZKrankStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrankFaktor() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZKrankFaktorColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZKrankFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZKrankBetrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZKrankBetragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZKrankBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertagStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZFeiertagStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZFeiertagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertagFaktor() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZFeiertagFaktorColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZFeiertagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFZFeiertagBetrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LFZFeiertagBetragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LFZFeiertagBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Persgruppe() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.PersgruppeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persgruppe in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.PersgruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoeAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.WoeAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WoeAZ in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.WoeAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMT() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.AMTColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LstAnmeldung() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.LstAnmeldungColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.LstAnmeldungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Afrei() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AfreiColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AfreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauschaleKiStVV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PauschaleKiStVVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PauschaleKiStVVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzahlU() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.AnzahlUColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.AnzahlUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fiwagen() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.FiwagenColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.FiwagenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KmVerst() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KmVerstColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KmVerstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vorname() As String
            Get
                If Me.IsVornameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.VornameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.VornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nachname() As String
            Get
                If Me.IsNachnameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.NachnameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.NachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KKName() As String
            Get
                If Me.IsKKNameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.KKNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.KKNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Strasse() As String
            Get
                If Me.IsStrasseNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.StrasseColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZ() As String
            Get
                If Me.IsPLZNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.PLZColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ort() As String
            Get
                If Me.IsOrtNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.OrtColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versnr() As String
            Get
                If Me.IsVersnrNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.VersnrColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.VersnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.SteuerIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerID in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bankname() As String
            Get
                If Me.IsBanknameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.BanknameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.BanknameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Iban() As String
            Get
                If Me.IsIbanNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.IbanColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.IbanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firmenname() As String
            Get
                If Me.IsFirmennameNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmennameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmennameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firmenstrasse() As String
            Get
                If Me.IsFirmenstrasseNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenstrasseColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenstrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenPLZ() As String
            Get
                If Me.IsFirmenPLZNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenPLZColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenPLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenOrt() As String
            Get
                If Me.IsFirmenOrtNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenOrtColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenTelefon() As String
            Get
                If Me.IsFirmenTelefonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenTelefonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenTelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenFax() As String
            Get
                If Me.IsFirmenFaxNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenFaxColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmenMail() As String
            Get
                If Me.IsFirmenMailNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableLohnkonto.FirmenMailColumn),String)
                End If
            End Get
            Set
                Me(Me.tableLohnkonto.FirmenMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAustritt() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LAustrittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LAustritt in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LAustrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LSteuerklasse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LSteuerklasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LSteuerklasse in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LSteuerklasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFaktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LFaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFaktor in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LKinderfreibetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LKinderfreibetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LKinderfreibetrag in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LKinderfreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LJfrei() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LJfreiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LJfrei in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LJfreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LHinzu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LHinzuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LHinzu in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LHinzuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LKirche() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LKircheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LKirche in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LKircheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LStnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LStnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LStnummer in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LStnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFinanzamt() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LFinanzamtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFinanzamt in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LFinanzamtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LFiamtNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LFiamtNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LFiamtNr in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LFiamtNrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
