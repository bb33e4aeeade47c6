Imports System.Globalization
Imports System.Reflection
Imports Xunit

''' <summary>One test for each job of the program, through its buttons, fields and lists.</summary>
Public Class Aufgaben
    Inherits Programm

    ''' <summary>
    ''' Weekday names are compared in German, e.g. "Montag", so the test does not depend on the
    ''' culture of the machine it runs on.
    ''' </summary>
    Private Shared ReadOnly Deutsch As New CultureInfo("de-DE")

    <Fact>
    Public Sub Start_zeigt_Datum_Woche_Sternzeichen_Geburtstage_und_Jubilaeen()
        ' Anna is born exactly 30 years before today, so she has today's birthday and reaches a
        ' jubilee age. Bernd's birthday lies 40 days ahead and his age is 43, so he must show up
        ' in neither place.
        Starten(Satz(Heute.AddYears(-30), "Anna Müller"), Satz(Heute.AddYears(-43).AddDays(40), "Bernd Schulz"))

        ' The day label holds the day without a leading zero, e.g. "5", not "05".
        Assert.Equal(Heute.Day.ToString(), Fenster.LblDatum.Text)
        Assert.Equal(Heute.ToString("dddd", Deutsch), Fenster.LblWochentag.Text)
        Assert.Equal(IsoWoche(Heute) & ". Woche", Fenster.LblWNr.Text)
        Assert.Equal(Sternzeichen(Heute), Fenster.TsternZ.Text)
        Assert.Equal("Anna Müller", Fenster.TGebHeuteName.Text.Trim())
        Assert.Equal("und wird 30 Jahre alt", Fenster.TGebHeuteAlter.Text)
        ' The jubilee line is "dd.MM.", three spaces, the age with ".Geb.", three spaces, then
        ' three more spaces and the name. Only Anna's age counts as a jubilee here.
        Assert.Equal({Heute.ToString("dd.MM.") & "   30.Geb.   " & "   Anna Müller"}, Fenster.LstJubilare.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Einfuegen_schreibt_den_Satz_in_Liste_und_Datei()
        Starten(ZweiSaetze)
        ' The data view is opened first; the insertion fields and the list of records are used
        ' after this click.
        Fenster.BtnDaten.PerformClick()

        Fenster.TFName.Text = "Emil Weiß"
        Fenster.TGeburtsdatum.Text = "24.12.1980"
        Fenster.BtnEinügen.PerformClick()

        Assert.Contains("24.12.1980     Emil Weiß", Eintraege())
        Assert.Contains("24.12.1980     Emil Weiß", Datei())
        ' Two records plus the inserted one give three lines, so Einfügen adds exactly one line
        ' and leaves the other two in place.
        Assert.Equal(3, Datei().Length)
    End Sub

    <Fact>
    Public Sub Einfuegen_ohne_Name_oder_mit_falschem_Datum_aendert_nichts()
        Starten(ZweiSaetze)
        Dim vorher = Datei()
        Fenster.BtnDaten.PerformClick()

        Fenster.TGeburtsdatum.Text = "24.12.1980"
        ' The first attempt has a date but no name. The second has a name but 31 February, which
        ' is not a real date.
        Fenster.BtnEinügen.PerformClick()
        Fenster.TFName.Text = "Emil Weiß"
        Fenster.TGeburtsdatum.Text = "31.02.1980"
        Fenster.BtnEinügen.PerformClick()

        Assert.Equal(vorher, Datei())
        ' The list is compared with the file's earlier lines, so it also keeps the file's order.
        Assert.Equal(vorher, Eintraege())
    End Sub

    <Fact>
    Public Sub Editieren_ersetzt_den_gesuchten_Satz()
        Starten(ZweiSaetze)
        Fenster.BtnDaten.PerformClick()
        ' The lowercase "roth" finds "Dieter Roth", so the search ignores case. It also selects
        ' the hit, which enables BtnEdit.
        Fenster.TSuch.Text = "roth"
        Fenster.BtnSuch.PerformClick()
        Assert.Equal("09.07.1970     Dieter Roth", Liste.SelectedItem)
        Assert.True(Fenster.BtnEdit.Enabled)

        ' Edit moves the record into the input fields and takes it out of the list until it is
        ' inserted again or editing is cancelled.
        Fenster.BtnEdit.PerformClick()
        Assert.Equal("Dieter Roth", Fenster.TFName.Text)
        Assert.Equal("09.07.1970", Fenster.TGeburtsdatum.Text)
        Assert.DoesNotContain("09.07.1970     Dieter Roth", Eintraege())

        Fenster.TFName.Text = "Dieter Rothe"
        Fenster.BtnEinügen.PerformClick()
        ' The file still has two lines, so the edited record replaces the old one rather than
        ' being added beside it.
        Assert.Equal({"03.04.1985     Clara Schmidt", "09.07.1970     Dieter Rothe"}, Datei())
    End Sub

    <Fact>
    Public Sub Cancel_beim_Editieren_stellt_den_Satz_wieder_her()
        Starten(ZweiSaetze)
        Fenster.BtnDaten.PerformClick()
        Fenster.TSuch.Text = "clara"
        Fenster.BtnSuch.PerformClick()
        Fenster.BtnEdit.PerformClick()
        Fenster.TFName.Text = "Clara Schmid"

        ' Cancel puts the taken-out record back unchanged, clears the name field and leaves the
        ' file as it was.
        Fenster.BTnCancelEdit.PerformClick()

        Assert.Contains("03.04.1985     Clara Schmidt", Eintraege())
        Assert.Equal(2, Liste.Items.Count)
        Assert.Equal("", Fenster.TFName.Text)
        Assert.Equal({"03.04.1985     Clara Schmidt", "09.07.1970     Dieter Roth"}, Datei())

        ' Einfügen with an invalid date puts the record back unchanged, as cancel does.
        Fenster.TSuch.Text = "clara"
        Fenster.BtnSuch.PerformClick()
        Fenster.BtnEdit.PerformClick()
        ' An empty date makes this insertion invalid.
        Fenster.TGeburtsdatum.Text = ""
        Fenster.BtnEinügen.PerformClick()
        Assert.Equal({"03.04.1985     Clara Schmidt", "09.07.1970     Dieter Roth"}, Datei())
    End Sub

    <Fact>
    Public Sub Loeschen_entfernt_den_gewaehlten_Satz_nach_Ja()
        Starten(ZweiSaetze)
        Fenster.BtnDaten.PerformClick()
        ' Right after opening the data view nothing is selected, so deleting opens no message box
        ' and the file keeps both records.
        Assert.False(Antworten(True, Sub() Fenster.BtnLöschen.PerformClick()))

        Fenster.TSuch.Text = "clara"
        Fenster.BtnSuch.PerformClick()
        ' After the search selects Clara, a confirmation box opens, and its default button, Yes,
        ' deletes her record.
        Assert.True(Antworten(True, Sub() Fenster.BtnLöschen.PerformClick()))

        Assert.Equal({"09.07.1970     Dieter Roth"}, Eintraege())
        Assert.Equal({"09.07.1970     Dieter Roth"}, Datei())
    End Sub

    <Fact>
    Public Sub Alle_loeschen_leert_Liste_und_Datei_nur_nach_Ja()
        Starten(ZweiSaetze)
        Fenster.BtnDaten.PerformClick()

        ' Answering No still counts as a box being shown, but both lines stay in the file.
        Assert.True(Antworten(False, Sub() Fenster.BtnAllesLöschen.PerformClick()))
        Assert.Equal(2, Datei().Length)

        Assert.True(Antworten(True, Sub() Fenster.BtnAllesLöschen.PerformClick()))
        Assert.Empty(Eintraege())
        Assert.Empty(Datei())
    End Sub

    <Fact>
    Public Sub Suche_listet_Treffer_und_zaehlt_ab_zwei()
        ' Two records share the surname Schmidt and one is a Roth, giving a search with two hits
        ' and one with a single hit.
        Starten(Satz(#4/3/1985#, "Clara Schmidt"), Satz(#7/9/1970#, "Dieter Schmidt"), Satz(#1/2/1990#, "Eva Roth"))
        Fenster.BtnSuchen.PerformClick()
        Assert.True(Fenster.PnlSuchen.Visible)

        Fenster.TSuchen.Text = "SCHMIDT"
        Fenster.BtnSearch.PerformClick()
        Assert.Equal(2, Fenster.LstFound.Items.Count)
        ' The hit counter is filled for two hits. For a single hit, as in the next search, it
        ' stays empty.
        Assert.Equal("2", Fenster.TFound.Text)

        Fenster.TSuchen.Text = "roth"
        Fenster.BtnSearch.PerformClick()
        Assert.Equal({"02.01.1990     Eva Roth"}, Fenster.LstFound.Items.Cast(Of String)())
        Assert.Equal("", Fenster.TFound.Text)

        Fenster.BtnSearchCancel.PerformClick()
        ' Cancelling the search hides its panel again.
        Assert.False(Fenster.PnlSuchen.Visible)
    End Sub

    <Fact>
    Public Sub Kalendertag_fuellt_das_Datum_und_waehlt_die_Geburtstage()
        Starten(Satz(#4/3/1985#, "Clara Schmidt"), Satz(#4/3/1990#, "Eva Roth"), Satz(#7/9/1970#, "Dieter Roth"))
        Fenster.BtnDaten.PerformClick()

        Dim tag As New Date(Heute.Year, 4, 3)
        Fenster.MonthCalendar1.SetDate(tag)
        ' SetDate alone does not raise DateSelected, which only a click by the user raises.
        ' Calling the protected OnDateSelected through reflection raises it as a click would.
        GetType(MonthCalendar).GetMethod("OnDateSelected", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(Fenster.MonthCalendar1, {New DateRangeEventArgs(tag, tag)})

        ' The date field takes the chosen day in "dd.MM.yyyy" form.
        Assert.Equal(tag.ToString("dd.MM.yyyy"), Fenster.TGeburtsdatum.Text)
        ' Both records born on 3 April are selected whatever their year, and Dieter's July date is
        ' not. Sorting keeps the comparison independent of the selection order.
        Assert.Equal({"03.04.1985     Clara Schmidt", "03.04.1990     Eva Roth"}, Liste.SelectedItems.Cast(Of String)().OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub Schiebebalken_rechnet_fuer_den_Tag_und_Aktuelles_Datum_kehrt_zurueck()
        Dim tag As New Date(Heute.Year, 3, 1)
        ' The date is shifted by one day when today is 1 March, so the scroll bar always leaves
        ' today and the return through BtnRechts is visible. Both 1 and 2 March fall under Fische.
        If tag = Heute Then tag = tag.AddDays(1)
        ' A birthday on 29 February is counted in years without that day too.
        Starten(Satz(tag.AddYears(-20), "Clara Schmidt"), Satz(#7/9/1970#, "Dieter Roth"), Satz(#2/29/2000#, "Lea Schaltjahr"))

        ' Clara turns 20 on this day, so the birthday panel shows her age for the chosen date
        ' rather than for today.
        Blaettern(tag)
        Assert.Equal(tag.Day.ToString(), Fenster.LblDatum.Text)
        Assert.Equal("März", Fenster.LblMonat.Text)
        Assert.Equal(tag.ToString("dddd", Deutsch), Fenster.LblWochentag.Text)
        Assert.Equal(IsoWoche(tag) & ". Woche", Fenster.LblWNr.Text)
        Assert.Equal("Fische", Fenster.TsternZ.Text)
        Assert.True(Fenster.PnlGebHeute.Visible)
        Assert.Equal("und wird 20 Jahre alt", Fenster.TGebHeuteAlter.Text)

        ' With the scroll bar on another day, BtnRechts brings every label back to today.
        Fenster.BtnRechts.PerformClick()
        Assert.Equal(Heute.Day.ToString(), Fenster.LblDatum.Text)
        Assert.Equal(IsoWoche(Heute) & ". Woche", Fenster.LblWNr.Text)
        Assert.False(Fenster.PnlGebHeute.Visible)
    End Sub

    <Fact>
    Public Sub Woche_und_Monat_blaettern_und_halten_an_Januar_und_Dezember()
        Dim tag As New Date(Heute.Year, 6, 15)
        ' Juni Zwei's birthday is seven days after Juni Eins', so it always falls in the following
        ' ISO week.
        Starten(Satz(tag.AddYears(-30), "Juni Eins"), Satz(tag.AddDays(7).AddYears(-40), "Juni Zwei"),
                Satz(New Date(1980, 1, 5), "Januar Kind"), Satz(New Date(1981, 12, 5), "Dezember Kind"))
        Blaettern(tag)
        ' The week and year view replaces the main panel; the week list shows only birthdays in
        ' the ISO week of the scrolled date.
        Fenster.BtnWocheJahr.PerformClick()
        Assert.False(Fenster.PnlAll.Visible)
        Assert.Equal(1, Fenster.LstWoche.Items.Count)
        Assert.EndsWith("Juni Eins", Fenster.LstWoche.Items(0))

        ' PicBoxWR advances VWoche by one. The week is far from the year's last week, so the
        ' WeekCount guard does not stop it.
        Klicken(Fenster.PicBoxWR)
        Assert.Equal("Geburtstage in der " & (IsoWoche(tag) + 1) & ". Woche", Fenster.LblVWoche.Text)
        Assert.Equal(1, Fenster.LstWoche.Items.Count)
        Assert.EndsWith("Juni Zwei", Fenster.LstWoche.Items(0))
        Klicken(Fenster.PicBoxWL)
        Assert.EndsWith("Juni Eins", Fenster.LstWoche.Items(0))

        ' From June, five steps back reach January. The sixth click meets the "01" guard in
        ' PicBoxL_Click and leaves the month at 01.
        For i = 1 To 6
            Klicken(Fenster.PicBoxL)
        Next
        Assert.Equal("Geburtstage im Monat: 01", Fenster.LblMonatsliste.Text)
        Assert.EndsWith("Januar Kind", Fenster.LstMonat.Items(0))
        Klicken(Fenster.PicBoxR)
        Assert.Equal("Geburtstage im Monat: 02", Fenster.LblMonatsliste.Text)
        ' From February, ten steps reach December. The eleventh click meets the guard Monat > 11
        ' and stays on 12.
        For i = 1 To 11
            Klicken(Fenster.PicBoxR)
        Next
        Assert.Equal("Geburtstage im Monat: 12", Fenster.LblMonatsliste.Text)
        Assert.EndsWith("Dezember Kind", Fenster.LstMonat.Items(0))
        Klicken(Fenster.PicBoxL)
        Assert.Equal("Geburtstage im Monat: 11", Fenster.LblMonatsliste.Text)

        ' Button3 goes back to the main panel and to today's date.
        Fenster.Button3.PerformClick()
        Assert.True(Fenster.PnlAll.Visible)
        Assert.Equal(Heute.Day.ToString(), Fenster.LblDatum.Text)
    End Sub

    <Fact>
    Public Sub Menue_oeffnet_Info_und_Hilfe_und_beendet()
        Dim tag As New Date(Heute.Year, 6, 15)
        ' Moving off today is what makes the checks meaningful: each menu item must bring the date
        ' back to today.
        If tag = Heute Then tag = tag.AddDays(1)
        Starten(ZweiSaetze)
        Blaettern(tag)

        Fenster.ProgrammInfoToolStripMenuItem.PerformClick()
        ' The info window is found among the open forms, and exactly one must be open.
        Dim infoBox = Application.OpenForms.OfType(Of Info)().Single()
        Assert.Equal(Heute.Day.ToString(), Fenster.LblDatum.Text)
        ' Button1 closes the info window and disposes of it.
        infoBox.Button1.PerformClick()
        Assert.True(infoBox.IsDisposed)

        Blaettern(tag)
        Fenster.HilfeToolStripMenuItem.PerformClick()
        Dim hilfe = Application.OpenForms.OfType(Of FHile)().Single()
        Assert.Equal(Heute.Day.ToString(), Fenster.LblDatum.Text)
        ' The help window's text explains Einfügen.
        Assert.Contains("Einfügen", hilfe.TextBox1.Text)
        hilfe.BtnFHileBeenden.PerformClick()

        Fenster.BeendenToolStripMenuItem.PerformClick()
        ' Beenden closes the main window and disposes of it.
        Assert.True(Fenster.IsDisposed)
    End Sub
End Class
