Imports S = DorsaNia.My.MySettings

''' <summary>
''' Musterdownload, Updateprüfung, Bestellen und Freischalten, Hilfe-Menü, Beenden.
''' Der Herstellerserver (stubs/) meldet Version 2.0.
''' </summary>
<Collection("Programm")>
Public Class HerstellerTests

    ''' <summary>
    ''' Main form of the shared program instance, read once here; Starten launches a new UI thread
    ''' only after the previous one has ended, so every test in the "Programm" collection normally
    ''' sees the same form.
    ''' </summary>
    Private ReadOnly h As FormMain

    ''' <summary>
    ''' xUnit builds one instance per test, but Starten returns at once while the program thread is
    ''' alive, so state left by earlier tests stays unless a test changes it back.
    ''' </summary>
    Public Sub New()
        Oberfläche.Starten()
        h = Oberfläche.Haupt
    End Sub

    <Fact>
    Public Sub Musterdownload_lädt_die_Muster_in_PfadMuster_und_erweitert_die_Leiste()
        Oberfläche.Ausführen(Sub()
                                 ' MusterMax = 3 limits the download to three patterns; the link
                                 ' is made visible first because the test then expects the
                                 ' download to hide it.
                                 S.Default.MusterMax = 3
                                 h.LinkLabelMusterladen.Visible = True
                                 Oberfläche.Klick(h.LinkLabelMusterladen)
                             End Sub)
        ' Names use a four-digit, zero-padded index, e.g. i = 3 gives "SF_MusterKlein0003.jpg" and
        ' "SF_Muster0003.jpg", so a small and a full image must exist for each pattern.
        For i = 1 To 3
            Assert.True(IO.File.Exists(prg.PfadMuster & "SF_MusterKlein" & i.ToString("0000") & ".jpg"))
            Assert.True(IO.File.Exists(prg.PfadMuster & "SF_Muster" & i.ToString("0000") & ".jpg"))
        Next
        ' An upper bound of 3 equals MusterMax, and MusterBild is also expected to be 3 after the
        ' download.
        Assert.Equal(3, prg.Muster.GetUpperBound(0))
        Assert.Equal(3, S.Default.MusterBild)
        Assert.False(Oberfläche.Ausführen(Function() h.LinkLabelMusterladen.Visible))
        ' Das geladene Muster erscheint im Schnitt der Vorschau
        Oberfläche.Ausführen(Sub()
                                 ' Pattern cut 1 and pattern type 0 select the downloaded pattern
                                 ' before createVisitenkarte renders into prg.BmpText.
                                 S.Default.MusterSchnitt = 1 : S.Default.Musterart = 0
                                 prg.createVisitenkarte()
                             End Sub)
        ' New Bitmap copies the image on the UI thread, so GetPixel on the test thread reads the
        ' copy and not the program's bitmap.
        Dim b = Oberfläche.Ausführen(Function() New Bitmap(prg.BmpText))
        ' A non-white pixel at (3, 3) near the corner shows the pattern was drawn into the
        ' background.
        Assert.NotEqual(Color.White.ToArgb, b.GetPixel(3, 3).ToArgb)
    End Sub

    <Fact>
    Public Sub Updateprüfung_meldet_die_neue_Version()
        ' Resetting UpdateVorhanden to "0" makes GetUpdate read the version from the stub server,
        ' which Starten runs behind http_proxy with "2.0" on its command line.
        Oberfläche.Ausführen(Sub() S.Default.UpdateVorhanden = "0")
        Assert.True(Oberfläche.Ausführen(Function() prg.GetUpdate()))
        Assert.Equal("2.0", S.Default.UpdateVorhanden)
        Assert.True(Oberfläche.Ausführen(Function() h.ButtonUpdate.Visible))
        Dim text As String = Nothing
        ' The timer calls this for each visible dialog; other forms get False and the timer's
        ' default dismissal, FormUpdate has its text captured and is closed.
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormUpdate Then Return False
                                 text = DirectCast(f, FormUpdate).LabelText.Text
                                 f.Close()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.NachUpdatesSuchenToolStripMenuItem.PerformClick())
        ' Cleared at once so later dialogs fall back to the default answer.
        Oberfläche.Antwort = Nothing
        Assert.Contains("2.0", text)
    End Sub

    <Fact>
    Public Sub Freischalten_lehnt_einen_erfundenen_Code_ab()
        ' meldung tracks three stages: Nothing means the fields are not filled yet, "" means the
        ' unlock click is pending, any other text is the captured message title, after which
        ' FormBestellen is closed on a later tick.
        Dim meldung As String = Nothing
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f Is FormBestellen Then
                                     Dim fb = DirectCast(f, FormBestellen)
                                     If meldung Is Nothing Then
                                         fb.TextBoxRechnungsnummer.Text = "1030000"
                                         fb.TextBoxKey.Text = "ABCD"
                                         fb.TextBoxCode.Text = "1234-5678"
                                         meldung = ""
                                         ' BeginInvoke defers the click until this timer tick has
                                         ' returned, so the message box it raises is handled by
                                         ' later ticks instead of inside this handler.
                                         fb.BeginInvoke(New Action(Sub() fb.ButtonFreischalten.PerformClick()))
                                     ElseIf meldung <> "" Then
                                         fb.Close()
                                     End If
                                     ' True keeps the timer from closing FormBestellen with its
                                     ' default button.
                                     Return True
                                 End If
                                 ' Die Ablehnung: Meldung mit dem Titel "Freischalten" (die Erfolgsmeldung hat keinen)
                                 If meldung = "" AndAlso f.Text <> "" Then meldung = f.Text
                                 ' False lets the timer dismiss the message with its default
                                 ' button.
                                 Return False
                             End Function
        Oberfläche.Ausführen(Sub() h.ButtonBestellen.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal("Freischalten", meldung)
        ' The invented code is rejected, yet the entered invoice number is still stored in
        ' setting.Rechnungsnummer.
        Assert.False(prg.vollversion)
        Assert.Equal("1030000", setting.Rechnungsnummer)
        Assert.EndsWith("(Sharewareversion - Hinweis auf dem Ausdruck)", Oberfläche.Ausführen(Function() h.Text))
        Assert.True(Oberfläche.Ausführen(Function() h.ButtonBestellen.Visible))
        ' These values persist, so they are cleared to keep later tests and restarts in shareware
        ' mode.
        setting.Rechnungsnummer = "" : setting.Key = "" : setting.Code = ""
    End Sub

    <Fact>
    Public Sub Hilfemenü_zeigt_Info_und_öffnet_hilfe_chm_im_Hilfebetrachter()
        Dim info As String = Nothing
        ' Hilfebetrachter (MONO_HELP_VIEWER): ein Skript, das seine Datei notiert; das Programm läuft in seinem Ordner
        Dim protokoll = Oberfläche.Temp("hilfebetrachter.txt")
        Dim betrachter = Oberfläche.Temp("hilfebetrachter.sh")
        ' The script writes "$PWD/$1", the working directory joined with its argument, so the
        ' program folder must be the current directory when the viewer runs.
        IO.File.WriteAllText(betrachter, "#!/bin/sh" & vbLf & "echo ""$PWD/$1"" > """ & protokoll & """" & vbLf)
        ' WaitForExit ensures the script is executable before any menu item can start it.
        Process.Start("chmod", "+x """ & betrachter & """").WaitForExit()
        Dim ordner = Environment.CurrentDirectory
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", betrachter)
        ' Five levels up from the test output is the repository root; the program's own build
        ' folder holds hilfe.chm.
        Environment.CurrentDirectory = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "bin", "Debug", "net48"))
        Oberfläche.Antwort = Function(f)
                                 If TypeOf f IsNot FormInfo Then Return False
                                 With DirectCast(f, FormInfo)
                                     ' The three labels are joined with spaces, giving the
                                     ' expected "DorsaNia Version 1.0 Sharewareversion".
                                     info = .LabelName.Text & " " & .LabelVersion.Text & " " & .LabelStatus.Text
                                     .ButtonOk.PerformClick()
                                 End With
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub()
                                 h.InfoToolStripMenuItem.PerformClick()
                                 h.HomepageToolStripMenuItem.PerformClick()
                                 h.SupportanfrageToolStripMenuItem.PerformClick()
                                 h.HilfeToolStripMenuItem1.PerformClick()
                             End Sub)
        Oberfläche.Antwort = Nothing
        ' Both environment changes are undone before the asserts, so a failing assert cannot leave
        ' them set for other tests.
        Environment.CurrentDirectory = ordner
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        Assert.Equal("DorsaNia Version 1.0 Sharewareversion", info)
        ' The viewer runs as a separate process, so the protocol file is polled every 100 ms for
        ' up to 10 seconds.
        Dim ende = Date.Now.AddSeconds(10)
        Do Until IO.File.Exists(protokoll) OrElse Date.Now > ende
            Threading.Thread.Sleep(100)
        Loop
        Dim hilfe = IO.File.ReadAllText(protokoll).Trim()
        Assert.Equal("hilfe.chm", IO.Path.GetFileName(hilfe))
        ' The file must begin with the four ASCII bytes "ITSF", the compiled-help header, so a
        ' real help file and not an empty placeholder was handed over.
        Assert.Equal("ITSF", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(hilfe), 0, 4))
        ' Lernvideo: nach der Frage lädt es der Herstellerserver; Monos Process.Start kann es hier keinem
        ' Abspieler übergeben, dann meldet der Handler den Fehler
        Dim video As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "SYDENOR", "DorsaNia1", "DorsaNia.wmv")
        ' Deleting a stored video makes the menu item ask for the download again.
        If IO.File.Exists(video) Then IO.File.Delete(video)
        Dim titel As New List(Of String)
        Oberfläche.Antwort = Function(f)
                                 titel.Add(f.Text)
                                 Dim ja = Oberfläche.Knöpfe(f).FirstOrDefault(Function(b) b.Text = "Yes")
                                 ' Only the "Lernvideo laden" question with a Yes button is
                                 ' answered Yes; every title is still recorded, and the later
                                 ' error message gets the default answer.
                                 If ja Is Nothing Or f.Text <> "Lernvideo laden" Then Return False
                                 ja.PerformClick()
                                 Return True
                             End Function
        Oberfläche.Ausführen(Sub() h.ToolStripMenuItemLernvideo.PerformClick())
        Oberfläche.Antwort = Nothing
        Assert.Equal("Lernvideo laden", titel.First())
        ' An enabled main form shows no modal dialog was left open after the error.
        Assert.True(Oberfläche.Ausführen(Function() h.Enabled))
    End Sub

    <Fact>
    Public Sub Beenden_speichert_Einstellungen_Adressen_und_Artikel_für_den_nächsten_Start()
        Dim gesehen As New List(Of String)
        Oberfläche.Ausführen(Sub()
                                 ' Clearing the table makes the added address row 0 after the
                                 ' restart.
                                 h.DataSetAdressen.Tables("Adressen").Clear()
                                 h.TextBoxAbsFirma.Text = "Beständig AG"
                                 h.ButtonAdresseHinzufügen.PerformClick()
                                 h.DataSetArtikel.Tables("Artikel").Rows.Add("Z1", "Dauerartikel", 1D, "Stück", 9D, 1)
                                 ' With DialogMeinung False, closing shows FrmMeinung; ticking its
                                 ' box must leave the setting True.
                                 S.Default.DialogMeinung = False
                             End Sub)
        Oberfläche.Antwort = Function(f)
                                 gesehen.Add(f.GetType().Name)
                                 If TypeOf f Is FrmMeinung Then DirectCast(f, FrmMeinung).CheckBoxNichtMehr.Checked = True
                                 ' False after recording, so each closing dialog still gets the
                                 ' default dismissal.
                                 Return False
                             End Function
        Oberfläche.Beenden()
        Oberfläche.Antwort = Nothing
        Assert.Contains("FrmMeinung", gesehen)
        Assert.Contains("FormWerbung", gesehen)
        Assert.True(S.Default.DialogMeinung)
        ' Single fails unless exactly one matching user.config exists; Starten deleted older ones
        ' on the first start.
        Dim config = IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories).
            Where(Function(d) d.Contains("DorsaNia.Tests_")).Single()
        Assert.Contains("DialogMeinung", IO.File.ReadAllText(config))

        ' The old thread has ended, so a new program starts; the server already exists, so the
        ' cleanup is skipped and the saved files survive.
        Oberfläche.Starten()
        Dim neu = Oberfläche.Haupt
        ' A different form instance proves the data below was read back from disk, not kept in
        ' memory.
        Assert.NotSame(h, neu)
        Oberfläche.Ausführen(Sub()
                                 Assert.Equal("Beständig AG", neu.DataSetAdressen.Tables("Adressen").Rows(0)("Firma"))
                                 Assert.Equal("Dauerartikel", neu.DataSetArtikel.Tables("Artikel").Rows(0)("Name"))
                             End Sub)

        ' Eine beschädigte Adressdatei bleibt beim Beenden, wie sie ist
        Oberfläche.Beenden()
        Dim datei As String = S.Default.DateiAdressen
        ' Truncated XML; after a start and close the file must be unchanged, so the program does
        ' not overwrite an address file it could not load.
        IO.File.WriteAllText(datei, "<DataSetAdressen><Adressen><Firma>Beständig")
        Oberfläche.Starten()
        Oberfläche.Beenden()
        Assert.Equal("<DataSetAdressen><Adressen><Firma>Beständig", IO.File.ReadAllText(datei))
        ' Removed so later starts begin without this damaged file.
        IO.File.Delete(datei)
    End Sub

End Class
