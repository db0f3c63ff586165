Public Class FormBild

    Private Sub ButtonDurchsuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDurchsuchen.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The path is saved before loading, so a file that fails to load still replaces
            ' Bildpfad while prg.Bild keeps its old image.
            My.Settings.Bildpfad = OpenFileDialog1.FileName
            Try
                prg.Bild = Image.FromFile(My.Settings.Bildpfad)
                PictureBoxVorschau.BackgroundImage = prg.Bild
            Catch exe As System.Exception
            End Try
        End If
        ' This runs even when the file dialog is cancelled, so the card is rebuilt with the
        ' current width.
        My.Settings.Bildgröße = NumericUpDownGröße.Value
        prg.createVisitenkarte()
    End Sub

    Private Sub FormBild_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each setting must lie within its control's range (width 2–300, left 0–200, top 0–290
        ' mm), or setting Value throws.
        NumericUpDownGröße.Value = My.Settings.Bildgröße
        NumericUpDownPosLeft.Value = My.Settings.BildPositionLeft
        NumericUpDownPosTop.Value = My.Settings.BildPositionTop
        Try
            PictureBoxVorschau.BackgroundImage = prg.Bild
        Catch exe As System.Exception
        End Try
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        My.Settings.Bildgröße = NumericUpDownGröße.Value
        My.Settings.BildPositionLeft = NumericUpDownPosLeft.Value
        My.Settings.BildPositionTop = NumericUpDownPosTop.Value

        Me.Close()
    End Sub

    Private Sub ButtonÜbernehmen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonÜbernehmen.Click
        My.Settings.Bildgröße = NumericUpDownGröße.Value
        My.Settings.BildPositionLeft = NumericUpDownPosLeft.Value
        My.Settings.BildPositionTop = NumericUpDownPosTop.Value
        prg.createVisitenkarte()
    End Sub

    Private Sub ButtonLöschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLöschen.Click
        Try
            prg.Bild = Nothing
            PictureBoxVorschau.BackgroundImage = Nothing
        Catch exe As System.Exception
        End Try
    End Sub
End Class
