Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents StdlFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StdlStundenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LFZUrlaubFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZUrlaubStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZKrankFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZKrankStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StdlBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÜstBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÜstZBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SonntagBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sonntag1BetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FeiertagBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Feiertag1BetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NachtBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZUrlaubBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZKrankBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents JobTicketPVAGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JobTicketFreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JobTicketPflTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JobTicketPVANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FahrgeldFreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FahrgeldPflTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FahrgeldPVAGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FahrgeldPVANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JubiläumVBTextBox As System.Windows.Forms.TextBox
End Class
