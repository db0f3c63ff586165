''' <summary>
''' Farbe, Farbverlauf mit Richtung oder eigenes Bild, je nach auswahl für den Hintergrund
''' (HintergrundArt 0/1/2) oder für das Muster (Musterart 1/2/3).
''' </summary>
Public Class FormHintergrund

    ''' <summary>
    ''' Any value other than "Muster" makes the dialog edit the background settings.
    ''' </summary>
    Public auswahl As String = "Hintergrund"
    Private Bilddatei As String = ""

    Private Sub FormHintergrund_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With My.Settings
            If auswahl = "Muster" Then
                Me.Text = "Muster"
                PanelFarbe1.BackColor = .Musterfarbe
                PanelFarbe2.BackColor = .MusterFarbüberlauf
                ' The stored direction is clamped to 0–3 so that SelectedIndex stays valid; a
                ' stored 7 shows as 3.
                ComboBoxRichtung.SelectedIndex = Math.Max(0, Math.Min(3, .MusterFarbüberlaufRichtung))
                Bilddatei = .MusterFile
                ' Musterart is stored one higher (1–3) than the radio index, and a stored 0 also
                ' maps to index 0.
                Wählen(Math.Max(0, .Musterart - 1))
            Else
                Me.Text = "Hintergrund"
                PanelFarbe1.BackColor = .Hintergrundfarbe
                PanelFarbe2.BackColor = .HintergrundFarbüberlauf
                ComboBoxRichtung.SelectedIndex = Math.Max(0, Math.Min(3, .HintergrundFarbüberlaufRichtung))
                Bilddatei = .HintergrundFile
                Wählen(.HintergrundArt)
            End If
        End With
    End Sub

    ''' <summary>
    ''' An art outside 0–2 leaves all three buttons unchecked, and ButtonOk then saves that as 0,
    ''' colour.
    ''' </summary>
    Private Sub Wählen(ByVal art As Integer)
        RadioButtonFarbe.Checked = (art = 0)
        RadioButtonVerlauf.Checked = (art = 1)
        RadioButtonBild.Checked = (art = 2)
    End Sub

    Private Sub ButtonFarbe1_Click(sender As Object, e As EventArgs) Handles ButtonFarbe1.Click
        ColorDialog1.Color = PanelFarbe1.BackColor
        If ColorDialog1.ShowDialog = DialogResult.OK Then PanelFarbe1.BackColor = ColorDialog1.Color
    End Sub

    Private Sub ButtonFarbe2_Click(sender As Object, e As EventArgs) Handles ButtonFarbe2.Click
        ColorDialog1.Color = PanelFarbe2.BackColor
        If ColorDialog1.ShowDialog = DialogResult.OK Then PanelFarbe2.BackColor = ColorDialog1.Color
    End Sub

    Private Sub ButtonBild_Click(sender As Object, e As EventArgs) Handles ButtonBild.Click
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            Bilddatei = OpenFileDialog1.FileName
            RadioButtonBild.Checked = True
        End If
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Dim art As Integer = If(RadioButtonVerlauf.Checked, 1, If(RadioButtonBild.Checked, 2, 0))
        ' The picture file is loaded only for art 2, and before any setting changes.
        Dim bild As Image = If(art = 2, prg.ladeBild(Bilddatei), Nothing)
        With My.Settings
            If auswahl = "Muster" Then
                ' It is saved one higher, matching the minus one in FormHintergrund_Load.
                .Musterart = art + 1
                .Musterfarbe = PanelFarbe1.BackColor
                .MusterFarbüberlauf = PanelFarbe2.BackColor
                .MusterFarbüberlaufRichtung = ComboBoxRichtung.SelectedIndex
                ' In a single-line If, every statement after Then is conditional, so the file name
                ' and image are replaced only for art 2. With colour or gradient, the earlier file
                ' name stays stored.
                If art = 2 Then .MusterFile = Bilddatei : prg.BildMuster = bild
            Else
                .HintergrundArt = art
                .Hintergrundfarbe = PanelFarbe1.BackColor
                .HintergrundFarbüberlauf = PanelFarbe2.BackColor
                ' The direction is saved even for a plain colour, so a later switch to gradient
                ' keeps it.
                .HintergrundFarbüberlaufRichtung = ComboBoxRichtung.SelectedIndex
                If art = 2 Then .HintergrundFile = Bilddatei : prg.BildHintergrund = bild
            End If
        End With
        Me.Close()
    End Sub

    Private Sub ButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonAbbrechen.Click
        Me.Close()
    End Sub

End Class
