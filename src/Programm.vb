Imports System.IO
Imports System.Net
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

''' <summary>
''' Zustand und Zeichenroutinen des Briefkopfs. Die Seite wird in Millimetern gezeichnet (zeichneSeite),
''' für die Vorschau in BmpBack/BmpText, für den Druck direkt auf die Druckergrafik.
''' </summary>
Partial Public Class Programm

    ''' <summary>
    ''' Pattern thumbnails from ladeMuster: index 0 is the drawn "no pattern" tile, and index i
    ''' matches file number i.
    ''' </summary>
    Public Muster() As Image
    ''' <summary>
    ''' Seven cut thumbnails from erzeugeSchnitte; index i shows the area SchnittPfad(i) fills, and
    ''' index 0 is blank.
    ''' </summary>
    Public Schnitt() As Image
    ''' <summary>
    ''' The logo drawn by zeichneBriefkopf; it is Nothing when no readable file is set.
    ''' </summary>
    Public Bild As Image
    ''' <summary>
    ''' The user's own pattern image, used when Musterart is 3.
    ''' </summary>
    Public BildMuster As Image
    ''' <summary>
    ''' Stretched over the whole page when HintergrundArt is 2.
    ''' </summary>
    Public BildHintergrund As Image
    ''' <summary>
    ''' BmpBack holds only the background at preview scale; BmpText is a copy of it with pattern and
    ''' letterhead added, rebuilt on every createVisitenkarte.
    ''' </summary>
    Public BmpBack As Bitmap
    Public BmpText As Bitmap
    ''' <summary>
    ''' Ends with the directory separator (set in init), so file names are appended by plain
    ''' concatenation.
    ''' </summary>
    Public PfadMuster As String = ""
    ''' <summary>
    ''' Pixels per millimetre at 96 dpi: 96 / 25.4 ≈ 3.78.
    ''' </summary>
    Public mmX As Single = 96 / 25.4F
    Public mmY As Single = 96 / 25.4F
    ''' <summary>
    ''' Preview mode read by createBitmaps: 0 whole page, 1 top part, 2 bottom part.
    ''' </summary>
    Public ansicht As Integer
    Public vorschau As Boolean
    Public Artikelstart As Integer
    Public SelectedAdresse As Integer
    Public vollversion As Boolean

    ' Pixel je mm und senkrechter Versatz (Pixel) der Vorschau
    Private Skalierung As Single = 1
    ''' <summary>
    ''' Both values are set only by createBitmaps and applied by VorschauGrafik, so BmpBack and
    ''' BmpText share one mapping from mm to pixels.
    ''' </summary>
    Private Versatz As Single

    ' Anschriftfeld nach DIN 5008 (Form B), in mm
    Public Const AdressfeldOben As Single = 45
    Public Const AdressfeldHöhe As Single = 45

#Region "Bilder laden"
    ''' <summary>
    ''' Returns Nothing for an empty path, a missing file or a file that cannot be opened as an
    ''' image; callers test for Nothing before drawing.
    ''' </summary>
    Public Function ladeBild(ByVal datei As String) As Image
        Try
            If datei <> "" AndAlso File.Exists(datei) Then Return New Bitmap(datei)
        Catch
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Index 0 ist "kein Muster", Index i ist SF_MusterKlein{i:0000}.jpg, solange die Dateien lückenlos sind.
    ''' </summary>
    Public Sub ladeMuster()
        Dim liste As New List(Of Image)
        ' The 50 x 50 "no pattern" tile: white with a red diagonal.
        Dim leer As New Bitmap(50, 50)
        Using g As Graphics = Graphics.FromImage(leer)
            g.Clear(Color.White)
            g.DrawLine(Pens.Red, 0, 49, 49, 0)
        End Using
        liste.Add(leer)
        Dim i As Integer = 1
        ' The loop stops at the first missing number, so a gap hides every later file; files 0001,
        ' 0002 and 0004 give entries 0 to 2 only.
        Do While File.Exists(PfadMuster & "SF_MusterKlein" & i.ToString("0000") & ".jpg")
            Try
                liste.Add(New Bitmap(PfadMuster & "SF_MusterKlein" & i.ToString("0000") & ".jpg"))
            Catch
                ' Ein unlesbares Vorschaubild bekommt wie beim Download ein leeres Bild
                liste.Add(New Bitmap(50, 50))
            End Try
            i += 1
        Loop
        Muster = liste.ToArray()
    End Sub

    ''' <summary>
    ''' Bilder der Schnitte, aus denselben Flächen wie der Briefkopf gezeichnet; Index 0 kein Schnitt.
    ''' </summary>
    Public Sub erzeugeSchnitte()
        ' ReDim (6) makes seven slots, 0 to 6: the six cases of SchnittPfad plus none.
        ReDim Schnitt(6)
        For i As Integer = 0 To 6
            Dim b As New Bitmap(70, 50)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(Color.White)
                ' Scales a 210 x 297 mm page into the 70 x 50 pixel tile, so the same mm path used
                ' on the letter draws in miniature.
                g.ScaleTransform(70 / 210.0F, 50 / 297.0F)
                If i > 0 Then g.FillPath(Brushes.SteelBlue, SchnittPfad(i, 210, 297))
                ' The transform is reset before the border so the border is drawn in pixels; 69
                ' and 49 keep its right and bottom edges inside the 70 x 50 bitmap.
                g.ResetTransform()
                g.DrawRectangle(Pens.Gray, 0, 0, 69, 49)
            End Using
            Schnitt(i) = b
        Next
    End Sub

    ''' <summary>
    ''' Die Fläche der Seite, die das Muster füllt: 1 Band oben, 2 Band links, 3 Ecke oben links,
    ''' 4 oben und unten, 5 Band unten, 6 oben und links.
    ''' </summary>
    Public Function SchnittPfad(ByVal nr As Integer, ByVal b As Single, ByVal h As Single) As GraphicsPath
        ' Every area is a fraction of page width b and height h, so the same numbers serve the
        ' tiles and the real page; case 1 on 210 x 297 mm is a 35.64 mm band. Any other nr returns
        ' an empty path.
        Dim p As New GraphicsPath
        Select Case nr
            Case 1 : p.AddRectangle(New RectangleF(0, 0, b, h * 0.12F))
            Case 2 : p.AddRectangle(New RectangleF(0, 0, b * 0.1F, h))
            Case 3 : p.AddPolygon(New PointF() {New PointF(0, 0), New PointF(b * 0.6F, 0), New PointF(0, h * 0.3F)})
            Case 4
                p.AddRectangle(New RectangleF(0, 0, b, h * 0.1F))
                p.AddRectangle(New RectangleF(0, h * 0.94F, b, h * 0.06F))
            Case 5 : p.AddRectangle(New RectangleF(0, h * 0.9F, b, h * 0.1F))
            Case 6
                p.AddRectangle(New RectangleF(0, 0, b, h * 0.1F))
                ' The left strip starts below the top band. Overlapping rectangles in one path
                ' would leave the overlap unfilled under the default alternate fill mode, both in
                ' FillPath and as a clip.
                p.AddRectangle(New RectangleF(0, h * 0.1F, b * 0.08F, h * 0.9F))
        End Select
        Return p
    End Function
#End Region

#Region "Vorschau"
    ''' <summary>
    ''' BmpBack: die Seite (Breite x Höhe mm) mit Hintergrund im Maßstab, den PictureBox1 und ansicht verlangen
    ''' (0 ganze Seite, 1 oberer Teil, 2 unterer Teil).
    ''' </summary>
    Public Sub createBitmaps()
        ' The preview size follows FormMain.PictureBox1, less a 10-pixel margin and never under 50
        ' pixels.
        Dim box As PictureBox = FormMain.PictureBox1
        Dim b As Single = My.Settings.Breite, h As Single = My.Settings.Höhe
        Dim w As Integer = Math.Max(box.Width - 10, 50), hh As Integer = Math.Max(box.Height - 10, 50)
        If ansicht = 0 Then
            ' For the whole page, the smaller ratio keeps the page inside the box. A 610 x 800 box
            ' with a 210 x 297 page gives w 600 and hh 790, and ratios 2.857 and 2.660. That
            ' yields 2.660 px/mm and a 559 x 790 bitmap.
            Skalierung = Math.Min(w / b, hh / h)
        Else
            ' Parts 1 and 2 fill the width instead; with the numbers above, 2.857 px/mm makes the
            ' page 848.6 px high, taller than the 790 px box.
            Skalierung = w / b
        End If
        ' The bitmap is cut to the box height and kept at least 1 pixel high, since a Bitmap
        ' cannot be empty.
        Dim höhePx As Integer = Math.Max(1, CInt(Math.Min(h * Skalierung, hh)))
        Versatz = 0
        ' For the bottom part, the negative offset moves the page up so its lower edge meets the
        ' bitmap's lower edge: 790 − 848.6 = −58.6 px. Modes 0 and 1 keep offset 0 and show the
        ' page from the top.
        If ansicht = 2 Then Versatz = höhePx - h * Skalierung
        BmpBack = New Bitmap(Math.Max(1, CInt(b * Skalierung)), höhePx)
        Using g As Graphics = VorschauGrafik(BmpBack)
            zeichneHintergrund(g)
        End Using
    End Sub

    ''' <summary>
    ''' The translation is added before the scale, so Versatz stays in pixels while all later
    ''' drawing is in mm.
    ''' </summary>
    Private Function VorschauGrafik(ByVal bmp As Bitmap) As Graphics
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
        g.TranslateTransform(0, Versatz)
        g.ScaleTransform(Skalierung, Skalierung)
        Return g
    End Function

    ''' <summary>
    ''' BmpText: BmpBack mit Muster und Briefkopf; danach wird die Vorschau neu gezeichnet.
    ''' </summary>
    Public Sub createVisitenkarte()
        ' Builds the background only if none exists yet; after a size or view change createBitmaps
        ' must run again, because this method reuses the stored BmpBack.
        If BmpBack Is Nothing Then createBitmaps()
        ' Copying BmpBack means the background is drawn once per size, and only pattern and text
        ' are redrawn on each change.
        BmpText = New Bitmap(BmpBack)
        Using g As Graphics = VorschauGrafik(BmpText)
            zeichneBriefkopf(g)
        End Using
        ' Requests a repaint of the preview box.
        FormMain.PictureBox1.Invalidate()
    End Sub
#End Region

#Region "Seite in mm zeichnen"
    ''' <summary>
    ''' Die ganze Briefseite in mm auf g (Vorschau oder Drucker).
    ''' </summary>
    Public Sub zeichneSeite(ByVal g As Graphics)
        ' Same order as the preview: background first, then pattern and letterhead on top. g must
        ' already map one unit to one mm.
        zeichneHintergrund(g)
        zeichneBriefkopf(g)
    End Sub

    Public Sub zeichneHintergrund(ByVal g As Graphics)
        Dim seite As New RectangleF(0, 0, My.Settings.Breite, My.Settings.Höhe)
        ' 1 is a gradient from Hintergrundfarbe to HintergrundFarbüberlauf in the stored
        ' direction, and 2 is a white page with the background image stretched over it. Any other
        ' value gives a solid colour.
        Select Case My.Settings.HintergrundArt
            Case 1
                Using br As New LinearGradientBrush(seite, My.Settings.Hintergrundfarbe, My.Settings.HintergrundFarbüberlauf, CType(My.Settings.HintergrundFarbüberlaufRichtung, LinearGradientMode))
                    g.FillRectangle(br, seite)
                End Using
            Case 2
                g.FillRectangle(Brushes.White, seite)
                ' Without a loaded image the page stays white.
                If BildHintergrund IsNot Nothing Then g.DrawImage(BildHintergrund, seite)
            Case Else
                Using br As New SolidBrush(My.Settings.Hintergrundfarbe)
                    g.FillRectangle(br, seite)
                End Using
        End Select
    End Sub

    ''' <summary>
    ''' Schrift in Weltkoordinaten (mm), damit Vorschau und Druck gleich groß schreiben.
    ''' </summary>
    Public Function mmSchrift(ByVal f As Font) As Font
        ' Converts points to mm (1 pt = 25.4/72 mm) in World units, so the font follows the
        ' graphics transform; 12 pt gives a 4.23 mm font in both preview and print.
        Return New Font(f.FontFamily, f.SizeInPoints * 25.4F / 72, f.Style, GraphicsUnit.World)
    End Function

    ''' <summary>
    ''' Helligkeit (Faktor), Transparenz (1 = deckend bis 251) und Farbverschiebung (Drehung des Farbtons).
    ''' </summary>
    Private Function Farbmatrix() As Single()()
        Dim hell As Single = My.Settings.MusterHelligkeit
        ' MusterFarbverschiebung 1 to 251 maps to a hue turn from 0 to one full circle: 1 gives 0,
        ' and 126 gives 125/250 · 2π = π, a half turn. Values below 1 count as 1.
        Dim winkel As Double = (Math.Max(1, My.Settings.MusterFarbverschiebung) - 1) / 250 * 2 * Math.PI
        Dim c As Single = CSng(Math.Cos(winkel)), s As Single = CSng(Math.Sin(winkel))
        ' Farbtondrehung um die Graue Achse
        Dim r() As Single = {0.213F + c * 0.787F - s * 0.213F, 0.213F - c * 0.213F + s * 0.143F, 0.213F - c * 0.213F - s * 0.787F}
        ' Each array is the row of one input channel. With shift 1 (c = 1, s = 0) the three rows
        ' become 1 0 0, 0 1 0 and 0 0 1, so colours pass unchanged.
        Dim gr() As Single = {0.715F - c * 0.715F - s * 0.715F, 0.715F + c * 0.285F + s * 0.14F, 0.715F - c * 0.715F + s * 0.715F}
        Dim bl() As Single = {0.072F - c * 0.072F + s * 0.928F, 0.072F - c * 0.072F - s * 0.283F, 0.072F + c * 0.928F + s * 0.072F}
        ' MusterTransparenz 1 gives alpha 1 (opaque) and 251 gives 5/255 ≈ 0.02; the clamp keeps 0
        ' and larger values within 0 to 1.
        Dim alpha As Single = Math.Max(0, Math.Min(1, (256 - My.Settings.MusterTransparenz) / 255))
        ' Rows 0 to 2 mix red, green and blue, scaled by MusterHelligkeit. Row 3 scales alpha, and
        ' the last row adds no offset.
        Return New Single()() {
            New Single() {r(0) * hell, r(1) * hell, r(2) * hell, 0, 0},
            New Single() {gr(0) * hell, gr(1) * hell, gr(2) * hell, 0, 0},
            New Single() {bl(0) * hell, bl(1) * hell, bl(2) * hell, 0, 0},
            New Single() {0, 0, 0, alpha, 0},
            New Single() {0, 0, 0, 0, 1}}
    End Function

    ''' <summary>
    ''' Applies the same matrix as the pattern images to a single colour, so solid and gradient
    ''' patterns follow brightness, hue and transparency like image patterns.
    ''' </summary>
    Private Function Anpassen(ByVal farbe As Color) As Color
        Dim m()() As Single = Farbmatrix()
        Dim v() As Single = {farbe.R / 255.0F, farbe.G / 255.0F, farbe.B / 255.0F, farbe.A / 255.0F}
        Dim ergebnis(3) As Integer
        For j As Integer = 0 To 3
            Dim summe As Single = 0
            For i As Integer = 0 To 3
                ' Row vector times matrix: output channel j sums each input channel i times
                ' m(i)(j). The offset row is left out because it is all zero.
                summe += v(i) * m(i)(j)
            Next
            ' Scales back to 0 to 255 with clamping, since a brightness above 1 can push a channel
            ' past 255.
            ergebnis(j) = CInt(Math.Max(0, Math.Min(255, summe * 255)))
        Next
        ' ergebnis holds R, G, B, A in that order, while FromArgb takes alpha first.
        Return Color.FromArgb(ergebnis(3), ergebnis(0), ergebnis(1), ergebnis(2))
    End Function

    Private Sub zeichneMuster(ByVal g As Graphics, ByVal b As Single, ByVal h As Single)
        ' MusterSchnitt 0 means no pattern area, so nothing is drawn.
        If My.Settings.MusterSchnitt <= 0 Then Exit Sub
        Dim pfad As GraphicsPath = SchnittPfad(My.Settings.MusterSchnitt, b, h)
        ' The current clip is kept and restored at the end, so the pattern's clip never limits the
        ' text drawn afterwards.
        Dim alt As Region = g.Clip
        g.SetClip(pfad, CombineMode.Intersect)
        If My.Settings.MusterrandAktiv Then
            Dim r As Single = My.Settings.Musterrand
            ' With the margin active, the pattern is cut further to the page minus Musterrand on
            ' every side; 5 mm on 210 x 297 leaves 200 x 287 mm.
            g.SetClip(New RectangleF(r, r, b - 2 * r, h - 2 * r), CombineMode.Intersect)
        End If
        ' Images and gradients are laid over the bounding box of the area, and the clip then trims
        ' them to its shape.
        Dim fläche As RectangleF = pfad.GetBounds()
        Select Case My.Settings.Musterart
            Case 0
                ' Full-size pattern files are named SF_Muster plus four digits, beside the
                ' SF_MusterKlein thumbnails. MusterBild 0 or a missing file draws nothing.
                Dim datei As String = PfadMuster & "SF_Muster" & My.Settings.MusterBild.ToString("0000") & ".jpg"
                If My.Settings.MusterBild > 0 AndAlso File.Exists(datei) Then
                    ' The file is loaded on every draw and disposed right after.
                    Using bild As New Bitmap(datei)
                        zeichneMusterbild(g, bild, fläche)
                    End Using
                End If
            Case 1
                Using br As New SolidBrush(Anpassen(My.Settings.Musterfarbe))
                    g.FillPath(br, pfad)
                End Using
            Case 2
                ' Both gradient colours go through Anpassen, as the solid colour does in case 1.
                Using br As New LinearGradientBrush(fläche, Anpassen(My.Settings.Musterfarbe), Anpassen(My.Settings.MusterFarbüberlauf), CType(My.Settings.MusterFarbüberlaufRichtung, LinearGradientMode))
                    g.FillPath(br, pfad)
                End Using
            Case 3
                If BildMuster IsNot Nothing Then zeichneMusterbild(g, BildMuster, fläche)
        End Select
        g.Clip = alt
    End Sub

    ''' <summary>
    ''' Bild in das Zielrechteck (mm); ein Bildpunkt wird über die Transformation skaliert.
    ''' </summary>
    Private Sub zeichneBild(ByVal g As Graphics, ByVal bild As Image, ByVal ziel As RectangleF, ByVal attr As ImageAttributes)
        ' Saves the graphics state so the temporary translation and scale do not leak to the
        ' caller.
        Dim zustand As GraphicsState = g.Save()
        g.TranslateTransform(ziel.X, ziel.Y)
        ' One source pixel becomes ziel.Width / bild.Width mm; a 400 px wide logo drawn 40 mm wide
        ' gives 0.1 mm per pixel.
        g.ScaleTransform(ziel.Width / bild.Width, ziel.Height / bild.Height)
        ' Source and destination are both the image's own pixel rectangle; the transform above
        ' does the sizing, and this overload takes the ImageAttributes.
        g.DrawImage(bild, New Rectangle(0, 0, bild.Width, bild.Height), 0, 0, bild.Width, bild.Height, GraphicsUnit.Pixel, attr)
        g.Restore(zustand)
    End Sub

    Private Sub zeichneMusterbild(ByVal g As Graphics, ByVal bild As Image, ByVal ziel As RectangleF)
        Using attr As New ImageAttributes
            ' A new matrix is built on each call, so the current brightness, hue and transparency
            ' settings apply.
            attr.SetColorMatrix(New ColorMatrix(Farbmatrix()))
            zeichneBild(g, bild, ziel, attr)
        End Using
    End Sub

    ''' <summary>
    ''' Eine Textzeile bei y mit Ausrichtung 1 links, 2 rechts, 3 zentriert zwischen x1 und x2; y rückt weiter.
    ''' </summary>
    Public Sub Zeile(ByVal g As Graphics, ByVal text As String, ByVal f As Font, ByVal farbe As Color, ByVal ausrichtung As Integer, ByVal x1 As Single, ByVal x2 As Single, ByRef y As Single)
        ' Text that is Nothing or blank draws nothing and leaves y unchanged, so missing fields
        ' leave no gap.
        If text Is Nothing OrElse text.Trim = "" Then Exit Sub
        Using schrift As Font = mmSchrift(f), br As New SolidBrush(farbe), sf As New StringFormat
            Select Case ausrichtung
                Case 2 : sf.Alignment = StringAlignment.Far
                Case 3 : sf.Alignment = StringAlignment.Center
                Case Else : sf.Alignment = StringAlignment.Near
            End Select
            ' The height comes from the unconverted font, so it is in mm whatever unit the
            ' graphics uses.
            Dim hoehe As Single = Zeilenhöhe(f)
            ' The layout box is 20% taller than the step y takes to the next line.
            g.DrawString(text, schrift, br, New RectangleF(x1, y, x2 - x1, hoehe * 1.2F), sf)
            ' y is ByRef, so consecutive calls stack lines downward.
            y += hoehe
        End Using
    End Sub

    ''' <summary>
    ''' Zeilenabstand einer Schrift in mm, unabhängig von der Einheit der Grafik.
    ''' </summary>
    Public Function Zeilenhöhe(ByVal f As Font) As Single
        ' Converts the point size to mm, then multiplies by the family's line spacing over its em
        ' height. 10 pt is 3.53 mm, so a spacing of 1.15 em gives a 4.06 mm step.
        Return f.SizeInPoints * 25.4F / 72 * f.FontFamily.GetLineSpacing(f.Style) / f.FontFamily.GetEmHeight(f.Style)
    End Function

    Private Function Verbinden(ByVal trenner As String, ParamArray teile() As String) As String
        ' Parts that are Nothing or blank are dropped before joining, so separators never double.
        ' "Tel. 1", "" and "Mobil 2" give "Tel. 1   Mobil 2", and all-blank parts give an empty
        ' string.
        Return String.Join(trenner, Array.FindAll(teile, Function(t) t IsNot Nothing AndAlso t.Trim <> ""))
    End Function

    ''' <summary>
    ''' Kleine Absenderzeile über dem Anschriftfeld.
    ''' </summary>
    Public Function Absenderzeile() As String
        With My.Settings
            ' Firma replaces Name when set. An empty Firma, Name "A", an empty Straße and Ort "B"
            ' give "A · B".
            Return Verbinden(" · ", If(.Firma <> "", .Firma, .Name), .Straße, .Ort)
        End With
    End Function

    ''' <summary>
    ''' Muster, Absender oben, Absenderzeile, Bank- und Steuerzeilen unten, Linien, Faltmarken, Logo.
    ''' </summary>
    Public Sub zeichneBriefkopf(ByVal g As Graphics)
        Dim s = My.Settings
        Dim b As Single = s.Breite, h As Single = s.Höhe
        ' The pattern is drawn first, so logo and text lie on top of it.
        zeichneMuster(g, b, h)
        ' All positions are in mm from the top left corner; x1 and x2 bound the text between the
        ' side margins, each widened by SeiteRandText.
        Dim x1 As Single = s.SeiteRandLinks + s.SeiteRandText
        Dim x2 As Single = b - s.SeiteRandRechts - s.SeiteRandText
        Dim y As Single = s.SeiteRandOben + s.SeiteRandText

        ' Logo
        If Bild IsNot Nothing Then
            ' The logo is Bildgröße mm wide and keeps the image's aspect ratio; Bildgröße 40 with
            ' a 400 x 200 image gives 40 x 20 mm.
            Dim bw As Single = s.Bildgröße, bh As Single = s.Bildgröße * Bild.Height / Bild.Width
            ' Textausrichtung 1 sets the text left (see Zeile), so the logo goes to the right
            ' edge; otherwise it starts at x1. Its top is the first text line's y.
            Dim bx As Single = If(s.Textausrichtung = 1, x2 - bw, x1), by As Single = y
            ' A manual position replaces both coordinates, also in mm.
            If s.BildPositionManuell Then bx = s.BildPositionLeft : by = s.BildPositionTop
            Using attr As New ImageAttributes
                ' Pixels whose channels all lie between 245 and 255 become transparent, so a
                ' near-white logo background disappears.
                If s.BildTransparent Then attr.SetColorKey(Color.FromArgb(245, 245, 245), Color.White)
                zeichneBild(g, Bild, New RectangleF(bx, by, bw, bh), attr)
            End Using
        End If

        ' Absender oben
        Zeile(g, s.Firma, s.FontName, s.FontFarbeName, s.Textausrichtung, x1, x2, y)
        Zeile(g, s.Name, s.FontName, s.FontFarbeName, s.Textausrichtung, x1, x2, y)
        Zeile(g, s.Zusatz, s.FontName, s.FontFarbeName, s.Textausrichtung, x1, x2, y)
        Zeile(g, s.Straße, s.FontAbsender, s.FontFarbeAbsender, s.Textausrichtung, x1, x2, y)
        Zeile(g, s.Ort, s.FontAbsender, s.FontFarbeAbsender, s.Textausrichtung, x1, x2, y)
        ' Phone, fax and mobile get their labels only when set, and Verbinden drops the empty
        ' ones.
        Zeile(g, Verbinden("   ", If(s.Telefon <> "", "Tel. " & s.Telefon, ""), If(s.Fax <> "", "Fax " & s.Fax, ""), If(s.Mobil <> "", "Mobil " & s.Mobil, "")), s.FontAbsender, s.FontFarbeAbsender, s.Textausrichtung, x1, x2, y)
        Zeile(g, Verbinden("   ", s.Mail, s.Homepage), s.FontAbsender, s.FontFarbeAbsender, s.Textausrichtung, x1, x2, y)
        ' Rules use the name colour and are 0.3 mm thick, because the page is drawn in mm.
        Using stift As New Pen(s.FontFarbeName, 0.3F)
            ' The top rule sits 1 mm below the last sender line, since y already includes every
            ' line drawn above.
            If s.LinieOben Then g.DrawLine(stift, x1, y + 1, x2, y + 1)

            ' Absenderzeile über dem Anschriftfeld
            Dim ya As Single = AdressfeldOben
            ' ya starts at AdressfeldOben (45 mm), so the small sender line sits at the top of the
            ' address field. Zeile then moves ya down one line, which places the optional rule
            ' just under the text.
            Zeile(g, Absenderzeile(), s.FontAbsenderKlein, s.FontFarbeAbsenderKlein, 1, x1, x1 + 85, ya)
            ' 85 mm is the width given to the sender line and to its rule.
            If s.LinieAbsender Then g.DrawLine(stift, x1, ya + 0.5F, x1 + 85, ya + 0.5F)

            ' Bank- und Steuerzeilen am Fuß, von unten nach oben
            Dim zeilen As New List(Of String)
            ' Each label appears only with its value.
            zeilen.Add(Verbinden("   ", s.Bankverbindung, If(s.Kontonummer <> "", "Konto " & s.Kontonummer, ""), If(s.Bankleitzahl <> "", "BLZ " & s.Bankleitzahl, "")))
            zeilen.Add(Verbinden("   ", If(s.Iban <> "", "IBAN " & s.Iban, ""), If(s.Swift <> "", "BIC " & s.Swift, "")))
            zeilen.Add(Verbinden("   ", If(s.Steuernummer <> "", "Steuernr. " & s.Steuernummer, ""), If(s.UId <> "", "USt-IdNr. " & s.UId, ""), s.Sonstiges1))
            ' Empty footer lines are removed so the block stays packed at the bottom.
            zeilen.RemoveAll(Function(t) t = "")
            ' The start y makes the last line end at the bottom margin plus SeiteRandText. With h
            ' 297, margins 10 and 5 and two 3.5 mm lines: 297 − 10 − 5 − 7 = 275 mm.
            Dim yu As Single = h - s.SeiteRandUnten - s.SeiteRandText - zeilen.Count * Zeilenhöhe(s.FontKonto)
            ' The bottom rule goes 1 mm above the footer block; with no footer lines it sits just
            ' above the margin.
            If s.LinieUnten Then g.DrawLine(stift, x1, yu - 1, x2, yu - 1)
            For Each t In zeilen
                Zeile(g, t, s.FontKonto, s.FontFarbeKonto, s.TextausrichtungUnten, x1, x2, yu)
            Next
        End Using

        ' Faltmarken und Lochmarke
        If s.Schnittmarken Then
            Using stift As New Pen(Color.Gray, 0.2F)
                ' The fold marks are fixed at 105 and 210 mm from the top and are 5 mm long,
                ' whatever Höhe is set.
                g.DrawLine(stift, 0, 105, 5, 105)
                g.DrawLine(stift, 0, 210, 5, 210)
                ' The 7 mm hole mark follows the page middle, h / 2.
                g.DrawLine(stift, 0, h / 2, 7, h / 2)
            End Using
        End If
    End Sub
#End Region

#Region "Glastitel"
    ''' <summary>
    ''' Glänzender Titelbalken der Panels mit Beschriftung.
    ''' </summary>
    Public Sub paintGlastitel(ByVal g As Graphics, ByVal size As Size, ByVal text As String)
        ' Nothing is drawn for a zero-size panel, because LinearGradientBrush rejects empty
        ' rectangles.
        If size.Width <= 0 OrElse size.Height <= 0 Then Exit Sub
        ' The upper half gets the lighter gradient. With height 25, integer division gives 12 px
        ' on top and 13 below, and Math.Max keeps each half at least 1 px for the brushes.
        Dim oben As New Rectangle(0, 0, size.Width, Math.Max(1, size.Height \ 2))
        Dim unten As New Rectangle(0, oben.Height, size.Width, Math.Max(1, size.Height - oben.Height))
        Using b1 As New LinearGradientBrush(oben, Color.FromArgb(120, 150, 190), Color.FromArgb(80, 110, 160), LinearGradientMode.Vertical),
              b2 As New LinearGradientBrush(unten, Color.FromArgb(50, 80, 130), Color.FromArgb(70, 100, 150), LinearGradientMode.Vertical),
              f As New Font("Arial", 10, FontStyle.Bold), sf As New StringFormat
            g.FillRectangle(b1, oben)
            g.FillRectangle(b2, unten)
            sf.LineAlignment = StringAlignment.Center
            ' The text starts 8 px from the left and is centred vertically.
            g.DrawString(text, f, Brushes.White, New RectangleF(8, 0, size.Width - 8, size.Height), sf)
        End Using
    End Sub
#End Region

#Region "Hersteller"
    ''' <summary>
    ''' Fragt den Server des Herstellers nach der neuesten Version und, bei gesetzter Rechnungsnummer,
    ''' ob bezahlt ist. True, wenn UpdateVorhanden neuer als Programmversion ist.
    ''' </summary>
    Public Function GetUpdate() As Boolean
        ' The base query carries the escaped product name and current version; each request
        ' appends the page it asks for.
        Dim basis As String = "http://www.vendor.example/steuerung.aspx?programm=" & Uri.EscapeDataString(My.Application.Info.ProductName) & "&version=" & Uri.EscapeDataString(My.Settings.Programmversion)
        Try
            ' Any network or server failure throws from Abfrage and ends in the Catch, which
            ' returns False.
            My.Settings.UpdateVorhanden = Abfrage(basis & "&seite=version")
            If setting.Rechnungsnummer <> "" Then
                ' Asked only when an invoice number is stored; any reply other than exactly "paid"
                ' after trimming sets NichtGezahlt.
                My.Settings.NichtGezahlt = Abfrage(basis & "&seite=bezahlt&rechnungsnummer=" & Uri.EscapeDataString(setting.Rechnungsnummer)) <> "paid"
            End If
        Catch
            ' If the first request succeeds and the second fails, UpdateVorhanden keeps the new
            ' value while the result is False.
            Return False
        End Try
        Return Neuer(My.Settings.UpdateVorhanden, My.Settings.Programmversion)
    End Function

    ''' <summary>
    ''' True, wenn Version a neuer als b ist, Teil für Teil: "1.10" ist neuer als "1.9". Was keine
    ''' Version wie "1.9" ist, wird als Zahl verglichen.
    ''' </summary>
    Public Function Neuer(ByVal a As String, ByVal b As String) As Boolean
        Dim x As Version = Nothing, y As Version = Nothing
        ' And evaluates both parses; only when both succeed are the Version objects compared part
        ' by part, so "1.10" is newer than "1.9" because 10 > 9.
        If Version.TryParse(a, x) And Version.TryParse(b, y) Then Return x > y
        ' Otherwise Val takes the leading number. "2" is not a Version, which needs at least two
        ' parts, so against "1.9" the test is 2 > 1.9 and returns True; an empty reply counts as
        ' 0.
        Return Val(a) > Val(b)
    End Function

    Private Function Abfrage(ByVal url As String) As String
        Dim anfrage As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        ' Allows three seconds each for the response and for reading, so the check cannot block
        ' the program for long.
        anfrage.Timeout = 3000
        anfrage.ReadWriteTimeout = 3000
        Using antwort As WebResponse = anfrage.GetResponse(), leser As New StreamReader(antwort.GetResponseStream())
            ' The whole body, trimmed, is the answer; the response and the reader are disposed on
            ' return.
            Return leser.ReadToEnd().Trim()
        End Using
    End Function

    ''' <summary>
    ''' Was die Freischaltung im laufenden Programm ändert.
    ''' </summary>
    Public Sub freischalten()
        ' Changes only the running session; the stored activation data is not touched here.
        vollversion = True
        FormMain.ButtonBestellen.Visible = False
        FormMain.BestellenToolStripMenuItem.Visible = False
        FormMain.FreischaltenToolStripMenuItem.Visible = False
        FormMain.Text = My.Application.Info.ProductName & "  V " & My.Settings.Programmversion
    End Sub
#End Region

End Class
