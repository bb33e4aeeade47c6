' Drives the form's two layouts with click handlers: an entry layout with side panels, calendar
' tooltips and a selectable LstAll, and a resting layout where LstAll is not selectable and the
' anniversary list is visible. Deletions and full clears change LstAll and then call Speichern,
' while deletions and insertions also call Berechnen, so the list box holds the working data.
' ListBox_Save and ListBox_Read turn a list box into a text file of one item per line and back.
' Two search paths select matching LstAll entries case-insensitively, one also copying hits into
' LstFound, whose over-wide entries get a hover tooltip.
Imports System.IO
Partial Public Class GINFO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches to the entry layout: the window grows to 522 pixels tall, the cover panel moves up
    ''' to y 3, the anniversary list hides and LstAll shifts right to x 121 with single selection so
    ''' a row can be picked. The entry fields are cleared, the name box gets focus, and BtnWocheJahr
    ''' stays disabled until BtnAbbrechen_Click re-enables it.
    ''' </summary>
    Private Sub BtnDaten_Click(sender As Object, e As EventArgs) Handles BtnDaten.Click
        ToolTip1.SetToolTip(LstAll, "EinfachKlick: Selektieren  Doppelklick: Edit")
        ToolTip1.SetToolTip(MonthCalendar1, "Anklicken des Tagesadtums zeigt dazugehörige Einträge in der Liste")
        Me.Size = New System.Drawing.Size(495, 522)
        DatumAkuell()
        PnlLinks.Visible = True
        PnlRechts.Visible = True
        PnlAbdeckung.Visible = True
        PnlAbdeckung.Location = New System.Drawing.Point(6, 3)
        LblJubilare.Visible = False
        LstJubilare.Visible = False
        LblAll.Location = New System.Drawing.Point(121, 14)
        LstAll.Location = New System.Drawing.Point(121, 30)
        PnlDaten.Visible = True
        PnlWocheJahr.Visible = False
        PnlAll.Visible = True
        PnlAll.Location = New System.Drawing.Point(7, 180)
        PnlSuchen.Visible = False
        BtnWocheJahr.Enabled = False
        LstAll.SelectionMode = SelectionMode.One
        TGeburtsdatum.Text = ""
        TFName.Text = ""
        TFName.Focus()
        TSuch.Text = ""
    End Sub
    ''' <summary>
    ''' Undoes BtnDaten_Click position by position (height 430, cover at y 27, list back at x 2),
    ''' makes LstAll non-selectable again and runs Berechnen before the side panels hide.
    ''' </summary>
    Private Sub BtnAbbrechen_Click(sender As Object, e As EventArgs) Handles BtnAbbrechen.Click
        Me.Size = New System.Drawing.Size(495, 430)
        ToolTip1.SetToolTip(LstAll, "")
        PnlAbdeckung.Visible = False
        PnlAbdeckung.Location = New System.Drawing.Point(6, 27)
        LblAll.Location = New System.Drawing.Point(2, 0)
        LstAll.Location = New System.Drawing.Point(2, 20)
        LblJubilare.Visible = True
        LstJubilare.Visible = True
        PnlDaten.Visible = False
        PnlWocheJahr.Visible = True
        BtnWocheJahr.Enabled = True
        PnlAll.Location = New System.Drawing.Point(7, 201)
        LstAll.SelectionMode = SelectionMode.None
        Berechnen()
        PnlLinks.Visible = False
        PnlRechts.Visible = False
    End Sub
    Private Sub LstAll_Click(sender As Object, e As EventArgs) Handles LstAll.Click
        ' Clicks only take effect once BtnEdit is enabled, which BtnSuch_Click does when it finds
        ' a match.
        If Not BtnEdit.Enabled Then
            Exit Sub
        End If
        LstAll.SelectionMode = SelectionMode.One
        Dim txt As String

        For item As Integer = 0 To LstAll.Items.Count - 1
            txt = LstAll.SelectedItem
        Next

    End Sub
    Private Sub LstAll_DoubleClick(sender As Object, e As EventArgs) Handles LstAll.DoubleClick
        ' Double-click editing only starts while the name field is empty.
        If Not TFName.Text = "" Then Exit Sub
        Edit()
    End Sub
    Private Sub BtnEinügen_Click(sender As Object, e As EventArgs) Handles BtnEinügen.Click
        ' Berechnen follows Einfügen here, as it does after deletions and the layout reset.
        Einfügen()
        Berechnen()
    End Sub
    Private Sub TGeburtsdatum_TextChanged(sender As Object, e As EventArgs) Handles TGeburtsdatum.TextChanged
        ' Focus jumps to the insert button once the date text is exactly 10 characters, such as
        ' 01.02.1990, parses as a date and a name is present; And evaluates all three tests
        ' without short-circuiting.
        If Len(TGeburtsdatum.Text) = 10 And Not TFName.Text = "" And IsDate(TGeburtsdatum.Text) Then
            BtnEinügen.Focus()
        End If
    End Sub
    Private Sub BtnLöschen_Click(sender As Object, e As EventArgs) Handles BtnLöschen.Click
        ' Only one selected row can be deleted; no selection (-1) or several selected rows end the
        ' handler before the prompt appears.
        If LstAll.SelectedIndex = -1 Or LstAll.SelectedItems.Count > 1 Then
            Exit Sub
        End If
        Dim result = MessageBox.Show("Sind Sie sicher ? Datensatz wird unwideruflich gelöscht", "Achtung!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If result = DialogResult.Yes Then
            ' Removes from the highest selected index downward so a removal cannot shift indices
            ' still to be used; with the guard above, this loop removes exactly one item.
            For i As Integer = (LstAll.SelectedItems.Count - 1) To 0 Step -1
                LstAll.Items.RemoveAt(LstAll.SelectedIndices(i))
            Next
            ' Speichern runs only on the Yes path, after the list has changed.
            Speichern()
        Else
            Exit Sub
        End If
        ' The integer count is converted to text implicitly by VB.
        TAnzahlDatensätze.Text = LstAll.Items.Count
        Berechnen()
    End Sub
    ''' <summary>
    ''' Writes each item's ToString as one line, overwriting sFile because append is False, in
    ''' Encoding.Default, the same encoding ListBox_Read uses, so text written here reads back
    ''' unchanged.
    ''' </summary>
    Public Sub ListBox_Save(ByVal ListBox As ListBox, ByVal sFile As String)
        Dim xSW As System.IO.StreamWriter
        Dim i As Int16

        xSW = New System.IO.StreamWriter(sFile, False, System.Text.Encoding.Default)

        For i = 0 To ListBox.Items.Count - 1
            xSW.WriteLine(ListBox.Items(i))
        Next

        ' Closing flushes the buffered lines to the file.
        xSW.Close()
    End Sub
    ''' <summary>
    ''' Clears the list first, so a missing file leaves it empty rather than unchanged; otherwise
    ''' each line becomes one item until ReadLine returns Nothing at end of file.
    ''' </summary>
    Public Sub ListBox_Read(ByVal ListBox As ListBox, ByVal sFile As String)
        Dim xSR As System.IO.StreamReader
        Dim sContent As String

        ListBox.Items.Clear()
        Dim FI As New FileInfo(sFile)
        If FI.Exists Then
            xSR = New System.IO.StreamReader(sFile, System.Text.Encoding.Default)

            Do
                sContent = xSR.ReadLine()

                If IsNothing(sContent) Then Exit Do

                ListBox.Items.Add(sContent)
            Loop

            xSR.Close()
        End If
    End Sub
    ''' <summary>
    ''' After a Yes every entry is removed and the empty list is handed to Speichern; both branches
    ''' leave the handler.
    ''' </summary>
    Private Sub BtnAllesLöschen_Click(sender As Object, e As EventArgs) Handles BtnAllesLöschen.Click
        Dim result = MessageBox.Show("Sind Sie sicher ? Alle Daten gehen unwiderruflich verloren", "Achtung!    Gesamtliste vollständig Löschen ?", _
                                     MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        If result = DialogResult.Yes Then
            LstAll.Items.Clear()
            Speichern()
            Exit Sub
        Else
            Exit Sub
        End If
    End Sub
    Private Sub BtnEdit_Click(sender As Object, e As EventArgs) Handles BtnEdit.Click
        ' Edit needs a selected row; with none (-1) nothing happens.
        If LstAll.SelectedIndex = -1 Then
            Exit Sub
        End If
        Edit()
    End Sub
    ''' <summary>
    ''' Shows the week/year panel at y 201 in place of PnlAll and hides the search panel, also
    ''' moving it down to y 491; AuswahlKreis moves to x 400, while Button3 and BtnSuchen put it
    ''' back at x 89.
    ''' </summary>
    Private Sub BtnWocheJahr_Click(sender As Object, e As EventArgs) Handles BtnWocheJahr.Click
        PnlAll.Visible = False
        PnlWocheJahr.Location = New System.Drawing.Point(7, 201)
        PnlSuchen.Visible = False
        PnlSuchen.Location = New System.Drawing.Point(174, 491)
        AuswahlKreis.Location = New System.Drawing.Point(400, 57)
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' y 580 lies below both form heights used here (430 and 522), so the panel is out of view.
        PnlWocheJahr.Location = New System.Drawing.Point(7, 580)
        PnlAll.Visible = True
        AuswahlKreis.Location = New System.Drawing.Point(89, 57)
        DatumAkuell()
    End Sub
    ''' <summary>
    ''' Opens the search panel at the top of the form, resets the query, hit count and LstFound, and
    ''' shows PictureBox4 in place of the hit panel.
    ''' </summary>
    Private Sub BtnSuchen_Click(sender As Object, e As EventArgs) Handles BtnSuchen.Click
        PnlWocheJahr.Location = New System.Drawing.Point(7, 580)
        PnlAll.Visible = True
        PnlSuchen.Visible = True
        PnlSuchen.Location = New System.Drawing.Point(174, 2)
        PnlSuchen.Size = New System.Drawing.Size(135, 197)
        TSuchen.Focus()
        TSuchen.Text = ""
        TFound.Text = ""
        PnlFound.Visible = False
        PictureBox4.Visible = True
        LstFound.Items.Clear()
        AuswahlKreis.Location = New System.Drawing.Point(89, 57)
    End Sub
    Private Sub BTnSearch_Click(sender As Object, e As EventArgs)
        LstAll.SelectionMode = SelectionMode.One
        Dim suchtext As String
        suchtext = TSuchen.Text
        For i As Integer = 0 To LstAll.Items.Count - 1
            ' This comparison is case-sensitive, unlike BtnSearch_Click_1 and BtnSuch_Click.
            If LstAll.Items.Item(i).ToString().Contains(suchtext) Then
                LstAll.SetSelected(i, True)
            End If
        Next
    End Sub
    Private Sub BtnSearchCancel_Click_1(sender As Object, e As EventArgs)
        PnlSuchen.Visible = False
        PnlSuchen.Location = New System.Drawing.Point(174, 491)
        LstAll.SelectionMode = SelectionMode.None
    End Sub
    Private Sub ProgrammInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgrammInfoToolStripMenuItem.Click
        Info.Show()
    End Sub
    Private Sub BeendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub TSuchen_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            BtnSearchCancel.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Berechnen and Activate run only when the formatted time is exactly 00:00:01, so they fire
    ''' just after midnight and only if a tick falls inside that second.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim ZeitDat As String = Format(Now, "HH:mm:ss")
        If Not ZeitDat = "00:00:01" Then
            Exit Sub
        Else
            Berechnen()
            Activate()
        End If
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        PnlSuchen.Location = New System.Drawing.Point(21, 5)
    End Sub
    ''' <summary>
    ''' Clicking the query box clears earlier hits and their count.
    ''' </summary>
    Private Sub TSuchen_Click(sender As Object, e As EventArgs) Handles TSuchen.Click
        LstFound.Items.Clear()
        TFound.Text = ""
    End Sub
    ''' <summary>
    ''' Enter moves focus to BtnSearch instead of starting the search.
    ''' </summary>
    Private Sub TSuchen_KeyDown1(sender As Object, e As KeyEventArgs) Handles TSuchen.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnSearch.Focus()
        End If
    End Sub
    Private Sub TSuchen_TextChanged(sender As Object, e As EventArgs) Handles TSuchen.TextChanged
        LstFound.Items.Clear()
    End Sub
    ''' <summary>
    ''' Lowercases both query and items, so "mai" finds "Mai"; each match is selected in LstAll and
    ''' copied to LstFound. An empty query matches every item, since Contains of an empty string is
    ''' true. Under SelectionMode.One each SetSelected replaces the previous one, so the last match
    ''' stays selected.
    ''' </summary>
    Private Sub BtnSearch_Click_1(sender As Object, e As EventArgs) Handles BtnSearch.Click
        TFound.Text = ""
        LstAll.SelectionMode = SelectionMode.One
        Dim suchtext As String
        suchtext = TSuchen.Text
        suchtext = LCase(suchtext)
        For i As Integer = 0 To LstAll.Items.Count - 1
            If LstAll.Items.Item(i).ToString.ToLower.Contains(suchtext) Then
                LstAll.SetSelected(i, True)
                LstFound.Items.Add(LstAll.Items(i))
            End If
        Next
        ' The hit panel and count appear only for two or more matches; one or zero matches leave
        ' PictureBox4 showing with no count.
        If LstFound.Items.Count > 1 Then
            PnlFound.Visible = True
            PictureBox4.Visible = False
            TFound.Text = LstFound.Items.Count
        Else
            PnlFound.Visible = False
            PictureBox4.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Hides the panel by moving it down to y 491 and makes LstAll non-selectable again.
    ''' </summary>
    Private Sub BtnSearchCancel_Click(sender As Object, e As EventArgs) Handles BtnSearchCancel.Click
        PnlSuchen.Visible = False
        PnlSuchen.Location = New System.Drawing.Point(174, 491)
        LstAll.SelectionMode = SelectionMode.None
    End Sub
    Private Sub TSuch_Click(sender As Object, e As EventArgs) Handles TSuch.Click
        ' Setting SelectionMode first makes the check below true, so any selection is dropped
        ' before a new query is typed.
        LstAll.SelectionMode = SelectionMode.One
        If LstAll.SelectionMode = SelectionMode.One Then
            LstAll.SelectedItem = Nothing
        End If
        TSuch.Text = String.Empty
    End Sub
    Private Sub TSuch_KeyDown(sender As Object, e As KeyEventArgs) Handles TSuch.KeyDown
        If e.KeyCode = Keys.Enter Then
            BtnSuch.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Each keystroke drops the current selection while LstAll is selectable, so an earlier match
    ''' does not stay highlighted.
    ''' </summary>
    Private Sub TSuch_TextChanged(sender As Object, e As EventArgs) Handles TSuch.TextChanged
        If LstAll.SelectionMode = SelectionMode.One Then
            LstAll.SelectedItem = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Case-insensitive like BtnSearch_Click_1 but without LstFound; each hit enables BtnEdit,
    ''' which LstAll_Click requires, and focuses LstAll, leaving the last match selected.
    ''' </summary>
    Private Sub BtnSuch_Click(sender As Object, e As EventArgs) Handles BtnSuch.Click
        LstAll.SelectionMode = SelectionMode.One
        Dim suchtext As String
        suchtext = TSuch.Text
        suchtext = LCase(suchtext)
        For i As Integer = 0 To LstAll.Items.Count - 1
            If LstAll.Items.Item(i).ToString.ToLower().Contains(suchtext) Then
                LstAll.SetSelected(i, True)
                BtnEdit.Enabled = True
                LstAll.Focus()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Clears the hover tooltip when the pointer leaves the list.
    ''' </summary>
    Private Sub LstFound_MouseLeave(sender As Object, e As EventArgs) Handles LstFound.MouseLeave
        oToolTip.SetToolTip(LstFound, "")
        Refresh()
    End Sub
    ''' <summary>
    ''' Shows an item's full text as a tooltip only when it is wider than the list's client area;
    ''' otherwise the tooltip text becomes empty.
    ''' </summary>
    Private Sub LstFound_MouseMove(sender As Object, e As MouseEventArgs) Handles LstFound.MouseMove
        Dim sToolTip As String = ""
        Dim i As Integer
        ' Tooltips are worked out only while no mouse button is held.
        If e.Button = 0 Then
            With LstFound
                ' Cursor.Position is in screen coordinates, so it is converted to list coordinates
                ' before IndexFromPoint, which returns -1 below the last item.
                Dim pos As Point = .PointToClient(Cursor.Position)
                i = .IndexFromPoint(pos)
                If (i >= 0) Then
                    Dim s As String
                    s = .Items(i).ToString()
                    Using g As Graphics = .CreateGraphics()
                        'measure width of current listbox item
                        Dim stringSize As Drawing.SizeF
                        Dim stringWidth As Integer
                        ' GenericTypographic measures without the default format's extra padding;
                        ' for example, a string 180 pixels wide in a list 130 pixels wide gets a
                        ' tooltip, one 100 pixels wide does not.
                        stringSize = g.MeasureString(s, .Font, 0, Drawing.StringFormat.GenericTypographic)
                        stringWidth = stringSize.Width
                        If (stringWidth > .ClientRectangle.Width) Then
                            sToolTip = s
                        End If
                    End Using
                Else
                End If
            End With
        End If
        ' The tooltip is set only when its text differs, so it is not reset on every mouse move.
        If Not oToolTip.GetToolTip(LstFound) = sToolTip Then oToolTip.SetToolTip(LstFound, sToolTip)
    End Sub
End Class
