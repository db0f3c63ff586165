' Handles the Save menu command: it asks for a .FixRech path and writes the whole current invoice
' into one binary file, taking the address, items, quantities, prices, layout, fonts, colors and
' bank details from My.Settings and the images from ModuleInit.prg. The file is a flat sequence of
' BinaryWriter values with no field names, tags or header, so each value is identified only by its
' position and its type, and any loader must read exactly the same sequence. Fixed blocks of
' filler values hold later fields at stable positions. Three images end the record, each written
' as an Int32 length followed by JPEG bytes, or as a length of 0 when the image is absent. An
' exception while writing closes the file and shows the exception message.
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Ereignisse"

    ''' <summary>
    ''' Nothing is written and no setting changes unless the dialog returns OK; on OK, the chosen
    ''' folder is stored first and then the record is written in one pass.
    ''' </summary>
    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog

        ' Filter definieren
        dlg.Filter = "Rechnung *.FixRech|*.FixRech"

        ' Gewähltes Verzeichnis als Init-Directory setzen
        If System.IO.Directory.Exists(My.Settings.Verzeichnis) Then
            ' The start folder comes from the previous successful save (set below from the chosen
            ' path), and it is used only while that folder still exists.
            dlg.InitialDirectory = My.Settings.Verzeichnis
        End If

        ' Filename festlegen
        If My.Settings.DateiRechnung <> "" And File.Exists(My.Settings.DateiRechnung) = True Then
            ' An earlier invoice path is offered again only when that file still exists; otherwise
            ' a name is built from the invoice number, today's date and the recipient.
            dlg.FileName = My.Settings.DateiRechnung
        Else
            If My.Settings.AdrFirma <> "" Then
                ' Pattern is "<ReNummer>  <year>-<month>-<day> <AdrFirma>", with two spaces after
                ' the number; month and day are not zero-padded, so month 3 and day 7 give "-3-7".
                dlg.FileName = My.Settings.ReNummer & "  " & Today.Year & "-" & Today.Month & "-" & Today.Day & " " & My.Settings.AdrFirma
            Else
                ' Used when no company is set; if AdrName is empty too, the proposed name ends in
                ' a trailing space.
                dlg.FileName = My.Settings.ReNummer & "  " & Today.Year & "-" & Today.Month & "-" & Today.Day & " " & My.Settings.AdrName
            End If
        End If

        If dlg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' This is stored before the file is opened, so the folder is remembered even when the
            ' write below fails.
            My.Settings.Verzeichnis = System.IO.Path.GetDirectoryName(dlg.FileName)
            Dim _datei As FileStream = Nothing
            Try
                ' FileMode.Create empties an existing file, so no bytes of a longer old record
                ' remain. The Catch closes the stream too.
                _datei = New FileStream(dlg.FileName, FileMode.Create, FileAccess.Write)
                ' BinaryWriter uses UTF-8 by default and prefixes each string with its byte length
                ' in 7-bit encoded form, so strings of any length can be read back one by one.
                Dim _writer As New BinaryWriter(_datei)

                ' Each Write picks its overload from the setting's declared type, so changing a
                ' setting's type changes the bytes written here and shifts every later field for
                ' the reader.
                _writer.Write(My.Settings.AdrFirma)
                _writer.Write(My.Settings.AdrName)
                _writer.Write(My.Settings.AdrOrt)
                _writer.Write(My.Settings.AdrPosition)
                _writer.Write(My.Settings.AdrPostfach)
                _writer.Write(My.Settings.AdrStraße)
                ' Item texts, quantities and prices form three parallel blocks of 24 entries each,
                ' written in the order text, then quantity, then price; entry n of each block
                ' belongs to the same invoice row.
                _writer.Write(My.Settings.Art1)
                _writer.Write(My.Settings.Art2)
                _writer.Write(My.Settings.Art3)
                _writer.Write(My.Settings.Art4)
                _writer.Write(My.Settings.Art5)
                _writer.Write(My.Settings.Art6)
                _writer.Write(My.Settings.Art7)
                _writer.Write(My.Settings.Art8)
                _writer.Write(My.Settings.Art9)
                _writer.Write(My.Settings.Art10)
                _writer.Write(My.Settings.Art11)
                _writer.Write(My.Settings.Art12)
                _writer.Write(My.Settings.Art13)
                _writer.Write(My.Settings.Art14)
                _writer.Write(My.Settings.Art15)
                _writer.Write(My.Settings.Art16)
                _writer.Write(My.Settings.Art17)
                _writer.Write(My.Settings.Art18)
                _writer.Write(My.Settings.Art19)
                _writer.Write(My.Settings.Art20)
                _writer.Write(My.Settings.Art21)
                _writer.Write(My.Settings.Art22)
                _writer.Write(My.Settings.Art23)
                _writer.Write(My.Settings.Art24)
                _writer.Write(My.Settings.ArtAnzahl1)
                _writer.Write(My.Settings.ArtAnzahl2)
                _writer.Write(My.Settings.ArtAnzahl3)
                _writer.Write(My.Settings.ArtAnzahl4)
                _writer.Write(My.Settings.ArtAnzahl5)
                _writer.Write(My.Settings.ArtAnzahl6)
                _writer.Write(My.Settings.ArtAnzahl7)
                _writer.Write(My.Settings.ArtAnzahl8)
                _writer.Write(My.Settings.ArtAnzahl9)
                _writer.Write(My.Settings.ArtAnzahl10)
                _writer.Write(My.Settings.ArtAnzahl11)
                _writer.Write(My.Settings.ArtAnzahl12)
                _writer.Write(My.Settings.ArtAnzahl13)
                _writer.Write(My.Settings.ArtAnzahl14)
                _writer.Write(My.Settings.ArtAnzahl15)
                _writer.Write(My.Settings.ArtAnzahl16)
                _writer.Write(My.Settings.ArtAnzahl17)
                _writer.Write(My.Settings.ArtAnzahl18)
                _writer.Write(My.Settings.ArtAnzahl19)
                _writer.Write(My.Settings.ArtAnzahl20)
                _writer.Write(My.Settings.ArtAnzahl21)
                _writer.Write(My.Settings.ArtAnzahl22)
                _writer.Write(My.Settings.ArtAnzahl23)
                _writer.Write(My.Settings.ArtAnzahl24)
                _writer.Write(My.Settings.ArtPreis1)
                _writer.Write(My.Settings.ArtPreis2)
                _writer.Write(My.Settings.ArtPreis3)
                _writer.Write(My.Settings.ArtPreis4)
                _writer.Write(My.Settings.ArtPreis5)
                _writer.Write(My.Settings.ArtPreis6)
                _writer.Write(My.Settings.ArtPreis7)
                _writer.Write(My.Settings.ArtPreis8)
                _writer.Write(My.Settings.ArtPreis9)
                _writer.Write(My.Settings.ArtPreis10)
                _writer.Write(My.Settings.ArtPreis11)
                _writer.Write(My.Settings.ArtPreis12)
                _writer.Write(My.Settings.ArtPreis13)
                _writer.Write(My.Settings.ArtPreis14)
                _writer.Write(My.Settings.ArtPreis15)
                _writer.Write(My.Settings.ArtPreis16)
                _writer.Write(My.Settings.ArtPreis17)
                _writer.Write(My.Settings.ArtPreis18)
                _writer.Write(My.Settings.ArtPreis19)
                _writer.Write(My.Settings.ArtPreis20)
                _writer.Write(My.Settings.ArtPreis21)
                _writer.Write(My.Settings.ArtPreis22)
                _writer.Write(My.Settings.ArtPreis23)
                _writer.Write(My.Settings.ArtPreis24)
                _writer.Write(My.Settings.Bankleitzahl)
                _writer.Write(My.Settings.Bankverbindung)
                _writer.Write(My.Settings.Bemerkung)
                _writer.Write(My.Settings.Bildgröße)
                _writer.Write(My.Settings.Bildpfad)
                _writer.Write(My.Settings.Breite)
                ' Each full font takes six values: the name as a string, the size as a 4-byte
                ' Single, then Bold, Italic, Underline and Strikeout as one-byte Booleans.
                _writer.Write(My.Settings.Brieffont.Name)
                _writer.Write(My.Settings.Brieffont.Size)
                _writer.Write(My.Settings.Brieffont.Bold)
                _writer.Write(My.Settings.Brieffont.Italic)
                _writer.Write(My.Settings.Brieffont.Underline)
                _writer.Write(My.Settings.Brieffont.Strikeout)
                ' Colors are stored as the 4-byte Int32 returned by ToArgb, with alpha in the top
                ' byte.
                _writer.Write(My.Settings.BrieffontFarbe.ToArgb())
                _writer.Write(My.Settings.Briefdatumstext)
                _writer.Write(My.Settings.Brieftext)
                _writer.Write(My.Settings.DruckAusgleichX)
                _writer.Write(My.Settings.DruckAusgleichY)
                _writer.Write(My.Settings.Einheit)
                'ME1 ... ME24
                _writer.Write(My.Settings.Fax)
                _writer.Write(My.Settings.Firma)
                _writer.Write(My.Settings.Font.Name)
                _writer.Write(My.Settings.Font.Size)
                _writer.Write(My.Settings.Font.Bold)
                _writer.Write(My.Settings.Font.Italic)
                _writer.Write(My.Settings.Font.Underline)
                _writer.Write(My.Settings.Font.Strikeout)

                _writer.Write(My.Settings.FontAdresse.Name)
                _writer.Write(My.Settings.FontAdresse.Size)
                _writer.Write(My.Settings.FontAdresse.Bold)
                _writer.Write(My.Settings.FontAdresse.Italic)
                _writer.Write(My.Settings.FontAdresse.Underline)
                _writer.Write(My.Settings.FontAdresse.Strikeout)
                _writer.Write(My.Settings.FontAdresseKlein.Name)
                _writer.Write(My.Settings.FontAdresseKlein.Size)
                _writer.Write(My.Settings.FontAdresseKlein.Bold)
                _writer.Write(My.Settings.FontAdresseKlein.Italic)
                _writer.Write(My.Settings.FontAdresseKlein.Underline)
                _writer.Write(My.Settings.FontAdresseKlein.Strikeout)
                _writer.Write(My.Settings.FontKlein.Name)
                _writer.Write(My.Settings.FontKlein.Size)
                _writer.Write(My.Settings.FontKlein.Bold)
                _writer.Write(My.Settings.FontKlein.Italic)
                _writer.Write(My.Settings.FontKlein.Underline)
                _writer.Write(My.Settings.FontKlein.Strikeout)
                ' The two address colors come after all four address and small fonts, not next to
                ' their fonts.
                _writer.Write(My.Settings.FontAdresseFarbe.ToArgb())
                _writer.Write(My.Settings.FontAdresseKleinFarbe.ToArgb())

                _writer.Write(My.Settings.FontArtikel.Name)
                _writer.Write(My.Settings.FontArtikel.Size)
                _writer.Write(My.Settings.FontArtikel.Bold)
                _writer.Write(My.Settings.FontArtikel.Italic)
                _writer.Write(My.Settings.FontArtikel.Underline)
                _writer.Write(My.Settings.FontArtikel.Strikeout)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Name)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Size)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Bold)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Italic)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Underline)
                _writer.Write(My.Settings.FontArtikelÜberschrift.Strikeout)
                _writer.Write(My.Settings.FontDatum.Name)
                _writer.Write(My.Settings.FontDatum.Size)
                _writer.Write(My.Settings.FontDatum.Bold)
                _writer.Write(My.Settings.FontDatum.Italic)
                _writer.Write(My.Settings.FontDatum.Underline)
                _writer.Write(My.Settings.FontDatum.Strikeout)
                _writer.Write(My.Settings.FontRechnung.Name)
                _writer.Write(My.Settings.FontRechnung.Size)
                _writer.Write(My.Settings.FontRechnung.Bold)
                _writer.Write(My.Settings.FontRechnung.Italic)
                _writer.Write(My.Settings.FontRechnung.Underline)
                _writer.Write(My.Settings.FontRechnung.Strikeout)
                _writer.Write(My.Settings.Hintergrundfarbe.ToArgb())
                _writer.Write(My.Settings.Höhe)
                _writer.Write(My.Settings.Homepage)
                _writer.Write(My.Settings.Iban)
                _writer.Write(My.Settings.Kontonummer)
                _writer.Write(My.Settings.LinieOben)
                _writer.Write(My.Settings.LinieUnten)
                _writer.Write(My.Settings.Mail)
                _writer.Write(My.Settings.Mobil)
                _writer.Write(My.Settings.MusterBild)
                _writer.Write(My.Settings.MusterHelligkeit)
                _writer.Write(My.Settings.Musterrand)
                _writer.Write(My.Settings.MusterrandAktiv)
                _writer.Write(My.Settings.MusterSchnitt)
                _writer.Write(My.Settings.MusterTransparenz)
                ' Only MwSt is written here, in its own type; MwSt2, MwSt3 and the per-row values
                ' Mw1 to Mw24 come later as Singles.
                _writer.Write(My.Settings.MwSt)
                'Mw1 bis Mw24
                _writer.Write(My.Settings.Name)
                _writer.Write(My.Settings.Nettopreis)
                _writer.Write(My.Settings.Ort)
                _writer.Write(My.Settings.Rechnungsnummer)
                _writer.Write(My.Settings.ReDatum)
                _writer.Write(My.Settings.ReKundennummer)
                _writer.Write(My.Settings.ReLieferdatum)
                _writer.Write(My.Settings.ReNummer)
                _writer.Write(My.Settings.Schnittmarken)
                _writer.Write(My.Settings.SeiteRandLinks)
                _writer.Write(My.Settings.SeiteRandOben)
                _writer.Write(My.Settings.SeiteRandRechts)
                _writer.Write(My.Settings.SeiteRandUnten)
                _writer.Write(My.Settings.Sonstiges1)
                _writer.Write(My.Settings.Steuernummer)
                _writer.Write(My.Settings.Straße)
                _writer.Write(My.Settings.Swift)
                _writer.Write(My.Settings.Telefon)
                _writer.Write(My.Settings.Textfarbe.ToArgb())
                _writer.Write(My.Settings.Textfarbe2.ToArgb())
                _writer.Write(My.Settings.UId)
                _writer.Write(My.Settings.Zusatz)
                ' The version value sits in the middle of the record, so a reader must parse every
                ' value before it to reach it.
                _writer.Write(My.Settings.Programmversion)
                'Muster1() bis Muster49():
                Dim i As Integer
                ' An empty string is written as a single zero length byte, so these 49
                ' placeholders add exactly 49 bytes.
                For i = 1 To 49
                    _writer.Write("")
                Next
                ' CSng makes each of these VAT values exactly four bytes wide whatever the
                ' setting's type is; for example, 19 becomes 19.0F.
                _writer.Write(CSng(My.Settings.MwSt2))
                _writer.Write(CSng(My.Settings.MwSt3))
                _writer.Write(CSng(My.Settings.Mw1))
                _writer.Write(CSng(My.Settings.Mw2))
                _writer.Write(CSng(My.Settings.Mw3))
                _writer.Write(CSng(My.Settings.Mw4))
                _writer.Write(CSng(My.Settings.Mw5))
                _writer.Write(CSng(My.Settings.Mw6))
                _writer.Write(CSng(My.Settings.Mw7))
                _writer.Write(CSng(My.Settings.Mw8))
                _writer.Write(CSng(My.Settings.Mw9))
                _writer.Write(CSng(My.Settings.Mw10))
                _writer.Write(CSng(My.Settings.Mw11))
                _writer.Write(CSng(My.Settings.Mw12))
                _writer.Write(CSng(My.Settings.Mw13))
                _writer.Write(CSng(My.Settings.Mw14))
                _writer.Write(CSng(My.Settings.Mw15))
                _writer.Write(CSng(My.Settings.Mw16))
                _writer.Write(CSng(My.Settings.Mw17))
                _writer.Write(CSng(My.Settings.Mw18))
                _writer.Write(CSng(My.Settings.Mw19))
                _writer.Write(CSng(My.Settings.Mw20))
                _writer.Write(CSng(My.Settings.Mw21))
                _writer.Write(CSng(My.Settings.Mw22))
                _writer.Write(CSng(My.Settings.Mw23))
                _writer.Write(CSng(My.Settings.Mw24))
                ' With no entry selected, SelectedIndex is -1 and is stored as -1.0; index 2 is
                ' stored as 2.0.
                _writer.Write(CSng(Me.ComboBoxStatus.SelectedIndex)) ' wird jedoch über das PRAmbel wieder eingelesen -> nicht auf globaler Ebene speichern!
                ' MusterFarbverschiebung is written here and again after the address fields; both
                ' copies take their own slot in the layout.
                _writer.Write(My.Settings.MusterFarbverschiebung)

                Dim z As Integer
                ' 22 Singles of 0 and then 50 Booleans of False: 88 plus 50 bytes of filler. These
                ' fixed counts keep the following fields in place. The literals fix the type: one
                ' byte per Boolean, four bytes per Single.
                For z = 1 To 22
                    _writer.Write(0.0F)
                Next
                For z = 1 To 50
                    _writer.Write(False)
                Next
                ' The 24 unit entries are placed after the filler, in row order 1 to 24.
                _writer.Write(My.Settings.ME1)
                _writer.Write(My.Settings.ME2)
                _writer.Write(My.Settings.ME3)
                _writer.Write(My.Settings.ME4)
                _writer.Write(My.Settings.ME5)
                _writer.Write(My.Settings.ME6)
                _writer.Write(My.Settings.ME7)
                _writer.Write(My.Settings.ME8)
                _writer.Write(My.Settings.ME9)
                _writer.Write(My.Settings.ME10)
                _writer.Write(My.Settings.ME11)
                _writer.Write(My.Settings.ME12)
                _writer.Write(My.Settings.ME13)
                _writer.Write(My.Settings.ME14)
                _writer.Write(My.Settings.ME15)
                _writer.Write(My.Settings.ME16)
                _writer.Write(My.Settings.ME17)
                _writer.Write(My.Settings.ME18)
                _writer.Write(My.Settings.ME19)
                _writer.Write(My.Settings.ME20)
                _writer.Write(My.Settings.ME21)
                _writer.Write(My.Settings.ME22)
                _writer.Write(My.Settings.ME23)
                _writer.Write(My.Settings.ME24)
                ' Only the names of these five fonts are written here; their sizes and colors
                ' follow, then their style flags, so each font is spread over three blocks.
                ' FontDatum's name appears here although its full six-value block was written
                ' earlier.
                _writer.Write(My.Settings.FontAbsender.Name)
                _writer.Write(My.Settings.FontAbsenderKlein.Name)
                _writer.Write(My.Settings.FontDatum.Name)
                _writer.Write(My.Settings.FontKonto.Name)
                _writer.Write(My.Settings.FontName.Name)
                _writer.Write(My.Settings.MusterFile)
                _writer.Write(My.Settings.HintergrundFile)
                _writer.Write(My.Settings.AdrAnrede)
                _writer.Write(My.Settings.AdrVorname)
                _writer.Write(My.Settings.AdrPLZ)
                _writer.Write(My.Settings.AdrKategorie)
                _writer.Write(My.Settings.AdrLand)
                _writer.Write(My.Settings.MusterFarbverschiebung)
                ' CSng stores these values as 4-byte Singles independently of each setting's own
                ' type.
                _writer.Write(CSng(My.Settings.HintergrundArt))
                _writer.Write(CSng(My.Settings.HintergrundFarbüberlaufRichtung))
                _writer.Write(CSng(My.Settings.HintergrundFarbüberlauf.ToArgb()))
                ' These four colors stay Int32, unlike the colors converted with CSng just above
                ' and below; the reader has to expect the matching type at each position.
                _writer.Write(My.Settings.FontFarbe.ToArgb())
                _writer.Write(My.Settings.FontFarbeArtikel.ToArgb())
                _writer.Write(My.Settings.FontFarbeArtikelüberschrift.ToArgb())
                _writer.Write(My.Settings.FontFarbeRechnung.ToArgb())

                ' Five pairs follow, in the order sender, small sender, date, account, name: each
                ' pair is the font size as a Single and the font color as an ARGB value converted
                ' to Single.
                _writer.Write(My.Settings.FontAbsender.Size)
                _writer.Write(CSng(My.Settings.FontFarbeAbsender.ToArgb()))
                _writer.Write(My.Settings.FontAbsenderKlein.Size)
                _writer.Write(CSng(My.Settings.FontFarbeAbsenderKlein.ToArgb()))
                _writer.Write(My.Settings.FontDatum.Size)
                _writer.Write(CSng(My.Settings.FontFarbeDatum.ToArgb()))
                _writer.Write(My.Settings.FontKonto.Size)
                _writer.Write(CSng(My.Settings.FontFarbeKonto.ToArgb()))
                _writer.Write(My.Settings.FontName.Size)
                _writer.Write(CSng(My.Settings.FontFarbeName.ToArgb()))

                ' Pattern kind, gradient direction and both pattern colors are all forced to
                ' Single, giving 16 bytes in total.
                _writer.Write(CSng(My.Settings.Musterart))
                _writer.Write(CSng(My.Settings.MusterFarbüberlaufRichtung))
                _writer.Write(CSng(My.Settings.Musterfarbe.ToArgb()))
                _writer.Write(CSng(My.Settings.MusterFarbüberlauf.ToArgb()))
                _writer.Write(My.Settings.SeiteRandText)

                _writer.Write(My.Settings.BildPositionLeft)
                _writer.Write(My.Settings.BildPositionTop)

                ' Twenty style flags, one byte each, in the same font order as the sizes above and
                ' in the order Bold, Italic, Underline, Strikeout per font.
                _writer.Write(My.Settings.FontAbsender.Bold)
                _writer.Write(My.Settings.FontAbsender.Italic)
                _writer.Write(My.Settings.FontAbsender.Underline)
                _writer.Write(My.Settings.FontAbsender.Strikeout)
                _writer.Write(My.Settings.FontAbsenderKlein.Bold)
                _writer.Write(My.Settings.FontAbsenderKlein.Italic)
                _writer.Write(My.Settings.FontAbsenderKlein.Underline)
                _writer.Write(My.Settings.FontAbsenderKlein.Strikeout)
                _writer.Write(My.Settings.FontDatum.Bold)
                _writer.Write(My.Settings.FontDatum.Italic)
                _writer.Write(My.Settings.FontDatum.Underline)
                _writer.Write(My.Settings.FontDatum.Strikeout)
                _writer.Write(My.Settings.FontKonto.Bold)
                _writer.Write(My.Settings.FontKonto.Italic)
                _writer.Write(My.Settings.FontKonto.Underline)
                _writer.Write(My.Settings.FontKonto.Strikeout)
                _writer.Write(My.Settings.FontName.Bold)
                _writer.Write(My.Settings.FontName.Italic)
                _writer.Write(My.Settings.FontName.Underline)
                _writer.Write(My.Settings.FontName.Strikeout)

                'neu 1.21
                _writer.Write(My.Settings.LinieAbsender)
                ' These values come after the style flags and before the images, so adding them
                ' left every earlier position unchanged.
                _writer.Write(My.Settings.BildPositionManuell)

                'nun das Bild umwandeln in ein streambares Format
                Dim _bildformat() As Byte = Nothing
                ' The image is re-encoded as JPEG into memory, so the stored bytes are JPEG
                ' whatever format the image was loaded from; ToArray returns exactly the encoded
                ' bytes.
                If Not IsNothing(ModuleInit.prg.Bild) Then
                    Dim _stream As New MemoryStream()
                    ModuleInit.prg.Bild.Save(_stream, Imaging.ImageFormat.Jpeg)
                    _bildformat = _stream.ToArray
                End If
                'Wenn Format vorhanden dann in binary schreiben
                If IsNothing(_bildformat) = False Then
                    ' Write on a Byte array writes the raw bytes with no length prefix, so the
                    ' explicit Int32 length before them is what lets a reader know how many bytes
                    ' to take; a 40000-byte JPEG gives the Int32 40000 followed by 40000 bytes.
                    _writer.Write(_bildformat.Length)
                    _writer.Write(_bildformat)
                Else 'oder halt die Länge 0 dann beim LADEN merken -> kein byte() vorhanden
                    ' The literal 0 is an Integer, so it takes the same four bytes as a real
                    ' length and the reader always reads an Int32 here.
                    _writer.Write(0)
                End If

                'es würde auch reichen den namen des Bildes zu speichern - UND bild beim AUFMACHEN laden
                'vorteil dort ist, dass bei vielen Bildern alle Bilder geladen werden könnten und somit an Arbeitsspeicher gewinnung
                'Jedoch wenn kein Bild gewählt wird - nur Pfad (Verlinkung) aus der Datei nicht mit. So oder so ein Dilemma!
                'Wenn Datenmenge für eine Rechnung und Bilderauswahl kleiner ist - dann kann es so belassen werden
                Dim _bildformatMuster() As Byte = Nothing
                ' The pattern image uses the same length-then-bytes scheme, with 0 meaning none.
                If Not IsNothing(ModuleInit.prg.BildMuster) Then
                    Dim _stream As New MemoryStream()
                    ModuleInit.prg.BildMuster.Save(_stream, Imaging.ImageFormat.Jpeg)
                    _bildformatMuster = _stream.ToArray
                End If

                If IsNothing(_bildformatMuster) = False Then
                    _writer.Write(_bildformatMuster.Length)
                    _writer.Write(_bildformatMuster)
                Else
                    _writer.Write(0)
                End If

                Dim _bildformatHintergrund() As Byte = Nothing
                ' The background image is the last value in the file, so nothing has to be read
                ' after its bytes.
                If Not IsNothing(ModuleInit.prg.BildHintergrund) Then
                    Dim _stream As New MemoryStream()
                    ModuleInit.prg.BildHintergrund.Save(_stream, Imaging.ImageFormat.Jpeg)
                    _bildformatHintergrund = _stream.ToArray
                End If

                If IsNothing(_bildformatHintergrund) = False Then
                    _writer.Write(_bildformatHintergrund.Length)
                    _writer.Write(_bildformatHintergrund)
                Else
                    _writer.Write(0)
                End If

                ' The BinaryWriter passes its writes straight to this FileStream, and closing the
                ' stream flushes its buffer and ends the file.
                _datei.Close()

            Catch ex As Exception
                ' The failure may come from opening the path, writing, or a JPEG encode; because
                ' FileMode.Create has already emptied any existing file, a failure partway leaves
                ' only the values written before it.
                If _datei IsNot Nothing Then _datei.Close()
                ' Only the message is shown; the stored folder from the dialog stays changed even
                ' though the save failed.
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

#End Region

End Class
