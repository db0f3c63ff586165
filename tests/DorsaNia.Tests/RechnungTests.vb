Imports System.Drawing.Printing
Imports S = DorsaNia.My.MySettings

''' <summary>
''' Rechnungseingabe, Rechnungsdatei, Druck und Vorschau.
''' </summary>
<Collection("Programm")>
Public Class RechnungTests

    Private ReadOnly h As FormMain

    ''' <summary>
    ''' Every test starts on the first tab with all article lines cleared, so lines from earlier
    ''' tests cannot change counts or sums.
    ''' </summary>
    Public Sub New()
        Oberfläche.Starten()
        h = Oberfläche.Haupt
        Oberfläche.Ausführen(Sub()
                                 h.TabControl1.SelectTab(0)
                                 Oberfläche.Klick(h.LinkLabelArtikelLöschen)
                             End Sub)
    End Sub

    ''' <summary>Zeile nr wie vom Benutzer: Text, Menge, Preis, MwSt-Auswahl.</summary>
    Private Sub Position(ByVal nr As Integer, ByVal text As String, ByVal anzahl As Decimal, ByVal preis As Decimal, ByVal satz As Integer)
        ' Controls are found by name plus line number, e.g. nr = 3 gives "TextBoxArtikel3"; First
        ' throws if that line does not exist.
        DirectCast(Oberfläche.Steuerelemente(h).First(Function(c) c.Name = "TextBoxArtikel" & nr), TextBox).Text = text
        DirectCast(Oberfläche.Steuerelemente(h).First(Function(c) c.Name = "NumericUpDownAnzahl" & nr), NumericUpDown).Value = anzahl
        DirectCast(Oberfläche.Steuerelemente(h).First(Function(c) c.Name = "NumericUpDownPreis" & nr), NumericUpDown).Value = preis
        ' satz is the combo index, not a percentage: the sum test shows index 0 as 19 %, 1 as 7 %
        ' and 2 without tax.
        DirectCast(Oberfläche.Steuerelemente(h).First(Function(c) c.Name = "ComboBoxMwSt" & nr), ComboBox).SelectedIndex = satz
    End Sub

    <Fact>
    Public Sub Neue_Rechnung_zählt_hoch_und_leert_Empfänger_Artikel_löschen_leert_Zeilen()
        Oberfläche.Ausführen(Sub()
                                 ' "RE-0099" becomes "RE-0100": the numeric tail is incremented
                                 ' keeping its zero-padded width, and LinkLabelErhöhen then gives
                                 ' "RE-0101".
                                 h.TextBoxRechnungsnummer.Text = "RE-0099"
                                 h.TextBoxAbsFirma.Text = "Kunde AG"
                                 h.TextBoxDatumRechnung.Text = "1.1.2000"
                                 Oberfläche.Klick(h.LinkLabelNeueRechnung)
                                 Assert.Equal("RE-0100", S.Default.ReNummer)
                                 Assert.Equal("", S.Default.AdrFirma)
                                 Assert.Equal(Today.ToShortDateString, h.TextBoxDatumRechnung.Text)
                                 Oberfläche.Klick(h.LinkLabelErhöhen)
                                 Assert.Equal("RE-0101", h.TextBoxRechnungsnummer.Text)
                                 ' Mehr als zehn Ziffern, etwa nach dem Datum
                                 h.TextBoxRechnungsnummer.Text = "RE-20261215001"
                                 Oberfläche.Klick(h.LinkLabelNeueRechnung)
                                 Assert.Equal("RE-20261215002", h.TextBoxRechnungsnummer.Text)
                                 h.TextBoxDatumLieferung.Text = ""
                                 ' Double-clicking the empty delivery date fills in today.
                                 Oberfläche.Auslösen(h.TextBoxDatumLieferung, "OnDoubleClick", EventArgs.Empty)
                                 Assert.Equal(Today.ToShortDateString, S.Default.ReLieferdatum)
                                 Position(1, "Beratung", 3, 50, 1)
                                 Assert.Equal(1, S.Default.Mw1)
                                 Oberfläche.Klick(h.LinkLabelArtikelLöschen)
                                 Assert.Equal("", S.Default.Art1)
                                 Assert.Equal(1D, S.Default.ArtAnzahl1)
                                 Assert.Equal(0D, S.Default.ArtPreis1)
                             End Sub)
    End Sub

    <Fact>
    Public Sub Rechnungsdatei_lädt_dieselben_Werte_und_Bilder()
        Dim datei = Oberfläche.Temp("test.FixRech")
        ' Eine ältere, längere Datei, die überschrieben wird
        IO.File.WriteAllBytes(datei, New Byte(199999) {})
        Oberfläche.Ausführen(Sub()
                                 h.TextBoxAbsFirma.Text = "Kunde AG"
                                 h.TextBoxAbsName.Text = "Schmidt"
                                 h.TextBoxRechnungsnummer.Text = "R-7"
                                 h.TextBoxBemerkung.Text = "Zahlbar in 14 Tagen"
                                 h.ComboBoxStatus.SelectedIndex = 3
                                 Position(1, "Beratung", 3, 50.5D, 1)
                                 Position(2, "Fahrt", 1, 20, 2)
                                 ' A 16 × 8 image; the same size after loading shows the picture
                                 ' is stored in the invoice file.
                                 Dim b As New Bitmap(16, 8)
                                 Graphics.FromImage(b).Clear(Color.Blue)
                                 prg.Bild = b
                             End Sub)
        Dim gewählt As Boolean = False
        ' First the save dialog is seen: gewählt becomes True and the path is filled in on a
        ' deferred call; the next dialog, the overwrite question, is then confirmed.
        Oberfläche.Antwort = Function(f)
                                 ' Monos Frage, ob die Datei überschrieben wird: OK
                                 If gewählt Then Oberfläche.Knöpfe(f).FirstOrDefault(Function(k) k.Text = "OK")?.PerformClick() : Return True
                                 ' Speichern erst nach diesem Timer-Tick, damit der Timer die Frage beantworten kann
                                 gewählt = Oberfläche.Knöpfe(f).Any(Function(k) k.Text = "Save")
                                 If gewählt Then f.BeginInvoke(New Action(Sub() Oberfläche.DateiDialog(f, datei)))
                                 ' True keeps the timer from cancelling the save dialog; other
                                 ' dialogs get the default answer.
                                 Return gewählt
                             End Function
        Oberfläche.Ausführen(Sub() h.ButtonSpeichernBrief.PerformClick())
        Assert.InRange(New IO.FileInfo(datei).Length, 1, 199999)
        ' Loading needs only the file dialog; other forms get False and the default answer.
        Oberfläche.Antwort = Function(f) Oberfläche.DateiDialog(f, datei)
        Oberfläche.Ausführen(Sub()
                                 ' Everything is cleared first, so the asserts after loading can
                                 ' only pass with values read from the file.
                                 Oberfläche.Klick(h.LinkLabelNeueRechnung)
                                 Oberfläche.Klick(h.LinkLabelArtikelLöschen)
                                 h.TextBoxBemerkung.Text = ""
                                 prg.Bild = Nothing
                             End Sub)
        Oberfläche.Ausführen(Sub() h.ButtonLaden.PerformClick())
        Oberfläche.Antwort = Nothing
        Oberfläche.Ausführen(Sub()
                                 Assert.Equal("Kunde AG", S.Default.AdrFirma)
                                 Assert.Equal("Schmidt", S.Default.AdrName)
                                 Assert.Equal("R-7", S.Default.ReNummer)
                                 Assert.Equal("Zahlbar in 14 Tagen", S.Default.Bemerkung)
                                 Assert.Equal("Beratung", h.TextBoxArtikel1.Text)
                                 Assert.Equal(3D, S.Default.ArtAnzahl1)
                                 Assert.Equal(50.5D, S.Default.ArtPreis1)
                                 Assert.Equal(1, S.Default.Mw1)
                                 Assert.Equal(2, h.ComboBoxMwSt2.SelectedIndex)
                                 Assert.Equal(New Size(16, 8), prg.Bild.Size)
                             End Sub)
    End Sub

    ''' <summary>Öffnet die Vorschau über ButtonVorschau und zählt die Seiten; gibt Artikelstart nach jeder Seite zurück.</summary>
    Private Function Vorschau() As List(Of Integer)
        Dim seiten As New List(Of Integer)
        ' Records prg.Artikelstart as each PrintPage event reaches this handler, one entry per
        ' generated page.
        Dim zähler As PrintPageEventHandler = Sub(o, e) seiten.Add(prg.Artikelstart)
        Dim gezeigt As Boolean = False
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot PrintPreviewDialog Then Return False
                                 gezeigt = True
                                 ' Schließen, wenn die Seiten erzeugt sind (EndPrint setzt vorschau zurück)
                                 If Not prg.vorschau Then f.Close()
                                 ' True keeps the timer from closing the preview before its pages
                                 ' exist.
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub()
                                 ' Removing the handler in the same UI call keeps the counter out
                                 ' of later print jobs.
                                 AddHandler DorsaNia.My.MyProject.Forms.FormDrucken.PrintDocument1.PrintPage, zähler
                                 h.ButtonVorschau.PerformClick()
                                 RemoveHandler DorsaNia.My.MyProject.Forms.FormDrucken.PrintDocument1.PrintPage, zähler
                             End Sub)
        Oberfläche.Antwort = Nothing
        Assert.True(gezeigt)
        Assert.False(prg.vorschau)
        Assert.Equal(0, prg.Artikelstart)
        Return seiten
    End Function

    <Fact>
    Public Sub Vorschau_rechnet_Summen_netto_und_brutto_mit_gemischten_Sätzen()
        Oberfläche.Ausführen(Sub()
                                 Position(1, "A", 2, 10, 0)
                                 Position(2, "B", 1, 100, 1)
                                 Position(3, "C", 3, 5, 2)
                                 h.CheckBoxNettopreise.Checked = True
                             End Sub)
        ' Net mode: 2 × 10 + 1 × 100 + 3 × 5 = 135; 19 % of 20 is 3.8, 7 % of 100 is 7, and line C
        ' adds none, so gross is 145.8.
        Assert.Single(Vorschau())
        Dim drucken = Oberfläche.Ausführen(Function() DorsaNia.My.MyProject.Forms.FormDrucken)
        Assert.Equal(135D, drucken.Netto)
        Assert.Equal(3.8D, drucken.MwStJeSatz(19D))
        Assert.Equal(7D, drucken.MwStJeSatz(7D))
        Assert.Equal(145.8D, drucken.Brutto)

        ' Gross mode: 20 − 20 / 1.19 ≈ 3.19 and 100 − 100 / 1.07 ≈ 6.54, leaving 135 − 3.19 − 6.54
        ' = 125.27 net.
        Oberfläche.Ausführen(Sub() h.CheckBoxNettopreise.Checked = False)
        Vorschau()
        Assert.Equal(135D, drucken.Brutto)
        Assert.Equal(3.19D, drucken.MwStJeSatz(19D))
        Assert.Equal(6.54D, drucken.MwStJeSatz(7D))
        Assert.Equal(125.27D, drucken.Netto)
        ' Two entries only, since line C's index adds no rate to the table.
        Assert.Equal(2, drucken.MwStJeSatz.Count)
    End Sub

    <Fact>
    Public Sub Vorschau_verteilt_viele_Zeilen_auf_mehrere_Seiten()
        Oberfläche.Ausführen(Sub()
                                 For nr = 1 To 24
                                     Position(nr, "Position " & nr, 1, nr, 0)
                                 Next
                                 ' A 24 pt font makes the 24 lines overflow one page; it is set
                                 ' back to 9 pt before the asserts.
                                 S.Default.FontArtikel = New Font("Arial", 24)
                             End Sub)
        Dim seiten = Vorschau()
        Oberfläche.Ausführen(Sub() S.Default.FontArtikel = New Font("Arial", 9))
        Assert.True(seiten.Count >= 2)
        ' The first page ends somewhere inside the list, and the last value of 24 shows every line
        ' was printed.
        Assert.True(seiten(0) > 0 And seiten(0) < 24)
        Assert.Equal(24, seiten.Last())
    End Sub

    <Fact>
    Public Sub Drucken_schreibt_ein_PDF()
        Dim ordner = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Existing files are counted so that only a new PDF passes.
        Dim vorher = If(IO.Directory.Exists(ordner), IO.Directory.GetFiles(ordner).Length, 0)
        Oberfläche.Ausführen(Sub() Position(1, "Druckposition", 1, 10, 0))
        Dim gedruckt As Boolean = False
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f Is FormDrucken Then
                                     Dim fd = DirectCast(f, FormDrucken)
                                     ' Erst drucken; schließen, wenn Druckdialog und Druck vorbei sind
                                     If Not gedruckt Then fd.BeginInvoke(New Action(Sub() fd.ButtonDrucken.PerformClick())) Else If Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible) = 2 Then fd.Close()
                                     gedruckt = True
                                     Return True
                                 End If
                                 ' The print dialog is confirmed with Print or OK; any other form
                                 ' gets the default answer.
                                 Dim knopf = Oberfläche.Knöpfe(f).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Print" Or b.Text.Replace("&", "") = "OK")
                                 If knopf Is Nothing Then Return False
                                 knopf.PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ButtonDrucken.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.True(gedruckt)
        ' The PDF can appear after printing returns, so the folder is polled every 500 ms for up
        ' to 30 seconds.
        Dim ende = Date.Now.AddSeconds(30)
        Do While Date.Now < ende AndAlso (Not IO.Directory.Exists(ordner) OrElse IO.Directory.GetFiles(ordner, "*.pdf").Length <= vorher)
            Threading.Thread.Sleep(500)
        Loop
        Assert.True(IO.Directory.Exists(ordner) AndAlso IO.Directory.GetFiles(ordner, "*.pdf").Length > vorher)
    End Sub

End Class
