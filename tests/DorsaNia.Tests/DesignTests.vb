Imports S = DorsaNia.My.MySettings

''' <summary>
''' Absender, Muster und Schnitt, Hintergrund, Logo, Schrift und Ausrichtung, Größe, Ansicht, Designdatei.
''' </summary>
<Collection("Programm")>
Public Class DesignTests

    ''' <summary>
    ''' Assigned per test instance from Oberfläche.Haupt, so each test drives the form that
    ''' Oberfläche returned at construction.
    ''' </summary>
    Private ReadOnly h As FormMain

    Public Sub New()
        Oberfläche.Starten()
        h = Oberfläche.Haupt
        ' Tab 1, the second tab, is selected before every test because xUnit runs this constructor
        ' once per Fact.
        Oberfläche.Ausführen(Sub() h.TabControl1.SelectTab(1))
    End Sub

    Private Function Vorschau() As Bitmap
        ' New Bitmap(image) copies the preview at this moment, so later redraws of prg.BmpText
        ' cannot change a snapshot taken for comparison.
        Return Oberfläche.Ausführen(Function() New Bitmap(prg.BmpText))
    End Function

    <Fact>
    Public Sub Absenderfeld_ändert_Einstellung_und_nach_TimerRefresh_die_Vorschau()
        Dim vorher = Vorschau()
        Oberfläche.Ausführen(Sub()
                                 h.TextBoxFirma.Text = "Testfirma Nord GmbH"
                                 ' Unter Xvfb ohne Fenstermanager hat kein Feld den Fokus: der Timer startet wie beim Tippen
                                 h.TimerRefresh.Start()
                             End Sub)
        ' The test relies on the TimerRefresh tick having stored the setting and redrawn the
        ' preview within 1.5 seconds of starting the timer.
        Threading.Thread.Sleep(1500)
        Assert.Equal("Testfirma Nord GmbH", S.Default.Firma)
        ' Unterschied compares the two snapshots; the preview must differ by more than 0.001 once
        ' the new firm name is drawn.
        Assert.True(Oberfläche.Unterschied(vorher, Vorschau()) > 0.001)
    End Sub

    <Fact>
    Public Sub Schnitt_und_Helligkeit_ändern_die_Vorschau_Index_0_ist_kein_Muster()
        Oberfläche.Ausführen(Sub()
                                 h.ButtonMusterLöschen.PerformClick()
                                 ' The clear button must reset the cut to index 0, which is why
                                 ' the cut is 1 after one step forward below.
                                 Assert.Equal(0, S.Default.MusterSchnitt)
                                 S.Default.MusterFarbverschiebung = 1
                                 h.ButtonMusterFarbe.Focus()
                             End Sub)
        Dim ohne = Vorschau()
        ' Eine Musterfarbe wählen (Musterart 1), dann den Schnitt weiterschalten
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormHintergrund Then Return False
                                 With DirectCast(f, FormHintergrund)
                                     .RadioButtonFarbe.Checked = True
                                     .PanelFarbe1.BackColor = Color.DarkRed
                                     .ButtonOk.PerformClick()
                                 End With
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ButtonMusterFarbe.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(1, S.Default.Musterart)
        Oberfläche.Ausführen(Sub() h.ButtonSchnittVor.PerformClick())
        Assert.Equal(1, S.Default.MusterSchnitt)
        Dim mitMuster = Vorschau()
        Assert.True(Oberfläche.Unterschied(ohne, mitMuster) > 0.01)
        ' Pixel (2,2) lies under the pattern and must be exactly DarkRed after the first cut step.
        Assert.Equal(Color.DarkRed.ToArgb, mitMuster.GetPixel(2, 2).ToArgb)

        Oberfläche.Ausführen(Sub() Oberfläche.Schieben(h.TrackBarHelligkeit, 15))
        ' The track bar value is expected to be divided by ten: 15 gives a brightness of 1.5.
        Assert.Equal(1.5F, S.Default.MusterHelligkeit)
        ' DarkRed has a red value of 139; a brightness above 1 must raise the red value of the
        ' same pixel.
        Assert.True(mitMuster.GetPixel(2, 2).R < Vorschau().GetPixel(2, 2).R)

        Oberfläche.Ausführen(Sub() Oberfläche.Schieben(h.TrackBarTransparenz, 200))
        ' DarkRed has a green value of 0, so a green value above 150 at transparency 200 shows
        ' that what lies under the pattern now shows through.
        Assert.True(Vorschau().GetPixel(2, 2).G > 150)

        Oberfläche.Ausführen(Sub() h.ButtonMusterZurücksetzen.PerformClick())
        ' After the reset, the pixel must match the snapshot taken before brightness and
        ' transparency were changed.
        Assert.Equal(mitMuster.GetPixel(2, 2), Vorschau().GetPixel(2, 2))
    End Sub

    <Fact>
    Public Sub Hintergrund_Farbverlauf_setzt_Einstellungen_und_Vorschau()
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormHintergrund Then Return False
                                 With DirectCast(f, FormHintergrund)
                                     ' The dialog must have been opened for the background, not
                                     ' for the pattern, both of which FormHintergrund serves.
                                     Assert.Equal("Hintergrund", .auswahl)
                                     .RadioButtonVerlauf.Checked = True
                                     .PanelFarbe1.BackColor = Color.Blue
                                     .PanelFarbe2.BackColor = Color.Yellow
                                     .ComboBoxRichtung.SelectedIndex = 1
                                     .ButtonOk.PerformClick()
                                 End With
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ToolStripButtonHintergrund.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(1, S.Default.HintergrundArt)
        Assert.Equal(Color.Yellow.ToArgb, S.Default.HintergrundFarbüberlauf.ToArgb)
        Dim b = Oberfläche.Ausführen(Function() New Bitmap(prg.BmpBack))
        ' Direction index 1 is expected to run from top to bottom: the middle column is blue at
        ' the top (B above 200) and yellow at the bottom, where yellow gives R above 200.
        Assert.True(b.GetPixel(b.Width \ 2, 1).B > 200)
        Assert.True(b.GetPixel(b.Width \ 2, b.Height - 2).R > 200)
        ' A solid white background is restored and the bitmaps are rebuilt so later tests do not
        ' start with the gradient.
        Oberfläche.Ausführen(Sub()
                                 S.Default.HintergrundArt = 0 : S.Default.Hintergrundfarbe = Color.White
                                 prg.createBitmaps() : prg.createVisitenkarte()
                             End Sub)
    End Sub

    <Fact>
    Public Sub Logo_wird_gewählt_angezeigt_und_gelöscht()
        Dim datei = Oberfläche.Temp("logo.png")
        ' A plain lime image makes the logo easy to detect as a change in the preview.
        Using b As New Bitmap(40, 40), g = Graphics.FromImage(b)
            g.Clear(Color.Lime)
            b.Save(datei)
        End Using
        Oberfläche.Ausführen(Sub() S.Default.BildPositionManuell = False)
        Dim ohne = Vorschau()
        Dim gesucht As Boolean = False
        ' This handler is called more than once: first for FormBild without a preview, where it
        ' starts browsing once, then for the file dialog, and finally for FormBild with the loaded
        ' image, where it sets the size to 30 and clicks Ok.
        Oberfläche.Antwort = Function(f)
                                 If Oberfläche.DateiDialog(f, datei) Then Return True
                                 If TypeOf f IsNot FormBild Then Return False
                                 Dim fb = DirectCast(f, FormBild)
                                 If fb.PictureBoxVorschau.BackgroundImage Is Nothing Then
                                     ' Der Dateidialog öffnet nach diesem Timer-Tick, damit der Timer ihn beantworten kann
                                     If Not gesucht Then fb.BeginInvoke(New Action(Sub() fb.ButtonDurchsuchen.PerformClick()))
                                     ' gesucht keeps later calls from clicking Durchsuchen again
                                     ' while the file dialog is still pending.
                                     gesucht = True
                                 Else
                                     fb.NumericUpDownGröße.Value = 30
                                     fb.ButtonOk.PerformClick()
                                 End If
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ToolStripButtonBild.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(datei, S.Default.Bildpfad)
        Assert.Equal(30.0F, S.Default.Bildgröße)
        Assert.NotNull(prg.Bild)
        Assert.True(Oberfläche.Unterschied(ohne, Vorschau()) > 0.005)

        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormBild Then Return False
                                 ' Löschen followed by Ok must remove the logo, so prg.Bild
                                 ' becomes Nothing.
                                 DirectCast(f, FormBild).ButtonLöschen.PerformClick()
                                 DirectCast(f, FormBild).ButtonOk.PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ToolStripButtonBild.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Null(prg.Bild)
    End Sub

    <Fact>
    Public Sub Ausrichtung_und_Schrift_ändern_die_Vorschau()
        Oberfläche.Ausführen(Sub()
                                 ' A firm name is set so that there is text whose alignment can
                                 ' visibly change.
                                 S.Default.Firma = "Ausrichtung GmbH"
                                 h.ToolStripButtonLinks1.PerformClick()
                             End Sub)
        Dim links = Vorschau()
        Oberfläche.Ausführen(Sub() h.ToolStripButtonZentriert1.PerformClick())
        ' The assertions expect the stored alignment code 3 for the centre button of the upper
        ' text and 2 for the right button of the lower text.
        Assert.Equal(3, S.Default.Textausrichtung)
        Assert.True(Oberfläche.Unterschied(links, Vorschau()) > 0.001)
        Oberfläche.Ausführen(Sub() h.ToolStripButtonRechts2.PerformClick())
        Assert.Equal(2, S.Default.TextausrichtungUnten)

        Dim vorher = Vorschau()
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormSchrift Then Return False
                                 Dim fs = DirectCast(f, FormSchrift)
                                 ' The large-font button must open FormSchrift with the first text
                                 ' part selected.
                                 Assert.Equal(0, fs.ComboBoxTeil.SelectedIndex)
                                 ' Schrift und Farbe wie nach FontDialog und ColorDialog
                                 fs.FontDialog1.Font = New Font("Arial", 24, FontStyle.Italic)
                                 ' The settings are written directly, as the font and colour
                                 ' dialogs would do, because those dialogs are not shown here.
                                 S.Default.FontName = fs.FontDialog1.Font
                                 S.Default.FontFarbeName = Color.Red
                                 fs.ButtonOk.PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ToolStripButtonSchriftGross.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.True(Oberfläche.Unterschied(vorher, Vorschau()) > 0.001)
    End Sub

    <Fact>
    Public Sub Größe_Ränder_und_Faltmarken_aus_FormGröße()
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormGröße Then Return False
                                 With DirectCast(f, FormGröße)
                                     .NumericUpDownRandLinks.Value = 35
                                     .CheckBoxFaltmarken.Checked = False
                                     .ButtonOk.PerformClick()
                                     ' Close after Ok makes sure the dialog is gone, so the menu
                                     ' call in Ausführen can return.
                                     .Close()
                                 End With
                                 Return True
                             End Function
        Dim vorher = Vorschau()
        Oberfläche.Ausführen(Sub() h.ToolStripButtonKartengröße.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal(35.0F, S.Default.SeiteRandLinks)
        Assert.False(S.Default.Schnittmarken)
        Assert.True(Oberfläche.Unterschied(vorher, Vorschau()) > 0.0005)
        ' The defaults of left margin and crop marks are restored and the card redrawn for the
        ' tests that follow.
        Oberfläche.Ausführen(Sub()
                                 S.Default.SeiteRandLinks = 20 : S.Default.Schnittmarken = True
                                 prg.createVisitenkarte()
                             End Sub)
    End Sub

    <Fact>
    Public Sub Ansicht_oben_zeigt_die_Seite_in_voller_Breite()
        Dim ganz = Oberfläche.Ausführen(Function() prg.BmpBack.Size)
        ' Erst ein Dialog der Werkzeugleiste (FormGröße, mit Ok geschlossen), dann die Wahl wie mit der Maus
        Oberfläche.Ausführen(Sub() h.ToolStripButtonKartengröße.PerformClick())
        Oberfläche.Ausführen(Sub()
                                 ' The list is opened, set and closed again as a mouse choice
                                 ' would do, so the view change is expected to take effect on the
                                 ' drop-down path as well.
                                 h.ToolStripComboBox1.DroppedDown = True
                                 h.ToolStripComboBox1.SelectedIndex = 1
                                 h.ToolStripComboBox1.DroppedDown = False
                             End Sub)
        Dim oben = Oberfläche.Ausführen(Function() prg.BmpBack.Size)
        Assert.Equal(1, prg.ansicht)
        Oberfläche.Ausführen(Sub()
                                 h.ToolStripComboBox1.SelectedIndex = 0
                                 ' Resets the combo box, prg.ansicht and the bitmaps, so later
                                 ' tests use the full view again.
                                 prg.ansicht = 0 : prg.createBitmaps() : prg.createVisitenkarte()
                             End Sub)
        ' In view 1 the page bitmap must be wider than in view 0.
        Assert.True(oben.Width > ganz.Width)
    End Sub

    <Fact>
    Public Sub Designdatei_lädt_dieselben_Einstellungen_und_Bilder()
        Dim datei = Oberfläche.Temp("test.sfdesign")
        Dim namen() As String = {"Firma", "Name", "Zusatz", "Straße", "Ort", "Telefon", "Fax", "Mobil", "Mail", "Homepage", "Bankverbindung", "Kontonummer", "Bankleitzahl", "Iban", "Swift", "Steuernummer", "UId", "Sonstiges1",
            "Breite", "Höhe", "SeiteRandLinks", "SeiteRandOben", "SeiteRandRechts", "SeiteRandUnten", "SeiteRandText", "Musterrand", "MusterHelligkeit", "MusterTransparenz", "MusterFarbverschiebung", "Bildgröße", "BildPositionLeft", "BildPositionTop",
            "MusterSchnitt", "Musterart", "HintergrundArt", "HintergrundFarbüberlaufRichtung", "MusterFarbüberlaufRichtung", "Textausrichtung", "TextausrichtungUnten",
            "LinieOben", "LinieUnten", "LinieAbsender", "MusterrandAktiv", "Schnittmarken", "BildPositionManuell",
            "Hintergrundfarbe", "HintergrundFarbüberlauf", "Musterfarbe", "MusterFarbüberlauf", "FontFarbeName", "FontFarbeAbsender", "FontFarbeAbsenderKlein", "FontFarbeKonto", "FontFarbeDatum", "FontFarbeArtikel", "FontFarbeRechnung",
            "FontName", "FontAbsender", "FontAbsenderKlein", "FontKonto", "FontDatum", "FontArtikel", "FontRechnung"}
        Dim gespeichert As New Dictionary(Of String, String)
        Oberfläche.Ausführen(Sub()
                                 ' zähler is the 1-based position in namen and gives each setting
                                 ' its own value. For example, Single setting 21 (SeiteRandLinks)
                                 ' gets 21 Mod 9 + 1 = 4.
                                 Dim zähler As Integer = 0
                                 For Each n In namen
                                     zähler += 1
                                     Dim wert = S.Default(n)
                                     If TypeOf wert Is String Then
                                         S.Default(n) = n & " Wert"
                                     ElseIf TypeOf wert Is Single Then
                                         S.Default(n) = If(n = "Breite", 200.0F, If(n = "Höhe", 280.0F, If(n = "MusterHelligkeit", 1.2F, CSng(zähler Mod 9 + 1))))
                                     ElseIf TypeOf wert Is Integer Then
                                         S.Default(n) = zähler Mod 3
                                     ElseIf TypeOf wert Is Boolean Then
                                         S.Default(n) = Not CBool(wert)
                                     ElseIf TypeOf wert Is Color Then
                                         ' Only the colours at positions 46 to 56 reach this
                                         ' branch, so red runs from 138 to 168 and blue from 154
                                         ' down to 144, all valid ARGB values.
                                         S.Default(n) = Color.FromArgb(255, zähler * 3, 100, 200 - zähler)
                                     ElseIf TypeOf wert Is Font Then
                                         ' Mod binds tighter than +, so FontName at position 57
                                         ' gets 6 + 1 = 7 points.
                                         S.Default(n) = New Font("Arial", 6 + zähler Mod 7, FontStyle.Bold)
                                     End If
                                     ' The expected value is stored as text, because Color and
                                     ' Font values are compared by content through Text.
                                     gespeichert(n) = Text(S.Default(n))
                                 Next
                                 ' A 20 by 10 red bitmap is set as logo and copied as pattern,
                                 ' while the background image is Nothing. After loading, the
                                 ' assertions expect the same size, a pattern and still no
                                 ' background image.
                                 Dim b As New Bitmap(20, 10)
                                 Graphics.FromImage(b).Clear(Color.Red)
                                 prg.Bild = b
                                 prg.BildMuster = New Bitmap(b)
                                 prg.BildHintergrund = Nothing
                             End Sub)
        Oberfläche.Antwort = Function(f) Oberfläche.DateiDialog(f, datei)
        Oberfläche.Ausführen(Sub() h.DesignSpeichernToolStripMenuItem.PerformClick())
        Assert.True(IO.File.Exists(datei))
        Oberfläche.Ausführen(Sub()
                                 For Each n In namen
                                     ' Strings are emptied and booleans flipped back, and the next
                                     ' line changes a few other values. Matching values after
                                     ' loading can therefore only come from the design file.
                                     If TypeOf S.Default(n) Is String Then S.Default(n) = "" Else If TypeOf S.Default(n) Is Boolean Then S.Default(n) = Not CBool(S.Default(n))
                                 Next
                                 S.Default.Breite = 100 : S.Default.MusterSchnitt = 0 : S.Default.Hintergrundfarbe = Color.Black : S.Default.FontName = New Font("Arial", 30)
                                 prg.Bild = Nothing : prg.BildMuster = Nothing
                             End Sub)
        ' Antwort still answers the open dialog with the same path that the save dialog used.
        Oberfläche.Ausführen(Sub() h.DesignLadenToolStripMenuItem.PerformClick())
        Oberfläche.Antwort = Nothing
        For Each n In namen
            ' The setting name is included on both sides, so a failing assertion shows which
            ' setting was not restored.
            Assert.Equal(n & "=" & gespeichert(n), n & "=" & Text(S.Default(n)))
        Next
        Assert.Equal(New Size(20, 10), prg.Bild.Size)
        Assert.NotNull(prg.BildMuster)
        Assert.Null(prg.BildHintergrund)
        Oberfläche.Ausführen(Sub()
                                 ' Resets all settings to their defaults and rebuilds the bitmaps,
                                 ' so the changed values do not leak into other tests.
                                 S.Default.Reset()
                                 init()
                                 prg.Bild = Nothing : prg.BildMuster = Nothing
                                 prg.createBitmaps() : prg.createVisitenkarte()
                             End Sub)
    End Sub

    Private Shared Function Text(ByVal wert As Object) As String
        ' Colours are compared by their ARGB value, because Color equality also compares name and
        ' state, not just the colour.
        If TypeOf wert Is Color Then Return DirectCast(wert, Color).ToArgb.ToString
        If TypeOf wert Is Font Then
            Dim f = DirectCast(wert, Font)
            ' A font is reduced to name, size and style, so only these three are compared after
            ' loading.
            Return f.Name & " " & f.Size & " " & f.Style.ToString
        End If
        Return CStr(wert)
    End Function

End Class
