''' <summary>
''' Shows the address table from FormMain's shared data set in a grid and lets the user pick one
''' address by double-clicking a row. A pick stores the row's Id in prg.SelectedAdresse, copies that
''' row's cells into FormMain's text boxes and combo boxes, then closes the form. The OK button
''' closes without copying anything.
''' </summary>
Public Class FormAdressen


    Private Sub FormAdressen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = FormMain.DataSetAdressen
        DataGridView1.DataMember = "Adressen"

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on the column header row arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim zeile As System.Data.DataRowView
        zeile = DirectCast(DataGridView1.Rows(e.RowIndex).DataBoundItem, System.Data.DataRowView)
        ' Rows with no bound DataRowView are skipped, so nothing in FormMain is changed for them.
        If zeile Is Nothing Then Exit Sub
        ' Id comes from the bound data row rather than a grid cell, so it works even when Id is
        ' not a visible column; CInt throws if Id is DBNull.
        prg.SelectedAdresse = CInt(zeile("Id"))

        ' Cell indexes follow the designer column order: 0 Kundennummer, 1 Anrede, 2 Firma through
        ' 10 Ort, 21 Kategorie. Reordering the columns breaks this mapping. Convert.ToString gives ""
        ' for an empty (DBNull) cell, e.g. an element missing in a loaded address file.
        FormMain.TextBoxKundennummer.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(0).Value)
        FormMain.TextBoxAbsFirma.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(2).Value)
        FormMain.TextBoxAbsVorname.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(3).Value)
        FormMain.TextBoxAbsName.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(4).Value)
        FormMain.TextBoxAbsPos.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(5).Value)
        FormMain.TextBoxAbsPostfach.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(6).Value)
        FormMain.TextBoxAbsStraße.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(7).Value)
        FormMain.TextBoxAbsLand.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(8).Value)
        FormMain.TextBoxAbsPLZ.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(9).Value)
        FormMain.TextBoxAbsOrt.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(10).Value)
        FormMain.ComboBoxAnrede.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(1).Value)
        FormMain.ComboBoxKategorie.Text = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(21).Value)


        ' FormMain's fields are already filled when the dialog closes.
        Me.Close()
    End Sub


    Private Sub dataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting


        ' A DBNull cell is shown as the column style's NullValue, and setting FormattingApplied
        ' stops the grid from formatting that value further.
        If IsDBNull(e.Value) Then
            e.Value = e.CellStyle.NullValue
            e.FormattingApplied = True
        End If


    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        'Glastitel in den Panel zeichnen
        prg.paintGlastitel(e.Graphics, Panel1.Size, "Liste der Adressen")
    End Sub

    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
