Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PLZBODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrtBODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaetigkeitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KKBetriebsnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BetriebsnummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LGiltabDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LGiltbisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UgbZAGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SachbezugFreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SamstagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SamstagProzentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SamstagFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SamstagStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SamstagStdLabel As System.Windows.Forms.Label
    Friend WithEvents SamstagBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZFeiertagStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZFeiertagFaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZFeiertagBetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nacht1StdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nacht1FaktorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nacht1ProzentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nacht1BetragTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents NachnameLabel10 As System.Windows.Forms.Label
    Friend WithEvents VornameLabel10 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KUGKrankStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KUGAusfallStdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KUGIstentgeltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KUGSollentgeltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KUGGeldTextBox As System.Windows.Forms.TextBox

End Class
