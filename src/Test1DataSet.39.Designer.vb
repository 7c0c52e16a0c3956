Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonatJahrRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonatJahr As MonatJahrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonatJahr = CType(Me.Table,MonatJahrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jahr() As Integer
            Get
                Return CType(Me(Me.tableMonatJahr.JahrColumn),Integer)
            End Get
            Set
                Me(Me.tableMonatJahr.JahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Monat() As String
            Get
                Return CType(Me(Me.tableMonatJahr.MonatColumn),String)
            End Get
            Set
                Me(Me.tableMonatJahr.MonatColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReportDLSRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportDLS As ReportDLSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReportDLS = CType(Me.Table,ReportDLSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Persnr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PersnrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persnr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PersnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jahr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JahrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jahr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AMT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AMTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AMT in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LstAnmeldung() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LstAnmeldungColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LstAnmeldung in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LstAnmeldungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsdatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.GeburtsdatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Geburtsdatum in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.GeburtsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Austritt() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AustrittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Austritt in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AustrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kinderfreibetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KinderfreibetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kinderfreibetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KinderfreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerklasse() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuerklasseColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuerklasse in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuerklasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eintritt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.EintrittColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Eintritt in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.EintrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konfession() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KonfessionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Konfession in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KonfessionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KonfessionEhe() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KonfessionEheColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KonfessionEhe in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KonfessionEheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MFreibetrag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.MFreibetragColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MFreibetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.MFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreibetrag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JFreibetragColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreibetrag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeRV() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.BgruppeRVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeRV in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.BgruppeRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minijob() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.MinijobColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Minijob in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.MinijobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WoeAZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.WoeAZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WoeAZ in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.WoeAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Afrei() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.AfreiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Afrei in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.AfreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVZuschlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PVZuschlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVZuschlag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PVZuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVSachsen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.PVSachsenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVSachsen in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.PVSachsenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANProzent() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KVANProzentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVANProzent in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KVANProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuerbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuerbrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuerbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lohnsteuer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LohnsteuerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Lohnsteuer in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LohnsteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Solizuschlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SolizuschlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Solizuschlag in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SolizuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStAN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KiStANColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStAN in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KiStANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStEhe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KiStEheColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStEhe in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KiStEheColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbrutto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VersorgungsbruttoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbrutto in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VersorgungsbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SteuerbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuerbruttoMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SteuerbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.VersorgungsbruttoMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VersorgungsbruttoMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.VersorgungsbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.LohnsteuerMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LohnsteuerMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.LohnsteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.SolizuschlagMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SolizuschlagMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.SolizuschlagMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KistANMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KistANMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KistANMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KistANMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KistEheMehr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.KistEheMehrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KistEheMehr in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.KistEheMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FahrgeldFrei() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.FahrgeldFreiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FahrgeldFrei in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.FahrgeldFreiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobTicketFrei() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportDLS.JobTicketFreiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JobTicketFrei in Tabelle ReportDLS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportDLS.JobTicketFreiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
