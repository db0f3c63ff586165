' Loads a design file chosen by the user into My.Settings and into the images held by prg, then
' redraws the form. The file is read strictly in sequence with one BinaryReader, so the order and
' type of every read must match how the file was written, including the runs of placeholder
' strings, floats and booleans that are read only to move the reader on. Most fonts are stored as
' a name, a size and four style flags. For the later fonts the size and the style are stored far
' from the name, so those fonts are built only after all three parts are read. Three
' length-prefixed images follow at the end. After the file is closed, a version marker can switch
' the logo to an external file, and the track bars, panels and card are then refreshed from the
' new settings.
Option Strict Off

Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing happens unless the dialog returns OK. After any load attempt, whether it succeeds or
    ''' fails, the redraw calls at the end still run.
    ''' </summary>
    Private Sub DesignLadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesignLadenToolStripMenuItem.Click

        Dim d As System.Windows.Forms.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        d.Filter = "Designdatei *.sfdesign|*.sfdesign"
        ' The start folder is set only when the stored folder exists. Otherwise the dialog opens
        ' in its own default folder.
        If System.IO.Directory.Exists(My.Settings.Verzeichnis) Then d.InitialDirectory = My.Settings.Verzeichnis
        If d.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Dim inputStream As FileStream = Nothing
            Try
                ' The file is opened read-only. If it cannot be opened, the exception goes to the
                ' Catch below before any setting is changed.
                inputStream = New FileStream(d.FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ' BinaryReader strings carry a length prefix, and numbers have fixed sizes. A
                ' single read of the wrong type or in the wrong order shifts every field after it.
                Dim r As BinaryReader = New BinaryReader(inputStream)

                Dim Fontjetzt As String
                Dim FontGröße As Single
                Dim bit1, bit2, bit3, bit4 As Boolean
                Dim argb As Integer
                Dim fs As FontStyle

                ' These six leading strings are read and dropped only to reach Bankleitzahl.
                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()

                My.Settings.Bankleitzahl = r.ReadString
                My.Settings.Bankverbindung = r.ReadString
                My.Settings.Bildgröße = r.ReadSingle
                My.Settings.Bildpfad = r.ReadString
                My.Settings.Breite = r.ReadSingle
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle
                ' The flags are read in this order: bold, italic, underline (bit3) and strikeout
                ' (bit4). For this font and the next four, the next line clears the underline and
                ' strikeout flags after they are read, so the bytes are still consumed but those
                ' styles are never applied.
                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean
                bit3 = False : bit4 = False
                fs = FontStyle.Regular
                ' Option Strict Off allows += on the enum. Regular is 0 and each style is its own
                ' bit, so adding works like Or, for example Bold 1 plus Italic 2 gives 3.
                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline
                ' The Font constructor throws for a size of zero or less, and the Catch below
                ' reports that.
                My.Settings.Brieffont = New Font(Fontjetzt, FontGröße, fs)
                argb = r.ReadInt32
                ' The high byte of the Int32 is alpha, for example -16777216 (&HFF000000) gives
                ' opaque black.
                My.Settings.BrieffontFarbe = Color.FromArgb(argb)
                ' Two more strings are read and dropped between the font colour and
                ' DruckAusgleichX.
                r.ReadString()
                r.ReadString()
                My.Settings.DruckAusgleichX = r.ReadSingle
                My.Settings.DruckAusgleichY = r.ReadSingle
                My.Settings.Fax = r.ReadString
                My.Settings.Firma = r.ReadString
                ' The same name, size and four-flag pattern now repeats for Font, FontAdresse,
                ' FontAdresseKlein and FontKlein, in that order.
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean
                bit3 = False : bit4 = False
                fs = FontStyle.Regular
                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline

                My.Settings.Font = New Font(Fontjetzt, FontGröße, fs)
                fs = FontStyle.Regular


                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean
                bit3 = False : bit4 = False
                fs = FontStyle.Regular
                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline

                My.Settings.FontAdresse = New Font(Fontjetzt, FontGröße, fs)

                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean
                bit3 = False : bit4 = False
                fs = FontStyle.Regular
                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline

                My.Settings.FontAdresseKlein = New Font(Fontjetzt, FontGröße, fs)
                fs = FontStyle.Regular

                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean
                bit3 = False : bit4 = False
                fs = FontStyle.Regular
                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline

                My.Settings.FontKlein = New Font(Fontjetzt, FontGröße, fs)

                ' The colours for these fonts are stored after all four fonts, in this order:
                ' FontAdresse, FontAdresseKlein, then background.
                argb = r.ReadInt32
                My.Settings.FontAdresseFarbe = Color.FromArgb(argb)

                argb = r.ReadInt32

                My.Settings.FontAdresseKleinFarbe = Color.FromArgb(argb)

                argb = r.ReadInt32
                My.Settings.Hintergrundfarbe = Color.FromArgb(argb)

                My.Settings.Höhe = r.ReadSingle

                My.Settings.Homepage = r.ReadString


                My.Settings.Iban = r.ReadString
                My.Settings.Kontonummer = r.ReadString
                My.Settings.LinieOben = r.ReadBoolean
                My.Settings.LinieUnten = r.ReadBoolean
                My.Settings.Mail = r.ReadString
                My.Settings.Mobil = r.ReadString
                ' The stored pattern index is an unsigned 32-bit value.
                My.Settings.MusterBild = r.ReadUInt32
                ' An index past the last entry of prg.Muster falls back to 0. For example, with an
                ' upper bound of 9, a stored 12 becomes 0.
                If My.Settings.MusterBild > prg.Muster.GetUpperBound(0) Then My.Settings.MusterBild = 0

                My.Settings.MusterHelligkeit = r.ReadSingle
                My.Settings.Musterrand = r.ReadSingle
                My.Settings.MusterrandAktiv = r.ReadBoolean
                My.Settings.MusterSchnitt = r.ReadInt32
                My.Settings.MusterTransparenz = r.ReadSingle
                My.Settings.Name = r.ReadString
                My.Settings.Ort = r.ReadString
                My.Settings.Schnittmarken = r.ReadBoolean
                My.Settings.SeiteRandLinks = r.ReadSingle
                My.Settings.SeiteRandOben = r.ReadSingle
                My.Settings.SeiteRandRechts = r.ReadSingle
                My.Settings.SeiteRandUnten = r.ReadSingle

                My.Settings.Sonstiges1 = r.ReadString
                My.Settings.Steuernummer = r.ReadString
                My.Settings.Straße = r.ReadString
                My.Settings.Swift = r.ReadString
                My.Settings.Telefon = r.ReadString
                My.Settings.Textausrichtung = r.ReadInt32
                My.Settings.TextausrichtungUnten = r.ReadInt32
                argb = r.ReadInt32
                My.Settings.FontFarbe = Color.FromArgb(argb)
                argb = r.ReadInt32
                My.Settings.Textfarbe2 = Color.FromArgb(argb)

                My.Settings.UId = r.ReadString
                My.Settings.Zusatz = r.ReadString
                My.Settings.HintergrundFile = r.ReadString

                ' Each of these fonts is stored in three places: the name here, the size beside its
                ' colour after HintergrundFarbüberlauf, and the style flags after the 29 skipped
                ' floats. The fonts can only be built once all three have been read.
                Dim _FontAbsender As String = r.ReadString
                ' The size variables stay unset until the float section further down fills them.
                Dim _FontAbsenderGröße As Single
                Dim _FontAbsenderKlein As String = r.ReadString
                Dim _FontAbsenderKleinGröße As Single
                Dim _FontDatum As String = r.ReadString
                Dim _FontDatumGröße As Single
                Dim _FontKonto As String = r.ReadString
                Dim _FontKontoGröße As Single
                Dim _FontName As String = r.ReadString
                Dim _FontNameGröße As Single

                ' MusterFile comes between the five font names and the six dropped strings, so it
                ' must stay at this position.
                My.Settings.MusterFile = r.ReadString

                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()
                r.ReadString()

                ' The program version the design was written with; older files hold "Res" here.
                Dim _Dateiversion As String = r.ReadString

                Dim j As Integer

                ' 36 placeholder strings are skipped.
                For j = 1 To 36
                    r.ReadString()
                Next j
                My.Settings.MusterFarbverschiebung = r.ReadSingle
                My.Settings.HintergrundArt = r.ReadSingle

                ' Colours in this section are stored as Single. Under Option Strict Off they are
                ' converted to Integer before FromArgb. A value outside the Integer range throws,
                ' and the Catch reports it.
                My.Settings.HintergrundFarbüberlaufRichtung = r.ReadSingle 'In Setting übertragen
                My.Settings.HintergrundFarbüberlauf = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                ' Each of these lines reads a font size, kept for building the font later,
                ' followed by that font's colour. The pairs must stay in this order.
                _FontAbsenderGröße = r.ReadSingle : My.Settings.FontFarbeAbsender = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                _FontAbsenderKleinGröße = r.ReadSingle : My.Settings.FontFarbeAbsenderKlein = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                _FontDatumGröße = r.ReadSingle : My.Settings.FontFarbeDatum = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                _FontKontoGröße = r.ReadSingle : My.Settings.FontFarbeKonto = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                _FontNameGröße = r.ReadSingle : My.Settings.FontFarbeName = Color.FromArgb(r.ReadSingle) 'In Setting übertragen

                ' The pattern settings and the text and image positions follow the five size and
                ' colour pairs.
                My.Settings.Musterart = r.ReadSingle
                My.Settings.MusterFarbüberlaufRichtung = r.ReadSingle
                My.Settings.Musterfarbe = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                My.Settings.MusterFarbüberlauf = Color.FromArgb(r.ReadSingle) 'In Setting übertragen
                My.Settings.SeiteRandText = r.ReadSingle
                My.Settings.BildPositionLeft = r.ReadSingle
                My.Settings.BildPositionTop = r.ReadSingle

                ' 29 placeholder floats are skipped before the style flags of the five fonts named
                ' earlier.
                For j = 1 To 29
                    r.ReadSingle()
                Next j

                ' This block repeats the clearing rule, so bit7 (underline) and bit8 (strikeout)
                ' are read but never applied to these five fonts.
                Dim bit5, bit6, bit7, bit8 As Boolean
                bit5 = r.ReadBoolean
                bit6 = r.ReadBoolean : bit7 = r.ReadBoolean : bit8 = r.ReadBoolean
                bit7 = False : bit8 = False
                fs = FontStyle.Regular
                If bit5 = True Then fs += FontStyle.Bold
                If bit6 = True Then fs += FontStyle.Italic
                If bit8 = True Then fs += FontStyle.Strikeout
                If bit7 = True Then fs += FontStyle.Underline
                ' FontAbsender can be built only now, when its name, its size from the float
                ' section and its style are all known.
                My.Settings.FontAbsender = New Font(_FontAbsender, _FontAbsenderGröße, fs)


                bit5 = r.ReadBoolean
                bit6 = r.ReadBoolean : bit7 = r.ReadBoolean : bit8 = r.ReadBoolean
                bit7 = False : bit8 = False
                fs = FontStyle.Regular
                If bit5 = True Then fs += FontStyle.Bold
                If bit6 = True Then fs += FontStyle.Italic
                If bit8 = True Then fs += FontStyle.Strikeout
                If bit7 = True Then fs += FontStyle.Underline
                My.Settings.FontAbsenderKlein = New Font(_FontAbsenderKlein, _FontAbsenderKleinGröße, fs)


                bit5 = r.ReadBoolean
                bit6 = r.ReadBoolean : bit7 = r.ReadBoolean : bit8 = r.ReadBoolean
                bit7 = False : bit8 = False
                fs = FontStyle.Regular
                If bit5 = True Then fs += FontStyle.Bold
                If bit6 = True Then fs += FontStyle.Italic
                If bit8 = True Then fs += FontStyle.Strikeout
                If bit7 = True Then fs += FontStyle.Underline
                My.Settings.FontDatum = New Font(_FontDatum, _FontDatumGröße, fs)
                ' Flags for FontKonto follow directly after FontDatum.
                bit5 = r.ReadBoolean
                bit6 = r.ReadBoolean : bit7 = r.ReadBoolean : bit8 = r.ReadBoolean
                bit7 = False : bit8 = False

                fs = FontStyle.Regular
                If bit5 = True Then fs += FontStyle.Bold
                If bit6 = True Then fs += FontStyle.Italic
                If bit8 = True Then fs += FontStyle.Strikeout
                If bit7 = True Then fs += FontStyle.Underline
                My.Settings.FontKonto = New Font(_FontKonto, _FontKontoGröße, fs)

                bit5 = r.ReadBoolean
                bit6 = r.ReadBoolean : bit7 = r.ReadBoolean : bit8 = r.ReadBoolean
                bit7 = False : bit8 = False
                fs = FontStyle.Regular
                If bit5 = True Then fs += FontStyle.Bold
                If bit6 = True Then fs += FontStyle.Italic
                If bit8 = True Then fs += FontStyle.Strikeout
                If bit7 = True Then fs += FontStyle.Underline
                My.Settings.FontName = New Font(_FontName, _FontNameGröße, fs)
                ' These two booleans follow the fifth style block and come before the 28
                ' placeholder booleans.
                My.Settings.LinieAbsender = r.ReadBoolean
                My.Settings.BildPositionManuell = r.ReadBoolean

                ' 28 placeholder booleans are skipped.
                For j = 1 To 28
                    r.ReadBoolean()
                Next j

                'Neue, tatsächlich verwendete Eigenschaften:

                fs = FontStyle.Regular
                ' For these four newer fonts the third and fourth flags are not cleared, so
                ' underline and strikeout are applied. For example, the flags True, False, True,
                ' False give Bold plus Underline, which is 5.
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean

                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline
                ' fs was reset just before the name was read. Each of the following blocks resets
                ' it the same way, so styles do not carry over between fonts.
                My.Settings.FontArtikel = New Font(Fontjetzt, FontGröße, fs)

                fs = FontStyle.Regular
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean

                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline
                My.Settings.FontArtikelÜberschrift = New Font(Fontjetzt, FontGröße, fs)

                fs = FontStyle.Regular
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean

                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline
                ' This replaces the FontDatum built from the style flags above, so that block only
                ' advances the reader.
                My.Settings.FontDatum = New Font(Fontjetzt, FontGröße, fs)

                fs = FontStyle.Regular
                Fontjetzt = r.ReadString
                FontGröße = r.ReadSingle

                bit1 = r.ReadBoolean : bit2 = r.ReadBoolean : bit3 = r.ReadBoolean : bit4 = r.ReadBoolean

                If bit1 = True Then fs += FontStyle.Bold
                If bit2 = True Then fs += FontStyle.Italic
                If bit4 = True Then fs += FontStyle.Strikeout
                If bit3 = True Then fs += FontStyle.Underline
                My.Settings.FontRechnung = New Font(Fontjetzt, FontGröße, fs)

                ' This replaces the FontFarbe value read after TextausrichtungUnten, so the earlier
                ' one only advances the reader.
                argb = r.ReadInt32
                My.Settings.FontFarbe = Color.FromArgb(argb)
                argb = r.ReadInt32
                ' The colours for the newer fonts come in the same order as the fonts: article,
                ' article heading, invoice.
                My.Settings.FontFarbeArtikel = Color.FromArgb(argb)
                argb = r.ReadInt32
                My.Settings.FontFarbeArtikelüberschrift = Color.FromArgb(argb)
                argb = r.ReadInt32
                My.Settings.FontFarbeRechnung = Color.FromArgb(argb)

                Dim bildDaten() As Byte

                Dim länge As Integer

                ' Each image is stored as an Int32 length followed by that many bytes.
                länge = r.ReadInt32

                ' The image is cleared first, so a length of zero or less leaves no image from a
                ' previously loaded design.
                prg.Bild = Nothing

                If länge > 0 Then
                    'Die Image-Datei
                    bildDaten = r.ReadBytes(länge)

                    If bildDaten.Length > 0 Then
                        ' The MemoryStream stays open, because an Image created by FromStream
                        ' needs its stream for as long as the image lives.
                        Dim ms As New MemoryStream(bildDaten)
                        prg.Bild = Image.FromStream(ms)
                    End If
                End If

                'Das Muster

                länge = r.ReadInt32

                ' The pattern image follows the same rule: it is cleared first and then filled
                ' only from a non-empty block.
                prg.BildMuster = Nothing

                If länge > 0 Then
                    bildDaten = r.ReadBytes(länge)
                    If bildDaten.Length > 0 Then
                        Dim ms As New MemoryStream(bildDaten)
                        prg.BildMuster = Image.FromStream(ms)
                    End If
                End If

                'Den Hintergrund
                länge = r.ReadInt32

                ' The background image is cleared and filled the same way, and it is the last
                ' block read from the file.
                prg.BildHintergrund = Nothing

                If länge > 0 Then
                    bildDaten = r.ReadBytes(länge)
                    If bildDaten.Length > 0 Then
                        Dim ms As New MemoryStream(bildDaten)
                        prg.BildHintergrund = Image.FromStream(ms)
                    End If
                End If

                ' Closing the stream here ends reading, and nothing after this point reads from
                ' the file.
                inputStream.Close()

                ' With the version marker "Res", the image is taken from the file at Bildpfad instead, but
                ' only if that file exists. Otherwise the embedded image read above is kept.
                If _Dateiversion = "Res" Then
                    ' If Bildpfad is empty or names a missing file, the embedded image stays in
                    ' place.
                    If My.Settings.Bildpfad <> "" Then
                        If File.Exists(My.Settings.Bildpfad) Then
                            prg.Bild = Image.FromFile(My.Settings.Bildpfad)
                        End If
                    End If

                End If

                ' A track bar throws if the value is outside its Minimum to Maximum range. That
                ' exception reaches the Catch after all settings have already been loaded.
                TrackBarFarbverschiebung.Value = My.Settings.MusterFarbverschiebung
                ' Brightness is stored as a fraction and shown scaled by ten, for example 0.5
                ' becomes 5.
                TrackBarHelligkeit.Value = My.Settings.MusterHelligkeit * 10

                TrackBarTransparenz.Value = My.Settings.MusterTransparenz

            Catch ex As Exception
                ' Any failure (a short or foreign file, an invalid font, a bad image) only shows
                ' the message. Settings assigned before the failure keep their new values and are
                ' not rolled back. The file is closed.
                If inputStream IsNot Nothing Then inputStream.Close()
                ' Only the message is shown. No further action or rollback follows.
                MessageBox.Show(ex.Message)
            End Try

            ' These calls run after both a full load and a partial one, so the form always shows
            ' whatever settings and images are current.
            Me.Refresh()
            Me.PanelMusterBild.Invalidate()
            Me.PanelMusterSchnitt.Invalidate()
            ' This is called last, so it sees every setting and image assigned above.
            prg.createVisitenkarte()

        End If
    End Sub

End Class
