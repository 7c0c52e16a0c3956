Imports Microsoft.Win32
Imports System.Deployment.Application
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The deletion is only carried out after an explicit Yes, because the text warns that it
        ' cannot be undone.
        Dim response = MessageBox.Show("Es werden alle Daten dieses Datensatzes unwiderruflich gelöscht." & vbNewLine & "Möchten Sie fortfahren ?", "Datensatz löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If response = Windows.Forms.DialogResult.Yes Then
            Try
                ' RemoveCurrent throws when the list is empty or removal is not allowed; the catch
                ' shows that message instead of ending the program.
                PersonalstammBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try

            ' DataColumn defaults apply only to rows created after they are set, so this block has
            ' to run before the new row exists; existing rows keep their stored values.
            Test1DataSet.Personalstamm.GeburtsdatumColumn.DefaultValue = Today.Date
            Test1DataSet.Personalstamm.EintrittColumn.DefaultValue = Today.Date
            Test1DataSet.Personalstamm.SteuerklasseColumn.DefaultValue = 1
            Test1DataSet.Personalstamm.KinderfreibetragColumn.DefaultValue = 0
            Test1DataSet.Personalstamm.MinijobColumn.DefaultValue = False
            Test1DataSet.Personalstamm.FaktorColumn.DefaultValue = 0
            Test1DataSet.Personalstamm.KonfessionColumn.DefaultValue = "--"
            Test1DataSet.Personalstamm.KonfessionEheColumn.DefaultValue = "--"
            Test1DataSet.Personalstamm.KirchensteuerColumn.DefaultValue = "8% Bayern"
            Test1DataSet.Personalstamm.BgruppeKVColumn.DefaultValue = "1 Allg. Beitrag"
            Test1DataSet.Personalstamm.BgruppeRVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.BgruppeAVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.BgruppePVColumn.DefaultValue = "1 Voller Beitrag"
            Test1DataSet.Personalstamm.PersgruppeColumn.DefaultValue = "101"
            Test1DataSet.Personalstamm.AGZuschussColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PVZuschlagColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PVSachsenColumn.DefaultValue = False
            Test1DataSet.Personalstamm.BBGOstColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GleitzoneColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GleitzoneRVColumn.DefaultValue = False
            Test1DataSet.Personalstamm.MinijobColumn.DefaultValue = False
            Test1DataSet.Personalstamm.PausteuerColumn.DefaultValue = False
            ' A full payroll month counts as 30 days for both tax and social insurance.
            Test1DataSet.Personalstamm.SteuertageColumn.DefaultValue = 30
            Test1DataSet.Personalstamm.SVTageColumn.DefaultValue = 30
            ' The defaults are re-evaluated on every click, so a form left open past midnight or a
            ' year end still stamps the current date and year.
            Test1DataSet.Personalstamm.ErstbezugsjahrColumn.DefaultValue = Today.Year
            Test1DataSet.Personalstamm.AustrittColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BemerkungColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StrasseColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.PLZColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.OrtColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.VersnrColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.MehrfachColumn.DefaultValue = False
            Test1DataSet.Personalstamm.GeringColumn.DefaultValue = False
            Test1DataSet.Personalstamm.KeineInsoColumn.DefaultValue = False
            Test1DataSet.Personalstamm.AKBremenColumn.DefaultValue = False
            Test1DataSet.Personalstamm.AKSaarColumn.DefaultValue = False
            Test1DataSet.Personalstamm.BanknameColumn.DefaultValue = String.Empty
            ' New records start with only the country code, and the user completes the IBAN.
            Test1DataSet.Personalstamm.IbanColumn.DefaultValue = "DE"
            Test1DataSet.Personalstamm.BGGTSColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.GeburtsnameColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.TitelColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.GeschlechtColumn.DefaultValue = "männlich"
            Test1DataSet.Personalstamm.eTinColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BerufColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.BICColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StrasseBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.PLZBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.OrtBOColumn.DefaultValue = String.Empty
            Test1DataSet.Personalstamm.StaatColumn.DefaultValue = "000"


            ' Switch to the first tab before focusing, because a control on a tab page that is not
            ' shown cannot receive focus.
            TabControl1.SelectedTab = TabPage1
            VornameTextBox.Select()

            'Löschen freigeben
            BindingNavigatorDeleteItem.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        Speichern()
    End Sub
End Class
