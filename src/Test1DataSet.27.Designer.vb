Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsname() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.GeburtsnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsname in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.GeburtsnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Titel in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.TitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geschlecht() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.GeschlechtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geschlecht in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.GeschlechtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EntfKM() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.EntfKMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EntfKM in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.EntfKMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eTin() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.eTinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte eTin in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.eTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Beruf() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.BerufColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Beruf in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.BerufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BIC in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.BICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StrasseBO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.StrasseBOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StrasseBO in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.StrasseBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZBO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.PLZBOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZBO in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.PLZBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrtBO() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.OrtBOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OrtBO in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.OrtBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taetigkeit() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.TaetigkeitColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Taetigkeit in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.TaetigkeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Staat() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.StaatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Staat in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.StaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KKBetriebsnummer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.KKBetriebsnummerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KKBetriebsnummer in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.KKBetriebsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Betriebsnummer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.BetriebsnummerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Betriebsnummer in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.BetriebsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LGiltab() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LGiltabColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LGiltab in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LGiltabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LGiltbis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.LGiltbisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LGiltbis in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.LGiltbisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UgbZAG() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.UgbZAGColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.UgbZAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Samstag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SamstagColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SamstagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SachbezugFrei() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SachbezugFreiColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SachbezugFreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamstagStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SamstagStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SamstagStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamstagFaktor() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SamstagFaktorColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SamstagFaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamstagProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SamstagProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SamstagProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamstagBetrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SamstagBetragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SamstagBetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGSollentgelt() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGSollentgeltColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGSollentgeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGIstentgelt() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGIstentgeltColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGIstentgeltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGAusfallStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGAusfallStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGAusfallStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGKrankStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGKrankStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGKrankStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGGeld() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGGeldColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGGeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGLstgSatz() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGLstgSatzColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGLstgSatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGSollLstgSatz() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGSollLstgSatzColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGSollLstgSatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGIstLstgSatz() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGIstLstgSatzColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGIstLstgSatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGAGZusch() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGAGZuschColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGAGZuschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGFeiertag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGFeiertagColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGFeiertagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGKrankengeld() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGKrankengeldColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGKrankengeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGKrkgeldStd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGKrkgeldStdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGKrkgeldStdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGKVbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGKVbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGKVbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGRVbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGRVbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGRVbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGAVbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGAVbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGAVbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KUGPVbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KUGPVbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KUGPVbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZulageBAV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.ZulageBAVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.ZulageBAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PensionEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PensionEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PensionEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVeinmal() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVeinmalColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVPVAGlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVPVAGlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVPVAGlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVPVANlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVPVANlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVPVANlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVPVAGEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVPVAGEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVPVAGEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVPVANEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.DVPVANEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.DVPVANEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Energie() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.EnergieColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.EnergieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GleitzoneBesitz() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.GleitzoneBesitzColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.GleitzoneBesitzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inflation() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.InflationColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.InflationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANGleitbruttoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
