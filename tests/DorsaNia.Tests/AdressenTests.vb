Imports S = DorsaNia.My.MySettings

''' <summary>
''' Adressbuch, Artikelliste, gespeicherte Artikeltexte.
''' </summary>
<Collection("Programm")>
Public Class AdressenTests

    ''' <summary>
    ''' Assigned once per test instance from Oberfläche.Haupt, so every test in this class reads and
    ''' drives the form that Oberfläche returned at construction.
    ''' </summary>
    Private ReadOnly h As FormMain

    ''' <summary>
    ''' xUnit creates a new instance of the class for each Fact, so this setup runs before every
    ''' test. Tests in the same Collection are not run in parallel with each other. Emptying both
    ''' tables here lets the tests assert absolute row counts, such as 2 after two additions.
    ''' </summary>
    Public Sub New()
        Oberfläche.Starten()
        h = Oberfläche.Haupt
        Oberfläche.Ausführen(Sub()
                                 h.TabControl1.SelectTab(0)
                                 h.DataSetAdressen.Tables("Adressen").Clear()
                                 h.DataSetArtikel.Tables("Artikel").Clear()
                                 ' DoEvents processes the queued window messages, so the grids
                                 ' bound to the cleared tables have caught up before the test body
                                 ' starts.
                                 Application.DoEvents()
                             End Sub)
    End Sub

    ''' <summary>
    ''' Fills every recipient field with fixed values; only firm and name vary. The tests later
    ''' expect these values, such as "54321" as AdrPLZ and "K-9" as customer number, to come back
    ''' from a stored address. The Postfach field is deliberately left empty.
    ''' </summary>
    Private Sub Empfänger(ByVal firma As String, ByVal name As String)
        h.ComboBoxAnrede.Text = "Frau"
        h.TextBoxAbsFirma.Text = firma
        h.TextBoxAbsVorname.Text = "Eva"
        h.TextBoxAbsName.Text = name
        h.TextBoxAbsPos.Text = "Einkauf"
        h.TextBoxAbsPostfach.Text = ""
        h.TextBoxAbsStraße.Text = "Weg 2"
        h.TextBoxAbsLand.Text = "D"
        h.TextBoxAbsPLZ.Text = "54321"
        h.TextBoxAbsOrt.Text = "Köln"
        h.ComboBoxKategorie.Text = "Kunde"
        h.TextBoxKundennummer.Text = "K-9"
    End Sub

    <Fact>
    Public Sub Adresse_hinzufügen_und_verwenden_füllt_den_Empfänger()
        Oberfläche.Ausführen(Sub()
                                 Empfänger("Nord AG", "Meier")
                                 h.ButtonAdresseHinzufügen.PerformClick()
                                 Empfänger("Süd GmbH", "Huber")
                                 h.ButtonAdresseHinzufügen.PerformClick()
                                 Dim tabelle = h.DataSetAdressen.Tables("Adressen")
                                 Assert.Equal(2, tabelle.Rows.Count)
                                 ' The list text is expected to be built from firm, " - ", name, a
                                 ' space and first name; for example "Nord AG", "Meier" and "Eva"
                                 ' give "Nord AG - Meier Eva".
                                 Assert.Equal("Nord AG - Meier Eva", tabelle.Rows(0)("Listenanzeige"))
                                 ' Clearing the recipient first, which the empty AdrFirma
                                 ' confirms, means the assertions after ButtonAdresseVerwenden can
                                 ' only pass if that button refilled the fields from the stored
                                 ' row.
                                 Oberfläche.Klick(h.LinkLabelAdrLöschen)
                                 Assert.Equal("", S.Default.AdrFirma)
                                 ' ClearSelection before selecting row 0 leaves exactly one
                                 ' selected row, so the button acts on the first address, Nord AG,
                                 ' and not on a row still selected from earlier.
                                 h.DataGridView1.ClearSelection()
                                 h.DataGridView1.Rows(0).Selected = True
                                 h.ButtonAdresseVerwenden.PerformClick()
                                 Assert.Equal("Nord AG", S.Default.AdrFirma)
                                 Assert.Equal("Meier", S.Default.AdrName)
                                 Assert.Equal("Eva", S.Default.AdrVorname)
                                 Assert.Equal("54321", S.Default.AdrPLZ)
                                 Assert.Equal("Frau", h.ComboBoxAnrede.Text)
                                 Assert.Equal("K-9", h.TextBoxKundennummer.Text)
                                 ' The program must remember which address was used by its Id
                                 ' column value, not by its grid position.
                                 Assert.Equal(CInt(tabelle.Rows(0)("Id")), prg.SelectedAdresse)
                                 h.DataGridView1.ClearSelection()
                                 ' Row 1 holds the Süd GmbH address; deleting it must leave only
                                 ' the Nord AG row.
                                 h.DataGridView1.Rows(1).Selected = True
                                 h.ButtonAdresseLöschen.PerformClick()
                                 Assert.Equal(1, tabelle.Rows.Count)
                             End Sub)
    End Sub

    <Fact>
    Public Sub Adresse_in_FormAdressen_wählen_füllt_den_Empfänger()
        Oberfläche.Ausführen(Sub()
                                 Empfänger("West KG", "Schulz")
                                 h.ButtonAdresseHinzufügen.PerformClick()
                                 Oberfläche.Klick(h.LinkLabelAdrLöschen)
                             End Sub)
        ' The handler assigned to Oberfläche.Antwort receives a form and returns False for any
        ' form it does not handle. For FormAdressen it double-clicks a cell in row 0, which is the
        ' only address at this point.
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormAdressen Then Return False
                                 Dim fa = DirectCast(f, FormAdressen)
                                 ' The arguments are column 2 and row 0. Within FormAdressen,
                                 ' CellDoubleClick is rewired to DataGridView1_MonoDoppelklick,
                                 ' which passes the click on only when the row is not
                                 ' NeueZeileMono's trailing empty row. Row 0 is the real address,
                                 ' so it gets selected.
                                 Oberfläche.Auslösen(fa.DataGridView1, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, 0))
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.BearbeitenToolStripMenuItem.PerformClick())
        ' Reset after the dialog so the handler cannot answer a dialog opened by a later test.
        Oberfläche.Antwort = Nothing
        Assert.Equal("West KG", S.Default.AdrFirma)
        Assert.Equal("Schulz", S.Default.AdrName)
        Assert.Equal("Köln", S.Default.AdrOrt)
        ' Ausführen with a Function returns the value read from the control to the test thread.
        Assert.Equal("Kunde", Oberfläche.Ausführen(Function() h.ComboBoxKategorie.Text))
    End Sub

    ''' <summary>Eine Zelle wie vom Benutzer: wählen, bearbeiten, Text eingeben, übernehmen, neu zeichnen.</summary>
    Private Shared Sub Eintippen(ByVal g As DataGridView, ByVal zeile As Integer, ByVal spalte As Integer, ByVal text As String)
        g.CurrentCell = g.Rows(zeile).Cells(spalte)
        g.BeginEdit(True)
        ' The editing control exists only after BeginEdit, where True selects the whole cell text.
        ' Setting its Text replaces the content as typing would, and EndEdit then commits the
        ' value through the binding into the DataRow.
        g.EditingControl.Text = text
        g.EndEdit()
        g.FindForm().Refresh()
    End Sub

    ''' <summary>Öffnet den Dialog über den Menüpunkt, tippt in sein Raster und schließt ihn mit Ok.</summary>
    Private Shared Sub ImRasterBearbeiten(ByVal menü As ToolStripMenuItem, ByVal tippen As Action(Of DataGridView))
        ' Exceptions from tippen are caught inside the handler so that the Ok button is still
        ' clicked and the menu call returns. The stored failure is then reported by
        ' Assert.Null(fehler) after Ausführen has finished.
        Dim fehler As Exception = Nothing
        Oberfläche.Antwort = Function(f)
                                 ' Forms without a grid, such as message boxes, are not handled
                                 ' here and get False.
                                 Dim g = Oberfläche.Steuerelemente(f).OfType(Of DataGridView)().FirstOrDefault()
                                 If g Is Nothing Then Return False
                                 Try
                                     tippen(g)
                                 Catch ex As Exception
                                     fehler = ex
                                 End Try
                                 ' First throws if the form has no button with the exact text
                                 ' "Ok", which makes such a dialog fail the test.
                                 Oberfläche.Knöpfe(f).First(Function(b) b.Text = "Ok").PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() menü.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Null(fehler)
    End Sub

    <Fact>
    Public Sub Adressen_werden_in_FormAdressen_im_Raster_geändert_und_ergänzt()
        Oberfläche.Ausführen(Sub()
                                 Empfänger("Muster GmbH", "Wolf")
                                 ' The customer number is cleared so the test only checks the
                                 ' value typed into the grid later, "K-1" in column 0.
                                 h.TextBoxKundennummer.Text = ""
                                 h.ButtonAdresseHinzufügen.PerformClick()
                             End Sub)
        ImRasterBearbeiten(h.BearbeitenToolStripMenuItem, Sub(g)
                                                              Eintippen(g, 0, 0, "K-1")
                                                              ' The last row is the empty row that NeueZeileMono
                                                              ' appends. Typing into it raises ColumnChanged on
                                                              ' that row, which appends a new empty row, but neu
                                                              ' still points at the row being typed into.
                                                              Dim neu As Integer = g.Rows.Count - 1
                                                              ' Columns 2 and 3 are expected to hold firm and
                                                              ' first name, as the assertions on Firma and Vorname
                                                              ' below show.
                                                              Eintippen(g, neu, 2, "Neu AG")
                                                              Eintippen(g, neu, 3, "Eva")
                                                              ' Doppelklick auf die getippte Zeile, Kundennummer und Name blieben leer
                                                              Oberfläche.Auslösen(g, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, neu))
                                                          End Sub)
        Dim tabelle = h.DataSetAdressen.Tables("Adressen")
        ' Two rows remain because NeueZeileMono removes its trailing empty row when the dialog
        ' closes.
        Assert.Equal(2, tabelle.Rows.Count)
        Assert.Equal("K-1", tabelle.Rows(0)("Kundennummer"))
        Assert.Equal("Muster GmbH", tabelle.Rows(0)("Firma"))
        Assert.Equal("Neu AG", tabelle.Rows(1)("Firma"))
        Assert.Equal("Eva", tabelle.Rows(1)("Vorname"))
        Assert.Equal("Neu AG", S.Default.AdrFirma)
        Assert.Equal("Eva", S.Default.AdrVorname)
        ' Name and customer number were never typed into the new row, so using that row is
        ' expected to give empty strings rather than leftover values.
        Assert.Equal("", S.Default.AdrName)
        Assert.Equal("", Oberfläche.Ausführen(Function() h.TextBoxKundennummer.Text))
    End Sub

    <Fact>
    Public Sub Artikel_aus_der_Liste_füllen_die_nächste_freie_Zeile()
        Oberfläche.Ausführen(Sub()
                                 ' The article lines are cleared first so that the test can check
                                 ' which line is filled next: Art1, then Art2, while Art3 stays
                                 ' empty.
                                 Oberfläche.Klick(h.LinkLabelArtikelLöschen)
                                 Dim t = h.DataSetArtikel.Tables("Artikel")
                                 ' The values follow the column order of the Artikel table. The
                                 ' assertions below read "Beratung" as name, 2 as quantity, "Std."
                                 ' as unit and 80 as price.
                                 t.Rows.Add("A1", "Beratung", 2D, "Std.", 80D, 2)
                                 h.DataGridViewArtikel.ClearSelection()
                                 h.DataGridViewArtikel.Rows(0).Selected = True
                                 ' Button1 fills the first free line; the double click on the
                                 ' article grid that follows fills the next one, so both ways of
                                 ' taking an article are checked.
                                 h.Button1.PerformClick()
                                 Oberfläche.Auslösen(h.DataGridViewArtikel, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                                 Assert.Equal("Beratung", S.Default.Art1)
                                 Assert.Equal(2D, S.Default.ArtAnzahl1)
                                 Assert.Equal(80D, S.Default.ArtPreis1)
                                 Assert.Equal("Std.", h.ComboBoxEinheit1.Text)
                                 Assert.Equal(1, h.ComboBoxMwSt1.SelectedIndex)
                                 Assert.Equal("Beratung", S.Default.Art2)
                                 Assert.Equal(80D, S.Default.ArtPreis2)
                                 Assert.Equal("", S.Default.Art3)
                             End Sub)
    End Sub

    <Fact>
    Public Sub Artikelliste_wird_in_FormArtikel_bearbeitet_und_als_Datei_gespeichert_und_geladen()
        Dim datei = Oberfläche.Temp("liste.sfart")
        ImRasterBearbeiten(h.ArtikelBearbeitenToolStripMenuItem, Sub(g)
                                                                     ' The dialog's grid must edit the very DataTable
                                                                     ' held by the main form, so no copying back is
                                                                     ' needed after Ok.
                                                                     Assert.Same(h.DataSetArtikel.Tables("Artikel"), DirectCast(g.DataSource, DataSet).Tables(g.DataMember))
                                                                     Dim neu As Integer = g.Rows.Count - 1
                                                                     Eintippen(g, neu, 0, "B1")
                                                                     Eintippen(g, neu, 1, "Wartung")
                                                                     Eintippen(g, neu, 4, "60")
                                                                     ' The row count is read again because typing "B1"
                                                                     ' into the previous empty row appended a new one;
                                                                     ' "Leim" goes into that new row and makes the second
                                                                     ' article.
                                                                     Eintippen(g, g.Rows.Count - 1, 1, "Leim")
                                                                 End Sub)
        ' Oberfläche.DateiDialog answers the save dialog, and the open dialog after it, with the
        ' same path, since Antwort stays set until both menu commands have run.
        Oberfläche.Antwort = Function(f) Oberfläche.DateiDialog(f, datei)
        Oberfläche.Ausführen(Sub() h.ArtikelSpeichernToolStripMenuItem.PerformClick())
        Assert.True(IO.File.Exists(datei))
        Oberfläche.Ausführen(Sub() h.DataSetArtikel.Tables("Artikel").Rows.Clear())
        Oberfläche.Ausführen(Sub() h.ArtikelLadenToolStripMenuItem.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(datei, S.Default.DateiArtikel)
        Dim tabelle = h.DataSetArtikel.Tables("Artikel")
        Assert.Equal(2, tabelle.Rows.Count)
        Assert.Equal("Wartung", tabelle.Rows(0)("Name"))
        ' "60" was typed as text but must come back from the file as the Decimal 60.
        Assert.Equal(60D, tabelle.Rows(0)("Preis"))
        Assert.Equal("Leim", tabelle.Rows(1)("Name"))
    End Sub

    <Fact>
    Public Sub Adressen_werden_als_Datei_gespeichert_und_geladen()
        Dim datei = Oberfläche.Temp("buch.sfadr")
        Oberfläche.Ausführen(Sub()
                                 Empfänger("Ost OHG", "Wolf")
                                 h.ButtonAdresseHinzufügen.PerformClick()
                             End Sub)
        Oberfläche.Antwort = Function(f) Oberfläche.DateiDialog(f, datei)
        Oberfläche.Ausführen(Sub() h.AdressenSpeichernToolStripMenuItem.PerformClick())
        ' Eine Datei ohne Element für das leere Postfach
        IO.File.WriteAllText(datei, Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(datei), "<Postfach\s*/>", ""))
        Oberfläche.Ausführen(Sub() h.DataSetAdressen.Tables("Adressen").Rows.Clear())
        Oberfläche.Ausführen(Sub() h.AdressenLadenToolStripMenuItem.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(datei, S.Default.DateiAdressen)
        Assert.Equal("Ost OHG", h.DataSetAdressen.Tables("Adressen").Rows(0)("Firma"))
        ' Alle drei Wege, eine Adresse zu verwenden, nehmen das fehlende Postfach als leer
        Oberfläche.Ausführen(Sub()
                                 h.DataGridView1.ClearSelection()
                                 h.DataGridView1.Rows(0).Selected = True
                                 ' Each way of using the address starts with "Fach 1" in the
                                 ' field, so every following empty-string assertion proves that
                                 ' this particular way overwrote it.
                                 h.TextBoxAbsPostfach.Text = "Fach 1"
                                 h.ButtonAdresseVerwenden.PerformClick()
                                 Assert.Equal("", h.TextBoxAbsPostfach.Text)
                                 h.TextBoxAbsPostfach.Text = "Fach 1"
                                 ' A left double click (2 clicks at 5,5) on the main grid is the
                                 ' second way of using the selected address.
                                 Oberfläche.Auslösen(h.DataGridView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                                 Assert.Equal("", h.TextBoxAbsPostfach.Text)
                                 h.TextBoxAbsPostfach.Text = "Fach 1"
                             End Sub)
        ' The third way is a double click on row 0 in FormAdressen. AdrOrt "Köln" confirms that
        ' the other fields are still copied.
        ImRasterBearbeiten(h.BearbeitenToolStripMenuItem, Sub(g) Oberfläche.Auslösen(g, "OnCellDoubleClick", New DataGridViewCellEventArgs(2, 0)))
        Assert.Equal("", S.Default.AdrPostfach)
        Assert.Equal("Köln", S.Default.AdrOrt)
    End Sub

    <Fact>
    Public Sub Artikeltexte_löschen_leert_AutoText()
        Oberfläche.Ausführen(Sub() S.Default.AutoText.Add("Beratung vor Ort"))
        ' Presses "Yes" on the confirmation; forms without such a button are left to other
        ' handling and get False.
        Oberfläche.Antwort = Function(f)
                                 Dim ja = Oberfläche.Knöpfe(f).FirstOrDefault(Function(b) b.Text = "Yes")
                                 If ja Is Nothing Then Return False
                                 ja.PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ArtikeltexteLöschenToolStripMenuItem.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(0, S.Default.AutoText.Count)
    End Sub

End Class
