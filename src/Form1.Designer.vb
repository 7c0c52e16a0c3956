Partial Class Form1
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PersNummerLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim GeburtsdatumLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim VersnrLabel As System.Windows.Forms.Label
        Dim SteuerIDLabel As System.Windows.Forms.Label
        Dim FirmennummerLabel As System.Windows.Forms.Label
        Dim EintrittLabel As System.Windows.Forms.Label
        Dim AustrittLabel As System.Windows.Forms.Label
        Dim WoeAZLabel As System.Windows.Forms.Label
        Dim UrlAnspruchLabel As System.Windows.Forms.Label
        Dim ResturlaubLabel As System.Windows.Forms.Label
        Dim IbanLabel As System.Windows.Forms.Label
        Dim BanknameLabel As System.Windows.Forms.Label
        Dim BICLabel As System.Windows.Forms.Label
        Dim GeburtsnameLabel As System.Windows.Forms.Label
        Dim TitelLabel As System.Windows.Forms.Label
        Dim GeschlechtLabel As System.Windows.Forms.Label
        Dim StaatLabel As System.Windows.Forms.Label
        Dim TaetigkeitLabel As System.Windows.Forms.Label
        Dim BerufLabel As System.Windows.Forms.Label
        Dim StrasseBOLabel As System.Windows.Forms.Label
        Dim PLZBOLabel As System.Windows.Forms.Label
        Dim OrtBOLabel As System.Windows.Forms.Label
        Dim eTinLabel As System.Windows.Forms.Label
        Dim EntfKMLabel As System.Windows.Forms.Label
        Dim AnzULabel As System.Windows.Forms.Label
        Dim SteuerklasseLabel As System.Windows.Forms.Label
        Dim KinderfreibetragLabel As System.Windows.Forms.Label
        Dim FaktorLabel As System.Windows.Forms.Label
        Dim MFreibetragLabel As System.Windows.Forms.Label
        Dim JFreibetragLabel As System.Windows.Forms.Label
        Dim KonfessionLabel As System.Windows.Forms.Label
        Dim KonfessionEheLabel As System.Windows.Forms.Label
        Dim KirchensteuerLabel As System.Windows.Forms.Label
        Dim SteuertageLabel As System.Windows.Forms.Label
        Dim KKnummerLabel As System.Windows.Forms.Label
        Dim BgruppeKVLabel As System.Windows.Forms.Label
        Dim BgruppeRVLabel As System.Windows.Forms.Label
        Dim BgruppeAVLabel As System.Windows.Forms.Label
        Dim BgruppePVLabel As System.Windows.Forms.Label
        Dim PersgruppeLabel As System.Windows.Forms.Label
        Dim SVTageLabel As System.Windows.Forms.Label
        Dim PrivateKVLabel As System.Windows.Forms.Label
        Dim PrivatePVLabel As System.Windows.Forms.Label
        Dim BasisPrivateKVLabel As System.Windows.Forms.Label
        Dim BasisPrivatePVLabel As System.Windows.Forms.Label
        Dim UgbZAGLabel As System.Windows.Forms.Label
        Dim BGStundenLabel As System.Windows.Forms.Label
        Dim BGGTSLabel As System.Windows.Forms.Label
        Dim GehaltLabel As System.Windows.Forms.Label
        Dim ZulageLabel As System.Windows.Forms.Label
        Dim ProvisionLabel As System.Windows.Forms.Label
        Dim FirmenwagenLabel As System.Windows.Forms.Label
        Dim KmVersteuerungLabel As System.Windows.Forms.Label
        Dim SachbezugLabel As System.Windows.Forms.Label
        Dim SachbezugFreiLabel As System.Windows.Forms.Label
        Dim LFZUrlaubLabel As System.Windows.Forms.Label
        Dim LFZKrankLabel As System.Windows.Forms.Label
        Dim LFZFeiertagLabel As System.Windows.Forms.Label
        Dim NettolfdLabel As System.Windows.Forms.Label
        Dim NettoeinLabel As System.Windows.Forms.Label
        Dim NettoausLabel As System.Windows.Forms.Label
        Dim EinmalbezugLabel As System.Windows.Forms.Label
        Dim UrlgeldLabel As System.Windows.Forms.Label
        Dim WeihngeldLabel As System.Windows.Forms.Label
        Dim UrlabgeltungLabel As System.Windows.Forms.Label
        Dim SachbezugEinmalLabel As System.Windows.Forms.Label
        Dim NettoeinmalLabel As System.Windows.Forms.Label
        Dim AbfindungLabel As System.Windows.Forms.Label
        Dim AbfindungEinmalLabel As System.Windows.Forms.Label
        Dim JubiläumLabel As System.Windows.Forms.Label
        Dim EnergieLabel As System.Windows.Forms.Label
        Dim InflationLabel As System.Windows.Forms.Label
        Dim MutterschutzLabel As System.Windows.Forms.Label
        Dim SonntagLabel As System.Windows.Forms.Label
        Dim FeiertagLabel As System.Windows.Forms.Label
        Dim NachtLabel As System.Windows.Forms.Label
        Dim SamstagLabel As System.Windows.Forms.Label
        Dim ÜleiterLabel As System.Windows.Forms.Label
        Dim ZahlungSTSVFreiLabel As System.Windows.Forms.Label
        Dim ErhBeihilfePVANLabel As System.Windows.Forms.Label
        Dim ErhBeihilfePVAGLabel As System.Windows.Forms.Label
        Dim AushilfePVANLabel As System.Windows.Forms.Label
        Dim AushilfePVAGLabel As System.Windows.Forms.Label
        Dim VerpflegungLabel As System.Windows.Forms.Label
        Dim HaushaltLabel As System.Windows.Forms.Label
        Dim FahrgeldPflLabel As System.Windows.Forms.Label
        Dim FahrgeldFreiLabel As System.Windows.Forms.Label
        Dim FahrgeldPVAGLabel As System.Windows.Forms.Label
        Dim FahrgeldPVANLabel As System.Windows.Forms.Label
        Dim JobTicketPflLabel As System.Windows.Forms.Label
        Dim JobTicketFreiLabel As System.Windows.Forms.Label
        Dim JobTicketPVAGLabel As System.Windows.Forms.Label
        Dim JobTicketPVANLabel As System.Windows.Forms.Label
        Dim VersorgungsbezugLabel As System.Windows.Forms.Label
        Dim SVBruttoVBLabel As System.Windows.Forms.Label
        Dim ErstbezugsjahrLabel As System.Windows.Forms.Label
        Dim VbezerstjahrLabel As System.Windows.Forms.Label
        Dim SonsterstjahrLabel As System.Windows.Forms.Label
        Dim SterbegeldLabel As System.Windows.Forms.Label
        Dim SonstVBLabel As System.Windows.Forms.Label
        Dim AbfindungVBLabel As System.Windows.Forms.Label
        Dim JubiläumVBLabel As System.Windows.Forms.Label
        Dim SpalteStundenLabel As System.Windows.Forms.Label
        Dim SpalteStundensatzLabel As System.Windows.Forms.Label
        Dim SpalteProzentLabel As System.Windows.Forms.Label
        Dim SpalteBetragLabel As System.Windows.Forms.Label
        Dim ÜzeitStdLabel As System.Windows.Forms.Label
        Dim ÜzeitZStdLabel As System.Windows.Forms.Label
        Dim SonntagStdLabel As System.Windows.Forms.Label
        Dim Sonntag1StdLabel As System.Windows.Forms.Label
        Dim FeiertagStdLabel As System.Windows.Forms.Label
        Dim Feiertag1StdLabel As System.Windows.Forms.Label
        Dim NachtStdLabel As System.Windows.Forms.Label
        Dim Nacht1StdLabel As System.Windows.Forms.Label
        Dim SpalteStundenLabel2 As System.Windows.Forms.Label
        Dim SpalteStundensatzLabel2 As System.Windows.Forms.Label
        Dim SpalteBetragLabel2 As System.Windows.Forms.Label
        Dim StdlStundenLabel As System.Windows.Forms.Label
        Dim LFZUrlaubStdLabel As System.Windows.Forms.Label
        Dim LFZKrankStdLabel As System.Windows.Forms.Label
        Dim LFZFeiertagStdLabel As System.Windows.Forms.Label
        Dim VWLAGLabel As System.Windows.Forms.Label
        Dim VWLANLabel As System.Windows.Forms.Label
        Dim PensionLabel As System.Windows.Forms.Label
        Dim PensionEinLabel As System.Windows.Forms.Label
        Dim ZulageBAVLabel As System.Windows.Forms.Label
        Dim DVlfdLabel As System.Windows.Forms.Label
        Dim DVeinmalLabel As System.Windows.Forms.Label
        Dim DVPVAGlfdLabel As System.Windows.Forms.Label
        Dim DVPVANlfdLabel As System.Windows.Forms.Label
        Dim DVPVAGEinLabel As System.Windows.Forms.Label
        Dim DVPVANEinLabel As System.Windows.Forms.Label
        Dim KUGSollentgeltLabel As System.Windows.Forms.Label
        Dim KUGIstentgeltLabel As System.Windows.Forms.Label
        Dim KUGSollLstgSatzLabel As System.Windows.Forms.Label
        Dim KUGIstLstgSatzLabel As System.Windows.Forms.Label
        Dim KUGLstgSatzLabel As System.Windows.Forms.Label
        Dim KUGAusfallStdLabel As System.Windows.Forms.Label
        Dim KUGKrankStdLabel As System.Windows.Forms.Label
        Dim KUGKrkgeldStdLabel As System.Windows.Forms.Label
        Dim KUGKrankengeldLabel As System.Windows.Forms.Label
        Dim KUGFeiertagLabel As System.Windows.Forms.Label
        Dim KUGGeldLabel As System.Windows.Forms.Label
        Dim KUGAGZuschLabel As System.Windows.Forms.Label
        Dim AbrechnungsmonatLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Test1DataSet = New CALRILIN.Test1DataSet()
        Me.PersonalstammBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LohnkontoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FehlzeitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BnachweisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LstBeschBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FirmenstammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KrankenkassenstammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.GesetzlicheWerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InhaltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegistrierungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalstammBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.PersonalstammBindingNavigatorCancelItem = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PersonalstammDataGridView = New System.Windows.Forms.DataGridView()
        Me.PersNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PersNummerTextBox = New System.Windows.Forms.TextBox()
        Me.VornameTextBox = New System.Windows.Forms.TextBox()
        Me.NachnameTextBox = New System.Windows.Forms.TextBox()
        Me.GeburtsdatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AlterLabel = New System.Windows.Forms.Label()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.VersnrTextBox = New System.Windows.Forms.TextBox()
        Me.SteuerIDTextBox = New System.Windows.Forms.TextBox()
        Me.FirmennummerComboBox = New System.Windows.Forms.ComboBox()
        Me.FirmennameLabel1 = New System.Windows.Forms.Label()
        Me.EintrittDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AustrittTextBox = New System.Windows.Forms.TextBox()
        Me.AustrittDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.WoeAZTextBox = New System.Windows.Forms.TextBox()
        Me.UrlAnspruchTextBox = New System.Windows.Forms.TextBox()
        Me.ResturlaubTextBox = New System.Windows.Forms.TextBox()
        Me.IbanTextBox = New System.Windows.Forms.TextBox()
        Me.BanknameTextBox = New System.Windows.Forms.TextBox()
        Me.BICTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.GeburtsnameTextBox = New System.Windows.Forms.TextBox()
        Me.TitelTextBox = New System.Windows.Forms.TextBox()
        Me.GeschlechtComboBox = New System.Windows.Forms.ComboBox()
        Me.StaatTextBox = New System.Windows.Forms.TextBox()
        Me.TaetigkeitTextBox = New System.Windows.Forms.TextBox()
        Me.TaetigkeitTextBox1 = New System.Windows.Forms.TextBox()
        Me.StrasseBOTextBox = New System.Windows.Forms.TextBox()
        Me.PLZBOTextBox = New System.Windows.Forms.TextBox()
        Me.OrtBOTextBox = New System.Windows.Forms.TextBox()
        Me.ETinTextBox = New System.Windows.Forms.TextBox()
        Me.EntfKMTextBox = New System.Windows.Forms.TextBox()
        Me.AnzUTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.VornameLabel2 = New System.Windows.Forms.Label()
        Me.NachnameLabel2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SteuerklasseComboBox = New System.Windows.Forms.ComboBox()
        Me.KinderfreibetragComboBox = New System.Windows.Forms.ComboBox()
        Me.FaktorTextBox = New System.Windows.Forms.TextBox()
        Me.MFreibetragTextBox = New System.Windows.Forms.TextBox()
        Me.JFreibetragTextBox = New System.Windows.Forms.TextBox()
        Me.KonfessionComboBox = New System.Windows.Forms.ComboBox()
        Me.KonfessionEheComboBox = New System.Windows.Forms.ComboBox()
        Me.KirchensteuerComboBox = New System.Windows.Forms.ComboBox()
        Me.SteuertageComboBox = New System.Windows.Forms.ComboBox()
        Me.PausteuerCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.VornameLabel3 = New System.Windows.Forms.Label()
        Me.NachnameLabel3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.KKnummerComboBox = New System.Windows.Forms.ComboBox()
        Me.KrkLabel = New System.Windows.Forms.Label()
        Me.UmlageLabel = New System.Windows.Forms.Label()
        Me.UmlageProLabel = New System.Windows.Forms.Label()
        Me.ZusatzLabel = New System.Windows.Forms.Label()
        Me.ZusatzbeiLabel = New System.Windows.Forms.Label()
        Me.BgruppeKVComboBox = New System.Windows.Forms.ComboBox()
        Me.BgruppeRVComboBox = New System.Windows.Forms.ComboBox()
        Me.BgruppeAVComboBox = New System.Windows.Forms.ComboBox()
        Me.BgruppePVComboBox = New System.Windows.Forms.ComboBox()
        Me.PersgruppeComboBox = New System.Windows.Forms.ComboBox()
        Me.SVTageComboBox = New System.Windows.Forms.ComboBox()
        Me.PrivateKVTextBox = New System.Windows.Forms.TextBox()
        Me.PrivatePVTextBox = New System.Windows.Forms.TextBox()
        Me.BasisPrivateKVTextBox = New System.Windows.Forms.TextBox()
        Me.BasisPrivatePVTextBox = New System.Windows.Forms.TextBox()
        Me.UgbZAGTextBox = New System.Windows.Forms.TextBox()
        Me.BGStundenTextBox = New System.Windows.Forms.TextBox()
        Me.BGGTSTextBox = New System.Windows.Forms.TextBox()
        Me.AGZuschussCheckBox = New System.Windows.Forms.CheckBox()
        Me.GeringCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVZuschlagCheckBox = New System.Windows.Forms.CheckBox()
        Me.PVSachsenCheckBox = New System.Windows.Forms.CheckBox()
        Me.BBGOstCheckBox = New System.Windows.Forms.CheckBox()
        Me.GleitzoneCheckBox = New System.Windows.Forms.CheckBox()
        Me.GleitzoneBesitzCheckBox = New System.Windows.Forms.CheckBox()
        Me.GleitzoneRVCheckBox = New System.Windows.Forms.CheckBox()
        Me.MinijobCheckBox = New System.Windows.Forms.CheckBox()
        Me.MehrfachCheckBox = New System.Windows.Forms.CheckBox()
        Me.KeineInsoCheckBox = New System.Windows.Forms.CheckBox()
        Me.AKBremenCheckBox = New System.Windows.Forms.CheckBox()
        Me.AKSaarCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.VornameLabel4 = New System.Windows.Forms.Label()
        Me.NachnameLabel4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GehaltTextBox = New System.Windows.Forms.TextBox()
        Me.ZulageTextBox = New System.Windows.Forms.TextBox()
        Me.ProvisionTextBox = New System.Windows.Forms.TextBox()
        Me.FirmenwagenTextBox = New System.Windows.Forms.TextBox()
        Me.KmVersteuerungTextBox = New System.Windows.Forms.TextBox()
        Me.SachbezugTextBox = New System.Windows.Forms.TextBox()
        Me.SachbezugFreiTextBox = New System.Windows.Forms.TextBox()
        Me.LFZUrlaubTextBox = New System.Windows.Forms.TextBox()
        Me.LFZKrankTextBox = New System.Windows.Forms.TextBox()
        Me.LFZFeiertagTextBox = New System.Windows.Forms.TextBox()
        Me.NettolfdTextBox = New System.Windows.Forms.TextBox()
        Me.NettoeinTextBox = New System.Windows.Forms.TextBox()
        Me.NettoausTextBox = New System.Windows.Forms.TextBox()
        Me.EinmalbezugTextBox = New System.Windows.Forms.TextBox()
        Me.UrlgeldTextBox = New System.Windows.Forms.TextBox()
        Me.WeihngeldTextBox = New System.Windows.Forms.TextBox()
        Me.UrlabgeltungTextBox = New System.Windows.Forms.TextBox()
        Me.SachbezugEinmalTextBox = New System.Windows.Forms.TextBox()
        Me.NettoeinmalTextBox = New System.Windows.Forms.TextBox()
        Me.AbfindungTextBox = New System.Windows.Forms.TextBox()
        Me.AbfindungEinmalTextBox = New System.Windows.Forms.TextBox()
        Me.JubiläumTextBox = New System.Windows.Forms.TextBox()
        Me.EnergieTextBox = New System.Windows.Forms.TextBox()
        Me.InflationTextBox = New System.Windows.Forms.TextBox()
        Me.MutterschutzTextBox = New System.Windows.Forms.TextBox()
        Me.SonntagTextBox = New System.Windows.Forms.TextBox()
        Me.FeiertagTextBox = New System.Windows.Forms.TextBox()
        Me.NachtTextBox = New System.Windows.Forms.TextBox()
        Me.SamstagTextBox = New System.Windows.Forms.TextBox()
        Me.ÜleiterTextBox = New System.Windows.Forms.TextBox()
        Me.ZahlungSTSVFreiTextBox = New System.Windows.Forms.TextBox()
        Me.ErhBeihilfePVANTextBox = New System.Windows.Forms.TextBox()
        Me.ErhBeihilfePVAGTextBox = New System.Windows.Forms.TextBox()
        Me.AushilfePVANTextBox = New System.Windows.Forms.TextBox()
        Me.AushilfePVAGTextBox = New System.Windows.Forms.TextBox()
        Me.VerpflegungTextBox = New System.Windows.Forms.TextBox()
        Me.HaushaltTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.FahrgeldPflTextBox = New System.Windows.Forms.TextBox()
        Me.FahrgeldFreiTextBox = New System.Windows.Forms.TextBox()
        Me.FahrgeldPVAGTextBox = New System.Windows.Forms.TextBox()
        Me.FahrgeldPVANTextBox = New System.Windows.Forms.TextBox()
        Me.JobTicketPflTextBox = New System.Windows.Forms.TextBox()
        Me.JobTicketFreiTextBox = New System.Windows.Forms.TextBox()
        Me.JobTicketPVAGTextBox = New System.Windows.Forms.TextBox()
        Me.JobTicketPVANTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.VersorgungsbezugTextBox = New System.Windows.Forms.TextBox()
        Me.SVBruttoVBTextBox = New System.Windows.Forms.TextBox()
        Me.ErstbezugsjahrComboBox = New System.Windows.Forms.ComboBox()
        Me.VbezerstjahrTextBox = New System.Windows.Forms.TextBox()
        Me.SonsterstjahrTextBox = New System.Windows.Forms.TextBox()
        Me.SterbegeldTextBox = New System.Windows.Forms.TextBox()
        Me.SonstVBTextBox = New System.Windows.Forms.TextBox()
        Me.AbfindungVBTextBox = New System.Windows.Forms.TextBox()
        Me.JubiläumVBTextBox = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.VornameLabel5 = New System.Windows.Forms.Label()
        Me.NachnameLabel5 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ÜzeitStdTextBox = New System.Windows.Forms.TextBox()
        Me.ÜzeitFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.ÜstBetragTextBox = New System.Windows.Forms.TextBox()
        Me.ÜzeitZStdTextBox = New System.Windows.Forms.TextBox()
        Me.ÜzeitZFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.ÜzeitZProzentTextBox = New System.Windows.Forms.TextBox()
        Me.ÜstZBetragTextBox = New System.Windows.Forms.TextBox()
        Me.SonntagStdTextBox = New System.Windows.Forms.TextBox()
        Me.SonntagFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.SonntagProzentTextBox = New System.Windows.Forms.TextBox()
        Me.SonntagBetragTextBox = New System.Windows.Forms.TextBox()
        Me.Sonntag1StdTextBox = New System.Windows.Forms.TextBox()
        Me.Sonntag1FaktorTextBox = New System.Windows.Forms.TextBox()
        Me.Sonntag1ProzentTextBox = New System.Windows.Forms.TextBox()
        Me.Sonntag1BetragTextBox = New System.Windows.Forms.TextBox()
        Me.FeiertagStdTextBox = New System.Windows.Forms.TextBox()
        Me.FeiertagFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.FeiertagProzentTextBox = New System.Windows.Forms.TextBox()
        Me.FeiertagBetragTextBox = New System.Windows.Forms.TextBox()
        Me.Feiertag1StdTextBox = New System.Windows.Forms.TextBox()
        Me.Feiertag1FaktorTextBox = New System.Windows.Forms.TextBox()
        Me.Feiertag1ProzentTextBox = New System.Windows.Forms.TextBox()
        Me.Feiertag1BetragTextBox = New System.Windows.Forms.TextBox()
        Me.NachtStdTextBox = New System.Windows.Forms.TextBox()
        Me.NachtFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.NachtProzentTextBox = New System.Windows.Forms.TextBox()
        Me.NachtBetragTextBox = New System.Windows.Forms.TextBox()
        Me.Nacht1StdTextBox = New System.Windows.Forms.TextBox()
        Me.Nacht1FaktorTextBox = New System.Windows.Forms.TextBox()
        Me.Nacht1ProzentTextBox = New System.Windows.Forms.TextBox()
        Me.Nacht1BetragTextBox = New System.Windows.Forms.TextBox()
        Me.SamstagStdLabel = New System.Windows.Forms.Label()
        Me.SamstagStdTextBox = New System.Windows.Forms.TextBox()
        Me.SamstagFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.SamstagProzentTextBox = New System.Windows.Forms.TextBox()
        Me.SamstagBetragTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.StdlStundenTextBox = New System.Windows.Forms.TextBox()
        Me.StdlFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.StdlBetragTextBox = New System.Windows.Forms.TextBox()
        Me.LFZUrlaubStdTextBox = New System.Windows.Forms.TextBox()
        Me.LFZUrlaubFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.LFZUrlaubBetragTextBox = New System.Windows.Forms.TextBox()
        Me.LFZKrankStdTextBox = New System.Windows.Forms.TextBox()
        Me.LFZKrankFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.LFZKrankBetragTextBox = New System.Windows.Forms.TextBox()
        Me.LFZFeiertagStdTextBox = New System.Windows.Forms.TextBox()
        Me.LFZFeiertagFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.LFZFeiertagBetragTextBox = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.VornameLabel11 = New System.Windows.Forms.Label()
        Me.NachnameLabel11 = New System.Windows.Forms.Label()
        Me.VWLAGTextBox = New System.Windows.Forms.TextBox()
        Me.VWLANTextBox = New System.Windows.Forms.TextBox()
        Me.PensionTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PensionEinTextBox = New System.Windows.Forms.TextBox()
        Me.ZulageBAVTextBox = New System.Windows.Forms.TextBox()
        Me.DVlfdTextBox = New System.Windows.Forms.TextBox()
        Me.DVeinmalTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.DVPVAGlfdTextBox = New System.Windows.Forms.TextBox()
        Me.DVPVANlfdTextBox = New System.Windows.Forms.TextBox()
        Me.DVPVAGEinTextBox = New System.Windows.Forms.TextBox()
        Me.DVPVANEinTextBox = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.VornameLabel10 = New System.Windows.Forms.Label()
        Me.NachnameLabel10 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.KUGSollentgeltTextBox = New System.Windows.Forms.TextBox()
        Me.KUGIstentgeltTextBox = New System.Windows.Forms.TextBox()
        Me.KUGSollLstgSatzTextBox = New System.Windows.Forms.TextBox()
        Me.KUGIstLstgSatzTextBox = New System.Windows.Forms.TextBox()
        Me.KUGLstgSatzComboBox = New System.Windows.Forms.ComboBox()
        Me.KUGAusfallStdTextBox = New System.Windows.Forms.TextBox()
        Me.KUGKrankStdTextBox = New System.Windows.Forms.TextBox()
        Me.KUGKrkgeldStdTextBox = New System.Windows.Forms.TextBox()
        Me.KUGKrankengeldTextBox = New System.Windows.Forms.TextBox()
        Me.KUGFeiertagTextBox = New System.Windows.Forms.TextBox()
        Me.KUGGeldTextBox = New System.Windows.Forms.TextBox()
        Me.KUGAGZuschTextBox = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.VornameLabel6 = New System.Windows.Forms.Label()
        Me.NachnameLabel6 = New System.Windows.Forms.Label()
        Me.AbrechnungDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ButtonEchtabrechnung = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.VornameLabel7 = New System.Windows.Forms.Label()
        Me.NachnameLabel7 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.JahrDataGridView = New System.Windows.Forms.DataGridView()
        Me.LohnkontoDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gesamtbrutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Netto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nettoeinbehalt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nettoauszahlung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.VornameLabel8 = New System.Windows.Forms.Label()
        Me.NachnameLabel8 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ButtonKalenderladen = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.FehlzeitenDataGridView = New System.Windows.Forms.DataGridView()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Spalte1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Operator1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Wert1TextBox = New System.Windows.Forms.TextBox()
        Me.Logisch1ComboBox = New System.Windows.Forms.ComboBox()
        Me.Spalte2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Operator2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Wert2TextBox = New System.Windows.Forms.TextBox()
        Me.Logisch2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Spalte3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Operator3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Wert3TextBox = New System.Windows.Forms.TextBox()
        Me.Logisch3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Spalte4ComboBox = New System.Windows.Forms.ComboBox()
        Me.Operator4ComboBox = New System.Windows.Forms.ComboBox()
        Me.Wert4TextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.VornameLabel9 = New System.Windows.Forms.Label()
        Me.NachnameLabel9 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.ReportDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LabelPersnr1 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.LabelJahr1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LabelMonat1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LabelPersnr2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LabelJahr2 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LabelJahr3 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LabelMonat3 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MonatJahrDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LabelJahr = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LabelMonat = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LabelJahr4 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.DLSDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelJahrDLS = New System.Windows.Forms.Label()
        Me.ButtonDLSAGStamm = New System.Windows.Forms.Button()
        Me.ButtonDLSANStamm = New System.Windows.Forms.Button()
        Me.ButtonDLSLohnarten = New System.Windows.Forms.Button()
        Me.ButtonDLSLohnkonten = New System.Windows.Forms.Button()
        Me.ButtonDLSSozial = New System.Windows.Forms.Button()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        PersNummerLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        GeburtsdatumLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        VersnrLabel = New System.Windows.Forms.Label()
        SteuerIDLabel = New System.Windows.Forms.Label()
        FirmennummerLabel = New System.Windows.Forms.Label()
        EintrittLabel = New System.Windows.Forms.Label()
        AustrittLabel = New System.Windows.Forms.Label()
        WoeAZLabel = New System.Windows.Forms.Label()
        UrlAnspruchLabel = New System.Windows.Forms.Label()
        ResturlaubLabel = New System.Windows.Forms.Label()
        IbanLabel = New System.Windows.Forms.Label()
        BanknameLabel = New System.Windows.Forms.Label()
        BICLabel = New System.Windows.Forms.Label()
        GeburtsnameLabel = New System.Windows.Forms.Label()
        TitelLabel = New System.Windows.Forms.Label()
        GeschlechtLabel = New System.Windows.Forms.Label()
        StaatLabel = New System.Windows.Forms.Label()
        TaetigkeitLabel = New System.Windows.Forms.Label()
        BerufLabel = New System.Windows.Forms.Label()
        StrasseBOLabel = New System.Windows.Forms.Label()
        PLZBOLabel = New System.Windows.Forms.Label()
        OrtBOLabel = New System.Windows.Forms.Label()
        eTinLabel = New System.Windows.Forms.Label()
        EntfKMLabel = New System.Windows.Forms.Label()
        AnzULabel = New System.Windows.Forms.Label()
        SteuerklasseLabel = New System.Windows.Forms.Label()
        KinderfreibetragLabel = New System.Windows.Forms.Label()
        FaktorLabel = New System.Windows.Forms.Label()
        MFreibetragLabel = New System.Windows.Forms.Label()
        JFreibetragLabel = New System.Windows.Forms.Label()
        KonfessionLabel = New System.Windows.Forms.Label()
        KonfessionEheLabel = New System.Windows.Forms.Label()
        KirchensteuerLabel = New System.Windows.Forms.Label()
        SteuertageLabel = New System.Windows.Forms.Label()
        KKnummerLabel = New System.Windows.Forms.Label()
        BgruppeKVLabel = New System.Windows.Forms.Label()
        BgruppeRVLabel = New System.Windows.Forms.Label()
        BgruppeAVLabel = New System.Windows.Forms.Label()
        BgruppePVLabel = New System.Windows.Forms.Label()
        PersgruppeLabel = New System.Windows.Forms.Label()
        SVTageLabel = New System.Windows.Forms.Label()
        PrivateKVLabel = New System.Windows.Forms.Label()
        PrivatePVLabel = New System.Windows.Forms.Label()
        BasisPrivateKVLabel = New System.Windows.Forms.Label()
        BasisPrivatePVLabel = New System.Windows.Forms.Label()
        UgbZAGLabel = New System.Windows.Forms.Label()
        BGStundenLabel = New System.Windows.Forms.Label()
        BGGTSLabel = New System.Windows.Forms.Label()
        GehaltLabel = New System.Windows.Forms.Label()
        ZulageLabel = New System.Windows.Forms.Label()
        ProvisionLabel = New System.Windows.Forms.Label()
        FirmenwagenLabel = New System.Windows.Forms.Label()
        KmVersteuerungLabel = New System.Windows.Forms.Label()
        SachbezugLabel = New System.Windows.Forms.Label()
        SachbezugFreiLabel = New System.Windows.Forms.Label()
        LFZUrlaubLabel = New System.Windows.Forms.Label()
        LFZKrankLabel = New System.Windows.Forms.Label()
        LFZFeiertagLabel = New System.Windows.Forms.Label()
        NettolfdLabel = New System.Windows.Forms.Label()
        NettoeinLabel = New System.Windows.Forms.Label()
        NettoausLabel = New System.Windows.Forms.Label()
        EinmalbezugLabel = New System.Windows.Forms.Label()
        UrlgeldLabel = New System.Windows.Forms.Label()
        WeihngeldLabel = New System.Windows.Forms.Label()
        UrlabgeltungLabel = New System.Windows.Forms.Label()
        SachbezugEinmalLabel = New System.Windows.Forms.Label()
        NettoeinmalLabel = New System.Windows.Forms.Label()
        AbfindungLabel = New System.Windows.Forms.Label()
        AbfindungEinmalLabel = New System.Windows.Forms.Label()
        JubiläumLabel = New System.Windows.Forms.Label()
        EnergieLabel = New System.Windows.Forms.Label()
        InflationLabel = New System.Windows.Forms.Label()
        MutterschutzLabel = New System.Windows.Forms.Label()
        SonntagLabel = New System.Windows.Forms.Label()
        FeiertagLabel = New System.Windows.Forms.Label()
        NachtLabel = New System.Windows.Forms.Label()
        SamstagLabel = New System.Windows.Forms.Label()
        ÜleiterLabel = New System.Windows.Forms.Label()
        ZahlungSTSVFreiLabel = New System.Windows.Forms.Label()
        ErhBeihilfePVANLabel = New System.Windows.Forms.Label()
        ErhBeihilfePVAGLabel = New System.Windows.Forms.Label()
        AushilfePVANLabel = New System.Windows.Forms.Label()
        AushilfePVAGLabel = New System.Windows.Forms.Label()
        VerpflegungLabel = New System.Windows.Forms.Label()
        HaushaltLabel = New System.Windows.Forms.Label()
        FahrgeldPflLabel = New System.Windows.Forms.Label()
        FahrgeldFreiLabel = New System.Windows.Forms.Label()
        FahrgeldPVAGLabel = New System.Windows.Forms.Label()
        FahrgeldPVANLabel = New System.Windows.Forms.Label()
        JobTicketPflLabel = New System.Windows.Forms.Label()
        JobTicketFreiLabel = New System.Windows.Forms.Label()
        JobTicketPVAGLabel = New System.Windows.Forms.Label()
        JobTicketPVANLabel = New System.Windows.Forms.Label()
        VersorgungsbezugLabel = New System.Windows.Forms.Label()
        SVBruttoVBLabel = New System.Windows.Forms.Label()
        ErstbezugsjahrLabel = New System.Windows.Forms.Label()
        VbezerstjahrLabel = New System.Windows.Forms.Label()
        SonsterstjahrLabel = New System.Windows.Forms.Label()
        SterbegeldLabel = New System.Windows.Forms.Label()
        SonstVBLabel = New System.Windows.Forms.Label()
        AbfindungVBLabel = New System.Windows.Forms.Label()
        JubiläumVBLabel = New System.Windows.Forms.Label()
        SpalteStundenLabel = New System.Windows.Forms.Label()
        SpalteStundensatzLabel = New System.Windows.Forms.Label()
        SpalteProzentLabel = New System.Windows.Forms.Label()
        SpalteBetragLabel = New System.Windows.Forms.Label()
        ÜzeitStdLabel = New System.Windows.Forms.Label()
        ÜzeitZStdLabel = New System.Windows.Forms.Label()
        SonntagStdLabel = New System.Windows.Forms.Label()
        Sonntag1StdLabel = New System.Windows.Forms.Label()
        FeiertagStdLabel = New System.Windows.Forms.Label()
        Feiertag1StdLabel = New System.Windows.Forms.Label()
        NachtStdLabel = New System.Windows.Forms.Label()
        Nacht1StdLabel = New System.Windows.Forms.Label()
        SpalteStundenLabel2 = New System.Windows.Forms.Label()
        SpalteStundensatzLabel2 = New System.Windows.Forms.Label()
        SpalteBetragLabel2 = New System.Windows.Forms.Label()
        StdlStundenLabel = New System.Windows.Forms.Label()
        LFZUrlaubStdLabel = New System.Windows.Forms.Label()
        LFZKrankStdLabel = New System.Windows.Forms.Label()
        LFZFeiertagStdLabel = New System.Windows.Forms.Label()
        VWLAGLabel = New System.Windows.Forms.Label()
        VWLANLabel = New System.Windows.Forms.Label()
        PensionLabel = New System.Windows.Forms.Label()
        PensionEinLabel = New System.Windows.Forms.Label()
        ZulageBAVLabel = New System.Windows.Forms.Label()
        DVlfdLabel = New System.Windows.Forms.Label()
        DVeinmalLabel = New System.Windows.Forms.Label()
        DVPVAGlfdLabel = New System.Windows.Forms.Label()
        DVPVANlfdLabel = New System.Windows.Forms.Label()
        DVPVAGEinLabel = New System.Windows.Forms.Label()
        DVPVANEinLabel = New System.Windows.Forms.Label()
        KUGSollentgeltLabel = New System.Windows.Forms.Label()
        KUGIstentgeltLabel = New System.Windows.Forms.Label()
        KUGSollLstgSatzLabel = New System.Windows.Forms.Label()
        KUGIstLstgSatzLabel = New System.Windows.Forms.Label()
        KUGLstgSatzLabel = New System.Windows.Forms.Label()
        KUGAusfallStdLabel = New System.Windows.Forms.Label()
        KUGKrankStdLabel = New System.Windows.Forms.Label()
        KUGKrkgeldStdLabel = New System.Windows.Forms.Label()
        KUGKrankengeldLabel = New System.Windows.Forms.Label()
        KUGFeiertagLabel = New System.Windows.Forms.Label()
        KUGGeldLabel = New System.Windows.Forms.Label()
        KUGAGZuschLabel = New System.Windows.Forms.Label()
        AbrechnungsmonatLabel = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PersonalstammBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PersonalstammBindingNavigator.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LohnkontoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FehlzeitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BnachweisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LstBeschBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalstammDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JahrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LohnkontoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FehlzeitenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonatJahrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DLSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Test1DataSet
        '
        Me.Test1DataSet.DataSetName = "Test1DataSet"
        Me.Test1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PersonalstammBindingSource
        '
        Me.PersonalstammBindingSource.DataMember = "Personalstamm"
        Me.PersonalstammBindingSource.DataSource = Me.Test1DataSet
        '
        'LohnkontoBindingSource
        '
        Me.LohnkontoBindingSource.DataSource = Me.PersonalstammBindingSource
        Me.LohnkontoBindingSource.DataMember = "FK_Personalstamm_Lohnkonto"
        '
        'FehlzeitenBindingSource
        '
        Me.FehlzeitenBindingSource.DataSource = Me.PersonalstammBindingSource
        Me.FehlzeitenBindingSource.DataMember = "FK_Personalstamm_Fehlzeiten"
        '
        'BnachweisBindingSource
        '
        Me.BnachweisBindingSource.DataSource = Me.PersonalstammBindingSource
        Me.BnachweisBindingSource.DataMember = "FK_Personalstamm_Bnachweis"
        '
        'LstBeschBindingSource
        '
        Me.LstBeschBindingSource.DataSource = Me.PersonalstammBindingSource
        Me.LstBeschBindingSource.DataMember = "FK_Personalstamm_LstBesch"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1284, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmenstammToolStripMenuItem, Me.KrankenkassenstammToolStripMenuItem, Me.ToolStripSeparator6, Me.GesetzlicheWerteToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.ExtrasToolStripMenuItem.Text = "&Stammdaten"
        '
        'FirmenstammToolStripMenuItem
        '
        Me.FirmenstammToolStripMenuItem.Name = "FirmenstammToolStripMenuItem"
        Me.FirmenstammToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.FirmenstammToolStripMenuItem.Text = "&Firmenstamm"
        '
        'KrankenkassenstammToolStripMenuItem
        '
        Me.KrankenkassenstammToolStripMenuItem.Name = "KrankenkassenstammToolStripMenuItem"
        Me.KrankenkassenstammToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.KrankenkassenstammToolStripMenuItem.Text = "&Krankenkassenstamm"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(197, 6)
        '
        'GesetzlicheWerteToolStripMenuItem
        '
        Me.GesetzlicheWerteToolStripMenuItem.Name = "GesetzlicheWerteToolStripMenuItem"
        Me.GesetzlicheWerteToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.GesetzlicheWerteToolStripMenuItem.Text = "&Gesetzliche Werte"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem1, Me.ToolStripMenuItem3, Me.toolStripSeparator5, Me.RegistrierungToolStripMenuItem, Me.ToolStripSeparator8, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'InhaltToolStripMenuItem
        '
        Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
        Me.InhaltToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.InhaltToolStripMenuItem.Text = "&Inhalt"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem2.Text = "Unbedingt lesen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem1.Text = "DLS"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem3.Text = "Kurzarbeitergeld"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(197, 6)
        '
        'RegistrierungToolStripMenuItem
        '
        Me.RegistrierungToolStripMenuItem.Name = "RegistrierungToolStripMenuItem"
        Me.RegistrierungToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.RegistrierungToolStripMenuItem.Text = "&Registrierung"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(197, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.InfoToolStripMenuItem.Text = "Inf&o..."
        '
        'PersonalstammBindingNavigator
        '
        Me.PersonalstammBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PersonalstammBindingNavigator.BindingSource = Me.PersonalstammBindingSource
        Me.PersonalstammBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PersonalstammBindingNavigator.DeleteItem = Nothing
        Me.PersonalstammBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PersonalstammBindingNavigatorCancelItem})
        Me.PersonalstammBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.PersonalstammBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PersonalstammBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PersonalstammBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PersonalstammBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PersonalstammBindingNavigator.Name = "PersonalstammBindingNavigator"
        Me.PersonalstammBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PersonalstammBindingNavigator.Size = New System.Drawing.Size(1284, 25)
        Me.PersonalstammBindingNavigator.TabIndex = 1
        Me.PersonalstammBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(52, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'PersonalstammBindingNavigatorCancelItem
        '
        Me.PersonalstammBindingNavigatorCancelItem.Image = CType(resources.GetObject("PersonalstammBindingNavigatorCancelItem.Image"), System.Drawing.Image)
        Me.PersonalstammBindingNavigatorCancelItem.Name = "PersonalstammBindingNavigatorCancelItem"
        Me.PersonalstammBindingNavigatorCancelItem.Size = New System.Drawing.Size(86, 22)
        Me.PersonalstammBindingNavigatorCancelItem.Text = "Rückgängig"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 778)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1284, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(0, 17)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PersonalstammDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1284, 729)
        Me.SplitContainer1.SplitterDistance = 260
        Me.SplitContainer1.TabIndex = 2
        '
        'PersonalstammDataGridView
        '
        Me.PersonalstammDataGridView.AllowUserToAddRows = False
        Me.PersonalstammDataGridView.AllowUserToDeleteRows = False
        Me.PersonalstammDataGridView.AutoGenerateColumns = False
        Me.PersonalstammDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PersonalstammDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PersNummerDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn})
        Me.PersonalstammDataGridView.DataSource = Me.PersonalstammBindingSource
        Me.PersonalstammDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PersonalstammDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.PersonalstammDataGridView.MultiSelect = False
        Me.PersonalstammDataGridView.Name = "PersonalstammDataGridView"
        Me.PersonalstammDataGridView.ReadOnly = True
        Me.PersonalstammDataGridView.RowHeadersVisible = False
        Me.PersonalstammDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PersonalstammDataGridView.Size = New System.Drawing.Size(260, 729)
        Me.PersonalstammDataGridView.TabIndex = 0
        '
        'PersNummerDataGridViewTextBoxColumn
        '
        Me.PersNummerDataGridViewTextBoxColumn.DataPropertyName = "PersNummer"
        Me.PersNummerDataGridViewTextBoxColumn.HeaderText = "Pers.-Nr."
        Me.PersNummerDataGridViewTextBoxColumn.Name = "PersNummerDataGridViewTextBoxColumn"
        Me.PersNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.PersNummerDataGridViewTextBoxColumn.Width = 60
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        Me.VornameDataGridViewTextBoxColumn.Width = 90
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NachnameDataGridViewTextBoxColumn.Width = 90
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1020, 729)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox19)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Stammdaten"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.VornameLabel2)
        Me.TabPage2.Controls.Add(Me.NachnameLabel2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Steuer"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.VornameLabel3)
        Me.TabPage3.Controls.Add(Me.NachnameLabel3)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Sozialversicherung"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Controls.Add(Me.VornameLabel4)
        Me.TabPage4.Controls.Add(Me.NachnameLabel4)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Bezüge"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.VornameLabel5)
        Me.TabPage5.Controls.Add(Me.NachnameLabel5)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Stunden / Zuschläge"
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.Label60)
        Me.TabPage16.Controls.Add(Me.VornameLabel11)
        Me.TabPage16.Controls.Add(Me.NachnameLabel11)
        Me.TabPage16.Controls.Add(VWLAGLabel)
        Me.TabPage16.Controls.Add(Me.VWLAGTextBox)
        Me.TabPage16.Controls.Add(VWLANLabel)
        Me.TabPage16.Controls.Add(Me.VWLANTextBox)
        Me.TabPage16.Controls.Add(PensionLabel)
        Me.TabPage16.Controls.Add(Me.PensionTextBox)
        Me.TabPage16.Controls.Add(Me.GroupBox22)
        Me.TabPage16.Controls.Add(Me.GroupBox23)
        Me.TabPage16.AutoScroll = True
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage16.TabIndex = 5
        Me.TabPage16.Text = "bAV / VWL"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.Label59)
        Me.TabPage15.Controls.Add(Me.VornameLabel10)
        Me.TabPage15.Controls.Add(Me.NachnameLabel10)
        Me.TabPage15.Controls.Add(Me.GroupBox21)
        Me.TabPage15.AutoScroll = True
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage15.TabIndex = 6
        Me.TabPage15.Text = "Kurzarbeit"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label49)
        Me.TabPage6.Controls.Add(Me.VornameLabel6)
        Me.TabPage6.Controls.Add(Me.NachnameLabel6)
        Me.TabPage6.Controls.Add(AbrechnungsmonatLabel)
        Me.TabPage6.Controls.Add(Me.AbrechnungDateTimePicker)
        Me.TabPage6.Controls.Add(Me.DataGridView2)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.Label55)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "Abrechnung"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label50)
        Me.TabPage7.Controls.Add(Me.VornameLabel7)
        Me.TabPage7.Controls.Add(Me.NachnameLabel7)
        Me.TabPage7.Controls.Add(Me.GroupBox15)
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "Lohnkonto"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label51)
        Me.TabPage8.Controls.Add(Me.VornameLabel8)
        Me.TabPage8.Controls.Add(Me.NachnameLabel8)
        Me.TabPage8.Controls.Add(Me.GroupBox18)
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "Fehlzeiten"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox16)
        Me.TabPage9.Controls.Add(Me.DataGridView1)
        Me.TabPage9.AutoScroll = True
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage9.TabIndex = 10
        Me.TabPage9.Text = "Auswertung"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Label52)
        Me.TabPage10.Controls.Add(Me.VornameLabel9)
        Me.TabPage10.Controls.Add(Me.NachnameLabel9)
        Me.TabPage10.Controls.Add(Me.GroupBox20)
        Me.TabPage10.Controls.Add(Me.Label33)
        Me.TabPage10.Controls.Add(Me.LabelPersnr1)
        Me.TabPage10.Controls.Add(Me.Label34)
        Me.TabPage10.Controls.Add(Me.LabelJahr1)
        Me.TabPage10.Controls.Add(Me.Label35)
        Me.TabPage10.Controls.Add(Me.LabelMonat1)
        Me.TabPage10.Controls.Add(Me.Button11)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.LabelPersnr2)
        Me.TabPage10.Controls.Add(Me.Label37)
        Me.TabPage10.Controls.Add(Me.LabelJahr2)
        Me.TabPage10.Controls.Add(Me.Button10)
        Me.TabPage10.Controls.Add(Me.Button7)
        Me.TabPage10.Controls.Add(Me.Button9)
        Me.TabPage10.Controls.Add(Me.Label38)
        Me.TabPage10.Controls.Add(Me.LabelJahr3)
        Me.TabPage10.Controls.Add(Me.Label39)
        Me.TabPage10.Controls.Add(Me.LabelMonat3)
        Me.TabPage10.Controls.Add(Me.Button12)
        Me.TabPage10.Controls.Add(Me.Button8)
        Me.TabPage10.Controls.Add(Me.Button13)
        Me.TabPage10.Controls.Add(Me.ReportViewer1)
        Me.TabPage10.AutoScroll = True
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage10.TabIndex = 11
        Me.TabPage10.Text = "Berichte"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox3)
        Me.TabPage11.Controls.Add(Me.Label40)
        Me.TabPage11.Controls.Add(Me.LabelJahr)
        Me.TabPage11.Controls.Add(Me.Label41)
        Me.TabPage11.Controls.Add(Me.LabelMonat)
        Me.TabPage11.Controls.Add(Me.Button14)
        Me.TabPage11.Controls.Add(Me.Button15)
        Me.TabPage11.Controls.Add(Me.Button18)
        Me.TabPage11.Controls.Add(Me.Button19)
        Me.TabPage11.Controls.Add(Me.ReportViewer2)
        Me.TabPage11.AutoScroll = True
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage11.TabIndex = 12
        Me.TabPage11.Text = "Monatsberichte"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Controls.Add(Me.LabelJahr4)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.Button16)
        Me.TabPage12.Controls.Add(Me.Button17)
        Me.TabPage12.Controls.Add(Me.ReportViewer3)
        Me.TabPage12.AutoScroll = True
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage12.TabIndex = 13
        Me.TabPage12.Text = "Jahresberichte"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox17)
        Me.TabPage14.Controls.Add(Me.Label44)
        Me.TabPage14.Controls.Add(Me.LabelJahrDLS)
        Me.TabPage14.Controls.Add(Me.ButtonDLSAGStamm)
        Me.TabPage14.Controls.Add(Me.ButtonDLSANStamm)
        Me.TabPage14.Controls.Add(Me.ButtonDLSLohnarten)
        Me.TabPage14.Controls.Add(Me.ButtonDLSLohnkonten)
        Me.TabPage14.Controls.Add(Me.ButtonDLSSozial)
        Me.TabPage14.Controls.Add(Me.ReportViewer4)
        Me.TabPage14.AutoScroll = True
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(1000, 690)
        Me.TabPage14.TabIndex = 14
        Me.TabPage14.Text = "DLS"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(PersNummerLabel)
        Me.GroupBox2.Controls.Add(Me.PersNummerTextBox)
        Me.GroupBox2.Controls.Add(VornameLabel)
        Me.GroupBox2.Controls.Add(Me.VornameTextBox)
        Me.GroupBox2.Controls.Add(NachnameLabel)
        Me.GroupBox2.Controls.Add(Me.NachnameTextBox)
        Me.GroupBox2.Controls.Add(GeburtsdatumLabel)
        Me.GroupBox2.Controls.Add(Me.GeburtsdatumDateTimePicker)
        Me.GroupBox2.Controls.Add(Me.AlterLabel)
        Me.GroupBox2.Controls.Add(StrasseLabel)
        Me.GroupBox2.Controls.Add(Me.StrasseTextBox)
        Me.GroupBox2.Controls.Add(PLZLabel)
        Me.GroupBox2.Controls.Add(Me.PLZTextBox)
        Me.GroupBox2.Controls.Add(OrtLabel)
        Me.GroupBox2.Controls.Add(Me.OrtTextBox)
        Me.GroupBox2.Controls.Add(VersnrLabel)
        Me.GroupBox2.Controls.Add(Me.VersnrTextBox)
        Me.GroupBox2.Controls.Add(SteuerIDLabel)
        Me.GroupBox2.Controls.Add(Me.SteuerIDTextBox)
        Me.GroupBox2.Controls.Add(FirmennummerLabel)
        Me.GroupBox2.Controls.Add(Me.FirmennummerComboBox)
        Me.GroupBox2.Controls.Add(Me.FirmennameLabel1)
        Me.GroupBox2.Controls.Add(EintrittLabel)
        Me.GroupBox2.Controls.Add(Me.EintrittDateTimePicker)
        Me.GroupBox2.Controls.Add(AustrittLabel)
        Me.GroupBox2.Controls.Add(Me.AustrittTextBox)
        Me.GroupBox2.Controls.Add(Me.AustrittDateTimePicker)
        Me.GroupBox2.Controls.Add(WoeAZLabel)
        Me.GroupBox2.Controls.Add(Me.WoeAZTextBox)
        Me.GroupBox2.Controls.Add(UrlAnspruchLabel)
        Me.GroupBox2.Controls.Add(Me.UrlAnspruchTextBox)
        Me.GroupBox2.Controls.Add(ResturlaubLabel)
        Me.GroupBox2.Controls.Add(Me.ResturlaubTextBox)
        Me.GroupBox2.Controls.Add(IbanLabel)
        Me.GroupBox2.Controls.Add(Me.IbanTextBox)
        Me.GroupBox2.Controls.Add(BanknameLabel)
        Me.GroupBox2.Controls.Add(Me.BanknameTextBox)
        Me.GroupBox2.Controls.Add(BICLabel)
        Me.GroupBox2.Controls.Add(Me.BICTextBox)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 300)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Persönliche Daten"
        '
        'PersNummerLabel
        '
        PersNummerLabel.AutoSize = True
        PersNummerLabel.Location = New System.Drawing.Point(12, 25)
        PersNummerLabel.Name = "PersNummerLabel"
        PersNummerLabel.Size = New System.Drawing.Size(72, 17)
        PersNummerLabel.TabIndex = 0
        PersNummerLabel.Text = "Pers.-Nr.:"
        '
        'PersNummerTextBox
        '
        Me.PersNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PersNummer", True))
        Me.PersNummerTextBox.Enabled = False
        Me.PersNummerTextBox.Location = New System.Drawing.Point(122, 22)
        Me.PersNummerTextBox.Name = "PersNummerTextBox"
        Me.PersNummerTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PersNummerTextBox.TabIndex = 1
        '
        'VornameLabel
        '
        VornameLabel.AutoSize = True
        VornameLabel.Location = New System.Drawing.Point(12, 51)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(58, 17)
        VornameLabel.TabIndex = 2
        VornameLabel.Text = "Vorname:"
        '
        'VornameTextBox
        '
        Me.VornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameTextBox.Location = New System.Drawing.Point(122, 48)
        Me.VornameTextBox.Name = "VornameTextBox"
        Me.VornameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.VornameTextBox.TabIndex = 3
        '
        'NachnameLabel
        '
        NachnameLabel.AutoSize = True
        NachnameLabel.Location = New System.Drawing.Point(12, 77)
        NachnameLabel.Name = "NachnameLabel"
        NachnameLabel.Size = New System.Drawing.Size(65, 17)
        NachnameLabel.TabIndex = 4
        NachnameLabel.Text = "Nachname:"
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameTextBox.Location = New System.Drawing.Point(122, 74)
        Me.NachnameTextBox.Name = "NachnameTextBox"
        Me.NachnameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.NachnameTextBox.TabIndex = 5
        '
        'GeburtsdatumLabel
        '
        GeburtsdatumLabel.AutoSize = True
        GeburtsdatumLabel.Location = New System.Drawing.Point(12, 103)
        GeburtsdatumLabel.Name = "GeburtsdatumLabel"
        GeburtsdatumLabel.Size = New System.Drawing.Size(91, 17)
        GeburtsdatumLabel.TabIndex = 6
        GeburtsdatumLabel.Text = "Geburtsdatum:"
        '
        'GeburtsdatumDateTimePicker
        '
        Me.GeburtsdatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PersonalstammBindingSource, "Geburtsdatum", True))
        Me.GeburtsdatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.GeburtsdatumDateTimePicker.Location = New System.Drawing.Point(122, 100)
        Me.GeburtsdatumDateTimePicker.Name = "GeburtsdatumDateTimePicker"
        Me.GeburtsdatumDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.GeburtsdatumDateTimePicker.TabIndex = 7
        '
        'AlterLabel
        '
        Me.AlterLabel.AutoSize = True
        Me.AlterLabel.Location = New System.Drawing.Point(258, 103)
        Me.AlterLabel.Name = "AlterLabel"
        Me.AlterLabel.Size = New System.Drawing.Size(20, 17)
        Me.AlterLabel.TabIndex = 8
        Me.AlterLabel.Text = ""
        '
        'StrasseLabel
        '
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(12, 129)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(58, 17)
        StrasseLabel.TabIndex = 9
        StrasseLabel.Text = "Strasse:"
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(122, 126)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(130, 20)
        Me.StrasseTextBox.TabIndex = 10
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(12, 155)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(32, 17)
        PLZLabel.TabIndex = 11
        PLZLabel.Text = "PLZ:"
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(122, 152)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PLZTextBox.TabIndex = 12
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(12, 181)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(32, 17)
        OrtLabel.TabIndex = 13
        OrtLabel.Text = "Ort:"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(122, 178)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(130, 20)
        Me.OrtTextBox.TabIndex = 14
        '
        'VersnrLabel
        '
        VersnrLabel.AutoSize = True
        VersnrLabel.Location = New System.Drawing.Point(12, 207)
        VersnrLabel.Name = "VersnrLabel"
        VersnrLabel.Size = New System.Drawing.Size(118, 17)
        VersnrLabel.TabIndex = 15
        VersnrLabel.Text = "Versicherungsnr.:"
        '
        'VersnrTextBox
        '
        Me.VersnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Versnr", True))
        Me.VersnrTextBox.Location = New System.Drawing.Point(122, 204)
        Me.VersnrTextBox.Name = "VersnrTextBox"
        Me.VersnrTextBox.Size = New System.Drawing.Size(130, 20)
        Me.VersnrTextBox.TabIndex = 16
        '
        'SteuerIDLabel
        '
        SteuerIDLabel.AutoSize = True
        SteuerIDLabel.Location = New System.Drawing.Point(12, 233)
        SteuerIDLabel.Name = "SteuerIDLabel"
        SteuerIDLabel.Size = New System.Drawing.Size(72, 17)
        SteuerIDLabel.TabIndex = 17
        SteuerIDLabel.Text = "Steuer-ID:"
        '
        'SteuerIDTextBox
        '
        Me.SteuerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SteuerID", True))
        Me.SteuerIDTextBox.Location = New System.Drawing.Point(122, 230)
        Me.SteuerIDTextBox.Name = "SteuerIDTextBox"
        Me.SteuerIDTextBox.Size = New System.Drawing.Size(130, 20)
        Me.SteuerIDTextBox.TabIndex = 18
        '
        'FirmennummerLabel
        '
        FirmennummerLabel.AutoSize = True
        FirmennummerLabel.Location = New System.Drawing.Point(282, 25)
        FirmennummerLabel.Name = "FirmennummerLabel"
        FirmennummerLabel.Size = New System.Drawing.Size(45, 17)
        FirmennummerLabel.TabIndex = 19
        FirmennummerLabel.Text = "Firma:"
        '
        'FirmennummerComboBox
        '
        Me.FirmennummerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "Firmennummer", True))
        Me.FirmennummerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirmennummerComboBox.FormattingEnabled = True
        Me.FirmennummerComboBox.Location = New System.Drawing.Point(392, 22)
        Me.FirmennummerComboBox.Name = "FirmennummerComboBox"
        Me.FirmennummerComboBox.Size = New System.Drawing.Size(130, 21)
        Me.FirmennummerComboBox.TabIndex = 20
        '
        'FirmennameLabel1
        '
        Me.FirmennameLabel1.AutoSize = True
        Me.FirmennameLabel1.Location = New System.Drawing.Point(528, 25)
        Me.FirmennameLabel1.Name = "FirmennameLabel1"
        Me.FirmennameLabel1.Size = New System.Drawing.Size(20, 17)
        Me.FirmennameLabel1.TabIndex = 21
        Me.FirmennameLabel1.Text = ""
        '
        'EintrittLabel
        '
        EintrittLabel.AutoSize = True
        EintrittLabel.Location = New System.Drawing.Point(282, 51)
        EintrittLabel.Name = "EintrittLabel"
        EintrittLabel.Size = New System.Drawing.Size(65, 17)
        EintrittLabel.TabIndex = 22
        EintrittLabel.Text = "Eintritt:"
        '
        'EintrittDateTimePicker
        '
        Me.EintrittDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PersonalstammBindingSource, "Eintritt", True))
        Me.EintrittDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EintrittDateTimePicker.Location = New System.Drawing.Point(392, 48)
        Me.EintrittDateTimePicker.Name = "EintrittDateTimePicker"
        Me.EintrittDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.EintrittDateTimePicker.TabIndex = 23
        '
        'AustrittLabel
        '
        AustrittLabel.AutoSize = True
        AustrittLabel.Location = New System.Drawing.Point(282, 77)
        AustrittLabel.Name = "AustrittLabel"
        AustrittLabel.Size = New System.Drawing.Size(65, 17)
        AustrittLabel.TabIndex = 24
        AustrittLabel.Text = "Austritt:"
        '
        'AustrittTextBox
        '
        Me.AustrittTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Austritt", True))
        Me.AustrittTextBox.Location = New System.Drawing.Point(392, 74)
        Me.AustrittTextBox.Name = "AustrittTextBox"
        Me.AustrittTextBox.Size = New System.Drawing.Size(130, 20)
        Me.AustrittTextBox.TabIndex = 25
        '
        'AustrittDateTimePicker
        '
        Me.AustrittDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.AustrittDateTimePicker.Location = New System.Drawing.Point(528, 74)
        Me.AustrittDateTimePicker.Name = "AustrittDateTimePicker"
        Me.AustrittDateTimePicker.Size = New System.Drawing.Size(110, 20)
        Me.AustrittDateTimePicker.TabIndex = 26
        '
        'WoeAZLabel
        '
        WoeAZLabel.AutoSize = True
        WoeAZLabel.Location = New System.Drawing.Point(282, 103)
        WoeAZLabel.Name = "WoeAZLabel"
        WoeAZLabel.Size = New System.Drawing.Size(151, 17)
        WoeAZLabel.TabIndex = 27
        WoeAZLabel.Text = "Wöchentl. Arbeitszeit:"
        '
        'WoeAZTextBox
        '
        Me.WoeAZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "WoeAZ", True))
        Me.WoeAZTextBox.Location = New System.Drawing.Point(392, 100)
        Me.WoeAZTextBox.Name = "WoeAZTextBox"
        Me.WoeAZTextBox.Size = New System.Drawing.Size(130, 20)
        Me.WoeAZTextBox.TabIndex = 28
        '
        'UrlAnspruchLabel
        '
        UrlAnspruchLabel.AutoSize = True
        UrlAnspruchLabel.Location = New System.Drawing.Point(282, 129)
        UrlAnspruchLabel.Name = "UrlAnspruchLabel"
        UrlAnspruchLabel.Size = New System.Drawing.Size(111, 17)
        UrlAnspruchLabel.TabIndex = 29
        UrlAnspruchLabel.Text = "Urlaubsanspruch:"
        '
        'UrlAnspruchTextBox
        '
        Me.UrlAnspruchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "UrlAnspruch", True))
        Me.UrlAnspruchTextBox.Location = New System.Drawing.Point(392, 126)
        Me.UrlAnspruchTextBox.Name = "UrlAnspruchTextBox"
        Me.UrlAnspruchTextBox.Size = New System.Drawing.Size(130, 20)
        Me.UrlAnspruchTextBox.TabIndex = 30
        '
        'ResturlaubLabel
        '
        ResturlaubLabel.AutoSize = True
        ResturlaubLabel.Location = New System.Drawing.Point(282, 155)
        ResturlaubLabel.Name = "ResturlaubLabel"
        ResturlaubLabel.Size = New System.Drawing.Size(78, 17)
        ResturlaubLabel.TabIndex = 31
        ResturlaubLabel.Text = "Resturlaub:"
        '
        'ResturlaubTextBox
        '
        Me.ResturlaubTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Resturlaub", True))
        Me.ResturlaubTextBox.Location = New System.Drawing.Point(392, 152)
        Me.ResturlaubTextBox.Name = "ResturlaubTextBox"
        Me.ResturlaubTextBox.Size = New System.Drawing.Size(130, 20)
        Me.ResturlaubTextBox.TabIndex = 32
        '
        'IbanLabel
        '
        IbanLabel.AutoSize = True
        IbanLabel.Location = New System.Drawing.Point(282, 181)
        IbanLabel.Name = "IbanLabel"
        IbanLabel.Size = New System.Drawing.Size(39, 17)
        IbanLabel.TabIndex = 33
        IbanLabel.Text = "IBAN:"
        '
        'IbanTextBox
        '
        Me.IbanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Iban", True))
        Me.IbanTextBox.Location = New System.Drawing.Point(392, 178)
        Me.IbanTextBox.Name = "IbanTextBox"
        Me.IbanTextBox.Size = New System.Drawing.Size(130, 20)
        Me.IbanTextBox.TabIndex = 34
        '
        'BanknameLabel
        '
        BanknameLabel.AutoSize = True
        BanknameLabel.Location = New System.Drawing.Point(282, 207)
        BanknameLabel.Name = "BanknameLabel"
        BanknameLabel.Size = New System.Drawing.Size(39, 17)
        BanknameLabel.TabIndex = 35
        BanknameLabel.Text = "Bank:"
        '
        'BanknameTextBox
        '
        Me.BanknameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Bankname", True))
        Me.BanknameTextBox.Location = New System.Drawing.Point(392, 204)
        Me.BanknameTextBox.Name = "BanknameTextBox"
        Me.BanknameTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BanknameTextBox.TabIndex = 36
        '
        'BICLabel
        '
        BICLabel.AutoSize = True
        BICLabel.Location = New System.Drawing.Point(282, 233)
        BICLabel.Name = "BICLabel"
        BICLabel.Size = New System.Drawing.Size(32, 17)
        BICLabel.TabIndex = 37
        BICLabel.Text = "BIC:"
        '
        'BICTextBox
        '
        Me.BICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BIC", True))
        Me.BICTextBox.Location = New System.Drawing.Point(392, 230)
        Me.BICTextBox.Name = "BICTextBox"
        Me.BICTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BICTextBox.TabIndex = 38
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(GeburtsnameLabel)
        Me.GroupBox19.Controls.Add(Me.GeburtsnameTextBox)
        Me.GroupBox19.Controls.Add(TitelLabel)
        Me.GroupBox19.Controls.Add(Me.TitelTextBox)
        Me.GroupBox19.Controls.Add(GeschlechtLabel)
        Me.GroupBox19.Controls.Add(Me.GeschlechtComboBox)
        Me.GroupBox19.Controls.Add(StaatLabel)
        Me.GroupBox19.Controls.Add(Me.StaatTextBox)
        Me.GroupBox19.Controls.Add(TaetigkeitLabel)
        Me.GroupBox19.Controls.Add(Me.TaetigkeitTextBox)
        Me.GroupBox19.Controls.Add(BerufLabel)
        Me.GroupBox19.Controls.Add(Me.TaetigkeitTextBox1)
        Me.GroupBox19.Controls.Add(StrasseBOLabel)
        Me.GroupBox19.Controls.Add(Me.StrasseBOTextBox)
        Me.GroupBox19.Controls.Add(PLZBOLabel)
        Me.GroupBox19.Controls.Add(Me.PLZBOTextBox)
        Me.GroupBox19.Controls.Add(OrtBOLabel)
        Me.GroupBox19.Controls.Add(Me.OrtBOTextBox)
        Me.GroupBox19.Controls.Add(eTinLabel)
        Me.GroupBox19.Controls.Add(Me.ETinTextBox)
        Me.GroupBox19.Controls.Add(EntfKMLabel)
        Me.GroupBox19.Controls.Add(Me.EntfKMTextBox)
        Me.GroupBox19.Controls.Add(AnzULabel)
        Me.GroupBox19.Controls.Add(Me.AnzUTextBox)
        Me.GroupBox19.Location = New System.Drawing.Point(8, 316)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(600, 200)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Weitere Angaben"
        '
        'GeburtsnameLabel
        '
        GeburtsnameLabel.AutoSize = True
        GeburtsnameLabel.Location = New System.Drawing.Point(12, 25)
        GeburtsnameLabel.Name = "GeburtsnameLabel"
        GeburtsnameLabel.Size = New System.Drawing.Size(85, 17)
        GeburtsnameLabel.TabIndex = 0
        GeburtsnameLabel.Text = "Geburtsname:"
        '
        'GeburtsnameTextBox
        '
        Me.GeburtsnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Geburtsname", True))
        Me.GeburtsnameTextBox.Location = New System.Drawing.Point(162, 22)
        Me.GeburtsnameTextBox.Name = "GeburtsnameTextBox"
        Me.GeburtsnameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.GeburtsnameTextBox.TabIndex = 1
        '
        'TitelLabel
        '
        TitelLabel.AutoSize = True
        TitelLabel.Location = New System.Drawing.Point(12, 51)
        TitelLabel.Name = "TitelLabel"
        TitelLabel.Size = New System.Drawing.Size(45, 17)
        TitelLabel.TabIndex = 2
        TitelLabel.Text = "Titel:"
        '
        'TitelTextBox
        '
        Me.TitelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Titel", True))
        Me.TitelTextBox.Location = New System.Drawing.Point(162, 48)
        Me.TitelTextBox.Name = "TitelTextBox"
        Me.TitelTextBox.Size = New System.Drawing.Size(110, 20)
        Me.TitelTextBox.TabIndex = 3
        '
        'GeschlechtLabel
        '
        GeschlechtLabel.AutoSize = True
        GeschlechtLabel.Location = New System.Drawing.Point(12, 77)
        GeschlechtLabel.Name = "GeschlechtLabel"
        GeschlechtLabel.Size = New System.Drawing.Size(78, 17)
        GeschlechtLabel.TabIndex = 4
        GeschlechtLabel.Text = "Geschlecht:"
        '
        'GeschlechtComboBox
        '
        Me.GeschlechtComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Geschlecht", True))
        Me.GeschlechtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GeschlechtComboBox.FormattingEnabled = True
        Me.GeschlechtComboBox.Items.AddRange(New Object() {"männlich", "weiblich", "divers", "unbestimmt"})
        Me.GeschlechtComboBox.Location = New System.Drawing.Point(162, 74)
        Me.GeschlechtComboBox.Name = "GeschlechtComboBox"
        Me.GeschlechtComboBox.Size = New System.Drawing.Size(110, 21)
        Me.GeschlechtComboBox.TabIndex = 5
        '
        'StaatLabel
        '
        StaatLabel.AutoSize = True
        StaatLabel.Location = New System.Drawing.Point(12, 103)
        StaatLabel.Name = "StaatLabel"
        StaatLabel.Size = New System.Drawing.Size(138, 17)
        StaatLabel.TabIndex = 6
        StaatLabel.Text = "Staatsangehörigkeit:"
        '
        'StaatTextBox
        '
        Me.StaatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Staat", True))
        Me.StaatTextBox.Location = New System.Drawing.Point(162, 100)
        Me.StaatTextBox.Name = "StaatTextBox"
        Me.StaatTextBox.Size = New System.Drawing.Size(110, 20)
        Me.StaatTextBox.TabIndex = 7
        '
        'TaetigkeitLabel
        '
        TaetigkeitLabel.AutoSize = True
        TaetigkeitLabel.Location = New System.Drawing.Point(12, 129)
        TaetigkeitLabel.Name = "TaetigkeitLabel"
        TaetigkeitLabel.Size = New System.Drawing.Size(138, 17)
        TaetigkeitLabel.TabIndex = 8
        TaetigkeitLabel.Text = "Tätigkeitsschlüssel:"
        '
        'TaetigkeitTextBox
        '
        Me.TaetigkeitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Taetigkeit", True))
        Me.TaetigkeitTextBox.Location = New System.Drawing.Point(162, 126)
        Me.TaetigkeitTextBox.Name = "TaetigkeitTextBox"
        Me.TaetigkeitTextBox.Size = New System.Drawing.Size(110, 20)
        Me.TaetigkeitTextBox.TabIndex = 9
        '
        'BerufLabel
        '
        BerufLabel.AutoSize = True
        BerufLabel.Location = New System.Drawing.Point(12, 155)
        BerufLabel.Name = "BerufLabel"
        BerufLabel.Size = New System.Drawing.Size(45, 17)
        BerufLabel.TabIndex = 10
        BerufLabel.Text = "Beruf:"
        '
        'TaetigkeitTextBox1
        '
        Me.TaetigkeitTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Beruf", True))
        Me.TaetigkeitTextBox1.Location = New System.Drawing.Point(162, 152)
        Me.TaetigkeitTextBox1.Name = "TaetigkeitTextBox1"
        Me.TaetigkeitTextBox1.Size = New System.Drawing.Size(110, 20)
        Me.TaetigkeitTextBox1.TabIndex = 11
        '
        'StrasseBOLabel
        '
        StrasseBOLabel.AutoSize = True
        StrasseBOLabel.Location = New System.Drawing.Point(302, 25)
        StrasseBOLabel.Name = "StrasseBOLabel"
        StrasseBOLabel.Size = New System.Drawing.Size(177, 17)
        StrasseBOLabel.TabIndex = 12
        StrasseBOLabel.Text = "Strasse Beschäftigungsort:"
        '
        'StrasseBOTextBox
        '
        Me.StrasseBOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "StrasseBO", True))
        Me.StrasseBOTextBox.Location = New System.Drawing.Point(452, 22)
        Me.StrasseBOTextBox.Name = "StrasseBOTextBox"
        Me.StrasseBOTextBox.Size = New System.Drawing.Size(110, 20)
        Me.StrasseBOTextBox.TabIndex = 13
        '
        'PLZBOLabel
        '
        PLZBOLabel.AutoSize = True
        PLZBOLabel.Location = New System.Drawing.Point(302, 51)
        PLZBOLabel.Name = "PLZBOLabel"
        PLZBOLabel.Size = New System.Drawing.Size(151, 17)
        PLZBOLabel.TabIndex = 14
        PLZBOLabel.Text = "PLZ Beschäftigungsort:"
        '
        'PLZBOTextBox
        '
        Me.PLZBOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PLZBO", True))
        Me.PLZBOTextBox.Location = New System.Drawing.Point(452, 48)
        Me.PLZBOTextBox.Name = "PLZBOTextBox"
        Me.PLZBOTextBox.Size = New System.Drawing.Size(110, 20)
        Me.PLZBOTextBox.TabIndex = 15
        '
        'OrtBOLabel
        '
        OrtBOLabel.AutoSize = True
        OrtBOLabel.Location = New System.Drawing.Point(302, 77)
        OrtBOLabel.Name = "OrtBOLabel"
        OrtBOLabel.Size = New System.Drawing.Size(151, 17)
        OrtBOLabel.TabIndex = 16
        OrtBOLabel.Text = "Ort Beschäftigungsort:"
        '
        'OrtBOTextBox
        '
        Me.OrtBOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "OrtBO", True))
        Me.OrtBOTextBox.Location = New System.Drawing.Point(452, 74)
        Me.OrtBOTextBox.Name = "OrtBOTextBox"
        Me.OrtBOTextBox.Size = New System.Drawing.Size(110, 20)
        Me.OrtBOTextBox.TabIndex = 17
        '
        'eTinLabel
        '
        eTinLabel.AutoSize = True
        eTinLabel.Location = New System.Drawing.Point(302, 103)
        eTinLabel.Name = "eTinLabel"
        eTinLabel.Size = New System.Drawing.Size(39, 17)
        eTinLabel.TabIndex = 18
        eTinLabel.Text = "eTIN:"
        '
        'ETinTextBox
        '
        Me.ETinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "eTin", True))
        Me.ETinTextBox.Location = New System.Drawing.Point(452, 100)
        Me.ETinTextBox.Name = "ETinTextBox"
        Me.ETinTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ETinTextBox.TabIndex = 19
        '
        'EntfKMLabel
        '
        EntfKMLabel.AutoSize = True
        EntfKMLabel.Location = New System.Drawing.Point(302, 129)
        EntfKMLabel.Name = "EntfKMLabel"
        EntfKMLabel.Size = New System.Drawing.Size(98, 17)
        EntfKMLabel.TabIndex = 20
        EntfKMLabel.Text = "Entfernung km:"
        '
        'EntfKMTextBox
        '
        Me.EntfKMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "EntfKM", True))
        Me.EntfKMTextBox.Location = New System.Drawing.Point(452, 126)
        Me.EntfKMTextBox.Name = "EntfKMTextBox"
        Me.EntfKMTextBox.Size = New System.Drawing.Size(110, 20)
        Me.EntfKMTextBox.TabIndex = 21
        '
        'AnzULabel
        '
        AnzULabel.AutoSize = True
        AnzULabel.Location = New System.Drawing.Point(302, 155)
        AnzULabel.Name = "AnzULabel"
        AnzULabel.Size = New System.Drawing.Size(157, 17)
        AnzULabel.TabIndex = 22
        AnzULabel.Text = "Anzahl Unterbrechungen:"
        '
        'AnzUTextBox
        '
        Me.AnzUTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AnzU", True))
        Me.AnzUTextBox.Location = New System.Drawing.Point(452, 152)
        Me.AnzUTextBox.Name = "AnzUTextBox"
        Me.AnzUTextBox.Size = New System.Drawing.Size(110, 20)
        Me.AnzUTextBox.TabIndex = 23
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.BemerkungTextBox)
        Me.GroupBox11.Location = New System.Drawing.Point(616, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(370, 508)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Bemerkung"
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BemerkungTextBox.Location = New System.Drawing.Point(3, 16)
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(364, 489)
        Me.BemerkungTextBox.TabIndex = 0
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(12, 8)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 17)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Mitarbeiter:"
        '
        'VornameLabel2
        '
        Me.VornameLabel2.AutoSize = True
        Me.VornameLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel2.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel2.Name = "VornameLabel2"
        Me.VornameLabel2.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel2.TabIndex = 1
        Me.VornameLabel2.Text = ""
        '
        'NachnameLabel2
        '
        Me.NachnameLabel2.AutoSize = True
        Me.NachnameLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel2.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel2.Name = "NachnameLabel2"
        Me.NachnameLabel2.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel2.TabIndex = 2
        Me.NachnameLabel2.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(SteuerklasseLabel)
        Me.GroupBox1.Controls.Add(Me.SteuerklasseComboBox)
        Me.GroupBox1.Controls.Add(KinderfreibetragLabel)
        Me.GroupBox1.Controls.Add(Me.KinderfreibetragComboBox)
        Me.GroupBox1.Controls.Add(FaktorLabel)
        Me.GroupBox1.Controls.Add(Me.FaktorTextBox)
        Me.GroupBox1.Controls.Add(MFreibetragLabel)
        Me.GroupBox1.Controls.Add(Me.MFreibetragTextBox)
        Me.GroupBox1.Controls.Add(JFreibetragLabel)
        Me.GroupBox1.Controls.Add(Me.JFreibetragTextBox)
        Me.GroupBox1.Controls.Add(KonfessionLabel)
        Me.GroupBox1.Controls.Add(Me.KonfessionComboBox)
        Me.GroupBox1.Controls.Add(KonfessionEheLabel)
        Me.GroupBox1.Controls.Add(Me.KonfessionEheComboBox)
        Me.GroupBox1.Controls.Add(KirchensteuerLabel)
        Me.GroupBox1.Controls.Add(Me.KirchensteuerComboBox)
        Me.GroupBox1.Controls.Add(SteuertageLabel)
        Me.GroupBox1.Controls.Add(Me.SteuertageComboBox)
        Me.GroupBox1.Controls.Add(Me.PausteuerCheckBox)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 200)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lohnsteuer"
        '
        'SteuerklasseLabel
        '
        SteuerklasseLabel.AutoSize = True
        SteuerklasseLabel.Location = New System.Drawing.Point(12, 25)
        SteuerklasseLabel.Name = "SteuerklasseLabel"
        SteuerklasseLabel.Size = New System.Drawing.Size(91, 17)
        SteuerklasseLabel.TabIndex = 0
        SteuerklasseLabel.Text = "Steuerklasse:"
        '
        'SteuerklasseComboBox
        '
        Me.SteuerklasseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "Steuerklasse", True))
        Me.SteuerklasseComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SteuerklasseComboBox.FormattingEnabled = True
        Me.SteuerklasseComboBox.Items.AddRange(New Object() {0, 1, 2, 3, 4, 5, 6})
        Me.SteuerklasseComboBox.Location = New System.Drawing.Point(142, 22)
        Me.SteuerklasseComboBox.Name = "SteuerklasseComboBox"
        Me.SteuerklasseComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SteuerklasseComboBox.TabIndex = 1
        '
        'KinderfreibetragLabel
        '
        KinderfreibetragLabel.AutoSize = True
        KinderfreibetragLabel.Location = New System.Drawing.Point(12, 51)
        KinderfreibetragLabel.Name = "KinderfreibetragLabel"
        KinderfreibetragLabel.Size = New System.Drawing.Size(124, 17)
        KinderfreibetragLabel.TabIndex = 2
        KinderfreibetragLabel.Text = "Kinderfreibeträge:"
        '
        'KinderfreibetragComboBox
        '
        Me.KinderfreibetragComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "Kinderfreibetrag", True))
        Me.KinderfreibetragComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KinderfreibetragComboBox.FormattingEnabled = True
        Me.KinderfreibetragComboBox.Items.AddRange(New Object() {0R, 0.5R, 1R, 1.5R, 2R, 2.5R, 3R, 3.5R, 4R, 4.5R, 5R, 5.5R, 6R, 6.5R, 7R, 7.5R, 8R, 8.5R, 9R, 9.5R})
        Me.KinderfreibetragComboBox.Location = New System.Drawing.Point(142, 48)
        Me.KinderfreibetragComboBox.Name = "KinderfreibetragComboBox"
        Me.KinderfreibetragComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KinderfreibetragComboBox.TabIndex = 3
        '
        'FaktorLabel
        '
        FaktorLabel.AutoSize = True
        FaktorLabel.Location = New System.Drawing.Point(12, 77)
        FaktorLabel.Name = "FaktorLabel"
        FaktorLabel.Size = New System.Drawing.Size(52, 17)
        FaktorLabel.TabIndex = 4
        FaktorLabel.Text = "Faktor:"
        '
        'FaktorTextBox
        '
        Me.FaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Faktor", True))
        Me.FaktorTextBox.Location = New System.Drawing.Point(142, 74)
        Me.FaktorTextBox.Name = "FaktorTextBox"
        Me.FaktorTextBox.Size = New System.Drawing.Size(130, 20)
        Me.FaktorTextBox.TabIndex = 5
        '
        'MFreibetragLabel
        '
        MFreibetragLabel.AutoSize = True
        MFreibetragLabel.Location = New System.Drawing.Point(12, 103)
        MFreibetragLabel.Name = "MFreibetragLabel"
        MFreibetragLabel.Size = New System.Drawing.Size(118, 17)
        MFreibetragLabel.TabIndex = 6
        MFreibetragLabel.Text = "Monatsfreibetrag:"
        '
        'MFreibetragTextBox
        '
        Me.MFreibetragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "MFreibetrag", True))
        Me.MFreibetragTextBox.Location = New System.Drawing.Point(142, 100)
        Me.MFreibetragTextBox.Name = "MFreibetragTextBox"
        Me.MFreibetragTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MFreibetragTextBox.TabIndex = 7
        '
        'JFreibetragLabel
        '
        JFreibetragLabel.AutoSize = True
        JFreibetragLabel.Location = New System.Drawing.Point(12, 129)
        JFreibetragLabel.Name = "JFreibetragLabel"
        JFreibetragLabel.Size = New System.Drawing.Size(118, 17)
        JFreibetragLabel.TabIndex = 8
        JFreibetragLabel.Text = "Jahresfreibetrag:"
        '
        'JFreibetragTextBox
        '
        Me.JFreibetragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JFreibetrag", True))
        Me.JFreibetragTextBox.Location = New System.Drawing.Point(142, 126)
        Me.JFreibetragTextBox.Name = "JFreibetragTextBox"
        Me.JFreibetragTextBox.Size = New System.Drawing.Size(130, 20)
        Me.JFreibetragTextBox.TabIndex = 9
        '
        'KonfessionLabel
        '
        KonfessionLabel.AutoSize = True
        KonfessionLabel.Location = New System.Drawing.Point(302, 25)
        KonfessionLabel.Name = "KonfessionLabel"
        KonfessionLabel.Size = New System.Drawing.Size(78, 17)
        KonfessionLabel.TabIndex = 10
        KonfessionLabel.Text = "Konfession:"
        '
        'KonfessionComboBox
        '
        Me.KonfessionComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Konfession", True))
        Me.KonfessionComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KonfessionComboBox.FormattingEnabled = True
        Me.KonfessionComboBox.Items.AddRange(New Object() {"--", "ev", "rk"})
        Me.KonfessionComboBox.Location = New System.Drawing.Point(432, 22)
        Me.KonfessionComboBox.Name = "KonfessionComboBox"
        Me.KonfessionComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KonfessionComboBox.TabIndex = 11
        '
        'KonfessionEheLabel
        '
        KonfessionEheLabel.AutoSize = True
        KonfessionEheLabel.Location = New System.Drawing.Point(302, 51)
        KonfessionEheLabel.Name = "KonfessionEheLabel"
        KonfessionEheLabel.Size = New System.Drawing.Size(138, 17)
        KonfessionEheLabel.TabIndex = 12
        KonfessionEheLabel.Text = "Konfession Ehegatte:"
        '
        'KonfessionEheComboBox
        '
        Me.KonfessionEheComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KonfessionEhe", True))
        Me.KonfessionEheComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KonfessionEheComboBox.FormattingEnabled = True
        Me.KonfessionEheComboBox.Items.AddRange(New Object() {"--", "ev", "rk"})
        Me.KonfessionEheComboBox.Location = New System.Drawing.Point(432, 48)
        Me.KonfessionEheComboBox.Name = "KonfessionEheComboBox"
        Me.KonfessionEheComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KonfessionEheComboBox.TabIndex = 13
        '
        'KirchensteuerLabel
        '
        KirchensteuerLabel.AutoSize = True
        KirchensteuerLabel.Location = New System.Drawing.Point(302, 77)
        KirchensteuerLabel.Name = "KirchensteuerLabel"
        KirchensteuerLabel.Size = New System.Drawing.Size(98, 17)
        KirchensteuerLabel.TabIndex = 14
        KirchensteuerLabel.Text = "Kirchensteuer:"
        '
        'KirchensteuerComboBox
        '
        Me.KirchensteuerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Kirchensteuer", True))
        Me.KirchensteuerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KirchensteuerComboBox.FormattingEnabled = True
        Me.KirchensteuerComboBox.Items.AddRange(New Object() {"8% Baden-Württ.", "8% Bayern", "9% Berlin", "9% Brandenburg", "9% Bremen", "9% Hamburg", "9% Hessen", "9% Mecklenb.- V.", "9% Niedersachsen", "9% Nordrhein-W.", "9% Rheinland-Pf.", "9% Saarland", "9% Sachsen", "9% Sachsen-Anh.", "9% Schleswig-H.", "9% Thüringen"})
        Me.KirchensteuerComboBox.Location = New System.Drawing.Point(432, 74)
        Me.KirchensteuerComboBox.Name = "KirchensteuerComboBox"
        Me.KirchensteuerComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KirchensteuerComboBox.TabIndex = 15
        '
        'SteuertageLabel
        '
        SteuertageLabel.AutoSize = True
        SteuertageLabel.Location = New System.Drawing.Point(302, 103)
        SteuertageLabel.Name = "SteuertageLabel"
        SteuertageLabel.Size = New System.Drawing.Size(78, 17)
        SteuertageLabel.TabIndex = 16
        SteuertageLabel.Text = "Steuertage:"
        '
        'SteuertageComboBox
        '
        Me.SteuertageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "Steuertage", True))
        Me.SteuertageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SteuertageComboBox.FormattingEnabled = True
        Me.SteuertageComboBox.Items.AddRange(New Object() {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30})
        Me.SteuertageComboBox.Location = New System.Drawing.Point(432, 100)
        Me.SteuertageComboBox.Name = "SteuertageComboBox"
        Me.SteuertageComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SteuertageComboBox.TabIndex = 17
        '
        'PausteuerCheckBox
        '
        Me.PausteuerCheckBox.AutoSize = True
        Me.PausteuerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Pausteuer", True))
        Me.PausteuerCheckBox.Location = New System.Drawing.Point(432, 128)
        Me.PausteuerCheckBox.Name = "PausteuerCheckBox"
        Me.PausteuerCheckBox.Size = New System.Drawing.Size(116, 17)
        Me.PausteuerCheckBox.TabIndex = 18
        Me.PausteuerCheckBox.Text = "Pauschalsteuer"
        Me.PausteuerCheckBox.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(12, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(85, 17)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Mitarbeiter:"
        '
        'VornameLabel3
        '
        Me.VornameLabel3.AutoSize = True
        Me.VornameLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel3.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel3.Name = "VornameLabel3"
        Me.VornameLabel3.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel3.TabIndex = 1
        Me.VornameLabel3.Text = ""
        '
        'NachnameLabel3
        '
        Me.NachnameLabel3.AutoSize = True
        Me.NachnameLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel3.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel3.Name = "NachnameLabel3"
        Me.NachnameLabel3.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel3.TabIndex = 2
        Me.NachnameLabel3.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(KKnummerLabel)
        Me.GroupBox4.Controls.Add(Me.KKnummerComboBox)
        Me.GroupBox4.Controls.Add(Me.KrkLabel)
        Me.GroupBox4.Controls.Add(Me.UmlageLabel)
        Me.GroupBox4.Controls.Add(Me.UmlageProLabel)
        Me.GroupBox4.Controls.Add(Me.ZusatzLabel)
        Me.GroupBox4.Controls.Add(Me.ZusatzbeiLabel)
        Me.GroupBox4.Controls.Add(BgruppeKVLabel)
        Me.GroupBox4.Controls.Add(Me.BgruppeKVComboBox)
        Me.GroupBox4.Controls.Add(BgruppeRVLabel)
        Me.GroupBox4.Controls.Add(Me.BgruppeRVComboBox)
        Me.GroupBox4.Controls.Add(BgruppeAVLabel)
        Me.GroupBox4.Controls.Add(Me.BgruppeAVComboBox)
        Me.GroupBox4.Controls.Add(BgruppePVLabel)
        Me.GroupBox4.Controls.Add(Me.BgruppePVComboBox)
        Me.GroupBox4.Controls.Add(PersgruppeLabel)
        Me.GroupBox4.Controls.Add(Me.PersgruppeComboBox)
        Me.GroupBox4.Controls.Add(SVTageLabel)
        Me.GroupBox4.Controls.Add(Me.SVTageComboBox)
        Me.GroupBox4.Controls.Add(PrivateKVLabel)
        Me.GroupBox4.Controls.Add(Me.PrivateKVTextBox)
        Me.GroupBox4.Controls.Add(PrivatePVLabel)
        Me.GroupBox4.Controls.Add(Me.PrivatePVTextBox)
        Me.GroupBox4.Controls.Add(BasisPrivateKVLabel)
        Me.GroupBox4.Controls.Add(Me.BasisPrivateKVTextBox)
        Me.GroupBox4.Controls.Add(BasisPrivatePVLabel)
        Me.GroupBox4.Controls.Add(Me.BasisPrivatePVTextBox)
        Me.GroupBox4.Controls.Add(UgbZAGLabel)
        Me.GroupBox4.Controls.Add(Me.UgbZAGTextBox)
        Me.GroupBox4.Controls.Add(BGStundenLabel)
        Me.GroupBox4.Controls.Add(Me.BGStundenTextBox)
        Me.GroupBox4.Controls.Add(BGGTSLabel)
        Me.GroupBox4.Controls.Add(Me.BGGTSTextBox)
        Me.GroupBox4.Controls.Add(Me.AGZuschussCheckBox)
        Me.GroupBox4.Controls.Add(Me.GeringCheckBox)
        Me.GroupBox4.Controls.Add(Me.PVZuschlagCheckBox)
        Me.GroupBox4.Controls.Add(Me.PVSachsenCheckBox)
        Me.GroupBox4.Controls.Add(Me.BBGOstCheckBox)
        Me.GroupBox4.Controls.Add(Me.GleitzoneCheckBox)
        Me.GroupBox4.Controls.Add(Me.GleitzoneBesitzCheckBox)
        Me.GroupBox4.Controls.Add(Me.GleitzoneRVCheckBox)
        Me.GroupBox4.Controls.Add(Me.MinijobCheckBox)
        Me.GroupBox4.Controls.Add(Me.MehrfachCheckBox)
        Me.GroupBox4.Controls.Add(Me.KeineInsoCheckBox)
        Me.GroupBox4.Controls.Add(Me.AKBremenCheckBox)
        Me.GroupBox4.Controls.Add(Me.AKSaarCheckBox)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(980, 400)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sozialversicherung"
        '
        'KKnummerLabel
        '
        KKnummerLabel.AutoSize = True
        KKnummerLabel.Location = New System.Drawing.Point(12, 25)
        KKnummerLabel.Name = "KKnummerLabel"
        KKnummerLabel.Size = New System.Drawing.Size(91, 17)
        KKnummerLabel.TabIndex = 0
        KKnummerLabel.Text = "Krankenkasse:"
        '
        'KKnummerComboBox
        '
        Me.KKnummerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "KKnummer", True))
        Me.KKnummerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KKnummerComboBox.FormattingEnabled = True
        Me.KKnummerComboBox.Location = New System.Drawing.Point(172, 22)
        Me.KKnummerComboBox.Name = "KKnummerComboBox"
        Me.KKnummerComboBox.Size = New System.Drawing.Size(130, 21)
        Me.KKnummerComboBox.TabIndex = 1
        '
        'KrkLabel
        '
        Me.KrkLabel.AutoSize = True
        Me.KrkLabel.Location = New System.Drawing.Point(308, 25)
        Me.KrkLabel.Name = "KrkLabel"
        Me.KrkLabel.Size = New System.Drawing.Size(20, 17)
        Me.KrkLabel.TabIndex = 2
        Me.KrkLabel.Text = ""
        '
        'UmlageLabel
        '
        Me.UmlageLabel.AutoSize = True
        Me.UmlageLabel.Location = New System.Drawing.Point(12, 51)
        Me.UmlageLabel.Name = "UmlageLabel"
        Me.UmlageLabel.Size = New System.Drawing.Size(111, 17)
        Me.UmlageLabel.TabIndex = 3
        Me.UmlageLabel.Text = "Umlage U1; U2 %:"
        '
        'UmlageProLabel
        '
        Me.UmlageProLabel.AutoSize = True
        Me.UmlageProLabel.Location = New System.Drawing.Point(172, 51)
        Me.UmlageProLabel.Name = "UmlageProLabel"
        Me.UmlageProLabel.Size = New System.Drawing.Size(20, 17)
        Me.UmlageProLabel.TabIndex = 4
        Me.UmlageProLabel.Text = ""
        '
        'ZusatzLabel
        '
        Me.ZusatzLabel.AutoSize = True
        Me.ZusatzLabel.Location = New System.Drawing.Point(12, 77)
        Me.ZusatzLabel.Name = "ZusatzLabel"
        Me.ZusatzLabel.Size = New System.Drawing.Size(111, 17)
        Me.ZusatzLabel.TabIndex = 5
        Me.ZusatzLabel.Text = "Zusatzbeitrag %:"
        '
        'ZusatzbeiLabel
        '
        Me.ZusatzbeiLabel.AutoSize = True
        Me.ZusatzbeiLabel.Location = New System.Drawing.Point(172, 77)
        Me.ZusatzbeiLabel.Name = "ZusatzbeiLabel"
        Me.ZusatzbeiLabel.Size = New System.Drawing.Size(20, 17)
        Me.ZusatzbeiLabel.TabIndex = 6
        Me.ZusatzbeiLabel.Text = ""
        '
        'BgruppeKVLabel
        '
        BgruppeKVLabel.AutoSize = True
        BgruppeKVLabel.Location = New System.Drawing.Point(12, 103)
        BgruppeKVLabel.Name = "BgruppeKVLabel"
        BgruppeKVLabel.Size = New System.Drawing.Size(124, 17)
        BgruppeKVLabel.TabIndex = 7
        BgruppeKVLabel.Text = "Beitragsgruppe KV:"
        '
        'BgruppeKVComboBox
        '
        Me.BgruppeKVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeKV", True))
        Me.BgruppeKVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BgruppeKVComboBox.FormattingEnabled = True
        Me.BgruppeKVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Allg. Beitrag", "3 Erm. Beitrag", "6 Pausch.Beitrag", "9 Freiw. Vers."})
        Me.BgruppeKVComboBox.Location = New System.Drawing.Point(172, 100)
        Me.BgruppeKVComboBox.Name = "BgruppeKVComboBox"
        Me.BgruppeKVComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BgruppeKVComboBox.TabIndex = 8
        '
        'BgruppeRVLabel
        '
        BgruppeRVLabel.AutoSize = True
        BgruppeRVLabel.Location = New System.Drawing.Point(12, 129)
        BgruppeRVLabel.Name = "BgruppeRVLabel"
        BgruppeRVLabel.Size = New System.Drawing.Size(124, 17)
        BgruppeRVLabel.TabIndex = 9
        BgruppeRVLabel.Text = "Beitragsgruppe RV:"
        '
        'BgruppeRVComboBox
        '
        Me.BgruppeRVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeRV", True))
        Me.BgruppeRVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BgruppeRVComboBox.FormattingEnabled = True
        Me.BgruppeRVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "3 Halber Beitrag", "5 Pausch.Beitrag"})
        Me.BgruppeRVComboBox.Location = New System.Drawing.Point(172, 126)
        Me.BgruppeRVComboBox.Name = "BgruppeRVComboBox"
        Me.BgruppeRVComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BgruppeRVComboBox.TabIndex = 10
        '
        'BgruppeAVLabel
        '
        BgruppeAVLabel.AutoSize = True
        BgruppeAVLabel.Location = New System.Drawing.Point(12, 155)
        BgruppeAVLabel.Name = "BgruppeAVLabel"
        BgruppeAVLabel.Size = New System.Drawing.Size(124, 17)
        BgruppeAVLabel.TabIndex = 11
        BgruppeAVLabel.Text = "Beitragsgruppe AV:"
        '
        'BgruppeAVComboBox
        '
        Me.BgruppeAVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeAV", True))
        Me.BgruppeAVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BgruppeAVComboBox.FormattingEnabled = True
        Me.BgruppeAVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "2 Halber Beitrag"})
        Me.BgruppeAVComboBox.Location = New System.Drawing.Point(172, 152)
        Me.BgruppeAVComboBox.Name = "BgruppeAVComboBox"
        Me.BgruppeAVComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BgruppeAVComboBox.TabIndex = 12
        '
        'BgruppePVLabel
        '
        BgruppePVLabel.AutoSize = True
        BgruppePVLabel.Location = New System.Drawing.Point(12, 181)
        BgruppePVLabel.Name = "BgruppePVLabel"
        BgruppePVLabel.Size = New System.Drawing.Size(124, 17)
        BgruppePVLabel.TabIndex = 13
        BgruppePVLabel.Text = "Beitragsgruppe PV:"
        '
        'BgruppePVComboBox
        '
        Me.BgruppePVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppePV", True))
        Me.BgruppePVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BgruppePVComboBox.FormattingEnabled = True
        Me.BgruppePVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "2 Halber Beitrag"})
        Me.BgruppePVComboBox.Location = New System.Drawing.Point(172, 178)
        Me.BgruppePVComboBox.Name = "BgruppePVComboBox"
        Me.BgruppePVComboBox.Size = New System.Drawing.Size(130, 21)
        Me.BgruppePVComboBox.TabIndex = 14
        '
        'PersgruppeLabel
        '
        PersgruppeLabel.AutoSize = True
        PersgruppeLabel.Location = New System.Drawing.Point(12, 207)
        PersgruppeLabel.Name = "PersgruppeLabel"
        PersgruppeLabel.Size = New System.Drawing.Size(105, 17)
        PersgruppeLabel.TabIndex = 15
        PersgruppeLabel.Text = "Personengruppe:"
        '
        'PersgruppeComboBox
        '
        Me.PersgruppeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Persgruppe", True))
        Me.PersgruppeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PersgruppeComboBox.FormattingEnabled = True
        Me.PersgruppeComboBox.Items.AddRange(New Object() {"101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "116", "117", "118", "119", "120", "121", "122", "123", "124", "127", "190", "000"})
        Me.PersgruppeComboBox.Location = New System.Drawing.Point(172, 204)
        Me.PersgruppeComboBox.Name = "PersgruppeComboBox"
        Me.PersgruppeComboBox.Size = New System.Drawing.Size(130, 21)
        Me.PersgruppeComboBox.TabIndex = 16
        '
        'SVTageLabel
        '
        SVTageLabel.AutoSize = True
        SVTageLabel.Location = New System.Drawing.Point(332, 25)
        SVTageLabel.Name = "SVTageLabel"
        SVTageLabel.Size = New System.Drawing.Size(58, 17)
        SVTageLabel.TabIndex = 17
        SVTageLabel.Text = "SV-Tage:"
        '
        'SVTageComboBox
        '
        Me.SVTageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "SVTage", True))
        Me.SVTageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SVTageComboBox.FormattingEnabled = True
        Me.SVTageComboBox.Items.AddRange(New Object() {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30})
        Me.SVTageComboBox.Location = New System.Drawing.Point(492, 22)
        Me.SVTageComboBox.Name = "SVTageComboBox"
        Me.SVTageComboBox.Size = New System.Drawing.Size(130, 21)
        Me.SVTageComboBox.TabIndex = 18
        '
        'PrivateKVLabel
        '
        PrivateKVLabel.AutoSize = True
        PrivateKVLabel.Location = New System.Drawing.Point(332, 51)
        PrivateKVLabel.Name = "PrivateKVLabel"
        PrivateKVLabel.Size = New System.Drawing.Size(78, 17)
        PrivateKVLabel.TabIndex = 19
        PrivateKVLabel.Text = "Private KV:"
        '
        'PrivateKVTextBox
        '
        Me.PrivateKVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PrivateKV", True))
        Me.PrivateKVTextBox.Location = New System.Drawing.Point(492, 48)
        Me.PrivateKVTextBox.Name = "PrivateKVTextBox"
        Me.PrivateKVTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PrivateKVTextBox.TabIndex = 20
        '
        'PrivatePVLabel
        '
        PrivatePVLabel.AutoSize = True
        PrivatePVLabel.Location = New System.Drawing.Point(332, 77)
        PrivatePVLabel.Name = "PrivatePVLabel"
        PrivatePVLabel.Size = New System.Drawing.Size(78, 17)
        PrivatePVLabel.TabIndex = 21
        PrivatePVLabel.Text = "Private PV:"
        '
        'PrivatePVTextBox
        '
        Me.PrivatePVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PrivatePV", True))
        Me.PrivatePVTextBox.Location = New System.Drawing.Point(492, 74)
        Me.PrivatePVTextBox.Name = "PrivatePVTextBox"
        Me.PrivatePVTextBox.Size = New System.Drawing.Size(130, 20)
        Me.PrivatePVTextBox.TabIndex = 22
        '
        'BasisPrivateKVLabel
        '
        BasisPrivateKVLabel.AutoSize = True
        BasisPrivateKVLabel.Location = New System.Drawing.Point(332, 103)
        BasisPrivateKVLabel.Name = "BasisPrivateKVLabel"
        BasisPrivateKVLabel.Size = New System.Drawing.Size(151, 17)
        BasisPrivateKVLabel.TabIndex = 23
        BasisPrivateKVLabel.Text = "Basistarif private KV:"
        '
        'BasisPrivateKVTextBox
        '
        Me.BasisPrivateKVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BasisPrivateKV", True))
        Me.BasisPrivateKVTextBox.Location = New System.Drawing.Point(492, 100)
        Me.BasisPrivateKVTextBox.Name = "BasisPrivateKVTextBox"
        Me.BasisPrivateKVTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BasisPrivateKVTextBox.TabIndex = 24
        '
        'BasisPrivatePVLabel
        '
        BasisPrivatePVLabel.AutoSize = True
        BasisPrivatePVLabel.Location = New System.Drawing.Point(332, 129)
        BasisPrivatePVLabel.Name = "BasisPrivatePVLabel"
        BasisPrivatePVLabel.Size = New System.Drawing.Size(151, 17)
        BasisPrivatePVLabel.TabIndex = 25
        BasisPrivatePVLabel.Text = "Basistarif private PV:"
        '
        'BasisPrivatePVTextBox
        '
        Me.BasisPrivatePVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BasisPrivatePV", True))
        Me.BasisPrivatePVTextBox.Location = New System.Drawing.Point(492, 126)
        Me.BasisPrivatePVTextBox.Name = "BasisPrivatePVTextBox"
        Me.BasisPrivatePVTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BasisPrivatePVTextBox.TabIndex = 26
        '
        'UgbZAGLabel
        '
        UgbZAGLabel.AutoSize = True
        UgbZAGLabel.Location = New System.Drawing.Point(332, 155)
        UgbZAGLabel.Name = "UgbZAGLabel"
        UgbZAGLabel.Size = New System.Drawing.Size(210, 17)
        UgbZAGLabel.TabIndex = 27
        UgbZAGLabel.Text = "Übergangsbereich Zahlbetrag AG:"
        '
        'UgbZAGTextBox
        '
        Me.UgbZAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "UgbZAG", True))
        Me.UgbZAGTextBox.Location = New System.Drawing.Point(492, 152)
        Me.UgbZAGTextBox.Name = "UgbZAGTextBox"
        Me.UgbZAGTextBox.Size = New System.Drawing.Size(130, 20)
        Me.UgbZAGTextBox.TabIndex = 28
        '
        'BGStundenLabel
        '
        BGStundenLabel.AutoSize = True
        BGStundenLabel.Location = New System.Drawing.Point(332, 181)
        BGStundenLabel.Name = "BGStundenLabel"
        BGStundenLabel.Size = New System.Drawing.Size(78, 17)
        BGStundenLabel.TabIndex = 29
        BGStundenLabel.Text = "BG-Stunden:"
        '
        'BGStundenTextBox
        '
        Me.BGStundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BGStunden", True))
        Me.BGStundenTextBox.Location = New System.Drawing.Point(492, 178)
        Me.BGStundenTextBox.Name = "BGStundenTextBox"
        Me.BGStundenTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BGStundenTextBox.TabIndex = 30
        '
        'BGGTSLabel
        '
        BGGTSLabel.AutoSize = True
        BGGTSLabel.Location = New System.Drawing.Point(332, 207)
        BGGTSLabel.Name = "BGGTSLabel"
        BGGTSLabel.Size = New System.Drawing.Size(144, 17)
        BGGTSLabel.TabIndex = 31
        BGGTSLabel.Text = "BG-Gefahrtarifstelle:"
        '
        'BGGTSTextBox
        '
        Me.BGGTSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BGGTS", True))
        Me.BGGTSTextBox.Location = New System.Drawing.Point(492, 204)
        Me.BGGTSTextBox.Name = "BGGTSTextBox"
        Me.BGGTSTextBox.Size = New System.Drawing.Size(130, 20)
        Me.BGGTSTextBox.TabIndex = 32
        '
        'AGZuschussCheckBox
        '
        Me.AGZuschussCheckBox.AutoSize = True
        Me.AGZuschussCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "AGZuschuss", True))
        Me.AGZuschussCheckBox.Location = New System.Drawing.Point(600, 24)
        Me.AGZuschussCheckBox.Name = "AGZuschussCheckBox"
        Me.AGZuschussCheckBox.Size = New System.Drawing.Size(189, 17)
        Me.AGZuschussCheckBox.TabIndex = 33
        Me.AGZuschussCheckBox.Text = "AG-Zuschuss private KV/PV"
        Me.AGZuschussCheckBox.UseVisualStyleBackColor = True
        '
        'GeringCheckBox
        '
        Me.GeringCheckBox.AutoSize = True
        Me.GeringCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Gering", True))
        Me.GeringCheckBox.Location = New System.Drawing.Point(600, 50)
        Me.GeringCheckBox.Name = "GeringCheckBox"
        Me.GeringCheckBox.Size = New System.Drawing.Size(123, 17)
        Me.GeringCheckBox.TabIndex = 34
        Me.GeringCheckBox.Text = "Geringverdiener"
        Me.GeringCheckBox.UseVisualStyleBackColor = True
        '
        'PVZuschlagCheckBox
        '
        Me.PVZuschlagCheckBox.AutoSize = True
        Me.PVZuschlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "PVZuschlag", True))
        Me.PVZuschlagCheckBox.Location = New System.Drawing.Point(600, 76)
        Me.PVZuschlagCheckBox.Name = "PVZuschlagCheckBox"
        Me.PVZuschlagCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.PVZuschlagCheckBox.TabIndex = 35
        Me.PVZuschlagCheckBox.Text = "PV-Zuschlag Kinderlose"
        Me.PVZuschlagCheckBox.UseVisualStyleBackColor = True
        '
        'PVSachsenCheckBox
        '
        Me.PVSachsenCheckBox.AutoSize = True
        Me.PVSachsenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "PVSachsen", True))
        Me.PVSachsenCheckBox.Location = New System.Drawing.Point(600, 102)
        Me.PVSachsenCheckBox.Name = "PVSachsenCheckBox"
        Me.PVSachsenCheckBox.Size = New System.Drawing.Size(90, 17)
        Me.PVSachsenCheckBox.TabIndex = 36
        Me.PVSachsenCheckBox.Text = "PV Sachsen"
        Me.PVSachsenCheckBox.UseVisualStyleBackColor = True
        '
        'BBGOstCheckBox
        '
        Me.BBGOstCheckBox.AutoSize = True
        Me.BBGOstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "BBGOst", True))
        Me.BBGOstCheckBox.Location = New System.Drawing.Point(600, 128)
        Me.BBGOstCheckBox.Name = "BBGOstCheckBox"
        Me.BBGOstCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.BBGOstCheckBox.TabIndex = 37
        Me.BBGOstCheckBox.Text = "BBG Ost"
        Me.BBGOstCheckBox.UseVisualStyleBackColor = True
        '
        'GleitzoneCheckBox
        '
        Me.GleitzoneCheckBox.AutoSize = True
        Me.GleitzoneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Gleitzone", True))
        Me.GleitzoneCheckBox.Location = New System.Drawing.Point(600, 154)
        Me.GleitzoneCheckBox.Name = "GleitzoneCheckBox"
        Me.GleitzoneCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.GleitzoneCheckBox.TabIndex = 38
        Me.GleitzoneCheckBox.Text = "Übergangsbereich"
        Me.GleitzoneCheckBox.UseVisualStyleBackColor = True
        '
        'GleitzoneBesitzCheckBox
        '
        Me.GleitzoneBesitzCheckBox.AutoSize = True
        Me.GleitzoneBesitzCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "GleitzoneBesitz", True))
        Me.GleitzoneBesitzCheckBox.Location = New System.Drawing.Point(600, 180)
        Me.GleitzoneBesitzCheckBox.Name = "GleitzoneBesitzCheckBox"
        Me.GleitzoneBesitzCheckBox.Size = New System.Drawing.Size(228, 17)
        Me.GleitzoneBesitzCheckBox.TabIndex = 39
        Me.GleitzoneBesitzCheckBox.Text = "Übergangsbereich Bestandsschutz"
        Me.GleitzoneBesitzCheckBox.UseVisualStyleBackColor = True
        '
        'GleitzoneRVCheckBox
        '
        Me.GleitzoneRVCheckBox.AutoSize = True
        Me.GleitzoneRVCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "GleitzoneRV", True))
        Me.GleitzoneRVCheckBox.Location = New System.Drawing.Point(600, 206)
        Me.GleitzoneRVCheckBox.Name = "GleitzoneRVCheckBox"
        Me.GleitzoneRVCheckBox.Size = New System.Drawing.Size(208, 17)
        Me.GleitzoneRVCheckBox.TabIndex = 40
        Me.GleitzoneRVCheckBox.Text = "Übergangsbereich RV-Verzicht"
        Me.GleitzoneRVCheckBox.UseVisualStyleBackColor = True
        '
        'MinijobCheckBox
        '
        Me.MinijobCheckBox.AutoSize = True
        Me.MinijobCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Minijob", True))
        Me.MinijobCheckBox.Location = New System.Drawing.Point(600, 232)
        Me.MinijobCheckBox.Name = "MinijobCheckBox"
        Me.MinijobCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.MinijobCheckBox.TabIndex = 41
        Me.MinijobCheckBox.Text = "Minijob"
        Me.MinijobCheckBox.UseVisualStyleBackColor = True
        '
        'MehrfachCheckBox
        '
        Me.MehrfachCheckBox.AutoSize = True
        Me.MehrfachCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Mehrfach", True))
        Me.MehrfachCheckBox.Location = New System.Drawing.Point(600, 258)
        Me.MehrfachCheckBox.Name = "MehrfachCheckBox"
        Me.MehrfachCheckBox.Size = New System.Drawing.Size(162, 17)
        Me.MehrfachCheckBox.TabIndex = 42
        Me.MehrfachCheckBox.Text = "Mehrfachbeschäftigung"
        Me.MehrfachCheckBox.UseVisualStyleBackColor = True
        '
        'KeineInsoCheckBox
        '
        Me.KeineInsoCheckBox.AutoSize = True
        Me.KeineInsoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "KeineInso", True))
        Me.KeineInsoCheckBox.Location = New System.Drawing.Point(600, 284)
        Me.KeineInsoCheckBox.Name = "KeineInsoCheckBox"
        Me.KeineInsoCheckBox.Size = New System.Drawing.Size(162, 17)
        Me.KeineInsoCheckBox.TabIndex = 43
        Me.KeineInsoCheckBox.Text = "Keine Insolvenzumlage"
        Me.KeineInsoCheckBox.UseVisualStyleBackColor = True
        '
        'AKBremenCheckBox
        '
        Me.AKBremenCheckBox.AutoSize = True
        Me.AKBremenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "AKBremen", True))
        Me.AKBremenCheckBox.Location = New System.Drawing.Point(600, 310)
        Me.AKBremenCheckBox.Name = "AKBremenCheckBox"
        Me.AKBremenCheckBox.Size = New System.Drawing.Size(189, 17)
        Me.AKBremenCheckBox.TabIndex = 44
        Me.AKBremenCheckBox.Text = "Arbeitnehmerkammer Bremen"
        Me.AKBremenCheckBox.UseVisualStyleBackColor = True
        '
        'AKSaarCheckBox
        '
        Me.AKSaarCheckBox.AutoSize = True
        Me.AKSaarCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "AKSaar", True))
        Me.AKSaarCheckBox.Location = New System.Drawing.Point(600, 336)
        Me.AKSaarCheckBox.Name = "AKSaarCheckBox"
        Me.AKSaarCheckBox.Size = New System.Drawing.Size(169, 17)
        Me.AKSaarCheckBox.TabIndex = 45
        Me.AKSaarCheckBox.Text = "Arbeitskammer Saarland"
        Me.AKSaarCheckBox.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(12, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(85, 17)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Mitarbeiter:"
        '
        'VornameLabel4
        '
        Me.VornameLabel4.AutoSize = True
        Me.VornameLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel4.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel4.Name = "VornameLabel4"
        Me.VornameLabel4.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel4.TabIndex = 1
        Me.VornameLabel4.Text = ""
        '
        'NachnameLabel4
        '
        Me.NachnameLabel4.AutoSize = True
        Me.NachnameLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel4.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel4.Name = "NachnameLabel4"
        Me.NachnameLabel4.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel4.TabIndex = 2
        Me.NachnameLabel4.Text = ""
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(GehaltLabel)
        Me.GroupBox5.Controls.Add(Me.GehaltTextBox)
        Me.GroupBox5.Controls.Add(ZulageLabel)
        Me.GroupBox5.Controls.Add(Me.ZulageTextBox)
        Me.GroupBox5.Controls.Add(ProvisionLabel)
        Me.GroupBox5.Controls.Add(Me.ProvisionTextBox)
        Me.GroupBox5.Controls.Add(FirmenwagenLabel)
        Me.GroupBox5.Controls.Add(Me.FirmenwagenTextBox)
        Me.GroupBox5.Controls.Add(KmVersteuerungLabel)
        Me.GroupBox5.Controls.Add(Me.KmVersteuerungTextBox)
        Me.GroupBox5.Controls.Add(SachbezugLabel)
        Me.GroupBox5.Controls.Add(Me.SachbezugTextBox)
        Me.GroupBox5.Controls.Add(SachbezugFreiLabel)
        Me.GroupBox5.Controls.Add(Me.SachbezugFreiTextBox)
        Me.GroupBox5.Controls.Add(LFZUrlaubLabel)
        Me.GroupBox5.Controls.Add(Me.LFZUrlaubTextBox)
        Me.GroupBox5.Controls.Add(LFZKrankLabel)
        Me.GroupBox5.Controls.Add(Me.LFZKrankTextBox)
        Me.GroupBox5.Controls.Add(LFZFeiertagLabel)
        Me.GroupBox5.Controls.Add(Me.LFZFeiertagTextBox)
        Me.GroupBox5.Controls.Add(NettolfdLabel)
        Me.GroupBox5.Controls.Add(Me.NettolfdTextBox)
        Me.GroupBox5.Controls.Add(NettoeinLabel)
        Me.GroupBox5.Controls.Add(Me.NettoeinTextBox)
        Me.GroupBox5.Controls.Add(NettoausLabel)
        Me.GroupBox5.Controls.Add(Me.NettoausTextBox)
        Me.GroupBox5.Controls.Add(EinmalbezugLabel)
        Me.GroupBox5.Controls.Add(Me.EinmalbezugTextBox)
        Me.GroupBox5.Controls.Add(UrlgeldLabel)
        Me.GroupBox5.Controls.Add(Me.UrlgeldTextBox)
        Me.GroupBox5.Controls.Add(WeihngeldLabel)
        Me.GroupBox5.Controls.Add(Me.WeihngeldTextBox)
        Me.GroupBox5.Controls.Add(UrlabgeltungLabel)
        Me.GroupBox5.Controls.Add(Me.UrlabgeltungTextBox)
        Me.GroupBox5.Controls.Add(SachbezugEinmalLabel)
        Me.GroupBox5.Controls.Add(Me.SachbezugEinmalTextBox)
        Me.GroupBox5.Controls.Add(NettoeinmalLabel)
        Me.GroupBox5.Controls.Add(Me.NettoeinmalTextBox)
        Me.GroupBox5.Controls.Add(AbfindungLabel)
        Me.GroupBox5.Controls.Add(Me.AbfindungTextBox)
        Me.GroupBox5.Controls.Add(AbfindungEinmalLabel)
        Me.GroupBox5.Controls.Add(Me.AbfindungEinmalTextBox)
        Me.GroupBox5.Controls.Add(JubiläumLabel)
        Me.GroupBox5.Controls.Add(Me.JubiläumTextBox)
        Me.GroupBox5.Controls.Add(EnergieLabel)
        Me.GroupBox5.Controls.Add(Me.EnergieTextBox)
        Me.GroupBox5.Controls.Add(InflationLabel)
        Me.GroupBox5.Controls.Add(Me.InflationTextBox)
        Me.GroupBox5.Controls.Add(MutterschutzLabel)
        Me.GroupBox5.Controls.Add(Me.MutterschutzTextBox)
        Me.GroupBox5.Controls.Add(SonntagLabel)
        Me.GroupBox5.Controls.Add(Me.SonntagTextBox)
        Me.GroupBox5.Controls.Add(FeiertagLabel)
        Me.GroupBox5.Controls.Add(Me.FeiertagTextBox)
        Me.GroupBox5.Controls.Add(NachtLabel)
        Me.GroupBox5.Controls.Add(Me.NachtTextBox)
        Me.GroupBox5.Controls.Add(SamstagLabel)
        Me.GroupBox5.Controls.Add(Me.SamstagTextBox)
        Me.GroupBox5.Controls.Add(ÜleiterLabel)
        Me.GroupBox5.Controls.Add(Me.ÜleiterTextBox)
        Me.GroupBox5.Controls.Add(ZahlungSTSVFreiLabel)
        Me.GroupBox5.Controls.Add(Me.ZahlungSTSVFreiTextBox)
        Me.GroupBox5.Controls.Add(ErhBeihilfePVANLabel)
        Me.GroupBox5.Controls.Add(Me.ErhBeihilfePVANTextBox)
        Me.GroupBox5.Controls.Add(ErhBeihilfePVAGLabel)
        Me.GroupBox5.Controls.Add(Me.ErhBeihilfePVAGTextBox)
        Me.GroupBox5.Controls.Add(AushilfePVANLabel)
        Me.GroupBox5.Controls.Add(Me.AushilfePVANTextBox)
        Me.GroupBox5.Controls.Add(AushilfePVAGLabel)
        Me.GroupBox5.Controls.Add(Me.AushilfePVAGTextBox)
        Me.GroupBox5.Controls.Add(VerpflegungLabel)
        Me.GroupBox5.Controls.Add(Me.VerpflegungTextBox)
        Me.GroupBox5.Controls.Add(HaushaltLabel)
        Me.GroupBox5.Controls.Add(Me.HaushaltTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(980, 370)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Laufende und einmalige Bezüge"
        '
        'GehaltLabel
        '
        GehaltLabel.AutoSize = True
        GehaltLabel.Location = New System.Drawing.Point(12, 25)
        GehaltLabel.Name = "GehaltLabel"
        GehaltLabel.Size = New System.Drawing.Size(52, 17)
        GehaltLabel.TabIndex = 0
        GehaltLabel.Text = "Gehalt:"
        '
        'GehaltTextBox
        '
        Me.GehaltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Gehalt", True))
        Me.GehaltTextBox.Location = New System.Drawing.Point(197, 22)
        Me.GehaltTextBox.Name = "GehaltTextBox"
        Me.GehaltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GehaltTextBox.TabIndex = 1
        '
        'ZulageLabel
        '
        ZulageLabel.AutoSize = True
        ZulageLabel.Location = New System.Drawing.Point(12, 51)
        ZulageLabel.Name = "ZulageLabel"
        ZulageLabel.Size = New System.Drawing.Size(52, 17)
        ZulageLabel.TabIndex = 2
        ZulageLabel.Text = "Zulage:"
        '
        'ZulageTextBox
        '
        Me.ZulageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Zulage", True))
        Me.ZulageTextBox.Location = New System.Drawing.Point(197, 48)
        Me.ZulageTextBox.Name = "ZulageTextBox"
        Me.ZulageTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZulageTextBox.TabIndex = 3
        '
        'ProvisionLabel
        '
        ProvisionLabel.AutoSize = True
        ProvisionLabel.Location = New System.Drawing.Point(12, 77)
        ProvisionLabel.Name = "ProvisionLabel"
        ProvisionLabel.Size = New System.Drawing.Size(72, 17)
        ProvisionLabel.TabIndex = 4
        ProvisionLabel.Text = "Provision:"
        '
        'ProvisionTextBox
        '
        Me.ProvisionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Provision", True))
        Me.ProvisionTextBox.Location = New System.Drawing.Point(197, 74)
        Me.ProvisionTextBox.Name = "ProvisionTextBox"
        Me.ProvisionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProvisionTextBox.TabIndex = 5
        '
        'FirmenwagenLabel
        '
        FirmenwagenLabel.AutoSize = True
        FirmenwagenLabel.Location = New System.Drawing.Point(12, 103)
        FirmenwagenLabel.Name = "FirmenwagenLabel"
        FirmenwagenLabel.Size = New System.Drawing.Size(85, 17)
        FirmenwagenLabel.TabIndex = 6
        FirmenwagenLabel.Text = "Firmenwagen:"
        '
        'FirmenwagenTextBox
        '
        Me.FirmenwagenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Firmenwagen", True))
        Me.FirmenwagenTextBox.Location = New System.Drawing.Point(197, 100)
        Me.FirmenwagenTextBox.Name = "FirmenwagenTextBox"
        Me.FirmenwagenTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FirmenwagenTextBox.TabIndex = 7
        '
        'KmVersteuerungLabel
        '
        KmVersteuerungLabel.AutoSize = True
        KmVersteuerungLabel.Location = New System.Drawing.Point(12, 129)
        KmVersteuerungLabel.Name = "KmVersteuerungLabel"
        KmVersteuerungLabel.Size = New System.Drawing.Size(111, 17)
        KmVersteuerungLabel.TabIndex = 8
        KmVersteuerungLabel.Text = "Km-Versteuerung:"
        '
        'KmVersteuerungTextBox
        '
        Me.KmVersteuerungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KmVersteuerung", True))
        Me.KmVersteuerungTextBox.Location = New System.Drawing.Point(197, 126)
        Me.KmVersteuerungTextBox.Name = "KmVersteuerungTextBox"
        Me.KmVersteuerungTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KmVersteuerungTextBox.TabIndex = 9
        '
        'SachbezugLabel
        '
        SachbezugLabel.AutoSize = True
        SachbezugLabel.Location = New System.Drawing.Point(12, 155)
        SachbezugLabel.Name = "SachbezugLabel"
        SachbezugLabel.Size = New System.Drawing.Size(72, 17)
        SachbezugLabel.TabIndex = 10
        SachbezugLabel.Text = "Sachbezug:"
        '
        'SachbezugTextBox
        '
        Me.SachbezugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sachbezug", True))
        Me.SachbezugTextBox.Location = New System.Drawing.Point(197, 152)
        Me.SachbezugTextBox.Name = "SachbezugTextBox"
        Me.SachbezugTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SachbezugTextBox.TabIndex = 11
        '
        'SachbezugFreiLabel
        '
        SachbezugFreiLabel.AutoSize = True
        SachbezugFreiLabel.Location = New System.Drawing.Point(12, 181)
        SachbezugFreiLabel.Name = "SachbezugFreiLabel"
        SachbezugFreiLabel.Size = New System.Drawing.Size(144, 17)
        SachbezugFreiLabel.TabIndex = 12
        SachbezugFreiLabel.Text = "Sachbezug steuerfrei:"
        '
        'SachbezugFreiTextBox
        '
        Me.SachbezugFreiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SachbezugFrei", True))
        Me.SachbezugFreiTextBox.Location = New System.Drawing.Point(197, 178)
        Me.SachbezugFreiTextBox.Name = "SachbezugFreiTextBox"
        Me.SachbezugFreiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SachbezugFreiTextBox.TabIndex = 13
        '
        'LFZUrlaubLabel
        '
        LFZUrlaubLabel.AutoSize = True
        LFZUrlaubLabel.Location = New System.Drawing.Point(12, 207)
        LFZUrlaubLabel.Name = "LFZUrlaubLabel"
        LFZUrlaubLabel.Size = New System.Drawing.Size(78, 17)
        LFZUrlaubLabel.TabIndex = 14
        LFZUrlaubLabel.Text = "LFZ Urlaub:"
        '
        'LFZUrlaubTextBox
        '
        Me.LFZUrlaubTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZUrlaub", True))
        Me.LFZUrlaubTextBox.Location = New System.Drawing.Point(197, 204)
        Me.LFZUrlaubTextBox.Name = "LFZUrlaubTextBox"
        Me.LFZUrlaubTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LFZUrlaubTextBox.TabIndex = 15
        '
        'LFZKrankLabel
        '
        LFZKrankLabel.AutoSize = True
        LFZKrankLabel.Location = New System.Drawing.Point(12, 233)
        LFZKrankLabel.Name = "LFZKrankLabel"
        LFZKrankLabel.Size = New System.Drawing.Size(98, 17)
        LFZKrankLabel.TabIndex = 16
        LFZKrankLabel.Text = "LFZ Krankheit:"
        '
        'LFZKrankTextBox
        '
        Me.LFZKrankTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZKrank", True))
        Me.LFZKrankTextBox.Location = New System.Drawing.Point(197, 230)
        Me.LFZKrankTextBox.Name = "LFZKrankTextBox"
        Me.LFZKrankTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LFZKrankTextBox.TabIndex = 17
        '
        'LFZFeiertagLabel
        '
        LFZFeiertagLabel.AutoSize = True
        LFZFeiertagLabel.Location = New System.Drawing.Point(12, 259)
        LFZFeiertagLabel.Name = "LFZFeiertagLabel"
        LFZFeiertagLabel.Size = New System.Drawing.Size(91, 17)
        LFZFeiertagLabel.TabIndex = 18
        LFZFeiertagLabel.Text = "LFZ Feiertag:"
        '
        'LFZFeiertagTextBox
        '
        Me.LFZFeiertagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZFeiertag", True))
        Me.LFZFeiertagTextBox.Location = New System.Drawing.Point(197, 256)
        Me.LFZFeiertagTextBox.Name = "LFZFeiertagTextBox"
        Me.LFZFeiertagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LFZFeiertagTextBox.TabIndex = 19
        '
        'NettolfdLabel
        '
        NettolfdLabel.AutoSize = True
        NettolfdLabel.Location = New System.Drawing.Point(12, 285)
        NettolfdLabel.Name = "NettolfdLabel"
        NettolfdLabel.Size = New System.Drawing.Size(177, 17)
        NettolfdLabel.TabIndex = 20
        NettolfdLabel.Text = "Netto lfd. (Hochrechnung):"
        '
        'NettolfdTextBox
        '
        Me.NettolfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettolfd", True))
        Me.NettolfdTextBox.Location = New System.Drawing.Point(197, 282)
        Me.NettolfdTextBox.Name = "NettolfdTextBox"
        Me.NettolfdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NettolfdTextBox.TabIndex = 21
        '
        'NettoeinLabel
        '
        NettoeinLabel.AutoSize = True
        NettoeinLabel.Location = New System.Drawing.Point(12, 311)
        NettoeinLabel.Name = "NettoeinLabel"
        NettoeinLabel.Size = New System.Drawing.Size(105, 17)
        NettoeinLabel.TabIndex = 22
        NettoeinLabel.Text = "Nettoeinbehalt:"
        '
        'NettoeinTextBox
        '
        Me.NettoeinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettoein", True))
        Me.NettoeinTextBox.Location = New System.Drawing.Point(197, 308)
        Me.NettoeinTextBox.Name = "NettoeinTextBox"
        Me.NettoeinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NettoeinTextBox.TabIndex = 23
        '
        'NettoausLabel
        '
        NettoausLabel.AutoSize = True
        NettoausLabel.Location = New System.Drawing.Point(12, 337)
        NettoausLabel.Name = "NettoausLabel"
        NettoausLabel.Size = New System.Drawing.Size(111, 17)
        NettoausLabel.TabIndex = 24
        NettoausLabel.Text = "Nettoauszahlung:"
        '
        'NettoausTextBox
        '
        Me.NettoausTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettoaus", True))
        Me.NettoausTextBox.Location = New System.Drawing.Point(197, 334)
        Me.NettoausTextBox.Name = "NettoausTextBox"
        Me.NettoausTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NettoausTextBox.TabIndex = 25
        '
        'EinmalbezugLabel
        '
        EinmalbezugLabel.AutoSize = True
        EinmalbezugLabel.Location = New System.Drawing.Point(327, 25)
        EinmalbezugLabel.Name = "EinmalbezugLabel"
        EinmalbezugLabel.Size = New System.Drawing.Size(85, 17)
        EinmalbezugLabel.TabIndex = 26
        EinmalbezugLabel.Text = "Einmalbezug:"
        '
        'EinmalbezugTextBox
        '
        Me.EinmalbezugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Einmalbezug", True))
        Me.EinmalbezugTextBox.Location = New System.Drawing.Point(512, 22)
        Me.EinmalbezugTextBox.Name = "EinmalbezugTextBox"
        Me.EinmalbezugTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EinmalbezugTextBox.TabIndex = 27
        '
        'UrlgeldLabel
        '
        UrlgeldLabel.AutoSize = True
        UrlgeldLabel.Location = New System.Drawing.Point(327, 51)
        UrlgeldLabel.Name = "UrlgeldLabel"
        UrlgeldLabel.Size = New System.Drawing.Size(85, 17)
        UrlgeldLabel.TabIndex = 28
        UrlgeldLabel.Text = "Urlaubsgeld:"
        '
        'UrlgeldTextBox
        '
        Me.UrlgeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Urlgeld", True))
        Me.UrlgeldTextBox.Location = New System.Drawing.Point(512, 48)
        Me.UrlgeldTextBox.Name = "UrlgeldTextBox"
        Me.UrlgeldTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UrlgeldTextBox.TabIndex = 29
        '
        'WeihngeldLabel
        '
        WeihngeldLabel.AutoSize = True
        WeihngeldLabel.Location = New System.Drawing.Point(327, 77)
        WeihngeldLabel.Name = "WeihngeldLabel"
        WeihngeldLabel.Size = New System.Drawing.Size(105, 17)
        WeihngeldLabel.TabIndex = 30
        WeihngeldLabel.Text = "Weihnachtsgeld:"
        '
        'WeihngeldTextBox
        '
        Me.WeihngeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Weihngeld", True))
        Me.WeihngeldTextBox.Location = New System.Drawing.Point(512, 74)
        Me.WeihngeldTextBox.Name = "WeihngeldTextBox"
        Me.WeihngeldTextBox.Size = New System.Drawing.Size(100, 20)
        Me.WeihngeldTextBox.TabIndex = 31
        '
        'UrlabgeltungLabel
        '
        UrlabgeltungLabel.AutoSize = True
        UrlabgeltungLabel.Location = New System.Drawing.Point(327, 103)
        UrlabgeltungLabel.Name = "UrlabgeltungLabel"
        UrlabgeltungLabel.Size = New System.Drawing.Size(118, 17)
        UrlabgeltungLabel.TabIndex = 32
        UrlabgeltungLabel.Text = "Urlaubsabgeltung:"
        '
        'UrlabgeltungTextBox
        '
        Me.UrlabgeltungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Urlabgeltung", True))
        Me.UrlabgeltungTextBox.Location = New System.Drawing.Point(512, 100)
        Me.UrlabgeltungTextBox.Name = "UrlabgeltungTextBox"
        Me.UrlabgeltungTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UrlabgeltungTextBox.TabIndex = 33
        '
        'SachbezugEinmalLabel
        '
        SachbezugEinmalLabel.AutoSize = True
        SachbezugEinmalLabel.Location = New System.Drawing.Point(327, 129)
        SachbezugEinmalLabel.Name = "SachbezugEinmalLabel"
        SachbezugEinmalLabel.Size = New System.Drawing.Size(131, 17)
        SachbezugEinmalLabel.TabIndex = 34
        SachbezugEinmalLabel.Text = "Sachbezug einmalig:"
        '
        'SachbezugEinmalTextBox
        '
        Me.SachbezugEinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SachbezugEinmal", True))
        Me.SachbezugEinmalTextBox.Location = New System.Drawing.Point(512, 126)
        Me.SachbezugEinmalTextBox.Name = "SachbezugEinmalTextBox"
        Me.SachbezugEinmalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SachbezugEinmalTextBox.TabIndex = 35
        '
        'NettoeinmalLabel
        '
        NettoeinmalLabel.AutoSize = True
        NettoeinmalLabel.Location = New System.Drawing.Point(327, 155)
        NettoeinmalLabel.Name = "NettoeinmalLabel"
        NettoeinmalLabel.Size = New System.Drawing.Size(204, 17)
        NettoeinmalLabel.TabIndex = 36
        NettoeinmalLabel.Text = "Netto einmalig (Hochrechnung):"
        '
        'NettoeinmalTextBox
        '
        Me.NettoeinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettoeinmal", True))
        Me.NettoeinmalTextBox.Location = New System.Drawing.Point(512, 152)
        Me.NettoeinmalTextBox.Name = "NettoeinmalTextBox"
        Me.NettoeinmalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NettoeinmalTextBox.TabIndex = 37
        '
        'AbfindungLabel
        '
        AbfindungLabel.AutoSize = True
        AbfindungLabel.Location = New System.Drawing.Point(327, 181)
        AbfindungLabel.Name = "AbfindungLabel"
        AbfindungLabel.Size = New System.Drawing.Size(72, 17)
        AbfindungLabel.TabIndex = 38
        AbfindungLabel.Text = "Abfindung:"
        '
        'AbfindungTextBox
        '
        Me.AbfindungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Abfindung", True))
        Me.AbfindungTextBox.Location = New System.Drawing.Point(512, 178)
        Me.AbfindungTextBox.Name = "AbfindungTextBox"
        Me.AbfindungTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AbfindungTextBox.TabIndex = 39
        '
        'AbfindungEinmalLabel
        '
        AbfindungEinmalLabel.AutoSize = True
        AbfindungEinmalLabel.Location = New System.Drawing.Point(327, 207)
        AbfindungEinmalLabel.Name = "AbfindungEinmalLabel"
        AbfindungEinmalLabel.Size = New System.Drawing.Size(131, 17)
        AbfindungEinmalLabel.TabIndex = 40
        AbfindungEinmalLabel.Text = "Abfindung einmalig:"
        '
        'AbfindungEinmalTextBox
        '
        Me.AbfindungEinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AbfindungEinmal", True))
        Me.AbfindungEinmalTextBox.Location = New System.Drawing.Point(512, 204)
        Me.AbfindungEinmalTextBox.Name = "AbfindungEinmalTextBox"
        Me.AbfindungEinmalTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AbfindungEinmalTextBox.TabIndex = 41
        '
        'JubiläumLabel
        '
        JubiläumLabel.AutoSize = True
        JubiläumLabel.Location = New System.Drawing.Point(327, 233)
        JubiläumLabel.Name = "JubiläumLabel"
        JubiläumLabel.Size = New System.Drawing.Size(65, 17)
        JubiläumLabel.TabIndex = 42
        JubiläumLabel.Text = "Jubiläum:"
        '
        'JubiläumTextBox
        '
        Me.JubiläumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Jubiläum", True))
        Me.JubiläumTextBox.Location = New System.Drawing.Point(512, 230)
        Me.JubiläumTextBox.Name = "JubiläumTextBox"
        Me.JubiläumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.JubiläumTextBox.TabIndex = 43
        '
        'EnergieLabel
        '
        EnergieLabel.AutoSize = True
        EnergieLabel.Location = New System.Drawing.Point(327, 259)
        EnergieLabel.Name = "EnergieLabel"
        EnergieLabel.Size = New System.Drawing.Size(151, 17)
        EnergieLabel.TabIndex = 44
        EnergieLabel.Text = "Energiepreispauschale:"
        '
        'EnergieTextBox
        '
        Me.EnergieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Energie", True))
        Me.EnergieTextBox.Location = New System.Drawing.Point(512, 256)
        Me.EnergieTextBox.Name = "EnergieTextBox"
        Me.EnergieTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnergieTextBox.TabIndex = 45
        '
        'InflationLabel
        '
        InflationLabel.AutoSize = True
        InflationLabel.Location = New System.Drawing.Point(327, 285)
        InflationLabel.Name = "InflationLabel"
        InflationLabel.Size = New System.Drawing.Size(184, 17)
        InflationLabel.TabIndex = 46
        InflationLabel.Text = "Inflationsausgleichsprämie:"
        '
        'InflationTextBox
        '
        Me.InflationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Inflation", True))
        Me.InflationTextBox.Location = New System.Drawing.Point(512, 282)
        Me.InflationTextBox.Name = "InflationTextBox"
        Me.InflationTextBox.Size = New System.Drawing.Size(100, 20)
        Me.InflationTextBox.TabIndex = 47
        '
        'MutterschutzLabel
        '
        MutterschutzLabel.AutoSize = True
        MutterschutzLabel.Location = New System.Drawing.Point(327, 311)
        MutterschutzLabel.Name = "MutterschutzLabel"
        MutterschutzLabel.Size = New System.Drawing.Size(151, 17)
        MutterschutzLabel.TabIndex = 48
        MutterschutzLabel.Text = "Zuschuss Mutterschutz:"
        '
        'MutterschutzTextBox
        '
        Me.MutterschutzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Mutterschutz", True))
        Me.MutterschutzTextBox.Location = New System.Drawing.Point(512, 308)
        Me.MutterschutzTextBox.Name = "MutterschutzTextBox"
        Me.MutterschutzTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MutterschutzTextBox.TabIndex = 49
        '
        'SonntagLabel
        '
        SonntagLabel.AutoSize = True
        SonntagLabel.Location = New System.Drawing.Point(327, 337)
        SonntagLabel.Name = "SonntagLabel"
        SonntagLabel.Size = New System.Drawing.Size(118, 17)
        SonntagLabel.TabIndex = 50
        SonntagLabel.Text = "Sonntagszuschlag:"
        '
        'SonntagTextBox
        '
        Me.SonntagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonntag", True))
        Me.SonntagTextBox.Location = New System.Drawing.Point(512, 334)
        Me.SonntagTextBox.Name = "SonntagTextBox"
        Me.SonntagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SonntagTextBox.TabIndex = 51
        '
        'FeiertagLabel
        '
        FeiertagLabel.AutoSize = True
        FeiertagLabel.Location = New System.Drawing.Point(642, 25)
        FeiertagLabel.Name = "FeiertagLabel"
        FeiertagLabel.Size = New System.Drawing.Size(124, 17)
        FeiertagLabel.TabIndex = 52
        FeiertagLabel.Text = "Feiertagszuschlag:"
        '
        'FeiertagTextBox
        '
        Me.FeiertagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Feiertag", True))
        Me.FeiertagTextBox.Location = New System.Drawing.Point(827, 22)
        Me.FeiertagTextBox.Name = "FeiertagTextBox"
        Me.FeiertagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FeiertagTextBox.TabIndex = 53
        '
        'NachtLabel
        '
        NachtLabel.AutoSize = True
        NachtLabel.Location = New System.Drawing.Point(642, 51)
        NachtLabel.Name = "NachtLabel"
        NachtLabel.Size = New System.Drawing.Size(98, 17)
        NachtLabel.TabIndex = 54
        NachtLabel.Text = "Nachtzuschlag:"
        '
        'NachtTextBox
        '
        Me.NachtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nacht", True))
        Me.NachtTextBox.Location = New System.Drawing.Point(827, 48)
        Me.NachtTextBox.Name = "NachtTextBox"
        Me.NachtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NachtTextBox.TabIndex = 55
        '
        'SamstagLabel
        '
        SamstagLabel.AutoSize = True
        SamstagLabel.Location = New System.Drawing.Point(642, 77)
        SamstagLabel.Name = "SamstagLabel"
        SamstagLabel.Size = New System.Drawing.Size(118, 17)
        SamstagLabel.TabIndex = 56
        SamstagLabel.Text = "Samstagszuschlag:"
        '
        'SamstagTextBox
        '
        Me.SamstagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Samstag", True))
        Me.SamstagTextBox.Location = New System.Drawing.Point(827, 74)
        Me.SamstagTextBox.Name = "SamstagTextBox"
        Me.SamstagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SamstagTextBox.TabIndex = 57
        '
        'ÜleiterLabel
        '
        ÜleiterLabel.AutoSize = True
        ÜleiterLabel.Location = New System.Drawing.Point(642, 103)
        ÜleiterLabel.Name = "ÜleiterLabel"
        ÜleiterLabel.Size = New System.Drawing.Size(91, 17)
        ÜleiterLabel.TabIndex = 58
        ÜleiterLabel.Text = "Übungsleiter:"
        '
        'ÜleiterTextBox
        '
        Me.ÜleiterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Üleiter", True))
        Me.ÜleiterTextBox.Location = New System.Drawing.Point(827, 100)
        Me.ÜleiterTextBox.Name = "ÜleiterTextBox"
        Me.ÜleiterTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ÜleiterTextBox.TabIndex = 59
        '
        'ZahlungSTSVFreiLabel
        '
        ZahlungSTSVFreiLabel.AutoSize = True
        ZahlungSTSVFreiLabel.Location = New System.Drawing.Point(642, 129)
        ZahlungSTSVFreiLabel.Name = "ZahlungSTSVFreiLabel"
        ZahlungSTSVFreiLabel.Size = New System.Drawing.Size(164, 17)
        ZahlungSTSVFreiLabel.TabIndex = 60
        ZahlungSTSVFreiLabel.Text = "Zahlung steuer-/SV-frei:"
        '
        'ZahlungSTSVFreiTextBox
        '
        Me.ZahlungSTSVFreiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ZahlungSTSVFrei", True))
        Me.ZahlungSTSVFreiTextBox.Location = New System.Drawing.Point(827, 126)
        Me.ZahlungSTSVFreiTextBox.Name = "ZahlungSTSVFreiTextBox"
        Me.ZahlungSTSVFreiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZahlungSTSVFreiTextBox.TabIndex = 61
        '
        'ErhBeihilfePVANLabel
        '
        ErhBeihilfePVANLabel.AutoSize = True
        ErhBeihilfePVANLabel.Location = New System.Drawing.Point(642, 155)
        ErhBeihilfePVANLabel.Name = "ErhBeihilfePVANLabel"
        ErhBeihilfePVANLabel.Size = New System.Drawing.Size(197, 17)
        ErhBeihilfePVANLabel.TabIndex = 62
        ErhBeihilfePVANLabel.Text = "Erholungsbeihilfe pausch. AN:"
        '
        'ErhBeihilfePVANTextBox
        '
        Me.ErhBeihilfePVANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ErhBeihilfePVAN", True))
        Me.ErhBeihilfePVANTextBox.Location = New System.Drawing.Point(827, 152)
        Me.ErhBeihilfePVANTextBox.Name = "ErhBeihilfePVANTextBox"
        Me.ErhBeihilfePVANTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ErhBeihilfePVANTextBox.TabIndex = 63
        '
        'ErhBeihilfePVAGLabel
        '
        ErhBeihilfePVAGLabel.AutoSize = True
        ErhBeihilfePVAGLabel.Location = New System.Drawing.Point(642, 181)
        ErhBeihilfePVAGLabel.Name = "ErhBeihilfePVAGLabel"
        ErhBeihilfePVAGLabel.Size = New System.Drawing.Size(197, 17)
        ErhBeihilfePVAGLabel.TabIndex = 64
        ErhBeihilfePVAGLabel.Text = "Erholungsbeihilfe pausch. AG:"
        '
        'ErhBeihilfePVAGTextBox
        '
        Me.ErhBeihilfePVAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ErhBeihilfePVAG", True))
        Me.ErhBeihilfePVAGTextBox.Location = New System.Drawing.Point(827, 178)
        Me.ErhBeihilfePVAGTextBox.Name = "ErhBeihilfePVAGTextBox"
        Me.ErhBeihilfePVAGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ErhBeihilfePVAGTextBox.TabIndex = 65
        '
        'AushilfePVANLabel
        '
        AushilfePVANLabel.AutoSize = True
        AushilfePVANLabel.Location = New System.Drawing.Point(642, 207)
        AushilfePVANLabel.Name = "AushilfePVANLabel"
        AushilfePVANLabel.Size = New System.Drawing.Size(138, 17)
        AushilfePVANLabel.TabIndex = 66
        AushilfePVANLabel.Text = "Aushilfe pausch. AN:"
        '
        'AushilfePVANTextBox
        '
        Me.AushilfePVANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AushilfePVAN", True))
        Me.AushilfePVANTextBox.Location = New System.Drawing.Point(827, 204)
        Me.AushilfePVANTextBox.Name = "AushilfePVANTextBox"
        Me.AushilfePVANTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AushilfePVANTextBox.TabIndex = 67
        '
        'AushilfePVAGLabel
        '
        AushilfePVAGLabel.AutoSize = True
        AushilfePVAGLabel.Location = New System.Drawing.Point(642, 233)
        AushilfePVAGLabel.Name = "AushilfePVAGLabel"
        AushilfePVAGLabel.Size = New System.Drawing.Size(138, 17)
        AushilfePVAGLabel.TabIndex = 68
        AushilfePVAGLabel.Text = "Aushilfe pausch. AG:"
        '
        'AushilfePVAGTextBox
        '
        Me.AushilfePVAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AushilfePVAG", True))
        Me.AushilfePVAGTextBox.Location = New System.Drawing.Point(827, 230)
        Me.AushilfePVAGTextBox.Name = "AushilfePVAGTextBox"
        Me.AushilfePVAGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AushilfePVAGTextBox.TabIndex = 69
        '
        'VerpflegungLabel
        '
        VerpflegungLabel.AutoSize = True
        VerpflegungLabel.Location = New System.Drawing.Point(642, 259)
        VerpflegungLabel.Name = "VerpflegungLabel"
        VerpflegungLabel.Size = New System.Drawing.Size(85, 17)
        VerpflegungLabel.TabIndex = 70
        VerpflegungLabel.Text = "Verpflegung:"
        '
        'VerpflegungTextBox
        '
        Me.VerpflegungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Verpflegung", True))
        Me.VerpflegungTextBox.Location = New System.Drawing.Point(827, 256)
        Me.VerpflegungTextBox.Name = "VerpflegungTextBox"
        Me.VerpflegungTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VerpflegungTextBox.TabIndex = 71
        '
        'HaushaltLabel
        '
        HaushaltLabel.AutoSize = True
        HaushaltLabel.Location = New System.Drawing.Point(642, 285)
        HaushaltLabel.Name = "HaushaltLabel"
        HaushaltLabel.Size = New System.Drawing.Size(151, 17)
        HaushaltLabel.TabIndex = 72
        HaushaltLabel.Text = "Haushaltsnahe Dienste:"
        '
        'HaushaltTextBox
        '
        Me.HaushaltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Haushalt", True))
        Me.HaushaltTextBox.Location = New System.Drawing.Point(827, 282)
        Me.HaushaltTextBox.Name = "HaushaltTextBox"
        Me.HaushaltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HaushaltTextBox.TabIndex = 73
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(FahrgeldPflLabel)
        Me.GroupBox7.Controls.Add(Me.FahrgeldPflTextBox)
        Me.GroupBox7.Controls.Add(FahrgeldFreiLabel)
        Me.GroupBox7.Controls.Add(Me.FahrgeldFreiTextBox)
        Me.GroupBox7.Controls.Add(FahrgeldPVAGLabel)
        Me.GroupBox7.Controls.Add(Me.FahrgeldPVAGTextBox)
        Me.GroupBox7.Controls.Add(FahrgeldPVANLabel)
        Me.GroupBox7.Controls.Add(Me.FahrgeldPVANTextBox)
        Me.GroupBox7.Controls.Add(JobTicketPflLabel)
        Me.GroupBox7.Controls.Add(Me.JobTicketPflTextBox)
        Me.GroupBox7.Controls.Add(JobTicketFreiLabel)
        Me.GroupBox7.Controls.Add(Me.JobTicketFreiTextBox)
        Me.GroupBox7.Controls.Add(JobTicketPVAGLabel)
        Me.GroupBox7.Controls.Add(Me.JobTicketPVAGTextBox)
        Me.GroupBox7.Controls.Add(JobTicketPVANLabel)
        Me.GroupBox7.Controls.Add(Me.JobTicketPVANTextBox)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 408)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(480, 140)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Fahrgeld / Jobticket"
        '
        'FahrgeldPflLabel
        '
        FahrgeldPflLabel.AutoSize = True
        FahrgeldPflLabel.Location = New System.Drawing.Point(8, 25)
        FahrgeldPflLabel.Name = "FahrgeldPflLabel"
        FahrgeldPflLabel.Size = New System.Drawing.Size(171, 17)
        FahrgeldPflLabel.TabIndex = 0
        FahrgeldPflLabel.Text = "Fahrgeld steuerpflichtig:"
        '
        'FahrgeldPflTextBox
        '
        Me.FahrgeldPflTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FahrgeldPfl", True))
        Me.FahrgeldPflTextBox.Location = New System.Drawing.Point(138, 22)
        Me.FahrgeldPflTextBox.Name = "FahrgeldPflTextBox"
        Me.FahrgeldPflTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FahrgeldPflTextBox.TabIndex = 1
        '
        'FahrgeldFreiLabel
        '
        FahrgeldFreiLabel.AutoSize = True
        FahrgeldFreiLabel.Location = New System.Drawing.Point(8, 51)
        FahrgeldFreiLabel.Name = "FahrgeldFreiLabel"
        FahrgeldFreiLabel.Size = New System.Drawing.Size(138, 17)
        FahrgeldFreiLabel.TabIndex = 2
        FahrgeldFreiLabel.Text = "Fahrgeld steuerfrei:"
        '
        'FahrgeldFreiTextBox
        '
        Me.FahrgeldFreiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FahrgeldFrei", True))
        Me.FahrgeldFreiTextBox.Location = New System.Drawing.Point(138, 48)
        Me.FahrgeldFreiTextBox.Name = "FahrgeldFreiTextBox"
        Me.FahrgeldFreiTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FahrgeldFreiTextBox.TabIndex = 3
        '
        'FahrgeldPVAGLabel
        '
        FahrgeldPVAGLabel.AutoSize = True
        FahrgeldPVAGLabel.Location = New System.Drawing.Point(8, 77)
        FahrgeldPVAGLabel.Name = "FahrgeldPVAGLabel"
        FahrgeldPVAGLabel.Size = New System.Drawing.Size(138, 17)
        FahrgeldPVAGLabel.TabIndex = 4
        FahrgeldPVAGLabel.Text = "Fahrgeld pausch. AG:"
        '
        'FahrgeldPVAGTextBox
        '
        Me.FahrgeldPVAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FahrgeldPVAG", True))
        Me.FahrgeldPVAGTextBox.Location = New System.Drawing.Point(138, 74)
        Me.FahrgeldPVAGTextBox.Name = "FahrgeldPVAGTextBox"
        Me.FahrgeldPVAGTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FahrgeldPVAGTextBox.TabIndex = 5
        '
        'FahrgeldPVANLabel
        '
        FahrgeldPVANLabel.AutoSize = True
        FahrgeldPVANLabel.Location = New System.Drawing.Point(8, 103)
        FahrgeldPVANLabel.Name = "FahrgeldPVANLabel"
        FahrgeldPVANLabel.Size = New System.Drawing.Size(138, 17)
        FahrgeldPVANLabel.TabIndex = 6
        FahrgeldPVANLabel.Text = "Fahrgeld pausch. AN:"
        '
        'FahrgeldPVANTextBox
        '
        Me.FahrgeldPVANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FahrgeldPVAN", True))
        Me.FahrgeldPVANTextBox.Location = New System.Drawing.Point(138, 100)
        Me.FahrgeldPVANTextBox.Name = "FahrgeldPVANTextBox"
        Me.FahrgeldPVANTextBox.Size = New System.Drawing.Size(80, 20)
        Me.FahrgeldPVANTextBox.TabIndex = 7
        '
        'JobTicketPflLabel
        '
        JobTicketPflLabel.AutoSize = True
        JobTicketPflLabel.Location = New System.Drawing.Point(248, 25)
        JobTicketPflLabel.Name = "JobTicketPflLabel"
        JobTicketPflLabel.Size = New System.Drawing.Size(177, 17)
        JobTicketPflLabel.TabIndex = 8
        JobTicketPflLabel.Text = "Jobticket steuerpflichtig:"
        '
        'JobTicketPflTextBox
        '
        Me.JobTicketPflTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JobTicketPfl", True))
        Me.JobTicketPflTextBox.Location = New System.Drawing.Point(378, 22)
        Me.JobTicketPflTextBox.Name = "JobTicketPflTextBox"
        Me.JobTicketPflTextBox.Size = New System.Drawing.Size(80, 20)
        Me.JobTicketPflTextBox.TabIndex = 9
        '
        'JobTicketFreiLabel
        '
        JobTicketFreiLabel.AutoSize = True
        JobTicketFreiLabel.Location = New System.Drawing.Point(248, 51)
        JobTicketFreiLabel.Name = "JobTicketFreiLabel"
        JobTicketFreiLabel.Size = New System.Drawing.Size(144, 17)
        JobTicketFreiLabel.TabIndex = 10
        JobTicketFreiLabel.Text = "Jobticket steuerfrei:"
        '
        'JobTicketFreiTextBox
        '
        Me.JobTicketFreiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JobTicketFrei", True))
        Me.JobTicketFreiTextBox.Location = New System.Drawing.Point(378, 48)
        Me.JobTicketFreiTextBox.Name = "JobTicketFreiTextBox"
        Me.JobTicketFreiTextBox.Size = New System.Drawing.Size(80, 20)
        Me.JobTicketFreiTextBox.TabIndex = 11
        '
        'JobTicketPVAGLabel
        '
        JobTicketPVAGLabel.AutoSize = True
        JobTicketPVAGLabel.Location = New System.Drawing.Point(248, 77)
        JobTicketPVAGLabel.Name = "JobTicketPVAGLabel"
        JobTicketPVAGLabel.Size = New System.Drawing.Size(144, 17)
        JobTicketPVAGLabel.TabIndex = 12
        JobTicketPVAGLabel.Text = "Jobticket pausch. AG:"
        '
        'JobTicketPVAGTextBox
        '
        Me.JobTicketPVAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JobTicketPVAG", True))
        Me.JobTicketPVAGTextBox.Location = New System.Drawing.Point(378, 74)
        Me.JobTicketPVAGTextBox.Name = "JobTicketPVAGTextBox"
        Me.JobTicketPVAGTextBox.Size = New System.Drawing.Size(80, 20)
        Me.JobTicketPVAGTextBox.TabIndex = 13
        '
        'JobTicketPVANLabel
        '
        JobTicketPVANLabel.AutoSize = True
        JobTicketPVANLabel.Location = New System.Drawing.Point(248, 103)
        JobTicketPVANLabel.Name = "JobTicketPVANLabel"
        JobTicketPVANLabel.Size = New System.Drawing.Size(144, 17)
        JobTicketPVANLabel.TabIndex = 14
        JobTicketPVANLabel.Text = "Jobticket pausch. AN:"
        '
        'JobTicketPVANTextBox
        '
        Me.JobTicketPVANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JobTicketPVAN", True))
        Me.JobTicketPVANTextBox.Location = New System.Drawing.Point(378, 100)
        Me.JobTicketPVANTextBox.Name = "JobTicketPVANTextBox"
        Me.JobTicketPVANTextBox.Size = New System.Drawing.Size(80, 20)
        Me.JobTicketPVANTextBox.TabIndex = 15
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(VersorgungsbezugLabel)
        Me.GroupBox8.Controls.Add(Me.VersorgungsbezugTextBox)
        Me.GroupBox8.Controls.Add(SVBruttoVBLabel)
        Me.GroupBox8.Controls.Add(Me.SVBruttoVBTextBox)
        Me.GroupBox8.Controls.Add(ErstbezugsjahrLabel)
        Me.GroupBox8.Controls.Add(Me.ErstbezugsjahrComboBox)
        Me.GroupBox8.Controls.Add(VbezerstjahrLabel)
        Me.GroupBox8.Controls.Add(Me.VbezerstjahrTextBox)
        Me.GroupBox8.Controls.Add(SonsterstjahrLabel)
        Me.GroupBox8.Controls.Add(Me.SonsterstjahrTextBox)
        Me.GroupBox8.Controls.Add(SterbegeldLabel)
        Me.GroupBox8.Controls.Add(Me.SterbegeldTextBox)
        Me.GroupBox8.Controls.Add(SonstVBLabel)
        Me.GroupBox8.Controls.Add(Me.SonstVBTextBox)
        Me.GroupBox8.Controls.Add(AbfindungVBLabel)
        Me.GroupBox8.Controls.Add(Me.AbfindungVBTextBox)
        Me.GroupBox8.Controls.Add(JubiläumVBLabel)
        Me.GroupBox8.Controls.Add(Me.JubiläumVBTextBox)
        Me.GroupBox8.Location = New System.Drawing.Point(496, 408)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(492, 160)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Versorgungsbezüge / mehrjährige Bezüge"
        '
        'VersorgungsbezugLabel
        '
        VersorgungsbezugLabel.AutoSize = True
        VersorgungsbezugLabel.Location = New System.Drawing.Point(8, 25)
        VersorgungsbezugLabel.Name = "VersorgungsbezugLabel"
        VersorgungsbezugLabel.Size = New System.Drawing.Size(118, 17)
        VersorgungsbezugLabel.TabIndex = 0
        VersorgungsbezugLabel.Text = "Versorgungsbezug:"
        '
        'VersorgungsbezugTextBox
        '
        Me.VersorgungsbezugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Versorgungsbezug", True))
        Me.VersorgungsbezugTextBox.Location = New System.Drawing.Point(148, 22)
        Me.VersorgungsbezugTextBox.Name = "VersorgungsbezugTextBox"
        Me.VersorgungsbezugTextBox.Size = New System.Drawing.Size(80, 20)
        Me.VersorgungsbezugTextBox.TabIndex = 1
        '
        'SVBruttoVBLabel
        '
        SVBruttoVBLabel.AutoSize = True
        SVBruttoVBLabel.Location = New System.Drawing.Point(8, 51)
        SVBruttoVBLabel.Name = "SVBruttoVBLabel"
        SVBruttoVBLabel.Size = New System.Drawing.Size(184, 17)
        SVBruttoVBLabel.TabIndex = 2
        SVBruttoVBLabel.Text = "SV-Brutto Versorgungsbezug:"
        '
        'SVBruttoVBTextBox
        '
        Me.SVBruttoVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SVBruttoVB", True))
        Me.SVBruttoVBTextBox.Location = New System.Drawing.Point(148, 48)
        Me.SVBruttoVBTextBox.Name = "SVBruttoVBTextBox"
        Me.SVBruttoVBTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SVBruttoVBTextBox.TabIndex = 3
        '
        'ErstbezugsjahrLabel
        '
        ErstbezugsjahrLabel.AutoSize = True
        ErstbezugsjahrLabel.Location = New System.Drawing.Point(8, 77)
        ErstbezugsjahrLabel.Name = "ErstbezugsjahrLabel"
        ErstbezugsjahrLabel.Size = New System.Drawing.Size(190, 17)
        ErstbezugsjahrLabel.TabIndex = 4
        ErstbezugsjahrLabel.Text = "Jahr des Versorgungsbeginns:"
        '
        'ErstbezugsjahrComboBox
        '
        Me.ErstbezugsjahrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Erstbezugsjahr", True))
        Me.ErstbezugsjahrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErstbezugsjahrComboBox.FormattingEnabled = True
        Me.ErstbezugsjahrComboBox.Items.AddRange(New Object() {"vor 2006", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040"})
        Me.ErstbezugsjahrComboBox.Location = New System.Drawing.Point(148, 74)
        Me.ErstbezugsjahrComboBox.Name = "ErstbezugsjahrComboBox"
        Me.ErstbezugsjahrComboBox.Size = New System.Drawing.Size(80, 21)
        Me.ErstbezugsjahrComboBox.TabIndex = 5
        '
        'VbezerstjahrLabel
        '
        VbezerstjahrLabel.AutoSize = True
        VbezerstjahrLabel.Location = New System.Drawing.Point(8, 103)
        VbezerstjahrLabel.Name = "VbezerstjahrLabel"
        VbezerstjahrLabel.Size = New System.Drawing.Size(164, 17)
        VbezerstjahrLabel.TabIndex = 6
        VbezerstjahrLabel.Text = "Versorgungsbezug Beginn:"
        '
        'VbezerstjahrTextBox
        '
        Me.VbezerstjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vbezerstjahr", True))
        Me.VbezerstjahrTextBox.Location = New System.Drawing.Point(148, 100)
        Me.VbezerstjahrTextBox.Name = "VbezerstjahrTextBox"
        Me.VbezerstjahrTextBox.Size = New System.Drawing.Size(80, 20)
        Me.VbezerstjahrTextBox.TabIndex = 7
        '
        'SonsterstjahrLabel
        '
        SonsterstjahrLabel.AutoSize = True
        SonsterstjahrLabel.Location = New System.Drawing.Point(8, 129)
        SonsterstjahrLabel.Name = "SonsterstjahrLabel"
        SonsterstjahrLabel.Size = New System.Drawing.Size(138, 17)
        SonsterstjahrLabel.TabIndex = 8
        SonsterstjahrLabel.Text = "Sonst. Bezug Beginn:"
        '
        'SonsterstjahrTextBox
        '
        Me.SonsterstjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonsterstjahr", True))
        Me.SonsterstjahrTextBox.Location = New System.Drawing.Point(148, 126)
        Me.SonsterstjahrTextBox.Name = "SonsterstjahrTextBox"
        Me.SonsterstjahrTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SonsterstjahrTextBox.TabIndex = 9
        '
        'SterbegeldLabel
        '
        SterbegeldLabel.AutoSize = True
        SterbegeldLabel.Location = New System.Drawing.Point(258, 25)
        SterbegeldLabel.Name = "SterbegeldLabel"
        SterbegeldLabel.Size = New System.Drawing.Size(78, 17)
        SterbegeldLabel.TabIndex = 10
        SterbegeldLabel.Text = "Sterbegeld:"
        '
        'SterbegeldTextBox
        '
        Me.SterbegeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sterbegeld", True))
        Me.SterbegeldTextBox.Location = New System.Drawing.Point(398, 22)
        Me.SterbegeldTextBox.Name = "SterbegeldTextBox"
        Me.SterbegeldTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SterbegeldTextBox.TabIndex = 11
        '
        'SonstVBLabel
        '
        SonstVBLabel.AutoSize = True
        SonstVBLabel.Location = New System.Drawing.Point(258, 51)
        SonstVBLabel.Name = "SonstVBLabel"
        SonstVBLabel.Size = New System.Drawing.Size(164, 17)
        SonstVBLabel.TabIndex = 12
        SonstVBLabel.Text = "Sonst. Versorgungsbezug:"
        '
        'SonstVBTextBox
        '
        Me.SonstVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SonstVB", True))
        Me.SonstVBTextBox.Location = New System.Drawing.Point(398, 48)
        Me.SonstVBTextBox.Name = "SonstVBTextBox"
        Me.SonstVBTextBox.Size = New System.Drawing.Size(80, 20)
        Me.SonstVBTextBox.TabIndex = 13
        '
        'AbfindungVBLabel
        '
        AbfindungVBLabel.AutoSize = True
        AbfindungVBLabel.Location = New System.Drawing.Point(258, 77)
        AbfindungVBLabel.Name = "AbfindungVBLabel"
        AbfindungVBLabel.Size = New System.Drawing.Size(157, 17)
        AbfindungVBLabel.TabIndex = 14
        AbfindungVBLabel.Text = "Abfindung (mehrjährig):"
        '
        'AbfindungVBTextBox
        '
        Me.AbfindungVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AbfindungVB", True))
        Me.AbfindungVBTextBox.Location = New System.Drawing.Point(398, 74)
        Me.AbfindungVBTextBox.Name = "AbfindungVBTextBox"
        Me.AbfindungVBTextBox.Size = New System.Drawing.Size(80, 20)
        Me.AbfindungVBTextBox.TabIndex = 15
        '
        'JubiläumVBLabel
        '
        JubiläumVBLabel.AutoSize = True
        JubiläumVBLabel.Location = New System.Drawing.Point(258, 103)
        JubiläumVBLabel.Name = "JubiläumVBLabel"
        JubiläumVBLabel.Size = New System.Drawing.Size(151, 17)
        JubiläumVBLabel.TabIndex = 16
        JubiläumVBLabel.Text = "Jubiläum (mehrjährig):"
        '
        'JubiläumVBTextBox
        '
        Me.JubiläumVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JubiläumVB", True))
        Me.JubiläumVBTextBox.Location = New System.Drawing.Point(398, 100)
        Me.JubiläumVBTextBox.Name = "JubiläumVBTextBox"
        Me.JubiläumVBTextBox.Size = New System.Drawing.Size(80, 20)
        Me.JubiläumVBTextBox.TabIndex = 17
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(85, 17)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Mitarbeiter:"
        '
        'VornameLabel5
        '
        Me.VornameLabel5.AutoSize = True
        Me.VornameLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel5.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel5.Name = "VornameLabel5"
        Me.VornameLabel5.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel5.TabIndex = 1
        Me.VornameLabel5.Text = ""
        '
        'NachnameLabel5
        '
        Me.NachnameLabel5.AutoSize = True
        Me.NachnameLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel5.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel5.Name = "NachnameLabel5"
        Me.NachnameLabel5.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel5.TabIndex = 2
        Me.NachnameLabel5.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(SpalteStundenLabel)
        Me.GroupBox6.Controls.Add(SpalteStundensatzLabel)
        Me.GroupBox6.Controls.Add(SpalteProzentLabel)
        Me.GroupBox6.Controls.Add(SpalteBetragLabel)
        Me.GroupBox6.Controls.Add(ÜzeitStdLabel)
        Me.GroupBox6.Controls.Add(Me.ÜzeitStdTextBox)
        Me.GroupBox6.Controls.Add(Me.ÜzeitFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.ÜstBetragTextBox)
        Me.GroupBox6.Controls.Add(ÜzeitZStdLabel)
        Me.GroupBox6.Controls.Add(Me.ÜzeitZStdTextBox)
        Me.GroupBox6.Controls.Add(Me.ÜzeitZFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.ÜzeitZProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.ÜstZBetragTextBox)
        Me.GroupBox6.Controls.Add(SonntagStdLabel)
        Me.GroupBox6.Controls.Add(Me.SonntagStdTextBox)
        Me.GroupBox6.Controls.Add(Me.SonntagFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.SonntagProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.SonntagBetragTextBox)
        Me.GroupBox6.Controls.Add(Sonntag1StdLabel)
        Me.GroupBox6.Controls.Add(Me.Sonntag1StdTextBox)
        Me.GroupBox6.Controls.Add(Me.Sonntag1FaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.Sonntag1ProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.Sonntag1BetragTextBox)
        Me.GroupBox6.Controls.Add(FeiertagStdLabel)
        Me.GroupBox6.Controls.Add(Me.FeiertagStdTextBox)
        Me.GroupBox6.Controls.Add(Me.FeiertagFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.FeiertagProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.FeiertagBetragTextBox)
        Me.GroupBox6.Controls.Add(Feiertag1StdLabel)
        Me.GroupBox6.Controls.Add(Me.Feiertag1StdTextBox)
        Me.GroupBox6.Controls.Add(Me.Feiertag1FaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.Feiertag1ProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.Feiertag1BetragTextBox)
        Me.GroupBox6.Controls.Add(NachtStdLabel)
        Me.GroupBox6.Controls.Add(Me.NachtStdTextBox)
        Me.GroupBox6.Controls.Add(Me.NachtFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.NachtProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.NachtBetragTextBox)
        Me.GroupBox6.Controls.Add(Nacht1StdLabel)
        Me.GroupBox6.Controls.Add(Me.Nacht1StdTextBox)
        Me.GroupBox6.Controls.Add(Me.Nacht1FaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.Nacht1ProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.Nacht1BetragTextBox)
        Me.GroupBox6.Controls.Add(Me.SamstagStdLabel)
        Me.GroupBox6.Controls.Add(Me.SamstagStdTextBox)
        Me.GroupBox6.Controls.Add(Me.SamstagFaktorTextBox)
        Me.GroupBox6.Controls.Add(Me.SamstagProzentTextBox)
        Me.GroupBox6.Controls.Add(Me.SamstagBetragTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(560, 290)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Zuschläge"
        '
        'SpalteStundenLabel
        '
        SpalteStundenLabel.AutoSize = True
        SpalteStundenLabel.Location = New System.Drawing.Point(162, 22)
        SpalteStundenLabel.Name = "SpalteStundenLabel"
        SpalteStundenLabel.Size = New System.Drawing.Size(52, 17)
        SpalteStundenLabel.TabIndex = 0
        SpalteStundenLabel.Text = "Stunden"
        '
        'SpalteStundensatzLabel
        '
        SpalteStundensatzLabel.AutoSize = True
        SpalteStundensatzLabel.Location = New System.Drawing.Point(257, 22)
        SpalteStundensatzLabel.Name = "SpalteStundensatzLabel"
        SpalteStundensatzLabel.Size = New System.Drawing.Size(78, 17)
        SpalteStundensatzLabel.TabIndex = 1
        SpalteStundensatzLabel.Text = "Stundensatz"
        '
        'SpalteProzentLabel
        '
        SpalteProzentLabel.AutoSize = True
        SpalteProzentLabel.Location = New System.Drawing.Point(352, 22)
        SpalteProzentLabel.Name = "SpalteProzentLabel"
        SpalteProzentLabel.Size = New System.Drawing.Size(52, 17)
        SpalteProzentLabel.TabIndex = 2
        SpalteProzentLabel.Text = "Prozent"
        '
        'SpalteBetragLabel
        '
        SpalteBetragLabel.AutoSize = True
        SpalteBetragLabel.Location = New System.Drawing.Point(447, 22)
        SpalteBetragLabel.Name = "SpalteBetragLabel"
        SpalteBetragLabel.Size = New System.Drawing.Size(45, 17)
        SpalteBetragLabel.TabIndex = 3
        SpalteBetragLabel.Text = "Betrag"
        '
        'ÜzeitStdLabel
        '
        ÜzeitStdLabel.AutoSize = True
        ÜzeitStdLabel.Location = New System.Drawing.Point(12, 47)
        ÜzeitStdLabel.Name = "ÜzeitStdLabel"
        ÜzeitStdLabel.Size = New System.Drawing.Size(85, 17)
        ÜzeitStdLabel.TabIndex = 4
        ÜzeitStdLabel.Text = "Überstunden:"
        '
        'ÜzeitStdTextBox
        '
        Me.ÜzeitStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ÜzeitStd", True))
        Me.ÜzeitStdTextBox.Location = New System.Drawing.Point(162, 44)
        Me.ÜzeitStdTextBox.Name = "ÜzeitStdTextBox"
        Me.ÜzeitStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜzeitStdTextBox.TabIndex = 5
        '
        'ÜzeitFaktorTextBox
        '
        Me.ÜzeitFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ÜzeitFaktor", True))
        Me.ÜzeitFaktorTextBox.Location = New System.Drawing.Point(257, 44)
        Me.ÜzeitFaktorTextBox.Name = "ÜzeitFaktorTextBox"
        Me.ÜzeitFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜzeitFaktorTextBox.TabIndex = 6
        '
        'ÜstBetragTextBox
        '
        Me.ÜstBetragTextBox.ReadOnly = True
        Me.ÜstBetragTextBox.Location = New System.Drawing.Point(447, 44)
        Me.ÜstBetragTextBox.Name = "ÜstBetragTextBox"
        Me.ÜstBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜstBetragTextBox.TabIndex = 7
        '
        'ÜzeitZStdLabel
        '
        ÜzeitZStdLabel.AutoSize = True
        ÜzeitZStdLabel.Location = New System.Drawing.Point(12, 73)
        ÜzeitZStdLabel.Name = "ÜzeitZStdLabel"
        ÜzeitZStdLabel.Size = New System.Drawing.Size(138, 17)
        ÜzeitZStdLabel.TabIndex = 8
        ÜzeitZStdLabel.Text = "Überstundenzuschlag:"
        '
        'ÜzeitZStdTextBox
        '
        Me.ÜzeitZStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ÜzeitZStd", True))
        Me.ÜzeitZStdTextBox.Location = New System.Drawing.Point(162, 70)
        Me.ÜzeitZStdTextBox.Name = "ÜzeitZStdTextBox"
        Me.ÜzeitZStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜzeitZStdTextBox.TabIndex = 9
        '
        'ÜzeitZFaktorTextBox
        '
        Me.ÜzeitZFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ÜzeitZFaktor", True))
        Me.ÜzeitZFaktorTextBox.Location = New System.Drawing.Point(257, 70)
        Me.ÜzeitZFaktorTextBox.Name = "ÜzeitZFaktorTextBox"
        Me.ÜzeitZFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜzeitZFaktorTextBox.TabIndex = 10
        '
        'ÜzeitZProzentTextBox
        '
        Me.ÜzeitZProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ÜzeitZProzent", True))
        Me.ÜzeitZProzentTextBox.Location = New System.Drawing.Point(352, 70)
        Me.ÜzeitZProzentTextBox.Name = "ÜzeitZProzentTextBox"
        Me.ÜzeitZProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜzeitZProzentTextBox.TabIndex = 11
        '
        'ÜstZBetragTextBox
        '
        Me.ÜstZBetragTextBox.ReadOnly = True
        Me.ÜstZBetragTextBox.Location = New System.Drawing.Point(447, 70)
        Me.ÜstZBetragTextBox.Name = "ÜstZBetragTextBox"
        Me.ÜstZBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.ÜstZBetragTextBox.TabIndex = 12
        '
        'SonntagStdLabel
        '
        SonntagStdLabel.AutoSize = True
        SonntagStdLabel.Location = New System.Drawing.Point(12, 99)
        SonntagStdLabel.Name = "SonntagStdLabel"
        SonntagStdLabel.Size = New System.Drawing.Size(58, 17)
        SonntagStdLabel.TabIndex = 13
        SonntagStdLabel.Text = "Sonntag:"
        '
        'SonntagStdTextBox
        '
        Me.SonntagStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SonntagStd", True))
        Me.SonntagStdTextBox.Location = New System.Drawing.Point(162, 96)
        Me.SonntagStdTextBox.Name = "SonntagStdTextBox"
        Me.SonntagStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SonntagStdTextBox.TabIndex = 14
        '
        'SonntagFaktorTextBox
        '
        Me.SonntagFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SonntagFaktor", True))
        Me.SonntagFaktorTextBox.Location = New System.Drawing.Point(257, 96)
        Me.SonntagFaktorTextBox.Name = "SonntagFaktorTextBox"
        Me.SonntagFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SonntagFaktorTextBox.TabIndex = 15
        '
        'SonntagProzentTextBox
        '
        Me.SonntagProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SonntagProzent", True))
        Me.SonntagProzentTextBox.Location = New System.Drawing.Point(352, 96)
        Me.SonntagProzentTextBox.Name = "SonntagProzentTextBox"
        Me.SonntagProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SonntagProzentTextBox.TabIndex = 16
        '
        'SonntagBetragTextBox
        '
        Me.SonntagBetragTextBox.ReadOnly = True
        Me.SonntagBetragTextBox.Location = New System.Drawing.Point(447, 96)
        Me.SonntagBetragTextBox.Name = "SonntagBetragTextBox"
        Me.SonntagBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SonntagBetragTextBox.TabIndex = 17
        '
        'Sonntag1StdLabel
        '
        Sonntag1StdLabel.AutoSize = True
        Sonntag1StdLabel.Location = New System.Drawing.Point(12, 125)
        Sonntag1StdLabel.Name = "Sonntag1StdLabel"
        Sonntag1StdLabel.Size = New System.Drawing.Size(72, 17)
        Sonntag1StdLabel.TabIndex = 18
        Sonntag1StdLabel.Text = "Sonntag 2:"
        '
        'Sonntag1StdTextBox
        '
        Me.Sonntag1StdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonntag1Std", True))
        Me.Sonntag1StdTextBox.Location = New System.Drawing.Point(162, 122)
        Me.Sonntag1StdTextBox.Name = "Sonntag1StdTextBox"
        Me.Sonntag1StdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Sonntag1StdTextBox.TabIndex = 19
        '
        'Sonntag1FaktorTextBox
        '
        Me.Sonntag1FaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonntag1Faktor", True))
        Me.Sonntag1FaktorTextBox.Location = New System.Drawing.Point(257, 122)
        Me.Sonntag1FaktorTextBox.Name = "Sonntag1FaktorTextBox"
        Me.Sonntag1FaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Sonntag1FaktorTextBox.TabIndex = 20
        '
        'Sonntag1ProzentTextBox
        '
        Me.Sonntag1ProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonntag1Prozent", True))
        Me.Sonntag1ProzentTextBox.Location = New System.Drawing.Point(352, 122)
        Me.Sonntag1ProzentTextBox.Name = "Sonntag1ProzentTextBox"
        Me.Sonntag1ProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Sonntag1ProzentTextBox.TabIndex = 21
        '
        'Sonntag1BetragTextBox
        '
        Me.Sonntag1BetragTextBox.ReadOnly = True
        Me.Sonntag1BetragTextBox.Location = New System.Drawing.Point(447, 122)
        Me.Sonntag1BetragTextBox.Name = "Sonntag1BetragTextBox"
        Me.Sonntag1BetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Sonntag1BetragTextBox.TabIndex = 22
        '
        'FeiertagStdLabel
        '
        FeiertagStdLabel.AutoSize = True
        FeiertagStdLabel.Location = New System.Drawing.Point(12, 151)
        FeiertagStdLabel.Name = "FeiertagStdLabel"
        FeiertagStdLabel.Size = New System.Drawing.Size(65, 17)
        FeiertagStdLabel.TabIndex = 23
        FeiertagStdLabel.Text = "Feiertag:"
        '
        'FeiertagStdTextBox
        '
        Me.FeiertagStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FeiertagStd", True))
        Me.FeiertagStdTextBox.Location = New System.Drawing.Point(162, 148)
        Me.FeiertagStdTextBox.Name = "FeiertagStdTextBox"
        Me.FeiertagStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.FeiertagStdTextBox.TabIndex = 24
        '
        'FeiertagFaktorTextBox
        '
        Me.FeiertagFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FeiertagFaktor", True))
        Me.FeiertagFaktorTextBox.Location = New System.Drawing.Point(257, 148)
        Me.FeiertagFaktorTextBox.Name = "FeiertagFaktorTextBox"
        Me.FeiertagFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.FeiertagFaktorTextBox.TabIndex = 25
        '
        'FeiertagProzentTextBox
        '
        Me.FeiertagProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "FeiertagProzent", True))
        Me.FeiertagProzentTextBox.Location = New System.Drawing.Point(352, 148)
        Me.FeiertagProzentTextBox.Name = "FeiertagProzentTextBox"
        Me.FeiertagProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.FeiertagProzentTextBox.TabIndex = 26
        '
        'FeiertagBetragTextBox
        '
        Me.FeiertagBetragTextBox.ReadOnly = True
        Me.FeiertagBetragTextBox.Location = New System.Drawing.Point(447, 148)
        Me.FeiertagBetragTextBox.Name = "FeiertagBetragTextBox"
        Me.FeiertagBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.FeiertagBetragTextBox.TabIndex = 27
        '
        'Feiertag1StdLabel
        '
        Feiertag1StdLabel.AutoSize = True
        Feiertag1StdLabel.Location = New System.Drawing.Point(12, 177)
        Feiertag1StdLabel.Name = "Feiertag1StdLabel"
        Feiertag1StdLabel.Size = New System.Drawing.Size(78, 17)
        Feiertag1StdLabel.TabIndex = 28
        Feiertag1StdLabel.Text = "Feiertag 2:"
        '
        'Feiertag1StdTextBox
        '
        Me.Feiertag1StdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Feiertag1Std", True))
        Me.Feiertag1StdTextBox.Location = New System.Drawing.Point(162, 174)
        Me.Feiertag1StdTextBox.Name = "Feiertag1StdTextBox"
        Me.Feiertag1StdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Feiertag1StdTextBox.TabIndex = 29
        '
        'Feiertag1FaktorTextBox
        '
        Me.Feiertag1FaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Feiertag1Faktor", True))
        Me.Feiertag1FaktorTextBox.Location = New System.Drawing.Point(257, 174)
        Me.Feiertag1FaktorTextBox.Name = "Feiertag1FaktorTextBox"
        Me.Feiertag1FaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Feiertag1FaktorTextBox.TabIndex = 30
        '
        'Feiertag1ProzentTextBox
        '
        Me.Feiertag1ProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Feiertag1Prozent", True))
        Me.Feiertag1ProzentTextBox.Location = New System.Drawing.Point(352, 174)
        Me.Feiertag1ProzentTextBox.Name = "Feiertag1ProzentTextBox"
        Me.Feiertag1ProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Feiertag1ProzentTextBox.TabIndex = 31
        '
        'Feiertag1BetragTextBox
        '
        Me.Feiertag1BetragTextBox.ReadOnly = True
        Me.Feiertag1BetragTextBox.Location = New System.Drawing.Point(447, 174)
        Me.Feiertag1BetragTextBox.Name = "Feiertag1BetragTextBox"
        Me.Feiertag1BetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Feiertag1BetragTextBox.TabIndex = 32
        '
        'NachtStdLabel
        '
        NachtStdLabel.AutoSize = True
        NachtStdLabel.Location = New System.Drawing.Point(12, 203)
        NachtStdLabel.Name = "NachtStdLabel"
        NachtStdLabel.Size = New System.Drawing.Size(45, 17)
        NachtStdLabel.TabIndex = 33
        NachtStdLabel.Text = "Nacht:"
        '
        'NachtStdTextBox
        '
        Me.NachtStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "NachtStd", True))
        Me.NachtStdTextBox.Location = New System.Drawing.Point(162, 200)
        Me.NachtStdTextBox.Name = "NachtStdTextBox"
        Me.NachtStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.NachtStdTextBox.TabIndex = 34
        '
        'NachtFaktorTextBox
        '
        Me.NachtFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "NachtFaktor", True))
        Me.NachtFaktorTextBox.Location = New System.Drawing.Point(257, 200)
        Me.NachtFaktorTextBox.Name = "NachtFaktorTextBox"
        Me.NachtFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.NachtFaktorTextBox.TabIndex = 35
        '
        'NachtProzentTextBox
        '
        Me.NachtProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "NachtProzent", True))
        Me.NachtProzentTextBox.Location = New System.Drawing.Point(352, 200)
        Me.NachtProzentTextBox.Name = "NachtProzentTextBox"
        Me.NachtProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.NachtProzentTextBox.TabIndex = 36
        '
        'NachtBetragTextBox
        '
        Me.NachtBetragTextBox.ReadOnly = True
        Me.NachtBetragTextBox.Location = New System.Drawing.Point(447, 200)
        Me.NachtBetragTextBox.Name = "NachtBetragTextBox"
        Me.NachtBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.NachtBetragTextBox.TabIndex = 37
        '
        'Nacht1StdLabel
        '
        Nacht1StdLabel.AutoSize = True
        Nacht1StdLabel.Location = New System.Drawing.Point(12, 229)
        Nacht1StdLabel.Name = "Nacht1StdLabel"
        Nacht1StdLabel.Size = New System.Drawing.Size(58, 17)
        Nacht1StdLabel.TabIndex = 38
        Nacht1StdLabel.Text = "Nacht 2:"
        '
        'Nacht1StdTextBox
        '
        Me.Nacht1StdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nacht1Std", True))
        Me.Nacht1StdTextBox.Location = New System.Drawing.Point(162, 226)
        Me.Nacht1StdTextBox.Name = "Nacht1StdTextBox"
        Me.Nacht1StdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Nacht1StdTextBox.TabIndex = 39
        '
        'Nacht1FaktorTextBox
        '
        Me.Nacht1FaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nacht1Faktor", True))
        Me.Nacht1FaktorTextBox.Location = New System.Drawing.Point(257, 226)
        Me.Nacht1FaktorTextBox.Name = "Nacht1FaktorTextBox"
        Me.Nacht1FaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Nacht1FaktorTextBox.TabIndex = 40
        '
        'Nacht1ProzentTextBox
        '
        Me.Nacht1ProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nacht1Prozent", True))
        Me.Nacht1ProzentTextBox.Location = New System.Drawing.Point(352, 226)
        Me.Nacht1ProzentTextBox.Name = "Nacht1ProzentTextBox"
        Me.Nacht1ProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Nacht1ProzentTextBox.TabIndex = 41
        '
        'Nacht1BetragTextBox
        '
        Me.Nacht1BetragTextBox.ReadOnly = True
        Me.Nacht1BetragTextBox.Location = New System.Drawing.Point(447, 226)
        Me.Nacht1BetragTextBox.Name = "Nacht1BetragTextBox"
        Me.Nacht1BetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.Nacht1BetragTextBox.TabIndex = 42
        '
        'SamstagStdLabel
        '
        Me.SamstagStdLabel.AutoSize = True
        Me.SamstagStdLabel.Location = New System.Drawing.Point(12, 255)
        Me.SamstagStdLabel.Name = "SamstagStdLabel"
        Me.SamstagStdLabel.Size = New System.Drawing.Size(58, 17)
        Me.SamstagStdLabel.TabIndex = 43
        Me.SamstagStdLabel.Text = "Samstag:"
        '
        'SamstagStdTextBox
        '
        Me.SamstagStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SamstagStd", True))
        Me.SamstagStdTextBox.Location = New System.Drawing.Point(162, 252)
        Me.SamstagStdTextBox.Name = "SamstagStdTextBox"
        Me.SamstagStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SamstagStdTextBox.TabIndex = 44
        '
        'SamstagFaktorTextBox
        '
        Me.SamstagFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SamstagFaktor", True))
        Me.SamstagFaktorTextBox.Location = New System.Drawing.Point(257, 252)
        Me.SamstagFaktorTextBox.Name = "SamstagFaktorTextBox"
        Me.SamstagFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SamstagFaktorTextBox.TabIndex = 45
        '
        'SamstagProzentTextBox
        '
        Me.SamstagProzentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SamstagProzent", True))
        Me.SamstagProzentTextBox.Location = New System.Drawing.Point(352, 252)
        Me.SamstagProzentTextBox.Name = "SamstagProzentTextBox"
        Me.SamstagProzentTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SamstagProzentTextBox.TabIndex = 46
        '
        'SamstagBetragTextBox
        '
        Me.SamstagBetragTextBox.ReadOnly = True
        Me.SamstagBetragTextBox.Location = New System.Drawing.Point(447, 252)
        Me.SamstagBetragTextBox.Name = "SamstagBetragTextBox"
        Me.SamstagBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SamstagBetragTextBox.TabIndex = 47
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(SpalteStundenLabel2)
        Me.GroupBox9.Controls.Add(SpalteStundensatzLabel2)
        Me.GroupBox9.Controls.Add(SpalteBetragLabel2)
        Me.GroupBox9.Controls.Add(StdlStundenLabel)
        Me.GroupBox9.Controls.Add(Me.StdlStundenTextBox)
        Me.GroupBox9.Controls.Add(Me.StdlFaktorTextBox)
        Me.GroupBox9.Controls.Add(Me.StdlBetragTextBox)
        Me.GroupBox9.Controls.Add(LFZUrlaubStdLabel)
        Me.GroupBox9.Controls.Add(Me.LFZUrlaubStdTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZUrlaubFaktorTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZUrlaubBetragTextBox)
        Me.GroupBox9.Controls.Add(LFZKrankStdLabel)
        Me.GroupBox9.Controls.Add(Me.LFZKrankStdTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZKrankFaktorTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZKrankBetragTextBox)
        Me.GroupBox9.Controls.Add(LFZFeiertagStdLabel)
        Me.GroupBox9.Controls.Add(Me.LFZFeiertagStdTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZFeiertagFaktorTextBox)
        Me.GroupBox9.Controls.Add(Me.LFZFeiertagBetragTextBox)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 330)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(560, 160)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Stundenlohn / Lohnfortzahlung"
        '
        'SpalteStundenLabel2
        '
        SpalteStundenLabel2.AutoSize = True
        SpalteStundenLabel2.Location = New System.Drawing.Point(162, 22)
        SpalteStundenLabel2.Name = "SpalteStundenLabel2"
        SpalteStundenLabel2.Size = New System.Drawing.Size(52, 17)
        SpalteStundenLabel2.TabIndex = 0
        SpalteStundenLabel2.Text = "Stunden"
        '
        'SpalteStundensatzLabel2
        '
        SpalteStundensatzLabel2.AutoSize = True
        SpalteStundensatzLabel2.Location = New System.Drawing.Point(257, 22)
        SpalteStundensatzLabel2.Name = "SpalteStundensatzLabel2"
        SpalteStundensatzLabel2.Size = New System.Drawing.Size(78, 17)
        SpalteStundensatzLabel2.TabIndex = 1
        SpalteStundensatzLabel2.Text = "Stundensatz"
        '
        'SpalteBetragLabel2
        '
        SpalteBetragLabel2.AutoSize = True
        SpalteBetragLabel2.Location = New System.Drawing.Point(447, 22)
        SpalteBetragLabel2.Name = "SpalteBetragLabel2"
        SpalteBetragLabel2.Size = New System.Drawing.Size(45, 17)
        SpalteBetragLabel2.TabIndex = 2
        SpalteBetragLabel2.Text = "Betrag"
        '
        'StdlStundenLabel
        '
        StdlStundenLabel.AutoSize = True
        StdlStundenLabel.Location = New System.Drawing.Point(12, 47)
        StdlStundenLabel.Name = "StdlStundenLabel"
        StdlStundenLabel.Size = New System.Drawing.Size(85, 17)
        StdlStundenLabel.TabIndex = 3
        StdlStundenLabel.Text = "Stundenlohn:"
        '
        'StdlStundenTextBox
        '
        Me.StdlStundenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "StdlStunden", True))
        Me.StdlStundenTextBox.Location = New System.Drawing.Point(162, 44)
        Me.StdlStundenTextBox.Name = "StdlStundenTextBox"
        Me.StdlStundenTextBox.Size = New System.Drawing.Size(85, 20)
        Me.StdlStundenTextBox.TabIndex = 4
        '
        'StdlFaktorTextBox
        '
        Me.StdlFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "StdlFaktor", True))
        Me.StdlFaktorTextBox.Location = New System.Drawing.Point(257, 44)
        Me.StdlFaktorTextBox.Name = "StdlFaktorTextBox"
        Me.StdlFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.StdlFaktorTextBox.TabIndex = 5
        '
        'StdlBetragTextBox
        '
        Me.StdlBetragTextBox.ReadOnly = True
        Me.StdlBetragTextBox.Location = New System.Drawing.Point(447, 44)
        Me.StdlBetragTextBox.Name = "StdlBetragTextBox"
        Me.StdlBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.StdlBetragTextBox.TabIndex = 6
        '
        'LFZUrlaubStdLabel
        '
        LFZUrlaubStdLabel.AutoSize = True
        LFZUrlaubStdLabel.Location = New System.Drawing.Point(12, 73)
        LFZUrlaubStdLabel.Name = "LFZUrlaubStdLabel"
        LFZUrlaubStdLabel.Size = New System.Drawing.Size(78, 17)
        LFZUrlaubStdLabel.TabIndex = 7
        LFZUrlaubStdLabel.Text = "LFZ Urlaub:"
        '
        'LFZUrlaubStdTextBox
        '
        Me.LFZUrlaubStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZUrlaubStd", True))
        Me.LFZUrlaubStdTextBox.Location = New System.Drawing.Point(162, 70)
        Me.LFZUrlaubStdTextBox.Name = "LFZUrlaubStdTextBox"
        Me.LFZUrlaubStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZUrlaubStdTextBox.TabIndex = 8
        '
        'LFZUrlaubFaktorTextBox
        '
        Me.LFZUrlaubFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZUrlaubFaktor", True))
        Me.LFZUrlaubFaktorTextBox.Location = New System.Drawing.Point(257, 70)
        Me.LFZUrlaubFaktorTextBox.Name = "LFZUrlaubFaktorTextBox"
        Me.LFZUrlaubFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZUrlaubFaktorTextBox.TabIndex = 9
        '
        'LFZUrlaubBetragTextBox
        '
        Me.LFZUrlaubBetragTextBox.ReadOnly = True
        Me.LFZUrlaubBetragTextBox.Location = New System.Drawing.Point(447, 70)
        Me.LFZUrlaubBetragTextBox.Name = "LFZUrlaubBetragTextBox"
        Me.LFZUrlaubBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZUrlaubBetragTextBox.TabIndex = 10
        '
        'LFZKrankStdLabel
        '
        LFZKrankStdLabel.AutoSize = True
        LFZKrankStdLabel.Location = New System.Drawing.Point(12, 99)
        LFZKrankStdLabel.Name = "LFZKrankStdLabel"
        LFZKrankStdLabel.Size = New System.Drawing.Size(98, 17)
        LFZKrankStdLabel.TabIndex = 11
        LFZKrankStdLabel.Text = "LFZ Krankheit:"
        '
        'LFZKrankStdTextBox
        '
        Me.LFZKrankStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZKrankStd", True))
        Me.LFZKrankStdTextBox.Location = New System.Drawing.Point(162, 96)
        Me.LFZKrankStdTextBox.Name = "LFZKrankStdTextBox"
        Me.LFZKrankStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZKrankStdTextBox.TabIndex = 12
        '
        'LFZKrankFaktorTextBox
        '
        Me.LFZKrankFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZKrankFaktor", True))
        Me.LFZKrankFaktorTextBox.Location = New System.Drawing.Point(257, 96)
        Me.LFZKrankFaktorTextBox.Name = "LFZKrankFaktorTextBox"
        Me.LFZKrankFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZKrankFaktorTextBox.TabIndex = 13
        '
        'LFZKrankBetragTextBox
        '
        Me.LFZKrankBetragTextBox.ReadOnly = True
        Me.LFZKrankBetragTextBox.Location = New System.Drawing.Point(447, 96)
        Me.LFZKrankBetragTextBox.Name = "LFZKrankBetragTextBox"
        Me.LFZKrankBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZKrankBetragTextBox.TabIndex = 14
        '
        'LFZFeiertagStdLabel
        '
        LFZFeiertagStdLabel.AutoSize = True
        LFZFeiertagStdLabel.Location = New System.Drawing.Point(12, 125)
        LFZFeiertagStdLabel.Name = "LFZFeiertagStdLabel"
        LFZFeiertagStdLabel.Size = New System.Drawing.Size(91, 17)
        LFZFeiertagStdLabel.TabIndex = 15
        LFZFeiertagStdLabel.Text = "LFZ Feiertag:"
        '
        'LFZFeiertagStdTextBox
        '
        Me.LFZFeiertagStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZFeiertagStd", True))
        Me.LFZFeiertagStdTextBox.Location = New System.Drawing.Point(162, 122)
        Me.LFZFeiertagStdTextBox.Name = "LFZFeiertagStdTextBox"
        Me.LFZFeiertagStdTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZFeiertagStdTextBox.TabIndex = 16
        '
        'LFZFeiertagFaktorTextBox
        '
        Me.LFZFeiertagFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "LFZFeiertagFaktor", True))
        Me.LFZFeiertagFaktorTextBox.Location = New System.Drawing.Point(257, 122)
        Me.LFZFeiertagFaktorTextBox.Name = "LFZFeiertagFaktorTextBox"
        Me.LFZFeiertagFaktorTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZFeiertagFaktorTextBox.TabIndex = 17
        '
        'LFZFeiertagBetragTextBox
        '
        Me.LFZFeiertagBetragTextBox.ReadOnly = True
        Me.LFZFeiertagBetragTextBox.Location = New System.Drawing.Point(447, 122)
        Me.LFZFeiertagBetragTextBox.Name = "LFZFeiertagBetragTextBox"
        Me.LFZFeiertagBetragTextBox.Size = New System.Drawing.Size(85, 20)
        Me.LFZFeiertagBetragTextBox.TabIndex = 18
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(85, 17)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Mitarbeiter:"
        '
        'VornameLabel11
        '
        Me.VornameLabel11.AutoSize = True
        Me.VornameLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel11.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel11.Name = "VornameLabel11"
        Me.VornameLabel11.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel11.TabIndex = 1
        Me.VornameLabel11.Text = ""
        '
        'NachnameLabel11
        '
        Me.NachnameLabel11.AutoSize = True
        Me.NachnameLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel11.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel11.Name = "NachnameLabel11"
        Me.NachnameLabel11.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel11.TabIndex = 2
        Me.NachnameLabel11.Text = ""
        '
        'VWLAGLabel
        '
        VWLAGLabel.AutoSize = True
        VWLAGLabel.Location = New System.Drawing.Point(12, 39)
        VWLAGLabel.Name = "VWLAGLabel"
        VWLAGLabel.Size = New System.Drawing.Size(98, 17)
        VWLAGLabel.TabIndex = 3
        VWLAGLabel.Text = "VWL AG-Anteil:"
        '
        'VWLAGTextBox
        '
        Me.VWLAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "VWLAG", True))
        Me.VWLAGTextBox.Location = New System.Drawing.Point(182, 36)
        Me.VWLAGTextBox.Name = "VWLAGTextBox"
        Me.VWLAGTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VWLAGTextBox.TabIndex = 4
        '
        'VWLANLabel
        '
        VWLANLabel.AutoSize = True
        VWLANLabel.Location = New System.Drawing.Point(12, 65)
        VWLANLabel.Name = "VWLANLabel"
        VWLANLabel.Size = New System.Drawing.Size(98, 17)
        VWLANLabel.TabIndex = 5
        VWLANLabel.Text = "VWL AN-Anteil:"
        '
        'VWLANTextBox
        '
        Me.VWLANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "VWLAN", True))
        Me.VWLANTextBox.Location = New System.Drawing.Point(182, 62)
        Me.VWLANTextBox.Name = "VWLANTextBox"
        Me.VWLANTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VWLANTextBox.TabIndex = 6
        '
        'PensionLabel
        '
        PensionLabel.AutoSize = True
        PensionLabel.Location = New System.Drawing.Point(12, 91)
        PensionLabel.Name = "PensionLabel"
        PensionLabel.Size = New System.Drawing.Size(131, 17)
        PensionLabel.TabIndex = 7
        PensionLabel.Text = "Pensionskasse lfd.:"
        '
        'PensionTextBox
        '
        Me.PensionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Pension", True))
        Me.PensionTextBox.Location = New System.Drawing.Point(182, 88)
        Me.PensionTextBox.Name = "PensionTextBox"
        Me.PensionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PensionTextBox.TabIndex = 8
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(PensionEinLabel)
        Me.GroupBox22.Controls.Add(Me.PensionEinTextBox)
        Me.GroupBox22.Controls.Add(ZulageBAVLabel)
        Me.GroupBox22.Controls.Add(Me.ZulageBAVTextBox)
        Me.GroupBox22.Controls.Add(DVlfdLabel)
        Me.GroupBox22.Controls.Add(Me.DVlfdTextBox)
        Me.GroupBox22.Controls.Add(DVeinmalLabel)
        Me.GroupBox22.Controls.Add(Me.DVeinmalTextBox)
        Me.GroupBox22.Location = New System.Drawing.Point(8, 120)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(480, 100)
        Me.GroupBox22.TabIndex = 9
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Betriebliche Altersversorgung"
        '
        'PensionEinLabel
        '
        PensionEinLabel.AutoSize = True
        PensionEinLabel.Location = New System.Drawing.Point(8, 25)
        PensionEinLabel.Name = "PensionEinLabel"
        PensionEinLabel.Size = New System.Drawing.Size(157, 17)
        PensionEinLabel.TabIndex = 0
        PensionEinLabel.Text = "Pensionskasse einmalig:"
        '
        'PensionEinTextBox
        '
        Me.PensionEinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PensionEin", True))
        Me.PensionEinTextBox.Location = New System.Drawing.Point(138, 22)
        Me.PensionEinTextBox.Name = "PensionEinTextBox"
        Me.PensionEinTextBox.Size = New System.Drawing.Size(80, 20)
        Me.PensionEinTextBox.TabIndex = 1
        '
        'ZulageBAVLabel
        '
        ZulageBAVLabel.AutoSize = True
        ZulageBAVLabel.Location = New System.Drawing.Point(8, 51)
        ZulageBAVLabel.Name = "ZulageBAVLabel"
        ZulageBAVLabel.Size = New System.Drawing.Size(78, 17)
        ZulageBAVLabel.TabIndex = 2
        ZulageBAVLabel.Text = "Zulage bAV:"
        '
        'ZulageBAVTextBox
        '
        Me.ZulageBAVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "ZulageBAV", True))
        Me.ZulageBAVTextBox.Location = New System.Drawing.Point(138, 48)
        Me.ZulageBAVTextBox.Name = "ZulageBAVTextBox"
        Me.ZulageBAVTextBox.Size = New System.Drawing.Size(80, 20)
        Me.ZulageBAVTextBox.TabIndex = 3
        '
        'DVlfdLabel
        '
        DVlfdLabel.AutoSize = True
        DVlfdLabel.Location = New System.Drawing.Point(248, 25)
        DVlfdLabel.Name = "DVlfdLabel"
        DVlfdLabel.Size = New System.Drawing.Size(118, 17)
        DVlfdLabel.TabIndex = 4
        DVlfdLabel.Text = "Direktvers. lfd.:"
        '
        'DVlfdTextBox
        '
        Me.DVlfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVlfd", True))
        Me.DVlfdTextBox.Location = New System.Drawing.Point(378, 22)
        Me.DVlfdTextBox.Name = "DVlfdTextBox"
        Me.DVlfdTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVlfdTextBox.TabIndex = 5
        '
        'DVeinmalLabel
        '
        DVeinmalLabel.AutoSize = True
        DVeinmalLabel.Location = New System.Drawing.Point(248, 51)
        DVeinmalLabel.Name = "DVeinmalLabel"
        DVeinmalLabel.Size = New System.Drawing.Size(144, 17)
        DVeinmalLabel.TabIndex = 6
        DVeinmalLabel.Text = "Direktvers. einmalig:"
        '
        'DVeinmalTextBox
        '
        Me.DVeinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVeinmal", True))
        Me.DVeinmalTextBox.Location = New System.Drawing.Point(378, 48)
        Me.DVeinmalTextBox.Name = "DVeinmalTextBox"
        Me.DVeinmalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVeinmalTextBox.TabIndex = 7
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(DVPVAGlfdLabel)
        Me.GroupBox23.Controls.Add(Me.DVPVAGlfdTextBox)
        Me.GroupBox23.Controls.Add(DVPVANlfdLabel)
        Me.GroupBox23.Controls.Add(Me.DVPVANlfdTextBox)
        Me.GroupBox23.Controls.Add(DVPVAGEinLabel)
        Me.GroupBox23.Controls.Add(Me.DVPVAGEinTextBox)
        Me.GroupBox23.Controls.Add(DVPVANEinLabel)
        Me.GroupBox23.Controls.Add(Me.DVPVANEinTextBox)
        Me.GroupBox23.Location = New System.Drawing.Point(496, 120)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(492, 100)
        Me.GroupBox23.TabIndex = 10
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Direktversicherung pauschal versteuert"
        '
        'DVPVAGlfdLabel
        '
        DVPVAGlfdLabel.AutoSize = True
        DVPVAGlfdLabel.Location = New System.Drawing.Point(8, 25)
        DVPVAGlfdLabel.Name = "DVPVAGlfdLabel"
        DVPVAGlfdLabel.Size = New System.Drawing.Size(190, 17)
        DVPVAGlfdLabel.TabIndex = 0
        DVPVAGlfdLabel.Text = "Direktvers. pausch. AG lfd.:"
        '
        'DVPVAGlfdTextBox
        '
        Me.DVPVAGlfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVPVAGlfd", True))
        Me.DVPVAGlfdTextBox.Location = New System.Drawing.Point(158, 22)
        Me.DVPVAGlfdTextBox.Name = "DVPVAGlfdTextBox"
        Me.DVPVAGlfdTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVPVAGlfdTextBox.TabIndex = 1
        '
        'DVPVANlfdLabel
        '
        DVPVANlfdLabel.AutoSize = True
        DVPVANlfdLabel.Location = New System.Drawing.Point(8, 51)
        DVPVANlfdLabel.Name = "DVPVANlfdLabel"
        DVPVANlfdLabel.Size = New System.Drawing.Size(190, 17)
        DVPVANlfdLabel.TabIndex = 2
        DVPVANlfdLabel.Text = "Direktvers. pausch. AN lfd.:"
        '
        'DVPVANlfdTextBox
        '
        Me.DVPVANlfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVPVANlfd", True))
        Me.DVPVANlfdTextBox.Location = New System.Drawing.Point(158, 48)
        Me.DVPVANlfdTextBox.Name = "DVPVANlfdTextBox"
        Me.DVPVANlfdTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVPVANlfdTextBox.TabIndex = 3
        '
        'DVPVAGEinLabel
        '
        DVPVAGEinLabel.AutoSize = True
        DVPVAGEinLabel.Location = New System.Drawing.Point(268, 25)
        DVPVAGEinLabel.Name = "DVPVAGEinLabel"
        DVPVAGEinLabel.Size = New System.Drawing.Size(217, 17)
        DVPVAGEinLabel.TabIndex = 4
        DVPVAGEinLabel.Text = "Direktvers. pausch. AG einmalig:"
        '
        'DVPVAGEinTextBox
        '
        Me.DVPVAGEinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVPVAGEin", True))
        Me.DVPVAGEinTextBox.Location = New System.Drawing.Point(418, 22)
        Me.DVPVAGEinTextBox.Name = "DVPVAGEinTextBox"
        Me.DVPVAGEinTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVPVAGEinTextBox.TabIndex = 5
        '
        'DVPVANEinLabel
        '
        DVPVANEinLabel.AutoSize = True
        DVPVANEinLabel.Location = New System.Drawing.Point(268, 51)
        DVPVANEinLabel.Name = "DVPVANEinLabel"
        DVPVANEinLabel.Size = New System.Drawing.Size(217, 17)
        DVPVANEinLabel.TabIndex = 6
        DVPVANEinLabel.Text = "Direktvers. pausch. AN einmalig:"
        '
        'DVPVANEinTextBox
        '
        Me.DVPVANEinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "DVPVANEin", True))
        Me.DVPVANEinTextBox.Location = New System.Drawing.Point(418, 48)
        Me.DVPVANEinTextBox.Name = "DVPVANEinTextBox"
        Me.DVPVANEinTextBox.Size = New System.Drawing.Size(80, 20)
        Me.DVPVANEinTextBox.TabIndex = 7
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(12, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(85, 17)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Mitarbeiter:"
        '
        'VornameLabel10
        '
        Me.VornameLabel10.AutoSize = True
        Me.VornameLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel10.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel10.Name = "VornameLabel10"
        Me.VornameLabel10.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel10.TabIndex = 1
        Me.VornameLabel10.Text = ""
        '
        'NachnameLabel10
        '
        Me.NachnameLabel10.AutoSize = True
        Me.NachnameLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel10.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel10.Name = "NachnameLabel10"
        Me.NachnameLabel10.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel10.TabIndex = 2
        Me.NachnameLabel10.Text = ""
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(KUGSollentgeltLabel)
        Me.GroupBox21.Controls.Add(Me.KUGSollentgeltTextBox)
        Me.GroupBox21.Controls.Add(KUGIstentgeltLabel)
        Me.GroupBox21.Controls.Add(Me.KUGIstentgeltTextBox)
        Me.GroupBox21.Controls.Add(KUGSollLstgSatzLabel)
        Me.GroupBox21.Controls.Add(Me.KUGSollLstgSatzTextBox)
        Me.GroupBox21.Controls.Add(KUGIstLstgSatzLabel)
        Me.GroupBox21.Controls.Add(Me.KUGIstLstgSatzTextBox)
        Me.GroupBox21.Controls.Add(KUGLstgSatzLabel)
        Me.GroupBox21.Controls.Add(Me.KUGLstgSatzComboBox)
        Me.GroupBox21.Controls.Add(KUGAusfallStdLabel)
        Me.GroupBox21.Controls.Add(Me.KUGAusfallStdTextBox)
        Me.GroupBox21.Controls.Add(KUGKrankStdLabel)
        Me.GroupBox21.Controls.Add(Me.KUGKrankStdTextBox)
        Me.GroupBox21.Controls.Add(KUGKrkgeldStdLabel)
        Me.GroupBox21.Controls.Add(Me.KUGKrkgeldStdTextBox)
        Me.GroupBox21.Controls.Add(KUGKrankengeldLabel)
        Me.GroupBox21.Controls.Add(Me.KUGKrankengeldTextBox)
        Me.GroupBox21.Controls.Add(KUGFeiertagLabel)
        Me.GroupBox21.Controls.Add(Me.KUGFeiertagTextBox)
        Me.GroupBox21.Controls.Add(KUGGeldLabel)
        Me.GroupBox21.Controls.Add(Me.KUGGeldTextBox)
        Me.GroupBox21.Controls.Add(KUGAGZuschLabel)
        Me.GroupBox21.Controls.Add(Me.KUGAGZuschTextBox)
        Me.GroupBox21.Controls.Add(Me.Button20)
        Me.GroupBox21.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(700, 230)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Kurzarbeitergeld"
        '
        'KUGSollentgeltLabel
        '
        KUGSollentgeltLabel.AutoSize = True
        KUGSollentgeltLabel.Location = New System.Drawing.Point(12, 25)
        KUGSollentgeltLabel.Name = "KUGSollentgeltLabel"
        KUGSollentgeltLabel.Size = New System.Drawing.Size(85, 17)
        KUGSollentgeltLabel.TabIndex = 0
        KUGSollentgeltLabel.Text = "Sollentgelt:"
        '
        'KUGSollentgeltTextBox
        '
        Me.KUGSollentgeltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGSollentgelt", True))
        Me.KUGSollentgeltTextBox.Location = New System.Drawing.Point(162, 22)
        Me.KUGSollentgeltTextBox.Name = "KUGSollentgeltTextBox"
        Me.KUGSollentgeltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGSollentgeltTextBox.TabIndex = 1
        '
        'KUGIstentgeltLabel
        '
        KUGIstentgeltLabel.AutoSize = True
        KUGIstentgeltLabel.Location = New System.Drawing.Point(12, 51)
        KUGIstentgeltLabel.Name = "KUGIstentgeltLabel"
        KUGIstentgeltLabel.Size = New System.Drawing.Size(78, 17)
        KUGIstentgeltLabel.TabIndex = 2
        KUGIstentgeltLabel.Text = "Istentgelt:"
        '
        'KUGIstentgeltTextBox
        '
        Me.KUGIstentgeltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGIstentgelt", True))
        Me.KUGIstentgeltTextBox.Location = New System.Drawing.Point(162, 48)
        Me.KUGIstentgeltTextBox.Name = "KUGIstentgeltTextBox"
        Me.KUGIstentgeltTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGIstentgeltTextBox.TabIndex = 3
        '
        'KUGSollLstgSatzLabel
        '
        KUGSollLstgSatzLabel.AutoSize = True
        KUGSollLstgSatzLabel.Location = New System.Drawing.Point(12, 77)
        KUGSollLstgSatzLabel.Name = "KUGSollLstgSatzLabel"
        KUGSollLstgSatzLabel.Size = New System.Drawing.Size(131, 17)
        KUGSollLstgSatzLabel.TabIndex = 4
        KUGSollLstgSatzLabel.Text = "Leistungssatz Soll:"
        '
        'KUGSollLstgSatzTextBox
        '
        Me.KUGSollLstgSatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGSollLstgSatz", True))
        Me.KUGSollLstgSatzTextBox.Location = New System.Drawing.Point(162, 74)
        Me.KUGSollLstgSatzTextBox.Name = "KUGSollLstgSatzTextBox"
        Me.KUGSollLstgSatzTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGSollLstgSatzTextBox.TabIndex = 5
        '
        'KUGIstLstgSatzLabel
        '
        KUGIstLstgSatzLabel.AutoSize = True
        KUGIstLstgSatzLabel.Location = New System.Drawing.Point(12, 103)
        KUGIstLstgSatzLabel.Name = "KUGIstLstgSatzLabel"
        KUGIstLstgSatzLabel.Size = New System.Drawing.Size(124, 17)
        KUGIstLstgSatzLabel.TabIndex = 6
        KUGIstLstgSatzLabel.Text = "Leistungssatz Ist:"
        '
        'KUGIstLstgSatzTextBox
        '
        Me.KUGIstLstgSatzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGIstLstgSatz", True))
        Me.KUGIstLstgSatzTextBox.Location = New System.Drawing.Point(162, 100)
        Me.KUGIstLstgSatzTextBox.Name = "KUGIstLstgSatzTextBox"
        Me.KUGIstLstgSatzTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGIstLstgSatzTextBox.TabIndex = 7
        '
        'KUGLstgSatzLabel
        '
        KUGLstgSatzLabel.AutoSize = True
        KUGLstgSatzLabel.Location = New System.Drawing.Point(12, 129)
        KUGLstgSatzLabel.Name = "KUGLstgSatzLabel"
        KUGLstgSatzLabel.Size = New System.Drawing.Size(98, 17)
        KUGLstgSatzLabel.TabIndex = 8
        KUGLstgSatzLabel.Text = "Leistungssatz:"
        '
        'KUGLstgSatzComboBox
        '
        Me.KUGLstgSatzComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PersonalstammBindingSource, "KUGLstgSatz", True))
        Me.KUGLstgSatzComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KUGLstgSatzComboBox.FormattingEnabled = True
        Me.KUGLstgSatzComboBox.Items.AddRange(New Object() {1.0R, 2.0R})
        Me.KUGLstgSatzComboBox.Location = New System.Drawing.Point(162, 126)
        Me.KUGLstgSatzComboBox.Name = "KUGLstgSatzComboBox"
        Me.KUGLstgSatzComboBox.Size = New System.Drawing.Size(100, 21)
        Me.KUGLstgSatzComboBox.TabIndex = 9
        '
        'KUGAusfallStdLabel
        '
        KUGAusfallStdLabel.AutoSize = True
        KUGAusfallStdLabel.Location = New System.Drawing.Point(12, 155)
        KUGAusfallStdLabel.Name = "KUGAusfallStdLabel"
        KUGAusfallStdLabel.Size = New System.Drawing.Size(105, 17)
        KUGAusfallStdLabel.TabIndex = 10
        KUGAusfallStdLabel.Text = "Ausfallstunden:"
        '
        'KUGAusfallStdTextBox
        '
        Me.KUGAusfallStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGAusfallStd", True))
        Me.KUGAusfallStdTextBox.Location = New System.Drawing.Point(162, 152)
        Me.KUGAusfallStdTextBox.Name = "KUGAusfallStdTextBox"
        Me.KUGAusfallStdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGAusfallStdTextBox.TabIndex = 11
        '
        'KUGKrankStdLabel
        '
        KUGKrankStdLabel.AutoSize = True
        KUGKrankStdLabel.Location = New System.Drawing.Point(292, 25)
        KUGKrankStdLabel.Name = "KUGKrankStdLabel"
        KUGKrankStdLabel.Size = New System.Drawing.Size(91, 17)
        KUGKrankStdLabel.TabIndex = 12
        KUGKrankStdLabel.Text = "Krankstunden:"
        '
        'KUGKrankStdTextBox
        '
        Me.KUGKrankStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGKrankStd", True))
        Me.KUGKrankStdTextBox.Location = New System.Drawing.Point(442, 22)
        Me.KUGKrankStdTextBox.Name = "KUGKrankStdTextBox"
        Me.KUGKrankStdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGKrankStdTextBox.TabIndex = 13
        '
        'KUGKrkgeldStdLabel
        '
        KUGKrkgeldStdLabel.AutoSize = True
        KUGKrkgeldStdLabel.Location = New System.Drawing.Point(292, 51)
        KUGKrkgeldStdLabel.Name = "KUGKrkgeldStdLabel"
        KUGKrkgeldStdLabel.Size = New System.Drawing.Size(138, 17)
        KUGKrkgeldStdLabel.TabIndex = 14
        KUGKrkgeldStdLabel.Text = "Krankengeld Stunden:"
        '
        'KUGKrkgeldStdTextBox
        '
        Me.KUGKrkgeldStdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGKrkgeldStd", True))
        Me.KUGKrkgeldStdTextBox.Location = New System.Drawing.Point(442, 48)
        Me.KUGKrkgeldStdTextBox.Name = "KUGKrkgeldStdTextBox"
        Me.KUGKrkgeldStdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGKrkgeldStdTextBox.TabIndex = 15
        '
        'KUGKrankengeldLabel
        '
        KUGKrankengeldLabel.AutoSize = True
        KUGKrankengeldLabel.Location = New System.Drawing.Point(292, 77)
        KUGKrankengeldLabel.Name = "KUGKrankengeldLabel"
        KUGKrankengeldLabel.Size = New System.Drawing.Size(85, 17)
        KUGKrankengeldLabel.TabIndex = 16
        KUGKrankengeldLabel.Text = "Krankengeld:"
        '
        'KUGKrankengeldTextBox
        '
        Me.KUGKrankengeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGKrankengeld", True))
        Me.KUGKrankengeldTextBox.Location = New System.Drawing.Point(442, 74)
        Me.KUGKrankengeldTextBox.Name = "KUGKrankengeldTextBox"
        Me.KUGKrankengeldTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGKrankengeldTextBox.TabIndex = 17
        '
        'KUGFeiertagLabel
        '
        KUGFeiertagLabel.AutoSize = True
        KUGFeiertagLabel.Location = New System.Drawing.Point(292, 103)
        KUGFeiertagLabel.Name = "KUGFeiertagLabel"
        KUGFeiertagLabel.Size = New System.Drawing.Size(91, 17)
        KUGFeiertagLabel.TabIndex = 18
        KUGFeiertagLabel.Text = "KUG Feiertag:"
        '
        'KUGFeiertagTextBox
        '
        Me.KUGFeiertagTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGFeiertag", True))
        Me.KUGFeiertagTextBox.Location = New System.Drawing.Point(442, 100)
        Me.KUGFeiertagTextBox.Name = "KUGFeiertagTextBox"
        Me.KUGFeiertagTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGFeiertagTextBox.TabIndex = 19
        '
        'KUGGeldLabel
        '
        KUGGeldLabel.AutoSize = True
        KUGGeldLabel.Location = New System.Drawing.Point(292, 129)
        KUGGeldLabel.Name = "KUGGeldLabel"
        KUGGeldLabel.Size = New System.Drawing.Size(118, 17)
        KUGGeldLabel.TabIndex = 20
        KUGGeldLabel.Text = "Kurzarbeitergeld:"
        '
        'KUGGeldTextBox
        '
        Me.KUGGeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGGeld", True))
        Me.KUGGeldTextBox.Location = New System.Drawing.Point(442, 126)
        Me.KUGGeldTextBox.Name = "KUGGeldTextBox"
        Me.KUGGeldTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGGeldTextBox.TabIndex = 21
        '
        'KUGAGZuschLabel
        '
        KUGAGZuschLabel.AutoSize = True
        KUGAGZuschLabel.Location = New System.Drawing.Point(292, 155)
        KUGAGZuschLabel.Name = "KUGAGZuschLabel"
        KUGAGZuschLabel.Size = New System.Drawing.Size(111, 17)
        KUGAGZuschLabel.TabIndex = 22
        KUGAGZuschLabel.Text = "AG-Zuschuss KUG:"
        '
        'KUGAGZuschTextBox
        '
        Me.KUGAGZuschTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "KUGAGZusch", True))
        Me.KUGAGZuschTextBox.Location = New System.Drawing.Point(442, 152)
        Me.KUGAGZuschTextBox.Name = "KUGAGZuschTextBox"
        Me.KUGAGZuschTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KUGAGZuschTextBox.TabIndex = 23
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(12, 190)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(150, 23)
        Me.Button20.TabIndex = 24
        Me.Button20.Text = "KUG berechnen"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(12, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(85, 17)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Mitarbeiter:"
        '
        'VornameLabel6
        '
        Me.VornameLabel6.AutoSize = True
        Me.VornameLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel6.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel6.Name = "VornameLabel6"
        Me.VornameLabel6.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel6.TabIndex = 1
        Me.VornameLabel6.Text = ""
        '
        'NachnameLabel6
        '
        Me.NachnameLabel6.AutoSize = True
        Me.NachnameLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel6.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel6.Name = "NachnameLabel6"
        Me.NachnameLabel6.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel6.TabIndex = 2
        Me.NachnameLabel6.Text = ""
        '
        'AbrechnungsmonatLabel
        '
        AbrechnungsmonatLabel.AutoSize = True
        AbrechnungsmonatLabel.Location = New System.Drawing.Point(12, 39)
        AbrechnungsmonatLabel.Name = "AbrechnungsmonatLabel"
        AbrechnungsmonatLabel.Size = New System.Drawing.Size(118, 17)
        AbrechnungsmonatLabel.TabIndex = 3
        AbrechnungsmonatLabel.Text = "Abrechnungsmonat:"
        '
        'AbrechnungDateTimePicker
        '
        Me.AbrechnungDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.AbrechnungDateTimePicker.CustomFormat = "MMMM yyyy"
        Me.AbrechnungDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AbrechnungDateTimePicker.Location = New System.Drawing.Point(130, 36)
        Me.AbrechnungDateTimePicker.Name = "AbrechnungDateTimePicker"
        Me.AbrechnungDateTimePicker.Size = New System.Drawing.Size(160, 20)
        Me.AbrechnungDateTimePicker.TabIndex = 4
        '
        'DataGridView2
        '
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(12, 66)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(700, 610)
        Me.DataGridView2.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Beschreibung"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 200
        '
        'Column2
        '
        Me.Column2.HeaderText = "Info"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 60
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        '
        'Column3
        '
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column3.HeaderText = "Gesamt"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 80
        '
        'Column4
        '
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column4.HeaderText = "lfd"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column5.HeaderText = "Einmal"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column6.HeaderText = "frei/VG"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column7.HeaderText = "Abgabe"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ButtonEchtabrechnung)
        Me.GroupBox13.Location = New System.Drawing.Point(724, 66)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(266, 70)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Echtabrechnung"
        '
        'ButtonEchtabrechnung
        '
        Me.ButtonEchtabrechnung.Location = New System.Drawing.Point(12, 26)
        Me.ButtonEchtabrechnung.Name = "ButtonEchtabrechnung"
        Me.ButtonEchtabrechnung.Size = New System.Drawing.Size(240, 23)
        Me.ButtonEchtabrechnung.TabIndex = 0
        Me.ButtonEchtabrechnung.Text = "Echtabrechnung"
        Me.ButtonEchtabrechnung.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(724, 146)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 17)
        Me.Label55.TabIndex = 7
        Me.Label55.Text = ""
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(724, 190)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 17)
        Me.Label56.TabIndex = 8
        Me.Label56.Text = ""
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label17)
        Me.GroupBox14.Visible = False
        Me.GroupBox14.Location = New System.Drawing.Point(724, 240)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(266, 90)
        Me.GroupBox14.TabIndex = 9
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Testversion"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.MaximumSize = New System.Drawing.Size(240, 0)
        Me.Label17.Location = New System.Drawing.Point(12, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(553, 17)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Echtabrechnung in der Testversion nur für zwei Monate. Registrierung im Menü Hilfe."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(85, 17)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Mitarbeiter:"
        '
        'VornameLabel7
        '
        Me.VornameLabel7.AutoSize = True
        Me.VornameLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel7.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel7.Name = "VornameLabel7"
        Me.VornameLabel7.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel7.TabIndex = 1
        Me.VornameLabel7.Text = ""
        '
        'NachnameLabel7
        '
        Me.NachnameLabel7.AutoSize = True
        Me.NachnameLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel7.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel7.Name = "NachnameLabel7"
        Me.NachnameLabel7.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel7.TabIndex = 2
        Me.NachnameLabel7.Text = ""
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button1)
        Me.GroupBox15.Controls.Add(Me.Button2)
        Me.GroupBox15.Controls.Add(Me.Button3)
        Me.GroupBox15.Controls.Add(Me.Button4)
        Me.GroupBox15.Controls.Add(Me.Button21)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Controls.Add(Me.ComboBox1)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(980, 52)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Spalten"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Alle"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(122, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Gesamt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(232, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Laufend"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(342, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Einmalig"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(452, 20)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(100, 23)
        Me.Button21.TabIndex = 4
        Me.Button21.Text = "KUG"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(580, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 17)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Monat:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Alle", "Januar", "Februar", "März", "April", "Mai", "Juni", "Juli", "August", "September", "Oktober", "November", "Dezember"})
        Me.ComboBox1.Location = New System.Drawing.Point(630, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox1.TabIndex = 6
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.JahrDataGridView)
        Me.GroupBox10.Controls.Add(Me.LohnkontoDataGridView)
        Me.GroupBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 90)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(980, 590)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Lohnkonto"
        '
        'JahrDataGridView
        '
        Me.JahrDataGridView.AllowUserToAddRows = False
        Me.JahrDataGridView.AllowUserToDeleteRows = False
        Me.JahrDataGridView.ReadOnly = True
        Me.JahrDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.JahrDataGridView.MultiSelect = False
        Me.JahrDataGridView.RowHeadersVisible = False
        Me.JahrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JahrDataGridView.Location = New System.Drawing.Point(8, 20)
        Me.JahrDataGridView.Name = "JahrDataGridView"
        Me.JahrDataGridView.Size = New System.Drawing.Size(130, 560)
        Me.JahrDataGridView.TabIndex = 0
        '
        'LohnkontoDataGridView
        '
        Me.LohnkontoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Gesamtbrutto, Me.Netto, Me.Nettoeinbehalt, Me.Nettoauszahlung})
        Me.LohnkontoDataGridView.AllowUserToAddRows = False
        Me.LohnkontoDataGridView.AllowUserToDeleteRows = False
        Me.LohnkontoDataGridView.AutoGenerateColumns = True
        Me.LohnkontoDataGridView.DataSource = Me.LohnkontoBindingSource
        Me.LohnkontoDataGridView.ReadOnly = True
        Me.LohnkontoDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LohnkontoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LohnkontoDataGridView.Location = New System.Drawing.Point(146, 20)
        Me.LohnkontoDataGridView.Name = "LohnkontoDataGridView"
        Me.LohnkontoDataGridView.Size = New System.Drawing.Size(826, 560)
        Me.LohnkontoDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Persnr"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Persnr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Jahr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Jahr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Monat"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Monat"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Gesamtbrutto
        '
        Me.Gesamtbrutto.DataPropertyName = "Gesamtbrutto"
        Me.Gesamtbrutto.HeaderText = "Gesamtbrutto"
        Me.Gesamtbrutto.Name = "Gesamtbrutto"
        Me.Gesamtbrutto.ReadOnly = True
        '
        'Netto
        '
        Me.Netto.DataPropertyName = "Nettolohn"
        Me.Netto.HeaderText = "Netto"
        Me.Netto.Name = "Netto"
        Me.Netto.ReadOnly = True
        '
        'Nettoeinbehalt
        '
        Me.Nettoeinbehalt.DataPropertyName = "Nettoein"
        Me.Nettoeinbehalt.HeaderText = "Nettoeinbehalt"
        Me.Nettoeinbehalt.Name = "Nettoeinbehalt"
        Me.Nettoeinbehalt.ReadOnly = True
        '
        'Nettoauszahlung
        '
        Me.Nettoauszahlung.DataPropertyName = "Nettoaus"
        Me.Nettoauszahlung.HeaderText = "Nettoauszahlung"
        Me.Nettoauszahlung.Name = "Nettoauszahlung"
        Me.Nettoauszahlung.ReadOnly = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(12, 8)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(85, 17)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Mitarbeiter:"
        '
        'VornameLabel8
        '
        Me.VornameLabel8.AutoSize = True
        Me.VornameLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel8.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel8.Name = "VornameLabel8"
        Me.VornameLabel8.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel8.TabIndex = 1
        Me.VornameLabel8.Text = ""
        '
        'NachnameLabel8
        '
        Me.NachnameLabel8.AutoSize = True
        Me.NachnameLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel8.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel8.Name = "NachnameLabel8"
        Me.NachnameLabel8.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel8.TabIndex = 2
        Me.NachnameLabel8.Text = ""
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label20)
        Me.GroupBox18.Controls.Add(Me.ComboBox2)
        Me.GroupBox18.Controls.Add(Me.ButtonKalenderladen)
        Me.GroupBox18.Controls.Add(Me.Label62)
        Me.GroupBox18.Controls.Add(Me.FehlzeitenDataGridView)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(980, 650)
        Me.GroupBox18.TabIndex = 3
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Fehlzeiten"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 17)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Monat:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Januar", "Februar", "März", "April", "Mai", "Juni", "Juli", "August", "September", "Oktober", "November", "Dezember"})
        Me.ComboBox2.Location = New System.Drawing.Point(70, 22)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(130, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'ButtonKalenderladen
        '
        Me.ButtonKalenderladen.Location = New System.Drawing.Point(212, 21)
        Me.ButtonKalenderladen.Name = "ButtonKalenderladen"
        Me.ButtonKalenderladen.Size = New System.Drawing.Size(150, 23)
        Me.ButtonKalenderladen.TabIndex = 2
        Me.ButtonKalenderladen.Text = "Kalender laden"
        Me.ButtonKalenderladen.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(380, 26)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(230, 17)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "U = Urlaub, UH = halber Urlaubstag"
        '
        'FehlzeitenDataGridView
        '
        Me.FehlzeitenDataGridView.AllowUserToAddRows = False
        Me.FehlzeitenDataGridView.DataSource = Me.FehlzeitenBindingSource
        Me.FehlzeitenDataGridView.EnableHeadersVisualStyles = False
        Me.FehlzeitenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FehlzeitenDataGridView.Location = New System.Drawing.Point(12, 56)
        Me.FehlzeitenDataGridView.Name = "FehlzeitenDataGridView"
        Me.FehlzeitenDataGridView.Size = New System.Drawing.Size(956, 300)
        Me.FehlzeitenDataGridView.TabIndex = 4
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label65, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label67, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label23, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label69, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label24, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label71, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label26, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label73, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label28, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label75, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Label27, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.Label77, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.Label29, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label79, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.Label25, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.Label30, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Label81, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.Label31, 0, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.Label83, 1, 10)
        Me.TableLayoutPanel11.Controls.Add(Me.Label32, 0, 11)
        Me.TableLayoutPanel11.Controls.Add(Me.Label85, 1, 11)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(12, 364)
        Me.TableLayoutPanel11.TabIndex = 5
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 12
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(600, 276)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 13)
        Me.Label21.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(0, 13)
        Me.Label65.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(0, 13)
        Me.Label22.TabIndex = 2
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(0, 13)
        Me.Label67.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(0, 13)
        Me.Label23.TabIndex = 4
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 13)
        Me.Label69.TabIndex = 5
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(0, 13)
        Me.Label24.TabIndex = 6
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(0, 13)
        Me.Label71.TabIndex = 7
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 13)
        Me.Label26.TabIndex = 8
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(0, 13)
        Me.Label73.TabIndex = 9
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(0, 13)
        Me.Label28.TabIndex = 10
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(0, 13)
        Me.Label75.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(0, 13)
        Me.Label27.TabIndex = 12
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(0, 13)
        Me.Label77.TabIndex = 13
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 13)
        Me.Label29.TabIndex = 14
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(0, 13)
        Me.Label79.TabIndex = 15
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 13)
        Me.Label25.TabIndex = 16
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(0, 13)
        Me.Label30.TabIndex = 17
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(0, 13)
        Me.Label81.TabIndex = 18
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 13)
        Me.Label31.TabIndex = 19
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(0, 13)
        Me.Label83.TabIndex = 20
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 13)
        Me.Label32.TabIndex = 21
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(0, 13)
        Me.Label85.TabIndex = 22
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Spalte1ComboBox)
        Me.GroupBox16.Controls.Add(Me.Operator1ComboBox)
        Me.GroupBox16.Controls.Add(Me.Wert1TextBox)
        Me.GroupBox16.Controls.Add(Me.Logisch1ComboBox)
        Me.GroupBox16.Controls.Add(Me.Spalte2ComboBox)
        Me.GroupBox16.Controls.Add(Me.Operator2ComboBox)
        Me.GroupBox16.Controls.Add(Me.Wert2TextBox)
        Me.GroupBox16.Controls.Add(Me.Logisch2ComboBox)
        Me.GroupBox16.Controls.Add(Me.Spalte3ComboBox)
        Me.GroupBox16.Controls.Add(Me.Operator3ComboBox)
        Me.GroupBox16.Controls.Add(Me.Wert3TextBox)
        Me.GroupBox16.Controls.Add(Me.Logisch3ComboBox)
        Me.GroupBox16.Controls.Add(Me.Spalte4ComboBox)
        Me.GroupBox16.Controls.Add(Me.Operator4ComboBox)
        Me.GroupBox16.Controls.Add(Me.Wert4TextBox)
        Me.GroupBox16.Controls.Add(Me.Button5)
        Me.GroupBox16.Controls.Add(Me.Button6)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(980, 150)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Filter"
        '
        'Spalte1ComboBox
        '
        Me.Spalte1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte1ComboBox.FormattingEnabled = True
        Me.Spalte1ComboBox.Items.AddRange(New Object() {"Persnr", "Jahr", "Monat", "Geburtsdatum", "Eintritt", "Steuerklasse", "Kinderfreibetrag", "Faktor", "Kirchensteuer", "MFreibetrag", "JFreibetrag", "LktoID", "Gleitzone", "Steuertage", "Gehalt", "Einmalbezug", "Abfindung", "Jubiläum", "Nettolfd", "Nettoeinmal", "Versorgungsbezug", "AbfindungEinmal", "Sterbegeld", "SonstVB", "AbfindungVB", "JubiläumVB", "Steuerbrutto", "Versorgungsbrutto", "Lohnsteuer", "SteuerbruttoLfd", "SteuerbruttoEin", "SteuerbruttoMehr", "VersorgungsbruttoLfd", "VersorgungsbruttoEin", "VersorgungsbruttoMehr", "NettobruttoLfd", "NettobruttoEin", "LohnsteuerLfd", "LohnsteuerEin", "LohnsteuerMehr", "KirchensteuerGes", "KirchensteuerLfd", "KirchensteuerEin", "KirchensteuerMehr", "Solizuschlag", "SolizuschlagLfd", "SolizuschlagEin", "SolizuschlagMehr", "PausteuerAN", "PausteuerANLfd", "PausteuerANEin", "PausteuerAG", "PausteuerAGLfd", "PausteuerAGEin", "Nettolohn", "NettolohnLfd", "NettolohnEin", "InsolvenzGes", "InsolvenzLfd", "InsolvenzEin", "BgruppeKV", "BgruppeRV", "BgruppeAV", "BgruppePV", "PrivateKV", "PrivatePV", "AGZuschuss", "PVZuschlag", "PVSachsen", "BBGOst", "GleitzoneRV", "SVTage", "KVBrutto", "RVBrutto", "AVBrutto", "PVBrutto", "KVBruttolfd", "KVBruttoein", "RVBruttolfd", "RVBruttoein", "AVBruttolfd", "AVBruttoein", "PVBruttolfd", "PVBruttoein", "KVGleitbrutto", "RVGleitbrutto", "AVGleitbrutto", "PVGleitbrutto", "KVANant", "KVANantlfd", "KVANantein", "RVANant", "RVANantlfd", "RVANantein", "AVANant", "AVANantlfd", "AVANantein", "PVANant", "PVANantlfd", "PVANantein", "KVAGant", "KVAGantlfd", "KVAGantein", "RVAGant", "RVAGantlfd", "RVAGantein", "AVAGant", "AVAGantlfd", "AVAGantein", "PVAGant", "PVAGantlfd", "PVAGantein", "KVANProzent", "KVAGProzent", "RVANProzent", "RVAGProzent", "AVANProzent", "AVAGProzent", "PVANProzent", "PVAGProzent", "InsolvProzent", "U1Prozent", "U1Beitrag", "U2Prozent", "U2Beitrag", "GehaltJahr", "EinmalbezugJahr", "NettolfdJahr", "NettoeinmalJahr", "LohnsteuerJahr", "SolizuschlagJahr", "KirchensteuerJahr", "SteuerbruttoJahr", "KVBruttoJahr", "RVBruttoJahr", "AVBruttoJahr", "PVBruttoJahr", "KVANantJahr", "RVANantJahr", "AVANantJahr", "PVANantJahr", "PausteuerANJahr", "BasisPrivateKV", "BasisPrivatePV", "FrwKV", "FrwPV", "AGZuschKV", "AGZuschPV", "Auszahlung", "AuszahlungLfd", "AuszahlungEin", "SVBruttoVB", "VersbezJahr", "VersbruttoJahr", "VWLAN", "Mehrfach", "VWLAG", "Firmennummer", "KKnummer", "Sonntag", "Feiertag", "Nacht", "Urlgeld", "Weihngeld", "Sachbezug", "Pension", "Nettoein", "Nettoaus", "Zulage", "Gesamtbrutto", "GesamtbruttoJahr", "KiStRK", "KiStEV", "Konfession", "KonfessionEhe", "Provision", "KeineInso", "Gering", "Mvp", "UrlAnspruch", "StdlStunden", "StdlFaktor", "Resturlaub", "StdlBetrag", "StdlBetragJahr", "KiStAN", "KiStEhe", "BGGTS", "BGStunden", "BGBrutto", "FahrgeldPVAG", "FahrgeldPVAN", "FahrgeldPfl", "FahrgeldFrei", "JobTicketPVAG", "JobTicketPVAN", "JobTicketPfl", "JobTicketFrei", "PauLstAG", "PauSoliAG", "PauKiStAG", "PauLstAN", "PauSoliAN", "PauKiStAN", "Mutterschutz", "Haushalt", "Verpflegung", "AushilfePVAG", "AushilfePVAN", "SachbezugEinmal", "ÜzeitStd", "ÜzeitFaktor", "ÜzeitBetrag", "ÜzeitZStd", "ÜzeitZFaktor", "ÜzeitZBetrag", "ÜzeitZProzent", "SonntagStd", "SonntagFaktor", "SonntagProzent", "SonntagBetrag", "Sonntag1Std", "Sonntag1Faktor", "Sonntag1Prozent", "Sonntag1Betrag", "FeiertagStd", "FeiertagFaktor", "FeiertagProzent", "FeiertagBetrag", "Feiertag1Std", "Feiertag1Faktor", "Feiertag1Prozent", "Feiertag1Betrag", "NachtStd", "NachtFaktor", "NachtBetrag", "Nacht1Std", "NachtProzent", "Nacht1Faktor", "Nacht1Prozent", "Nacht1Betrag", "Üleiter", "AKSaarBeitrag", "AKBremenBeitrag", "ErhBeihilfePVAN", "ErhBeihilfePVAG", "ZahlungSTSVFrei", "Austritt", "Urlabgeltung", "LFZUrlaub", "LFZKrank", "LFZFeiertag", "LFZUrlaubStd", "LFZUrlaubFaktor", "LFZUrlaubBetrag", "LFZKrankStd", "LFZKrankFaktor", "LFZKrankBetrag", "LFZFeiertagStd", "LFZFeiertagFaktor", "LFZFeiertagBetrag", "Minijob", "Pausteuer", "Persgruppe", "WoeAZ", "AnzahlU", "Erstbezugsjahr", "Vbezerstjahr", "Sonsterstjahr", "KistANMehr", "KistEheMehr", "AGZuschKVPrivat", "AGZuschKVFreiw", "AKSaar", "AKBremen", "AMT", "LstAnmeldung", "Afrei", "PauschaleKiStVV", "Fiwagen", "KmVerst", "PersNummer", "Vorname", "Nachname", "Expr1", "Strasse", "PLZ", "Ort", "Versnr", "SteuerID", "Bankname", "Iban", "Expr2", "Firmenname", "Expr3", "Expr4", "Expr5", "Telefon", "Telefax", "EMail", "KKname"})
        Me.Spalte1ComboBox.Location = New System.Drawing.Point(12, 22)
        Me.Spalte1ComboBox.Name = "Spalte1ComboBox"
        Me.Spalte1ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Spalte1ComboBox.TabIndex = 0
        '
        'Operator1ComboBox
        '
        Me.Operator1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator1ComboBox.FormattingEnabled = True
        Me.Operator1ComboBox.Items.AddRange(New Object() {"=", "<>", "<", ">", "<=", ">="})
        Me.Operator1ComboBox.Location = New System.Drawing.Point(220, 22)
        Me.Operator1ComboBox.Name = "Operator1ComboBox"
        Me.Operator1ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.Operator1ComboBox.TabIndex = 1
        '
        'Wert1TextBox
        '
        Me.Wert1TextBox.Location = New System.Drawing.Point(288, 22)
        Me.Wert1TextBox.Name = "Wert1TextBox"
        Me.Wert1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wert1TextBox.TabIndex = 2
        '
        'Logisch1ComboBox
        '
        Me.Logisch1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch1ComboBox.FormattingEnabled = True
        Me.Logisch1ComboBox.Items.AddRange(New Object() {"--", "UND", "ODER"})
        Me.Logisch1ComboBox.Location = New System.Drawing.Point(496, 22)
        Me.Logisch1ComboBox.Name = "Logisch1ComboBox"
        Me.Logisch1ComboBox.Size = New System.Drawing.Size(80, 21)
        Me.Logisch1ComboBox.TabIndex = 3
        '
        'Spalte2ComboBox
        '
        Me.Spalte2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte2ComboBox.FormattingEnabled = True
        Me.Spalte2ComboBox.Items.AddRange(New Object() {"Persnr", "Jahr", "Monat", "Geburtsdatum", "Eintritt", "Steuerklasse", "Kinderfreibetrag", "Faktor", "Kirchensteuer", "MFreibetrag", "JFreibetrag", "LktoID", "Gleitzone", "Steuertage", "Gehalt", "Einmalbezug", "Abfindung", "Jubiläum", "Nettolfd", "Nettoeinmal", "Versorgungsbezug", "AbfindungEinmal", "Sterbegeld", "SonstVB", "AbfindungVB", "JubiläumVB", "Steuerbrutto", "Versorgungsbrutto", "Lohnsteuer", "SteuerbruttoLfd", "SteuerbruttoEin", "SteuerbruttoMehr", "VersorgungsbruttoLfd", "VersorgungsbruttoEin", "VersorgungsbruttoMehr", "NettobruttoLfd", "NettobruttoEin", "LohnsteuerLfd", "LohnsteuerEin", "LohnsteuerMehr", "KirchensteuerGes", "KirchensteuerLfd", "KirchensteuerEin", "KirchensteuerMehr", "Solizuschlag", "SolizuschlagLfd", "SolizuschlagEin", "SolizuschlagMehr", "PausteuerAN", "PausteuerANLfd", "PausteuerANEin", "PausteuerAG", "PausteuerAGLfd", "PausteuerAGEin", "Nettolohn", "NettolohnLfd", "NettolohnEin", "InsolvenzGes", "InsolvenzLfd", "InsolvenzEin", "BgruppeKV", "BgruppeRV", "BgruppeAV", "BgruppePV", "PrivateKV", "PrivatePV", "AGZuschuss", "PVZuschlag", "PVSachsen", "BBGOst", "GleitzoneRV", "SVTage", "KVBrutto", "RVBrutto", "AVBrutto", "PVBrutto", "KVBruttolfd", "KVBruttoein", "RVBruttolfd", "RVBruttoein", "AVBruttolfd", "AVBruttoein", "PVBruttolfd", "PVBruttoein", "KVGleitbrutto", "RVGleitbrutto", "AVGleitbrutto", "PVGleitbrutto", "KVANant", "KVANantlfd", "KVANantein", "RVANant", "RVANantlfd", "RVANantein", "AVANant", "AVANantlfd", "AVANantein", "PVANant", "PVANantlfd", "PVANantein", "KVAGant", "KVAGantlfd", "KVAGantein", "RVAGant", "RVAGantlfd", "RVAGantein", "AVAGant", "AVAGantlfd", "AVAGantein", "PVAGant", "PVAGantlfd", "PVAGantein", "KVANProzent", "KVAGProzent", "RVANProzent", "RVAGProzent", "AVANProzent", "AVAGProzent", "PVANProzent", "PVAGProzent", "InsolvProzent", "U1Prozent", "U1Beitrag", "U2Prozent", "U2Beitrag", "GehaltJahr", "EinmalbezugJahr", "NettolfdJahr", "NettoeinmalJahr", "LohnsteuerJahr", "SolizuschlagJahr", "KirchensteuerJahr", "SteuerbruttoJahr", "KVBruttoJahr", "RVBruttoJahr", "AVBruttoJahr", "PVBruttoJahr", "KVANantJahr", "RVANantJahr", "AVANantJahr", "PVANantJahr", "PausteuerANJahr", "BasisPrivateKV", "BasisPrivatePV", "FrwKV", "FrwPV", "AGZuschKV", "AGZuschPV", "Auszahlung", "AuszahlungLfd", "AuszahlungEin", "SVBruttoVB", "VersbezJahr", "VersbruttoJahr", "VWLAN", "Mehrfach", "VWLAG", "Firmennummer", "KKnummer", "Sonntag", "Feiertag", "Nacht", "Urlgeld", "Weihngeld", "Sachbezug", "Pension", "Nettoein", "Nettoaus", "Zulage", "Gesamtbrutto", "GesamtbruttoJahr", "KiStRK", "KiStEV", "Konfession", "KonfessionEhe", "Provision", "KeineInso", "Gering", "Mvp", "UrlAnspruch", "StdlStunden", "StdlFaktor", "Resturlaub", "StdlBetrag", "StdlBetragJahr", "KiStAN", "KiStEhe", "BGGTS", "BGStunden", "BGBrutto", "FahrgeldPVAG", "FahrgeldPVAN", "FahrgeldPfl", "FahrgeldFrei", "JobTicketPVAG", "JobTicketPVAN", "JobTicketPfl", "JobTicketFrei", "PauLstAG", "PauSoliAG", "PauKiStAG", "PauLstAN", "PauSoliAN", "PauKiStAN", "Mutterschutz", "Haushalt", "Verpflegung", "AushilfePVAG", "AushilfePVAN", "SachbezugEinmal", "ÜzeitStd", "ÜzeitFaktor", "ÜzeitBetrag", "ÜzeitZStd", "ÜzeitZFaktor", "ÜzeitZBetrag", "ÜzeitZProzent", "SonntagStd", "SonntagFaktor", "SonntagProzent", "SonntagBetrag", "Sonntag1Std", "Sonntag1Faktor", "Sonntag1Prozent", "Sonntag1Betrag", "FeiertagStd", "FeiertagFaktor", "FeiertagProzent", "FeiertagBetrag", "Feiertag1Std", "Feiertag1Faktor", "Feiertag1Prozent", "Feiertag1Betrag", "NachtStd", "NachtFaktor", "NachtBetrag", "Nacht1Std", "NachtProzent", "Nacht1Faktor", "Nacht1Prozent", "Nacht1Betrag", "Üleiter", "AKSaarBeitrag", "AKBremenBeitrag", "ErhBeihilfePVAN", "ErhBeihilfePVAG", "ZahlungSTSVFrei", "Austritt", "Urlabgeltung", "LFZUrlaub", "LFZKrank", "LFZFeiertag", "LFZUrlaubStd", "LFZUrlaubFaktor", "LFZUrlaubBetrag", "LFZKrankStd", "LFZKrankFaktor", "LFZKrankBetrag", "LFZFeiertagStd", "LFZFeiertagFaktor", "LFZFeiertagBetrag", "Minijob", "Pausteuer", "Persgruppe", "WoeAZ", "AnzahlU", "Erstbezugsjahr", "Vbezerstjahr", "Sonsterstjahr", "KistANMehr", "KistEheMehr", "AGZuschKVPrivat", "AGZuschKVFreiw", "AKSaar", "AKBremen", "AMT", "LstAnmeldung", "Afrei", "PauschaleKiStVV", "Fiwagen", "KmVerst", "PersNummer", "Vorname", "Nachname", "Expr1", "Strasse", "PLZ", "Ort", "Versnr", "SteuerID", "Bankname", "Iban", "Expr2", "Firmenname", "Expr3", "Expr4", "Expr5", "Telefon", "Telefax", "EMail", "KKname"})
        Me.Spalte2ComboBox.Location = New System.Drawing.Point(12, 50)
        Me.Spalte2ComboBox.Name = "Spalte2ComboBox"
        Me.Spalte2ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Spalte2ComboBox.TabIndex = 4
        '
        'Operator2ComboBox
        '
        Me.Operator2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator2ComboBox.FormattingEnabled = True
        Me.Operator2ComboBox.Items.AddRange(New Object() {"=", "<>", "<", ">", "<=", ">="})
        Me.Operator2ComboBox.Location = New System.Drawing.Point(220, 50)
        Me.Operator2ComboBox.Name = "Operator2ComboBox"
        Me.Operator2ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.Operator2ComboBox.TabIndex = 5
        '
        'Wert2TextBox
        '
        Me.Wert2TextBox.Location = New System.Drawing.Point(288, 50)
        Me.Wert2TextBox.Name = "Wert2TextBox"
        Me.Wert2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wert2TextBox.TabIndex = 6
        '
        'Logisch2ComboBox
        '
        Me.Logisch2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch2ComboBox.FormattingEnabled = True
        Me.Logisch2ComboBox.Items.AddRange(New Object() {"--", "UND", "ODER"})
        Me.Logisch2ComboBox.Location = New System.Drawing.Point(496, 50)
        Me.Logisch2ComboBox.Name = "Logisch2ComboBox"
        Me.Logisch2ComboBox.Size = New System.Drawing.Size(80, 21)
        Me.Logisch2ComboBox.TabIndex = 7
        '
        'Spalte3ComboBox
        '
        Me.Spalte3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte3ComboBox.FormattingEnabled = True
        Me.Spalte3ComboBox.Items.AddRange(New Object() {"Persnr", "Jahr", "Monat", "Geburtsdatum", "Eintritt", "Steuerklasse", "Kinderfreibetrag", "Faktor", "Kirchensteuer", "MFreibetrag", "JFreibetrag", "LktoID", "Gleitzone", "Steuertage", "Gehalt", "Einmalbezug", "Abfindung", "Jubiläum", "Nettolfd", "Nettoeinmal", "Versorgungsbezug", "AbfindungEinmal", "Sterbegeld", "SonstVB", "AbfindungVB", "JubiläumVB", "Steuerbrutto", "Versorgungsbrutto", "Lohnsteuer", "SteuerbruttoLfd", "SteuerbruttoEin", "SteuerbruttoMehr", "VersorgungsbruttoLfd", "VersorgungsbruttoEin", "VersorgungsbruttoMehr", "NettobruttoLfd", "NettobruttoEin", "LohnsteuerLfd", "LohnsteuerEin", "LohnsteuerMehr", "KirchensteuerGes", "KirchensteuerLfd", "KirchensteuerEin", "KirchensteuerMehr", "Solizuschlag", "SolizuschlagLfd", "SolizuschlagEin", "SolizuschlagMehr", "PausteuerAN", "PausteuerANLfd", "PausteuerANEin", "PausteuerAG", "PausteuerAGLfd", "PausteuerAGEin", "Nettolohn", "NettolohnLfd", "NettolohnEin", "InsolvenzGes", "InsolvenzLfd", "InsolvenzEin", "BgruppeKV", "BgruppeRV", "BgruppeAV", "BgruppePV", "PrivateKV", "PrivatePV", "AGZuschuss", "PVZuschlag", "PVSachsen", "BBGOst", "GleitzoneRV", "SVTage", "KVBrutto", "RVBrutto", "AVBrutto", "PVBrutto", "KVBruttolfd", "KVBruttoein", "RVBruttolfd", "RVBruttoein", "AVBruttolfd", "AVBruttoein", "PVBruttolfd", "PVBruttoein", "KVGleitbrutto", "RVGleitbrutto", "AVGleitbrutto", "PVGleitbrutto", "KVANant", "KVANantlfd", "KVANantein", "RVANant", "RVANantlfd", "RVANantein", "AVANant", "AVANantlfd", "AVANantein", "PVANant", "PVANantlfd", "PVANantein", "KVAGant", "KVAGantlfd", "KVAGantein", "RVAGant", "RVAGantlfd", "RVAGantein", "AVAGant", "AVAGantlfd", "AVAGantein", "PVAGant", "PVAGantlfd", "PVAGantein", "KVANProzent", "KVAGProzent", "RVANProzent", "RVAGProzent", "AVANProzent", "AVAGProzent", "PVANProzent", "PVAGProzent", "InsolvProzent", "U1Prozent", "U1Beitrag", "U2Prozent", "U2Beitrag", "GehaltJahr", "EinmalbezugJahr", "NettolfdJahr", "NettoeinmalJahr", "LohnsteuerJahr", "SolizuschlagJahr", "KirchensteuerJahr", "SteuerbruttoJahr", "KVBruttoJahr", "RVBruttoJahr", "AVBruttoJahr", "PVBruttoJahr", "KVANantJahr", "RVANantJahr", "AVANantJahr", "PVANantJahr", "PausteuerANJahr", "BasisPrivateKV", "BasisPrivatePV", "FrwKV", "FrwPV", "AGZuschKV", "AGZuschPV", "Auszahlung", "AuszahlungLfd", "AuszahlungEin", "SVBruttoVB", "VersbezJahr", "VersbruttoJahr", "VWLAN", "Mehrfach", "VWLAG", "Firmennummer", "KKnummer", "Sonntag", "Feiertag", "Nacht", "Urlgeld", "Weihngeld", "Sachbezug", "Pension", "Nettoein", "Nettoaus", "Zulage", "Gesamtbrutto", "GesamtbruttoJahr", "KiStRK", "KiStEV", "Konfession", "KonfessionEhe", "Provision", "KeineInso", "Gering", "Mvp", "UrlAnspruch", "StdlStunden", "StdlFaktor", "Resturlaub", "StdlBetrag", "StdlBetragJahr", "KiStAN", "KiStEhe", "BGGTS", "BGStunden", "BGBrutto", "FahrgeldPVAG", "FahrgeldPVAN", "FahrgeldPfl", "FahrgeldFrei", "JobTicketPVAG", "JobTicketPVAN", "JobTicketPfl", "JobTicketFrei", "PauLstAG", "PauSoliAG", "PauKiStAG", "PauLstAN", "PauSoliAN", "PauKiStAN", "Mutterschutz", "Haushalt", "Verpflegung", "AushilfePVAG", "AushilfePVAN", "SachbezugEinmal", "ÜzeitStd", "ÜzeitFaktor", "ÜzeitBetrag", "ÜzeitZStd", "ÜzeitZFaktor", "ÜzeitZBetrag", "ÜzeitZProzent", "SonntagStd", "SonntagFaktor", "SonntagProzent", "SonntagBetrag", "Sonntag1Std", "Sonntag1Faktor", "Sonntag1Prozent", "Sonntag1Betrag", "FeiertagStd", "FeiertagFaktor", "FeiertagProzent", "FeiertagBetrag", "Feiertag1Std", "Feiertag1Faktor", "Feiertag1Prozent", "Feiertag1Betrag", "NachtStd", "NachtFaktor", "NachtBetrag", "Nacht1Std", "NachtProzent", "Nacht1Faktor", "Nacht1Prozent", "Nacht1Betrag", "Üleiter", "AKSaarBeitrag", "AKBremenBeitrag", "ErhBeihilfePVAN", "ErhBeihilfePVAG", "ZahlungSTSVFrei", "Austritt", "Urlabgeltung", "LFZUrlaub", "LFZKrank", "LFZFeiertag", "LFZUrlaubStd", "LFZUrlaubFaktor", "LFZUrlaubBetrag", "LFZKrankStd", "LFZKrankFaktor", "LFZKrankBetrag", "LFZFeiertagStd", "LFZFeiertagFaktor", "LFZFeiertagBetrag", "Minijob", "Pausteuer", "Persgruppe", "WoeAZ", "AnzahlU", "Erstbezugsjahr", "Vbezerstjahr", "Sonsterstjahr", "KistANMehr", "KistEheMehr", "AGZuschKVPrivat", "AGZuschKVFreiw", "AKSaar", "AKBremen", "AMT", "LstAnmeldung", "Afrei", "PauschaleKiStVV", "Fiwagen", "KmVerst", "PersNummer", "Vorname", "Nachname", "Expr1", "Strasse", "PLZ", "Ort", "Versnr", "SteuerID", "Bankname", "Iban", "Expr2", "Firmenname", "Expr3", "Expr4", "Expr5", "Telefon", "Telefax", "EMail", "KKname"})
        Me.Spalte3ComboBox.Location = New System.Drawing.Point(12, 78)
        Me.Spalte3ComboBox.Name = "Spalte3ComboBox"
        Me.Spalte3ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Spalte3ComboBox.TabIndex = 8
        '
        'Operator3ComboBox
        '
        Me.Operator3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator3ComboBox.FormattingEnabled = True
        Me.Operator3ComboBox.Items.AddRange(New Object() {"=", "<>", "<", ">", "<=", ">="})
        Me.Operator3ComboBox.Location = New System.Drawing.Point(220, 78)
        Me.Operator3ComboBox.Name = "Operator3ComboBox"
        Me.Operator3ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.Operator3ComboBox.TabIndex = 9
        '
        'Wert3TextBox
        '
        Me.Wert3TextBox.Location = New System.Drawing.Point(288, 78)
        Me.Wert3TextBox.Name = "Wert3TextBox"
        Me.Wert3TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wert3TextBox.TabIndex = 10
        '
        'Logisch3ComboBox
        '
        Me.Logisch3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch3ComboBox.FormattingEnabled = True
        Me.Logisch3ComboBox.Items.AddRange(New Object() {"--", "UND", "ODER"})
        Me.Logisch3ComboBox.Location = New System.Drawing.Point(496, 78)
        Me.Logisch3ComboBox.Name = "Logisch3ComboBox"
        Me.Logisch3ComboBox.Size = New System.Drawing.Size(80, 21)
        Me.Logisch3ComboBox.TabIndex = 11
        '
        'Spalte4ComboBox
        '
        Me.Spalte4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte4ComboBox.FormattingEnabled = True
        Me.Spalte4ComboBox.Items.AddRange(New Object() {"Persnr", "Jahr", "Monat", "Geburtsdatum", "Eintritt", "Steuerklasse", "Kinderfreibetrag", "Faktor", "Kirchensteuer", "MFreibetrag", "JFreibetrag", "LktoID", "Gleitzone", "Steuertage", "Gehalt", "Einmalbezug", "Abfindung", "Jubiläum", "Nettolfd", "Nettoeinmal", "Versorgungsbezug", "AbfindungEinmal", "Sterbegeld", "SonstVB", "AbfindungVB", "JubiläumVB", "Steuerbrutto", "Versorgungsbrutto", "Lohnsteuer", "SteuerbruttoLfd", "SteuerbruttoEin", "SteuerbruttoMehr", "VersorgungsbruttoLfd", "VersorgungsbruttoEin", "VersorgungsbruttoMehr", "NettobruttoLfd", "NettobruttoEin", "LohnsteuerLfd", "LohnsteuerEin", "LohnsteuerMehr", "KirchensteuerGes", "KirchensteuerLfd", "KirchensteuerEin", "KirchensteuerMehr", "Solizuschlag", "SolizuschlagLfd", "SolizuschlagEin", "SolizuschlagMehr", "PausteuerAN", "PausteuerANLfd", "PausteuerANEin", "PausteuerAG", "PausteuerAGLfd", "PausteuerAGEin", "Nettolohn", "NettolohnLfd", "NettolohnEin", "InsolvenzGes", "InsolvenzLfd", "InsolvenzEin", "BgruppeKV", "BgruppeRV", "BgruppeAV", "BgruppePV", "PrivateKV", "PrivatePV", "AGZuschuss", "PVZuschlag", "PVSachsen", "BBGOst", "GleitzoneRV", "SVTage", "KVBrutto", "RVBrutto", "AVBrutto", "PVBrutto", "KVBruttolfd", "KVBruttoein", "RVBruttolfd", "RVBruttoein", "AVBruttolfd", "AVBruttoein", "PVBruttolfd", "PVBruttoein", "KVGleitbrutto", "RVGleitbrutto", "AVGleitbrutto", "PVGleitbrutto", "KVANant", "KVANantlfd", "KVANantein", "RVANant", "RVANantlfd", "RVANantein", "AVANant", "AVANantlfd", "AVANantein", "PVANant", "PVANantlfd", "PVANantein", "KVAGant", "KVAGantlfd", "KVAGantein", "RVAGant", "RVAGantlfd", "RVAGantein", "AVAGant", "AVAGantlfd", "AVAGantein", "PVAGant", "PVAGantlfd", "PVAGantein", "KVANProzent", "KVAGProzent", "RVANProzent", "RVAGProzent", "AVANProzent", "AVAGProzent", "PVANProzent", "PVAGProzent", "InsolvProzent", "U1Prozent", "U1Beitrag", "U2Prozent", "U2Beitrag", "GehaltJahr", "EinmalbezugJahr", "NettolfdJahr", "NettoeinmalJahr", "LohnsteuerJahr", "SolizuschlagJahr", "KirchensteuerJahr", "SteuerbruttoJahr", "KVBruttoJahr", "RVBruttoJahr", "AVBruttoJahr", "PVBruttoJahr", "KVANantJahr", "RVANantJahr", "AVANantJahr", "PVANantJahr", "PausteuerANJahr", "BasisPrivateKV", "BasisPrivatePV", "FrwKV", "FrwPV", "AGZuschKV", "AGZuschPV", "Auszahlung", "AuszahlungLfd", "AuszahlungEin", "SVBruttoVB", "VersbezJahr", "VersbruttoJahr", "VWLAN", "Mehrfach", "VWLAG", "Firmennummer", "KKnummer", "Sonntag", "Feiertag", "Nacht", "Urlgeld", "Weihngeld", "Sachbezug", "Pension", "Nettoein", "Nettoaus", "Zulage", "Gesamtbrutto", "GesamtbruttoJahr", "KiStRK", "KiStEV", "Konfession", "KonfessionEhe", "Provision", "KeineInso", "Gering", "Mvp", "UrlAnspruch", "StdlStunden", "StdlFaktor", "Resturlaub", "StdlBetrag", "StdlBetragJahr", "KiStAN", "KiStEhe", "BGGTS", "BGStunden", "BGBrutto", "FahrgeldPVAG", "FahrgeldPVAN", "FahrgeldPfl", "FahrgeldFrei", "JobTicketPVAG", "JobTicketPVAN", "JobTicketPfl", "JobTicketFrei", "PauLstAG", "PauSoliAG", "PauKiStAG", "PauLstAN", "PauSoliAN", "PauKiStAN", "Mutterschutz", "Haushalt", "Verpflegung", "AushilfePVAG", "AushilfePVAN", "SachbezugEinmal", "ÜzeitStd", "ÜzeitFaktor", "ÜzeitBetrag", "ÜzeitZStd", "ÜzeitZFaktor", "ÜzeitZBetrag", "ÜzeitZProzent", "SonntagStd", "SonntagFaktor", "SonntagProzent", "SonntagBetrag", "Sonntag1Std", "Sonntag1Faktor", "Sonntag1Prozent", "Sonntag1Betrag", "FeiertagStd", "FeiertagFaktor", "FeiertagProzent", "FeiertagBetrag", "Feiertag1Std", "Feiertag1Faktor", "Feiertag1Prozent", "Feiertag1Betrag", "NachtStd", "NachtFaktor", "NachtBetrag", "Nacht1Std", "NachtProzent", "Nacht1Faktor", "Nacht1Prozent", "Nacht1Betrag", "Üleiter", "AKSaarBeitrag", "AKBremenBeitrag", "ErhBeihilfePVAN", "ErhBeihilfePVAG", "ZahlungSTSVFrei", "Austritt", "Urlabgeltung", "LFZUrlaub", "LFZKrank", "LFZFeiertag", "LFZUrlaubStd", "LFZUrlaubFaktor", "LFZUrlaubBetrag", "LFZKrankStd", "LFZKrankFaktor", "LFZKrankBetrag", "LFZFeiertagStd", "LFZFeiertagFaktor", "LFZFeiertagBetrag", "Minijob", "Pausteuer", "Persgruppe", "WoeAZ", "AnzahlU", "Erstbezugsjahr", "Vbezerstjahr", "Sonsterstjahr", "KistANMehr", "KistEheMehr", "AGZuschKVPrivat", "AGZuschKVFreiw", "AKSaar", "AKBremen", "AMT", "LstAnmeldung", "Afrei", "PauschaleKiStVV", "Fiwagen", "KmVerst", "PersNummer", "Vorname", "Nachname", "Expr1", "Strasse", "PLZ", "Ort", "Versnr", "SteuerID", "Bankname", "Iban", "Expr2", "Firmenname", "Expr3", "Expr4", "Expr5", "Telefon", "Telefax", "EMail", "KKname"})
        Me.Spalte4ComboBox.Location = New System.Drawing.Point(12, 106)
        Me.Spalte4ComboBox.Name = "Spalte4ComboBox"
        Me.Spalte4ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Spalte4ComboBox.TabIndex = 12
        '
        'Operator4ComboBox
        '
        Me.Operator4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator4ComboBox.FormattingEnabled = True
        Me.Operator4ComboBox.Items.AddRange(New Object() {"=", "<>", "<", ">", "<=", ">="})
        Me.Operator4ComboBox.Location = New System.Drawing.Point(220, 106)
        Me.Operator4ComboBox.Name = "Operator4ComboBox"
        Me.Operator4ComboBox.Size = New System.Drawing.Size(60, 21)
        Me.Operator4ComboBox.TabIndex = 13
        '
        'Wert4TextBox
        '
        Me.Wert4TextBox.Location = New System.Drawing.Point(288, 106)
        Me.Wert4TextBox.Name = "Wert4TextBox"
        Me.Wert4TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wert4TextBox.TabIndex = 14
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(600, 22)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Filter anwenden"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(600, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 23)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "Alle anzeigen"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(600, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(448, 17)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Texte in Hochkommas eingeben, z.B. 'Müller'; Datum als #12/31/2026#"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(8, 166)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(980, 516)
        Me.DataGridView1.TabIndex = 1
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 17)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Mitarbeiter:"
        '
        'VornameLabel9
        '
        Me.VornameLabel9.AutoSize = True
        Me.VornameLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VornameLabel9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel9.Location = New System.Drawing.Point(97, 8)
        Me.VornameLabel9.Name = "VornameLabel9"
        Me.VornameLabel9.Size = New System.Drawing.Size(20, 17)
        Me.VornameLabel9.TabIndex = 1
        Me.VornameLabel9.Text = ""
        '
        'NachnameLabel9
        '
        Me.NachnameLabel9.AutoSize = True
        Me.NachnameLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NachnameLabel9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel9.Location = New System.Drawing.Point(247, 8)
        Me.NachnameLabel9.Name = "NachnameLabel9"
        Me.NachnameLabel9.Size = New System.Drawing.Size(20, 17)
        Me.NachnameLabel9.TabIndex = 2
        Me.NachnameLabel9.Text = ""
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.ReportDataGridView)
        Me.GroupBox20.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(300, 250)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Abgerechnete Monate"
        '
        'ReportDataGridView
        '
        Me.ReportDataGridView.AllowUserToAddRows = False
        Me.ReportDataGridView.AllowUserToDeleteRows = False
        Me.ReportDataGridView.ReadOnly = True
        Me.ReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportDataGridView.MultiSelect = False
        Me.ReportDataGridView.RowHeadersVisible = False
        Me.ReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReportDataGridView.Location = New System.Drawing.Point(8, 20)
        Me.ReportDataGridView.Name = "ReportDataGridView"
        Me.ReportDataGridView.Size = New System.Drawing.Size(284, 222)
        Me.ReportDataGridView.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 292)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(72, 17)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Pers.-Nr.:"
        '
        'LabelPersnr1
        '
        Me.LabelPersnr1.AutoSize = True
        Me.LabelPersnr1.Location = New System.Drawing.Point(90, 292)
        Me.LabelPersnr1.Name = "LabelPersnr1"
        Me.LabelPersnr1.Size = New System.Drawing.Size(20, 17)
        Me.LabelPersnr1.TabIndex = 5
        Me.LabelPersnr1.Text = ""
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 312)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 17)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Jahr:"
        '
        'LabelJahr1
        '
        Me.LabelJahr1.AutoSize = True
        Me.LabelJahr1.Location = New System.Drawing.Point(90, 312)
        Me.LabelJahr1.Name = "LabelJahr1"
        Me.LabelJahr1.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr1.TabIndex = 7
        Me.LabelJahr1.Text = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 332)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 17)
        Me.Label35.TabIndex = 8
        Me.Label35.Text = "Monat:"
        '
        'LabelMonat1
        '
        Me.LabelMonat1.AutoSize = True
        Me.LabelMonat1.Location = New System.Drawing.Point(90, 332)
        Me.LabelMonat1.Name = "LabelMonat1"
        Me.LabelMonat1.Size = New System.Drawing.Size(20, 17)
        Me.LabelMonat1.TabIndex = 9
        Me.LabelMonat1.Text = ""
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(160, 292)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(150, 23)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "Abrechnung"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 362)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(72, 17)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "Pers.-Nr.:"
        '
        'LabelPersnr2
        '
        Me.LabelPersnr2.AutoSize = True
        Me.LabelPersnr2.Location = New System.Drawing.Point(90, 362)
        Me.LabelPersnr2.Name = "LabelPersnr2"
        Me.LabelPersnr2.Size = New System.Drawing.Size(20, 17)
        Me.LabelPersnr2.TabIndex = 12
        Me.LabelPersnr2.Text = ""
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 382)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(39, 17)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "Jahr:"
        '
        'LabelJahr2
        '
        Me.LabelJahr2.AutoSize = True
        Me.LabelJahr2.Location = New System.Drawing.Point(90, 382)
        Me.LabelJahr2.Name = "LabelJahr2"
        Me.LabelJahr2.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr2.TabIndex = 14
        Me.LabelJahr2.Text = ""
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(160, 362)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(150, 23)
        Me.Button10.TabIndex = 15
        Me.Button10.Text = "Abrechnungen Jahr"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(160, 390)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(150, 23)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "Lohnjournal"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 418)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 23)
        Me.Button9.TabIndex = 17
        Me.Button9.Text = "AG-Journal"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 460)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 17)
        Me.Label38.TabIndex = 18
        Me.Label38.Text = "Jahr:"
        '
        'LabelJahr3
        '
        Me.LabelJahr3.AutoSize = True
        Me.LabelJahr3.Location = New System.Drawing.Point(90, 460)
        Me.LabelJahr3.Name = "LabelJahr3"
        Me.LabelJahr3.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr3.TabIndex = 19
        Me.LabelJahr3.Text = ""
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 480)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(45, 17)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "Monat:"
        '
        'LabelMonat3
        '
        Me.LabelMonat3.AutoSize = True
        Me.LabelMonat3.Location = New System.Drawing.Point(90, 480)
        Me.LabelMonat3.Name = "LabelMonat3"
        Me.LabelMonat3.Size = New System.Drawing.Size(20, 17)
        Me.LabelMonat3.TabIndex = 21
        Me.LabelMonat3.Text = ""
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(160, 460)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 23)
        Me.Button12.TabIndex = 22
        Me.Button12.Text = "Abrechnungen Monat"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(160, 488)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 23)
        Me.Button8.TabIndex = 23
        Me.Button8.Text = "Lohnjournal Monat"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(160, 516)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(150, 23)
        Me.Button13.TabIndex = 24
        Me.Button13.Text = "AG-Journal Monat"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("Report", Me.Test1DataSet.Report))
        Me.ReportViewer1.Location = New System.Drawing.Point(320, 8)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(670, 674)
        Me.ReportViewer1.TabIndex = 25
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MonatJahrDataGridView)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 250)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Abgerechnete Monate"
        '
        'MonatJahrDataGridView
        '
        Me.MonatJahrDataGridView.AllowUserToAddRows = False
        Me.MonatJahrDataGridView.AllowUserToDeleteRows = False
        Me.MonatJahrDataGridView.ReadOnly = True
        Me.MonatJahrDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MonatJahrDataGridView.MultiSelect = False
        Me.MonatJahrDataGridView.RowHeadersVisible = False
        Me.MonatJahrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MonatJahrDataGridView.Location = New System.Drawing.Point(8, 20)
        Me.MonatJahrDataGridView.Name = "MonatJahrDataGridView"
        Me.MonatJahrDataGridView.Size = New System.Drawing.Size(284, 222)
        Me.MonatJahrDataGridView.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 268)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 17)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Jahr:"
        '
        'LabelJahr
        '
        Me.LabelJahr.AutoSize = True
        Me.LabelJahr.Location = New System.Drawing.Point(90, 268)
        Me.LabelJahr.Name = "LabelJahr"
        Me.LabelJahr.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr.TabIndex = 2
        Me.LabelJahr.Text = ""
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 288)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(45, 17)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Monat:"
        '
        'LabelMonat
        '
        Me.LabelMonat.AutoSize = True
        Me.LabelMonat.Location = New System.Drawing.Point(90, 288)
        Me.LabelMonat.Name = "LabelMonat"
        Me.LabelMonat.Size = New System.Drawing.Size(20, 17)
        Me.LabelMonat.TabIndex = 4
        Me.LabelMonat.Text = ""
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(12, 316)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(180, 23)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "Beitragsnachweise"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(12, 344)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(180, 23)
        Me.Button15.TabIndex = 6
        Me.Button15.Text = "Lohnsteuer-Anmeldung"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(12, 372)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(180, 23)
        Me.Button18.TabIndex = 7
        Me.Button18.Text = "Kirchensteuer"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(12, 400)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(180, 23)
        Me.Button19.TabIndex = 8
        Me.Button19.Text = "Pauschalsteuer"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer2.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ReportSV", Me.Test1DataSet.ReportSV))
        Me.ReportViewer2.Location = New System.Drawing.Point(320, 8)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(670, 674)
        Me.ReportViewer2.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 12)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(39, 17)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Jahr:"
        '
        'LabelJahr4
        '
        Me.LabelJahr4.AutoSize = True
        Me.LabelJahr4.Location = New System.Drawing.Point(90, 12)
        Me.LabelJahr4.Name = "LabelJahr4"
        Me.LabelJahr4.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr4.TabIndex = 1
        Me.LabelJahr4.Text = ""
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(12, 32)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(296, 17)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "(Auswahl des Jahres auf der Seite Lohnkonto)"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(12, 60)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(180, 23)
        Me.Button16.TabIndex = 3
        Me.Button16.Text = "Lohnsteuerbescheinigungen"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(12, 88)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(180, 23)
        Me.Button17.TabIndex = 4
        Me.Button17.Text = "Jahreslohnjournal"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer3.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ReportLstBesch", Me.Test1DataSet.ReportLstBesch))
        Me.ReportViewer3.Location = New System.Drawing.Point(320, 8)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(670, 674)
        Me.ReportViewer3.TabIndex = 5
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.DLSDataGridView)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(300, 200)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Abgerechnete Jahre"
        '
        'DLSDataGridView
        '
        Me.DLSDataGridView.AllowUserToAddRows = False
        Me.DLSDataGridView.AllowUserToDeleteRows = False
        Me.DLSDataGridView.ReadOnly = True
        Me.DLSDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DLSDataGridView.MultiSelect = False
        Me.DLSDataGridView.RowHeadersVisible = False
        Me.DLSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DLSDataGridView.Location = New System.Drawing.Point(8, 20)
        Me.DLSDataGridView.Name = "DLSDataGridView"
        Me.DLSDataGridView.Size = New System.Drawing.Size(284, 172)
        Me.DLSDataGridView.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 218)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(39, 17)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Jahr:"
        '
        'LabelJahrDLS
        '
        Me.LabelJahrDLS.AutoSize = True
        Me.LabelJahrDLS.Location = New System.Drawing.Point(90, 218)
        Me.LabelJahrDLS.Name = "LabelJahrDLS"
        Me.LabelJahrDLS.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahrDLS.TabIndex = 2
        Me.LabelJahrDLS.Text = ""
        '
        'ButtonDLSAGStamm
        '
        Me.ButtonDLSAGStamm.Location = New System.Drawing.Point(12, 246)
        Me.ButtonDLSAGStamm.Name = "ButtonDLSAGStamm"
        Me.ButtonDLSAGStamm.Size = New System.Drawing.Size(180, 23)
        Me.ButtonDLSAGStamm.TabIndex = 3
        Me.ButtonDLSAGStamm.Text = "AG-Stammdaten"
        Me.ButtonDLSAGStamm.UseVisualStyleBackColor = True
        '
        'ButtonDLSANStamm
        '
        Me.ButtonDLSANStamm.Location = New System.Drawing.Point(12, 274)
        Me.ButtonDLSANStamm.Name = "ButtonDLSANStamm"
        Me.ButtonDLSANStamm.Size = New System.Drawing.Size(180, 23)
        Me.ButtonDLSANStamm.TabIndex = 4
        Me.ButtonDLSANStamm.Text = "AN-Stammdaten"
        Me.ButtonDLSANStamm.UseVisualStyleBackColor = True
        '
        'ButtonDLSLohnarten
        '
        Me.ButtonDLSLohnarten.Location = New System.Drawing.Point(12, 302)
        Me.ButtonDLSLohnarten.Name = "ButtonDLSLohnarten"
        Me.ButtonDLSLohnarten.Size = New System.Drawing.Size(180, 23)
        Me.ButtonDLSLohnarten.TabIndex = 5
        Me.ButtonDLSLohnarten.Text = "Lohnarten"
        Me.ButtonDLSLohnarten.UseVisualStyleBackColor = True
        '
        'ButtonDLSLohnkonten
        '
        Me.ButtonDLSLohnkonten.Location = New System.Drawing.Point(12, 330)
        Me.ButtonDLSLohnkonten.Name = "ButtonDLSLohnkonten"
        Me.ButtonDLSLohnkonten.Size = New System.Drawing.Size(180, 23)
        Me.ButtonDLSLohnkonten.TabIndex = 6
        Me.ButtonDLSLohnkonten.Text = "Lohnkonten"
        Me.ButtonDLSLohnkonten.UseVisualStyleBackColor = True
        '
        'ButtonDLSSozial
        '
        Me.ButtonDLSSozial.Location = New System.Drawing.Point(12, 358)
        Me.ButtonDLSSozial.Name = "ButtonDLSSozial"
        Me.ButtonDLSSozial.Size = New System.Drawing.Size(180, 23)
        Me.ButtonDLSSozial.TabIndex = 7
        Me.ButtonDLSSozial.Text = "Sozialversicherung"
        Me.ButtonDLSSozial.UseVisualStyleBackColor = True
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer4.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("ReportDLS", Me.Test1DataSet.ReportDLS))
        Me.ReportViewer4.Location = New System.Drawing.Point(320, 8)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(670, 674)
        Me.ReportViewer4.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 800)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PersonalstammBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALRILIN"
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LohnkontoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FehlzeitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BnachweisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LstBeschBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalstammDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JahrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LohnkontoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FehlzeitenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonatJahrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DLSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PersonalstammBindingNavigator.ResumeLayout(False)
        Me.PersonalstammBindingNavigator.PerformLayout()
        CType(Me.PersonalstammBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LohnkontoDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LohnkontoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JahrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents DLSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MonatJahrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WoeAZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PersNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NachnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VersnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeburtsdatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EintrittDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AlterLabel As System.Windows.Forms.Label
    Friend WithEvents FirmennummerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FirmennameLabel1 As System.Windows.Forms.Label
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SteuerIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AustrittTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResturlaubTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UrlAnspruchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IbanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BanknameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SteuertageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AGZuschussCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BasisPrivatePVTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BasisPrivateKVTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JFreibetragTextBox As System.Windows.Forms.TextBox
End Class
