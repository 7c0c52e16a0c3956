Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents KmVersteuerungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeihngeldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UrlgeldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZFeiertagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZKrankTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LFZUrlaubTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NettolfdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SachbezugTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ÜleiterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZahlungSTSVFreiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErhBeihilfePVANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErhBeihilfePVAGTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AushilfePVANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NettoausTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NettoeinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VerpflegungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HaushaltTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MutterschutzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NachtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FeiertagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JubiläumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AbfindungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AbfindungEinmalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NettoeinmalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UrlabgeltungTextBox As System.Windows.Forms.TextBox
End Class
