Imports System.IO
Imports Xunit

''' <summary>The rules that the jobs rest on.</summary>
Public Class Regeln
    Inherits Programm

    <Fact>
    Public Sub Sternzeichen_an_den_Grenzen_und_ueber_den_Jahreswechsel()
        Starten(ZweiSaetze)
        ' Each entry gives the last day of one sign and the first day of the next. The sign that
        ' spans the new year is checked on both 1 January and 31 December.
        Dim grenzen = {"01.01. Steinbock", "20.01. Steinbock", "21.01. Wassermann", "19.02. Wassermann",
                       "20.02. Fische", "20.03. Fische", "21.03. Widder", "20.04. Widder", "21.04. Stier",
                       "20.05. Stier", "21.05. Zwilling", "21.06. Zwilling", "22.06. Krebs", "22.07. Krebs",
                       "23.07. Löwe", "23.08. Löwe", "24.08. Jungfrau", "23.09. Jungfrau", "24.09. Waage",
                       "23.10. Waage", "24.10. Skorpion", "22.11. Skorpion", "23.11. Schütze", "21.12. Schütze",
                       "22.12. Steinbock", "31.12. Steinbock"}
        For Each grenze In grenzen
            ' "20.01. Steinbock" gives "20.01." plus the year, e.g. "20.01.2025". In ParseExact
            ' "." is a literal character, so the parse does not depend on the culture's date
            ' separator.
            Dim tag = Date.ParseExact(grenze.Substring(0, 6) & Heute.Year, "dd.MM.yyyy", Nothing)
            Blaettern(tag)
            ' From index 7 onward the entry holds the sign's name.
            Assert.Equal(grenze.Substring(7), Fenster.TsternZ.Text)
        Next
    End Sub

    <Fact>
    Public Sub Wochenzahl_und_erste_Woche_nach_ISO()
        ' Starten is needed here only for a window whose methods can be called.
        Starten(Satz(#4/3/1985#, "Clara Schmidt"))
        ' For 2026, week 1 starts on 29 December 2025, because 4 January 2026 is a Sunday. For
        ' 2027 it starts on 4 January 2027. That is 371 days apart, and 371 \ 7 gives 53 weeks.
        Assert.Equal(53, Fenster.WeekCount(2026))
        ' For 2025, week 1 starts on 30 December 2024, because 4 January is a Saturday. The next
        ' week 1 starts 364 days later, which gives 52 weeks.
        Assert.Equal(52, Fenster.WeekCount(2025))
        Assert.Equal(#12/29/2025#, Fenster.CalendarWeek(1, 2026))
        Assert.Equal(#1/4/2027#, Fenster.CalendarWeek(1, 2027))
        ' Week 53 starts 52 × 7 = 364 days after 29 December 2025.
        Assert.Equal(#12/28/2026#, Fenster.CalendarWeek(53, 2026))
    End Sub

    <Fact>
    Public Sub Jubilaeen_nur_fuer_runde_Alter()
        Dim jahr = Date.Today.Year
        ' All birthdays fall in early May of this year, and each age is the difference in years.
        ' The list therefore does not depend on whether May has already passed.
        Starten(Satz(New Date(jahr - 9, 5, 1), "Neun"), Satz(New Date(jahr - 10, 5, 2), "Zehn"),
                Satz(New Date(jahr - 25, 5, 3), "Fünfundzwanzig"), Satz(New Date(jahr - 26, 5, 4), "Sechsundzwanzig"),
                Satz(New Date(jahr - 90, 5, 5), "Neunzig"), Satz(New Date(jahr - 95, 5, 6), "Fünfundneunzig"))
        ' Ages 10, 25 and 90 are listed; ages 9, 26 and 95 are not.
        Assert.Equal({"02.05.   10.Geb.      Zehn", "03.05.   25.Geb.      Fünfundzwanzig", "05.05.   90.Geb.      Neunzig"},
                     Fenster.LstJubilare.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub Vorschau_nennt_morgen_gestern_und_Tage()
        Dim tag As New Date(Heute.Year, 6, 15)
        ' Sechs, six days ahead, is left out, while Vier, four days back, is shown. The preview
        ' therefore ends before six days ahead.
        Starten(Satz(tag.AddDays(1).AddYears(-30), "Morgen"), Satz(tag.AddDays(-1).AddYears(-30), "Gestern"),
                Satz(tag.AddDays(3).AddYears(-30), "Drei"), Satz(tag.AddDays(-4).AddYears(-30), "Vier"),
                Satz(tag.AddDays(6).AddYears(-30), "Sechs"), Satz(#1/2/1990#, "Januar"), Satz(#12/30/1980#, "Dezember"))
        Blaettern(tag)
        ' The order of the preview list is not part of the rule, so both sides are sorted.
        Assert.Equal({"  Geburtstag hat    ->         morgen      :   Morgen",
                      "  Geburtstag hatte ->         gestern      :   Gestern",
                      "  Geburtstag hat    ->    in 3 Tagen      :   Drei",
                      "  Geburtstag hatte -> vor  4 Tagen     :   Vier"}.OrderBy(Function(s) s),
                     Fenster.LstVorschau.Items.Cast(Of String)().OrderBy(Function(s) s))
        ' LblMinus counts the past birthdays and LblPlus the coming ones; here that is two of
        ' each.
        Assert.Equal("2", Fenster.LblMinus.Text)
        Assert.Equal("2", Fenster.LblPlus.Text)

        ' Across the turn of the year.
        Blaettern(New Date(Heute.Year, 12, 29))
        Assert.Equal({"  Geburtstag hat    ->         morgen      :   Dezember",
                      "  Geburtstag hat    ->    in 4 Tagen      :   Januar"},
                     Fenster.LstVorschau.Items.Cast(Of String)().OrderBy(Function(s) s))

        ' From 3 January, 2 January was yesterday and 30 December was four days back.
        Blaettern(New Date(Heute.Year, 1, 3))
        Assert.Equal({"  Geburtstag hatte ->         gestern      :   Januar",
                      "  Geburtstag hatte -> vor  4 Tagen     :   Dezember"},
                     Fenster.LstVorschau.Items.Cast(Of String)().OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub Vorschauzaehler_zeigen_null_ohne_Geburtstage_in_der_Naehe()
        Dim tag As New Date(Heute.Year, 3, 10)
        ' The chosen day lies halfway between the two birthdays, two days on each side.
        Starten(Satz(tag.AddDays(2).AddYears(-30), "Bald"), Satz(tag.AddDays(-2).AddYears(-40), "Eben"))
        Blaettern(tag)
        Assert.Equal("1", Fenster.LblMinus.Text)
        Assert.Equal("1", Fenster.LblPlus.Text)

        Blaettern(New Date(Heute.Year, 7, 10))
        ' On 10 July no birthday is within reach. The list is empty and the counters show "0"
        ' rather than staying empty.
        Assert.Empty(Fenster.LstVorschau.Items)
        Assert.Equal("0", Fenster.LblMinus.Text)
        Assert.Equal("0", Fenster.LblPlus.Text)
    End Sub

    <Fact>
    Public Sub Speichern_und_Lesen_behalten_Umlaute_und_fehlende_Datei_leert_die_Liste()
        Starten(Satz(#4/3/1985#, "Clara Schmidt"))
        ' The round trip uses a temporary file rather than Geburt.dat, so it does not touch the
        ' window's own records.
        Dim pfad = Path.Combine(Path.GetTempPath(), "GINFO2010-Umlaute.dat")
        Dim namen = {"01.02.1960     Jürgen Weiß", "03.04.1970     Änne Öztürk"}
        Using quelle As New ListBox(), ziel As New ListBox()
            quelle.Items.AddRange(namen)
            Fenster.ListBox_Save(quelle, pfad)
            Fenster.ListBox_Read(ziel, pfad)
            ' Ü, Ä, Ö and ß come back unchanged, so saving and reading use matching encodings.
            Assert.Equal(namen, ziel.Items.Cast(Of String)())

            File.Delete(pfad)
            Fenster.ListBox_Read(ziel, pfad)
            ' ziel held two entries before this call, so reading a missing file still clears the
            ' list.
            Assert.Empty(ziel.Items)
        End Using
    End Sub
End Class
