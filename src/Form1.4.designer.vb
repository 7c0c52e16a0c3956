Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SachbezugEinmalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents NachtProzentTextBox As TextBox
    Friend WithEvents NachtFaktorTextBox As TextBox
    Friend WithEvents NachtStdTextBox As TextBox
    Friend WithEvents Feiertag1ProzentTextBox As TextBox
    Friend WithEvents Feiertag1FaktorTextBox As TextBox
    Friend WithEvents Feiertag1StdTextBox As TextBox
    Friend WithEvents FeiertagProzentTextBox As TextBox
    Friend WithEvents FeiertagFaktorTextBox As TextBox
    Friend WithEvents FeiertagStdTextBox As TextBox
    Friend WithEvents Sonntag1ProzentTextBox As TextBox
    Friend WithEvents Sonntag1FaktorTextBox As TextBox
    Friend WithEvents Sonntag1StdTextBox As TextBox
    Friend WithEvents SonntagProzentTextBox As TextBox
    Friend WithEvents SonntagFaktorTextBox As TextBox
    Friend WithEvents SonntagStdTextBox As TextBox
    Friend WithEvents ÜzeitZProzentTextBox As TextBox
    Friend WithEvents ÜzeitZFaktorTextBox As TextBox
    Friend WithEvents ÜzeitZStdTextBox As TextBox
    Friend WithEvents ÜzeitFaktorTextBox As TextBox
    Friend WithEvents ÜzeitStdTextBox As TextBox
End Class
