<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Firmenstamm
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
        Dim FirmennummerLabel As System.Windows.Forms.Label
        Dim BetriebsnrBGLabel As System.Windows.Forms.Label
        Dim FirmennameLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PlzLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim TelefaxLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim BetriebsnummerLabel As System.Windows.Forms.Label
        Dim StnummerLabel As System.Windows.Forms.Label
        Dim SteuernummerLabel As System.Windows.Forms.Label
        Dim FinanzamtLabel As System.Windows.Forms.Label
        Dim KistVVLabel As System.Windows.Forms.Label
        Dim FiamtNrLabel As System.Windows.Forms.Label
        Dim LstAnmeldungLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firmenstamm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FiamtNrTextBox = New System.Windows.Forms.TextBox()
        Me.FirmenstammBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Test1DataSet = New CALRILIN.Test1DataSet()
        Me.FinanzamtTextBox = New System.Windows.Forms.TextBox()
        Me.SteuernummerTextBox = New System.Windows.Forms.TextBox()
        Me.StnummerTextBox = New System.Windows.Forms.TextBox()
        Me.BetriebsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.EMailTextBox = New System.Windows.Forms.TextBox()
        Me.TelefaxTextBox = New System.Windows.Forms.TextBox()
        Me.BetriebsnrBGTextBox = New System.Windows.Forms.TextBox()
        Me.FirmennummerTextBox = New System.Windows.Forms.TextBox()
        Me.FirmennameTextBox = New System.Windows.Forms.TextBox()
        Me.PlzTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonTextBox = New System.Windows.Forms.TextBox()
        Me.KistVVComboBox = New System.Windows.Forms.ComboBox()
        Me.PauKistVVCheckBox = New System.Windows.Forms.CheckBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.LstAnmeldungComboBox = New System.Windows.Forms.ComboBox()
        Me.FirmenstammBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.FirmenstammBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FirmenstammBindingNavigatorCancelItem = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        FirmennummerLabel = New System.Windows.Forms.Label()
        BetriebsnrBGLabel = New System.Windows.Forms.Label()
        FirmennameLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PlzLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        TelefaxLabel = New System.Windows.Forms.Label()
        EMailLabel = New System.Windows.Forms.Label()
        BetriebsnummerLabel = New System.Windows.Forms.Label()
        StnummerLabel = New System.Windows.Forms.Label()
        SteuernummerLabel = New System.Windows.Forms.Label()
        FinanzamtLabel = New System.Windows.Forms.Label()
        KistVVLabel = New System.Windows.Forms.Label()
        FiamtNrLabel = New System.Windows.Forms.Label()
        LstAnmeldungLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmenstammBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirmenstammBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'FirmennummerLabel
        '
        FirmennummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FirmennummerLabel.AutoSize = True
        FirmennummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        FirmennummerLabel.Location = New System.Drawing.Point(28, 6)
        FirmennummerLabel.Name = "FirmennummerLabel"
        FirmennummerLabel.Size = New System.Drawing.Size(119, 17)
        FirmennummerLabel.TabIndex = 2
        FirmennummerLabel.Text = "Firmennummer:"
        '
        'BetriebsnrBGLabel
        '
        BetriebsnrBGLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BetriebsnrBGLabel.AutoSize = True
        BetriebsnrBGLabel.ForeColor = System.Drawing.SystemColors.ControlText
        BetriebsnrBGLabel.Location = New System.Drawing.Point(387, 6)
        BetriebsnrBGLabel.Name = "BetriebsnrBGLabel"
        BetriebsnrBGLabel.Size = New System.Drawing.Size(115, 17)
        BetriebsnrBGLabel.TabIndex = 2
        BetriebsnrBGLabel.Text = "Betriebsnr BG:"
        '
        'FirmennameLabel
        '
        FirmennameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FirmennameLabel.AutoSize = True
        FirmennameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        FirmennameLabel.Location = New System.Drawing.Point(46, 35)
        FirmennameLabel.Name = "FirmennameLabel"
        FirmennameLabel.Size = New System.Drawing.Size(101, 17)
        FirmennameLabel.TabIndex = 2
        FirmennameLabel.Text = "Firmenname:"
        '
        'StrasseLabel
        '
        StrasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        StrasseLabel.AutoSize = True
        StrasseLabel.ForeColor = System.Drawing.SystemColors.ControlText
        StrasseLabel.Location = New System.Drawing.Point(79, 64)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(68, 17)
        StrasseLabel.TabIndex = 2
        StrasseLabel.Text = "Strasse:"
        '
        'PlzLabel
        '
        PlzLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        PlzLabel.AutoSize = True
        PlzLabel.ForeColor = System.Drawing.SystemColors.ControlText
        PlzLabel.Location = New System.Drawing.Point(105, 93)
        PlzLabel.Name = "PlzLabel"
        PlzLabel.Size = New System.Drawing.Size(42, 17)
        PlzLabel.TabIndex = 2
        PlzLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        OrtLabel.AutoSize = True
        OrtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        OrtLabel.Location = New System.Drawing.Point(111, 122)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(36, 17)
        OrtLabel.TabIndex = 2
        OrtLabel.Text = "Ort:"
        '
        'TelefonLabel
        '
        TelefonLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        TelefonLabel.AutoSize = True
        TelefonLabel.ForeColor = System.Drawing.SystemColors.ControlText
        TelefonLabel.Location = New System.Drawing.Point(79, 151)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(68, 17)
        TelefonLabel.TabIndex = 2
        TelefonLabel.Text = "Telefon:"
        '
        'TelefaxLabel
        '
        TelefaxLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        TelefaxLabel.AutoSize = True
        TelefaxLabel.ForeColor = System.Drawing.SystemColors.ControlText
        TelefaxLabel.Location = New System.Drawing.Point(81, 181)
        TelefaxLabel.Name = "TelefaxLabel"
        TelefaxLabel.Size = New System.Drawing.Size(66, 17)
        TelefaxLabel.TabIndex = 2
        TelefaxLabel.Text = "Telefax:"
        '
        'EMailLabel
        '
        EMailLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        EMailLabel.AutoSize = True
        EMailLabel.ForeColor = System.Drawing.SystemColors.ControlText
        EMailLabel.Location = New System.Drawing.Point(89, 213)
        EMailLabel.Name = "EMailLabel"
        EMailLabel.Size = New System.Drawing.Size(58, 17)
        EMailLabel.TabIndex = 2
        EMailLabel.Text = "E-Mail:"
        '
        'BetriebsnummerLabel
        '
        BetriebsnummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BetriebsnummerLabel.AutoSize = True
        BetriebsnummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        BetriebsnummerLabel.Location = New System.Drawing.Point(372, 35)
        BetriebsnummerLabel.Name = "BetriebsnummerLabel"
        BetriebsnummerLabel.Size = New System.Drawing.Size(130, 17)
        BetriebsnummerLabel.TabIndex = 2
        BetriebsnummerLabel.Text = "Betriebsnummer:"
        '
        'StnummerLabel
        '
        StnummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        StnummerLabel.AutoSize = True
        StnummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        StnummerLabel.Location = New System.Drawing.Point(400, 64)
        StnummerLabel.Name = "StnummerLabel"
        StnummerLabel.Size = New System.Drawing.Size(102, 17)
        StnummerLabel.TabIndex = 2
        StnummerLabel.Text = "St.Nr. Elster:"
        '
        'SteuernummerLabel
        '
        SteuernummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SteuernummerLabel.AutoSize = True
        SteuernummerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        SteuernummerLabel.Location = New System.Drawing.Point(384, 93)
        SteuernummerLabel.Name = "SteuernummerLabel"
        SteuernummerLabel.Size = New System.Drawing.Size(118, 17)
        SteuernummerLabel.TabIndex = 2
        SteuernummerLabel.Text = "Steuernummer:"
        '
        'FinanzamtLabel
        '
        FinanzamtLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FinanzamtLabel.AutoSize = True
        FinanzamtLabel.ForeColor = System.Drawing.SystemColors.ControlText
        FinanzamtLabel.Location = New System.Drawing.Point(415, 122)
        FinanzamtLabel.Name = "FinanzamtLabel"
        FinanzamtLabel.Size = New System.Drawing.Size(87, 17)
        FinanzamtLabel.TabIndex = 2
        FinanzamtLabel.Text = "Finanzamt:"
        '
        'KistVVLabel
        '
        KistVVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        KistVVLabel.AutoSize = True
        KistVVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        KistVVLabel.Location = New System.Drawing.Point(404, 213)
        KistVVLabel.Name = "KistVVLabel"
        KistVVLabel.Size = New System.Drawing.Size(98, 17)
        KistVVLabel.TabIndex = 2
        KistVVLabel.Text = "Bundesland:"
        '
        'FiamtNrLabel
        '
        FiamtNrLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FiamtNrLabel.AutoSize = True
        FiamtNrLabel.ForeColor = System.Drawing.SystemColors.ControlText
        FiamtNrLabel.Location = New System.Drawing.Point(393, 151)
        FiamtNrLabel.Name = "FiamtNrLabel"
        FiamtNrLabel.Size = New System.Drawing.Size(109, 17)
        FiamtNrLabel.TabIndex = 2
        FiamtNrLabel.Text = "Finanzamt Nr:"
        '
        'LstAnmeldungLabel
        '
        LstAnmeldungLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        LstAnmeldungLabel.AutoSize = True
        LstAnmeldungLabel.ForeColor = System.Drawing.SystemColors.ControlText
        LstAnmeldungLabel.Location = New System.Drawing.Point(382, 244)
        LstAnmeldungLabel.Name = "LstAnmeldungLabel"
        LstAnmeldungLabel.Size = New System.Drawing.Size(120, 17)
        LstAnmeldungLabel.TabIndex = 2
        LstAnmeldungLabel.Text = "Lst Anmeldung:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox1.Location = New System.Drawing.Point(14, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(730, 336)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auswahl"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.35!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.04!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.24!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.37!))
        Me.TableLayoutPanel1.Controls.Add(LstAnmeldungLabel, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.FiamtNrTextBox, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(FiamtNrLabel, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FinanzamtTextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(FinanzamtLabel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SteuernummerTextBox, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(SteuernummerLabel, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.StnummerTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(StnummerLabel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BetriebsnummerTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(BetriebsnummerLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EMailTextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(EMailLabel, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefaxTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(TelefaxLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(TelefonLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(PlzLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BetriebsnrBGTextBox, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(BetriebsnrBGLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennummerTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(FirmennummerLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(FirmennameLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennameTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(StrasseLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(OrtLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PlzTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.OrtTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefonTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(KistVVLabel, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.KistVVComboBox, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PauKistVVCheckBox, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.StrasseTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LstAnmeldungComboBox, 3, 8)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 42)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(707, 288)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FiamtNrTextBox
        '
        Me.FiamtNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "FiamtNr", True))
        Me.FiamtNrTextBox.Location = New System.Drawing.Point(508, 148)
        Me.FiamtNrTextBox.MaxLength = 4
        Me.FiamtNrTextBox.Name = "FiamtNrTextBox"
        Me.FiamtNrTextBox.Size = New System.Drawing.Size(120, 23)
        Me.FiamtNrTextBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.FiamtNrTextBox, "Finanzamtsnummer")
        '
        'FirmenstammBindingSource
        '
        Me.FirmenstammBindingSource.DataMember = "Firmenstamm"
        Me.FirmenstammBindingSource.DataSource = Me.Test1DataSet
        '
        'Test1DataSet
        '
        Me.Test1DataSet.DataSetName = "Test1DataSet"
        Me.Test1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FinanzamtTextBox
        '
        Me.FinanzamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Finanzamt", True))
        Me.FinanzamtTextBox.Location = New System.Drawing.Point(508, 119)
        Me.FinanzamtTextBox.MaxLength = 50
        Me.FinanzamtTextBox.Name = "FinanzamtTextBox"
        Me.FinanzamtTextBox.Size = New System.Drawing.Size(186, 23)
        Me.FinanzamtTextBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.FinanzamtTextBox, "Name des zuständigen Finanzamts")
        '
        'SteuernummerTextBox
        '
        Me.SteuernummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Stnummer", True))
        Me.SteuernummerTextBox.Location = New System.Drawing.Point(508, 90)
        Me.SteuernummerTextBox.MaxLength = 15
        Me.SteuernummerTextBox.Name = "SteuernummerTextBox"
        Me.SteuernummerTextBox.Size = New System.Drawing.Size(120, 23)
        Me.SteuernummerTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.SteuernummerTextBox, "Arbeitgebersteuernummer im alten Format (ggf. mit /)")
        '
        'StnummerTextBox
        '
        Me.StnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Steuernummer", True))
        Me.StnummerTextBox.Location = New System.Drawing.Point(508, 61)
        Me.StnummerTextBox.MaxLength = 14
        Me.StnummerTextBox.Name = "StnummerTextBox"
        Me.StnummerTextBox.Size = New System.Drawing.Size(120, 23)
        Me.StnummerTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.StnummerTextBox, "Arbeitgebersteuernummer im Elster Format (13 stellig rein nummerisch)")
        '
        'BetriebsnummerTextBox
        '
        Me.BetriebsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Betriebsnummer", True))
        Me.BetriebsnummerTextBox.Location = New System.Drawing.Point(508, 32)
        Me.BetriebsnummerTextBox.MaxLength = 8
        Me.BetriebsnummerTextBox.Name = "BetriebsnummerTextBox"
        Me.BetriebsnummerTextBox.Size = New System.Drawing.Size(120, 23)
        Me.BetriebsnummerTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.BetriebsnummerTextBox, "Arbeitgeberbetriebsnummer")
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "EMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(153, 209)
        Me.EMailTextBox.MaxLength = 50
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(186, 23)
        Me.EMailTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.EMailTextBox, "E-Mail")
        '
        'TelefaxTextBox
        '
        Me.TelefaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Telefax", True))
        Me.TelefaxTextBox.Location = New System.Drawing.Point(153, 177)
        Me.TelefaxTextBox.MaxLength = 25
        Me.TelefaxTextBox.Name = "TelefaxTextBox"
        Me.TelefaxTextBox.Size = New System.Drawing.Size(186, 23)
        Me.TelefaxTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TelefaxTextBox, "Telefax")
        '
        'BetriebsnrBGTextBox
        '
        Me.BetriebsnrBGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "BetriebsnrBG", True))
        Me.BetriebsnrBGTextBox.Location = New System.Drawing.Point(508, 3)
        Me.BetriebsnrBGTextBox.MaxLength = 8
        Me.BetriebsnrBGTextBox.Name = "BetriebsnrBGTextBox"
        Me.BetriebsnrBGTextBox.Size = New System.Drawing.Size(120, 23)
        Me.BetriebsnrBGTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.BetriebsnrBGTextBox, "Betriebsnummer der Berufsgenossenschaft")
        '
        'FirmennummerTextBox
        '
        Me.FirmennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Firmennummer", True))
        Me.FirmennummerTextBox.Enabled = False
        Me.FirmennummerTextBox.Location = New System.Drawing.Point(153, 3)
        Me.FirmennummerTextBox.Name = "FirmennummerTextBox"
        Me.FirmennummerTextBox.Size = New System.Drawing.Size(77, 23)
        Me.FirmennummerTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.FirmennummerTextBox, "Firmennummer")
        '
        'FirmennameTextBox
        '
        Me.FirmennameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Firmenname", True))
        Me.FirmennameTextBox.Location = New System.Drawing.Point(153, 32)
        Me.FirmennameTextBox.MaxLength = 50
        Me.FirmennameTextBox.Name = "FirmennameTextBox"
        Me.FirmennameTextBox.Size = New System.Drawing.Size(186, 23)
        Me.FirmennameTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.FirmennameTextBox, "Firmenname")
        '
        'PlzTextBox
        '
        Me.PlzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Plz", True))
        Me.PlzTextBox.Location = New System.Drawing.Point(153, 90)
        Me.PlzTextBox.MaxLength = 5
        Me.PlzTextBox.Name = "PlzTextBox"
        Me.PlzTextBox.Size = New System.Drawing.Size(60, 23)
        Me.PlzTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.PlzTextBox, "Postleitzahl")
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(153, 119)
        Me.OrtTextBox.MaxLength = 35
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(186, 23)
        Me.OrtTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.OrtTextBox, "Ort")
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(153, 148)
        Me.TelefonTextBox.MaxLength = 25
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(186, 23)
        Me.TelefonTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TelefonTextBox, "Telefon")
        '
        'KistVVComboBox
        '
        Me.KistVVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "KistVV", True))
        Me.KistVVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KistVVComboBox.FormattingEnabled = True
        Me.KistVVComboBox.Items.AddRange(New Object() {"5% Baden-Württ.", "7% Bayern", "5% Berlin", "5% Brandenburg", "7% Bremen", "4% Hamburg", "7% Hessen", "5% Mecklenb.- V.", "6% Niedersachsen", "7% Nordrhein-W.", "7% Rheinland-Pf.", "7% Saarland", "5% Sachsen", "5% Sachsen-Anh.", "6% Schleswig-H.", "5% Thüringen"})
        Me.KistVVComboBox.Location = New System.Drawing.Point(508, 209)
        Me.KistVVComboBox.Name = "KistVVComboBox"
        Me.KistVVComboBox.Size = New System.Drawing.Size(138, 25)
        Me.KistVVComboBox.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.KistVVComboBox, "Höhe der pauschalen KiSt für das ausgewählte Bundesland")
        '
        'PauKistVVCheckBox
        '
        Me.PauKistVVCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel1.SetColumnSpan(Me.PauKistVVCheckBox, 2)
        Me.PauKistVVCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FirmenstammBindingSource, "PauKistVV", True))
        Me.PauKistVVCheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PauKistVVCheckBox.Location = New System.Drawing.Point(372, 177)
        Me.PauKistVVCheckBox.Name = "PauKistVVCheckBox"
        Me.PauKistVVCheckBox.Size = New System.Drawing.Size(279, 26)
        Me.PauKistVVCheckBox.TabIndex = 15
        Me.PauKistVVCheckBox.Text = "Pausch. KiSt. Vereinf.Verfahren"
        Me.ToolTip1.SetToolTip(Me.PauKistVVCheckBox, "Anwendung des Vereinfachten Verfahrens für die Ermittlung der pauschalen Kirchens" &
                "teuer")
        Me.PauKistVVCheckBox.UseVisualStyleBackColor = True
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(153, 61)
        Me.StrasseTextBox.MaxLength = 35
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(186, 23)
        Me.StrasseTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.StrasseTextBox, "Strasse")
        '
        'LstAnmeldungComboBox
        '
        Me.LstAnmeldungComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "LstAnmeldung", True))
        Me.LstAnmeldungComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LstAnmeldungComboBox.FormattingEnabled = True
        Me.LstAnmeldungComboBox.Items.AddRange(New Object() {"monatlich", "1/4 jährlich", "jährlich"})
        Me.LstAnmeldungComboBox.Location = New System.Drawing.Point(508, 240)
        Me.LstAnmeldungComboBox.Name = "LstAnmeldungComboBox"
        Me.LstAnmeldungComboBox.Size = New System.Drawing.Size(138, 25)
        Me.LstAnmeldungComboBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.LstAnmeldungComboBox, "Zeitraum der Lohnsteueranmeldung")
        '
        'FirmenstammBindingNavigator
        '
        Me.FirmenstammBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FirmenstammBindingNavigator.BindingSource = Me.FirmenstammBindingSource
        Me.FirmenstammBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FirmenstammBindingNavigator.DeleteItem = Nothing
        Me.FirmenstammBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.FirmenstammBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FirmenstammBindingNavigatorSaveItem, Me.FirmenstammBindingNavigatorCancelItem})
        Me.FirmenstammBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FirmenstammBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FirmenstammBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FirmenstammBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FirmenstammBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FirmenstammBindingNavigator.Name = "FirmenstammBindingNavigator"
        Me.FirmenstammBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FirmenstammBindingNavigator.Size = New System.Drawing.Size(752, 27)
        Me.FirmenstammBindingNavigator.TabIndex = 1
        Me.FirmenstammBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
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
        'FirmenstammBindingNavigatorSaveItem
        '
        Me.FirmenstammBindingNavigatorSaveItem.Image = CType(resources.GetObject("FirmenstammBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FirmenstammBindingNavigatorSaveItem.Name = "FirmenstammBindingNavigatorSaveItem"
        Me.FirmenstammBindingNavigatorSaveItem.Size = New System.Drawing.Size(98, 24)
        Me.FirmenstammBindingNavigatorSaveItem.Text = "Speichern"
        '
        'FirmenstammBindingNavigatorCancelItem
        '
        Me.FirmenstammBindingNavigatorCancelItem.Image = CType(resources.GetObject("FirmenstammBindingNavigatorCancelItem.Image"), System.Drawing.Image)
        Me.FirmenstammBindingNavigatorCancelItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FirmenstammBindingNavigatorCancelItem.Name = "FirmenstammBindingNavigatorCancelItem"
        Me.FirmenstammBindingNavigatorCancelItem.Size = New System.Drawing.Size(111, 24)
        Me.FirmenstammBindingNavigatorCancelItem.Text = "Rückgängig"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(636, 385)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 44)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Firmenstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(752, 444)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FirmenstammBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Firmenstamm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Firmenstamm"
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmenstammBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FirmenstammBindingNavigator.ResumeLayout(False)
        Me.FirmenstammBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Test1DataSet As Test1DataSet
    Friend WithEvents FirmenstammBindingSource As BindingSource
    Friend WithEvents FirmenstammBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents FirmenstammBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents FirmennummerTextBox As TextBox
    Friend WithEvents FiamtNrTextBox As TextBox
    Friend WithEvents FinanzamtTextBox As TextBox
    Friend WithEvents SteuernummerTextBox As TextBox
    Friend WithEvents StnummerTextBox As TextBox
    Friend WithEvents BetriebsnummerTextBox As TextBox
    Friend WithEvents EMailTextBox As TextBox
    Friend WithEvents TelefaxTextBox As TextBox
    Friend WithEvents StrasseTextBox As TextBox
    Friend WithEvents BetriebsnrBGTextBox As TextBox
    Friend WithEvents FirmennameTextBox As TextBox
    Friend WithEvents PlzTextBox As TextBox
    Friend WithEvents OrtTextBox As TextBox
    Friend WithEvents TelefonTextBox As TextBox
    Friend WithEvents KistVVComboBox As ComboBox
    Friend WithEvents PauKistVVCheckBox As CheckBox
    Friend WithEvents LstAnmeldungComboBox As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents FirmenstammBindingNavigatorCancelItem As ToolStripButton
End Class
