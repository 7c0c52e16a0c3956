' Declares the fields of a Windows Forms window. They include private working state (flags, string
' date parts, two Date values, two DataView references and a calculation object), two shared
' integers, and Friend WithEvents references to the menu, toolbar, grid, tab, label, text box and
' column controls. Every field starts at its type default (False, 0, Nothing, or the minimum
' Date), and nothing in these declarations assigns them, so code that reads one must run after it
' has been set. Declaring the controls WithEvents lets handlers in the class attach to their
' events through Handles clauses, while the shared integers hold one value for all instances.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as False until some code sets it; being Private, only members of Form1 can change it.
    ''' </summary>
    Private buchstabe As Boolean
    ''' <summary>
    ''' Shared, so there is one value for the whole application, reachable as Form1.nyears without
    ''' an instance, and every open Form1 reads and writes the same integer; it is 0 until first
    ''' assigned.
    ''' </summary>
    Public Shared nyears As Integer
    ''' <summary>
    ''' Shared in the same way as nyears, so a value written from one form instance is visible to
    ''' all others; it defaults to 0.
    ''' </summary>
    Public Shared nyearsrente As Integer
    ''' <summary>
    ''' Defaults to False; any branch that tests it takes the False path until the flag is set
    ''' explicitly.
    ''' </summary>
    Private echtabrechnung As Boolean
    ''' <summary>
    ''' Holds a Berechnung reference that is Nothing until assigned, so calling a member through it
    ''' before assignment raises a NullReferenceException.
    ''' </summary>
    Private rechne As Berechnung
    ''' <summary>
    ''' Kept as a String rather than a number, so comparisons on it are textual and any arithmetic
    ''' needs an explicit conversion first; it is Nothing until set.
    ''' </summary>
    Private Persnr As String
    ''' <summary>
    ''' Year and month parts are stored as strings; as text, "10" sorts before "9", so code
    ''' comparing them should convert to Integer before relying on order.
    ''' </summary>
    Private Jahr As String
    Private Monat As String
    ''' <summary>
    ''' The numbered Jahr and Monat fields are independent strings with no shared storage, so
    ''' updating Jahr does not change Jahr1, Jahr2 or Jahr3.
    ''' </summary>
    Private Jahr1 As String
    Private Monat1 As String
    Private Jahr2 As String
    Private Jahr3 As String
    ''' <summary>
    ''' A Date field cannot be Nothing in the reference sense; unassigned it holds the minimum value
    ''' #1/1/0001#, so comparing it with any real date reports it as earlier.
    ''' </summary>
    Private Ostersonntag As Date
    ''' <summary>
    ''' Shares the Date default of #1/1/0001# with Ostersonntag until assigned.
    ''' </summary>
    Private Busstag As Date
    ''' <summary>
    ''' A DataView presents a filtered and sorted view of a DataTable through RowFilter and Sort
    ''' without copying the rows, so edits made through it land in the underlying table.
    ''' </summary>
    Private dv As DataView
    ''' <summary>
    ''' A second, separate view; it can carry its own filter and sort over the same or another table
    ''' without disturbing dv.
    ''' </summary>
    Private dv2 As DataView

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Instance of the typed dataset CALRILIN.Test1DataSet; declared WithEvents so its events can
    ''' be handled with Handles clauses in this class.
    ''' </summary>
    Friend WithEvents Test1DataSet As CALRILIN.Test1DataSet
    ''' <summary>
    ''' A BindingSource keeps the current-row position for the controls bound through it, so grids
    ''' and text boxes bound to the same source move together when the position changes.
    ''' </summary>
    Friend WithEvents PersonalstammBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A BindingNavigator drives the BindingSource assigned to it, moving its position and adding
    ''' or removing rows through the tool strip items declared below.
    ''' </summary>
    Friend WithEvents PersonalstammBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' When set as a navigator's CountItem, this label shows the total row count of the bound
    ''' source.
    ''' </summary>
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' When set as a navigator's PositionItem, this text box shows the one-based current position,
    ''' and typing a number into it moves the bound source to that row.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A plain ToolStripButton with no built-in save action; anything it does on click comes from a
    ''' handler attached to its Click event.
    ''' </summary>
    Friend WithEvents PersonalstammBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The menu items below only form a menu once they are placed in this strip's Items or in a
    ''' parent item's DropDownItems; each raises Click independently.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernunterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeitenansichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RückgängigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WiederholenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AusschneidenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinfügenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlleauswählenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnpassenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InhaltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuchenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The status label shows only what it is given in its Text property; the strip only lays it
    ''' out.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A SplitContainer divides its area into Panel1 and Panel2, with a movable splitter between
    ''' them.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Grid for rows of the Personalstamm data; a DataGridView bound to a BindingSource follows
    ''' that source's current position.
    ''' </summary>
    Friend WithEvents PersonalstammDataGridView As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' The seven TabPage fields appear as tabs only when added to TabControl1.TabPages, and they
    ''' appear in the order of that collection, not in the order of the numbers in their names.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The ComboBox and TextBox fields numbered 3 and 4 are separate controls; matching numbers in
    ''' their names create no link between them in code.
    ''' </summary>
    Friend WithEvents Operator3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Wert3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Logisch3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Spalte4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Operator4ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Wert4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Second grid; whether its rows follow the Personalstamm selection depends on how
    ''' FehlzeitenBindingSource's DataSource and DataMember are set.
    ''' </summary>
    Friend WithEvents FehlzeitenDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A BindingSource whose DataSource is another BindingSource plus a relation name shows only
    ''' the child rows of the parent's current row.
    ''' </summary>
    Friend WithEvents FehlzeitenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Numbered label fields whose numbers are not sequential; a TableLayoutPanel places each child
    ''' by its row and column cells, not by field order.
    ''' </summary>
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Button raises Click once per press, or on Enter when set as the form's AcceptButton.
    ''' </summary>
    Friend WithEvents ButtonKalenderladen As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Each text box holds its content in Text as a String, so numeric entries such as
    ''' EntfKMTextBox need parsing before arithmetic; an empty box yields "", not Nothing.
    ''' </summary>
    Friend WithEvents StrasseBOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZBOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtBOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnzUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaetigkeitTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EntfKMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ETinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaetigkeitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StaatTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox returns Nothing from SelectedItem while no entry is chosen, and SelectedIndex is
    ''' -1 in that state.
    ''' </summary>
    Friend WithEvents GeschlechtComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TitelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeburtsnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Third grid; the DataGridViewTextBoxColumn fields below show nothing until added to a grid's
    ''' Columns collection.
    ''' </summary>
    Friend WithEvents ReportDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Column fields with numeric suffixes; the numbers do not set display order, which comes from
    ''' each column's DisplayIndex.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn267 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn268 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn247 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn241 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn246 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn244 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn245 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Named columns such as these display cell values as text, formatted by the column's
    ''' DefaultCellStyle.Format when one is set.
    ''' </summary>
    Friend WithEvents Gesamtbrutto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerbruttoLfd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerbruttoEin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SteuerbruttoMehr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lohnsteuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LohnsteuerLfd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LohnsteuerEin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LohnsteuerMehr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kirchensteuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KirchensteuerLfd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KirchensteuerEin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KirchensteuerMehr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Solizuschlag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SolizuschlagLfd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SolizuschlagEin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SolizuschlagMehr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PausteuerAN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PausteuerANLfd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PausteuerANEin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewCheckBoxColumn shows Boolean cell values as check boxes; a DBNull value
    ''' appears as unchecked unless the column is made three-state.
    ''' </summary>
    Friend WithEvents AKBremenDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BemerkungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EnergieTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A CheckBox reports True or False through Checked; binding it to a database column needs a
    ''' Boolean-compatible field.
    ''' </summary>
    Friend WithEvents GleitzoneBesitzCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The Text of this box is a String like every other TextBox, so a value entered here has to be
    ''' converted before it can be used in a calculation.
    ''' </summary>
    Friend WithEvents InflationTextBox As System.Windows.Forms.TextBox

End Class
