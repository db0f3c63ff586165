' Loads an invoice file picked by the user and copies its contents into My.Settings, so the rest
' of the form works from the settings rather than from the file. The file is a flat BinaryReader
' stream with no field names or tags, so each value must be read in exactly the order and type it
' was written; one mismatch shifts every later read. After the fixed part (addresses, 24 article
' slots, fonts, colors, page layout), reserved slots are skipped. An extended part follows with
' more fonts and colors and three length-prefixed images, read only for files whose version marker
' allows it. When loading ends, whether it succeeded or not, the form recalculates its tax list
' and redraws from the updated settings.
Imports System.IO

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    Private Sub LadenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadenToolStripMenuItem.Click
        Dim OpenFileDialog As New OpenFileDialog
        ' Only files with the .FixRech extension are offered, which keeps the user to files in
        ' this binary layout, though the content itself is not checked before reading.
        OpenFileDialog.Filter = "Rechnung *.FixRech|*.FixRech"

        ' If the stored folder no longer exists, InitialDirectory stays unset and the dialog opens
        ' in its own default location instead of failing.
        If IO.Directory.Exists(My.Settings.Verzeichnis) Then
            OpenFileDialog.InitialDirectory = My.Settings.Verzeichnis
        End If

        If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen path is stored before the file is opened, so it stays recorded even if
            ' reading fails further down.
            My.Settings.DateiRechnung = OpenFileDialog.FileName

            ' Declared outside the Try so the Catch block can close the stream when a read throws
            ' partway through.
            Dim fs As FileStream = Nothing
            Try
                fs = New FileStream(OpenFileDialog.FileName, FileMode.Open, FileAccess.Read)
                ' binReader has no resources of its own beyond fs, so closing fs on either path
                ' releases the file handle. ReadString reads a 7-bit-encoded length prefix
                ' followed by UTF-8 bytes.
                Dim binReader = New BinaryReader(fs)

                ' Six recipient address strings come first; their order here must match the order
                ' in which the save routine wrote them.
                My.Settings.AdrFirma = binReader.ReadString
                My.Settings.AdrName = binReader.ReadString
                My.Settings.AdrOrt = binReader.ReadString
                My.Settings.AdrPosition = binReader.ReadString
                My.Settings.AdrPostfach = binReader.ReadString
                My.Settings.AdrStraße = binReader.ReadString
                ' The 24 article slots are stored column by column, not row by row: all 24
                ' descriptions, then all 24 quantities, then all 24 prices.
                My.Settings.Art1 = binReader.ReadString
                My.Settings.Art2 = binReader.ReadString
                My.Settings.Art3 = binReader.ReadString
                My.Settings.Art4 = binReader.ReadString
                My.Settings.Art5 = binReader.ReadString
                My.Settings.Art6 = binReader.ReadString
                My.Settings.Art7 = binReader.ReadString
                My.Settings.Art8 = binReader.ReadString
                My.Settings.Art9 = binReader.ReadString
                My.Settings.Art10 = binReader.ReadString
                My.Settings.Art11 = binReader.ReadString
                My.Settings.Art12 = binReader.ReadString
                My.Settings.Art13 = binReader.ReadString
                My.Settings.Art14 = binReader.ReadString
                My.Settings.Art15 = binReader.ReadString
                My.Settings.Art16 = binReader.ReadString
                My.Settings.Art17 = binReader.ReadString
                My.Settings.Art18 = binReader.ReadString
                My.Settings.Art19 = binReader.ReadString
                My.Settings.Art20 = binReader.ReadString
                My.Settings.Art21 = binReader.ReadString
                My.Settings.Art22 = binReader.ReadString
                My.Settings.Art23 = binReader.ReadString
                My.Settings.Art24 = binReader.ReadString

                ' ReadDecimal consumes 16 bytes per value, so this block and the price block take
                ' 384 bytes each.
                My.Settings.ArtAnzahl1 = binReader.ReadDecimal
                My.Settings.ArtAnzahl2 = binReader.ReadDecimal
                My.Settings.ArtAnzahl3 = binReader.ReadDecimal
                My.Settings.ArtAnzahl4 = binReader.ReadDecimal
                My.Settings.ArtAnzahl5 = binReader.ReadDecimal
                My.Settings.ArtAnzahl6 = binReader.ReadDecimal
                My.Settings.ArtAnzahl7 = binReader.ReadDecimal
                My.Settings.ArtAnzahl8 = binReader.ReadDecimal
                My.Settings.ArtAnzahl9 = binReader.ReadDecimal
                My.Settings.ArtAnzahl10 = binReader.ReadDecimal
                My.Settings.ArtAnzahl11 = binReader.ReadDecimal
                My.Settings.ArtAnzahl12 = binReader.ReadDecimal
                My.Settings.ArtAnzahl13 = binReader.ReadDecimal
                My.Settings.ArtAnzahl14 = binReader.ReadDecimal
                My.Settings.ArtAnzahl15 = binReader.ReadDecimal
                My.Settings.ArtAnzahl16 = binReader.ReadDecimal
                My.Settings.ArtAnzahl17 = binReader.ReadDecimal
                My.Settings.ArtAnzahl18 = binReader.ReadDecimal
                My.Settings.ArtAnzahl19 = binReader.ReadDecimal
                My.Settings.ArtAnzahl20 = binReader.ReadDecimal
                My.Settings.ArtAnzahl21 = binReader.ReadDecimal
                My.Settings.ArtAnzahl22 = binReader.ReadDecimal
                My.Settings.ArtAnzahl23 = binReader.ReadDecimal
                My.Settings.ArtAnzahl24 = binReader.ReadDecimal

                My.Settings.ArtPreis1 = binReader.ReadDecimal
                My.Settings.ArtPreis2 = binReader.ReadDecimal
                My.Settings.ArtPreis3 = binReader.ReadDecimal
                My.Settings.ArtPreis4 = binReader.ReadDecimal
                My.Settings.ArtPreis5 = binReader.ReadDecimal
                My.Settings.ArtPreis6 = binReader.ReadDecimal
                My.Settings.ArtPreis7 = binReader.ReadDecimal
                My.Settings.ArtPreis8 = binReader.ReadDecimal
                My.Settings.ArtPreis9 = binReader.ReadDecimal
                My.Settings.ArtPreis10 = binReader.ReadDecimal
                My.Settings.ArtPreis11 = binReader.ReadDecimal
                My.Settings.ArtPreis12 = binReader.ReadDecimal
                My.Settings.ArtPreis13 = binReader.ReadDecimal
                My.Settings.ArtPreis14 = binReader.ReadDecimal
                My.Settings.ArtPreis15 = binReader.ReadDecimal
                My.Settings.ArtPreis16 = binReader.ReadDecimal
                My.Settings.ArtPreis17 = binReader.ReadDecimal
                My.Settings.ArtPreis18 = binReader.ReadDecimal
                My.Settings.ArtPreis19 = binReader.ReadDecimal
                My.Settings.ArtPreis20 = binReader.ReadDecimal
                My.Settings.ArtPreis21 = binReader.ReadDecimal
                My.Settings.ArtPreis22 = binReader.ReadDecimal
                My.Settings.ArtPreis23 = binReader.ReadDecimal
                My.Settings.ArtPreis24 = binReader.ReadDecimal

                ' Mixed-type section: strings take a length prefix, ReadSingle takes 4 bytes, so
                ' swapping a string and a single here would misread everything after it.
                My.Settings.Bankleitzahl = binReader.ReadString
                My.Settings.Bankverbindung = binReader.ReadString
                My.Settings.Bemerkung = binReader.ReadString
                My.Settings.Bildgröße = binReader.ReadSingle
                My.Settings.Bildpfad = binReader.ReadString

                My.Settings.Breite = binReader.ReadSingle

                ' Each font is stored as name string, size as Single, then four flags in the order
                ' bold, italic, underline, strikeout; the same pattern repeats for every font
                ' below.
                Dim strName As String = binReader.ReadString
                Dim FontGröße As Single = binReader.ReadSingle

                Dim bold As Boolean = binReader.ReadBoolean
                Dim kursiv As Boolean = binReader.ReadBoolean
                Dim unterstrichen As Boolean = binReader.ReadBoolean
                Dim durchgestrichen As Boolean = binReader.ReadBoolean

                ' Farbe holds a packed ARGB value as used by Color.FromArgb(Int32); for example
                ' opaque red &HFFFF0000 is stored as -65536.
                Dim Farbe As Integer
                ' Style starts at its default of 0, which is FontStyle.Regular. Adding the flag
                ' values Bold 1, Italic 2, Underline 4 and Strikeout 8 builds a combination, e.g.
                ' bold plus underline gives 5.
                Dim Style As FontStyle

                ' Strikeout is tested before underline although the file stores underline first;
                ' addition order makes no difference to the resulting flags.
                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                ' A size of zero or less makes the Font constructor throw ArgumentException, which
                ' ends the whole load in the Catch block with the earlier settings already
                ' changed.
                My.Settings.Brieffont = New Font(strName, FontGröße, Style)

                ' The colour of the letter font sits directly after its font record, unlike the
                ' address font colours, which follow FontKlein further down.
                Farbe = binReader.ReadInt32()
                My.Settings.BrieffontFarbe = Color.FromArgb(Farbe)

                My.Settings.Briefdatumstext = binReader.ReadString
                My.Settings.Brieftext = binReader.ReadString
                My.Settings.DruckAusgleichX = binReader.ReadSingle
                My.Settings.DruckAusgleichY = binReader.ReadSingle
                My.Settings.Einheit = binReader.ReadString
                My.Settings.Fax = binReader.ReadString
                My.Settings.Firma = binReader.ReadString

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                ' Style must be reset before each font; otherwise flags from the previous font
                ' carry over, and adding a flag already present corrupts the value, e.g. Bold 1
                ' plus Bold 1 gives 2, which is Italic.
                Style = FontStyle.Regular

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.Font = New Font(strName, FontGröße, Style)

                Style = FontStyle.Regular

                Style = FontStyle.Regular
                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.FontAdresse = New Font(strName, FontGröße, Style)

                ' Reset again so the next font starts from Regular and not from the address font's
                ' flags.
                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.FontAdresseKlein = New Font(strName, FontGröße, Style)

                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline


                My.Settings.FontKlein = New Font(strName, FontGröße, Style)

                ' The two address font colours are stored here, after FontKlein, rather than
                ' beside their fonts; the read order reflects the file layout, not the settings'
                ' grouping.
                Farbe = binReader.ReadInt32()
                My.Settings.FontAdresseFarbe = Color.FromArgb(Farbe)
                Farbe = binReader.ReadInt32()
                My.Settings.FontAdresseKleinFarbe = Color.FromArgb(Farbe)

                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.FontArtikel = New Font(strName, FontGröße, Style)

                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.FontArtikelÜberschrift = New Font(strName, FontGröße, Style)

                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                ' FontDatum may later be replaced by the extended block's date font when that
                ' block carries a size above zero.
                My.Settings.FontDatum = New Font(strName, FontGröße, Style)

                Style = FontStyle.Regular

                strName = binReader.ReadString
                FontGröße = binReader.ReadSingle

                bold = binReader.ReadBoolean
                kursiv = binReader.ReadBoolean
                unterstrichen = binReader.ReadBoolean
                durchgestrichen = binReader.ReadBoolean

                If bold Then Style += FontStyle.Bold
                If kursiv Then Style += FontStyle.Italic
                If durchgestrichen Then Style += FontStyle.Strikeout
                If unterstrichen Then Style += FontStyle.Underline

                My.Settings.FontRechnung = New Font(strName, FontGröße, Style)

                Farbe = binReader.ReadInt32()
                ' Page background colour, stored as a packed ARGB Int32 like the other colours in
                ' this fixed part.
                My.Settings.Hintergrundfarbe = Color.FromArgb(Farbe)

                My.Settings.Höhe = binReader.ReadSingle
                My.Settings.Homepage = binReader.ReadString
                My.Settings.Iban = binReader.ReadString
                My.Settings.Kontonummer = binReader.ReadString
                My.Settings.LinieOben = binReader.ReadBoolean
                My.Settings.LinieUnten = binReader.ReadBoolean
                My.Settings.Mail = binReader.ReadString
                My.Settings.Mobil = binReader.ReadString

                ' Index into prg.Muster; a stored index above that array's upper bound falls back
                ' to 0, so a file listing more patterns than are available still loads.
                My.Settings.MusterBild = binReader.ReadInt32()
                If My.Settings.MusterBild > prg.Muster.GetUpperBound(0) Then
                    My.Settings.MusterBild = 0
                End If
                My.Settings.MusterHelligkeit = binReader.ReadSingle
                My.Settings.Musterrand = binReader.ReadSingle
                My.Settings.MusterrandAktiv = binReader.ReadBoolean
                My.Settings.MusterSchnitt = binReader.ReadInt32
                My.Settings.MusterTransparenz = binReader.ReadSingle
                ' MwSt is a Decimal here, while the further rates MwSt2 and MwSt3 after the
                ' reserved strings are stored as Single.
                My.Settings.MwSt = binReader.ReadDecimal
                My.Settings.Name = binReader.ReadString
                My.Settings.Nettopreis = binReader.ReadBoolean
                My.Settings.Ort = binReader.ReadString
                My.Settings.Rechnungsnummer = binReader.ReadString
                My.Settings.ReDatum = binReader.ReadString
                My.Settings.ReKundennummer = binReader.ReadString
                My.Settings.ReLieferdatum = binReader.ReadString
                My.Settings.ReNummer = binReader.ReadString
                My.Settings.Schnittmarken = binReader.ReadBoolean
                My.Settings.SeiteRandLinks = binReader.ReadSingle
                My.Settings.SeiteRandOben = binReader.ReadSingle
                My.Settings.SeiteRandRechts = binReader.ReadSingle
                My.Settings.SeiteRandUnten = binReader.ReadSingle
                My.Settings.Sonstiges1 = binReader.ReadString
                My.Settings.Steuernummer = binReader.ReadString
                My.Settings.Straße = binReader.ReadString
                My.Settings.Swift = binReader.ReadString
                My.Settings.Telefon = binReader.ReadString

                Farbe = binReader.ReadInt32()
                My.Settings.Textfarbe = Color.FromArgb(Farbe)
                Farbe = binReader.ReadInt32()
                My.Settings.Textfarbe2 = Color.FromArgb(Farbe)

                My.Settings.UId = binReader.ReadString
                My.Settings.Zusatz = binReader.ReadString
                ' The program version the invoice was written with. It decides whether the extended
                ' block further down is present: older files hold the marker "Res" here.
                Dim dateiversion As String = binReader.ReadString

                ' Skips 49 reserved string slots. Each still costs at least its one-byte length
                ' prefix, so the count must match the writer exactly or all later fields shift.
                For i = 1 To 49
                    binReader.ReadString()
                Next

                My.Settings.MwSt2 = binReader.ReadSingle
                My.Settings.MwSt3 = binReader.ReadSingle
                ' Twenty-four Single values, the same count as the article slots, read in slot
                ' order 1 to 24.
                My.Settings.Mw1 = binReader.ReadSingle
                My.Settings.Mw2 = binReader.ReadSingle
                My.Settings.Mw3 = binReader.ReadSingle
                My.Settings.Mw4 = binReader.ReadSingle
                My.Settings.Mw5 = binReader.ReadSingle
                My.Settings.Mw6 = binReader.ReadSingle
                My.Settings.Mw7 = binReader.ReadSingle
                My.Settings.Mw8 = binReader.ReadSingle
                My.Settings.Mw9 = binReader.ReadSingle
                My.Settings.Mw10 = binReader.ReadSingle
                My.Settings.Mw11 = binReader.ReadSingle
                My.Settings.Mw12 = binReader.ReadSingle
                My.Settings.Mw13 = binReader.ReadSingle
                My.Settings.Mw14 = binReader.ReadSingle
                My.Settings.Mw15 = binReader.ReadSingle
                My.Settings.Mw16 = binReader.ReadSingle
                My.Settings.Mw17 = binReader.ReadSingle
                My.Settings.Mw18 = binReader.ReadSingle
                My.Settings.Mw19 = binReader.ReadSingle
                My.Settings.Mw20 = binReader.ReadSingle
                My.Settings.Mw21 = binReader.ReadSingle
                My.Settings.Mw22 = binReader.ReadSingle
                My.Settings.Mw23 = binReader.ReadSingle
                My.Settings.Mw24 = binReader.ReadSingle


                ' The Single is converted implicitly to Integer, with rounding. A value outside
                ' the combo box's item range makes the SelectedIndex setter throw
                ' ArgumentOutOfRangeException, which ends the load in the Catch block.
                ComboBoxStatus.SelectedIndex = binReader.ReadSingle()


                ' Read in the fixed part for every file; for files that also carry the extended
                ' block, this value is overwritten a second time further down.
                My.Settings.MusterFarbverschiebung = binReader.ReadSingle()


                ' Skips 22 reserved Single slots (88 bytes) and then 50 reserved Boolean slots
                ' (one byte each), keeping the stream aligned with the writer's layout.
                For i = 1 To 22
                    binReader.ReadSingle()
                Next
                For i = 1 To 50
                    binReader.ReadBoolean()
                Next

                ' The block up to the matching End If is read only when the version string from the
                ' header is not "Res". A file whose marker is "Res" ends after the reserved slots,
                ' and every setting below keeps its current value.
                If Not dateiversion = "Res" Then


                    ' Twenty-four strings, one per article slot, in slot order.
                    My.Settings.ME1 = binReader.ReadString()
                    My.Settings.ME2 = binReader.ReadString
                    My.Settings.ME3 = binReader.ReadString
                    My.Settings.ME4 = binReader.ReadString
                    My.Settings.ME5 = binReader.ReadString
                    My.Settings.ME6 = binReader.ReadString
                    My.Settings.ME7 = binReader.ReadString
                    My.Settings.ME8 = binReader.ReadString
                    My.Settings.ME9 = binReader.ReadString
                    My.Settings.ME10 = binReader.ReadString
                    My.Settings.ME11 = binReader.ReadString
                    My.Settings.ME12 = binReader.ReadString
                    My.Settings.ME13 = binReader.ReadString
                    My.Settings.ME14 = binReader.ReadString
                    My.Settings.ME15 = binReader.ReadString
                    My.Settings.ME16 = binReader.ReadString
                    My.Settings.ME17 = binReader.ReadString
                    My.Settings.ME18 = binReader.ReadString
                    My.Settings.ME19 = binReader.ReadString
                    My.Settings.ME20 = binReader.ReadString
                    My.Settings.ME21 = binReader.ReadString
                    My.Settings.ME22 = binReader.ReadString
                    My.Settings.ME23 = binReader.ReadString
                    My.Settings.ME24 = binReader.ReadString


                    ' Only the names of five fonts are read here; their sizes and colours come
                    ' later in the stream and their style flags after that, so the fonts can only
                    ' be built once all three parts are read.
                    Dim StrAbsenderName As String = binReader.ReadString
                    Dim SizeAbsenderName As Single

                    Dim StrAbsenderNameKlein As String = binReader.ReadString
                    Dim SizeAbsenderNameKlein As Single

                    Dim StrDatum As String = binReader.ReadString
                    Dim SizeDatum As Single

                    Dim StrKonto As String = binReader.ReadString
                    Dim SizeKonto As Single

                    Dim StrFontName As String = binReader.ReadString
                    Dim sizeName As Single

                    ' Only the two file names are stored here; the image data itself follows at
                    ' the end of the block as length-prefixed byte arrays.
                    My.Settings.MusterFile = binReader.ReadString
                    My.Settings.HintergrundFile = binReader.ReadString

                    My.Settings.AdrAnrede = binReader.ReadString
                    ' In these five address fields the text "Res" is treated as an empty
                    ' placeholder and turned into an empty string, so it never appears as a real
                    ' value.
                    If My.Settings.AdrAnrede = "Res" Then
                        My.Settings.AdrAnrede = ""
                    End If
                    My.Settings.AdrVorname = binReader.ReadString
                    If My.Settings.AdrVorname = "Res" Then
                        My.Settings.AdrVorname = ""
                    End If

                    My.Settings.AdrPLZ = binReader.ReadString
                    If My.Settings.AdrPLZ = "Res" Then
                        My.Settings.AdrPLZ = ""
                    End If

                    My.Settings.AdrKategorie = binReader.ReadString
                    If My.Settings.AdrKategorie = "Res" Then
                        My.Settings.AdrKategorie = ""
                    End If

                    My.Settings.AdrLand = binReader.ReadString
                    If My.Settings.AdrLand = "Res" Then
                        My.Settings.AdrLand = ""
                    End If


                    My.Settings.MusterFarbverschiebung = binReader.ReadSingle
                    My.Settings.HintergrundArt = binReader.ReadSingle
                    My.Settings.HintergrundFarbüberlaufRichtung = binReader.ReadSingle

                    ' This colour is stored as a Single and rounded implicitly to Integer before
                    ' Color.FromArgb; unlike the colours below, it has no zero check, so it is
                    ' always applied.
                    Farbe = binReader.ReadSingle()
                    My.Settings.HintergrundFarbüberlauf = Color.FromArgb(Farbe)

                    Farbe = binReader.ReadInt32()
                    ' A stored 0 leaves the current setting untouched instead of applying
                    ' Color.FromArgb(0), which would be fully transparent black.
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbe = Color.FromArgb(Farbe)
                    End If

                    Farbe = binReader.ReadInt32()
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeArtikel = Color.FromArgb(Farbe)
                    End If

                    Farbe = binReader.ReadInt32()
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeArtikelüberschrift = Color.FromArgb(Farbe)
                    End If

                    Farbe = binReader.ReadInt32()
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeRechnung = Color.FromArgb(Farbe)
                    End If

                    ' Each of the five extended fonts contributes a size followed by its colour,
                    ' both stored as Single; the size is kept for building the font further down.
                    SizeAbsenderName = binReader.ReadSingle()
                    Farbe = binReader.ReadSingle()
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeAbsender = Color.FromArgb(Farbe)
                    End If

                    SizeAbsenderNameKlein = binReader.ReadSingle
                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeAbsenderKlein = Color.FromArgb(Farbe)
                    End If

                    SizeDatum = binReader.ReadSingle
                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeDatum = Color.FromArgb(Farbe)
                    End If

                    SizeKonto = binReader.ReadSingle
                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeKonto = Color.FromArgb(Farbe)
                    End If

                    sizeName = binReader.ReadSingle
                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.FontFarbeName = Color.FromArgb(Farbe)
                    End If

                    ' Musterart and the gradient direction are stored as Single and assigned as
                    ' they are; the two pattern colours use the same zero-means-keep rule as the
                    ' font colours.
                    My.Settings.Musterart = binReader.ReadSingle
                    My.Settings.MusterFarbüberlaufRichtung = binReader.ReadSingle
                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.Musterfarbe = Color.FromArgb(Farbe)
                    End If

                    Farbe = binReader.ReadSingle
                    If Not Farbe = 0 Then
                        My.Settings.MusterFarbüberlauf = Color.FromArgb(Farbe)
                    End If

                    My.Settings.SeiteRandText = binReader.ReadSingle
                    My.Settings.BildPositionLeft = binReader.ReadSingle
                    My.Settings.BildPositionTop = binReader.ReadSingle


                    bold = binReader.ReadBoolean
                    kursiv = binReader.ReadBoolean
                    unterstrichen = binReader.ReadBoolean
                    durchgestrichen = binReader.ReadBoolean

                    ' The underline and strikeout flags are read only to advance the stream and
                    ' then cleared, so these five extended fonts can only come out regular, bold,
                    ' italic or bold italic.
                    unterstrichen = False
                    durchgestrichen = False

                    Style = FontStyle.Regular

                    If bold Then Style += FontStyle.Bold
                    If kursiv Then Style += FontStyle.Italic
                    If durchgestrichen Then Style += FontStyle.Strikeout
                    If unterstrichen Then Style += FontStyle.Underline

                    ' A size of 0 or less keeps the existing font, which also prevents the
                    ' ArgumentException the Font constructor throws for such sizes.
                    If SizeAbsenderName > 0 Then
                        My.Settings.FontAbsender = New Font(StrAbsenderName, SizeAbsenderName, Style)
                    End If

                    bold = binReader.ReadBoolean
                    kursiv = binReader.ReadBoolean
                    unterstrichen = binReader.ReadBoolean
                    durchgestrichen = binReader.ReadBoolean

                    unterstrichen = False
                    durchgestrichen = False

                    Style = FontStyle.Regular

                    If bold Then Style += FontStyle.Bold
                    If kursiv Then Style += FontStyle.Italic
                    If durchgestrichen Then Style += FontStyle.Strikeout
                    If unterstrichen Then Style += FontStyle.Underline

                    If SizeAbsenderNameKlein > 0 Then
                        My.Settings.FontAbsenderKlein = New Font(StrAbsenderNameKlein, SizeAbsenderNameKlein, Style)
                    End If

                    bold = binReader.ReadBoolean
                    kursiv = binReader.ReadBoolean
                    unterstrichen = binReader.ReadBoolean
                    durchgestrichen = binReader.ReadBoolean

                    unterstrichen = False
                    durchgestrichen = False

                    Style = FontStyle.Regular

                    If bold Then Style += FontStyle.Bold
                    If kursiv Then Style += FontStyle.Italic
                    If durchgestrichen Then Style += FontStyle.Strikeout
                    If unterstrichen Then Style += FontStyle.Underline

                    If SizeDatum > 0 Then
                        ' When present, this replaces the FontDatum already set from the fixed
                        ' part of the file.
                        My.Settings.FontDatum = New Font(StrDatum, SizeDatum, Style)
                    End If


                    bold = binReader.ReadBoolean
                    kursiv = binReader.ReadBoolean
                    unterstrichen = binReader.ReadBoolean
                    durchgestrichen = binReader.ReadBoolean

                    unterstrichen = False
                    durchgestrichen = False

                    Style = FontStyle.Regular

                    If bold Then Style += FontStyle.Bold
                    If kursiv Then Style += FontStyle.Italic
                    If durchgestrichen Then Style += FontStyle.Strikeout
                    If unterstrichen Then Style += FontStyle.Underline

                    If SizeKonto > 0 Then
                        My.Settings.FontKonto = New Font(StrKonto, SizeKonto, Style)
                    End If

                    bold = binReader.ReadBoolean
                    kursiv = binReader.ReadBoolean
                    unterstrichen = binReader.ReadBoolean
                    durchgestrichen = binReader.ReadBoolean

                    unterstrichen = False
                    durchgestrichen = False

                    Style = FontStyle.Regular

                    If bold Then Style += FontStyle.Bold
                    If kursiv Then Style += FontStyle.Italic
                    If durchgestrichen Then Style += FontStyle.Strikeout
                    If unterstrichen Then Style += FontStyle.Underline

                    If sizeName > 0 Then
                        My.Settings.FontName = New Font(StrFontName, sizeName, Style)
                    End If

                    My.Settings.LinieAbsender = binReader.ReadBoolean()

                    My.Settings.BildPositionManuell = binReader.ReadBoolean

                    ' Each image is an Int32 byte count followed by that many bytes. The image is
                    ' cleared first, so a count of 0 leaves the invoice with no image rather than
                    ' the previous one.
                    Dim lenBild As Integer = binReader.ReadInt32()

                    prg.Bild = Nothing
                    If lenBild > 0 Then
                        ' ReadBytes returns fewer bytes than asked for if the stream ends early,
                        ' and an empty array is skipped; an incomplete array goes to
                        ' Image.FromStream, which then throws into the Catch block.
                        Dim b() As Byte = binReader.ReadBytes(lenBild)
                        If b.Length > 0 Then
                            ' ms is not disposed: an image created with Image.FromStream needs its
                            ' stream to stay open for as long as the image is used.
                            Dim ms As New MemoryStream(b)
                            prg.Bild = Image.FromStream(ms)
                        End If
                    End If

                    ' Same length-prefixed layout as the first image; a zero count clears the
                    ' pattern image.
                    Dim lenBildMuster As Integer = binReader.ReadInt32()
                    prg.BildMuster = Nothing
                    If lenBildMuster > 0 Then
                        Dim b() As Byte = binReader.ReadBytes(lenBildMuster)
                        If b.Length > 0 Then
                            Dim ms As New MemoryStream(b)
                            prg.BildMuster = Image.FromStream(ms)
                        End If
                    End If

                    ' Same layout again; this is the last item read, so any data after it in the
                    ' file is ignored.
                    Dim lenBildHintergrund As Integer = binReader.ReadInt32()
                    prg.BildHintergrund = Nothing
                    If lenBildHintergrund > 0 Then
                        Dim b() As Byte = binReader.ReadBytes(lenBildHintergrund)
                        If b.Length > 0 Then
                            Dim ms As New MemoryStream(b)
                            prg.BildHintergrund = Image.FromStream(ms)
                        End If
                    End If


                End If

                ' The stream is closed on the success path here and in the Catch block on failure.
                fs.Close()
                ' TrackBar.Value throws ArgumentOutOfRangeException for values outside Minimum to
                ' Maximum, so an out-of-range setting ends in the Catch block after the file is
                ' already closed.
                TrackBarFarbverschiebung.Value = My.Settings.MusterFarbverschiebung
                ' Brightness is kept as a Single and scaled by 10 for the track bar, e.g. 0.5
                ' becomes position 5.
                TrackBarHelligkeit.Value = My.Settings.MusterHelligkeit * 10
                TrackBarTransparenz.Value = My.Settings.MusterTransparenz

            Catch ex As Exception
                ' Any failure lands here, such as a truncated file ending in EndOfStreamException
                ' or a bad font. Settings read before the failure stay changed and are not rolled
                ' back. The file is closed.
                If fs IsNot Nothing Then fs.Close()
                ' Only the exception text is shown; the method carries on with the refresh steps
                ' below.
                MessageBox.Show(ex.Message)
            End Try

            ' These calls sit outside the Try, so they run after both a full and a partial load
            ' and show whatever state the settings ended up in.
            setComboMwstInit()
            Me.Refresh()
            ' Both pattern panels are invalidated explicitly so they repaint from the newly loaded
            ' pattern settings and images.
            PanelMusterBild.Invalidate()
            PanelMusterSchnitt.Invalidate()
            prg.createVisitenkarte()
        End If


    End Sub


End Class
