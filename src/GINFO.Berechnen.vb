' Keeps a birthday list, stored in Geburt.dat beside the program, in the list box LstAll and
' derives views of it for a chosen day: birthdays on that day, in its month and week, round-number
' jubilees, birthdays up to five days ahead or back, and the zodiac sign of that day. Berechnen is
' the central pass: it reloads LstAll from the file and rebuilds every list and counter from the
' form fields Vdatum, VMonat, VWoche and the two one-run flags, which the scrollbar and
' DatumAkuell set before calling it. Editing runs in a fixed order: Edit moves the selected record
' into Editsatz and locks the controls, then Einfügen writes the new or the restored record, saves
' the file and unlocks, while the cancel button puts Editsatz back instead. The calendar fills the
' date field and, outside an edit, selects every record with that day and month.
Partial Public Class GINFO
    Inherits System.Windows.Forms.Form

    Private Sub Berechnen() ' Haupt -Methode fuer Liste u. u. alle Berechnungen  zusammenfassen

        Dim Datum As Date
        ' The arrays run from index 0 to 1000, so the loop below handles at most 1001 records; a
        ' longer list throws an index error.
        Dim Alter2(1000) As String

        Dim SDat(1000) As String               'WUAL Geburtsdatum

        Dim DateDiff(1000) As String          'Differenz in Tagen
        Dim Namen(1000) As String
        Dim Wkdate(1000) As String
        Dim WDate As String
        Dim GebMonat(1000) As String
        Dim Tag(1000) As String
        Dim Datum1(1000) As Date
        Dim tMonat(1000) As String
        Dim ZJahr As String

        Dim Vortext As String
        Dim Pfad As String
        Dim STag As String
        Dim Nachtext As String
        Dim WDT(1000) As Date
        Dim vKW(1000) As String
        Dim Zeile As String
        Dim Satz(1000) As String
        Dim Tage As String
        Dim TageZurück As Integer



        '*********************************************************************

        PnlGebHeute.Visible = False

        LstMultiGeb.Items.Clear()
        LstMonat.Items.Clear()
        LstWoche.Items.Clear()
        LstJubilare.Items.Clear()
        LstVorschau.Items.Clear()
        LstV.Items.Clear()
        LstR.Items.Clear()
        ' The file is read again on every run, so the lists always reflect the last save made by
        ' Speichern.
        Pfad = Application.StartupPath & "\Geburt.dat"

        ListBox_Read(LstAll, Pfad)


        ' An empty Vdatum means no date was picked on the scrollbar, and the run uses today's
        ' date.
        If Vdatum = "" Then
            DatVario = Date.Now.Date
        Else
            DatVario = Vdatum
        End If

        Datum = DatVario

        LblMonat.Text = Datum.ToString("MMMM")
        LblDatum.Text = Datum.Day
        LblJubilare.Text = "Jubiläen" & " " & Datum.Year
        LblWochentag.Text = Datum.ToString("dddd")
        ZJahr = Datum.Year

        ' The loop compares this value with the two-digit month text of each record, so after the
        ' offset is added the padding below must restore a leading zero.
        Monat = Datum.ToString("MM")



        If Not VMonat = 0 Then

            Monat = Monat + VMonat
        End If

        If Len(Monat) < 2 Then
            Monat = "0" & Monat ' für Monat > 10  in 1wird eine 0 negefuegt für Monate > 9
        End If

        ' A month shifted below January is held at "01".
        If Monat <= 1 Then
            Monat = "01"
        End If

        ' AufHeuteGesetzt is set by DatumAkuell to restore the real month. It is cleared at the end
        ' of this method, so it affects one run only.
        If AufHeuteGesetzt = True Then ''Datum wird auf heute gesetzt
            Monat = MonatAkt  ' aktuelles Datum wiederherstellen
            LblMonatsliste.Text = "Geburtstage im  " & Date.Now.Date.ToString("MMMM")
        End If

        If MonatGeblättert = True Then

            LblMonatsliste.Text = "Geburtstage im Monat: " & Monat
        Else
            LblMonatsliste.Text = "Geburtstage im  " & Datum.ToString("MMMM")
        End If

        ' Only day and month are kept, so a record matches the chosen day in any birth year.
        WDate = Datum.ToString("dd.MM.")

        '************************

        KW = DatePart(DateInterval.WeekOfYear, Datum, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)
        LblWNr.Text = KW & ". " & "Woche"

        '**********   Startzeile *********************   LstALl

        LstVorschau.Items.Clear()

        ' Every record holds the date in its first ten characters and the name from character 13
        ' on; Einfügen writes five spaces after the date, so each name carries three leading
        ' spaces here.
        For p As Integer = 0 To LstAll.Items.Count - 1

            Satz(p) = LstAll.Items(p)
            Namen(p) = Mid(Satz(p), 13)
            SDat(p) = Strings.Left(Satz(p), 10)

            ' The text is converted to a Date by the current culture, so a record that does not
            ' parse as a date throws here and stops the whole run.
            Datum1(p) = SDat(p)




            Tag(p) = Datum1(p).ToString("dd")
            GebMonat(p) = Datum1(p).ToString("MM")
            tMonat(p) = Datum1(p).ToString("dd.MM.")

            ' The age is the one reached in the current calendar year, taken from the real clock
            ' and not from the chosen date.
            Alter2(p) = Year(Now()) - Datum1(p).Year

            '*******************************

            ' DateSerial moves 29 February to 1 March in a year without that day.
            WDT(p) = DateSerial(ZJahr, GebMonat(p), Tag(p))


            vKW(p) = DatePart(DateInterval.WeekOfYear, WDT(p), FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)

            ' With several matches the panel shows the last one, while LstMultiGeb collects them
            ' all.
            If tMonat(p) = WDate Then
                PnlGebHeute.Visible = True
                TGebHeuteName.Text = Namen(p)
                TGebHeuteAlter.Text = "und wird " & Alter2(p) & " Jahre alt"
                LstMultiGeb.Items.Add("(" & Alter2(p) & ".)" & "  " & Namen(p))
            End If


            ' The count is checked after each record, so the label and visibility left after the
            ' loop reflect the total number of matches.
            If LstMultiGeb.Items.Count > 1 Then
                LstMultiGeb.Visible = True
                LblGebHeute.Text = "Heute haben Geb."
            Else
                LstMultiGeb.Visible = False
                LblGebHeute.Text = "Heute hat Geburtstag"
            End If

            '**********  nach Jubiläen  ************************
            Select Case Alter2(p)

                ' A record is listed when the age reached this year is one of these values.
                Case 10, 20, 25, 30, 35, 40, 45, 50, 55, 60, 65, 70, 75, 80, 85, 90
                    LstJubilare.Items.Add(Tag(p) & "." & GebMonat(p) & ".   " & Alter2(p) & ".Geb." & "   " & Namen(p))

            End Select

            '******************    ******************


            If GebMonat(p) = Monat Then
                LstMonat.Items.Add(Tag(p) & ".    " & Alter2(p) & ".Geb.  " & Namen(p))

            End If

            Wkdate(p) = WDT(p).ToString("ddd")

            ' The week number is computed afresh on each pass, so the week offset below is added
            ' once per record rather than piling up.
            KW = DatePart("ww", Datum, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)

            '** Wochenansicht +/- Wochen ***

            If Not VWoche = 0 Then
                KW = KW + VWoche
                LblVWoche.Text = "Geburtstage in der" & " " & KW & ". Woche"
                LblVWoche.Visible = True
            Else
                LblVWoche.Visible = False

            End If

            '********************************
            If KW = vKW(p) Then
                ' The week is compared with the week in which the birthday falls in the chosen
                ' year.
                LstWoche.Items.Add(Wkdate(p) & vbTab & Alter2(p) & ". " & "Geb." & Namen(p))
            End If


            ' Positive means the birthday is still ahead of the selected date, negative means it
            ' has passed. A birthday across the turn of the year counts in the neighbouring year.
            DateDiff(p) = DateAndTime.DateDiff("d", Datum, WDT(p))
            ' Example: with the chosen day 30 December and a birthday on 2 January, the first
            ' difference is -362; it is below -182, so the birthday is moved one year on and the
            ' difference becomes 3.
            If DateDiff(p) > 182 Then DateDiff(p) = DateAndTime.DateDiff("d", Datum, WDT(p).AddYears(-1))
            If DateDiff(p) < -182 Then DateDiff(p) = DateAndTime.DateDiff("d", Datum, WDT(p).AddYears(1))

            ' These three texts are reset for every record because the past-days block below
            ' overwrites them.
            Vortext = "  " & "Geburtstag hat    -> "
            Nachtext = " Tagen      :"
            STag = "   " & "in"

            '************** Vorschau-Block                                          Vorschaublock

            If DateDiff(p) <= 5 And DateDiff(p) > 0 Then
                ' Str puts a leading space before a positive number, which spaces the day count
                ' from the word "in".
                Tage = Str(DateDiff(p))
                PnlVorschau.Visible = True
                ' One day ahead shows "morgen" in place of the count and the word "Tagen".
                If DateDiff(p) = 1 Then
                    STag = "        morgen      :"
                    Nachtext = ""
                    Tage = ""




                End If

                If DateDiff(p) > 0 Then

                    LstVorschau.Items.Add(Vortext & STag & Tage & Nachtext & Namen(p))
                    ' LstV collects only the names of birthdays one to five days ahead; its count
                    ' is shown below.
                    LstV.Items.Add(Namen(p))
                End If

            End If


            '   ***********************************************   +/- Tage    aktuell Wochen
            If DateDiff(p) < 0 And DateDiff(p) >= -5 Then
                Tage = Str(DateDiff(p))
                ' Str gives "-3" for three days back; Val and Abs turn it into 3 for the text.
                TageZurück = Val(Tage)
                TageZurück = Math.Abs(TageZurück)
                PnlVorschau.Visible = True
                Vortext = "  " & "Geburtstag hatte -> "
                Nachtext = " Tagen     :"
                STag = "vor" & "  "

                ' One day back shows "gestern" and the count is left out of the line.
                If TageZurück = 1 Then
                    STag = "        gestern      :"
                    Nachtext = ""
                End If

                If DateDiff(p) < 0 Then
                    Zeile = Vortext & STag & TageZurück & Nachtext
                    If TageZurück = 1 Then
                        Zeile = Vortext & STag & Nachtext
                    End If

                    LstVorschau.Items.Add(Zeile & Namen(p))
                    ' LstR collects only the names of birthdays one to five days back.
                    LstR.Items.Add(Namen(p))
                End If
            End If

        Next p

        ' LblMinus shows the number of upcoming birthdays and LblPlus the number of past ones.
        LblMinus.Text = LstV.Items.Count
        LblPlus.Text = LstR.Items.Count

        ' Sternzeichen

        Select Case Datum
            ' The ranges are built as day-month-year text in the chosen year and converted by the
            ' current culture; each range includes both its end days.
            Case CDate("21.03." & ZJahr) To CDate("20.04." & ZJahr)
                TsternZ.Text = "Widder"
                PIcSternZ.Image = My.Resources.widder

            Case CDate("21.04." & ZJahr) To CDate("20.05." & ZJahr)
                TsternZ.Text = "Stier"
                PIcSternZ.Image = My.Resources.stier
            Case CDate("21.05." & ZJahr) To CDate("21.06." & ZJahr)
                TsternZ.Text = "Zwilling"
                PIcSternZ.Image = My.Resources.zwilling
            Case CDate("22.06." & ZJahr) To CDate("22.07." & ZJahr)
                TsternZ.Text = "Krebs"
                PIcSternZ.Image = My.Resources.krebs
            Case CDate("23.07." & ZJahr) To CDate("23.08." & ZJahr)
                TsternZ.Text = "Löwe"
                PIcSternZ.Image = My.Resources.loewe
            Case CDate("24.08." & ZJahr) To CDate("23.09." & ZJahr)
                TsternZ.Text = "Jungfrau"
                PIcSternZ.Image = My.Resources.jungfrau
            Case CDate("24.09." & ZJahr) To CDate("23.10." & ZJahr)
                TsternZ.Text = "Waage"
                PIcSternZ.Image = My.Resources.waage

            Case CDate("24.10." & ZJahr) To CDate("22.11." & ZJahr)
                TsternZ.Text = "Skorpion"
                PIcSternZ.Image = My.Resources.skorpion
            Case CDate("23.11." & ZJahr) To CDate("21.12." & ZJahr)
                TsternZ.Text = "Schütze"
                PIcSternZ.Image = My.Resources.schuetze
            ' Capricorn spans the turn of the year, so it is split into two ranges within the same
            ' year.
            Case CDate("22.12." & ZJahr) To CDate("31.12." & ZJahr)
                TsternZ.Text = "Steinbock"
                PIcSternZ.Image = My.Resources.steinbock
            Case CDate("01.01." & ZJahr) To CDate("20.01." & ZJahr)
                TsternZ.Text = "Steinbock"
                PIcSternZ.Image = My.Resources.steinbock
            Case CDate("21.01." & ZJahr) To CDate("19.02." & ZJahr)
                TsternZ.Text = "Wassermann"
                PIcSternZ.Image = My.Resources.wassermann
            Case CDate("20.02." & ZJahr) To CDate("20.03." & ZJahr)
                TsternZ.Text = "Fische"
                PIcSternZ.Image = My.Resources.fische

        End Select

        'Anzahl Geburtstage     in die TexBoxen schreiben

        TAnzahlDatensätze.Text = LstAll.Items.Count()
        TLstGesamt.Text = LstAll.Items.Count
        TLstJubiläen.Text = LstJubilare.Items.Count
        TLstWoche.Text = LstWoche.Items.Count
        TLstMonat.Text = LstMonat.Items.Count

        ' Both flags are cleared so that they affect this run only.
        AufHeuteGesetzt = False
        MonatGeblättert = False


    End Sub ' Ende Berechnen

    'Speichern *************************************************************************

    Public Sub Speichern()

        Dim Pfad1 As String
        Pfad1 = Application.StartupPath & "\Geburt.dat"
        ' The whole content of LstAll is written, so each insert, edit or restore becomes lasting
        ' only once this runs.
        ListBox_Save(LstAll, Pfad1)

        BtnAbbrechen.Enabled = True

        ' The loop repeats until no entry is selected, so the next Edit starts from an empty
        ' selection.
        Do While LstAll.SelectedIndices.Count() > 0
            LstAll.SelectedIndex = -1
        Loop
    End Sub
    '********************************************************************

    'Edit-Routine   Schreibt in Listbox LstInput Daten gesteuert durch

    Public Sub Edit()
        Dim sText As String
        Dim K As Integer
        Dim edat As String
        Dim ename As String
        Dim RowIdx As Integer
        Dim rowslen As Integer

        ' Editing works on one record only; with several records selected nothing happens.
        If LstAll.SelectedItems.Count > 1 Then

        Else


            '** Datensatz einlesen




            For RowIdx = 0 To LstAll.Items.Count - 1
                'Sätze einlesen in DB zum editieren

                sText = LstAll.SelectedItem ' Datensatz einlesen kompletter Satz

                rowslen = Len(sText)


                ' The name starts at character 13 and is trimmed, which removes the spaces
                ' Einfügen puts between date and name.
                ename = Mid(sText, 13, rowslen) ' Name trimmen
                edat = Strings.Left(sText, 10)          ' Datum aus dem Satz trennen

                '** Felder gefüllt machen

                TGeburtsdatum.Text = edat
                TFName.Text = Trim(ename)

                ' The unchanged record is kept so that Einfügen or the cancel button can put it
                ' back.
                Editsatz = sText

            Next


            '** Datensatz löschen
            For K = (LstAll.SelectedItems.Count - 1) To 0 Step -1
                ' Removing from the highest selected position down keeps the positions not yet
                ' removed valid.
                LstAll.Items.RemoveAt(LstAll.SelectedIndices(K))
            Next K


            '*************************************************
            BtnAbbrechen.Enabled = False
            ' These controls stay locked until Einfügen or the cancel button releases them, so no
            ' other record can be selected or deleted while an edit is pending.
            BtnAllesLöschen.Enabled = False
            BtnAbbrechen.Enabled = False
            BtnEdit.Enabled = False
            BtnLöschen.Enabled = False
            BtnSuch.Enabled = False
            LstAll.SelectionMode = SelectionMode.None
            TSuch.Text = ""
            BtnEinügen.Focus()
        End If
    End Sub

    Public Sub Einfügen()
        Dim sXin As String
        Dim ValidDatum As Boolean
        ' A valid entry needs a name and a ten-character date text that IsDate accepts, for
        ' example "07.03.1990".
        If Len(TGeburtsdatum.Text) = 10 And TFName.Text <> "" And IsDate(TGeburtsdatum.Text) Then
            ValidDatum = True
        Else
            ValidDatum = False
        End If

        If ValidDatum = True Then
            '** Gültiges Datum einfügen
        Else
            ' Invalid input is dropped. During an edit the pending record is put back unchanged.
            If Editsatz = "" Then
                Exit Sub
            End If
        End If



        ' This is the same layout Berechnen and Edit read: date, five spaces, name.
        sXin = TGeburtsdatum.Text & "     " & TFName.Text
        If ValidDatum = False Then sXin = Editsatz
        ' Listbox1 füllen und sortieren

        If Not LstAll.Items.Contains(sXin) Then

            LstAll.Items.Add(sXin)

        End If

        TFName.Text = ""
        TGeburtsdatum.Text = ""
        TFName.Focus()


        Do While LstAll.SelectedIndices.Count > 0

            LstAll.SelectedIndex = -1
        Loop
        ' Saving comes after the selection is cleared and before the controls are released, so the
        ' file holds the new record at once.
        Speichern()

        BtnAbbrechen.Enabled = True
        BtnAllesLöschen.Enabled = True
        BtnSuch.Enabled = True
        BtnEdit.Enabled = True
        BtnLöschen.Enabled = True
        BtnAllesLöschen.Enabled = True
        LstAll.SelectionMode = SelectionMode.One
        '*******



        '*******
        Editsatz = ""
    End Sub      ' Ende Einfügen



    Private Sub LstAll_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LstAll.KeyPress

        ' A key press starts an edit only when the name field is empty, so text already typed is
        ' not overwritten.
        If TFName.Text = "" Then

            Edit()

        Else
            Exit Sub

        End If
    End Sub

    Private Sub BtnEinügen_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnEinügen.KeyDown

    End Sub

    ' Edit abbrechen bei irrtümlichn Edit
    Private Sub BTnCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTnCancelEdit.Click

        ' An empty Editsatz means no edit is pending, so there is nothing to restore.
        If Editsatz = "" Then
            Exit Sub
        Else
            ' The record is put back as it was, and the controls locked by Edit are released.
            LstAll.Items.Add(Editsatz)
            Editsatz = ""
            TFName.Text = ""
            TGeburtsdatum.Text = ""
            BtnAbbrechen.Enabled = True
            BtnEdit.Enabled = True
            BtnLöschen.Enabled = True
            BtnAllesLöschen.Enabled = True
            LstAll.SelectionMode = SelectionMode.One
            BtnSuch.Enabled = True
        End If

    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Dim vTag As String
        Dim VMon As String
        Dim SearchDat As String
        Dim trennz As String

        trennz = "."
        vTag = MonthCalendar1.SelectionStart.Day.ToString
        ' Day and month are padded to two digits so that the text matches the record layout, for
        ' example day 7 becomes "07".
        If vTag < 10 Then
            vTag = "0" & vTag
        End If

        VMon = MonthCalendar1.SelectionStart.Month.ToString()
        If VMon < 10 Then
            VMon = "0" & VMon
        End If
        TGeburtsdatum.Text = vTag & trennz & VMon & trennz & MonthCalendar1.SelectionStart.Year.ToString
        ' During an edit the calendar only fills the date field and leaves the list untouched.
        If Editsatz <> "" Then

            Exit Sub           ' wenn Editsatz gefüllt
        End If

        ' Only day and month are searched, so every record born on that day in any year is found.
        SearchDat = vTag & trennz & VMon & trennz

        ' Several records can match, so the list is switched to multiple selection before they are
        ' marked.
        LstAll.SelectionMode = SelectionMode.MultiSimple
        LstAll.ClearSelected()
        LstFound.Items.Clear()


        For i As Integer = 0 To LstAll.Items.Count - 1

            ' Each match is both selected in LstAll and copied to LstFound.
            If LstAll.Items(i).ToString.ToLower.Contains(SearchDat) Then
                LstAll.SetSelected(i, True)

                LstFound.Items.Add(LstAll.Items(i))


            End If
        Next
        LstAll.Focus()
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HilfeToolStripMenuItem.Click

        FHile.Show()

    End Sub

    Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' After scrolling, the button offers the way back to today; DatumAkuell clears its text
        ' again.
        BtnRechts.Text = "Aktuelles Datum"


    End Sub

    Private Sub HScrollBar1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles HScrollBar1.ValueChanged

        Dim fDate As Double

        Try

            ' The scrollbar value is read as an OLE Automation date, a count of days.
            fDate = HScrollBar1.Value
            'Datumsfeld Vdatum einfüllen in Monatsliste

            Vdatum = FormatDateTime(DateTime.FromOADate(fDate), DateFormat.GeneralDate)

        Catch

        End Try

        ' Berechnen runs even when the conversion fails, and then uses the previous Vdatum.
        Berechnen()

    End Sub

    Public Sub DatumAkuell()
        Dim DA As Date = New Date()
        HScrollBar1.Enabled = True
        Try

            DA = DatAkt

            ' Setting Value raises ValueChanged, which already runs Berechnen with AufHeuteGesetzt
            ' still False. The call below runs it again with AufHeuteGesetzt set. A value outside the
            ' scrollbar range throws and is ignored.
            HScrollBar1.Value = DateTime.Now.Date.ToOADate

        Catch ex As Exception

        End Try

        ' Clearing the text hides the way back, since the view is now on today's date.
        BtnRechts.Text = ""

        AufHeuteGesetzt = True
        ' Both offsets are reset so that the month and week lists show the real month and week
        ' again.
        VMonat = 0
        VWoche = 0
        Berechnen()

    End Sub

    Private Sub Grp1_Click(sender As System.Object, e As System.EventArgs) Handles Grp1.Click
        ' Clicking the group box, the week label or BtnRechts all return the view to today's date.
        DatumAkuell()


    End Sub

    Private Sub LblWNr_Click(sender As System.Object, e As System.EventArgs) Handles LblWNr.Click
        DatumAkuell()

    End Sub

    Private Sub BtnRechts_Click(sender As System.Object, e As System.EventArgs) Handles BtnRechts.Click

        DatumAkuell()

    End Sub

End Class
