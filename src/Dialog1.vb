''' <summary>
''' Shows, for the year picked in ComboBox1, one grid of yearly, monthly and daily contribution
''' ceilings and one grid of contribution rates split into AN and AG shares. Load preselects the
''' current year, and the resulting index change runs the single handler that fills every field from
''' the matching Case, then derives the monthly and daily ceilings from the yearly ones. The handler
''' then clears and refills both grids from those fields, so the fields are shared state that is
''' only as current as the last handled selection. The OK button only closes the dialog.
''' </summary>
Public Class Dialog1


    'Beitragsbemessungsgrenzen
    Private bbgKVJahr As Double
    ''' <summary>
    ''' Monthly and daily ceilings are never assigned in a Case; the handler always derives them
    ''' from the matching Jahr field after the Select, so only the Jahr fields need setting per
    ''' year.
    ''' </summary>
    Private bbgKVMonat As Double
    Private bbgKVTag As Double

    Private bbgPVJahr As Double
    Private bbgPVMonat As Double
    Private bbgPVTag As Double

    ''' <summary>
    ''' West and Ost are kept apart for pension and unemployment insurance only; every Case gives RV
    ''' and AV the same value within a region.
    ''' </summary>
    Private bbgRVWestJahr As Double
    Private bbgRVOstJahr As Double
    Private bbgRVWestMonat As Double
    Private bbgRVOstMonat As Double
    Private bbgRVWestTag As Double
    Private bbgRVOstTag As Double

    Private bbgAVWestJahr As Double
    Private bbgAVOstJahr As Double
    Private bbgAVWestMonat As Double
    Private bbgAVOstMonat As Double
    Private bbgAVWestTag As Double
    Private bbgAVOstTag As Double

    ''' <summary>
    ''' Rates are percentages per side; the E pair feeds the reduced ("ermäßigt") health insurance
    ''' row, and the grid shows the sum of both sides as the total.
    ''' </summary>
    Private KVprozAN As Double
    Private KVprozAG As Double
    Private KVprozANE As Double
    Private KVprozAGE As Double

    Private PVprozAN As Double
    Private PVprozAG As Double
    Private PVSachsenAN As Double
    Private PVSachsenAG As Double

    Private RVprozAN As Double
    Private RVprozAG As Double

    Private AVprozAN As Double
    Private AVprozAG As Double

    ''' <summary>
    ''' The insolvency levy is one rate with no AN/AG split.
    ''' </summary>
    Private InsolProz As Double


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Setting SelectedItem to the year as a string only changes the selection, and so only fires
    ''' the handler, if an item with exactly that text exists; otherwise both grids stay empty until
    ''' the user picks a year.
    ''' </summary>
    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Comboboxfelder setzen
        ComboBox1.SelectedItem = Today.Year.ToString
    End Sub

    ''' <summary>
    ''' CInt on SelectedItem.ToString throws if nothing is selected or the item is not numeric. A
    ''' year that matches no Case leaves every field at its previous value, which is zero before the
    ''' first match, and the grids are still rebuilt from those values.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        'Gesetzliche werte festlegen
        Select Case CInt(ComboBox1.SelectedItem.ToString)
            ' Each Case sets the same ceiling for KV and PV, and the same ceiling for RV and AV
            ' within each region, so a change to one of a pair must be made to its partner to keep
            ' the rows consistent.
            Case 2019
                'gesetzliche Beitragsbemessungsgrenzen 2019
                bbgKVJahr = 54450.0
                bbgPVJahr = 54450.0
                bbgRVWestJahr = 80400.0
                bbgAVWestJahr = 80400.0
                bbgRVOstJahr = 73800.0
                bbgAVOstJahr = 73800.0
                'gesetzliche Beitragssätze 2019
                KVprozAG = 7.3
                KVprozAN = 7.3
                KVprozAGE = 7.0
                KVprozANE = 7.0
                PVprozAG = 1.525
                PVprozAN = 1.525
                ' The Sachsen split differs from the general one, yet its total is the same: 2.025
                ' AN + 1.025 AG = 3.05, just as 1.525 + 1.525 = 3.05.
                PVSachsenAG = 1.025
                PVSachsenAN = 2.025
                RVprozAG = 9.3
                RVprozAN = 9.3
                AVprozAG = 1.25
                AVprozAN = 1.25
                InsolProz = 0.06
                'Aktuelle Texte zuweisen
                Label2.Text = "Krankenversicherung zzgl. Kassenindividueller Zusatzbeitragssatz"
            Case 2020
                'gesetzliche Beitragsbemessungsgrenzen 2020
                bbgKVJahr = 56250.0
                bbgPVJahr = 56250.0
                bbgRVWestJahr = 82800.0
                bbgAVWestJahr = 82800.0
                bbgRVOstJahr = 77400.0
                bbgAVOstJahr = 77400.0
                'gesetzliche Beitragssätze 2020
                KVprozAG = 7.3
                KVprozAN = 7.3
                KVprozAGE = 7.0
                KVprozANE = 7.0
                PVprozAG = 1.525
                PVprozAN = 1.525
                PVSachsenAG = 1.025
                PVSachsenAN = 2.025
                RVprozAG = 9.3
                RVprozAN = 9.3
                AVprozAG = 1.2
                AVprozAN = 1.2
                InsolProz = 0.06
                'Aktuelle Texte zuweisen
                Label2.Text = "Krankenversicherung zzgl. Kassenindividueller Zusatzbeitragssatz"
            Case 2021
                'gesetzliche Beitragsbemessungsgrenzen 2021
                bbgKVJahr = 58050.0
                bbgPVJahr = 58050.0
                bbgRVWestJahr = 85200.0
                bbgAVWestJahr = 85200.0
                bbgRVOstJahr = 80400.0
                bbgAVOstJahr = 80400.0
                'gesetzliche Beitragssätze 2021
                KVprozAG = 7.3
                KVprozAN = 7.3
                KVprozAGE = 7.0
                KVprozANE = 7.0
                PVprozAG = 1.525
                PVprozAN = 1.525
                PVSachsenAG = 1.025
                PVSachsenAN = 2.025
                RVprozAG = 9.3
                RVprozAN = 9.3
                AVprozAG = 1.2
                AVprozAN = 1.2
                InsolProz = 0.12
                'Aktuelle Texte zuweisen
                Label2.Text = "Krankenversicherung zzgl. Kassenindividueller Zusatzbeitragssatz"
            Case 2022
                'gesetzliche Beitragsbemessungsgrenzen 2022
                bbgKVJahr = 58050.0
                bbgPVJahr = 58050.0
                bbgRVWestJahr = 84600.0
                bbgAVWestJahr = 84600.0
                bbgRVOstJahr = 81000.0
                bbgAVOstJahr = 81000.0
                'gesetzliche Beitragssätze 2022
                KVprozAG = 7.3
                KVprozAN = 7.3
                KVprozAGE = 7.0
                KVprozANE = 7.0
                PVprozAG = 1.525
                PVprozAN = 1.525
                PVSachsenAG = 1.025
                PVSachsenAN = 2.025
                RVprozAG = 9.3
                RVprozAN = 9.3
                AVprozAG = 1.2
                AVprozAN = 1.2
                InsolProz = 0.09
                'Aktuelle Texte zuweisen
                Label2.Text = "Krankenversicherung zzgl. Kassenindividueller Zusatzbeitragssatz"
            Case 2023
                'gesetzliche Beitragsbemessungsgrenzen 2023
                bbgKVJahr = 59850.0
                bbgPVJahr = 59850.0
                bbgRVWestJahr = 87600.0
                bbgAVWestJahr = 87600.0
                bbgRVOstJahr = 85200.0
                bbgAVOstJahr = 85200.0
                'gesetzliche Beitragssätze 2023
                KVprozAG = 7.3
                KVprozAN = 7.3
                KVprozAGE = 7.0
                KVprozANE = 7.0
                PVprozAG = 1.525
                PVprozAN = 1.525
                PVSachsenAG = 1.025
                PVSachsenAN = 2.025
                RVprozAG = 9.3
                RVprozAN = 9.3
                AVprozAG = 1.3
                AVprozAN = 1.3
                InsolProz = 0.06
                'Aktuelle Texte zuweisen
                Label2.Text = "Krankenversicherung zzgl. Kassenindividueller Zusatzbeitragssatz"
        End Select

        'Bemessungsgrenzen weiterberechnen
        bbgKVMonat = bbgKVJahr / 12
        ' The monthly value divides by 12 and the daily value by 360, which counts every month as
        ' 30 days. For example, a yearly ceiling of 54450.0 gives 4537.5 per month and 151.25 per
        ' day.
        bbgKVTag = bbgKVJahr / 360

        bbgPVMonat = bbgPVJahr / 12
        bbgPVTag = bbgPVJahr / 360

        bbgRVWestMonat = bbgRVWestJahr / 12
        bbgRVWestTag = bbgRVWestJahr / 360

        bbgAVWestMonat = bbgAVWestJahr / 12
        bbgAVWestTag = bbgAVWestJahr / 360

        bbgRVOstMonat = bbgRVOstJahr / 12
        bbgRVOstTag = bbgRVOstJahr / 360

        bbgAVOstMonat = bbgAVOstJahr / 12
        bbgAVOstTag = bbgAVOstJahr / 360

        'Aktuellen Zeilen löschen
        DataGridView1.Rows.Clear()
        ' Both grids are cleared first because each selection change adds a full set of rows;
        ' without the clear, the rows for every year picked would pile up.
        DataGridView2.Rows.Clear()

        'Zeile hinzufügen
        DataGridView1.Rows.Add("Krankenversicherung", bbgKVJahr, bbgKVMonat, bbgKVTag)
        DataGridView1.Rows.Add("Pflegeversicherung", bbgPVJahr, bbgPVMonat, bbgPVTag)
        DataGridView1.Rows.Add("Rentenversicherung West", bbgRVWestJahr, bbgRVWestMonat, bbgRVWestTag)
        DataGridView1.Rows.Add("Rentenversicherung Ost", bbgRVOstJahr, bbgRVOstMonat, bbgRVOstTag)
        DataGridView1.Rows.Add("Arbeitslosenversicherung West", bbgAVWestJahr, bbgAVWestMonat, bbgAVWestTag)
        DataGridView1.Rows.Add("Arbeitslosenversicherung Ost", bbgAVOstJahr, bbgAVOstMonat, bbgAVOstTag)

        ' The columns are, in order: label, total rate, AN share and AG share, and the total is
        ' computed here rather than stored, e.g. 7.3 + 7.3 = 14.6.
        DataGridView2.Rows.Add("Krankenversicherung allgemein", KVprozAN + KVprozAG, KVprozAN, KVprozAG)
        DataGridView2.Rows.Add("Krankenversicherung ermäßigt", KVprozANE + KVprozAGE, KVprozANE, KVprozAGE)
        DataGridView2.Rows.Add("Pflegeversicherung allgemein", PVprozAN + PVprozAG, PVprozAN, PVprozAG)
        DataGridView2.Rows.Add("Pflegeversicherung Sachsen", PVSachsenAN + PVSachsenAG, PVSachsenAN, PVSachsenAG)
        DataGridView2.Rows.Add("Rentenversicherung", RVprozAN + RVprozAG, RVprozAN, RVprozAG)
        DataGridView2.Rows.Add("Arbeitslosenversicherung", AVprozAN + AVprozAG, AVprozAN, AVprozAG)
        ' This row puts an empty string in the AN column and shows the single rate as both the
        ' total and the AG share.
        DataGridView2.Rows.Add("Insolvenzgeldumlage", InsolProz, "", InsolProz)

    End Sub


End Class
