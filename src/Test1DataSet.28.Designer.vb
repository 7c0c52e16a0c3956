Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportSVRow
        Inherits Global.System.Data.DataRow
        
        Private tableReportSV As ReportSVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVvoll() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.RVvollColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVvoll in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.RVvollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVhalb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.RVhalbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVhalb in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.RVhalbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVpausch() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.RVpauschColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RVpausch in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.RVpauschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVvoll() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.AVvollColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVvoll in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.AVvollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVhalb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.AVhalbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AVhalb in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.AVhalbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVvoll() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PVvollColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVvoll in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PVvollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVhalb() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PVhalbColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVhalb in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PVhalbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVfreiw() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KVfreiwColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVfreiw in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KVfreiwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVfreiw() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PVfreiwColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PVfreiw in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PVfreiwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Insolvenz() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.InsolvenzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Insolvenz in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.InsolvenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UmlageU1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.UmlageU1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UmlageU1 in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.UmlageU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UmlageU2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.UmlageU2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UmlageU2 in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.UmlageU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pausteuer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PausteuerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pausteuer in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PausteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KKname() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KKnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KKname in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KKnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firmenname() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.FirmennameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Firmenname in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.FirmennameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Plz() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PlzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Plz in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PlzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zusatz() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.ZusatzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zusatz in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.ZusatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr1 in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr2 in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.Expr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Expr3 in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuernummer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.SteuernummerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuernummer in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.SteuernummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Betriebsnummer() As Long
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.BetriebsnummerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Betriebsnummer in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.BetriebsnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lohnsteuer() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.LohnsteuerColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Lohnsteuer in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.LohnsteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Solizuschlag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.SolizuschlagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Solizuschlag in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.SolizuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStRK() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KiStRKColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStRK in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KiStRKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KiStEV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KiStEVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KiStEV in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KiStEVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVZusatz() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KVZusatzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVZusatz in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KVZusatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVfreiwZusatz() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.KVfreiwZusatzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KVfreiwZusatz in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.KVfreiwZusatzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauschaleLst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PauschaleLstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauschaleLst in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PauschaleLstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PauschaleKiStVV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.PauschaleKiStVVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PauschaleKiStVV in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.PauschaleKiStVVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKSaarBeitrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.AKSaarBeitragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKSaarBeitrag in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.AKSaarBeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AKBremenBeitrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.AKBremenBeitragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AKBremenBeitrag in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.AKBremenBeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LstAnmeldung() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReportSV.LstAnmeldungColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LstAnmeldung in Tabelle ReportSV ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportSV.LstAnmeldungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPersnrNull() As Boolean
            Return Me.IsNull(Me.tableReportSV.PersnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPersnrNull()
            Me(Me.tableReportSV.PersnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFirmennummerNull() As Boolean
            Return Me.IsNull(Me.tableReportSV.FirmennummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFirmennummerNull()
            Me(Me.tableReportSV.FirmennummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKKnummerNull() As Boolean
            Return Me.IsNull(Me.tableReportSV.KKnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKKnummerNull()
            Me(Me.tableReportSV.KKnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJahrNull() As Boolean
            Return Me.IsNull(Me.tableReportSV.JahrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJahrNull()
            Me(Me.tableReportSV.JahrColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
