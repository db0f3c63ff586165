' Runs the pattern section of the main form. It has two thumbnail strips: one for cut shapes
' (prg.Schnitt) and one for pattern images (prg.Muster), whose selected indices are kept in
' My.Settings.MusterSchnitt and My.Settings.MusterBild. Each strip's Paint handler draws the
' selected item in the middle with neighbours on either side, and stores how many fit per side in
' anzahlMusterbuttons, which the MouseDown handlers reuse to map a click back to an index. Clicks,
' step buttons and reset buttons all follow the same order: change the setting, invalidate the
' strip, then call prg.createVisitenkarte. A link downloads further pattern images into
' prg.PfadMuster and appends them to prg.Muster, and the step buttons start and stop TimerMuster
' while held.
Imports System.Drawing.Drawing2D
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------
    ' Schnitt-Buttons anzeigen und Auswahl mit Mausklick
    '-----------------------------------------------------------------------
    Private Sub PanelMusterSchnitt_Paint_1(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelMusterSchnitt.Paint
        ' Any exception while drawing, for example a stored MusterSchnitt outside prg.Schnitt, is
        ' swallowed, so the strip is simply left partly drawn.
        Try
            Dim R As Rectangle
            R.Width = PanelMusterSchnitt.Width - 150
            R.Height = PanelMusterSchnitt.Height

            Dim LGB As New LinearGradientBrush(R, Color.FromArgb(100, 100, 100), Color.FromArgb(200, 200, 200), _
                          LinearGradientMode.Vertical)
            LGB.SetBlendTriangularShape(0.2)
            LGB.Dispose()
            ' Pixel page units keep all coordinates below in device pixels.
            e.Graphics.PageUnit = GraphicsUnit.Pixel

            ' Thumbnails per side are half of (panel width minus 150), minus 110, in steps of 70
            ' pixels. Example: width 850 gives R.Width 700, then 350 - 110 = 240, and 240 \ 70 = 3
            ' per side. The count is shared with both MouseDown handlers and with the other
            ' strip's Paint, so it holds whatever the last painted strip computed.
            anzahlMusterbuttons = ((R.Width \ 2) - 80 - 30) \ 70
            ' Neighbour i sits (i - 1) * 70 pixels further out: left slots start at centre - 100,
            ' right slots at centre + 55, each 50x50 at y 18. Slots past either end of the array
            ' stay empty.
            For i As Integer = 1 To anzahlMusterbuttons
                If My.Settings.MusterSchnitt - i >= 0 Then
                    e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt - i), PanelUnten.Width \ 2 - 100 - (i - 1) * 70, 18, 50, 50)
                End If
                If My.Settings.MusterSchnitt + i <= prg.Schnitt.GetUpperBound(0) Then
                    e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt + i), PanelUnten.Width \ 2 + 55 + (i - 1) * 70, 18, 50, 50)
                End If
            Next

            ' The selected cut is drawn wider (70x50) across the middle, between the two innermost
            ' neighbours.
            e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt), PanelUnten.Width \ 2 - 35, 18, 70, 50)

            ' Two nested frames, orange and then yellow one pixel further out, mark the selected
            ' cell.
            e.Graphics.DrawRectangle(Pens.Orange, PanelUnten.Width \ 2 - 38, 5, 75, 75)
            e.Graphics.DrawRectangle(Pens.Yellow, PanelUnten.Width \ 2 - 39, 4, 77, 77)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PanelMusterSchnitt_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PanelMusterSchnitt.MouseDown
        ' -1 means no thumbnail was hit. It stays so when the click falls between slots or on the
        ' centre image, and the range check below then ignores the click.
        Dim zähler As Integer = -1
        ' Only the band from y 18 to 67 counts, matching the 50-pixel-high thumbnails drawn at y
        ' 18.
        If e.Y > 17 And e.Y < 68 Then
            For i As Integer = 1 To anzahlMusterbuttons
                ' Uses the same geometry as the Paint handler: left slot i covers centre - 100 -
                ' (i-1)*70 up to 50 pixels right of that, exclusive at both edges. Example with
                ' centre 400: slot 2 spans x 231 to 279.
                If e.X > PanelUnten.Width \ 2 - 100 - (i - 1) * 70 And e.X < PanelUnten.Width \ 2 - 100 + 50 - (i - 1) * 70 Then
                    zähler = My.Settings.MusterSchnitt - i
                End If
            Next
            For i As Integer = 1 To anzahlMusterbuttons
                If e.X > PanelUnten.Width \ 2 + 55 + (i - 1) * 70 And e.X < PanelUnten.Width \ 2 + 55 + 50 + (i - 1) * 70 Then
                    zähler = My.Settings.MusterSchnitt + i
                End If
            Next
            ' Rejects the no-hit value and indices before 0 or past the end, which come from
            ' clicking an empty slot near either end of the array.
            If zähler >= 0 And zähler <= prg.Schnitt.GetUpperBound(0) Then
                ' The setting is written before Invalidate, so the repaint it queues centres on
                ' the new index.
                My.Settings.MusterSchnitt = zähler
                PanelMusterSchnitt.Invalidate()
                prg.createVisitenkarte()
            End If
        End If

    End Sub

    '-----------------------------------------------------------------------
    ' Muster anzeigen und Auswahl mit Mausklick
    '-----------------------------------------------------------------------
    Private Sub PanelMusterBild_Paint_1(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelMusterBild.Paint
        Try
            Dim R As Rectangle
            R.Width = PanelMusterBild.Width - 150
            R.Height = PanelMusterBild.Height

            Dim LGB As New LinearGradientBrush(R, Color.FromArgb(150, 150, 150), Color.FromArgb(200, 200, 200), _
                          LinearGradientMode.Vertical)
            LGB.SetBlendTriangularShape(0.2)
            LGB.Dispose()
            e.Graphics.PageUnit = GraphicsUnit.Pixel

            ' Same formula as the cut strip, so both strips overwrite the same shared count.
            anzahlMusterbuttons = ((R.Width \ 2) - 80 - 30) \ 70
            For i As Integer = 1 To anzahlMusterbuttons
                If My.Settings.MusterBild - i >= 0 Then
                    e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild - i), PanelUnten.Width \ 2 - 100 - (i - 1) * 70, 18, 50, 50)
                End If
                If My.Settings.MusterBild + i <= prg.Muster.GetUpperBound(0) Then
                    e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild + i), PanelUnten.Width \ 2 + 55 + (i - 1) * 70, 18, 50, 50)
                End If
            Next

            ' The selected pattern is drawn as a 70x70 square starting 43 pixels left of centre at
            ' y 8, inside the frames drawn next.
            e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild), PanelUnten.Width \ 2 - 43, 8, 70, 70)

            e.Graphics.DrawRectangle(Pens.Orange, PanelUnten.Width \ 2 - 46, 5, 75, 75)
            e.Graphics.DrawRectangle(Pens.Yellow, PanelUnten.Width \ 2 - 47, 4, 77, 77)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub PanelMusterBild_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PanelMusterBild.MouseDown
        Dim zähler As Integer = -1
        If e.Y > 17 And e.Y < 68 Then
            For i As Integer = 1 To anzahlMusterbuttons
                If e.X > PanelUnten.Width \ 2 - 100 - (i - 1) * 70 And e.X < PanelUnten.Width \ 2 - 100 + 50 - (i - 1) * 70 Then
                    zähler = My.Settings.MusterBild - i
                End If
            Next
            For i As Integer = 1 To anzahlMusterbuttons
                If e.X > PanelUnten.Width \ 2 + 55 + (i - 1) * 70 And e.X < PanelUnten.Width \ 2 + 55 + 50 + (i - 1) * 70 Then
                    zähler = My.Settings.MusterBild + i
                End If
            Next
            ' The extra comparison with the current MusterBild stops a click that changes nothing
            ' from resetting the sliders below.
            If zähler >= 0 And zähler <= prg.Muster.GetUpperBound(0) And My.Settings.MusterBild <> zähler Then
                ' Choosing another pattern resets colour shift, transparency and brightness in the
                ' settings and on their track bars, and sets Musterart to 0, all before the new
                ' index is stored and the card rebuilt.
                My.Settings.MusterFarbverschiebung = 1
                TrackBarFarbverschiebung.Value = 1
                My.Settings.MusterTransparenz = 1
                TrackBarTransparenz.Value = 1
                My.Settings.MusterHelligkeit = 1
                TrackBarHelligkeit.Value = 10
                My.Settings.MusterBild = zähler
                My.Settings.Musterart = 0
                PanelMusterBild.Invalidate()
                prg.createVisitenkarte()
            End If
        End If

    End Sub

    '-----------------------------------------------------------------------
    ' Buttons für Kartengestaltung
    '-----------------------------------------------------------------------
    Private Sub ButtonDesignStart_Click_1(sender As Object, e As System.EventArgs) Handles ButtonDesignStart.Click
        ' Jumps straight to the first cut.
        My.Settings.MusterSchnitt = 0
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonSchnittZurück_Click_1(sender As Object, e As System.EventArgs) Handles ButtonSchnittZurück.Click
        ' The first line steps back only above 0; the second also pulls a stored value that is
        ' already negative back to 0.
        If My.Settings.MusterSchnitt > 0 Then My.Settings.MusterSchnitt -= 1
        If My.Settings.MusterSchnitt < 0 Then My.Settings.MusterSchnitt = 0
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonSchnittVor_Click_1(sender As Object, e As System.EventArgs) Handles ButtonSchnittVor.Click
        ' Steps forward only below the last index of prg.Schnitt; the second line clamps a stored
        ' value that lies past the end.
        If My.Settings.MusterSchnitt < prg.Schnitt.GetUpperBound(0) Then My.Settings.MusterSchnitt += 1
        If My.Settings.MusterSchnitt > prg.Schnitt.GetUpperBound(0) Then My.Settings.MusterSchnitt = prg.Schnitt.GetUpperBound(0)
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    ''' <summary>
    ''' Resets both the pattern image and the cut to index 0, and Musterart to 0, repainting both
    ''' strips before the card is rebuilt.
    ''' </summary>
    Private Sub ButtonMusterLöschen_Click_1(sender As Object, e As System.EventArgs) Handles ButtonMusterLöschen.Click
        My.Settings.MusterBild = 0
        My.Settings.MusterSchnitt = 0
        My.Settings.Musterart = 0
        PanelMusterBild.Invalidate()
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub

    ''' <summary>
    ''' Like the delete button, but the selected cut is left as it is.
    ''' </summary>
    Private Sub ButtonMusterBildStart_Click(sender As Object, e As System.EventArgs) Handles ButtonMusterBildStart.Click
        My.Settings.MusterBild = 0
        My.Settings.Musterart = 0
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonMusterZurück_Click_1(sender As Object, e As System.EventArgs) Handles ButtonMusterZurück.Click
        If My.Settings.MusterBild > 0 Then My.Settings.MusterBild -= 1
        If My.Settings.MusterBild < 0 Then My.Settings.MusterBild = 0
        ' Each change of the pattern index through these buttons also sets Musterart back to 0, as
        ' the click handler does.
        My.Settings.Musterart = 0
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonMusterVor_Click_1(sender As Object, e As System.EventArgs) Handles ButtonMusterVor.Click
        If My.Settings.MusterBild < prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild += 1
        If My.Settings.MusterBild > prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild = prg.Muster.GetUpperBound(0)
        My.Settings.Musterart = 0
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonMusterFarbe_Click(sender As Object, e As System.EventArgs) Handles ButtonMusterFarbe.Click
        FormHintergrund.auswahl = "Muster"
        ' auswahl is set before the dialog opens. ShowDialog blocks until FormHintergrund closes,
        ' and only then are createBitmaps and createVisitenkarte called, in that order.
        FormHintergrund.ShowDialog()
        prg.createBitmaps()
        prg.createVisitenkarte()
    End Sub


    Private Sub LinkLabelMusterladen_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelMusterladen.LinkClicked
        Me.Cursor = Cursors.WaitCursor
        Dim nummer As Integer
        'Zwei Downloads: SF_MusterKlein (für den Vorschaubutton) und SF_Muster für Entstehung
        Dim PfadKlein As String = "", PfadGroß As String = ""
        Try
            ' Numbers run from 1 to MusterMax and are written with four digits (7 becomes 0007) in
            ' both file names. A number counts as present when its small preview file exists, so a
            ' repeated click fetches only the missing ones.
            For nummer = 1 To My.Settings.MusterMax
                PfadKlein = prg.PfadMuster & "SF_MusterKlein" & nummer.ToString("0000") & ".jpg"
                PfadGroß = prg.PfadMuster & "SF_Muster" & nummer.ToString("0000") & ".jpg"
                If Not File.Exists(PfadKlein) Then
                    ' The full image is fetched before the preview. With showUI True the call
                    ' shows a progress dialog, uses a 500 ms connection timeout, overwrites
                    ' existing files, and throws if the user cancels, which lands in the outer
                    ' Catch.
                    My.Computer.Network.DownloadFile _
                        ("http://www.downloads.example/download/Grafikpaket/Muster2/SF_Muster" & nummer.ToString("0000") & ".jpg", _
                         PfadGroß, "", "", True, 500, True, FileIO.UICancelOption.ThrowException)
                    My.Computer.Network.DownloadFile _
                        ("http://www.downloads.example/download/Grafikpaket/Muster2/SF_MusterKlein" & nummer.ToString("0000") & ".jpg", _
                         PfadKlein, "", "", True, 500, True, FileIO.UICancelOption.ThrowException)
                    Try
                        ' ReDim Preserve makes nummer the array's last index and keeps earlier
                        ' entries, so the preview can be stored in that slot.
                        ReDim Preserve prg.Muster(nummer)
                        prg.Muster(nummer) = New Bitmap(PfadKlein)
                        ' Selecting the new number and calling Refresh, which paints at once,
                        ' shows each new pattern in the strip while the loop is still running.
                        My.Settings.MusterBild = nummer
                        PanelMusterBild.Refresh()
                        prg.createVisitenkarte()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        ' If the preview can't be loaded, the slot gets a blank image, so no empty
                        ' slot is left for later numbers, and the loop goes on with the next number.
                        prg.Muster(nummer) = New Bitmap(50, 50)
                    End Try
                End If
            Next
            ' The link is hidden only when the whole loop finished without an exception. After a
            ' failure it stays visible for another try.
            LinkLabelMusterladen.Visible = False
        Catch ex As Exception
            ' A failure stops the loop at the current number. Numbers fetched earlier stay on disk
            ' and in prg.Muster.
            MessageBox.Show(ex.Message, "Fehler beim Download", MessageBoxButtons.OK)
            ' Lösche die heruntergeladenen Musterbilder, damit nicht eine Datei dabei ist, welche die Probleme bereitet hat
            Try
                ' Only the two paths of the number being fetched are deleted, and errors while
                ' deleting are ignored by the empty Catch.
                If File.Exists(PfadKlein) Then File.Delete(PfadKlein)
                If File.Exists(PfadGroß) Then File.Delete(PfadGroß)
            Catch
            End Try
        End Try
        ' The success path and the failure path both reach this line, so the wait cursor is always
        ' reset.
        Me.Cursor = Cursors.Default
    End Sub
    '-----------------------------------------------------------------------
    ' Buttons für Kartengestaltung MouseDown=>Timer
    '-----------------------------------------------------------------------
    Private Sub ButtonSchnittZurück_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonSchnittZurück.MouseDown
        ' Pressing a step button starts TimerMuster; MouseUp or leaving the button stops it, so
        ' the timer runs only while the button is held down over it.
        TimerMuster.Start()
    End Sub

    Private Sub ButtonSchnittVor_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonSchnittVor.MouseDown
        TimerMuster.Start()
    End Sub
    Private Sub ButtonSchnittVor_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonSchnittVor.MouseLeave
        TimerMuster.Stop()
    End Sub

    Private Sub ButtonSchnittVor_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonSchnittVor.MouseUp
        TimerMuster.Stop()
    End Sub

    Private Sub ButtonSchnittZurück_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonSchnittZurück.MouseLeave
        TimerMuster.Stop()
    End Sub

    Private Sub ButtonSchnittZurück_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonSchnittZurück.MouseUp
        TimerMuster.Stop()
    End Sub

    Private Sub ButtonMusterVor_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonMusterVor.MouseLeave
        TimerMuster.Stop()
    End Sub
    Private Sub ButtonMusterVor_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonMusterVor.MouseUp
        TimerMuster.Stop()
    End Sub
    Private Sub ButtonMusterZurück_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonMusterZurück.MouseDown
        TimerMuster.Start()
    End Sub

    Private Sub ButtonMusterZurück_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonMusterZurück.MouseLeave
        TimerMuster.Stop()
    End Sub

    Private Sub ButtonMusterZurück_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonMusterZurück.MouseUp
        TimerMuster.Stop()
    End Sub
    ''' <summary>
    ''' Each title panel is drawn by prg.paintGlastitel with the panel's own size and caption.
    ''' </summary>
    Private Sub PanelTitelEmpfänger_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelEmpfänger.Paint
        prg.paintGlastitel(e.Graphics, PanelTitelEmpfänger.Size, "Empfänger")
    End Sub

    Private Sub PanelTitelRechnung_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        prg.paintGlastitel(e.Graphics, PanelTitelRechnung.Size, "Rechnung")
    End Sub

    Private Sub PanelTitelArtikel_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelArtikel.Paint
        prg.paintGlastitel(e.Graphics, PanelTitelArtikel.Size, "Artikel")
    End Sub

End Class
