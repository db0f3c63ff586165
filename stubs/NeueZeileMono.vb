' STAND-IN für ein Verhalten der Mono-Laufzeit: Monos DataGridView legt beim Betreten der Zeile für neue
' Einträge einer gebundenen Tabelle zwei Zeilen an (die erste bleibt leer), bricht dabei die Bearbeitung der
' vorigen Zeile ab und verliert Getipptes; beim Umbinden in FormAdressen_Load lässt es zudem eine ungebundene
' Zeile stehen. FormAdressen und FormArtikel zeigen daher statt dieser Zeile eine echte leere Zeile am Ende
' der Tabelle; wird in sie getippt, folgt eine neue. Beim Schließen wird die Bearbeitung übernommen und die
' leere Zeile entfernt.
Friend Class NeueZeileMono

    Private ReadOnly form As Form, raster As DataGridView, tabelle As DataTable
    Private leer As DataRow

    Public Sub New(ByVal form As Form, ByVal raster As DataGridView, ByVal tabelle As DataTable)
        Me.form = form
        Me.raster = raster
        Me.tabelle = tabelle
        raster.AllowUserToAddRows = False
        ' Zeilen neu aus der Tabelle lesen; so fällt die ungebundene Zeile aus dem Umbinden weg
        CType(raster.BindingContext(raster.DataSource, raster.DataMember), CurrencyManager).Refresh()
        Anhängen()
        AddHandler tabelle.ColumnChanged, AddressOf Geändert
        AddHandler form.FormClosing, AddressOf Schließen
    End Sub

    Private Sub Anhängen()
        leer = tabelle.NewRow()
        tabelle.Rows.Add(leer)
    End Sub

    Private Sub Geändert(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        If e.Row Is leer Then Anhängen()
    End Sub

    Public Function IstLeer(ByVal zeile As Integer) As Boolean
        Dim gebunden = If(zeile < 0, Nothing, TryCast(raster.Rows(zeile).DataBoundItem, DataRowView))
        Return gebunden IsNot Nothing AndAlso gebunden.Row Is leer
    End Function

    Private Sub Schließen(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        raster.EndEdit()
        RemoveHandler tabelle.ColumnChanged, AddressOf Geändert
        RemoveHandler form.FormClosing, AddressOf Schließen
        tabelle.Rows.Remove(leer)
    End Sub

End Class

Partial Public Class FormAdressen

    Private neueZeile As NeueZeileMono

    Private Sub FormAdressen_MonoNeueZeile(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        neueZeile = New NeueZeileMono(Me, DataGridView1, FormMain.DataSetAdressen.Tables("Adressen"))
        ' Ein Doppelklick auf die leere Zeile wählt wie einer auf Monos Zeile für neue Einträge keine Adresse
        RemoveHandler DataGridView1.CellDoubleClick, AddressOf DataGridView1_CellDoubleClick
        RemoveHandler DataGridView1.CellDoubleClick, AddressOf DataGridView1_MonoDoppelklick
        AddHandler DataGridView1.CellDoubleClick, AddressOf DataGridView1_MonoDoppelklick
    End Sub

    Private Sub DataGridView1_MonoDoppelklick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        If Not neueZeile.IstLeer(e.RowIndex) Then DataGridView1_CellDoubleClick(sender, e)
    End Sub

End Class

Partial Public Class FormArtikel

    Private Sub FormArtikel_MonoNeueZeile(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim zeile As New NeueZeileMono(Me, DataGridView1, FormMain.DataSetArtikel.Tables("Artikel"))
    End Sub

End Class
