Imports System.IO
Imports System.Text
Imports Xunit

' The program's windows share one Geburt.dat and the default form instances: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as My.Application does: the default GINFO instance, shown and
''' activated, over a Geburt.dat that the test writes where the program reads it.
''' </summary>
Public MustInherit Class Programm
    Implements IDisposable

    Protected ReadOnly Heute As Date = Date.Today
    Protected Fenster As GINFO

    Protected Shared ReadOnly Property DatPfad As String
        Get
            Return Path.Combine(Application.StartupPath, "Geburt.dat")
        End Get
    End Property

    ''' <summary>A record as Einfügen writes it: the date, five spaces, the name.</summary>
    Protected Shared Function Satz(geburt As Date, name As String) As String
        Return geburt.ToString("dd.MM.yyyy") & "     " & name
    End Function

    ''' <summary>Two plain records, for the jobs that need no particular dates.</summary>
    Protected Shared ReadOnly ZweiSaetze As String() = {Satz(#4/3/1985#, "Clara Schmidt"), Satz(#7/9/1970#, "Dieter Roth")}

    Protected Sub Starten(ParamArray saetze As String())
        File.WriteAllLines(DatPfad, saetze, Encoding.Default)
        Fenster = My.MyProject.Forms.GINFO
        Dim aktiviert = False
        AddHandler Fenster.Activated, Sub() aktiviert = True
        Fenster.Show()
        Warten(Function() aktiviert)
    End Sub

    Protected Shared Sub Warten(bedingung As Func(Of Boolean))
        Dim uhr = Diagnostics.Stopwatch.StartNew()
        Do Until bedingung()
            Assert.True(uhr.ElapsedMilliseconds < 10000, "Zeitüberschreitung")
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Protected Shared Function Datei() As String()
        Return File.ReadAllLines(DatPfad, Encoding.Default)
    End Function

    ''' <summary>LstAll is Protected; the test reads it as the window holds it.</summary>
    Protected ReadOnly Property Liste As ListBox
        Get
            Return CType(Fenster.PnlAll.Controls("LstAll"), ListBox)
        End Get
    End Property

    Protected Function Eintraege() As String()
        Return Liste.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>Moves the date scroll bar to a day, as the user drags it.</summary>
    Protected Sub Blaettern(tag As Date)
        Fenster.HScrollBar1.Value = CInt(tag.ToOADate())
    End Sub

    ''' <summary>Clicks a picture box, which has no PerformClick.</summary>
    Protected Shared Sub Klicken(bild As PictureBox)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(bild, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the click; a message box that it opens is answered with its default button (Yes) or
    ''' closed with No. Returns whether a box was shown.
    ''' </summary>
    Protected Function Antworten(ja As Boolean, klick As Action) As Boolean
        Dim beantwortet = False
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box.AcceptButton IsNot Nothing Then
                        uhr.Stop()
                        beantwortet = True
                        If ja Then
                            box.AcceptButton.PerformClick()
                        Else
                            box.Controls.OfType(Of Button)().First(Function(b) b.Text = "No").PerformClick()
                        End If
                        Exit For
                    End If
                Next
            End Sub
        uhr.Start()
        klick()
        uhr.Dispose()
        Return beantwortet
    End Function

    Protected Shared Function IsoWoche(tag As Date) As Integer
        Dim donnerstag = tag.AddDays(3 - (tag.DayOfWeek + 6) Mod 7)
        Return (donnerstag.DayOfYear - 1) \ 7 + 1
    End Function

    Protected Shared Function Sternzeichen(tag As Date) As String
        Dim grenzen = {120, 219, 320, 420, 520, 621, 722, 823, 923, 1023, 1122, 1221}
        Dim namen = {"Steinbock", "Wassermann", "Fische", "Widder", "Stier", "Zwilling", "Krebs", "Löwe",
                     "Jungfrau", "Waage", "Skorpion", "Schütze", "Steinbock"}
        Return namen(grenzen.Count(Function(g) tag.Month * 100 + tag.Day > g))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each offen In Application.OpenForms.Cast(Of Form)().ToList()
            offen.Close()
        Next
        File.Delete(DatPfad)
    End Sub
End Class
