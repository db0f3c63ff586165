''' <summary>
''' Schriftart und Farbe der Teile des Briefkopfs (Reihenfolge wie ComboBoxTeil).
''' </summary>
Public Class FormSchrift

    ''' <summary>
    ''' Both arrays are indexed by ComboBoxTeil.SelectedIndex. Entry i of each must name the font or
    ''' colour setting for item i of the combo box, so the lists must keep the same length and order
    ''' as its items.
    ''' </summary>
    Private ReadOnly Schriften() As String = {"FontName", "FontAbsender", "FontAbsenderKlein", "FontKonto", "Font", "FontKlein"}
    Private ReadOnly Farben() As String = {"FontFarbeName", "FontFarbeAbsender", "FontFarbeAbsenderKlein", "FontFarbeKonto", "Textfarbe", "Textfarbe2"}

    Private Sub FormSchrift_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the index raises SelectedIndexChanged, which fills the sample label before the
        ' form is shown.
        ComboBoxTeil.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxTeil_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxTeil.SelectedIndexChanged
        LabelBeispiel.Font = My.Settings(Schriften(ComboBoxTeil.SelectedIndex))
        LabelBeispiel.ForeColor = My.Settings(Farben(ComboBoxTeil.SelectedIndex))
    End Sub

    Private Sub ButtonSchrift_Click(sender As Object, e As EventArgs) Handles ButtonSchrift.Click
        ' The dialog starts with the current font, and Cancel leaves the setting and the sample
        ' unchanged.
        FontDialog1.Font = LabelBeispiel.Font
        If FontDialog1.ShowDialog = DialogResult.OK Then
            My.Settings(Schriften(ComboBoxTeil.SelectedIndex)) = FontDialog1.Font
            LabelBeispiel.Font = FontDialog1.Font
            ' Redraws the letterhead preview so the change shows on the main form at once.
            prg.createVisitenkarte()
        End If
    End Sub

    Private Sub ButtonFarbe_Click(sender As Object, e As EventArgs) Handles ButtonFarbe.Click
        ColorDialog1.Color = LabelBeispiel.ForeColor
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            My.Settings(Farben(ComboBoxTeil.SelectedIndex)) = ColorDialog1.Color
            LabelBeispiel.ForeColor = ColorDialog1.Color
            prg.createVisitenkarte()
        End If
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub

End Class
