' STAND-IN für ein Verhalten der Mono-Laufzeit: eine BindingSource, deren DataSource wieder eine
' BindingSource auf ein DataSet ist (ArtikelBindingSource1 -> DataSetArtikelBindingSource), löst ihr
' DataMember "Artikel" unter Mono nicht auf; die Artikelvorlagen zeigten leere Zeilen. Beim Laden wird
' dieselbe Tabelle direkt gebunden.
Partial Public Class FormMain

    Private Sub FormMain_MonoArtikelBindung(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ArtikelBindingSource1.DataSource = DataSetArtikel
        ArtikelBindingSource1.DataMember = "Artikel"
        DataGridViewArtikel.DataSource = Nothing
        DataGridViewArtikel.DataSource = ArtikelBindingSource1
    End Sub

End Class
