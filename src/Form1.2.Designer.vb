Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MFreibetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KirchensteuerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents KonfessionEheComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents KonfessionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents KinderfreibetragComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SteuerklasseComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BgruppePVComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BgruppeAVComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BgruppeRVComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BgruppeKVComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PersgruppeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents KKnummerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PrivatePVTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrivateKVTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UmlageProLabel As System.Windows.Forms.Label
    Friend WithEvents ZusatzbeiLabel As System.Windows.Forms.Label
    Friend WithEvents UmlageLabel As System.Windows.Forms.Label
    Friend WithEvents ZusatzLabel As System.Windows.Forms.Label
    Friend WithEvents KrkLabel As System.Windows.Forms.Label
    Friend WithEvents SVTageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GeringCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PVZuschlagCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PVSachsenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BBGOstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GleitzoneCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GleitzoneRVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MinijobCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PausteuerCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MehrfachCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AKBremenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents KeineInsoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AKSaarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FirmenwagenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvisionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZulageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AushilfePVAGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SonntagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EinmalbezugTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GehaltTextBox As System.Windows.Forms.TextBox
End Class
