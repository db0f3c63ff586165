' Handles FormMain's menu and button events for three jobs: saving the letter design to a binary
' .sfdesign file, editing the address list, and loading or saving the address and article tables
' as XML. The design save reads My.Settings and the three images held by prg. It writes them with
' a BinaryWriter in a fixed order and stores the chosen folder in My.Settings.Verzeichnis. Address
' buttons move data between the text fields and DataSetAdressen, whose Adressen table is shown in
' DataGridView1; choosing an address also stores its Id in prg.SelectedAdresse. The XML load and
' save handlers keep the last path in My.Settings.DateiAdressen or DateiArtikel, which also
' presets the next dialog.
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for a target file, then writes the whole design in one pass. It writes plain settings,
    ''' fonts split into name, size and four style flags, colours as ARGB integers, padding slots,
    ''' and finally three length-prefixed JPEG images. Errors are only shown in a message box.
    ''' </summary>
    Private Sub DesignSpeichernToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles DesignSpeichernToolStripMenuItem.Click


        Dim tSaveFile As New SaveFileDialog
        tSaveFile.Filter = "Designdatei *.sfdesign|*.sfdesign"
        ' The dialog starts in the last used design folder only when that folder still exists;
        ' otherwise the dialog uses its own default.
        If IO.Directory.Exists(My.Settings.Verzeichnis) Then
            tSaveFile.InitialDirectory = My.Settings.Verzeichnis
        End If
        ' Suggested file name is the Firma setting when it is not empty, otherwise the Name
        ' setting; with Firma "A" the dialog proposes A.
        If My.Settings.Firma <> "" Then
            tSaveFile.FileName = My.Settings.Firma
        Else
            tSaveFile.FileName = My.Settings.Name
        End If
        ' Everything below runs only when the user confirms; Cancel leaves settings and files
        ' untouched.
        If tSaveFile.ShowDialog = DialogResult.OK Then
            ' The folder is stored before the file is opened, so it is remembered even when
            ' writing then fails.
            My.Settings.Verzeichnis = IO.Path.GetDirectoryName(tSaveFile.FileName)
            Dim FS_OBJ As FileStream = Nothing
            Try
                ' Every Write below fixes the next field of the .sfdesign layout, so order and
                ' type define the file. A reader must take the fields back in exactly this
                ' sequence with matching types. Inserting, dropping or retyping a field shifts
                ' everything after it. FileMode.Create empties an existing file first.
                FS_OBJ = New FileStream(tSaveFile.FileName, FileMode.Create, FileAccess.Write)
                ' BinaryWriter uses UTF-8 by default: each String is written as a 7-bit-encoded
                ' length followed by its bytes, so an empty string takes exactly one zero byte.
                ' Each Boolean takes one byte.
                Dim BW_OBJ As New BinaryWriter(FS_OBJ)
                BW_OBJ.Write(My.Settings.AdrFirma)
                BW_OBJ.Write(My.Settings.AdrName)
                BW_OBJ.Write(My.Settings.AdrOrt)
                BW_OBJ.Write(My.Settings.AdrPosition)
                BW_OBJ.Write(My.Settings.AdrPostfach)
                BW_OBJ.Write(My.Settings.AdrStraße)
                BW_OBJ.Write(My.Settings.Bankleitzahl)
                BW_OBJ.Write(My.Settings.Bankverbindung)
                BW_OBJ.Write(My.Settings.Bildgröße)
                BW_OBJ.Write(My.Settings.Bildpfad)
                BW_OBJ.Write(My.Settings.Breite)
                ' A font is stored as six consecutive fields: Name as a string, Size as a 4-byte
                ' Single, then Bold, Italic, Underline and Strikeout as one byte each. The same
                ' six-field block repeats for Font, FontAdresse, FontAdresseKlein, FontKlein and
                ' the article fonts further down.
                BW_OBJ.Write(My.Settings.Brieffont.Name)
                BW_OBJ.Write(My.Settings.Brieffont.Size)
                BW_OBJ.Write(My.Settings.Brieffont.Bold)
                BW_OBJ.Write(My.Settings.Brieffont.Italic)
                BW_OBJ.Write(My.Settings.Brieffont.Underline)
                BW_OBJ.Write(My.Settings.Brieffont.Strikeout)

                ' Colours are written as Color.ToArgb, a 4-byte Integer holding alpha, red, green
                ' and blue; Color.FromArgb turns such a value back into a Color.
                BW_OBJ.Write(My.Settings.BrieffontFarbe.ToArgb)
                BW_OBJ.Write(My.Settings.Briefdatumstext)
                BW_OBJ.Write(My.Settings.Brieftext)
                BW_OBJ.Write(My.Settings.DruckAusgleichX)
                BW_OBJ.Write(My.Settings.DruckAusgleichY)
                BW_OBJ.Write(My.Settings.Fax)
                BW_OBJ.Write(My.Settings.Firma)
                BW_OBJ.Write(My.Settings.Font.Name)
                BW_OBJ.Write(My.Settings.Font.Size)
                BW_OBJ.Write(My.Settings.Font.Bold)
                BW_OBJ.Write(My.Settings.Font.Italic)
                BW_OBJ.Write(My.Settings.Font.Underline)
                BW_OBJ.Write(My.Settings.Font.Strikeout)
                BW_OBJ.Write(My.Settings.FontAdresse.Name)
                BW_OBJ.Write(My.Settings.FontAdresse.Size)
                BW_OBJ.Write(My.Settings.FontAdresse.Bold)
                BW_OBJ.Write(My.Settings.FontAdresse.Italic)
                BW_OBJ.Write(My.Settings.FontAdresse.Underline)
                BW_OBJ.Write(My.Settings.FontAdresse.Strikeout)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Name)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Size)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Bold)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Italic)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Underline)
                BW_OBJ.Write(My.Settings.FontAdresseKlein.Strikeout)
                BW_OBJ.Write(My.Settings.FontKlein.Name)
                BW_OBJ.Write(My.Settings.FontKlein.Size)
                BW_OBJ.Write(My.Settings.FontKlein.Bold)
                BW_OBJ.Write(My.Settings.FontKlein.Italic)
                BW_OBJ.Write(My.Settings.FontKlein.Underline)
                BW_OBJ.Write(My.Settings.FontKlein.Strikeout)

                BW_OBJ.Write(My.Settings.FontAdresseFarbe.ToArgb)
                BW_OBJ.Write(My.Settings.FontAdresseKleinFarbe.ToArgb)
                BW_OBJ.Write(My.Settings.Hintergrundfarbe.ToArgb)
                BW_OBJ.Write(My.Settings.Höhe)
                BW_OBJ.Write(My.Settings.Homepage)
                BW_OBJ.Write(My.Settings.Iban)
                BW_OBJ.Write(My.Settings.Kontonummer)
                BW_OBJ.Write(My.Settings.LinieOben)
                BW_OBJ.Write(My.Settings.LinieUnten)
                BW_OBJ.Write(My.Settings.Mail)
                BW_OBJ.Write(My.Settings.Mobil)
                BW_OBJ.Write(My.Settings.MusterBild)
                BW_OBJ.Write(My.Settings.MusterHelligkeit)
                BW_OBJ.Write(My.Settings.Musterrand)
                BW_OBJ.Write(My.Settings.MusterrandAktiv)
                BW_OBJ.Write(My.Settings.MusterSchnitt)
                BW_OBJ.Write(My.Settings.MusterTransparenz)
                BW_OBJ.Write(My.Settings.Name)
                BW_OBJ.Write(My.Settings.Ort)
                BW_OBJ.Write(My.Settings.Schnittmarken)
                BW_OBJ.Write(My.Settings.SeiteRandLinks)
                BW_OBJ.Write(My.Settings.SeiteRandOben)
                BW_OBJ.Write(My.Settings.SeiteRandRechts)
                BW_OBJ.Write(My.Settings.SeiteRandUnten)
                BW_OBJ.Write(My.Settings.Sonstiges1)
                BW_OBJ.Write(My.Settings.Steuernummer)
                BW_OBJ.Write(My.Settings.Straße)
                BW_OBJ.Write(My.Settings.Swift)
                BW_OBJ.Write(My.Settings.Telefon)
                BW_OBJ.Write(My.Settings.Textausrichtung)
                BW_OBJ.Write(My.Settings.TextausrichtungUnten)

                BW_OBJ.Write(My.Settings.FontFarbe.ToArgb)
                BW_OBJ.Write(My.Settings.Textfarbe2.ToArgb)
                BW_OBJ.Write(My.Settings.UId)
                BW_OBJ.Write(My.Settings.Zusatz)
                BW_OBJ.Write(My.Settings.HintergrundFile)

                BW_OBJ.Write(My.Settings.FontAbsender.Name)
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Name)
                BW_OBJ.Write(My.Settings.FontDatum.Name)
                BW_OBJ.Write(My.Settings.FontKonto.Name)
                BW_OBJ.Write(My.Settings.FontName.Name)
                BW_OBJ.Write(My.Settings.MusterFile)
                ' A constant empty string fills this slot, one zero byte in the file, so the
                ' fields after it stay where a reader expects them.
                BW_OBJ.Write("")
                BW_OBJ.Write(My.Settings.AdrAnrede)
                BW_OBJ.Write(My.Settings.AdrVorname)
                BW_OBJ.Write(My.Settings.AdrPLZ)
                BW_OBJ.Write(My.Settings.AdrKategorie)
                BW_OBJ.Write(My.Settings.AdrLand)
                BW_OBJ.Write(My.Settings.Programmversion)
                ' erweiterung 2.7 (36)
                For i As Integer = 1 To 36
                    ' 36 empty strings, one zero byte each, give 36 bytes of reserved space after
                    ' Programmversion.
                    BW_OBJ.Write("")
                Next

                BW_OBJ.Write(My.Settings.MusterFarbverschiebung)
                ' From here several values go through CSng and are written as 4-byte Singles,
                ' including ARGB colours, so a reader must take these slots as Singles, not
                ' Integers.
                BW_OBJ.Write(CSng(My.Settings.HintergrundArt))
                BW_OBJ.Write(CSng(My.Settings.HintergrundFarbüberlaufRichtung))
                BW_OBJ.Write(CSng(My.Settings.HintergrundFarbüberlauf.ToArgb))
                ' Sizes of the sender, small sender, date, account and name fonts come here, each
                ' followed by its colour as a Single. Their names were written earlier, and their
                ' style flags follow after the padding below.
                BW_OBJ.Write(My.Settings.FontAbsender.Size)
                BW_OBJ.Write(CSng(My.Settings.FontFarbeAbsender.ToArgb))
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Size)
                BW_OBJ.Write(CSng(My.Settings.FontFarbeAbsenderKlein.ToArgb))
                BW_OBJ.Write(My.Settings.FontDatum.Size)
                BW_OBJ.Write(CSng(My.Settings.FontFarbeDatum.ToArgb))
                BW_OBJ.Write(My.Settings.FontKonto.Size)
                BW_OBJ.Write(CSng(My.Settings.FontFarbeKonto.ToArgb))
                BW_OBJ.Write(My.Settings.FontName.Size)
                BW_OBJ.Write(CSng(My.Settings.FontFarbeName.ToArgb))
                BW_OBJ.Write(CSng(My.Settings.Musterart))
                BW_OBJ.Write(CSng(My.Settings.MusterFarbüberlaufRichtung))
                BW_OBJ.Write(CSng(My.Settings.Musterfarbe.ToArgb))
                BW_OBJ.Write(CSng(My.Settings.MusterFarbüberlauf.ToArgb))
                BW_OBJ.Write(My.Settings.SeiteRandText)
                BW_OBJ.Write(My.Settings.BildPositionLeft)
                BW_OBJ.Write(My.Settings.BildPositionTop)
                ' 29 Single zeros (116 bytes) keep the slots between BildPositionTop and the style
                ' flags at a fixed size.
                For i As Integer = 1 To 29
                    BW_OBJ.Write(0.0F)
                Next
                ' Style flags of those five fonts, four bytes per font in the order Bold, Italic,
                ' Underline, Strikeout: 20 bytes in all, followed by LinieAbsender and
                ' BildPositionManuell.
                BW_OBJ.Write(My.Settings.FontAbsender.Bold)
                BW_OBJ.Write(My.Settings.FontAbsender.Italic)
                BW_OBJ.Write(My.Settings.FontAbsender.Underline)
                BW_OBJ.Write(My.Settings.FontAbsender.Strikeout)
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Bold)
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Italic)
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Underline)
                BW_OBJ.Write(My.Settings.FontAbsenderKlein.Strikeout)
                BW_OBJ.Write(My.Settings.FontDatum.Bold)
                BW_OBJ.Write(My.Settings.FontDatum.Italic)
                BW_OBJ.Write(My.Settings.FontDatum.Underline)
                BW_OBJ.Write(My.Settings.FontDatum.Strikeout)
                BW_OBJ.Write(My.Settings.FontKonto.Bold)
                BW_OBJ.Write(My.Settings.FontKonto.Italic)
                BW_OBJ.Write(My.Settings.FontKonto.Underline)
                BW_OBJ.Write(My.Settings.FontKonto.Strikeout)
                BW_OBJ.Write(My.Settings.FontName.Bold)
                BW_OBJ.Write(My.Settings.FontName.Italic)
                BW_OBJ.Write(My.Settings.FontName.Underline)
                BW_OBJ.Write(My.Settings.FontName.Strikeout)
                BW_OBJ.Write(My.Settings.LinieAbsender)
                BW_OBJ.Write(My.Settings.BildPositionManuell)

                ' 28 zero bytes (False) keep FontArtikel and the later fields at a fixed offset.
                For i As Integer = 1 To 28
                    BW_OBJ.Write(False)
                Next

                ' Article, article heading, date and invoice fonts follow as complete six-field
                ' blocks. FontDatum appears here in full a second time, so its name, size and
                ' flags are present twice in the file.
                BW_OBJ.Write(My.Settings.FontArtikel.Name)
                BW_OBJ.Write(My.Settings.FontArtikel.Size)
                BW_OBJ.Write(My.Settings.FontArtikel.Bold)
                BW_OBJ.Write(My.Settings.FontArtikel.Italic)
                BW_OBJ.Write(My.Settings.FontArtikel.Underline)
                BW_OBJ.Write(My.Settings.FontArtikel.Strikeout)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Name)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Size)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Bold)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Italic)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Underline)
                BW_OBJ.Write(My.Settings.FontArtikelÜberschrift.Strikeout)
                BW_OBJ.Write(My.Settings.FontDatum.Name)
                BW_OBJ.Write(My.Settings.FontDatum.Size)
                BW_OBJ.Write(My.Settings.FontDatum.Bold)
                BW_OBJ.Write(My.Settings.FontDatum.Italic)
                BW_OBJ.Write(My.Settings.FontDatum.Underline)
                BW_OBJ.Write(My.Settings.FontDatum.Strikeout)
                BW_OBJ.Write(My.Settings.FontRechnung.Name)
                BW_OBJ.Write(My.Settings.FontRechnung.Size)
                BW_OBJ.Write(My.Settings.FontRechnung.Bold)
                BW_OBJ.Write(My.Settings.FontRechnung.Italic)
                BW_OBJ.Write(My.Settings.FontRechnung.Underline)
                BW_OBJ.Write(My.Settings.FontRechnung.Strikeout)
                ' Four colours as 4-byte Integers end the settings part; FontFarbe was also
                ' written earlier, in the third colour block.
                BW_OBJ.Write(My.Settings.FontFarbe.ToArgb)
                BW_OBJ.Write(My.Settings.FontFarbeArtikel.ToArgb)
                BW_OBJ.Write(My.Settings.FontFarbeArtikelüberschrift.ToArgb)
                BW_OBJ.Write(My.Settings.FontFarbeRechnung.ToArgb)
                ' Each of the three images is stored as an Int32 byte count followed by that many
                ' bytes of JPEG data. When the image is Nothing, only a count of 0 is written, so
                ' 0 marks a missing image; a 12,000-byte JPEG, for example, adds 4 + 12,000 bytes.
                Dim arr As Byte() = Nothing
                If Not IsNothing(prg.Bild) Then
                    Dim ms As MemoryStream = New MemoryStream
                    ' Saving as JPEG re-encodes the image whatever its original format, so the
                    ' stored bytes are lossy JPEG and can differ from the source picture.
                    prg.Bild.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arr = ms.ToArray
                End If
                If Not IsNothing(arr) Then
                    BW_OBJ.Write(arr.Length) ' hier die zu lesende Buffergröße
                    BW_OBJ.Write(arr)
                Else
                    ' Write(0) picks the Integer overload, 4 bytes, the same size as arr.Length in
                    ' the other branch, so the count field has one layout in both cases.
                    BW_OBJ.Write(0)
                End If

                ' Same count-plus-JPEG block for the pattern image, written second.
                Dim arrM As Byte() = Nothing
                If Not IsNothing(prg.BildMuster) Then
                    Dim ms As MemoryStream = New MemoryStream
                    prg.BildMuster.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrM = ms.ToArray
                End If
                If Not IsNothing(arrM) Then
                    BW_OBJ.Write(arrM.Length) ' hier die zu lesende Buffergröße
                    BW_OBJ.Write(arrM)
                Else
                    BW_OBJ.Write(0)
                End If

                ' Third and last block, for the background image; nothing follows it, so it ends
                ' the file.
                Dim arrH As Byte() = Nothing
                If Not IsNothing(prg.BildHintergrund) Then
                    Dim ms As MemoryStream = New MemoryStream
                    prg.BildHintergrund.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrH = ms.ToArray
                End If
                If Not IsNothing(arrH) Then
                    BW_OBJ.Write(arrH.Length) ' hier die zu lesende Buffergröße
                    BW_OBJ.Write(arrH)
                Else
                    BW_OBJ.Write(0)
                End If

                ' Closing the FileStream flushes its buffer to disk; the BinaryWriter passes each
                ' value straight into this stream, so closing the stream completes the file.
                FS_OBJ.Close()
            Catch ex As Exception
                ' Any failure during writing ends up here. Whatever was written up to that point
                ' is left in the file, and the file is closed.
                If FS_OBJ IsNot Nothing Then FS_OBJ.Close()
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    Private Sub ButtonDesign_Click(sender As Object, e As System.EventArgs) Handles ButtonDesign.Click
        ' SelectTab takes a zero-based index, so this shows the second tab of TabControl1.
        TabControl1.SelectTab(1)
    End Sub

    Private Sub TextBoxDatumRechnung_DoubleClick(sender As Object, e As System.EventArgs) Handles TextBoxDatumRechnung.DoubleClick
        ' Double-click replaces any text with today's date, without time, in the current culture's
        ' short date pattern.
        TextBoxDatumRechnung.Text = Today.ToShortDateString
    End Sub

    Private Sub TextBoxDatumLieferung_DoubleClick(sender As Object, e As System.EventArgs) Handles TextBoxDatumLieferung.DoubleClick
        ' Same shortcut for the delivery date field.
        TextBoxDatumLieferung.Text = Today.ToShortDateString
    End Sub

    Private Sub ButtonAdresseHinzufügen_Click(sender As Object, e As System.EventArgs) Handles ButtonAdresseHinzufügen.Click
        Try

            ' NewRow creates a detached row with the table's schema. It becomes part of the table
            ' and appears in the bound grid only after Rows.Add below; columns not set here keep
            ' their default value.
            Dim rowt As DataRow = DataSetAdressen.Tables("Adressen").NewRow
            rowt("Anrede") = ComboBoxAnrede.Text
            rowt("Firma") = TextBoxAbsFirma.Text
            rowt("Vorname") = TextBoxAbsVorname.Text
            rowt("Nachname") = TextBoxAbsName.Text
            rowt("Position") = TextBoxAbsPos.Text
            rowt("Postfach") = TextBoxAbsPostfach.Text
            rowt("Straße") = TextBoxAbsStraße.Text
            rowt("Land") = TextBoxAbsLand.Text
            rowt("Postleitzahl") = TextBoxAbsPLZ.Text
            rowt("Ort") = TextBoxAbsOrt.Text
            rowt("Kategorie") = ComboBoxKategorie.Text
            rowt("Kundennummer") = TextBoxKundennummer.Text
            ' Listenanzeige is the list text: without a company it is Nachname then Vorname, so
            ' Name "B" and Vorname "C" give "B C"; with Firma "A" it becomes "A - B C".
            If TextBoxAbsFirma.Text = "" Then
                rowt("Listenanzeige") = TextBoxAbsName.Text + " " + TextBoxAbsVorname.Text
            Else
                rowt("Listenanzeige") = TextBoxAbsFirma.Text + " - " + TextBoxAbsName.Text + " " + TextBoxAbsVorname.Text
            End If
            ' Rows.Add checks the table's constraints; a violation throws, the row is not added,
            ' and the Catch below shows the message.
            DataSetAdressen.Tables("Adressen").Rows.Add(rowt)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonAdresseVerwenden_Click(sender As Object, e As System.EventArgs) Handles ButtonAdresseVerwenden.Click
        ' Only the first selected row is used; with no selection nothing happens and the fields
        ' keep their current text.
        If Me.DataGridView1.SelectedRows.Count > 0 Then
            ' The address id is taken from the bound DataRowView, not from a visible cell. The
            ' text fields below instead depend on the grid's column order: 0 Firma, 1 Nachname, 2
            ' Vorname, up to 11 Kundennummer. Reordering the grid columns changes which field
            ' lands where. Convert.ToString gives "" for an empty (DBNull) cell.
            Dim row As DataRowView = Me.DataGridView1.SelectedRows(0).DataBoundItem
            ' The Id column of the bound row is stored in prg.SelectedAdresse, recording which
            ' table row the fields were filled from.
            prg.SelectedAdresse = CInt(row("Id"))
            TextBoxAbsFirma.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(0).Value)
            TextBoxAbsVorname.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(2).Value)
            TextBoxAbsName.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(1).Value)
            TextBoxAbsPos.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(3).Value)
            TextBoxAbsPostfach.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(4).Value)
            TextBoxAbsStraße.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(5).Value)
            TextBoxAbsLand.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(6).Value)
            TextBoxAbsPLZ.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(7).Value)
            TextBoxAbsOrt.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(8).Value)
            ComboBoxAnrede.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(9).Value)
            ComboBoxKategorie.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(10).Value)
            TextBoxKundennummer.Text = Convert.ToString(Me.DataGridView1.SelectedRows(0).Cells(11).Value)
        End If
    End Sub

    Private Sub ButtonAdresseLöschen_Click(sender As Object, e As System.EventArgs) Handles ButtonAdresseLöschen.Click
        ' DataRowView.Delete marks a loaded row as Deleted and removes a row added since the last
        ' AcceptChanges outright. Either way it leaves the grid, and a later WriteXml without
        ' diffgram mode leaves it out.
        If Me.DataGridView1.SelectedRows.Count > 0 Then
            ' Über die gebundene Zeile löschen: Monos DataGridView entfernt sonst nur die Anzeige
            CType(Me.DataGridView1.SelectedRows(0).DataBoundItem, DataRowView).Delete()
        End If
    End Sub

    Private Sub BearbeitenToolStripMenuItem_Click_1(sender As Object, e As System.EventArgs) Handles BearbeitenToolStripMenuItem.Click
        ' ShowDialog opens FormAdressen modally, so this handler returns only after that form is
        ' closed.
        FormAdressen.ShowDialog()
    End Sub

    Private Sub AdressenLadenToolStripMenuItem_Click_1(sender As Object, e As System.EventArgs) Handles AdressenLadenToolStripMenuItem.Click
        Dim tOpenFile As New OpenFileDialog
        tOpenFile.Filter = "Adressendatei *.sfadr|*.sfadr"
        ' Folder and file name of the last used address file preset the dialog; the folder is
        ' applied only if it still exists.
        If IO.Directory.Exists(IO.Path.GetDirectoryName(My.Settings.DateiAdressen)) Then
            tOpenFile.InitialDirectory = IO.Path.GetDirectoryName(My.Settings.DateiAdressen)
        End If
        tOpenFile.FileName = IO.Path.GetFileName(My.Settings.DateiAdressen)
        If tOpenFile.ShowDialog = DialogResult.OK Then
            Try
                ' Rows are cleared first because ReadXml adds the file's rows to those the table
                ' already holds. If ReadXml then throws, the old rows are already gone and the
                ' table keeps whatever was read before the error.
                DataSetAdressen.Tables("Adressen").Rows.Clear()
                DataSetAdressen.ReadXml(tOpenFile.FileName)
                ' The path is stored only after a successful read, so a failed load keeps the
                ' previous file as the dialog default.
                My.Settings.DateiAdressen = tOpenFile.FileName
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub AdressenSpeichernToolStripMenuItem_Click_1(sender As Object, e As System.EventArgs) Handles AdressenSpeichernToolStripMenuItem.Click
        Dim tSaveFile As New SaveFileDialog
        tSaveFile.Filter = "Adressendatei *.sfadr|*.sfadr"
        If IO.Directory.Exists(IO.Path.GetDirectoryName(My.Settings.DateiAdressen)) Then
            tSaveFile.InitialDirectory = IO.Path.GetDirectoryName(My.Settings.DateiAdressen)
        End If
        tSaveFile.FileName = IO.Path.GetFileName(My.Settings.DateiAdressen)
        If tSaveFile.ShowDialog = DialogResult.OK Then
            Try
                ' WriteXml writes every table of DataSetAdressen with its current rows and
                ' replaces the chosen file's content.
                DataSetAdressen.WriteXml(tSaveFile.FileName)
                ' Stored only after the write succeeds, so the next load or save dialog offers
                ' this file.
                My.Settings.DateiAdressen = tSaveFile.FileName
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ArtikelBearbeitenToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ArtikelBearbeitenToolStripMenuItem.Click
        FormArtikel.ShowDialog()
    End Sub

    Private Sub ArtikelLadenToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ArtikelLadenToolStripMenuItem.Click
        ' Same pattern as the address handlers, with the .sfart filter, DataSetArtikel's Artikel
        ' table and My.Settings.DateiArtikel.
        Dim tOpenFile As New OpenFileDialog
        tOpenFile.Filter = "Artikeldatei *.sfart|*.sfart"
        If IO.Directory.Exists(IO.Path.GetDirectoryName(My.Settings.DateiArtikel)) Then
            tOpenFile.InitialDirectory = IO.Path.GetDirectoryName(My.Settings.DateiArtikel)
        End If
        tOpenFile.FileName = IO.Path.GetFileName(My.Settings.DateiArtikel)
        If tOpenFile.ShowDialog = DialogResult.OK Then
            Try
                ' Cleared before reading for the same reason as the address table: ReadXml would
                ' otherwise add to the rows already loaded.
                DataSetArtikel.Tables("Artikel").Rows.Clear()
                DataSetArtikel.ReadXml(tOpenFile.FileName)
                My.Settings.DateiArtikel = tOpenFile.FileName
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ArtikelSpeichernToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles ArtikelSpeichernToolStripMenuItem.Click
        Dim tSaveFile As New SaveFileDialog
        tSaveFile.Filter = "Artikeldatei *.sfart|*.sfart"
        If IO.Directory.Exists(IO.Path.GetDirectoryName(My.Settings.DateiArtikel)) Then
            tSaveFile.InitialDirectory = IO.Path.GetDirectoryName(My.Settings.DateiArtikel)
        End If
        tSaveFile.FileName = IO.Path.GetFileName(My.Settings.DateiArtikel)
        If tSaveFile.ShowDialog = DialogResult.OK Then
            Try
                ' Writes all tables of DataSetArtikel; the path setting changes only when this
                ' succeeds.
                DataSetArtikel.WriteXml(tSaveFile.FileName)
                My.Settings.DateiArtikel = tSaveFile.FileName
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LinkLabelArtikel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelArtikel.LinkClicked
        ' PerformClick runs ArtikelBearbeitenToolStripMenuItem_Click, so the link and the menu
        ' item open FormArtikel the same way.
        ArtikelBearbeitenToolStripMenuItem.PerformClick()
    End Sub
End Class
