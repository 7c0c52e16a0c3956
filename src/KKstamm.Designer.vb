<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KKstamm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BetriebsnummerLabel As System.Windows.Forms.Label
        Dim ProzentU1Label As System.Windows.Forms.Label
        Dim ProzentU2Label As System.Windows.Forms.Label
        Dim ZusatzbeitragLabel As System.Windows.Forms.Label
        Dim BanknameLabel As System.Windows.Forms.Label
        Dim IbanLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KKstamm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.IbanTextBox = New System.Windows.Forms.TextBox()
        Me.KKstammBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Test1DataSet = New CALRILIN.Test1DataSet()
        Me.BanknameTextBox = New System.Windows.Forms.TextBox()
        Me.ZusatzbeitragTextBox = New System.Windows.Forms.TextBox()
        Me.ProzentU2TextBox = New System.Windows.Forms.TextBox()
        Me.BetriebsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.KKnameTextBox = New System.Windows.Forms.TextBox()
        Me.ZusatzTextBox = New System.Windows.Forms.TextBox()
        Me.KKnummerTextBox = New System.Windows.Forms.TextBox()
        Me.KKnummerLabel = New System.Windows.Forms.Label()
        Me.KKnameLabel = New System.Windows.Forms.Label()
        Me.ZusatzLabel = New System.Windows.Forms.Label()
        Me.StrasseLabel = New System.Windows.Forms.Label()
        Me.PLZLabel = New System.Windows.Forms.Label()
        Me.OrtLabel = New System.Windows.Forms.Label()
        Me.TelefonLabel = New System.Windows.Forms.Label()
        Me.TelefaxLabel = New System.Windows.Forms.Label()
        Me.EMailLabel = New System.Windows.Forms.Label()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.TelefaxTextBox = New System.Windows.Forms.TextBox()
        Me.ProzentU1TextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KKstammBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.KKstammBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.KKStammBindingNavigatorCancelItem = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        BetriebsnummerLabel = New System.Windows.Forms.Label()
        ProzentU1Label = New System.Windows.Forms.Label()
        ProzentU2Label = New System.Windows.Forms.Label()
        ZusatzbeitragLabel = New System.Windows.Forms.Label()
        BanknameLabel = New System.Windows.Forms.Label()
        IbanLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.KKstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KKstammBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KKstammBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'BetriebsnummerLabel
        '
        BetriebsnummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BetriebsnummerLabel.AutoSize = True
        BetriebsnummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        BetriebsnummerLabel.Location = New System.Drawing.Point(335, 35)
        BetriebsnummerLabel.Name = "BetriebsnummerLabel"
        BetriebsnummerLabel.Size = New System.Drawing.Size(130, 17)
        BetriebsnummerLabel.TabIndex = 1
        BetriebsnummerLabel.Text = "Betriebsnummer:"
        '
        'ProzentU1Label
        '
        ProzentU1Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        ProzentU1Label.AutoSize = True
        ProzentU1Label.ForeColor = System.Drawing.SystemColors.ControlText
        ProzentU1Label.Location = New System.Drawing.Point(371, 64)
        ProzentU1Label.Name = "ProzentU1Label"
        ProzentU1Label.Size = New System.Drawing.Size(94, 17)
        ProzentU1Label.TabIndex = 1
        ProzentU1Label.Text = "Prozent U1:"
        '
        'ProzentU2Label
        '
        ProzentU2Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        ProzentU2Label.AutoSize = True
        ProzentU2Label.ForeColor = System.Drawing.SystemColors.ControlText
        ProzentU2Label.Location = New System.Drawing.Point(371, 93)
        ProzentU2Label.Name = "ProzentU2Label"
        ProzentU2Label.Size = New System.Drawing.Size(94, 17)
        ProzentU2Label.TabIndex = 1
        ProzentU2Label.Text = "Prozent U2:"
        '
        'ZusatzbeitragLabel
        '
        ZusatzbeitragLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        ZusatzbeitragLabel.AutoSize = True
        ZusatzbeitragLabel.ForeColor = System.Drawing.SystemColors.ControlText
        ZusatzbeitragLabel.Location = New System.Drawing.Point(316, 122)
        ZusatzbeitragLabel.Name = "ZusatzbeitragLabel"
        ZusatzbeitragLabel.Size = New System.Drawing.Size(149, 17)
        ZusatzbeitragLabel.TabIndex = 1
        ZusatzbeitragLabel.Text = "Zusatzbeitrag in %:"
        '
        'BanknameLabel
        '
        BanknameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BanknameLabel.AutoSize = True
        BanknameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        BanknameLabel.Location = New System.Drawing.Point(377, 180)
        BanknameLabel.Name = "BanknameLabel"
        BanknameLabel.Size = New System.Drawing.Size(88, 17)
        BanknameLabel.TabIndex = 1
        BanknameLabel.Text = "Bankname:"
        '
        'IbanLabel
        '
        IbanLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        IbanLabel.AutoSize = True
        IbanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        IbanLabel.Location = New System.Drawing.Point(421, 209)
        IbanLabel.Name = "IbanLabel"
        IbanLabel.Size = New System.Drawing.Size(44, 17)
        IbanLabel.TabIndex = 1
        IbanLabel.Text = "Iban:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox1.Location = New System.Drawing.Point(16, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(812, 377)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auswahl"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.IbanTextBox, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(IbanLabel, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.BanknameTextBox, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(BanknameLabel, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(ZusatzbeitragLabel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(ProzentU2Label, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ZusatzbeitragTextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(ProzentU1Label, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ProzentU2TextBox, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BetriebsnummerTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(BetriebsnummerLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EMailTextBox, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefonTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.PLZTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.StrasseTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.KKnameTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ZusatzTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.KKnummerTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KKnummerLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.KKnameLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ZusatzLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.StrasseLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PLZLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.OrtLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefonLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefaxLabel, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.EMailLabel, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.OrtTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefaxTextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ProzentU1TextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 4, 4)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 44)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(799, 305)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'IbanTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.IbanTextBox, 2)
        Me.IbanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Iban", True))
        Me.IbanTextBox.Location = New System.Drawing.Point(471, 206)
        Me.IbanTextBox.MaxLength = 22
        Me.IbanTextBox.Name = "IbanTextBox"
        Me.IbanTextBox.Size = New System.Drawing.Size(281, 23)
        Me.IbanTextBox.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.IbanTextBox, "IBAN")
        '
        'KKstammBindingSource
        '
        Me.KKstammBindingSource.DataMember = "KKstamm"
        Me.KKstammBindingSource.DataSource = Me.Test1DataSet
        '
        'Test1DataSet
        '
        Me.Test1DataSet.DataSetName = "Test1DataSet"
        Me.Test1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BanknameTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.BanknameTextBox, 2)
        Me.BanknameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Bankname", True))
        Me.BanknameTextBox.Location = New System.Drawing.Point(471, 177)
        Me.BanknameTextBox.MaxLength = 50
        Me.BanknameTextBox.Name = "BanknameTextBox"
        Me.BanknameTextBox.Size = New System.Drawing.Size(281, 23)
        Me.BanknameTextBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.BanknameTextBox, "Bankverbindung")
        '
        'ZusatzbeitragTextBox
        '
        Me.ZusatzbeitragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Zusatzbeitrag", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ZusatzbeitragTextBox.Location = New System.Drawing.Point(471, 119)
        Me.ZusatzbeitragTextBox.Name = "ZusatzbeitragTextBox"
        Me.ZusatzbeitragTextBox.Size = New System.Drawing.Size(56, 23)
        Me.ZusatzbeitragTextBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ZusatzbeitragTextBox, "Zusatzbeitrag in %")
        '
        'ProzentU2TextBox
        '
        Me.ProzentU2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "ProzentU2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ProzentU2TextBox.Location = New System.Drawing.Point(471, 90)
        Me.ProzentU2TextBox.MaxLength = 4
        Me.ProzentU2TextBox.Name = "ProzentU2TextBox"
        Me.ProzentU2TextBox.Size = New System.Drawing.Size(56, 23)
        Me.ProzentU2TextBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ProzentU2TextBox, "Prozentsatz Umlage U2")
        '
        'BetriebsnummerTextBox
        '
        Me.BetriebsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Betriebsnummer", True))
        Me.BetriebsnummerTextBox.Location = New System.Drawing.Point(471, 32)
        Me.BetriebsnummerTextBox.MaxLength = 8
        Me.BetriebsnummerTextBox.Name = "BetriebsnummerTextBox"
        Me.BetriebsnummerTextBox.Size = New System.Drawing.Size(116, 23)
        Me.BetriebsnummerTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.BetriebsnummerTextBox, "Krankenkassenbetriebsnummer")
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "EMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(124, 235)
        Me.EMailTextBox.MaxLength = 50
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(186, 23)
        Me.EMailTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.EMailTextBox, "E-Mail")
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(124, 177)
        Me.TelefonTextBox.MaxLength = 25
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(186, 23)
        Me.TelefonTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.TelefonTextBox, "Telefon")
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(124, 119)
        Me.PLZTextBox.MaxLength = 5
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(67, 23)
        Me.PLZTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.PLZTextBox, "Postleitzahl")
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(124, 90)
        Me.StrasseTextBox.MaxLength = 35
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(186, 23)
        Me.StrasseTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.StrasseTextBox, "Strasse")
        '
        'KKnameTextBox
        '
        Me.KKnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "KKname", True))
        Me.KKnameTextBox.Location = New System.Drawing.Point(124, 32)
        Me.KKnameTextBox.MaxLength = 50
        Me.KKnameTextBox.Name = "KKnameTextBox"
        Me.KKnameTextBox.Size = New System.Drawing.Size(186, 23)
        Me.KKnameTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.KKnameTextBox, "Krankenkasse")
        '
        'ZusatzTextBox
        '
        Me.ZusatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Zusatz", True))
        Me.ZusatzTextBox.Location = New System.Drawing.Point(124, 61)
        Me.ZusatzTextBox.MaxLength = 35
        Me.ZusatzTextBox.Name = "ZusatzTextBox"
        Me.ZusatzTextBox.Size = New System.Drawing.Size(186, 23)
        Me.ZusatzTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ZusatzTextBox, "Zusatzzeile")
        '
        'KKnummerTextBox
        '
        Me.KKnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "KKnummer", True))
        Me.KKnummerTextBox.Enabled = False
        Me.KKnummerTextBox.Location = New System.Drawing.Point(124, 3)
        Me.KKnummerTextBox.Name = "KKnummerTextBox"
        Me.KKnummerTextBox.Size = New System.Drawing.Size(86, 23)
        Me.KKnummerTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.KKnummerTextBox, "Krankenkassennummer")
        '
        'KKnummerLabel
        '
        Me.KKnummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.KKnummerLabel.AutoSize = True
        Me.KKnummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KKnummerLabel.Location = New System.Drawing.Point(46, 6)
        Me.KKnummerLabel.Name = "KKnummerLabel"
        Me.KKnummerLabel.Size = New System.Drawing.Size(72, 17)
        Me.KKnummerLabel.TabIndex = 0
        Me.KKnummerLabel.Text = "Nummer:"
        '
        'KKnameLabel
        '
        Me.KKnameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.KKnameLabel.AutoSize = True
        Me.KKnameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KKnameLabel.Location = New System.Drawing.Point(3, 35)
        Me.KKnameLabel.Name = "KKnameLabel"
        Me.KKnameLabel.Size = New System.Drawing.Size(115, 17)
        Me.KKnameLabel.TabIndex = 1
        Me.KKnameLabel.Text = "Krankenkasse:"
        '
        'ZusatzLabel
        '
        Me.ZusatzLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.ZusatzLabel.AutoSize = True
        Me.ZusatzLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ZusatzLabel.Location = New System.Drawing.Point(56, 64)
        Me.ZusatzLabel.Name = "ZusatzLabel"
        Me.ZusatzLabel.Size = New System.Drawing.Size(62, 17)
        Me.ZusatzLabel.TabIndex = 3
        Me.ZusatzLabel.Text = "Zusatz:"
        '
        'StrasseLabel
        '
        Me.StrasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.StrasseLabel.AutoSize = True
        Me.StrasseLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StrasseLabel.Location = New System.Drawing.Point(50, 93)
        Me.StrasseLabel.Name = "StrasseLabel"
        Me.StrasseLabel.Size = New System.Drawing.Size(68, 17)
        Me.StrasseLabel.TabIndex = 4
        Me.StrasseLabel.Text = "Strasse:"
        '
        'PLZLabel
        '
        Me.PLZLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PLZLabel.AutoSize = True
        Me.PLZLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PLZLabel.Location = New System.Drawing.Point(76, 122)
        Me.PLZLabel.Name = "PLZLabel"
        Me.PLZLabel.Size = New System.Drawing.Size(42, 17)
        Me.PLZLabel.TabIndex = 5
        Me.PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        Me.OrtLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.OrtLabel.AutoSize = True
        Me.OrtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OrtLabel.Location = New System.Drawing.Point(82, 151)
        Me.OrtLabel.Name = "OrtLabel"
        Me.OrtLabel.Size = New System.Drawing.Size(36, 17)
        Me.OrtLabel.TabIndex = 6
        Me.OrtLabel.Text = "Ort:"
        '
        'TelefonLabel
        '
        Me.TelefonLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TelefonLabel.AutoSize = True
        Me.TelefonLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TelefonLabel.Location = New System.Drawing.Point(50, 180)
        Me.TelefonLabel.Name = "TelefonLabel"
        Me.TelefonLabel.Size = New System.Drawing.Size(68, 17)
        Me.TelefonLabel.TabIndex = 7
        Me.TelefonLabel.Text = "Telefon:"
        '
        'TelefaxLabel
        '
        Me.TelefaxLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TelefaxLabel.AutoSize = True
        Me.TelefaxLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TelefaxLabel.Location = New System.Drawing.Point(52, 209)
        Me.TelefaxLabel.Name = "TelefaxLabel"
        Me.TelefaxLabel.Size = New System.Drawing.Size(66, 17)
        Me.TelefaxLabel.TabIndex = 8
        Me.TelefaxLabel.Text = "Telefax:"
        '
        'EMailLabel
        '
        Me.EMailLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.EMailLabel.AutoSize = True
        Me.EMailLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EMailLabel.Location = New System.Drawing.Point(60, 238)
        Me.EMailLabel.Name = "EMailLabel"
        Me.EMailLabel.Size = New System.Drawing.Size(58, 17)
        Me.EMailLabel.TabIndex = 9
        Me.EMailLabel.Text = "E-Mail:"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(124, 148)
        Me.OrtTextBox.MaxLength = 35
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(186, 23)
        Me.OrtTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.OrtTextBox, "Ort")
        '
        'TelefaxTextBox
        '
        Me.TelefaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "Telefax", True))
        Me.TelefaxTextBox.Location = New System.Drawing.Point(124, 206)
        Me.TelefaxTextBox.MaxLength = 25
        Me.TelefaxTextBox.Name = "TelefaxTextBox"
        Me.TelefaxTextBox.Size = New System.Drawing.Size(186, 23)
        Me.TelefaxTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TelefaxTextBox, "Telefax")
        '
        'ProzentU1TextBox
        '
        Me.ProzentU1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KKstammBindingSource, "ProzentU1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.ProzentU1TextBox.Location = New System.Drawing.Point(471, 61)
        Me.ProzentU1TextBox.MaxLength = 4
        Me.ProzentU1TextBox.Name = "ProzentU1TextBox"
        Me.ProzentU1TextBox.Size = New System.Drawing.Size(56, 23)
        Me.ProzentU1TextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ProzentU1TextBox, "Prozentsatz Umlage U1")
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(593, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(593, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Label3"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(593, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 17)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Label1"
        '
        'KKstammBindingNavigator
        '
        Me.KKstammBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KKstammBindingNavigator.BindingSource = Me.KKstammBindingSource
        Me.KKstammBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KKstammBindingNavigator.DeleteItem = Nothing
        Me.KKstammBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.KKstammBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KKstammBindingNavigatorSaveItem, Me.KKStammBindingNavigatorCancelItem})
        Me.KKstammBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KKstammBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KKstammBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KKstammBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KKstammBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KKstammBindingNavigator.Name = "KKstammBindingNavigator"
        Me.KKstammBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KKstammBindingNavigator.Size = New System.Drawing.Size(838, 27)
        Me.KKstammBindingNavigator.TabIndex = 1
        Me.KKstammBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(60, 24)
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(55, 24)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(56, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(86, 24)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'KKstammBindingNavigatorSaveItem
        '
        Me.KKstammBindingNavigatorSaveItem.Image = CType(resources.GetObject("KKstammBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KKstammBindingNavigatorSaveItem.Name = "KKstammBindingNavigatorSaveItem"
        Me.KKstammBindingNavigatorSaveItem.Size = New System.Drawing.Size(98, 24)
        Me.KKstammBindingNavigatorSaveItem.Text = "Speichern"
        '
        'KKStammBindingNavigatorCancelItem
        '
        Me.KKStammBindingNavigatorCancelItem.Image = CType(resources.GetObject("KKStammBindingNavigatorCancelItem.Image"), System.Drawing.Image)
        Me.KKStammBindingNavigatorCancelItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KKStammBindingNavigatorCancelItem.Name = "KKStammBindingNavigatorCancelItem"
        Me.KKStammBindingNavigatorCancelItem.Size = New System.Drawing.Size(111, 24)
        Me.KKStammBindingNavigatorCancelItem.Text = "Rückgängig"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(691, 416)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(137, 41)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KKstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(838, 469)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.KKstammBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "KKstamm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Krankenkassenstamm"
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.KKstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KKstammBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KKstammBindingNavigator.ResumeLayout(False)
        Me.KKstammBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KKnummerLabel As System.Windows.Forms.Label
    Friend WithEvents KKnameLabel As System.Windows.Forms.Label
    Friend WithEvents KKnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KKstammBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Test1DataSet As CALRILIN.Test1DataSet
    Friend WithEvents KKstammBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KKstammBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents KKnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZusatzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZusatzLabel As System.Windows.Forms.Label
    Friend WithEvents StrasseLabel As System.Windows.Forms.Label
    Friend WithEvents PLZLabel As System.Windows.Forms.Label
    Friend WithEvents OrtLabel As System.Windows.Forms.Label
    Friend WithEvents TelefonLabel As System.Windows.Forms.Label
    Friend WithEvents TelefaxLabel As System.Windows.Forms.Label
    Friend WithEvents EMailLabel As System.Windows.Forms.Label
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IbanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BanknameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZusatzbeitragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProzentU2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BetriebsnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProzentU1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents KKStammBindingNavigatorCancelItem As System.Windows.Forms.ToolStripButton
End Class
