' Pages the GINFO display by month or by week, and supplies ISO 8601 week arithmetic. Each arrow
' picture box disables HScrollBar1 and relabels BtnRechts to offer a return to the current date.
' Then, unless Monat or KW is already at its limit, it steps VMonat or VWoche by one and calls
' Berechnen. CalendarWeek finds the Monday of an ISO week, and WeekCount builds on it.
Partial Public Class GINFO
    Inherits System.Windows.Forms.Form

    Private Sub PicBoxR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxR.Click
        HScrollBar1.Enabled = False
        BtnRechts.Text = "Aktuelles Datum"
        MonatGeblättert = True

        If Monat > 11 Then Exit Sub
        VMonat = VMonat + 1

        Berechnen()

    End Sub

    Private Sub PicBoxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxL.Click
        HScrollBar1.Enabled = False
        BtnRechts.Text = "Aktuelles Datum"
        MonatGeblättert = True

        If Monat = "01" Then Exit Sub
        VMonat = VMonat - 1

        Berechnen()

    End Sub

    Private Sub PicBoxWR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxWR.Click

        Dim Jahr As Integer = Date.Now.Year
        Dim WeekCount_nYear As Integer
        WeekCount_nYear = WeekCount(Jahr)

        HScrollBar1.Enabled = False

        BtnRechts.Text = "Aktuelles Datum"
        ' The upper week limit comes from the current calendar year's week count.
        If KW = WeekCount_nYear Then Exit Sub
        VWoche = VWoche + 1

        Berechnen()

    End Sub

    Private Sub PicBoxWL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBoxWL.Click
        HScrollBar1.Enabled = False
        BtnRechts.Text = "Aktuelles Datum"
        If KW = 1 Then Exit Sub
        VWoche = VWoche - 1

        Berechnen()

    End Sub

    Public Function WeekCount(ByVal nYear As Integer) As Integer

        ' Counts the weeks between the week-1 Mondays of two consecutive years. For 2020, week 1
        ' starts 30 Dec 2019 and the next year's week 1 starts 4 Jan 2021: 371 days \ 7 = 53.
        Return CalendarWeek(1, nYear + 1).Subtract(CalendarWeek(1, nYear)).Days \ 7
    End Function

    Public Function CalendarWeek(ByVal nWeek As Integer, ByVal nYear As Integer) As Date

        Dim jan4 As New Date(nYear, 1, 4)
        ' Maps DayOfWeek, where Sunday is 0, to Monday 1 through Sunday 7. Jan 4 is always in ISO
        ' week 1, so stepping back from it lands on that week's Monday.
        Dim jan4Day = ((jan4.DayOfWeek + 6) Mod 7) + 1
        Dim w1Mon As Date = jan4.AddDays(1 - jan4Day)
        Return w1Mon.AddDays((nWeek - 1) * 7)
    End Function

    Private Sub PnlDaten_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PnlDaten.Paint

    End Sub
End Class
