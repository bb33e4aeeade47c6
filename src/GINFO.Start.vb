' Loading sets today's date, takes the working date from Vdatum or else today, maps the scroll bar
' onto the current year and recalculates; each activation updates the calendar's today date and
' recalculates, unless exactly one list entry is selected.
Partial Public Class GINFO
    Inherits System.Windows.Forms.Form

    Private Sub GINFO_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MonthCalendar1.TodayDate = Date.Today
        If LstAll.SelectedItems.Count = 1 Then
        Else
            DatumAkuell()
            Call Berechnen()
        End If
    End Sub
    Private Sub GINFO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DatAkt = Date.Now.Date
        Dim JahrAkt As String = Date.Now.Year
        AufHeuteGesetzt = False
        MonatAkt = Date.Now.Date.ToString("MM")
        If Vdatum = "" Then
            DatVario = Date.Now.Date
        Else
            DatVario = Vdatum
        End If
        Try
            ' Bounds are OLE Automation day numbers, so one scroll unit is one day; any failed
            ' date conversion or out-of-range value falls into the empty Catch.
            HScrollBar1.Minimum = CDate("01.01." & JahrAkt).ToOADate
            HScrollBar1.Maximum = CDate("31.12." & JahrAkt).ToOADate
            HScrollBar1.Value = CDate(DatVario).ToOADate
        Catch
        End Try
        Call Berechnen()
        Me.Size = New Drawing.Size(495, 430)
    End Sub
End Class
