' Keeps the form's input controls and My.Settings in step and asks prg to redraw the card preview
' after each change. Article text boxes 20 to 24 add their text to the AutoText settings
' collection when they lose focus, and a menu entry can wipe that collection and save it.
' setComboMwstInit refills the 24 MwSt combo boxes and then calls setComboMwSt, which restores
' each selection from the settings Mw1 to Mw24; each combo's SelectedIndexChanged handler writes
' its index back, so every combo and its setting mirror each other. Toolbar buttons, track bars
' and modal dialogs write alignment and pattern settings and then call prg.createVisitenkarte,
' calling prg.createBitmaps first when the images themselves change. Several buttons forward to
' menu items through PerformClick, so a button and its menu entry run the same handler.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxArtikel20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel20.LostFocus
        ' A text is added only if AutoText does not already contain that exact string, so leaving
        ' the box repeatedly with the same text stores it once. This handler does not call
        ' My.Settings.Save.
        If Not My.Settings.AutoText.Contains(TextBoxArtikel20.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel20.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same rule as for TextBoxArtikel20: the text is stored only if AutoText does not already hold
    ''' the identical string.
    ''' </summary>
    Private Sub TextBoxArtikel21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel21.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel21.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel21.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same rule again; the five article handlers differ only in the text box they read.
    ''' </summary>
    Private Sub TextBoxArtikel22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel22.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel22.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel22.Text)
        End If
    End Sub
    Private Sub TextBoxArtikel23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel23.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel23.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel23.Text)
        End If
    End Sub
    Private Sub TextBoxArtikel24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxArtikel24.LostFocus
        If Not My.Settings.AutoText.Contains(TextBoxArtikel24.Text) Then
            My.Settings.AutoText.Add(TextBoxArtikel24.Text)
        End If
    End Sub
    Private Sub SupportanfrageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SupportanfrageToolStripMenuItem.Click
        Try
            ' Process.Start passes the mailto URI to the shell's registered handler. The empty
            ' Catch swallows any failure, for example a Win32Exception when no mail handler is
            ' associated, so the click then does nothing.
            System.Diagnostics.Process.Start("mailto:support@vendor.example")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each combo ends with exactly three items in a fixed order: index 0 is My.Settings.MwSt, 1 is
    ''' My.Settings.MwSt2 and 2 is the string "0". Mw1 to Mw24 store indices, not values, so when
    ''' MwSt changes, a combo that stored 0 shows the new value after the rebuild. Clearing first
    ''' keeps repeated calls from piling up entries, since this runs on every focus loss or value
    ''' change of the NumericUpDowns.
    ''' </summary>
    Public Sub setComboMwstInit()
        ComboBoxMwSt1.Items.Clear()
        ComboBoxMwSt1.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt1.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt1.Items.Add("0")

        ComboBoxMwSt2.Items.Clear()
        ComboBoxMwSt2.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt2.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt2.Items.Add("0")
        ComboBoxMwSt3.Items.Clear()
        ComboBoxMwSt3.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt3.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt3.Items.Add("0")
        ComboBoxMwSt4.Items.Clear()
        ComboBoxMwSt4.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt4.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt4.Items.Add("0")
        ComboBoxMwSt5.Items.Clear()
        ComboBoxMwSt5.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt5.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt5.Items.Add("0")
        ComboBoxMwSt6.Items.Clear()
        ComboBoxMwSt6.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt6.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt6.Items.Add("0")
        ComboBoxMwSt7.Items.Clear()
        ComboBoxMwSt7.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt7.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt7.Items.Add("0")
        ComboBoxMwSt8.Items.Clear()
        ComboBoxMwSt8.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt8.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt8.Items.Add("0")
        ComboBoxMwSt9.Items.Clear()
        ComboBoxMwSt9.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt9.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt9.Items.Add("0")
        ComboBoxMwSt10.Items.Clear()
        ComboBoxMwSt10.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt10.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt10.Items.Add("0")
        ComboBoxMwSt11.Items.Clear()
        ComboBoxMwSt11.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt11.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt11.Items.Add("0")
        ComboBoxMwSt12.Items.Clear()
        ComboBoxMwSt12.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt12.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt12.Items.Add("0")
        ComboBoxMwSt13.Items.Clear()
        ComboBoxMwSt13.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt13.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt13.Items.Add("0")
        ComboBoxMwSt14.Items.Clear()
        ComboBoxMwSt14.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt14.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt14.Items.Add("0")
        ComboBoxMwSt15.Items.Clear()
        ComboBoxMwSt15.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt15.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt15.Items.Add("0")
        ComboBoxMwSt16.Items.Clear()
        ComboBoxMwSt16.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt16.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt16.Items.Add("0")
        ComboBoxMwSt17.Items.Clear()
        ComboBoxMwSt17.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt17.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt17.Items.Add("0")
        ComboBoxMwSt18.Items.Clear()
        ComboBoxMwSt18.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt18.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt18.Items.Add("0")
        ComboBoxMwSt19.Items.Clear()
        ComboBoxMwSt19.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt19.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt19.Items.Add("0")
        ComboBoxMwSt20.Items.Clear()
        ComboBoxMwSt20.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt20.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt20.Items.Add("0")
        ComboBoxMwSt21.Items.Clear()
        ComboBoxMwSt21.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt21.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt21.Items.Add("0")
        ComboBoxMwSt22.Items.Clear()
        ComboBoxMwSt22.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt22.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt22.Items.Add("0")
        ComboBoxMwSt23.Items.Clear()
        ComboBoxMwSt23.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt23.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt23.Items.Add("0")
        ComboBoxMwSt24.Items.Clear()
        ComboBoxMwSt24.Items.Add(My.Settings.MwSt)
        ComboBoxMwSt24.Items.Add(My.Settings.MwSt2)
        ComboBoxMwSt24.Items.Add("0")
        ' Selections are restored only after all 24 lists have been refilled, using the indices
        ' kept in Mw1 to Mw24.
        setComboMwSt()

    End Sub
    ''' <summary>
    ''' Math.Min caps each stored index at 2, the last of the three items; a stored 5 selects index
    ''' 2, the "0" entry. When this changes a combo's selection, its SelectedIndexChanged handler
    ''' writes the capped index back to the matching MwN setting.
    ''' </summary>
    Public Sub setComboMwSt()
        ComboBoxMwSt1.SelectedIndex = Math.Min(2, My.Settings.Mw1)
        ComboBoxMwSt2.SelectedIndex = Math.Min(2, My.Settings.Mw2)
        ComboBoxMwSt3.SelectedIndex = Math.Min(2, My.Settings.Mw3)
        ComboBoxMwSt4.SelectedIndex = Math.Min(2, My.Settings.Mw4)
        ComboBoxMwSt5.SelectedIndex = Math.Min(2, My.Settings.Mw5)
        ComboBoxMwSt6.SelectedIndex = Math.Min(2, My.Settings.Mw6)
        ComboBoxMwSt7.SelectedIndex = Math.Min(2, My.Settings.Mw7)
        ComboBoxMwSt8.SelectedIndex = Math.Min(2, My.Settings.Mw8)
        ComboBoxMwSt9.SelectedIndex = Math.Min(2, My.Settings.Mw9)
        ComboBoxMwSt10.SelectedIndex = Math.Min(2, My.Settings.Mw10)
        ComboBoxMwSt11.SelectedIndex = Math.Min(2, My.Settings.Mw11)
        ComboBoxMwSt12.SelectedIndex = Math.Min(2, My.Settings.Mw12)
        ComboBoxMwSt13.SelectedIndex = Math.Min(2, My.Settings.Mw13)
        ComboBoxMwSt14.SelectedIndex = Math.Min(2, My.Settings.Mw14)
        ComboBoxMwSt15.SelectedIndex = Math.Min(2, My.Settings.Mw15)
        ComboBoxMwSt16.SelectedIndex = Math.Min(2, My.Settings.Mw16)
        ComboBoxMwSt17.SelectedIndex = Math.Min(2, My.Settings.Mw17)
        ComboBoxMwSt18.SelectedIndex = Math.Min(2, My.Settings.Mw18)
        ComboBoxMwSt19.SelectedIndex = Math.Min(2, My.Settings.Mw19)
        ComboBoxMwSt20.SelectedIndex = Math.Min(2, My.Settings.Mw20)
        ComboBoxMwSt21.SelectedIndex = Math.Min(2, My.Settings.Mw21)
        ComboBoxMwSt22.SelectedIndex = Math.Min(2, My.Settings.Mw22)
        ComboBoxMwSt23.SelectedIndex = Math.Min(2, My.Settings.Mw23)
        ComboBoxMwSt24.SelectedIndex = Math.Min(2, My.Settings.Mw24)
    End Sub

    ''' <summary>
    ''' Selects index 0, the MwSt entry, in all 24 combos. Where this changes the selection, the
    ''' SelectedIndexChanged handlers also set Mw1 to Mw24 to 0. The combos must already be filled
    ''' by setComboMwstInit, because setting index 0 on an empty ComboBox throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Sub ClearCombobox()
        ComboBoxMwSt1.SelectedIndex = 0
        ComboBoxMwSt2.SelectedIndex = 0
        ComboBoxMwSt3.SelectedIndex = 0
        ComboBoxMwSt4.SelectedIndex = 0
        ComboBoxMwSt5.SelectedIndex = 0
        ComboBoxMwSt6.SelectedIndex = 0
        ComboBoxMwSt7.SelectedIndex = 0
        ComboBoxMwSt8.SelectedIndex = 0
        ComboBoxMwSt9.SelectedIndex = 0
        ComboBoxMwSt10.SelectedIndex = 0
        ComboBoxMwSt11.SelectedIndex = 0
        ComboBoxMwSt12.SelectedIndex = 0
        ComboBoxMwSt13.SelectedIndex = 0
        ComboBoxMwSt14.SelectedIndex = 0
        ComboBoxMwSt15.SelectedIndex = 0
        ComboBoxMwSt16.SelectedIndex = 0
        ComboBoxMwSt17.SelectedIndex = 0
        ComboBoxMwSt18.SelectedIndex = 0
        ComboBoxMwSt19.SelectedIndex = 0
        ComboBoxMwSt20.SelectedIndex = 0
        ComboBoxMwSt21.SelectedIndex = 0
        ComboBoxMwSt22.SelectedIndex = 0
        ComboBoxMwSt23.SelectedIndex = 0
        ComboBoxMwSt24.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds all 24 lists from My.Settings.MwSt when the field loses focus. The combos show the
    ''' edited value only if that setting already holds it by then.
    ''' </summary>
    Private Sub NumericUpDownMwSt_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownMwSt.LostFocus
        setComboMwstInit()
    End Sub

    ''' <summary>
    ''' Same rebuild for the second field, which is also rebuilt on every ValueChanged further down.
    ''' </summary>
    Private Sub NumericUpDownMwSt2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownMwSt2.LostFocus
        setComboMwstInit()
    End Sub


    ''' <summary>
    ''' The selected position (0, 1 or 2), not the displayed value, is stored in Mw1. setComboMwSt
    ''' later reads it back through Math.Min(2, ...). Each of the 24 handlers below pairs one combo
    ''' with its own MwN setting.
    ''' </summary>
    Private Sub ComboBoxMwSt1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt1.SelectedIndexChanged
        My.Settings.Mw1 = ComboBoxMwSt1.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt2.SelectedIndexChanged
        My.Settings.Mw2 = ComboBoxMwSt2.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt3.SelectedIndexChanged
        ' Stores the position for combo 3 in Mw3, in the same way as the other combos.
        My.Settings.Mw3 = ComboBoxMwSt3.SelectedIndex

    End Sub

    Private Sub ComboBoxMwSt4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt4.SelectedIndexChanged
        My.Settings.Mw4 = ComboBoxMwSt4.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt5.SelectedIndexChanged
        My.Settings.Mw5 = ComboBoxMwSt5.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt6_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt6.SelectedIndexChanged
        My.Settings.Mw6 = ComboBoxMwSt6.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt7_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt7.SelectedIndexChanged
        My.Settings.Mw7 = ComboBoxMwSt7.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt8_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt8.SelectedIndexChanged
        My.Settings.Mw8 = ComboBoxMwSt8.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt9.SelectedIndexChanged
        My.Settings.Mw9 = ComboBoxMwSt9.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt10.SelectedIndexChanged
        My.Settings.Mw10 = ComboBoxMwSt10.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt11_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt11.SelectedIndexChanged
        My.Settings.Mw11 = ComboBoxMwSt11.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt12_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt12.SelectedIndexChanged
        My.Settings.Mw12 = ComboBoxMwSt12.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt13_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt13.SelectedIndexChanged
        My.Settings.Mw13 = ComboBoxMwSt13.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt14_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt14.SelectedIndexChanged
        My.Settings.Mw14 = ComboBoxMwSt14.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt15_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt15.SelectedIndexChanged
        My.Settings.Mw15 = ComboBoxMwSt15.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt16_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt16.SelectedIndexChanged
        My.Settings.Mw16 = ComboBoxMwSt16.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt17_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt17.SelectedIndexChanged
        My.Settings.Mw17 = ComboBoxMwSt17.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt18_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt18.SelectedIndexChanged
        My.Settings.Mw18 = ComboBoxMwSt18.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt19_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt19.SelectedIndexChanged
        My.Settings.Mw19 = ComboBoxMwSt19.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt20_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt20.SelectedIndexChanged
        My.Settings.Mw20 = ComboBoxMwSt20.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt21_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt21.SelectedIndexChanged
        My.Settings.Mw21 = ComboBoxMwSt21.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt22_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt22.SelectedIndexChanged
        My.Settings.Mw22 = ComboBoxMwSt22.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt23_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt23.SelectedIndexChanged
        My.Settings.Mw23 = ComboBoxMwSt23.SelectedIndex
    End Sub

    Private Sub ComboBoxMwSt24_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMwSt24.SelectedIndexChanged
        My.Settings.Mw24 = ComboBoxMwSt24.SelectedIndex
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LadenToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Unlike the first field, which rebuilds only on focus loss, the second field rebuilds the 24
    ''' lists on every value step as well as on focus loss.
    ''' </summary>
    Private Sub NumericUpDownMwSt2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownMwSt2.ValueChanged
        setComboMwstInit()
    End Sub

    Private Sub ComboBoxStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxStatus.SelectedIndexChanged

    End Sub
    
    Private Sub ArtikeltexteLöschenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArtikeltexteLöschenToolStripMenuItem.Click
        ' Only a Yes answer clears the list. Save is called at once, so the emptied AutoText is
        ' written to the settings store immediately, unlike the additions made by the article text
        ' box handlers.
        If MessageBox.Show("Wollen Sie wirklich alle gespeicherten Artikeltexte löschen?", "Artikeltexte", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            My.Settings.AutoText.Clear()
            My.Settings.Save()
        End If
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub FormMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' Refresh repaints both pattern panels immediately after the form is resized, instead of
        ' only queuing a repaint as Invalidate does.
        PanelMusterBild.Refresh()
        PanelMusterSchnitt.Refresh()

    End Sub
    Private Sub PictureBox1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Resize
        Try
            ' The bitmaps are rebuilt only once prg.BmpText exists, so resizes that happen
            ' earlier, such as during form layout, are ignored. Any exception from the rebuild is
            ' caught and discarded, and the handler simply returns.
            If Not IsNothing(prg.BmpText) Then
                ' createBitmaps runs before createVisitenkarte, the same order used by the other
                ' handlers that call both.
                prg.createBitmaps()
                prg.createVisitenkarte()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TrackBarFarbverschiebung_Scroll(ByVal sender As Object, ByVal e As System.EventArgs)
        My.Settings.MusterFarbverschiebung = TrackBarFarbverschiebung.Value
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub

    Private Sub PanelTitelAbsender_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelAbsender.Paint
        ' The panel's current Size is passed on each paint, so the title graphic is drawn to the
        ' panel's present dimensions.
        prg.paintGlastitel(e.Graphics, PanelTitelAbsender.Size, "Meine Adresse")
    End Sub

    Private Sub PanelTitelEinstellungen_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub


    Private Sub ToolStripButtonRechts2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonZentriert2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonLinks2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonRechts1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonZentriert1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonLinks1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
     
    End Sub

   

    Private Sub ToolStripButtonBild_Click(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

  
    Private Sub ToolStripButtonHintergrund_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripButtonSchriftGross_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

   
    Private Sub ToolStripButtonKartengröße_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonMusterZurücksetzen_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ToolStripButtonLinks1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLinks1.Click
        ' Alignment codes written by these buttons: Links sets 1, Rechts sets 2 and Zentriert sets
        ' 3. The card is rebuilt at once so the preview follows the click.
        My.Settings.Textausrichtung = 1
        prg.createVisitenkarte()

    End Sub

    Private Sub ToolStripButtonZentriert1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonZentriert1.Click
        My.Settings.Textausrichtung = 3
        prg.createVisitenkarte()

    End Sub

    Private Sub ToolStripButtonRechts1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRechts1.Click
        My.Settings.Textausrichtung = 2
        prg.createVisitenkarte()

    End Sub

    Private Sub ToolStripButtonLinks2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLinks2.Click
        ' The second button group writes the same codes (1, 2, 3) into TextausrichtungUnten
        ' instead of Textausrichtung.
        My.Settings.TextausrichtungUnten = 1
        prg.createVisitenkarte()

    End Sub

    Private Sub ToolStripButtonZentriert2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonZentriert2.Click
        My.Settings.TextausrichtungUnten = 3
        prg.createVisitenkarte()

    End Sub

    Private Sub ToolStripButtonRechts2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRechts2.Click
        My.Settings.TextausrichtungUnten = 2
        prg.createVisitenkarte()

    End Sub


    Private Sub TrackBarHelligkeit_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHelligkeit.Scroll
        ' The track bar's integer value is divided by 10 with VB floating-point division: 10 gives
        ' 1.0, 15 gives 1.5 and 3 gives 0.3. The reset button reverses this by multiplying by 10.
        My.Settings.MusterHelligkeit = TrackBarHelligkeit.Value / 10
        ' Invalidate queues a repaint of the pattern panel, and createVisitenkarte rebuilds the
        ' card, so both previews show the new value.
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub

    Private Sub TrackBarTransparenz_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTransparenz.Scroll
        ' Stored unscaled, unlike Helligkeit, so the setting equals the track bar position.
        My.Settings.MusterTransparenz = TrackBarTransparenz.Value
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub

   
    Private Sub TrackBarFarbverschiebung_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarFarbverschiebung.Scroll
        ' Stored unscaled like Transparenz; the panel and the card are redrawn in the same way as
        ' for the other two track bars.
        My.Settings.MusterFarbverschiebung = TrackBarFarbverschiebung.Value
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub

    Private Sub ButtonMusterZurücksetzen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMusterZurücksetzen.Click
        ' Sets all three pattern settings to 1.0 and then derives the track bar positions from
        ' them: Helligkeit becomes 1.0 * 10 = 10, and Transparenz and Farbverschiebung become 1.
        ' Each track bar's Minimum to Maximum range must include these values, or setting Value
        ' throws ArgumentOutOfRangeException. Setting Value in code does not raise Scroll, so the
        ' Scroll handlers do not write the settings again.
        My.Settings.MusterTransparenz = 1.0F
        My.Settings.MusterFarbverschiebung = 1.0F
        My.Settings.MusterHelligkeit = 1.0F
        TrackBarHelligkeit.Value = CInt(My.Settings.MusterHelligkeit * 10)
        TrackBarTransparenz.Value = CInt(My.Settings.MusterTransparenz)
        TrackBarFarbverschiebung.Value = CInt(My.Settings.MusterFarbverschiebung)
        prg.createVisitenkarte()

    End Sub

    Private Sub ButtonLaden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLaden.Click
        ' PerformClick raises the menu item's Click, so the button and the menu entry share one
        ' handler.
        LadenToolStripMenuItem.PerformClick()

    End Sub

    Private Sub ButtonSpeichernBrief_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichernBrief.Click
        ' Saving runs through the menu item's handler, in the same way as loading.
        SpeichernToolStripMenuItem.PerformClick()

    End Sub

    Private Sub ButtonDrucken_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDrucken.Click
        ' Printing also runs through the menu item, so button and menu behave alike.
        DruckenToolStripMenuItem.PerformClick()

    End Sub

    
    Private Sub ButtonVorschau_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVorschau.Click
        ' prg.vorschau is set before ShowDialog because the preview is produced while the modal
        ' dialog is open.
        prg.vorschau = True
        ' FormDrucken is reached through its VB default form instance, and ShowDialog blocks until
        ' the preview is closed.
        FormDrucken.PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub ButtonBrief_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrief.Click
        ' Selects the first tab by index, so this depends on the tab order in TabControl1.
        TabControl1.SelectTab(0)

    End Sub

    Private Sub ButtonBestellen_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBestellen.Click
        FormBestellen.ShowDialog()

    End Sub

    Private Sub PanelUnten_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelUnten.Paint
        ' An empty title string is passed, so this panel gets the title background without a
        ' caption.
        prg.paintGlastitel(e.Graphics, PanelUnten.Size, "")

    End Sub

    Private Sub PanelTitelEinstellungen_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelEinstellungen.Paint
        prg.paintGlastitel(e.Graphics, PanelTitelEinstellungen.Size, "Einstellungen")

    End Sub

    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.Click


    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Acts only when the combo has focus, so selection changes made in code while it is
        ' unfocused leave prg.ansicht and the images untouched.
        If ToolStripComboBox1.Focused Then
            ' The view is stored as the selected index; the images are then rebuilt in the usual
            ' order, bitmaps first, then the card.
            prg.ansicht = ToolStripComboBox1.SelectedIndex
            PictureBox1.Invalidate()
            prg.createBitmaps()
            prg.createVisitenkarte()
        End If
    End Sub

    Private Sub ToolStripButtonKartengröße_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonKartengröße.Click


        FormGröße.ShowDialog()
    End Sub

    Private Sub ToolStripButtonSchriftGross_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSchriftGross.Click
        ' ShowDialog blocks until the font dialog closes, and the card is rebuilt whatever the
        ' dialog result, since the result is not checked.
        FormSchrift.ShowDialog()
        prg.createVisitenkarte()
    End Sub


    Private Sub ToolStripButtonHintergrund_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHintergrund.Click
        ' auswahl is set before ShowDialog so the dialog already has it when it opens.
        FormHintergrund.auswahl = "Hintergrund"
        FormHintergrund.ShowDialog()
        ' Once the dialog has closed, both the bitmaps and the card are rebuilt, whatever the
        ' dialog result.
        prg.createBitmaps()
        prg.createVisitenkarte()
    End Sub

    Private Sub ToolStripButtonBild_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBild.Click
        ' Same sequence as for the background: modal dialog first, then bitmaps, then the card.
        FormBild.ShowDialog()
        prg.createBitmaps()
        prg.createVisitenkarte()
    End Sub

   

    Private Sub DateiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateiToolStripMenuItem.Click

    End Sub

    Private Sub BearbeitenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AdressenSpeichernToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
     
    End Sub

    Private Sub AdressenLadenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
      
    End Sub


    Private Sub BestellenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BestellenToolStripMenuItem.Click
        ' This menu entry and ButtonBestellen open the same FormBestellen dialog.
        FormBestellen.ShowDialog()
    End Sub

    Private Sub FreischaltenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreischaltenToolStripMenuItem.Click

        ' The Freischalten entry opens the same FormBestellen dialog as Bestellen.
        FormBestellen.ShowDialog()
    End Sub


    
    Private Sub ButtonMusterLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
      
    End Sub

    Private Sub ButtonDesignStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
      
    End Sub

End Class
