Partial Public Class FormMain
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Button1 and a double-click on the article grid (below) take the same path into ArtikelFüllen,
   ''' so a change there affects both.
   ''' </summary>
   Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      ArtikelFüllen()
   End Sub

   Private Sub DataGridViewArtikel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewArtikel.MouseDoubleClick
      ArtikelFüllen()

   End Sub


   Private Sub DataGridView1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick

      ' Without a selected row the double-click does nothing. Cells are read by column position,
      ' so reordering the grid's columns changes which text box gets which value; note that cell 1
      ' fills the last name and cell 2 the first name.
      If DataGridView1.SelectedRows.Count > 0 Then
         Dim row = CType(DataGridView1.SelectedRows(0).DataBoundItem, DataRowView)
         ' The bound row's Id column becomes the shared selected address in prg, separate from the
         ' copied text below.
         prg.SelectedAdresse = CInt(row("Id"))

         ' Convert.ToString: eine leere Zelle (DBNull) gibt ""
         TextBoxAbsFirma.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(0).Value)
         TextBoxAbsVorname.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(2).Value)
         TextBoxAbsName.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(1).Value)
         TextBoxAbsPos.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(3).Value)
         TextBoxAbsPostfach.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(4).Value)
         TextBoxAbsStraße.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(5).Value)
         TextBoxAbsLand.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(6).Value)
         TextBoxAbsPLZ.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(7).Value)
         TextBoxAbsOrt.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(8).Value)
         ComboBoxAnrede.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(9).Value)
         ComboBoxKategorie.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(10).Value)
         TextBoxKundennummer.Text = Convert.ToString(DataGridView1.SelectedRows(0).Cells(11).Value)
      End If

   End Sub

   Private Sub DataGridViewArtikel_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewArtikel.CellContentClick

   End Sub

   Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

   End Sub
   Private Sub PanelTitelArtikelListe_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelArtikelListe.Paint
      ' Title panels are painted entirely by paintGlastitel, using the panel's current size and
      ' caption, on every Paint event.
      prg.paintGlastitel(e.Graphics, Me.PanelTitelArtikelListe.Size, "Artikelvorlagen")
   End Sub

   Private Sub PanelTitelRechnung_Paint_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelTitelRechnung.Paint
      prg.paintGlastitel(e.Graphics, Me.PanelTitelRechnung.Size, "Rechnung")
   End Sub

   Private Sub ToolStripMenuItemLernvideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemLernvideo.Click
      ' A video next to the executable takes precedence; if starting it fails, the error is
      ' swallowed and nothing else is tried.
      If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\" & My.Settings.Programmname & ".wmv") Then
         Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & My.Settings.Programmname & ".wmv")
         Catch
         End Try
      Else
         ' The fallback folder name joins the program name with the major version, the part before
         ' the first dot: version "4.1.2" gives InStr 2, Left(…, 1) = "4". The version setting
         ' must therefore contain a dot, or Left gets a negative length.
         Dim Pfad As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\SYDENOR\" & My.Settings.Programmname & _
         Strings.Left(My.Settings.Programmversion, InStr(My.Settings.Programmversion, ".") - 1) & "\" & My.Settings.Programmname & ".wmv"
         If System.IO.File.Exists(Pfad) Then
            Try
               Process.Start(Pfad)
            Catch
            End Try
         Else
            ' Answering No leaves everything unchanged; the question is asked again on the next
            ' click.
            If MessageBox.Show("Das Video muss erst vom Internet geladen werden. Das kann mehrere Minuten dauern. Wollen Sie dies?", _
                            "Lernvideo laden", MessageBoxButtons.YesNo) = DialogResult.Yes Then
               Try
                  ' The arguments request the progress dialog, a 500 ms timeout and overwriting;
                  ' cancelling throws and so lands in the Catch below.
                  My.Computer.Network.DownloadFile("http://www.software-download.example/download/Cast/" & My.Settings.Programmname & ".wmv", Pfad, "", "", _
                                               True, 500, True, FileIO.UICancelOption.ThrowException)
                  Process.Start(Pfad)
               Catch Excp As Exception
                  MessageBox.Show(Excp.Message, "Fehler beim Download", MessageBoxButtons.OK)
                  ' A partly written file is removed, because otherwise the existence check above
                  ' would find it and try to play it next time.
                  If System.IO.File.Exists(Pfad) Then
                     System.IO.File.Delete(Pfad)
                  End If
               End Try
            End If
         End If
      End If

   End Sub

   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

   End Sub

   Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
      ' ShowDialog blocks until FormUpdate closes; a modally shown form is not disposed on close,
      ' hence the explicit Dispose.
      Dim frmNew = New FormUpdate
      frmNew.ShowDialog()
      frmNew.Dispose()
   End Sub

   'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      ' Designer components are released only on an explicit Dispose, not during finalization.
      If disposing AndAlso components IsNot Nothing Then
         components.Dispose()
      End If
      ' The base form is disposed in both cases.
      MyBase.Dispose(disposing)
   End Sub

End Class
