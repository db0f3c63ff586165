Public Class FormArtikel

    Private Sub FormArtikel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Die Liste zeigt und bearbeitet die Artikel des Hauptfensters.
        DataGridView1.DataSource = FormMain.DataSetArtikel
        DataGridView1.DataMember = "Artikel"
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        DataGridView1.EndEdit()
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        'Glastitel in den Panel zeichnen
        prg.paintGlastitel(e.Graphics, Panel1.Size, "Liste der Artikel")
    End Sub

End Class
