Imports System.Reflection

' Startet das Programm für einen Test wie CALRILIN selbst: die Standardinstanz Form1 (My.Forms),
' geladen im Arbeitsordner aus einer PLGe.xml, die der Test schreibt. Meldungen (MessageBox)
' beantwortet der Test vorab mit Antworten; ihre Texte stehen danach in Meldungen.
Friend Module Programm

    Friend ReadOnly Meldungen As New List(Of String)
    Private ReadOnly antwortListe As New Queue(Of DialogResult)
    Private WithEvents uhr As Timer

    Friend Function Starten(ds As Test1DataSet) As Form1
        Beenden()
        Dim ordner = Path.Combine(Path.GetTempPath(), "calrilin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        ds.WriteXml(Path.Combine(ordner, "PLGe.xml"))
        Directory.SetCurrentDirectory(ordner)
        Meldungen.Clear()
        antwortListe.Clear()
        Antworten()
        Dim f = Global.CALRILIN.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Sub Beenden()
        If Global.CALRILIN.My.MyProject.Forms.m_Form1 IsNot Nothing Then
            Global.CALRILIN.My.MyProject.Forms.Form1.Dispose()
            Global.CALRILIN.My.MyProject.Forms.Form1 = Nothing
        End If
    End Sub

    ' Bringt die Seite des Steuerelements nach vorn, wie ein Benutzer sie anwählt.
    Friend Sub Zeigen(c As Control)
        While c IsNot Nothing
            If TypeOf c Is TabPage AndAlso TypeOf c.Parent Is TabControl Then
                CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            End If
            c = c.Parent
        End While
        Application.DoEvents()
    End Sub

    ' Geht in das Feld, wie ein Benutzer es anklickt, und trägt den Text ein.
    Friend Sub Eintragen(box As Control, text As String)
        Zeigen(box)
        box.Select()
        Application.DoEvents()
        box.Text = text
        Application.DoEvents()
    End Sub

    ' Jede folgende Meldung wird der Reihe nach mit der nächsten Antwort geschlossen, sonst mit OK.
    Friend Sub Antworten(ParamArray antworten() As DialogResult)
        For Each a In antworten
            antwortListe.Enqueue(a)
        Next
        If uhr Is Nothing Then
            uhr = New Timer With {.Interval = 50}
        End If
        uhr.Start()
    End Sub

    Private Sub uhr_Tick(sender As Object, e As EventArgs) Handles uhr.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(f))
                Meldungen.Add(If(text, f.Text))
                f.DialogResult = If(antwortListe.Count > 0, antwortListe.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

End Module
