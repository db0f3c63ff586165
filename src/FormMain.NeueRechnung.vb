' Handles main-form events for starting a new invoice, stepping invoice and customer numbers,
' resetting address and item fields, and downloading pattern images. Edits in the tax, bank,
' account and other text boxes restart TimerRefresh, and its single tick repaints PanelMusterBild
' and calls prg.createVisitenkarte, so a burst of typing leads to one rebuild.
' LinkLabelNeueRechnung_LinkClicked and LinkLabelErhöhen_LinkClicked both split a number into a
' text prefix and a trailing digit run, add one and keep the original digit width. Item texts are
' collected into My.Settings.AutoText when their boxes lose focus. The pattern download fills
' prg.Muster and the image files under prg.PfadMuster.
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Uses the default instance of FormInfo and blocks this form until the dialog is closed.
        FormInfo.ShowDialog()
    End Sub

    Private Sub TimerRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefresh.Tick
        ' Stopping first makes this a one-shot timer: it fires once after typing pauses, and the
        ' next edit in a watched box starts it again.
        TimerRefresh.Stop()
        PanelMusterBild.Invalidate()
        ' The preview panel is invalidated before prg.createVisitenkarte runs, so it is queued for
        ' repaint with whatever the rebuild produces.
        prg.createVisitenkarte()
    End Sub

    Private Sub TextBoxSteuernummer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSteuernummer.TextChanged
        ' Only edits made while the box has focus count, so text set by code, such as values
        ' filled in on load, does not start a rebuild. Calling Stop before Start resets the
        ' countdown to the full interval, so each keystroke pushes the tick further out.
        If TextBoxSteuernummer.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxUID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUID.TextChanged
        If TextBoxUID.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxSonstiges1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSonstiges1.TextChanged
        If TextBoxSonstiges1.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxBank_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBank.TextChanged
        If TextBoxBank.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxKontonummer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxKontonummer.TextChanged
        If TextBoxKontonummer.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxBankleitzahl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBankleitzahl.TextChanged
        If TextBoxBankleitzahl.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxIban_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxIban.TextChanged
        If TextBoxIban.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TextBoxSwift_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSwift.TextChanged
        If TextBoxSwift.Focused Then
            TimerRefresh.Stop()
            TimerRefresh.Start()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' The chosen tab index is written to My.Settings.TabSelect. Index 1 shows ButtonBrief and
        ' hides ButtonDesign, and every other index does the reverse, so exactly one of the two
        ' buttons is visible.
        My.Settings.TabSelect = TabControl1.SelectedIndex
        If My.Settings.TabSelect = 1 Then
            ButtonDesign.Visible = False
            ButtonBrief.Visible = True
        Else
            ButtonDesign.Visible = True
            ButtonBrief.Visible = False
        End If
    End Sub

    Private Sub ButtonSpeichernBrief_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' PerformClick raises the menu item's Click event, so this button runs the same save
        ' handlers as the menu entry.
        SpeichernToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ButtonBriefschreiben_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Selecting tab 1 raises SelectedIndexChanged only when the index actually changes, and
        ' that handler then swaps ButtonDesign and ButtonBrief.
        TabControl1.SelectTab(1)
    End Sub

    Private Sub LinkLabelMusterladen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' The wait cursor stays for the whole loop because each download blocks the UI thread
        ' until it finishes.
        Me.Cursor = Cursors.WaitCursor
        Dim i As Integer
        Dim strBildKlein As String = ""
        Dim strBild As String = ""
        Try
            ' Numbers run from 1 to My.Settings.MusterMax, and i is also the array slot in
            ' prg.Muster and the number in both file names.
            For i = 1 To My.Settings.MusterMax
                ' The number is padded to four digits, so i = 7 gives SF_MusterKlein0007.jpg for
                ' the thumbnail and SF_Muster0007.jpg for the full image.
                strBildKlein = prg.PfadMuster & "SF_MusterKlein" & i.ToString("0000") & ".jpg"
                strBild = prg.PfadMuster & "SF_Muster" & i.ToString("0000") & ".jpg"
                ' Only the thumbnail's presence is checked. A pattern whose thumbnail is missing
                ' has both files fetched again, and an existing full image is overwritten.
                If Not File.Exists(strBildKlein) Then
                    ' The arguments are an empty user name and password, a progress dialog shown,
                    ' a 500 millisecond timeout, overwrite allowed, and a throw on cancel. A
                    ' cancel or a failed transfer therefore jumps to the outer Catch and ends the
                    ' whole loop.
                    My.Computer.Network.DownloadFile("http://downloads.example/download/Grafikpaket/Muster2/SF_Muster" & i.ToString("0000") & ".jpg", strBild, "", "", True, 500, True, FileIO.UICancelOption.ThrowException)
                    My.Computer.Network.DownloadFile("http://downloads.example/download/Grafikpaket/Muster2/SF_MusterKlein" & i.ToString("0000") & ".jpg", strBildKlein, "", "", True, 500, True, FileIO.UICancelOption.ThrowException)
                    Try
                        ' ReDim Preserve sets the upper bound of prg.Muster to i and keeps the
                        ' entries below it, so the new thumbnail can go into slot i.
                        ReDim Preserve prg.Muster(i)
                        prg.Muster(i) = New Bitmap(strBildKlein)
                        ' Each successful pattern becomes the selected one, so after the loop the
                        ' highest number downloaded in this run is selected.
                        My.Settings.MusterBild = i
                        PanelMusterBild.Refresh()
                        prg.createVisitenkarte()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        ' A thumbnail that cannot be loaded as a bitmap gets a blank image, so no
                        ' empty slot i is left and slot i still holds pattern i. The files stay on
                        ' disk and the loop goes on with the next number.
                        prg.Muster(i) = New Bitmap(50, 50)
                    End Try
                End If
            Next
            ' The link is hidden only when the loop reaches its end without an exception, so after
            ' an error it stays visible and the download can be started again.
            LinkLabelMusterladen.Visible = False
        Catch ex As Exception
            ' strBildKlein and strBild still hold the paths for the number that failed, so only
            ' that pair is deleted. Because the loop checks only for the thumbnail, the next run
            ' then fetches this number again instead of keeping a half-finished pair.
            MessageBox.Show(ex.Message, "Fehler beim Download", MessageBoxButtons.OK)
            ' Errors during deletion are swallowed so the cursor below is still reset.
            Try
                If File.Exists(strBildKlein) Then File.Delete(strBildKlein)
                If File.Exists(strBild) Then File.Delete(strBild)
            Catch ex1 As Exception
            End Try
        End Try
        ' Both the normal path and the outer Catch reach this line, so the wait cursor is cleared
        ' after either one.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Clears the recipient address fields and the customer number. The item rows and the invoice
    ''' number are left as they are.
    ''' </summary>
    Private Sub LinkLabelAdrLöschen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAdrLöschen.LinkClicked
        TextBoxAbsFirma.Text = ""
        TextBoxAbsName.Text = ""
        TextBoxAbsOrt.Text = ""
        TextBoxAbsPos.Text = ""
        TextBoxAbsPostfach.Text = ""
        TextBoxAbsStraße.Text = ""
        TextBoxAbsLand.Text = ""
        TextBoxAbsPLZ.Text = ""
        TextBoxAbsVorname.Text = ""
        TextBoxKundennummer.Text = ""
        ComboBoxAnrede.Text = ""
        ComboBoxKategorie.Text = ""
    End Sub

    Private Sub LinkLabelArtikelLöschen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelArtikelLöschen.LinkClicked
        ' Resets all 24 item rows: description empty, quantity 1, price 0 and unit empty, and then
        ' calls ClearCombobox.
        TextBoxArtikel1.Text = ""
        TextBoxArtikel2.Text = ""
        TextBoxArtikel3.Text = ""
        TextBoxArtikel4.Text = ""
        TextBoxArtikel5.Text = ""
        TextBoxArtikel6.Text = ""
        TextBoxArtikel7.Text = ""
        TextBoxArtikel8.Text = ""
        TextBoxArtikel9.Text = ""
        TextBoxArtikel10.Text = ""
        TextBoxArtikel11.Text = ""
        TextBoxArtikel12.Text = ""
        TextBoxArtikel13.Text = ""
        TextBoxArtikel14.Text = ""
        TextBoxArtikel15.Text = ""
        TextBoxArtikel16.Text = ""
        TextBoxArtikel17.Text = ""
        TextBoxArtikel18.Text = ""
        TextBoxArtikel19.Text = ""
        TextBoxArtikel20.Text = ""
        TextBoxArtikel21.Text = ""
        TextBoxArtikel22.Text = ""
        TextBoxArtikel23.Text = ""
        TextBoxArtikel24.Text = ""

        ' Quantities go back to 1 rather than 0, so a row filled in later counts once unless the
        ' user changes it.
        NumericUpDownAnzahl1.Value = 1
        NumericUpDownAnzahl2.Value = 1
        NumericUpDownAnzahl3.Value = 1
        NumericUpDownAnzahl4.Value = 1
        NumericUpDownAnzahl5.Value = 1
        NumericUpDownAnzahl6.Value = 1
        NumericUpDownAnzahl7.Value = 1
        NumericUpDownAnzahl8.Value = 1
        NumericUpDownAnzahl9.Value = 1
        NumericUpDownAnzahl10.Value = 1
        NumericUpDownAnzahl11.Value = 1
        NumericUpDownAnzahl12.Value = 1
        NumericUpDownAnzahl13.Value = 1
        NumericUpDownAnzahl14.Value = 1
        NumericUpDownAnzahl15.Value = 1
        NumericUpDownAnzahl16.Value = 1
        NumericUpDownAnzahl17.Value = 1
        NumericUpDownAnzahl18.Value = 1
        NumericUpDownAnzahl19.Value = 1
        NumericUpDownAnzahl20.Value = 1
        NumericUpDownAnzahl21.Value = 1
        NumericUpDownAnzahl22.Value = 1
        NumericUpDownAnzahl23.Value = 1
        NumericUpDownAnzahl24.Value = 1
        NumericUpDownPreis1.Value = 0
        NumericUpDownPreis2.Value = 0
        NumericUpDownPreis3.Value = 0
        NumericUpDownPreis4.Value = 0
        NumericUpDownPreis5.Value = 0
        NumericUpDownPreis6.Value = 0
        NumericUpDownPreis7.Value = 0
        NumericUpDownPreis8.Value = 0
        NumericUpDownPreis9.Value = 0
        NumericUpDownPreis10.Value = 0
        NumericUpDownPreis11.Value = 0
        NumericUpDownPreis12.Value = 0
        NumericUpDownPreis13.Value = 0
        NumericUpDownPreis14.Value = 0
        NumericUpDownPreis15.Value = 0
        NumericUpDownPreis16.Value = 0
        NumericUpDownPreis17.Value = 0
        NumericUpDownPreis18.Value = 0
        NumericUpDownPreis19.Value = 0
        NumericUpDownPreis20.Value = 0
        NumericUpDownPreis21.Value = 0
        NumericUpDownPreis22.Value = 0
        NumericUpDownPreis23.Value = 0
        NumericUpDownPreis24.Value = 0
        ComboBoxEinheit1.Text = ""
        ComboBoxEinheit2.Text = ""
        ComboBoxEinheit3.Text = ""
        ComboBoxEinheit4.Text = ""
        ComboBoxEinheit5.Text = ""
        ComboBoxEinheit6.Text = ""
        ComboBoxEinheit7.Text = ""
        ComboBoxEinheit8.Text = ""
        ComboBoxEinheit9.Text = ""
        ComboBoxEinheit10.Text = ""
        ComboBoxEinheit11.Text = ""
        ComboBoxEinheit12.Text = ""
        ComboBoxEinheit13.Text = ""
        ComboBoxEinheit14.Text = ""
        ComboBoxEinheit15.Text = ""
        ComboBoxEinheit16.Text = ""
        ComboBoxEinheit17.Text = ""
        ComboBoxEinheit18.Text = ""
        ComboBoxEinheit19.Text = ""
        ComboBoxEinheit20.Text = ""
        ComboBoxEinheit21.Text = ""
        ComboBoxEinheit22.Text = ""
        ComboBoxEinheit23.Text = ""
        ComboBoxEinheit24.Text = ""
        ClearCombobox()
    End Sub

    Private Sub LinkLabelNeueRechnung_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelNeueRechnung.LinkClicked
        ' Empties the stored DateiRechnung setting before any field is reset.
        My.Settings.DateiRechnung = ""

        ' The address and item resets below repeat the two clear links above, with the stored file
        ' name, status, numbers and dates handled in this method as well.
        TextBoxAbsFirma.Text = ""
        TextBoxAbsName.Text = ""
        TextBoxAbsOrt.Text = ""
        TextBoxAbsPos.Text = ""
        TextBoxAbsPostfach.Text = ""
        TextBoxAbsStraße.Text = ""
        TextBoxAbsLand.Text = ""
        TextBoxAbsPLZ.Text = ""
        TextBoxAbsVorname.Text = ""
        TextBoxKundennummer.Text = ""
        ComboBoxAnrede.Text = ""
        ComboBoxKategorie.Text = ""

        TextBoxArtikel1.Text = ""
        TextBoxArtikel2.Text = ""
        TextBoxArtikel3.Text = ""
        TextBoxArtikel4.Text = ""
        TextBoxArtikel5.Text = ""
        TextBoxArtikel6.Text = ""
        TextBoxArtikel7.Text = ""
        TextBoxArtikel8.Text = ""
        TextBoxArtikel9.Text = ""
        TextBoxArtikel10.Text = ""
        TextBoxArtikel11.Text = ""
        TextBoxArtikel12.Text = ""
        TextBoxArtikel13.Text = ""
        TextBoxArtikel14.Text = ""
        TextBoxArtikel15.Text = ""
        TextBoxArtikel16.Text = ""
        TextBoxArtikel17.Text = ""
        TextBoxArtikel18.Text = ""
        TextBoxArtikel19.Text = ""
        TextBoxArtikel20.Text = ""
        TextBoxArtikel21.Text = ""
        TextBoxArtikel22.Text = ""
        TextBoxArtikel23.Text = ""
        TextBoxArtikel24.Text = ""

        NumericUpDownAnzahl1.Value = 1
        NumericUpDownAnzahl2.Value = 1
        NumericUpDownAnzahl3.Value = 1
        NumericUpDownAnzahl4.Value = 1
        NumericUpDownAnzahl5.Value = 1
        NumericUpDownAnzahl6.Value = 1
        NumericUpDownAnzahl7.Value = 1
        NumericUpDownAnzahl8.Value = 1
        NumericUpDownAnzahl9.Value = 1
        NumericUpDownAnzahl10.Value = 1
        NumericUpDownAnzahl11.Value = 1
        NumericUpDownAnzahl12.Value = 1
        NumericUpDownAnzahl13.Value = 1
        NumericUpDownAnzahl14.Value = 1
        NumericUpDownAnzahl15.Value = 1
        NumericUpDownAnzahl16.Value = 1
        NumericUpDownAnzahl17.Value = 1
        NumericUpDownAnzahl18.Value = 1
        NumericUpDownAnzahl19.Value = 1
        NumericUpDownAnzahl20.Value = 1
        NumericUpDownAnzahl21.Value = 1
        NumericUpDownAnzahl22.Value = 1
        NumericUpDownAnzahl23.Value = 1
        NumericUpDownAnzahl24.Value = 1
        NumericUpDownPreis1.Value = 0
        NumericUpDownPreis2.Value = 0
        NumericUpDownPreis3.Value = 0
        NumericUpDownPreis4.Value = 0
        NumericUpDownPreis5.Value = 0
        NumericUpDownPreis6.Value = 0
        NumericUpDownPreis7.Value = 0
        NumericUpDownPreis8.Value = 0
        NumericUpDownPreis9.Value = 0
        NumericUpDownPreis10.Value = 0
        NumericUpDownPreis11.Value = 0
        NumericUpDownPreis12.Value = 0
        NumericUpDownPreis13.Value = 0
        NumericUpDownPreis14.Value = 0
        NumericUpDownPreis15.Value = 0
        NumericUpDownPreis16.Value = 0
        NumericUpDownPreis17.Value = 0
        NumericUpDownPreis18.Value = 0
        NumericUpDownPreis19.Value = 0
        NumericUpDownPreis20.Value = 0
        NumericUpDownPreis21.Value = 0
        NumericUpDownPreis22.Value = 0
        NumericUpDownPreis23.Value = 0
        NumericUpDownPreis24.Value = 0
        ComboBoxEinheit1.Text = ""
        ComboBoxEinheit2.Text = ""
        ComboBoxEinheit3.Text = ""
        ComboBoxEinheit4.Text = ""
        ComboBoxEinheit5.Text = ""
        ComboBoxEinheit6.Text = ""
        ComboBoxEinheit7.Text = ""
        ComboBoxEinheit8.Text = ""
        ComboBoxEinheit9.Text = ""
        ComboBoxEinheit10.Text = ""
        ComboBoxEinheit11.Text = ""
        ComboBoxEinheit12.Text = ""
        ComboBoxEinheit13.Text = ""
        ComboBoxEinheit14.Text = ""
        ComboBoxEinheit15.Text = ""
        ComboBoxEinheit16.Text = ""
        ComboBoxEinheit17.Text = ""
        ComboBoxEinheit18.Text = ""
        ComboBoxEinheit19.Text = ""
        ComboBoxEinheit20.Text = ""
        ComboBoxEinheit21.Text = ""
        ComboBoxEinheit22.Text = ""
        ComboBoxEinheit23.Text = ""
        ComboBoxEinheit24.Text = ""
        ' Status goes back to the first entry in ComboBoxStatus.
        ComboBoxStatus.SelectedIndex = 0
        Dim ganz As String = ""
        ' teil starts as the whole invoice number. The loop moves trailing digits into ganz one at
        ' a time, so that teil ends up as the prefix and ganz as the numeric tail.
        Dim teil As String = TextBoxRechnungsnummer.Text
        If teil <> "" Then
            ' VB's And evaluates both sides, so the check on teil cannot guard Chars. The Exit
            ' While below leaves the loop once teil is empty, before Chars(Len(teil) - 1) would be
            ' read with index -1.
            While teil <> "" And Char.IsNumber(teil.Chars(Len(teil) - 1))
                ganz = Strings.Right(teil, 1) & ganz
                teil = Strings.Left(teil, Len(teil) - 1)
                If teil = "" Then
                    Exit While
                End If
            End While
            If ganz <> "" Then
                ' CLng takes up to 18 trailing digits, e.g. a date-based "20261215001". Text with
                ' no trailing digit leaves ganz empty, and the number stays unchanged.
                Dim i As Long = CLng(ganz)
                i = i + 1
                Dim output As String = CStr(i)
                ' Leading zeros are kept by padding to the old width. For example, "RE-0099" gives
                ' ganz "0099" and i 100, and "100" is shorter than 4, so the format "0000" yields
                ' "0100". "RE-999" gives "1000", which is already wider than ganz, so it is used
                ' unpadded.
                If Len(output) < Len(ganz) Then
                    output = StrDup(Len(ganz), "0")
                    output = i.ToString(output)
                End If
                ' Only the digit tail changes, and the prefix is put back unchanged, for example
                ' "RE-" in front of "0100".
                TextBoxRechnungsnummer.Text = teil & output
            End If
        End If

        ganz = ""
        teil = TextBoxKundennummer.Text
        If teil <> "" Then
            While teil <> "" And Char.IsNumber(teil.Chars(Len(teil) - 1))
                ganz = Strings.Right(teil, 1) & ganz
                teil = Strings.Left(teil, Len(teil) - 1)
                If teil = "" Then
                    Exit While
                End If
            End While
            If ganz <> "" Then
                Dim i As Long = CLng(ganz)
                i = i + 1
                Dim output As String = CStr(i)
                If Len(output) < Len(ganz) Then
                    output = StrDup(Len(ganz), "0")
                    output = i.ToString(output)
                End If
                TextBoxKundennummer.Text = teil & output
            End If
        End If
        ' InStr("Datum", text) looks for the box text inside the word "Datum". Text that is part
        ' of that word, such as "Datum" itself, is therefore kept, an empty box stays empty, and
        ' any other text, including a date already entered, is replaced with today's short date in
        ' the current culture.
        If InStr("Datum", TextBoxDatumRechnung.Text) = 0 And Len(TextBoxDatumRechnung.Text) > 0 Then
            TextBoxDatumRechnung.Text = Today.ToShortDateString
        End If
        If InStr("Datum", TextBoxDatumLieferung.Text) = 0 And Len(TextBoxDatumLieferung.Text) > 0 Then
            TextBoxDatumLieferung.Text = Today.ToShortDateString
        End If
        ' The combo boxes are cleared only after all fields and numbers have been set.
        ClearCombobox()
    End Sub

    Private Sub TextBoxArtikel1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel1.LostFocus
        ' Whatever the box holds when focus leaves is added to My.Settings.AutoText, but only if
        ' the collection does not already contain it. An empty box therefore adds an empty entry
        ' the first time.
        If Not My.Settings.AutoText.Contains(TextBoxArtikel1.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Unlike LinkLabelNeueRechnung_LinkClicked, this link only steps the invoice and customer
    ''' numbers and refreshes the dates. Addresses, items, status and the stored file name are left
    ''' untouched.
    ''' </summary>
    Private Sub LinkLabelErhöhen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelErhöhen.LinkClicked
        Dim ganz As String = ""
        Dim teil As String = TextBoxRechnungsnummer.Text
        ' An empty number is treated as "0". The loop then takes that digit, teil becomes empty
        ' and the result is "1", so the first press on a blank field gives 1. Text that ends in a
        ' non-digit, such as "ABC", leaves ganz empty and the number stays as it is.
        If teil = "" Then teil = "0"
        While teil <> "" And Char.IsNumber(teil.Chars(Len(teil) - 1))
            ganz = Strings.Right(teil, 1) & ganz
            teil = Strings.Left(teil, Len(teil) - 1)
            If teil = "" Then
                Exit While
            End If
        End While
        If ganz <> "" Then
            Dim i As Long = CLng(ganz)
            i = i + 1
            Dim output As String = CStr(i)
            If Len(output) < Len(ganz) Then
                output = StrDup(Len(ganz), "0")
                output = i.ToString(output)
            End If
            TextBoxRechnungsnummer.Text = teil & output
        End If
        ganz = ""
        teil = TextBoxKundennummer.Text
        ' The customer number follows the same rule, so "K7" becomes "K8" and an empty box becomes
        ' "1".
        If teil = "" Then teil = "0"
        While teil <> "" And Char.IsNumber(teil.Chars(Len(teil) - 1))
            ganz = Strings.Right(teil, 1) & ganz
            teil = Strings.Left(teil, Len(teil) - 1)
            If teil = "" Then
                Exit While
            End If
        End While
        If ganz <> "" Then
            Dim i As Long = CLng(ganz)
            i = i + 1
            Dim output As String = CStr(i)
            If Len(output) < Len(ganz) Then
                output = StrDup(Len(ganz), "0")
                output = i.ToString(output)
            End If
            TextBoxKundennummer.Text = teil & output
        End If
        ' The dates use the same rule as in LinkLabelNeueRechnung_LinkClicked: any non-empty text
        ' that is not part of the word "Datum" becomes today's short date.
        If InStr("Datum", TextBoxDatumRechnung.Text) = 0 And Len(TextBoxDatumRechnung.Text) > 0 Then
            TextBoxDatumRechnung.Text = Today.ToShortDateString
        End If
        If InStr("Datum", TextBoxDatumLieferung.Text) = 0 And Len(TextBoxDatumLieferung.Text) > 0 Then
            TextBoxDatumLieferung.Text = Today.ToShortDateString
        End If
    End Sub

    Private Sub TextBoxArtikel2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel2.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel2.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel2.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel3.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel3.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel3.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel4.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel4.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel4.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel5.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel5.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel5.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel6.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel6.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel6.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel7.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel7.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel7.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel8.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel8.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel8.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel9.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel9.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel9.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel10.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel10.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel10.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel11.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel11.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel11.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel12.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel12.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel12.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel13.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel13.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel13.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel14.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel14.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel14.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel15.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel15.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel15.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel16.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel16.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel16.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel17.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel17.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel17.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel18.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel18.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel18.Text)
        End If
    End Sub

    Private Sub TextBoxArtikel19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel19.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel19.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel19.Text)
        End If
    End Sub
End Class
