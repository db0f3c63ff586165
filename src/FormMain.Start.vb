' Runs the main window's life cycle and its editing controls. On load it reads the address and
' article XML files into data sets, checks the licence, measures screen DPI and has the `prg`
' module build the bitmaps and the card. On close it saves the settings and writes both data sets
' back. In between, the text boxes, dialogs and pattern buttons change `My.Settings` and then call
' `prg.createVisitenkarte` to rebuild the card. `My.Settings` and `prg` hold all the shared state.
' `createBitmaps` runs before the first `createVisitenkarte`, and a file that failed to load is
' recorded so that closing does not write over it.
Imports System.IO
Imports System.Drawing.Drawing2D
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' `InitializeComponent` has to create the controls before the `Load` handler sets their
    ''' indices and autocomplete sources.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Adress- und Artikeldatei, die beim Start nicht gelesen werden konnte: Beenden überschreibt sie nicht
    Private DateiAdressenUngelesen As String = ""
    Private DateiArtikelUngelesen As String = ""

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Settings and dialogs, the address XML and the article XML each have their own Try, so a
    ''' failure stops no later save. The error is shown and the form still closes. A file that
    ''' could not be read at start is not overwritten.
    ''' </summary>
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' `My.Settings` is saved first, then `setting.save` and the two dialogs. An exception in
        ' any of these skips only the rest of this block, not the XML writes that follow.
        Try
            My.Settings.Save()
            setting.save()
            ' The opinion dialog comes up on every close while `DialogMeinung` is false. This
            ' method never sets that flag itself.
            If Not My.Settings.DialogMeinung Then Dim frm = New FrmMeinung : frm.ShowDialog()

            'Kurzer Werbetext
            If Not prg.vollversion Then
                Dim werbung As New FormWerbung
                werbung.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            ' Compares the current path with the one `Load` recorded as unreadable. If the setting
            ' now names a different file, the data set is written to it.
            If My.Settings.DateiAdressen <> DateiAdressenUngelesen Then DataSetAdressen.WriteXml(My.Settings.DateiAdressen)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            If My.Settings.DateiArtikel <> DateiArtikelUngelesen Then DataSetArtikel.WriteXml(My.Settings.DateiArtikel)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

#Region "Initialisierung"
    ''' <summary>
    ''' Sets up the controls, loads the data files, decides between full version and shareware,
    ''' builds the card bitmaps and then runs the update and first-start prompts. A licence failure
    ''' or an unpaid flag can end the process partway through.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 needs both combo boxes to have at least one item. Otherwise setting it throws
        ' `ArgumentOutOfRangeException`.
        ComboBoxStatus.SelectedIndex = 0
        ToolStripComboBox1.SelectedIndex = 0
        'AutoCompleteConfigurieren
        TextBoxAbsFirma.AutoCompleteCustomSource = My.Settings.AutoTextFirma
        ' Each sender field has its own collection. The matching `LostFocus` handlers further down
        ' add new entries to these same settings collections.
        TextBoxAbsName.AutoCompleteCustomSource = My.Settings.AutoTextName
        TextBoxAbsOrt.AutoCompleteCustomSource = My.Settings.AutoTextOrt
        TextBoxAbsPos.AutoCompleteCustomSource = My.Settings.AutoTextPos
        TextBoxAbsPostfach.AutoCompleteCustomSource = My.Settings.AutoTextPostfach
        TextBoxAbsStraße.AutoCompleteCustomSource = My.Settings.AutoTextStraße

        'Artikel
        TextBoxArtikel1.AutoCompleteCustomSource = My.Settings.AutoText
        ' All 24 article boxes share the single `My.Settings.AutoText` collection. No handler in
        ' this class adds to it.
        TextBoxArtikel2.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel3.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel4.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel5.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel6.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel7.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel8.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel9.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel10.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel11.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel12.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel13.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel14.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel15.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel16.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel17.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel18.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel19.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel20.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel21.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel22.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel23.AutoCompleteCustomSource = My.Settings.AutoText
        TextBoxArtikel24.AutoCompleteCustomSource = My.Settings.AutoText

        PanelArtikel.Dock = DockStyle.Fill
        setComboMwstInit()
        init()
        ' Cleared on every start, so no invoice file carries over from the previous session.
        My.Settings.DateiRechnung = ""

        ' Vorlage lade
        Try
            ' A missing file leaves the data set empty. An unreadable one is reported and kept
            ' as it is when the program closes.
            If File.Exists(My.Settings.DateiAdressen) Then DataSetAdressen.ReadXml(My.Settings.DateiAdressen)
        Catch ex As Exception
            ' Records the path so that `FormClosing` skips writing this file and leaves the
            ' unreadable content untouched.
            DateiAdressenUngelesen = My.Settings.DateiAdressen
            MessageBox.Show(ex.Message)
        End Try

        Try
            If File.Exists(My.Settings.DateiArtikel) Then DataSetArtikel.ReadXml(My.Settings.DateiArtikel)
        Catch ex As Exception
            DateiArtikelUngelesen = My.Settings.DateiArtikel
            MessageBox.Show(ex.Message)
        End Try

        ' `GetUpperBound(0)` is the last index, so an upper bound of 9 means ten loaded patterns.
        ' If `MusterMax` is 20, the link for loading more patterns becomes visible.
        If prg.Muster.GetUpperBound(0) < My.Settings.MusterMax Then LinkLabelMusterladen.Visible = True
        ' A stored index past the end of `prg.Muster` is reset to 0, so the pattern paint handler
        ' and the buttons start from a valid index.
        If My.Settings.MusterBild > prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild = 0
        'Titelzeile
        Me.Text = My.Application.Info.ProductName & "  V " & My.Settings.Programmversion
        ' Full version is off until `prg.Lizenz` accepts the stored number, key and code. Only
        ' then does `prg.freischalten` run.
        prg.vollversion = False
        ' Wenn freigeschaltet dann Vollversion
        If Not setting.Rechnungsnummer = "" Then
            If prg.Lizenz(setting.Rechnungsnummer, setting.Key, setting.Code) Then
                prg.vollversion = True
                prg.freischalten()
            End If
        End If
        If Not prg.vollversion Then Me.Text += " (Sharewareversion - Hinweis auf dem Ausdruck)"
        'DPI ermitteln
        Dim g As Graphics
        ' Dividing dots per inch by 25.4 gives pixels per millimetre. At 96 DPI that is 96 / 25.4
        ' ≈ 3.78, which goes into `prg.mmX` and `prg.mmY`. The `Graphics` object is disposed right
        ' after.
        g = CreateGraphics()
        prg.mmX = g.DpiX / 25.4F
        prg.mmY = g.DpiY / 25.4F
        g.Dispose()

        ' Brightness is stored as a fraction of the track bar scale, so 0.5 becomes 5.
        ' Transparency is stored unscaled. Either value outside the track bar's Minimum to Maximum
        ' range throws.
        TrackBarHelligkeit.Value = My.Settings.MusterHelligkeit * 10
        TrackBarTransparenz.Value = My.Settings.MusterTransparenz

        'Exklusive Klassen
        prg.createBitmaps()
        prg.createVisitenkarte()

        ' The start counter only grows in the full version. From the sixteenth start on, the
        ' stored invoice number is converted to a number and checked against 1029000 to 1050000. A
        ' value outside that range shows a message and the order dialog, then ends the program.
        If prg.vollversion Then
            My.Settings.Programmstart += 1
            If My.Settings.Programmstart > 15 Then
                If setting.Rechnungsnummer < 1029000 Or setting.Rechnungsnummer > 1050000 Then
                    MsgBox("Sie haben vermutlich einen illegalen Freischaltecode benutzt. Ihre Daten mit Ihrer IP-Adresse wurden zu SYDENOR-Software gesendet. Wir geben Ihnen 8 Tage Zeit um eine legale Bestellung bei uns aufzugeben, ansonsten leiten wir nach einer Überprüfung der Daten die Informationen der Polizei und unserem Anwalt weiter. Sollten Sie sich für eine legale Bestellung entscheiden, geben Sie bei der Bestellung unter Bemerkung den Code Leg586418468 mit an. Weitere Fragen an info@beispielfirma.example.")
                    FormBestellen.ShowDialog()
                    End
                End If
            End If
        End If
        ' Restores the tab that was stored in the settings.
        TabControl1.SelectTab(My.Settings.TabSelect)

        'Updatefunktion
        My.Settings.ProgrammStartAnzahl += 1
        ' `prg.GetUpdate` runs before the version comparisons below, which read
        ' `My.Settings.UpdateVorhanden`.
        prg.GetUpdate()
        ' Versions compare part by part, so "1.10" is newer than "1.9".
        If prg.Neuer(My.Settings.UpdateVorhanden, My.Settings.Programmversion) Then
            ' The update dialog is limited by `UpdateZähler`. With values 0, 1 and 2 it is shown
            ' and the counter grows, so it appears three times at most. After that, only the
            ' button set below remains.
            If My.Settings.UpdateZähler < 3 Then Dim updateW As New FormUpdate : updateW.ShowDialog() : My.Settings.UpdateZähler += 1

        End If
        ' The update button stays visible on every start while the available version is newer,
        ' even after the dialog limit is reached.
        If prg.Neuer(My.Settings.UpdateVorhanden, My.Settings.Programmversion) Then ButtonUpdate.Visible = True

        ' `prg.GetUpdate` is called again and the flag is read a second time. The program ends
        ' only if `NichtGezahlt` is still set afterwards.
        If prg.vollversion And My.Settings.NichtGezahlt Then
            prg.GetUpdate()
            If My.Settings.NichtGezahlt Then
                ' `End` stops the process at once, so `FormClosing` and its saves do not run. The
                ' start counter incremented above is not saved either.
                MessageBox.Show("Sie haben bisher noch nicht Ihre Rechnung bezahlt. Geben Sie uns nach der Überweisung Bescheid, dass wir das Programm entsperren können.")
                End
            End If
        End If

        ' `ProgrammStartAnzahl` has already been incremented, so counts 1 and 2 cover the first
        ' two starts. Any exception from the video menu item is swallowed so that loading
        ' finishes.
        If My.Settings.ProgrammStartAnzahl <= 2 Then
            Try
                If MessageBox.Show("Wollen Sie sich ein Video über dieses Programm ansehen?", "Lernvideo", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    ToolStripMenuItemLernvideo.PerformClick()
                End If
            Catch

            End Try
        End If

    End Sub


#End Region

#Region "Paint-Routinen der Panels"
    ''' <summary>
    ''' Draws a strip of pattern thumbnails around the selected one. With `PanelMusterBild` 950
    ''' wide, the area width is 800, and (400 - 80 - 30) \ 70 = 4 thumbnails fit on each side. The
    ''' strip is centred on `PanelUnten.Width`. The count goes into the shared `anzahlMusterbuttons`
    ''' field.
    ''' </summary>
    Private Sub PanelMusterBild_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Bereich As Rectangle
        Bereich.Width = PanelMusterBild.Width - 150
        Bereich.Height = PanelMusterBild.Height
        Dim b As New LinearGradientBrush(Bereich, Color.FromArgb(100, 100, 100), Color.FromArgb(200, 200, 200), LinearGradientMode.Vertical)
        b.SetBlendTriangularShape(0.2F)
        b.Dispose()
        e.Graphics.PageUnit = GraphicsUnit.Pixel
        anzahlMusterbuttons = (((Bereich.Width \ 2) - 80) - 30) \ 70
        For i = 1 To anzahlMusterbuttons
            ' The index checks keep each side within 0 to `GetUpperBound(0)`. Near either end,
            ' fewer thumbnails are drawn on that side. Left ones step 70 pixels leftwards from
            ' centre minus 100, right ones rightwards from centre plus 55, each 50 by 50.
            If My.Settings.MusterBild - i >= 0 Then e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild - i), PanelUnten.Width \ 2 - 100 - ((i - 1) * 70), 18, 50, 50)
            If My.Settings.MusterBild + i <= prg.Muster.GetUpperBound(0) Then e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild + i), PanelUnten.Width \ 2 + 55 + ((i - 1) * 70), 18, 50, 50)
        Next
        ' The current pattern is drawn larger, 70 by 70, at the centre. The two rectangles that
        ' follow frame it in orange and yellow.
        e.Graphics.DrawImage(prg.Muster(My.Settings.MusterBild), PanelUnten.Width \ 2 - 35, 8, 70, 70)
        e.Graphics.DrawRectangle(Pens.Orange, PanelUnten.Width \ 2 - 38, 5, 75, 75)
        e.Graphics.DrawRectangle(Pens.Yellow, PanelUnten.Width \ 2 - 39, 4, 77, 77)

    End Sub

    ''' <summary>
    ''' Same layout as the pattern strip, but for `prg.Schnitt` and the `MusterSchnitt` index. Here
    ''' the centre image is 70 by 50 and drawn 10 pixels lower.
    ''' </summary>
    Private Sub PanelMusterSchnitt_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim Bereich As Rectangle
        Bereich.Width = PanelMusterBild.Width - 150
        Bereich.Height = PanelMusterBild.Height
        Dim b As New LinearGradientBrush(Bereich, Color.FromArgb(100, 100, 100), Color.FromArgb(200, 200, 200), LinearGradientMode.Vertical)
        b.SetBlendTriangularShape(0.2F)
        b.Dispose()
        e.Graphics.PageUnit = GraphicsUnit.Pixel
        anzahlMusterbuttons = (((Bereich.Width \ 2) - 80) - 30) \ 70
        For i = 1 To anzahlMusterbuttons
            If My.Settings.MusterSchnitt - i >= 0 Then e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt - i), PanelUnten.Width \ 2 - 100 - ((i - 1) * 70), 18, 50, 50)
            If My.Settings.MusterSchnitt + i <= prg.Schnitt.GetUpperBound(0) Then e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt + i), PanelUnten.Width \ 2 + 55 + ((i - 1) * 70), 18, 50, 50)
        Next
        e.Graphics.DrawImage(prg.Schnitt(My.Settings.MusterSchnitt), PanelUnten.Width \ 2 - 35, 18, 70, 50)
        e.Graphics.DrawRectangle(Pens.Orange, PanelUnten.Width \ 2 - 38, 5, 75, 75)
        e.Graphics.DrawRectangle(Pens.Yellow, PanelUnten.Width \ 2 - 39, 4, 77, 77)

    End Sub

#End Region

#Region "ToolstripMenues"


    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closing raises `FormClosing`, which saves the settings and the data files.
        Me.Close()
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' The menu item and `ButtonDrucken` open the same print form.
        FormDrucken.ShowDialog()
    End Sub

    Private Sub ButtonDrucken_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FormDrucken.ShowDialog()
    End Sub

    Private Sub FontDialog1_Apply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog1.Apply

    End Sub


    Private Sub ButtonSchriftart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog opens with the stored font. Cancel leaves the setting as it is, and only OK
        ' rebuilds the card with the new font.
        FontDialog1.Font = My.Settings.Font
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.Font = FontDialog1.Font
            prg.createVisitenkarte()
        End If
    End Sub


    Private Sub ButtonSchriftfarbe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ColorDialog1.Color = My.Settings.Textfarbe
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.Textfarbe = ColorDialog1.Color
            prg.createVisitenkarte()
        End If
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Nothing is drawn until `prg.BmpText` exists. `FormDrucken.setParameter` is called before
        ' every paint, and any `ansicht` value other than 0, 1 or 2 draws nothing.
        If Not IsNothing(prg.BmpText) Then
            FormDrucken.setParameter()
            Select Case prg.ansicht
                Case 0
                    ' Case 0 centres the text bitmap, 1 puts it at the top and 2 at the bottom. The
                    ' black frame is drawn around it with the height of BmpBack.
                    e.Graphics.DrawImage(prg.BmpText, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, PictureBox1.Height \ 2 - prg.BmpText.Height \ 2 - 2) 'Landscape
                    e.Graphics.DrawRectangle(Pens.Black, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, PictureBox1.Height \ 2 - prg.BmpText.Height \ 2 - 2, prg.BmpText.Width, prg.BmpBack.Height)
                Case 1
                    ' With a 400-wide box and a 300-wide text bitmap, x = 400 \ 2 - 300 \ 2 - 2 =
                    ' 48. Case 1 places it at y = 2.
                    e.Graphics.DrawImage(prg.BmpText, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, 2) 'oben
                    e.Graphics.DrawRectangle(Pens.Black, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, 2, prg.BmpText.Width, prg.BmpBack.Height)
                Case 2
                    ' Case 2 places the bitmap so that its bottom sits 2 pixels above the box's
                    ' lower edge.
                    e.Graphics.DrawImage(prg.BmpText, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, PictureBox1.Height - prg.BmpText.Height - 2) 'unten
                    e.Graphics.DrawRectangle(Pens.Black, PictureBox1.Width \ 2 - prg.BmpText.Width \ 2 - 2, PictureBox1.Height - prg.BmpText.Height - 2, prg.BmpText.Width, prg.BmpBack.Height)
            End Select

        End If
    End Sub


#End Region

#Region "Einstellungen ändern"
    Private Sub TextBoxabsFirma_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsFirma.LostFocus
        ' On leaving the box, its text is added once to the settings collection that feeds its
        ' autocomplete. An empty box adds an empty entry the first time.
        If Not My.Settings.AutoTextFirma.Contains(TextBoxAbsFirma.Text) Then My.Settings.AutoTextFirma.Add(TextBoxAbsFirma.Text)
    End Sub

    Private Sub TextBoxabsPos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsPos.LostFocus
        If Not My.Settings.AutoTextPos.Contains(TextBoxAbsPos.Text) Then My.Settings.AutoTextPos.Add(TextBoxAbsPos.Text)
    End Sub

    Private Sub TextBoxabsPostfach_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsPostfach.LostFocus
        If Not My.Settings.AutoTextPostfach.Contains(TextBoxAbsPostfach.Text) Then My.Settings.AutoTextPostfach.Add(TextBoxAbsPostfach.Text)
    End Sub

    Private Sub TextBoxFirma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFirma.TextChanged
        ' Only typing counts, so text set by code does not start a refresh. `Stop` followed by
        ' `Start` restarts the interval, so the refresh fires only once the typing pauses.
        If TextBoxFirma.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If

    End Sub


    Private Sub ButtonHintergrund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens with the stored background colour. On OK the new colour is stored and the card is
        ' rebuilt.
        ColorDialog1.Color = My.Settings.Hintergrundfarbe
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.Hintergrundfarbe = ColorDialog1.Color
            prg.createVisitenkarte()
        End If

    End Sub

    Private Sub TextBoxabsName_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsName.LostFocus
        If Not My.Settings.AutoTextName.Contains(TextBoxAbsName.Text) Then My.Settings.AutoTextName.Add(TextBoxAbsName.Text)
    End Sub

    Private Sub TextBoxName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxName.TextChanged
        If TextBoxName.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxZusatz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxZusatz.TextChanged
        If TextBoxZusatz.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If

    End Sub

    Private Sub TextBoxabsStraße_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsStraße.LostFocus
        If Not My.Settings.AutoTextStraße.Contains(TextBoxAbsStraße.Text) Then My.Settings.AutoTextStraße.Add(TextBoxAbsStraße.Text)
    End Sub


    Private Sub TextBoxStraße_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxStraße.TextChanged
        If TextBoxStraße.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If

    End Sub

    Private Sub TextBoxabsOrt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxAbsOrt.LostFocus
        If Not My.Settings.AutoTextOrt.Contains(TextBoxAbsOrt.Text) Then My.Settings.AutoTextOrt.Add(TextBoxAbsOrt.Text)
    End Sub

    Private Sub TextBoxOrt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxOrt.TextChanged
        If TextBoxOrt.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If

    End Sub

    Private Sub TextBoxTelefon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTelefon.TextChanged
        If TextBoxTelefon.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    ''' <summary>
    ''' A resize rebuilds both bitmaps and the card, but only once `prg.BmpText` is set. Any error
    ''' during the rebuild is ignored.
    ''' </summary>
    Private Sub TextBoxMobil_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMobil.Resize
        Try
            If Not IsNothing(prg.BmpText) Then
                prg.createBitmaps()
                prg.createVisitenkarte()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TextBoxMobil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMobil.TextChanged
        If TextBoxMobil.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxFax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFax.TextChanged
        If TextBoxFax.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxMail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxMail.TextChanged
        If TextBoxMail.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxHomepage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxHomepage.TextChanged
        If TextBoxHomepage.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub


    Private Sub ButtonSchriftartKlein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Works like `ButtonSchriftart_Click`, but for the second font, `FontKlein`.
        FontDialog1.Font = My.Settings.FontKlein
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.FontKlein = FontDialog1.Font
            prg.createVisitenkarte()
        End If
    End Sub


    Private Sub ButtonSchriftfarbeKlein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Works like `ButtonSchriftfarbe_Click`, but for the second text colour, `Textfarbe2`.
        ColorDialog1.Color = My.Settings.Textfarbe2
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.Textfarbe2 = ColorDialog1.Color
            prg.createVisitenkarte()
        End If
    End Sub


    Private Sub ButtonGröße_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormGröße.ShowDialog()
    End Sub

    Private Sub ButtonVorschau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Preview mode is set and the article start index is reset to 0 before the preview opens,
        ' so the preview begins with the first article.
        prg.vorschau = True
        prg.Artikelstart = 0
        FormDrucken.PrintPreviewDialog1.ShowDialog()
    End Sub

#End Region

    Private Sub ButtonMusterVor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Steps forward only below the last index. The second line clamps any value beyond the end
        ' back to the last index.
        If My.Settings.MusterBild < prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild += 1
        If My.Settings.MusterBild > prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild = prg.Muster.GetUpperBound(0)

        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()

    End Sub

    Private Sub ButtonMusterZurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Steps back only above 0. The second line clamps a negative value to 0.
        If My.Settings.MusterBild > 0 Then My.Settings.MusterBild -= 1
        If My.Settings.MusterBild < 0 Then My.Settings.MusterBild = 0

        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub

    Private Sub ButtonMusterVor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonMusterVor.MouseDown
        ' Holding the button starts repeated stepping in `TimerMuster_Tick`.
        TimerMuster.Start()
    End Sub

    Private Sub TimerMuster_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMuster.Tick
        ' Whichever of the four step buttons has focus decides which index moves. Each tick moves
        ' it by one, within 0 and the last array index, then repaints the matching panel and
        ' rebuilds the card.
        If ButtonMusterVor.Focused Then
            If My.Settings.MusterBild < prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild += 1
            PanelMusterBild.Invalidate()
            prg.createVisitenkarte()
        ElseIf ButtonMusterZurück.Focused Then
            If My.Settings.MusterBild > 0 Then My.Settings.MusterBild -= 1

            PanelMusterBild.Invalidate()
            prg.createVisitenkarte()
        ElseIf ButtonSchnittVor.Focused Then
            If My.Settings.MusterSchnitt < prg.Schnitt.GetUpperBound(0) Then My.Settings.MusterSchnitt += 1

            PanelMusterSchnitt.Invalidate()
            prg.createVisitenkarte()

        ElseIf ButtonSchnittZurück.Focused Then
            If My.Settings.MusterSchnitt > 0 Then My.Settings.MusterSchnitt -= 1

            PanelMusterSchnitt.Invalidate()
            prg.createVisitenkarte()
        End If

    End Sub

    Private Sub PanelUnten_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        ' Draws the glass-style title across the whole panel size with empty text.
        prg.paintGlastitel(e.Graphics, PanelUnten.Size, "")

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Repaints the pattern strip and rebuilds the card so that both reflect the new value.
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub
End Class
