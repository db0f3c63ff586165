' STAND-IN für Verhalten der Mono-Laufzeit im Hauptfenster:
' - Eine BindingSource, deren DataSource wieder eine BindingSource auf ein DataSet ist (ArtikelBindingSource1 ->
'   DataSetArtikelBindingSource), löst ihr DataMember "Artikel" unter Mono nicht auf; die Artikelvorlagen zeigten
'   leere Zeilen. Beim Laden wird dieselbe Tabelle direkt gebunden.
' - ToolStrip1 ist im Designer durchsichtig (BackColor Transparent); Mono malt diesen Hintergrund schwarz, die
'   Texte der Knöpfe sind darauf nicht zu lesen. Die Leiste bekommt die Farbe ihres Panels.
' - Nach einem modalen Dialog bekommt ToolStripComboBox1 beim Wählen mit der Maus den Fokus nicht, den
'   ToolStripComboBox1_SelectedIndexChanged prüft. Öffnet der Benutzer die Liste, bekommt sie ihn.
Partial Public Class FormMain

    Private Sub FormMain_MonoLaden(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ArtikelBindingSource1.DataSource = DataSetArtikel
        ArtikelBindingSource1.DataMember = "Artikel"
        DataGridViewArtikel.DataSource = Nothing
        DataGridViewArtikel.DataSource = ArtikelBindingSource1
        ToolStrip1.BackColor = ToolStrip1.Parent.BackColor
    End Sub

    Private Sub ToolStripComboBox1_MonoFokus(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripComboBox1.DropDown
        ToolStripComboBox1.Focus()
    End Sub

End Class
