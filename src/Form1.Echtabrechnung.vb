' Settles payroll for the month chosen in AbrechnungDateTimePicker after the user confirms, first
' saving the bound dataset to PLGe.xml and copying it to a time-stamped backup. For each employee
' employed in that month, the yearly LstBesch row is created or updated. Then rechne.index, nyears
' and the echtabrechnung flag are set, rechne.abrechnung runs, and one new Lohnkonto and one new
' Bnachweis row are built from master data and rechne's results. Year totals are summed with
' Compute over the Lohnkonto rows already present, so each new row is added only afterwards. A
' second pass stamps current tax data onto all Lohnkonto rows of that year.
Imports System.IO
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs in three guarded steps: save, backup copy, settlement. Each Try only shows the
    ''' exception text in a message box, so a failed save does not stop the backup copy, and a
    ''' failed copy does not stop the settlement. The cleanup after the last Try runs whether the
    ''' settlement finished or stopped on an exception, so the flag, status text, cursor and button
    ''' end in the same state either way. Nothing at all happens when the user answers No.
    ''' </summary>
    Private Sub ButtonEchtabrechnung_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEchtabrechnung.Click
        ' Everything below runs only after a Yes; the two Try blocks that follow do the saving and
        ' backing up that the message announces.
        If MessageBox.Show("Vor einer Echtabrechnung werden alle Änderungen in der Datenbank gespeichert sowie die Datenbank gesichert." & ControlChars.NewLine & "Möchten Sie fortfahren ?", "Echtabrechnung durchführen", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Try
                ' Validate pushes the value of the focused control into its binding, and EndEdit
                ' on each of the five binding sources commits a row still being edited into
                ' Test1DataSet. Without these calls an edit left open in a grid would be missing
                ' from both the XML file and the settlement, which reads the dataset rows
                ' directly.
                Me.Validate()
                Me.PersonalstammBindingSource.EndEdit()
                Me.LohnkontoBindingSource.EndEdit()
                Me.BnachweisBindingSource.EndEdit()
                Me.LstBeschBindingSource.EndEdit()
                Me.FehlzeitenBindingSource.EndEdit()
                ' WriteXml writes the whole dataset to PLGe.xml, resolved against the process's
                ' current directory, replacing any file of that name. AcceptChanges then marks
                ' every row Unchanged, so afterwards the rows this run adds are in Added state and
                ' the dataset differs from the saved file by what the run adds and changes. If
                ' WriteXml throws, AcceptChanges is skipped and the earlier row states remain.
                Me.Test1DataSet.WriteXml("PLGe.xml")
                Me.Test1DataSet.AcceptChanges()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Try
                ' Monat is the first three characters of the month name in the current culture, so
                ' the backup name follows the system language; Jahr is the settlement year as
                ' text. Both strings only serve the backup name, while the settlement below builds
                ' its own full month name.
                Dim Monat As String = MonthName(AbrechnungDateTimePicker.Value.Month, False).Substring(0, 3)
                Dim Jahr As String = AbrechnungDateTimePicker.Value.Year.ToString
                ' The backup name joins the settlement month and year with today's date in the
                ' culture's short format and the time with two-digit fields, so a run at 14:05:09
                ' ends in " 14.05.09.xml". File.Copy without an overwrite argument throws when
                ' that name already exists, so a second run within the same second only shows the
                ' error and goes on without a new backup. The copy reads PLGe.xml as it is on
                ' disk: when the save above failed, it copies the older file, or throws if there
                ' is none.
                File.Copy("PLGe.xml", "SvE " & Monat & " " & Jahr & " " & Today.ToShortDateString & " " & Now.Hour.ToString("00") & "." & Now.Minute.ToString("00") & "." & Now.Second.ToString("00") & ".xml")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' The wait cursor is reset only in the cleanup after the settlement Try, which runs on
            ' success and on error alike.
            Cursor.Current = Cursors.WaitCursor
            Try
                ' Each Personalstamm row is visited once. The Lohnkonto and Bnachweis rows are
                ' created detached at the top of every iteration, but they join their tables only
                ' at the end of the in-range branch; for an employee outside the settlement month
                ' both objects are simply dropped. An exception for any employee leaves the loop,
                ' skips the remaining employees and the second pass, and rows already added for
                ' earlier employees stay in the tables.
                For Each PersStamm As Test1DataSet.PersonalstammRow In Test1DataSet.Personalstamm.Rows
                    Dim newLohnkontoRow As Test1DataSet.LohnkontoRow = Test1DataSet.Lohnkonto.NewLohnkontoRow()
                    Dim newBnachweisRow As Test1DataSet.BnachweisRow = Test1DataSet.Bnachweis.NewBnachweisRow()
                    Dim zeile As DataRow
                    ' FindByPersNummer looks the current row up again by its primary key, and
                    ' IndexOf gives its position in Personalstamm.Rows. That position goes into
                    ' rechne.index before rechne.abrechnung is called further down, so it must be
                    ' set for the current employee first; the number refers to the order of rows
                    ' in the table.
                    zeile = Test1DataSet.Personalstamm.FindByPersNummer(PersStamm.PersNummer)
                    rechne.index = Test1DataSet.Personalstamm.Rows.IndexOf(zeile)
                    Dim stmonatAustritt, jahrmonatAustritt As Integer
                    ' Zero stands for no exit date; the range test below accepts any value up to
                    ' zero as open-ended, so an employee without Austritt is never excluded by the
                    ' exit side.
                    jahrmonatAustritt = 0
                    ' Entry and exit are reduced to yyyymm integers, year times 100 plus month, so
                    ' months compare in order across years: November of one year gives
                    ' (Y−1)·100+11, which is smaller than Y·100+2 for February of the next.
                    ' Eintritt is used as a date directly, while Austritt is text: an empty string
                    ' means no exit, and any other text must convert with CDate, otherwise the
                    ' exception ends the settlement loop through the outer Catch.
                    Dim stmonatEintritt As Integer = DatePart(DateInterval.Month, (PersStamm.Eintritt))
                    Dim jahrmonatEintritt As Integer = DatePart(DateInterval.Year, (PersStamm.Eintritt)) * 100 + stmonatEintritt
                    If PersStamm.Austritt <> "" Then
                        stmonatAustritt = DatePart(DateInterval.Month, CDate(PersStamm.Austritt))
                        jahrmonatAustritt = DatePart(DateInterval.Year, CDate(PersStamm.Austritt)) * 100 + stmonatAustritt
                    End If
                    ' The settlement month is encoded the same way from the picker; the day part
                    ' of the picker plays no role in the range test.
                    Dim stmonatAktMonat As Integer = DatePart(DateInterval.Month, AbrechnungDateTimePicker.Value)
                    Dim jahrmonatAktMonat As Integer = DatePart(DateInterval.Year, AbrechnungDateTimePicker.Value) * 100 + stmonatAktMonat
                    ' An employee is settled when the entry month is not later than the settlement
                    ' month and the exit month, if any, is not earlier. Both bounds are inclusive,
                    ' so an employee who enters or leaves during the settlement month is settled
                    ' for it. Example: exit encoded Y·100+5 passes for settlement Y·100+5, but for
                    ' settlement Y·100+6 the employee gets no rows this run.
                    If jahrmonatEintritt <= jahrmonatAktMonat Then
                        If jahrmonatAustritt <= 0 OrElse jahrmonatAustritt >= jahrmonatAktMonat Then
                            Dim myfilter As String
                            ' The filter selects the settlement year and this personnel number
                            ' through dv2, and only its Count is used further down, to choose
                            ' between creating the first LstBesch row for the year and updating
                            ' existing ones. RowFilter is replaced for every employee, so the
                            ' Count always refers to the current one.
                            myfilter = "Jahr = " & AbrechnungDateTimePicker.Value.Year & " and Persnr = " & PersStamm.PersNummer.ToString
                            Dim JFr, JZv As Integer
                            JFr = 0
                            JZv = 0
                            Dim Kirch As String
                            ' Kirch joins the employee's and the spouse's confession codes into
                            ' one string, so "rk" and "ev" give "rkev". The LstBesch church slots
                            ' store and compare this joined value, so a change in either
                            ' confession counts as a change of the church entry.
                            Kirch = PersStamm.Konfession & PersStamm.KonfessionEhe
                            ' A positive JFreibetrag becomes JFr and a negative one becomes JZv as
                            ' its absolute value, so −1200 gives JFr 0 and JZv 1200, and zero
                            ' leaves both at 0. The LstBesch allowance and addition slots below
                            ' compare against these two values, not against JFreibetrag itself.
                            If PersStamm.JFreibetrag > 0 Then
                                JFr = PersStamm.JFreibetrag
                            End If
                            If PersStamm.JFreibetrag < 0 Then
                                JZv = PersStamm.JFreibetrag * -1
                            End If
                            dv2.RowFilter = myfilter
                            ' These holders are declared once per employee and overwritten for
                            ' each LstBesch row inspected below; they only carry slot values into
                            ' the comparisons.
                            Dim testiststkl1, testsollstkl1, testiststkl2, testsollstkl2, testiststkl3, testsollstkl3, testiststkl4, testsollstkl4 As Integer
                            Dim testistfktr1, testsollfktr1, testistfktr2, testsollfktr2, testistfktr3, testsollfktr3, testistfktr4, testsollfktr4 As Double
                            Dim notefreibetragab As DateTime
                            ' notefreibetragab is the start date for a newly created LstBesch row:
                            ' the first day of the settlement month, except when the employee
                            ' entered in that very month of that year, in which case it is the
                            ' entry date itself. The range test above already rules out an entry
                            ' year after the settlement year, so one of the branches always
                            ' assigns it.
                            If PersStamm.Eintritt.Year < (AbrechnungDateTimePicker.Value.Year) Then
                                notefreibetragab = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                            ElseIf PersStamm.Eintritt.Year = AbrechnungDateTimePicker.Value.Year Then
                                If PersStamm.Eintritt.Month = (AbrechnungDateTimePicker.Value.Month) Then
                                    notefreibetragab = PersStamm.Eintritt
                                Else
                                    notefreibetragab = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                End If
                            End If
                            ' notegültigbis is the end date for a new LstBesch row: the exit date
                            ' when it lies in or before the settlement year, otherwise 31 December
                            ' of the settlement year. A non-empty Austritt that fails CDate has
                            ' already stopped the run above, so reaching this point IsDate is true
                            ' exactly when an exit is recorded.
                            Dim notegültigbis As Date
                            If IsDate(PersStamm.Austritt) = True Then
                                Dim test As Date
                                test = CDate(PersStamm.Austritt)
                                If test.Year > AbrechnungDateTimePicker.Value.Year Then
                                    notegültigbis = New DateTime(AbrechnungDateTimePicker.Value.Year, 12, 31)
                                Else
                                    notegültigbis = test
                                End If
                            Else
                                notegültigbis = New DateTime(AbrechnungDateTimePicker.Value.Year, 12, 31)
                            End If
                            ' With no LstBesch row for this person and year yet, a row is created
                            ' with only the first of the four slots of each group filled from
                            ' master data and dated from notefreibetragab; slots two to four are
                            ' not written here. The update branch below treats a slot as free only
                            ' when it holds 99 (tax class, factor, child allowance), -1 (annual
                            ' allowance and addition) or "oo" (church), so later changes are
                            ' recorded only if a fresh row's later slots hold those values.
                            If dv2.Count = 0 Then
                                Dim newLstBeschRow As Test1DataSet.LstBeschRow = Test1DataSet.LstBesch.NewLstBeschRow()
                                newLstBeschRow.Jahr = AbrechnungDateTimePicker.Value.Year
                                newLstBeschRow.Persnr = PersStamm.PersNummer
                                newLstBeschRow.Stkl1 = PersStamm.Steuerklasse
                                newLstBeschRow.Faktor1 = PersStamm.Faktor
                                newLstBeschRow.Gültigab1 = notefreibetragab
                                newLstBeschRow.Kifrei1 = PersStamm.Kinderfreibetrag
                                newLstBeschRow.Kifreiab1 = notefreibetragab
                                newLstBeschRow.Kirche1 = Kirch
                                newLstBeschRow.Kircheab1 = notefreibetragab
                                newLstBeschRow.JFrei1 = JFr
                                newLstBeschRow.JFreiab1 = notefreibetragab
                                newLstBeschRow.JHinzu1 = JZv
                                newLstBeschRow.JHinzuab1 = notefreibetragab
                                ' Giltvon and Giltbis span the row's validity within the year. The
                                ' update branch on later runs rewrites Giltbis but never Giltvon,
                                ' so the start date stays as set here.
                                newLstBeschRow.Giltvon = notefreibetragab
                                newLstBeschRow.Giltbis = notegültigbis

                                Test1DataSet.LstBesch.Rows.Add(newLstBeschRow)
                            Else
                                ' Every LstBesch row of this person is visited here, whatever its
                                ' year, and Giltbis is updated on each of them. When no exit is
                                ' recorded, a row gets 31 December of its own Jahr. When an exit
                                ' date exists, it is written only to the row of the exit year, and
                                ' rows of other years are left as they are. Changes below are
                                ' recorded only in the row of the run year.
                                For Each lstBeschRow As Test1DataSet.LstBeschRow In Test1DataSet.LstBesch.Rows
                                    If lstBeschRow.Persnr = PersStamm.PersNummer Then
                                        If IsDate(PersStamm.Austritt) = True Then
                                            Dim test As Date
                                            test = CDate(PersStamm.Austritt)
                                            If test.Year = lstBeschRow.Jahr Then
                                                lstBeschRow.Giltbis = test
                                            End If
                                        Else
                                            lstBeschRow.Giltbis = New DateTime(lstBeschRow.Jahr, 12, 31)
                                        End If
                                        If lstBeschRow.Jahr <> AbrechnungDateTimePicker.Value.Year Then Continue For
                                        testiststkl1 = lstBeschRow.Stkl1
                                        testsollstkl1 = PersStamm.Steuerklasse
                                        testiststkl2 = lstBeschRow.Stkl2
                                        testsollstkl2 = PersStamm.Steuerklasse
                                        testiststkl3 = lstBeschRow.Stkl3
                                        testsollstkl3 = PersStamm.Steuerklasse
                                        testiststkl4 = lstBeschRow.Stkl4
                                        testsollstkl4 = PersStamm.Steuerklasse
                                        ' Tax class changes are kept as a history of up to four
                                        ' slots, each with class, factor and start date. Slots are
                                        ' filled in order and the current class is compared with
                                        ' the last slot in use. Example: slot 1 = 1, slot 2 = 99,
                                        ' master class now 3 gives slot 2 = 3 from the first of
                                        ' the settlement month; next month, still 3, no branch
                                        ' matches and nothing changes. Once slot 4 is in use,
                                        ' further changes are not recorded.
                                        If testiststkl1 <> testsollstkl1 And testiststkl2 = 99 Then
                                            lstBeschRow.Stkl2 = PersStamm.Steuerklasse
                                            lstBeschRow.Faktor2 = PersStamm.Faktor
                                            lstBeschRow.Gültigab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testiststkl2 <> 99 And testiststkl2 <> testsollstkl2 And testiststkl3 = 99 Then
                                            lstBeschRow.Stkl3 = PersStamm.Steuerklasse
                                            lstBeschRow.Faktor3 = PersStamm.Faktor
                                            lstBeschRow.Gültigab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testiststkl3 <> 99 And testiststkl3 <> testsollstkl3 And testiststkl4 = 99 Then
                                            lstBeschRow.Stkl4 = PersStamm.Steuerklasse
                                            lstBeschRow.Faktor4 = PersStamm.Faktor
                                            lstBeschRow.Gültigab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        End If
                                        ' Only for tax class 4 is the factor tracked on its own.
                                        ' The factor slots are read after the class step above, so
                                        ' when that step has just opened a slot, it already holds
                                        ' the current factor and this step finds nothing to add.
                                        ' Otherwise a differing factor opens the next slot whose
                                        ' factor is 99 and writes class 4 and the new factor
                                        ' there. Example: slot 1 factor 0.95, slot 2 factor 99,
                                        ' master factor 0.9 gives slot 2 = class 4, factor 0.9.
                                        If PersStamm.Steuerklasse = 4 Then
                                            testistfktr1 = lstBeschRow.Faktor1
                                            testsollfktr1 = PersStamm.Faktor
                                            testistfktr2 = lstBeschRow.Faktor2
                                            testsollfktr2 = PersStamm.Faktor
                                            testistfktr3 = lstBeschRow.Faktor3
                                            testsollfktr3 = PersStamm.Faktor
                                            testistfktr4 = lstBeschRow.Faktor4
                                            testsollfktr4 = PersStamm.Faktor
                                            If testistfktr1 <> testsollfktr1 And testistfktr2 = 99 Then
                                                lstBeschRow.Stkl2 = PersStamm.Steuerklasse
                                                lstBeschRow.Faktor2 = PersStamm.Faktor
                                                lstBeschRow.Gültigab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                            ElseIf testistfktr2 <> 99 And testistfktr2 <> testsollfktr2 And testistfktr3 = 99 Then
                                                lstBeschRow.Stkl3 = PersStamm.Steuerklasse
                                                lstBeschRow.Faktor3 = PersStamm.Faktor
                                                lstBeschRow.Gültigab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                            ElseIf testistfktr3 <> 99 And testistfktr3 <> testsollfktr3 And testistfktr4 = 99 Then
                                                lstBeschRow.Stkl4 = PersStamm.Steuerklasse
                                                lstBeschRow.Faktor4 = PersStamm.Faktor
                                                lstBeschRow.Gültigab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                            End If
                                        End If
                                        ' Child allowance uses the same four-slot pattern as the
                                        ' tax class, with 99 marking a free slot, and only the
                                        ' amount and its start date are written. Example: slot 1 =
                                        ' 1.0, slot 2 = 99, master now 1.5 gives slot 2 = 1.5 from
                                        ' the first of the settlement month.
                                        Dim testistkfrei1, testsollkfrei1, testistkfrei2, testsollkfrei2, testistkfrei3, testsollkfrei3, testistkfrei4, testsollkfrei4 As Double
                                        testistkfrei1 = lstBeschRow.Kifrei1
                                        testsollkfrei1 = PersStamm.Kinderfreibetrag
                                        testistkfrei2 = lstBeschRow.Kifrei2
                                        testsollkfrei2 = PersStamm.Kinderfreibetrag
                                        testistkfrei3 = lstBeschRow.Kifrei3
                                        testsollkfrei3 = PersStamm.Kinderfreibetrag
                                        testistkfrei4 = lstBeschRow.Kifrei4
                                        testsollkfrei4 = PersStamm.Kinderfreibetrag
                                        If testistkfrei1 <> testsollkfrei1 And testistkfrei2 = 99 Then
                                            lstBeschRow.Kifrei2 = PersStamm.Kinderfreibetrag
                                            lstBeschRow.Kifreiab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistkfrei2 <> 99 And testistkfrei2 <> testsollkfrei2 And testistkfrei3 = 99 Then
                                            lstBeschRow.Kifrei3 = PersStamm.Kinderfreibetrag
                                            lstBeschRow.Kifreiab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistkfrei3 <> 99 And testistkfrei3 <> testsollkfrei3 And testistkfrei4 = 99 Then
                                            lstBeschRow.Kifrei4 = PersStamm.Kinderfreibetrag
                                            lstBeschRow.Kifreiab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        End If
                                        ' Annual allowance slots compare against JFr and mark a
                                        ' free slot with -1 instead of 99, so a stored allowance
                                        ' of 0 counts as a used slot. Example: slot 1 = 0, slot 2
                                        ' = -1, master JFreibetrag now 600 gives slot 2 = 600. If
                                        ' the master value later turns negative, JFr drops to 0
                                        ' and the next slot records 0.
                                        Dim testistJfrei1, testsollJfrei1, testistJfrei2, testsollJfrei2, testistJfrei3, testsollJfrei3, testistJfrei4, testsollJfrei4 As Double
                                        testistJfrei1 = lstBeschRow.JFrei1
                                        testsollJfrei1 = JFr
                                        testistJfrei2 = lstBeschRow.JFrei2
                                        testsollJfrei2 = JFr
                                        testistJfrei3 = lstBeschRow.JFrei3
                                        testsollJfrei3 = JFr
                                        testistJfrei4 = lstBeschRow.JFrei4
                                        testsollJfrei4 = JFr
                                        If testistJfrei1 <> testsollJfrei1 And testistJfrei2 = -1 Then
                                            lstBeschRow.JFrei2 = JFr
                                            lstBeschRow.JFreiab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistJfrei2 <> -1 And testistJfrei2 <> testsollJfrei2 And testistJfrei3 = -1 Then
                                            lstBeschRow.JFrei3 = JFr
                                            lstBeschRow.JFreiab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistJfrei3 <> -1 And testistJfrei3 <> testsollJfrei3 And testistJfrei4 = -1 Then
                                            lstBeschRow.JFrei4 = JFr
                                            lstBeschRow.JFreiab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        End If

                                        ' The addition JZv has its own four slots with the same -1
                                        ' marker, independent of the allowance slots, so a sign
                                        ' change of JFreibetrag writes into both groups in the
                                        ' same run: going from 600 to −300 records 0 in the
                                        ' allowance slots and 300 in the addition slots.
                                        Dim testistJHinzu1, testsollJHinzu1, testistJHinzu2, testsollJHinzu2, testistJHinzu3, testsollJHinzu3, testistJHinzu4, testsollJHinzu4 As Double
                                        testistJHinzu1 = lstBeschRow.JHinzu1
                                        testsollJHinzu1 = JZv
                                        testistJHinzu2 = lstBeschRow.JHinzu2
                                        testsollJHinzu2 = JZv
                                        testistJHinzu3 = lstBeschRow.JHinzu3
                                        testsollJHinzu3 = JZv
                                        testistJHinzu4 = lstBeschRow.JHinzu4
                                        testsollJHinzu4 = JZv
                                        If testistJHinzu1 <> testsollJHinzu1 And testistJHinzu2 = -1 Then
                                            lstBeschRow.JHinzu2 = JZv
                                            lstBeschRow.JHinzuab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistJHinzu2 <> -1 And testistJHinzu2 <> testsollJHinzu2 And testistJHinzu3 = -1 Then
                                            lstBeschRow.JHinzu3 = JZv
                                            lstBeschRow.JHinzuab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf testistJHinzu3 <> -1 And testistJHinzu3 <> testsollJHinzu3 And testistJHinzu4 = -1 Then
                                            lstBeschRow.JHinzu4 = JZv
                                            lstBeschRow.JHinzuab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        End If

                                        ' The church entry compares the joined code Kirch with the
                                        ' slots and uses "oo" as the free marker. The comparison
                                        ' is on strings, so "rkev" and "evrk" count as different
                                        ' entries.
                                        If lstBeschRow.Kirche1 <> Kirch And lstBeschRow.Kirche2 = "oo" Then
                                            lstBeschRow.Kirche2 = Kirch
                                            lstBeschRow.Kircheab2 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf lstBeschRow.Kirche2 <> "oo" And lstBeschRow.Kirche2 <> Kirch And lstBeschRow.Kirche3 = "oo" Then
                                            lstBeschRow.Kirche3 = Kirch
                                            lstBeschRow.Kircheab3 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        ElseIf lstBeschRow.Kirche3 <> "oo" And lstBeschRow.Kirche3 <> Kirch And lstBeschRow.Kirche4 = "oo" Then
                                            lstBeschRow.Kirche4 = Kirch
                                            lstBeschRow.Kircheab4 = New DateTime(AbrechnungDateTimePicker.Value.Year, AbrechnungDateTimePicker.Value.Month, 1)
                                        End If

                                    End If
                                Next
                            End If
                            ' echtabrechnung is a form-level flag passed to rechne.abrechnung. It
                            ' is set before each employee's call and cleared only after the whole
                            ' settlement, in the cleanup after the Try.
                            echtabrechnung = True
                            ' nMonate counts month boundaries between birth date and picker value,
                            ' not completed months, and nyears is that count divided by 12 and
                            ' floored: 287 gives 23.9, floored to 23. Exactly 276 boundaries
                            ' (23·12) with a birth day after the 1st counts as 22, so born on the
                            ' 15th gives 22 while born on the 1st gives 23. nyears decides further
                            ' down whether PVZuschlag is taken from master data.
                            Dim nMonate, nTag As Integer
                            nMonate = DateDiff(DateInterval.Month, PersStamm.Geburtsdatum, AbrechnungDateTimePicker.Value)
                            nTag = DatePart(DateInterval.Day, PersStamm.Geburtsdatum)
                            nyears = Math.Floor(nMonate / 12)
                            If nyears = 23 AndAlso nMonate = 23 * 12 And nTag > 1 Then
                                nyears = nyears - 1
                            End If
                            ' rechne.abrechnung runs after rechne.index, nyears and echtabrechnung
                            ' have all been assigned for this employee. Every rechne value read
                            ' below is taken after this call, so the rows receive the results of
                            ' this call.
                            rechne.abrechnung(echtabrechnung)
                            ' Company fields come from dictionaries keyed by Firmennummer and
                            ' health-insurer fields from dictionaries keyed by KKnummer; these
                            ' lookups assume every employee's company and insurer numbers are
                            ' present. Bnachweis copies address and number fields from the
                            ' Lohnkonto row, or the other way round, rather than looking them up
                            ' twice, so both rows carry the same values.
                            newLohnkontoRow.Firmennummer = PersStamm.Firmennummer
                            newLohnkontoRow.Firmenstrasse = dicFaStrasse.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.FirmenPLZ = dicFaPLZ.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.FirmenOrt = dicFaOrt.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.FirmenTelefon = dicFaTelefon.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.FirmenFax = dicFaFax.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.FirmenMail = dicFaMail.Item(PersStamm.Firmennummer)
                            newBnachweisRow.Firmennummer = PersStamm.Firmennummer
                            newBnachweisRow.Firmenstrasse = newLohnkontoRow.Firmenstrasse
                            newBnachweisRow.FirmenPLZ = newLohnkontoRow.FirmenPLZ
                            newBnachweisRow.FirmenOrt = newLohnkontoRow.FirmenOrt
                            newBnachweisRow.Stnummer = dicFaStnummer.Item(PersStamm.Firmennummer)
                            newBnachweisRow.Betriebsnummer = dicFaBetrnummer.Item(PersStamm.Firmennummer)
                            newBnachweisRow.KKZusatz = dicKKZusatz.Item(PersStamm.KKnummer)
                            newBnachweisRow.KKStrasse = dicKKStrasse.Item(PersStamm.KKnummer)
                            newBnachweisRow.KKPLZ = dicKKPlz.Item(PersStamm.KKnummer)
                            newBnachweisRow.KKOrt = dicKKOrt.Item(PersStamm.KKnummer)
                            newBnachweisRow.KKBetriebsnummer = dicKKBetrnummer.Item(PersStamm.KKnummer)
                            newLohnkontoRow.KKBetriebsnummer = newBnachweisRow.KKBetriebsnummer
                            newLohnkontoRow.Betriebsnummer = newBnachweisRow.Betriebsnummer
                            newLohnkontoRow.Persnr = PersStamm.PersNummer
                            newBnachweisRow.Persnr = PersStamm.PersNummer
                            ' Jahr is the settlement year, Monat the full month name in the
                            ' current culture, unlike the three-letter form in the backup name,
                            ' and AMT the month as a number from 1 to 12 for the mapping below.
                            ' Bnachweis takes year and month name from the Lohnkonto row.
                            newLohnkontoRow.Jahr = AbrechnungDateTimePicker.Value.Year
                            newBnachweisRow.Jahr = newLohnkontoRow.Jahr
                            newLohnkontoRow.Monat = MonthName(AbrechnungDateTimePicker.Value.Month, False)
                            newLohnkontoRow.AMT = AbrechnungDateTimePicker.Value.Month
                            newBnachweisRow.Monat = newLohnkontoRow.Monat
                            ' LstAnmeldung follows the company's filing setting: "1/4 jährlich"
                            ' maps months 1–3 to 41, 4–6 to 42, 7–9 to 43 and 10–12 to 44;
                            ' "monatlich" uses the month number itself; any other setting gives
                            ' 19. Example: a company with "1/4 jährlich" settled in month 8 gets
                            ' 43. The comparisons are on exact strings, so a setting stored with
                            ' other spelling or spacing falls into the 19 case.
                            Dim LstAnmeldung As String = dicLstAn(PersStamm.Firmennummer)
                            If LstAnmeldung = "1/4 jährlich" Then
                                If newLohnkontoRow.AMT = 1 Or newLohnkontoRow.AMT = 2 Or newLohnkontoRow.AMT = 3 Then
                                    newLohnkontoRow.LstAnmeldung = 41
                                    newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                                ElseIf newLohnkontoRow.AMT = 4 Or newLohnkontoRow.AMT = 5 Or newLohnkontoRow.AMT = 6 Then
                                    newLohnkontoRow.LstAnmeldung = 42
                                    newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                                ElseIf newLohnkontoRow.AMT = 7 Or newLohnkontoRow.AMT = 8 Or newLohnkontoRow.AMT = 9 Then
                                    newLohnkontoRow.LstAnmeldung = 43
                                    newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                                Else
                                    newLohnkontoRow.LstAnmeldung = 44
                                    newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                                End If
                            ElseIf LstAnmeldung = "monatlich" Then
                                newLohnkontoRow.LstAnmeldung = newLohnkontoRow.AMT
                                newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                            Else
                                newLohnkontoRow.LstAnmeldung = 19
                                newBnachweisRow.LstAnmeldung = newLohnkontoRow.LstAnmeldung
                            End If
                            ' Vacation is deducted only for employees with UrlAnspruch above zero.
                            ' Fehlzeiten rows are matched by personnel number, full month name and
                            ' year, and every column of a matching row is scanned: a cell reading
                            ' "U" counts one day and "UH" half a day, case-insensitively. Example:
                            ' 3 "U" cells and 2 "uh" cells reduce Resturlaub by 3 + 1 = 4.
                            If PersStamm.UrlAnspruch > 0 Then
                                Dim Monat As String = MonthName(AbrechnungDateTimePicker.Value.Month, False)
                                Dim Jahr As String = AbrechnungDateTimePicker.Value.Year.ToString
                                For Each fz As Test1DataSet.FehlzeitenRow In Test1DataSet.Fehlzeiten.Rows
                                    If fz.Persnr = PersStamm.PersNummer And fz.Monat = Monat And fz.Jahr = CInt(Jahr) Then
                                        Dim zelle As String
                                        Dim Urlaub, UnbezahlterUrlaub As Double
                                        Urlaub = 0
                                        UnbezahlterUrlaub = 0
                                        For Each column As DataColumn In Test1DataSet.Fehlzeiten.Columns
                                            zelle = fz.Item(column).ToString
                                            If zelle.ToUpper = "U" Then
                                                Urlaub = Urlaub + 1
                                            ElseIf zelle.ToUpper = "UH" Then
                                                UnbezahlterUrlaub = UnbezahlterUrlaub + 1
                                            End If
                                        Next
                                        ' Resturlaub is changed on the Personalstamm row itself,
                                        ' so the deduction stays in master data and a second real
                                        ' run for the same month deducts the same days again. It
                                        ' happens before Resturlaub is copied into the Lohnkonto
                                        ' row, which therefore shows the balance after this month.
                                        PersStamm.Resturlaub = PersStamm.Resturlaub - Urlaub - (UnbezahlterUrlaub / 2)
                                    End If
                                Next
                            End If
                            ' From here master data are copied one to one into the Lohnkonto row.
                            ' Several of these fields, such as Sonntag, Feiertag, Nacht,
                            ' Sachbezug, FahrgeldFrei and Mutterschutz, are read back from the row
                            ' in the Gesamtbrutto formula below, so these copies must come before
                            ' it.
                            newLohnkontoRow.Vorname = PersStamm.Vorname
                            newLohnkontoRow.Nachname = PersStamm.Nachname
                            newLohnkontoRow.Strasse = PersStamm.Strasse
                            newLohnkontoRow.PLZ = PersStamm.PLZ
                            newLohnkontoRow.Ort = PersStamm.Ort
                            newLohnkontoRow.Versnr = PersStamm.Versnr
                            newLohnkontoRow.SteuerID = PersStamm.SteuerID
                            newLohnkontoRow.Bankname = PersStamm.Bankname
                            newLohnkontoRow.Iban = PersStamm.Iban
                            newLohnkontoRow.KKName = dicKK.Item(PersStamm.KKnummer)
                            newLohnkontoRow.Firmenname = dic.Item(PersStamm.Firmennummer)
                            newBnachweisRow.Firmenname = newLohnkontoRow.Firmenname
                            newBnachweisRow.KKName = newLohnkontoRow.KKName
                            newLohnkontoRow.Geburtsdatum = PersStamm.Geburtsdatum
                            newLohnkontoRow.Geburtsname = PersStamm.Geburtsname
                            newLohnkontoRow.Titel = PersStamm.Titel
                            newLohnkontoRow.Geschlecht = PersStamm.Geschlecht
                            newLohnkontoRow.EntfKM = PersStamm.EntfKM
                            newLohnkontoRow.eTin = PersStamm.eTin
                            newLohnkontoRow.Beruf = PersStamm.Beruf
                            newLohnkontoRow.BIC = PersStamm.BIC
                            newLohnkontoRow.StrasseBO = PersStamm.StrasseBO
                            newLohnkontoRow.PLZBO = PersStamm.PLZBO
                            newLohnkontoRow.OrtBO = PersStamm.OrtBO
                            newLohnkontoRow.Taetigkeit = PersStamm.Taetigkeit
                            newLohnkontoRow.Staat = PersStamm.Staat
                            newLohnkontoRow.Eintritt = PersStamm.Eintritt
                            newLohnkontoRow.Austritt = PersStamm.Austritt
                            newLohnkontoRow.UrlAnspruch = PersStamm.UrlAnspruch
                            newLohnkontoRow.Resturlaub = PersStamm.Resturlaub
                            newLohnkontoRow.Steuerklasse = PersStamm.Steuerklasse
                            newLohnkontoRow.Kinderfreibetrag = PersStamm.Kinderfreibetrag
                            newLohnkontoRow.Faktor = PersStamm.Faktor
                            newLohnkontoRow.Konfession = PersStamm.Konfession
                            newLohnkontoRow.KonfessionEhe = PersStamm.KonfessionEhe
                            newLohnkontoRow.Kirchensteuer = PersStamm.Kirchensteuer
                            newLohnkontoRow.MFreibetrag = PersStamm.MFreibetrag
                            newLohnkontoRow.JFreibetrag = PersStamm.JFreibetrag
                            newLohnkontoRow.BgruppeKV = PersStamm.BgruppeKV
                            newLohnkontoRow.BgruppeRV = PersStamm.BgruppeRV
                            newLohnkontoRow.BgruppeAV = PersStamm.BgruppeAV
                            newLohnkontoRow.BgruppePV = PersStamm.BgruppePV
                            newLohnkontoRow.Persgruppe = PersStamm.Persgruppe
                            newLohnkontoRow.PrivateKV = PersStamm.PrivateKV
                            newLohnkontoRow.PrivatePV = PersStamm.PrivatePV
                            newLohnkontoRow.AGZuschuss = PersStamm.AGZuschuss
                            newLohnkontoRow.BasisPrivateKV = PersStamm.BasisPrivateKV
                            newLohnkontoRow.BasisPrivatePV = PersStamm.BasisPrivatePV
                            ' PVZuschlag from master data is kept only when nyears is 23 or more;
                            ' a younger employee's row gets False whatever the master flag says.
                            If nyears >= 23 Then
                                newLohnkontoRow.PVZuschlag = PersStamm.PVZuschlag
                            Else
                                newLohnkontoRow.PVZuschlag = False
                            End If
                            newLohnkontoRow.PVSachsen = PersStamm.PVSachsen
                            newLohnkontoRow.BBGOst = PersStamm.BBGOst
                            newBnachweisRow.BBGOst = PersStamm.BBGOst
                            newLohnkontoRow.Gleitzone = PersStamm.Gleitzone
                            newLohnkontoRow.GleitzoneRV = PersStamm.GleitzoneRV
                            newLohnkontoRow.GleitzoneBesitz = PersStamm.GleitzoneBesitz
                            newLohnkontoRow.UgbZAG = PersStamm.UgbZAG
                            newLohnkontoRow.Minijob = PersStamm.Minijob
                            newLohnkontoRow.Pausteuer = PersStamm.Pausteuer
                            newLohnkontoRow.Mehrfach = PersStamm.Mehrfach
                            newLohnkontoRow.Gering = PersStamm.Gering
                            newLohnkontoRow.KeineInso = PersStamm.KeineInso
                            newLohnkontoRow.AKBremen = PersStamm.AKBremen
                            newLohnkontoRow.AKSaar = PersStamm.AKSaar
                            newLohnkontoRow.Steuertage = PersStamm.Steuertage
                            newLohnkontoRow.SVTage = PersStamm.SVTage
                            newLohnkontoRow.WoeAZ = PersStamm.WoeAZ
                            newLohnkontoRow.AnzahlU = PersStamm.AnzU
                            newLohnkontoRow.Gehalt = PersStamm.Gehalt
                            newLohnkontoRow.StdlStunden = PersStamm.StdlStunden
                            newLohnkontoRow.StdlFaktor = PersStamm.StdlFaktor
                            ' For the Stdl, Üzeit, Samstag, Sonntag, Feiertag, Nacht and LFZ
                            ' groups, the hours, factors and percentages come from master data
                            ' while the amounts come from rechne, so the row records the master
                            ' inputs next to the amounts rechne returned.
                            newLohnkontoRow.StdlBetrag = rechne.Stundenlohn
                            newLohnkontoRow.ÜzeitStd = PersStamm.ÜzeitStd
                            newLohnkontoRow.ÜzeitFaktor = PersStamm.ÜzeitFaktor
                            newLohnkontoRow.ÜzeitBetrag = rechne.Überstd
                            newLohnkontoRow.ÜzeitZStd = PersStamm.ÜzeitZStd
                            newLohnkontoRow.ÜzeitZFaktor = PersStamm.ÜzeitZFaktor
                            newLohnkontoRow.ÜzeitZProzent = PersStamm.ÜzeitZProzent
                            newLohnkontoRow.ÜzeitZBetrag = rechne.ÜberstdZ
                            newLohnkontoRow.SamstagStd = PersStamm.SamstagStd
                            newLohnkontoRow.SamstagFaktor = PersStamm.SamstagFaktor
                            newLohnkontoRow.SamstagProzent = PersStamm.SamstagProzent
                            newLohnkontoRow.SamstagBetrag = rechne.Samstag
                            newLohnkontoRow.SonntagStd = PersStamm.SonntagStd
                            newLohnkontoRow.SonntagFaktor = PersStamm.SonntagFaktor
                            newLohnkontoRow.SonntagProzent = PersStamm.SonntagProzent
                            newLohnkontoRow.SonntagBetrag = rechne.Sonntag
                            newLohnkontoRow.Sonntag1Std = PersStamm.Sonntag1Std
                            newLohnkontoRow.Sonntag1Faktor = PersStamm.Sonntag1Faktor
                            newLohnkontoRow.Sonntag1Prozent = PersStamm.Sonntag1Prozent
                            newLohnkontoRow.Sonntag1Betrag = rechne.Sonntag1
                            newLohnkontoRow.FeiertagStd = PersStamm.FeiertagStd
                            newLohnkontoRow.FeiertagFaktor = PersStamm.FeiertagFaktor
                            newLohnkontoRow.FeiertagProzent = PersStamm.FeiertagProzent
                            newLohnkontoRow.FeiertagBetrag = rechne.Feiertag
                            newLohnkontoRow.Feiertag1Std = PersStamm.Feiertag1Std
                            newLohnkontoRow.Feiertag1Faktor = PersStamm.Feiertag1Faktor
                            newLohnkontoRow.Feiertag1Prozent = PersStamm.Feiertag1Prozent
                            newLohnkontoRow.Feiertag1Betrag = rechne.Feiertag1
                            newLohnkontoRow.NachtStd = PersStamm.NachtStd
                            newLohnkontoRow.NachtFaktor = PersStamm.NachtFaktor
                            newLohnkontoRow.NachtProzent = PersStamm.NachtProzent
                            newLohnkontoRow.NachtBetrag = rechne.Nacht
                            newLohnkontoRow.Nacht1Std = PersStamm.Nacht1Std
                            newLohnkontoRow.Nacht1Faktor = PersStamm.Nacht1Faktor
                            newLohnkontoRow.Nacht1Prozent = PersStamm.Nacht1Prozent
                            newLohnkontoRow.Nacht1Betrag = rechne.Nacht1
                            newLohnkontoRow.LFZUrlaubStd = PersStamm.LFZUrlaubStd
                            newLohnkontoRow.LFZUrlaubFaktor = PersStamm.LFZUrlaubFaktor
                            newLohnkontoRow.LFZUrlaubBetrag = rechne.LFZUrlaub
                            newLohnkontoRow.LFZKrankStd = PersStamm.LFZKrankStd
                            newLohnkontoRow.LFZKrankFaktor = PersStamm.LFZKrankFaktor
                            newLohnkontoRow.LFZKrankBetrag = rechne.LFZKrank
                            newLohnkontoRow.LFZFeiertagStd = PersStamm.LFZFeiertagStd
                            newLohnkontoRow.LFZFeiertagFaktor = PersStamm.LFZFeiertagFaktor
                            newLohnkontoRow.LFZFeiertagBetrag = rechne.LFZFeiertag
                            newLohnkontoRow.Zulage = PersStamm.Zulage
                            newLohnkontoRow.Provision = PersStamm.Provision
                            newLohnkontoRow.Fiwagen = PersStamm.Firmenwagen
                            newLohnkontoRow.KmVerst = PersStamm.KmVersteuerung
                            newLohnkontoRow.Sachbezug = PersStamm.Sachbezug
                            newLohnkontoRow.LFZUrlaub = PersStamm.LFZUrlaub
                            newLohnkontoRow.LFZKrank = PersStamm.LFZKrank
                            newLohnkontoRow.LFZFeiertag = PersStamm.LFZFeiertag
                            newLohnkontoRow.Einmalbezug = PersStamm.Einmalbezug
                            newLohnkontoRow.Urlgeld = PersStamm.Urlgeld
                            newLohnkontoRow.Weihngeld = PersStamm.Weihngeld
                            newLohnkontoRow.Urlabgeltung = PersStamm.Urlabgeltung
                            newLohnkontoRow.SachbezugEinmal = PersStamm.SachbezugEinmal
                            newLohnkontoRow.Abfindung = PersStamm.Abfindung
                            newLohnkontoRow.Jubiläum = PersStamm.Jubiläum
                            ' Nettolfd and Nettoeinmal are rechne results, not master values; the
                            ' same two values appear again in the tax grosses below and in
                            ' NettobruttoLfd and NettobruttoEin.
                            newLohnkontoRow.Nettolfd = rechne.nettolfd
                            newLohnkontoRow.Nettoeinmal = rechne.nettoeinmal
                            newLohnkontoRow.VWLAG = PersStamm.VWLAG
                            newLohnkontoRow.VWLAN = PersStamm.VWLAN
                            newLohnkontoRow.Pension = PersStamm.Pension
                            newLohnkontoRow.Nettoein = PersStamm.Nettoein
                            newLohnkontoRow.Nettoaus = PersStamm.Nettoaus
                            newLohnkontoRow.Sonntag = PersStamm.Sonntag
                            newLohnkontoRow.Feiertag = PersStamm.Feiertag
                            newLohnkontoRow.Nacht = PersStamm.Nacht
                            newLohnkontoRow.Samstag = PersStamm.Samstag
                            newLohnkontoRow.FahrgeldFrei = PersStamm.FahrgeldFrei
                            newLohnkontoRow.FahrgeldPfl = PersStamm.FahrgeldPfl
                            newLohnkontoRow.FahrgeldPVAG = PersStamm.FahrgeldPVAG
                            newLohnkontoRow.FahrgeldPVAN = PersStamm.FahrgeldPVAN
                            newLohnkontoRow.JobTicketFrei = PersStamm.JobTicketFrei
                            newLohnkontoRow.JobTicketPfl = PersStamm.JobTicketPfl
                            newLohnkontoRow.JobTicketPVAG = PersStamm.JobTicketPVAG
                            newLohnkontoRow.JobTicketPVAN = PersStamm.JobTicketPVAN
                            newLohnkontoRow.Mutterschutz = PersStamm.Mutterschutz
                            newLohnkontoRow.Haushalt = PersStamm.Haushalt
                            newLohnkontoRow.Verpflegung = PersStamm.Verpflegung
                            newLohnkontoRow.AushilfePVAG = PersStamm.AushilfePVAG
                            newLohnkontoRow.AushilfePVAN = PersStamm.AushilfePVAN
                            newLohnkontoRow.ErhBeihilfePVAG = PersStamm.ErhBeihilfePVAG
                            newLohnkontoRow.ErhBeihilfePVAN = PersStamm.ErhBeihilfePVAN
                            newLohnkontoRow.Üleiter = PersStamm.Üleiter
                            newLohnkontoRow.ZahlungSTSVFrei = PersStamm.ZahlungSTSVFrei
                            newLohnkontoRow.SachbezugFrei = PersStamm.SachbezugFrei
                            newLohnkontoRow.Versorgungsbezug = PersStamm.Versorgungsbezug
                            newLohnkontoRow.SVBruttoVB = PersStamm.SVBruttoVB
                            newLohnkontoRow.Erstbezugsjahr = PersStamm.Erstbezugsjahr
                            newLohnkontoRow.Vbezerstjahr = PersStamm.Vbezerstjahr
                            newLohnkontoRow.Sonsterstjahr = PersStamm.Sonsterstjahr
                            newLohnkontoRow.AbfindungEinmal = PersStamm.AbfindungEinmal
                            newLohnkontoRow.Sterbegeld = PersStamm.Sterbegeld
                            newLohnkontoRow.SonstVB = PersStamm.SonstVB
                            newLohnkontoRow.AbfindungVB = PersStamm.AbfindungVB
                            newLohnkontoRow.JubiläumVB = PersStamm.JubiläumVB
                            newLohnkontoRow.KKnummer = PersStamm.KKnummer
                            newBnachweisRow.KKnummer = PersStamm.KKnummer
                            newLohnkontoRow.ZulageBAV = PersStamm.ZulageBAV
                            newLohnkontoRow.PensionEin = PersStamm.PensionEin
                            newLohnkontoRow.DVlfd = PersStamm.DVlfd
                            newLohnkontoRow.DVeinmal = PersStamm.DVeinmal
                            newLohnkontoRow.DVPVAGlfd = PersStamm.DVPVAGlfd
                            newLohnkontoRow.DVPVAGEin = PersStamm.DVPVAGEin
                            newLohnkontoRow.DVPVANlfd = PersStamm.DVPVANlfd
                            newLohnkontoRow.DVPVANEin = PersStamm.DVPVANEin
                            newLohnkontoRow.Energie = PersStamm.Energie
                            newLohnkontoRow.Inflation = PersStamm.Inflation
                            newBnachweisRow.Energie = PersStamm.Energie
                            newLohnkontoRow.KUGAGZusch = PersStamm.KUGAGZusch
                            newLohnkontoRow.KUGAusfallStd = PersStamm.KUGAusfallStd
                            newLohnkontoRow.KUGGeld = PersStamm.KUGGeld
                            newLohnkontoRow.KUGIstentgelt = PersStamm.KUGIstentgelt
                            newLohnkontoRow.KUGIstLstgSatz = PersStamm.KUGIstLstgSatz
                            newLohnkontoRow.KUGKrankStd = PersStamm.KUGKrankStd
                            newLohnkontoRow.KUGLstgSatz = PersStamm.KUGLstgSatz
                            newLohnkontoRow.KUGSollentgelt = PersStamm.KUGSollentgelt
                            newLohnkontoRow.KUGSollLstgSatz = PersStamm.KUGSollLstgSatz
                            newLohnkontoRow.KUGFeiertag = PersStamm.KUGFeiertag
                            newLohnkontoRow.KUGKrankengeld = PersStamm.KUGKrankengeld
                            newLohnkontoRow.KUGKrkgeldStd = PersStamm.KUGKrkgeldStd
                            ' Steuerbrutto holds exactly the terms of SteuerbruttoLfd,
                            ' SteuerbruttoEin and SteuerbruttoMehr below, so the total equals the
                            ' sum of the three parts. A term added to or removed from one part has
                            ' to be changed here as well, or total and parts disagree. Pension,
                            ' PensionEin and the DV amounts are subtracted, and Samstag appears
                            ' twice, once from master data and once from rechne.
                            newLohnkontoRow.Steuerbrutto = PersStamm.Gehalt + rechne.nettolfd + PersStamm.Einmalbezug + PersStamm.Abfindung + PersStamm.Samstag + PersStamm.Jubiläum + rechne.nettoeinmal + PersStamm.AbfindungEinmal + PersStamm.VWLAG + rechne.Stundenlohn + rechne.Samstag + rechne.Überstd + rechne.ÜberstdZ + PersStamm.Urlgeld + PersStamm.Weihngeld + PersStamm.Sachbezug + PersStamm.Zulage + PersStamm.Provision - PersStamm.Pension + PersStamm.FahrgeldPfl + PersStamm.JobTicketPfl + PersStamm.SachbezugEinmal + PersStamm.Urlabgeltung + PersStamm.LFZUrlaub + PersStamm.LFZKrank + PersStamm.LFZFeiertag + rechne.LFZUrlaub + rechne.LFZKrank + rechne.LFZFeiertag + PersStamm.Firmenwagen + PersStamm.KmVersteuerung + PersStamm.KUGFeiertag + PersStamm.ZulageBAV - PersStamm.DVlfd - PersStamm.DVPVAGlfd - PersStamm.DVPVANlfd - PersStamm.PensionEin - PersStamm.DVeinmal - PersStamm.DVPVAGEin - PersStamm.DVPVANEin + PersStamm.Energie
                            newLohnkontoRow.SteuerbruttoLfd = PersStamm.Gehalt + rechne.nettolfd + PersStamm.VWLAG + PersStamm.Sachbezug + PersStamm.Zulage + PersStamm.Provision - PersStamm.Pension + rechne.Stundenlohn + rechne.Überstd + rechne.ÜberstdZ + PersStamm.FahrgeldPfl + PersStamm.JobTicketPfl + PersStamm.LFZUrlaub + PersStamm.LFZKrank + PersStamm.LFZFeiertag + rechne.LFZUrlaub + rechne.LFZKrank + rechne.LFZFeiertag + PersStamm.Firmenwagen + PersStamm.KmVersteuerung + PersStamm.Samstag + rechne.Samstag + PersStamm.KUGFeiertag + PersStamm.ZulageBAV - PersStamm.DVlfd - PersStamm.DVPVAGlfd - PersStamm.DVPVANlfd
                            newLohnkontoRow.SteuerbruttoEin = PersStamm.Einmalbezug + PersStamm.AbfindungEinmal + rechne.nettoeinmal + PersStamm.Urlgeld + PersStamm.Weihngeld + PersStamm.SachbezugEinmal + PersStamm.Urlabgeltung - PersStamm.PensionEin - PersStamm.DVeinmal - PersStamm.DVPVAGEin - PersStamm.DVPVANEin + PersStamm.Energie
                            ' The Mehr part holds only Abfindung and Jubiläum; AbfindungEinmal
                            ' belongs to the Ein part, and AbfindungVB and JubiläumVB to the
                            ' pension grosses.
                            newLohnkontoRow.SteuerbruttoMehr = PersStamm.Abfindung + PersStamm.Jubiläum
                            ' The Versorgungsbrutto total is likewise the sum of its Lfd, Ein and
                            ' Mehr parts below, term for term.
                            newLohnkontoRow.Versorgungsbrutto = PersStamm.Versorgungsbezug + PersStamm.Sterbegeld + PersStamm.SonstVB + PersStamm.AbfindungVB + PersStamm.JubiläumVB
                            newLohnkontoRow.VersorgungsbruttoLfd = PersStamm.Versorgungsbezug
                            newLohnkontoRow.VersorgungsbruttoEin = PersStamm.Sterbegeld + PersStamm.SonstVB
                            newLohnkontoRow.VersorgungsbruttoMehr = PersStamm.AbfindungVB + PersStamm.JubiläumVB
                            ' Gesamtbrutto starts from both taxable totals and adds amounts
                            ' outside them: Sonntag, Feiertag and Nacht with their rechne amounts,
                            ' Fahrgeld, KUG, Mutterschutz, Haushalt, Verpflegung, Üleiter and
                            ' others. It removes Sachbezug, SachbezugEinmal, JobTicketPfl,
                            ' Firmenwagen and KmVersteuerung, which are in Steuerbrutto, and
                            ' deducts the employee's flat taxes. It is computed before the
                            ' Steuerklasse 0 check, so for class 0 it still contains the grosses
                            ' zeroed next.
                            newLohnkontoRow.Gesamtbrutto = newLohnkontoRow.Steuerbrutto + newLohnkontoRow.Versorgungsbrutto + newLohnkontoRow.Sonntag + newLohnkontoRow.Feiertag + newLohnkontoRow.Nacht - newLohnkontoRow.Sachbezug - newLohnkontoRow.SachbezugEinmal - newLohnkontoRow.JobTicketPfl + newLohnkontoRow.FahrgeldFrei + newLohnkontoRow.FahrgeldPVAG + newLohnkontoRow.FahrgeldPVAN + rechne.Sonntag + rechne.Sonntag1 + rechne.Feiertag + rechne.Feiertag1 + rechne.Nacht + rechne.Nacht1 + newLohnkontoRow.Üleiter + PersStamm.KUGGeld + PersStamm.KUGKrankengeld + PersStamm.KUGAGZusch + newLohnkontoRow.Mutterschutz + newLohnkontoRow.Haushalt + newLohnkontoRow.Verpflegung + newLohnkontoRow.AushilfePVAG + newLohnkontoRow.AushilfePVAN - (rechne.pauLstAN + rechne.pauSoliAN + rechne.pauKiStAN) + newLohnkontoRow.ErhBeihilfePVAN + newLohnkontoRow.ErhBeihilfePVAG + newLohnkontoRow.ZahlungSTSVFrei - PersStamm.Firmenwagen - PersStamm.KmVersteuerung + newLohnkontoRow.Inflation
                            ' For tax class 0 all tax and pension grosses are set to 0 after
                            ' Gesamtbrutto has been built. NettolohnLfd, NettolohnEin and the year
                            ' sums of these grosses below are derived from the zeroed fields,
                            ' while Nettolohn and Auszahlung start from Gesamtbrutto, so for class
                            ' 0 the Lfd and Ein net parts start from zero while the total net does
                            ' not.
                            If newLohnkontoRow.Steuerklasse = 0 Then
                                newLohnkontoRow.Steuerbrutto = 0
                                newLohnkontoRow.SteuerbruttoEin = 0
                                newLohnkontoRow.SteuerbruttoLfd = 0
                                newLohnkontoRow.SteuerbruttoMehr = 0
                                newLohnkontoRow.Versorgungsbrutto = 0
                                newLohnkontoRow.VersorgungsbruttoLfd = 0
                                newLohnkontoRow.VersorgungsbruttoEin = 0
                                newLohnkontoRow.VersorgungsbruttoMehr = 0
                            End If
                            ' The social-insurance grosses and rates for KV, RV, AV and PV, their
                            ' KUG variants and the Gleit grosses are taken as rechne left them
                            ' after abrechnung.
                            newLohnkontoRow.KVBrutto = rechne.KVBruttoGes
                            newLohnkontoRow.KVBruttolfd = rechne.KVBruttoLfd
                            newLohnkontoRow.KVBruttoein = rechne.KVBruttoEin
                            newLohnkontoRow.KVANProzent = rechne.KVANproz
                            newLohnkontoRow.KVAGProzent = rechne.KVAGproz
                            newLohnkontoRow.KUGKVbrutto = rechne.KUGKVBruttoGes
                            newLohnkontoRow.RVBrutto = rechne.RVBruttoGes
                            newLohnkontoRow.RVBruttolfd = rechne.RVBruttoLfd
                            newLohnkontoRow.RVBruttoein = rechne.RVBruttoEin
                            newLohnkontoRow.RVANProzent = rechne.RVANproz
                            newLohnkontoRow.RVAGProzent = rechne.RVAGproz
                            newLohnkontoRow.KUGRVbrutto = rechne.KUGRVBruttoGes
                            newLohnkontoRow.AVBrutto = rechne.AVBruttoGes
                            newLohnkontoRow.AVBruttolfd = rechne.AVBruttoLfd
                            newLohnkontoRow.AVBruttoein = rechne.AVBruttoEin
                            newLohnkontoRow.AVANProzent = rechne.AVANproz
                            newLohnkontoRow.AVAGProzent = rechne.AVAGproz
                            newLohnkontoRow.KUGAVbrutto = rechne.KUGAVBruttoGes
                            newLohnkontoRow.PVBrutto = rechne.PVBruttoGes
                            newLohnkontoRow.PVBruttolfd = rechne.PVBruttoLfd
                            newLohnkontoRow.PVBruttoein = rechne.PVBruttoEin
                            newLohnkontoRow.PVANProzent = rechne.PVANproz
                            newLohnkontoRow.PVAGProzent = rechne.PVAGproz
                            newLohnkontoRow.KUGPVbrutto = rechne.KUGPVBruttoGes
                            newLohnkontoRow.KVGleitbrutto = rechne.KVGleitbrutto
                            newLohnkontoRow.RVGleitbrutto = rechne.RVGleitbrutto
                            newLohnkontoRow.AVGleitbrutto = rechne.AVGleitbrutto
                            newLohnkontoRow.PVGleitbrutto = rechne.PVGleitbrutto
                            ' The employee-side Gleit grosses are shared pairwise: KV and PV both
                            ' receive KVPVGleitbruttoAN, RV and AV both receive RVAVGleitbruttoAN.
                            newLohnkontoRow.KVANGleitbrutto = rechne.KVPVGleitbruttoAN
                            newLohnkontoRow.RVANGleitbrutto = rechne.RVAVGleitbruttoAN
                            newLohnkontoRow.AVANGleitbrutto = rechne.RVAVGleitbruttoAN
                            newLohnkontoRow.PVANGleitbrutto = rechne.KVPVGleitbruttoAN
                            ' Each tax is stored as a total and three parts: rechne's lzz value
                            ' fills Lfd, s fills Ein and v fills Mehr, and the total is their sum.
                            ' Bnachweis receives only the total.
                            newLohnkontoRow.Lohnsteuer = rechne.lstlzz + rechne.sts + rechne.stv
                            newLohnkontoRow.LohnsteuerLfd = rechne.lstlzz
                            newLohnkontoRow.LohnsteuerEin = rechne.sts
                            newLohnkontoRow.LohnsteuerMehr = rechne.stv
                            newBnachweisRow.Lohnsteuer = newLohnkontoRow.Lohnsteuer
                            newLohnkontoRow.KirchensteuerGes = rechne.kistlzz + rechne.kists + rechne.kistv
                            newLohnkontoRow.KirchensteuerLfd = rechne.kistlzz
                            newLohnkontoRow.KirchensteuerEin = rechne.kists
                            newLohnkontoRow.KirchensteuerMehr = rechne.kistv
                            ' PausKiStAG collects the flat church tax of both sides, pauKiStAG
                            ' plus pauKiStAN, but only when pauKistVVGesamt is 0; otherwise
                            ' nothing flat is added to KiStRK or KiStEV, and pauKistVVGesamt
                            ' itself goes to PauschaleKiStVV further down. Example: AG 4.00 and AN
                            ' 1.50 with VV 0 give 5.50 to distribute.
                            Dim PausKiStAG As Double
                            If rechne.pauKistVVGesamt = 0 Then
                                PausKiStAG = rechne.pauKiStAG + rechne.pauKiStAN
                            Else
                                PausKiStAG = 0
                            End If
                            ' For the three listed rate settings, church tax is never split with
                            ' the spouse: the employee's confession receives the whole
                            ' KirchensteuerGes plus the whole flat amount, and a confession other
                            ' than "rk" or "ev" leaves KiStRK and KiStEV at 0. The comparison is
                            ' on exact strings, so any other setting takes the splitting branch.
                            If newLohnkontoRow.Kirchensteuer = "8% Bayern" Or newLohnkontoRow.Kirchensteuer = "9% Bremen" Or newLohnkontoRow.Kirchensteuer = "9% Niedersachsen" Then
                                newLohnkontoRow.KiStAN = newLohnkontoRow.KirchensteuerGes
                                newLohnkontoRow.KiStEhe = 0
                                newLohnkontoRow.KistANMehr = newLohnkontoRow.KirchensteuerMehr
                                newLohnkontoRow.KistEheMehr = 0
                                If newLohnkontoRow.Konfession = "rk" Then
                                    newLohnkontoRow.KiStRK = newLohnkontoRow.KirchensteuerGes + PausKiStAG
                                    newLohnkontoRow.KiStEV = 0
                                    newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                    newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                ElseIf newLohnkontoRow.Konfession = "ev" Then
                                    newLohnkontoRow.KiStEV = newLohnkontoRow.KirchensteuerGes + PausKiStAG
                                    newLohnkontoRow.KiStRK = 0
                                    newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                    newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                Else
                                    newLohnkontoRow.KiStRK = 0
                                    newLohnkontoRow.KiStEV = 0
                                    newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                    newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                End If
                            Else
                                ' The flat amount is halved with myRound and the EV share is the
                                ' remainder, so the two shares add up to PausKiStAG whatever
                                ' myRound returns for an odd cent. Example: 5.50 gives 2.75 and
                                ' 2.75. These halves are used only in the two mixed-marriage
                                ' branches.
                                Dim PausKiStRK, PausKiStEV As Double
                                PausKiStRK = rechne.myRound(PausKiStAG / 2, 2)
                                PausKiStEV = PausKiStAG - PausKiStRK
                                ' In a mixed marriage the employee's church tax, and separately
                                ' its Mehr part, is split into a myRound half for the employee and
                                ' the remainder for the spouse. Each half goes to its own
                                ' confession: here the rk employee's half plus PausKiStRK to
                                ' KiStRK, the ev spouse's half plus PausKiStEV to KiStEV.
                                If newLohnkontoRow.Konfession = "rk" And newLohnkontoRow.KonfessionEhe = "ev" Then
                                    newLohnkontoRow.KiStAN = rechne.myRound(newLohnkontoRow.KirchensteuerGes / 2, 2)
                                    newLohnkontoRow.KiStEhe = newLohnkontoRow.KirchensteuerGes - newLohnkontoRow.KiStAN
                                    newLohnkontoRow.KistANMehr = rechne.myRound(newLohnkontoRow.KirchensteuerMehr / 2, 2)
                                    newLohnkontoRow.KistEheMehr = newLohnkontoRow.KirchensteuerMehr - newLohnkontoRow.KistANMehr
                                    newLohnkontoRow.KiStRK = newLohnkontoRow.KiStAN + PausKiStRK
                                    newLohnkontoRow.KiStEV = newLohnkontoRow.KiStEhe + PausKiStEV
                                    newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                    newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                ElseIf newLohnkontoRow.Konfession = "ev" And newLohnkontoRow.KonfessionEhe = "rk" Then
                                    newLohnkontoRow.KiStAN = rechne.myRound(newLohnkontoRow.KirchensteuerGes / 2, 2)
                                    newLohnkontoRow.KiStEhe = newLohnkontoRow.KirchensteuerGes - newLohnkontoRow.KiStAN
                                    newLohnkontoRow.KistANMehr = rechne.myRound(newLohnkontoRow.KirchensteuerMehr / 2, 2)
                                    newLohnkontoRow.KistEheMehr = newLohnkontoRow.KirchensteuerMehr - newLohnkontoRow.KistANMehr
                                    newLohnkontoRow.KiStRK = newLohnkontoRow.KiStEhe + PausKiStRK
                                    newLohnkontoRow.KiStEV = newLohnkontoRow.KiStAN + PausKiStEV
                                    newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                    newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                Else
                                    ' Any other pairing, including both spouses of one confession
                                    ' or no spouse confession, is handled like the listed rate
                                    ' settings: no split, the whole tax and the whole flat amount
                                    ' to the employee's own confession, or 0 to both when it is
                                    ' neither "rk" nor "ev".
                                    newLohnkontoRow.KiStAN = newLohnkontoRow.KirchensteuerGes
                                    newLohnkontoRow.KiStEhe = 0
                                    newLohnkontoRow.KistANMehr = newLohnkontoRow.KirchensteuerMehr
                                    newLohnkontoRow.KistEheMehr = 0
                                    If newLohnkontoRow.Konfession = "rk" Then
                                        newLohnkontoRow.KiStRK = newLohnkontoRow.KirchensteuerGes + PausKiStAG
                                        newLohnkontoRow.KiStEV = 0
                                        newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                        newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                    ElseIf newLohnkontoRow.Konfession = "ev" Then
                                        newLohnkontoRow.KiStEV = newLohnkontoRow.KirchensteuerGes + PausKiStAG
                                        newLohnkontoRow.KiStRK = 0
                                        newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                        newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                    Else
                                        newLohnkontoRow.KiStRK = 0
                                        newLohnkontoRow.KiStEV = 0
                                        newBnachweisRow.KiStRK = newLohnkontoRow.KiStRK
                                        newBnachweisRow.KiStEV = newLohnkontoRow.KiStEV
                                    End If
                                End If
                            End If
                            ' Bnachweis gets the total solidarity surcharge here, and the flat AG
                            ' and AN solidarity amounts are added to it a few lines further, so
                            ' this assignment must come before that addition.
                            newLohnkontoRow.Solizuschlag = rechne.solzlzz + rechne.solzs + rechne.solzv
                            newLohnkontoRow.SolizuschlagLfd = rechne.solzlzz
                            newLohnkontoRow.SolizuschlagEin = rechne.solzs
                            newLohnkontoRow.SolizuschlagMehr = rechne.solzv
                            newBnachweisRow.Solizuschlag = newLohnkontoRow.Solizuschlag
                            newLohnkontoRow.NettobruttoLfd = rechne.nettolfd
                            newLohnkontoRow.NettobruttoEin = rechne.nettoeinmal
                            newLohnkontoRow.PausteuerAN = rechne.pauSteuerAN
                            newLohnkontoRow.PausteuerANLfd = rechne.pauSteuerANLfd
                            newLohnkontoRow.PausteuerANEin = rechne.pauSteuerANEin
                            newLohnkontoRow.PausteuerAG = rechne.pauSteuerAG
                            newLohnkontoRow.PausteuerAGLfd = rechne.pauSteuerAGLfd
                            newLohnkontoRow.PausteuerAGEin = rechne.pauSteuerAGEin
                            ' Bnachweis keeps the flat tax as one figure for both sides, while
                            ' Lohnkonto keeps AN and AG apart, each with its Lfd and Ein parts.
                            newBnachweisRow.Pausteuer = rechne.pauSteuerAN + rechne.pauSteuerAG
                            newLohnkontoRow.PauLstAN = rechne.pauLstAN
                            newLohnkontoRow.PauSoliAN = rechne.pauSoliAN
                            newLohnkontoRow.PauKiStAN = rechne.pauKiStAN
                            newLohnkontoRow.PauLstAG = rechne.pauLstAG
                            newLohnkontoRow.PauSoliAG = rechne.pauSoliAG
                            newLohnkontoRow.PauKiStAG = rechne.pauKiStAG
                            newBnachweisRow.PauschaleLst = newLohnkontoRow.PauLstAN + newLohnkontoRow.PauLstAG
                            ' The += relies on Solizuschlag having just been set from the
                            ' Lohnkonto total; the Bnachweis figure is regular plus flat
                            ' solidarity surcharge, while the Lohnkonto Solizuschlag keeps only
                            ' the regular one.
                            newBnachweisRow.Solizuschlag += newLohnkontoRow.PauSoliAG + newLohnkontoRow.PauSoliAN
                            newBnachweisRow.PauschaleKiStVV = rechne.pauKistVVGesamt
                            newLohnkontoRow.PauschaleKiStVV = newBnachweisRow.PauschaleKiStVV
                            newLohnkontoRow.KVANant = rechne.KVANAnteil
                            newLohnkontoRow.KVANantlfd = rechne.KVANAnteilLfd
                            newLohnkontoRow.KVANantein = rechne.KVANAnteilEin
                            newLohnkontoRow.FrwKV = rechne.KVFreiwillig
                            newBnachweisRow.KVallg = rechne.KVallg
                            newBnachweisRow.KVerm = rechne.KVerm
                            newBnachweisRow.KVpausch = rechne.KVpauschale
                            newBnachweisRow.KVZusatz = rechne.KVZusatz
                            ' KVfreiw is reported without its Zusatz share, which gets its own
                            ' column, so KVfreiw plus KVfreiwZusatz equals rechne.KVFreiwillig,
                            ' the amount stored as FrwKV in Lohnkonto.
                            newBnachweisRow.KVfreiw = rechne.KVFreiwillig - rechne.KVFreiwZusatz
                            newBnachweisRow.KVfreiwZusatz = rechne.KVFreiwZusatz
                            newLohnkontoRow.RVANant = rechne.RVANAnteil
                            newLohnkontoRow.RVANantlfd = rechne.RVANAnteilLfd
                            newLohnkontoRow.RVANantein = rechne.RVANAnteilEin
                            newBnachweisRow.RVvoll = rechne.RVvoll
                            newBnachweisRow.RVhalb = rechne.RVhalb
                            newBnachweisRow.RVpausch = rechne.RVpauschale
                            newLohnkontoRow.AVANant = rechne.AVANAnteil
                            newLohnkontoRow.AVANantlfd = rechne.AVANAnteilLfd
                            newLohnkontoRow.AVANantein = rechne.AVANAnteilEin
                            newBnachweisRow.AVvoll = rechne.AVvoll
                            newBnachweisRow.AVhalb = rechne.AVhalb
                            newLohnkontoRow.PVANant = rechne.PVANAnteil
                            newLohnkontoRow.PVANantlfd = rechne.PVANAnteilLfd
                            newLohnkontoRow.PVANantein = rechne.PVANAnteilEin
                            newLohnkontoRow.FrwPV = rechne.PVFreiwillig
                            newBnachweisRow.PVvoll = rechne.PVvoll
                            newBnachweisRow.PVhalb = rechne.PVhalb
                            newBnachweisRow.PVfreiw = rechne.PVFreiwillig
                            newLohnkontoRow.KVAGant = rechne.KVAGAnteil
                            newLohnkontoRow.KVAGantlfd = rechne.KVAGAnteilLfd
                            newLohnkontoRow.KVAGantein = rechne.KVAGAnteilEin
                            newLohnkontoRow.AGZuschKV = rechne.KVAGZuschuss
                            ' The employer KV subsidy is booked in one of two columns,
                            ' AGZuschKVFreiw when the employee pays voluntary KV (FrwKV above 0)
                            ' and AGZuschKVPrivat otherwise; the other column is not assigned
                            ' here. AGZuschKV itself always holds the amount and is what the
                            ' payout formula uses.
                            If newLohnkontoRow.FrwKV > 0 Then
                                newLohnkontoRow.AGZuschKVFreiw = newLohnkontoRow.AGZuschKV
                            Else
                                newLohnkontoRow.AGZuschKVPrivat = newLohnkontoRow.AGZuschKV
                            End If
                            newLohnkontoRow.RVAGant = rechne.RVAGAnteil
                            newLohnkontoRow.RVAGantlfd = rechne.RVAGAnteilLfd
                            newLohnkontoRow.RVAGantein = rechne.RVAGAnteilEin
                            newLohnkontoRow.AVAGant = rechne.AVAGAnteil
                            newLohnkontoRow.AVAGantlfd = rechne.AVAGAnteilLfd
                            newLohnkontoRow.AVAGantein = rechne.AVAGAnteilEin
                            newLohnkontoRow.PVAGant = rechne.PVAGAnteil
                            newLohnkontoRow.PVAGantlfd = rechne.PVAGAnteilLfd
                            newLohnkontoRow.PVAGantein = rechne.PVAGAnteilEin
                            newLohnkontoRow.AGZuschPV = rechne.PVAGZuschuss
                            ' The insolvency and U1/U2 figures are stored in both rows but enter
                            ' none of the net or payout amounts below.
                            newLohnkontoRow.InsolvProzent = rechne.Insolproz
                            newLohnkontoRow.InsolvenzGes = rechne.InsolGesamt
                            newLohnkontoRow.InsolvenzLfd = rechne.InsolLfd
                            newLohnkontoRow.InsolvenzEin = rechne.InsolEinmal
                            newBnachweisRow.Insolvenz = rechne.InsolGesamt
                            newLohnkontoRow.U1Prozent = rechne.Uml1proz
                            newLohnkontoRow.U1Beitrag = rechne.Uml1Gesamt
                            newLohnkontoRow.U2Prozent = rechne.Uml2proz
                            newLohnkontoRow.U2Beitrag = rechne.Uml2Gesamt
                            newBnachweisRow.UmlageU1 = rechne.Uml1Gesamt
                            newBnachweisRow.UmlageU2 = rechne.Uml2Gesamt
                            ' The AKBremen and AKSaar contributions are stored in both rows and,
                            ' unlike the insolvency and U1/U2 figures, are deducted from the
                            ' payout below.
                            newLohnkontoRow.AKBremenBeitrag = rechne.AKBremen
                            newLohnkontoRow.AKSaarBeitrag = rechne.AKSaar
                            newBnachweisRow.AKBremenBeitrag = rechne.AKBremen
                            newBnachweisRow.AKSaarBeitrag = rechne.AKSaar
                            newLohnkontoRow.Mvp = rechne.mvp
                            newLohnkontoRow.Afrei = rechne.alte
                            ' Nettolohn is Gesamtbrutto less taxes, employee social-insurance
                            ' shares and the employee's flat tax. The Lfd and Ein variants start
                            ' from the taxable and pension grosses of their own part instead, and
                            ' the Ein variant also takes in the Mehr parts, so it covers
                            ' everything that is not Lfd.
                            newLohnkontoRow.Nettolohn = newLohnkontoRow.Gesamtbrutto - newLohnkontoRow.Lohnsteuer - newLohnkontoRow.KirchensteuerGes - newLohnkontoRow.Solizuschlag - newLohnkontoRow.KVANant - newLohnkontoRow.RVANant - newLohnkontoRow.AVANant - newLohnkontoRow.PVANant - newLohnkontoRow.PausteuerAN
                            newLohnkontoRow.NettolohnLfd = newLohnkontoRow.SteuerbruttoLfd + newLohnkontoRow.VersorgungsbruttoLfd - newLohnkontoRow.LohnsteuerLfd - newLohnkontoRow.KirchensteuerLfd - newLohnkontoRow.SolizuschlagLfd - newLohnkontoRow.KVANantlfd - newLohnkontoRow.RVANantlfd - newLohnkontoRow.AVANantlfd - newLohnkontoRow.PVANantlfd - newLohnkontoRow.PausteuerANLfd
                            newLohnkontoRow.NettolohnEin = newLohnkontoRow.SteuerbruttoEin + newLohnkontoRow.SteuerbruttoMehr + newLohnkontoRow.VersorgungsbruttoEin + newLohnkontoRow.VersorgungsbruttoMehr - newLohnkontoRow.LohnsteuerEin - newLohnkontoRow.LohnsteuerMehr - newLohnkontoRow.KirchensteuerEin - newLohnkontoRow.KirchensteuerMehr - newLohnkontoRow.SolizuschlagEin - newLohnkontoRow.SolizuschlagMehr - newLohnkontoRow.KVANantein - newLohnkontoRow.RVANantein - newLohnkontoRow.AVANantein - newLohnkontoRow.PVANantein - newLohnkontoRow.PausteuerANEin
                            ' Auszahlung adjusts the net for voluntary contributions, employer
                            ' subsidies, VWLAN, Nettoein and Nettoaus and the AKBremen and AKSaar
                            ' amounts. All these adjustments fall on the running part only:
                            ' AuszahlungLfd repeats them on NettolohnLfd, while AuszahlungEin is
                            ' plain NettolohnEin. Example: NettolohnLfd 2000, FrwKV 400 and
                            ' AGZuschKV 200 give 1800 before the other terms.
                            newLohnkontoRow.Auszahlung = newLohnkontoRow.Nettolohn - newLohnkontoRow.FrwKV - newLohnkontoRow.FrwPV + newLohnkontoRow.AGZuschKV + newLohnkontoRow.AGZuschPV - newLohnkontoRow.VWLAN - newLohnkontoRow.Nettoein + newLohnkontoRow.Nettoaus - newLohnkontoRow.AKBremenBeitrag - newLohnkontoRow.AKSaarBeitrag
                            newLohnkontoRow.AuszahlungLfd = newLohnkontoRow.NettolohnLfd - newLohnkontoRow.FrwKV - newLohnkontoRow.FrwPV + newLohnkontoRow.AGZuschKV + newLohnkontoRow.AGZuschPV - newLohnkontoRow.VWLAN - newLohnkontoRow.Nettoein + newLohnkontoRow.Nettoaus - newLohnkontoRow.AKBremenBeitrag - newLohnkontoRow.AKSaarBeitrag
                            newLohnkontoRow.AuszahlungEin = newLohnkontoRow.NettolohnEin
                            newLohnkontoRow.BGGTS = PersStamm.BGGTS
                            newLohnkontoRow.BGStunden = PersStamm.BGStunden
                            ' BGBrutto starts from Gesamtbrutto and adds back Sachbezug,
                            ' Firmenwagen, KmVersteuerung and the employee's flat taxes, which
                            ' Gesamtbrutto removed, while taking out Versorgungsbezug, both
                            ' Abfindung amounts, the three Fahrgeld amounts, the KUG amounts,
                            ' KUGFeiertag and Energie.
                            newLohnkontoRow.BGBrutto = newLohnkontoRow.Gesamtbrutto + PersStamm.Sachbezug - PersStamm.Versorgungsbezug - PersStamm.Abfindung - PersStamm.AbfindungEinmal - newLohnkontoRow.FahrgeldFrei - newLohnkontoRow.FahrgeldPVAG - newLohnkontoRow.FahrgeldPVAN + (rechne.pauLstAN + rechne.pauSoliAN + rechne.pauKiStAN) + PersStamm.Firmenwagen + PersStamm.KmVersteuerung - PersStamm.KUGGeld - PersStamm.KUGFeiertag - PersStamm.KUGKrankengeld - PersStamm.KUGAGZusch - PersStamm.Energie

                            Dim Ersumme, Slsumme, Vbsumme, Alsumme, Nllfdsumme, Nleinsumme, Lssumme, Kslsumme, Solsumme, Stbsumme, Vbgsumme, Gbgsumme As Object
                            Dim Bgsumme, Anvsumme, Rvbsumme, Avbsumme, Pvbsumme, N1Ajsumme, N2Ajsumme, N3Ajsumme, N4Ajsumme As Object
                            ' Each Compute sums one column over the Lohnkonto rows already in the
                            ' table for this person and year, the earlier settlements of that
                            ' year. The current row is added only after these sums, so it counts
                            ' once when added on top; a repeated real run for a month already in
                            ' the table counts that month again. Names do not follow the columns:
                            ' Anvsumme sums RVBrutto, Rvbsumme AVBrutto, Avbsumme PVBrutto and
                            ' Pvbsumme PausteuerAN, and they are used that way below.
                            Ersumme = Test1DataSet.Lohnkonto.Compute("SUM([Gehalt])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Slsumme = Test1DataSet.Lohnkonto.Compute("SUM([StdlBetrag])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Vbsumme = Test1DataSet.Lohnkonto.Compute("SUM([Versorgungsbezug])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Alsumme = Test1DataSet.Lohnkonto.Compute("SUM([Einmalbezug])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Nllfdsumme = Test1DataSet.Lohnkonto.Compute("SUM([Nettolfd])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Nleinsumme = Test1DataSet.Lohnkonto.Compute("SUM([Nettoeinmal])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Lssumme = Test1DataSet.Lohnkonto.Compute("SUM([Lohnsteuer])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Kslsumme = Test1DataSet.Lohnkonto.Compute("SUM([KirchensteuerGes])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Solsumme = Test1DataSet.Lohnkonto.Compute("SUM([Solizuschlag])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Stbsumme = Test1DataSet.Lohnkonto.Compute("SUM([Steuerbrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Vbgsumme = Test1DataSet.Lohnkonto.Compute("SUM([Versorgungsbrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Gbgsumme = Test1DataSet.Lohnkonto.Compute("SUM([Gesamtbrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Bgsumme = Test1DataSet.Lohnkonto.Compute("SUM([KVBrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Anvsumme = Test1DataSet.Lohnkonto.Compute("SUM([RVBrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Rvbsumme = Test1DataSet.Lohnkonto.Compute("SUM([AVBrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Avbsumme = Test1DataSet.Lohnkonto.Compute("SUM([PVBrutto])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Pvbsumme = Test1DataSet.Lohnkonto.Compute("SUM([PausteuerAN])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            N1Ajsumme = Test1DataSet.Lohnkonto.Compute("SUM([KVANant])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            N2Ajsumme = Test1DataSet.Lohnkonto.Compute("SUM([RVANant])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            N3Ajsumme = Test1DataSet.Lohnkonto.Compute("SUM([AVANant])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            N4Ajsumme = Test1DataSet.Lohnkonto.Compute("SUM([PVANant])", "Persnr = " & newLohnkontoRow.Persnr & " and Jahr = " & newLohnkontoRow.Jahr)
                            Dim xErsumme, xSlsumme, xVbsumme, xAlsumme, xNllfdsumme, xNleinsumme, xLssumme, xKslsumme As Double
                            Dim xSolsumme, xStbsumme, xVbgsumme, xGbgsumme, xBgsumme, xAnvsumme, xRvbsumme, xAvbsumme, xPvbsumme As Double
                            Dim xN1Ajsumme, xN2Ajsumme, xN3Ajsumme, xN4Ajsumme As Double
                            ' Compute returns DBNull when no row matches, as for the first
                            ' settlement of a year. Only the Gehalt sum is tested, since every sum
                            ' uses the same filter; with no earlier row, every year total starts
                            ' from 0.
                            If IsDBNull(Ersumme) Then
                                xErsumme = 0
                                xSlsumme = 0
                                xVbsumme = 0
                                xAlsumme = 0
                                xNllfdsumme = 0
                                xNleinsumme = 0
                                xLssumme = 0
                                xKslsumme = 0
                                xSolsumme = 0
                                xStbsumme = 0
                                xVbgsumme = 0
                                xGbgsumme = 0
                                xBgsumme = 0
                                xAnvsumme = 0
                                xRvbsumme = 0
                                xAvbsumme = 0
                                xPvbsumme = 0
                                xN1Ajsumme = 0
                                xN2Ajsumme = 0
                                xN3Ajsumme = 0
                                xN4Ajsumme = 0
                            Else
                                xErsumme = CDbl(Ersumme)
                                xSlsumme = CDbl(Slsumme)
                                xVbsumme = CDbl(Vbsumme)
                                xAlsumme = CDbl(Alsumme)
                                xNllfdsumme = CDbl(Nllfdsumme)
                                xNleinsumme = CDbl(Nleinsumme)
                                xLssumme = CDbl(Lssumme)
                                xKslsumme = CDbl(Kslsumme)
                                xSolsumme = CDbl(Solsumme)
                                xStbsumme = CDbl(Stbsumme)
                                xVbgsumme = CDbl(Vbgsumme)
                                xGbgsumme = CDbl(Gbgsumme)
                                xBgsumme = CDbl(Bgsumme)
                                xAnvsumme = CDbl(Anvsumme)
                                xRvbsumme = CDbl(Rvbsumme)
                                xAvbsumme = CDbl(Avbsumme)
                                xPvbsumme = CDbl(Pvbsumme)
                                xN1Ajsumme = CDbl(N1Ajsumme)
                                xN2Ajsumme = CDbl(N2Ajsumme)
                                xN3Ajsumme = CDbl(N3Ajsumme)
                                xN4Ajsumme = CDbl(N4Ajsumme)
                            End If
                            ' Each year total is the earlier sum plus this month's value: earlier
                            ' Gehalt 3000 and 3000 plus 3100 now gives GehaltJahr 9100.
                            ' SteuerbruttoJahr and VersbruttoJahr add the values after the
                            ' Steuerklasse 0 zeroing.
                            newLohnkontoRow.GehaltJahr = xErsumme + newLohnkontoRow.Gehalt
                            newLohnkontoRow.StdlBetragJahr = xSlsumme + newLohnkontoRow.StdlBetrag
                            newLohnkontoRow.VersbezJahr = xVbsumme + newLohnkontoRow.Versorgungsbezug
                            newLohnkontoRow.EinmalbezugJahr = xAlsumme + newLohnkontoRow.Einmalbezug
                            newLohnkontoRow.NettolfdJahr = xNllfdsumme + newLohnkontoRow.Nettolfd
                            newLohnkontoRow.NettoeinmalJahr = xNleinsumme + newLohnkontoRow.Nettoeinmal
                            newLohnkontoRow.LohnsteuerJahr = xLssumme + newLohnkontoRow.Lohnsteuer
                            newLohnkontoRow.KirchensteuerJahr = xKslsumme + newLohnkontoRow.KirchensteuerGes
                            newLohnkontoRow.SolizuschlagJahr = xSolsumme + newLohnkontoRow.Solizuschlag
                            newLohnkontoRow.SteuerbruttoJahr = xStbsumme + newLohnkontoRow.Steuerbrutto
                            newLohnkontoRow.VersbruttoJahr = xVbgsumme + newLohnkontoRow.Versorgungsbrutto
                            newLohnkontoRow.GesamtbruttoJahr = xGbgsumme + newLohnkontoRow.Gesamtbrutto
                            newLohnkontoRow.KVBruttoJahr = xBgsumme + newLohnkontoRow.KVBrutto
                            newLohnkontoRow.RVBruttoJahr = xAnvsumme + newLohnkontoRow.RVBrutto
                            newLohnkontoRow.AVBruttoJahr = xRvbsumme + newLohnkontoRow.AVBrutto
                            newLohnkontoRow.PVBruttoJahr = xAvbsumme + newLohnkontoRow.PVBrutto
                            newLohnkontoRow.PausteuerANJahr = xPvbsumme + newLohnkontoRow.PausteuerAN
                            newLohnkontoRow.KVANantJahr = xN1Ajsumme + newLohnkontoRow.KVANant
                            newLohnkontoRow.RVANantJahr = xN2Ajsumme + newLohnkontoRow.RVANant
                            newLohnkontoRow.AVANantJahr = xN3Ajsumme + newLohnkontoRow.AVANant
                            newLohnkontoRow.PVANantJahr = xN4Ajsumme + newLohnkontoRow.PVANant
                            ' The rows join their tables only here, after all sums; adding the
                            ' Lohnkonto row before the Compute calls would put this month into the
                            ' earlier sum and count it twice. The added rows stay in Added state
                            ' in memory until the dataset is written again.
                            Test1DataSet.Lohnkonto.Rows.Add(newLohnkontoRow)
                            Test1DataSet.Bnachweis.Rows.Add(newBnachweisRow)
                        End If
                    End If
                Next
                ' The second pass visits every employee, including those skipped above, against
                ' every Lohnkonto row, so it runs employees × rows times. Each Lohnkonto row of
                ' the settlement year for that person, earlier months included, is overwritten
                ' with the current tax class, factor, allowances, church code, tax office data and
                ' validity range; rows of other years keep what they had.
                For Each PersStamm As Test1DataSet.PersonalstammRow In Test1DataSet.Personalstamm.Rows
                    For Each newLohnkontoRow As Test1DataSet.LohnkontoRow In Test1DataSet.Lohnkonto.Rows
                        ' AbrJahr is the settlement year as text and is converted back with CInt
                        ' for the comparison; it is rebuilt for every row but does not change
                        ' during the loop.
                        Dim AbrJahr As String = AbrechnungDateTimePicker.Value.Year.ToString
                        If newLohnkontoRow.Persnr = PersStamm.PersNummer And newLohnkontoRow.Jahr = CInt(AbrJahr) Then
                            newLohnkontoRow.LAustritt = PersStamm.Austritt
                            newLohnkontoRow.LSteuerklasse = PersStamm.Steuerklasse
                            newLohnkontoRow.LFaktor = PersStamm.Faktor
                            newLohnkontoRow.LKinderfreibetrag = PersStamm.Kinderfreibetrag
                            ' Only the field matching the sign gets the amount. The other is
                            ' set to 0, and a zero allowance sets both to 0.
                            newLohnkontoRow.LJfrei = 0
                            newLohnkontoRow.LHinzu = 0
                            If PersStamm.JFreibetrag > 0 Then
                                newLohnkontoRow.LJfrei = PersStamm.JFreibetrag
                            End If
                            If PersStamm.JFreibetrag < 0 Then
                                newLohnkontoRow.LHinzu = PersStamm.JFreibetrag * -1
                            End If
                            newLohnkontoRow.LKirche = PersStamm.Konfession & PersStamm.KonfessionEhe
                            ' Tax number, tax office and its number are looked up by company
                            ' number as in the settlement, but here for every employee, settled or
                            ' not, so each employee's company number must be present in these
                            ' dictionaries.
                            newLohnkontoRow.LStnummer = dicFaStnummer.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.LFinanzamt = dicFaFinanzamt.Item(PersStamm.Firmennummer)
                            newLohnkontoRow.LFiamtNr = dicFaFiamtnr.Item(PersStamm.Firmennummer)
                            ' LGiltab differs from the start date of new LstBesch rows: an entry
                            ' before the settlement year gives 1 January of that year, any other
                            ' entry the entry date itself, whatever the settlement month. LGiltbis
                            ' follows the LstBesch rule, the exit date capped at 31 December of
                            ' the settlement year. Example: entry in March of the settlement year
                            ' and settlement in June give the March entry date.
                            Dim giltab As Date
                            If PersStamm.Eintritt.Year < AbrechnungDateTimePicker.Value.Year Then
                                giltab = New DateTime(AbrechnungDateTimePicker.Value.Year, 1, 1)
                            Else
                                giltab = PersStamm.Eintritt
                            End If
                            Dim giltbis As Date
                            If IsDate(PersStamm.Austritt) = True Then
                                Dim test As Date
                                test = CDate(PersStamm.Austritt)
                                If test.Year > AbrechnungDateTimePicker.Value.Year Then
                                    giltbis = New DateTime(AbrechnungDateTimePicker.Value.Year, 12, 31)
                                Else
                                    giltbis = test
                                End If
                            Else
                                giltbis = New DateTime(AbrechnungDateTimePicker.Value.Year, 12, 31)
                            End If
                            newLohnkontoRow.LGiltab = giltab
                            newLohnkontoRow.LGiltbis = giltbis
                        End If
                    Next
                Next
                ' Ansichtenaktualisieren runs only when both passes finished without an exception.
                Ansichtenaktualisieren()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

            ' The flag is cleared whether the settlement succeeded or failed. The status text
            ' reports unsaved data because the added rows, the changed LstBesch rows and the
            ' reduced Resturlaub values exist only in the dataset, not in the PLGe.xml written at
            ' the start. The button is disabled after every confirmed run, including one that
            ' stopped on an error.
            echtabrechnung = False
            ToolStripStatusLabel5.Text = "Nicht gespeichert"
            Cursor.Current = Cursors.Default
            ButtonEchtabrechnung.Enabled = False
        End If
    End Sub
End Class
