''' <summary>
''' Lets the user choose, preview and remove the image held in prg.Bild and set its size and
''' position, which live in My.Settings. Loading copies those settings into the controls; Übernehmen
''' stores them and rebuilds through prg.createVisitenkarte, while Ok stores them and closes without
''' rebuilding.
''' </summary>
Public Class FormBild

    Private Sub ButtonDurchsuchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDurchsuchen.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The path is saved after loading, so a file that fails to load keeps Bildpfad and
            ' prg.Bild together. The replaced image is released.
            Try
                Dim altesBild As Image = prg.Bild
                prg.Bild = Image.FromFile(OpenFileDialog1.FileName)
                My.Settings.Bildpfad = OpenFileDialog1.FileName
                PictureBoxVorschau.BackgroundImage = prg.Bild
                If altesBild IsNot Nothing Then altesBild.Dispose()
            Catch exe As System.Exception
                MessageBox.Show(exe.Message)
            End Try
        End If
        ' Runs even when the dialog was cancelled or loading failed, and stores only the size
        ' before the rebuild; the position fields are not saved here.
        My.Settings.Bildgröße = NumericUpDownGröße.Value
        prg.createVisitenkarte()
    End Sub

    Private Sub FormBild_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Value outside the control's Minimum and Maximum throws, so the stored settings
        ' must fit those ranges.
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
            ' Only the in-memory image and the preview are cleared; the card is not rebuilt here.
            prg.Bild = Nothing
            PictureBoxVorschau.BackgroundImage = Nothing
        Catch exe As System.Exception
        End Try
    End Sub
End Class
