Imports System.Drawing.Printing

''' <summary>
''' Druck und Vorschau der Rechnung auf dem gestalteten Briefbogen, in Millimetern.
''' </summary>
Public Class FormDrucken

    ' Summen des letzten Drucks: netto, MwSt je Satz, brutto
    Public Netto As Decimal
    Public Brutto As Decimal
    ''' <summary>
    ''' Rechnen refills Netto, Brutto and this map at BeginPrint, and zeichneRechnung reads them for
    ''' the summary block. The map goes from a rate in percent to its tax amount, and because it is
    ''' sorted, the summary lists the rates in ascending order.
    ''' </summary>
    Public MwStJeSatz As New SortedDictionary(Of Decimal, Decimal)

    ''' <summary>
    ''' Seiteneinstellungen, die Vorschau und Druck teilen: Papier Breite x Höhe mm, keine Ränder.
    ''' </summary>
    Public Sub setParameter()
        Try
            With PrintDocument1.DefaultPageSettings
                ' Paper size is given in hundredths of an inch: mm / 25.4 × 100. A 210 × 297 mm
                ' sheet gives 826.77 and 1169.29, which CInt rounds to 827 and 1169.
                .PaperSize = New PaperSize("Briefbogen", CInt(My.Settings.Breite / 25.4 * 100), CInt(My.Settings.Höhe / 25.4 * 100))
                .Margins = New Margins(0, 0, 0, 0)
                .Landscape = False
            End With
        Catch ex As Exception
            ' Ohne Drucker bleiben die Standardwerte.
        End Try
    End Sub

    Private Sub ButtonDrucken_Click(sender As Object, e As EventArgs) Handles ButtonDrucken.Click
        setParameter()
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            Try
                ' Die Vorschau lässt unter Mono ihren PreviewPrintController am Dokument zurück
                PrintDocument1.PrintController = New PrintControllerWithStatusDialog(New StandardPrintController)
                ' Print raises BeginPrint, which runs Rechnen, then raises PrintPage once per page
                ' until HasMorePages is False, and then EndPrint.
                PrintDocument1.Print()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub ButtonVorschau_Click(sender As Object, e As EventArgs) Handles ButtonVorschau.Click
        ' The flag is set before the dialog renders, so preview pages are drawn without the
        ' DruckAusgleich offsets. EndPrint clears it again once the preview has been rendered.
        prg.vorschau = True
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub ButtonSchließen_Click(sender As Object, e As EventArgs) Handles ButtonSchließen.Click
        Me.Close()
    End Sub

    Private Sub PrintDocument1_EndPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.EndPrint
        prg.vorschau = False
        ' Resetting Artikelstart to 0 lets the next print or preview start at row 1. Without this,
        ' a second run would start after row 24 and find no rows at all.
        prg.Artikelstart = 0
    End Sub

    ''' <summary>
    ''' MwSt-Satz einer Zeile: Index 0 MwSt, 1 MwSt2, 2 ohne (wie setComboMwstInit).
    ''' </summary>
    Private Function Satz(ByVal index As Integer) As Decimal
        Select Case index
            Case 0 : Return My.Settings.MwSt
            Case 1 : Return My.Settings.MwSt2
            Case Else : Return 0
        End Select
    End Function

    Private Function Wert(ByVal name As String, ByVal nr As Integer) As Object
        ' The setting name is the stem plus the row number; for example "ArtPreis" and 3 give
        ' "ArtPreis3". A name that My.Settings does not define makes the indexer throw
        ' SettingsPropertyNotFoundException.
        Return My.Settings(name & nr)
    End Function

    ''' <summary>
    ''' Rechnet die Summen aller gefüllten Zeilen: Preise netto bei Nettopreis, sonst brutto mit enthaltener MwSt.
    ''' </summary>
    Private Sub Rechnen() Handles PrintDocument1.BeginPrint
        Dim summe As New SortedDictionary(Of Decimal, Decimal)
        For nr As Integer = 1 To 24
            ' Only rows with a non-empty Art text count, and their amounts are added up per rate
            ' before any tax is computed. Example: 2 × 10.00 and 1 × 5.00 at the same rate give
            ' one sum of 25.00.
            If CStr(Wert("Art", nr)) <> "" Then
                Dim s As Decimal = Satz(CInt(Wert("Mw", nr)))
                If Not summe.ContainsKey(s) Then summe(s) = 0
                summe(s) += CDec(Wert("ArtAnzahl", nr)) * CDec(Wert("ArtPreis", nr))
            End If
        Next
        MwStJeSatz.Clear()
        Netto = 0 : Brutto = 0
        For Each paar In summe
            Dim steuer As Decimal
            If My.Settings.Nettopreis Then
                ' With net prices the tax goes on top, rounded once per rate on the summed amount
                ' and not per row. Example: 25.00 at 19 % gives 4.75, so Netto is 25.00 and Brutto
                ' is 29.75.
                steuer = Math.Round(paar.Value * paar.Key / 100, 2, MidpointRounding.AwayFromZero)
                Netto += paar.Value
                Brutto += paar.Value + steuer
            Else
                ' With gross prices the tax is the share contained in the sum. Example: 119.00 at
                ' 19 % gives 119 × 19 / 119 = 19.00. Another: 10.00 at 7 % gives 0.654…, rounded
                ' to 0.65, so Netto is 9.35.
                steuer = Math.Round(paar.Value * paar.Key / (100 + paar.Key), 2, MidpointRounding.AwayFromZero)
                Brutto += paar.Value
                Netto += paar.Value - steuer
            End If
            ' A zero rate still counts toward Netto and Brutto but gets no MwSt line of its own.
            If paar.Key <> 0 Then MwStJeSatz(paar.Key) = steuer
        Next
    End Sub

    ''' <summary>
    ''' Eine Seite der Rechnung: Briefkopf, Empfänger, Titel, Rechnungsdaten, Positionen ab prg.Artikelstart,
    ''' auf der letzten Seite die Summen und die Bemerkung.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim s = My.Settings
        ' Die Seite entsteht wie die Vorschau als Bild in mm (Monos Druckgrafik zeichnet keinen Text mit
        ' Transformation) und wird in 1/100 Zoll auf die Druckseite gesetzt.
        Const dpi As Single = 200
        ' At 200 dpi a 210 × 297 mm page becomes a bitmap of 1654 × 2339 pixels, since 210 / 25.4
        ' × 200 = 1653.5… and 297 / 25.4 × 200 = 2338.6….
        Using seite As New Bitmap(CInt(s.Breite / 25.4F * dpi), CInt(s.Höhe / 25.4F * dpi)), g As Graphics = Graphics.FromImage(seite)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            ' After this scale one drawing unit is one millimetre, so zeichneRechnung and the
            ' helpers it calls all work in mm.
            g.ScaleTransform(dpi / 25.4F, dpi / 25.4F)
            zeichneRechnung(g, e)
            ' The printer offsets apply only to real printing; the preview draws at 0, 0.
            Dim dx As Single = If(prg.vorschau, 0, s.DruckAusgleichX), dy As Single = If(prg.vorschau, 0, s.DruckAusgleichY)
            ' With PageUnit Display the printer graphics counts in hundredths of an inch, so the
            ' bitmap is stretched to the paper size in those units, for example 210 mm to 826.77.
            e.Graphics.PageUnit = GraphicsUnit.Display
            e.Graphics.DrawImage(seite, dx / 25.4F * 100, dy / 25.4F * 100, s.Breite / 25.4F * 100, s.Höhe / 25.4F * 100)
        End Using
    End Sub

    Private Sub zeichneRechnung(ByVal g As Graphics, ByVal e As PrintPageEventArgs)
        Dim s = My.Settings
        prg.zeichneSeite(g)

        Dim x1 As Single = s.SeiteRandLinks + s.SeiteRandText
        Dim x2 As Single = s.Breite - s.SeiteRandRechts - s.SeiteRandText
        Dim y As Single

        ' Empfänger im Anschriftfeld, unter der Absenderzeile
        y = Programm.AdressfeldOben + 6
        For Each t In New String() {s.AdrAnrede, s.AdrFirma, (s.AdrVorname & " " & s.AdrName).Trim, s.AdrPosition,
                                    If(s.AdrPostfach <> "", "Postfach " & s.AdrPostfach, s.AdrStraße), (s.AdrPLZ & " " & s.AdrOrt).Trim, s.AdrLand}
            prg.Zeile(g, t, s.FontAdresse, s.FontAdresseFarbe, 1, x1, x1 + 85, y)
        Next

        ' Rechnungsdaten rechts neben dem Anschriftfeld
        y = Programm.AdressfeldOben + 6
        ' The data block starts 70 mm left of the right text edge, but never closer than 90 mm to
        ' the left edge. Example: x1 = 25 and x2 = 190 give xd = Max(115, 120) = 120.
        Dim xd As Single = Math.Max(x1 + 90, x2 - 70)
        prg.Zeile(g, "Rechnungsnummer: " & s.ReNummer, s.FontDatum, s.FontFarbeDatum, 1, xd, x2, y)
        prg.Zeile(g, "Datum: " & s.ReDatum, s.FontDatum, s.FontFarbeDatum, 1, xd, x2, y)
        If s.ReLieferdatum <> "" Then prg.Zeile(g, "Lieferdatum: " & s.ReLieferdatum, s.FontDatum, s.FontFarbeDatum, 1, xd, x2, y)
        If s.ReKundennummer <> "" Then prg.Zeile(g, "Kundennummer: " & s.ReKundennummer, s.FontDatum, s.FontFarbeDatum, 1, xd, x2, y)

        ' Titel: Rechnung, bei Zahlungserinnerung und Mahnungen deren Text
        y = Programm.AdressfeldOben + Programm.AdressfeldHöhe + 8
        Dim titel As String = "Rechnung"
        ' Only status indexes 2 to 5 replace the title with the combo text. Any other index,
        ' including -1 for no selection, prints "Rechnung".
        If FormMain.ComboBoxStatus.SelectedIndex >= 2 And FormMain.ComboBoxStatus.SelectedIndex <= 5 Then titel = FormMain.ComboBoxStatus.Text
        prg.Zeile(g, titel, s.FontRechnung, s.FontFarbeRechnung, 1, x1, x2, y)
        y += 4

        ' Spalten: Pos, Text, Menge, Einheit, Einzelpreis, MwSt, Gesamt
        Dim sp() As Single = {x1, x1 + 10, x2 - 90, x2 - 72, x2 - 55, x2 - 35, x2 - 22, x2}
        ' unten leaves room above the bottom margin for four lines in FontKonto plus 10 mm; the
        ' shareware note is drawn 2 mm below it.
        Dim unten As Single = s.Höhe - s.SeiteRandUnten - s.SeiteRandText - 4 * prg.Zeilenhöhe(s.FontKonto) - 10
        Zeilenkopf(g, sp, y)

        Dim zeile As Single = prg.Zeilenhöhe(s.FontArtikel)
        Dim nr As Integer = prg.Artikelstart + 1
        Do While nr <= 24
            If CStr(Wert("Art", nr)) <> "" Then
                ' The loop stops at the first filled row that would cross unten, and nr still
                ' points at that row, so Artikelstart = nr − 1 makes the next page resume there.
                ' Example: rows 1–15 fit and row 16 does not, so Artikelstart becomes 15 and the
                ' next page starts with row 16.
                If y + zeile > unten Then Exit Do
                Dim anzahl As Decimal = CDec(Wert("ArtAnzahl", nr)), preis As Decimal = CDec(Wert("ArtPreis", nr))
                Dim texte() As String = {nr.ToString, CStr(Wert("Art", nr)), anzahl.ToString("0.##"), CStr(Wert("ME", nr)),
                                         preis.ToString("N2"), Satz(CInt(Wert("Mw", nr))).ToString("0.#") & " %", (anzahl * preis).ToString("N2")}
                Spalten(g, sp, texte, s.FontArtikel, s.FontFarbeArtikel, y)
            End If
            nr += 1
        Loop
        prg.Artikelstart = nr - 1

        ' Summen nur auf der letzten Seite, wenn sie noch passen
        Dim summenHöhe As Single = zeile * (MwStJeSatz.Count + 4)
        ' Another page follows if rows remain or if the summary no longer fits. In the second case
        ' the next page starts with Artikelstart 24, finds no rows left and draws the summary.
        If nr <= 24 OrElse y + summenHöhe > unten Then
            e.HasMorePages = True
        Else
            Using stift As New Pen(s.FontFarbeArtikel, 0.2F)
                g.DrawLine(stift, sp(4), y + 1, x2, y + 1)
            End Using
            y += 2
            Dim gesamt As String = If(s.Nettopreis, "Gesamtbetrag", "Gesamtbetrag (inkl. MwSt)")
            Summe(g, sp, "Nettobetrag", Netto, y)
            For Each paar In MwStJeSatz
                Summe(g, sp, "MwSt " & paar.Key.ToString("0.#") & " %", paar.Value, y)
            Next
            Summe(g, sp, gesamt, Brutto, y)
            y += zeile
            prg.Zeile(g, s.Bemerkung, s.FontArtikel, s.FontFarbeArtikel, 1, x1, x2, y)
            e.HasMorePages = False
        End If

        ' Sharewarehinweis auf jeder Seite
        If Not prg.vollversion Then
            Dim yh As Single = unten + 2
            prg.Zeile(g, "Erstellt mit der Sharewareversion von " & My.Application.Info.ProductName, New Font("Arial", 9, FontStyle.Bold), Color.Red, 3, x1, x2, yh)
        End If
    End Sub

    Private Sub Zeilenkopf(ByVal g As Graphics, ByVal sp() As Single, ByRef y As Single)
        Spalten(g, sp, New String() {"Pos", "Bezeichnung", "Menge", "Einheit", "Einzelpreis", "MwSt", "Gesamt"}, My.Settings.FontArtikelÜberschrift, My.Settings.FontFarbeArtikelüberschrift, y)
        Using stift As New Pen(My.Settings.FontFarbeArtikelüberschrift, 0.2F)
            g.DrawLine(stift, sp(0), y, sp(7), y)
        End Using
        y += 1
    End Sub

    ''' <summary>
    ''' Eine Tabellenzeile; Zahlen (Spalten 2, 4, 5, 6) rechtsbündig.
    ''' </summary>
    Private Sub Spalten(ByVal g As Graphics, ByVal sp() As Single, ByVal texte() As String, ByVal f As Font, ByVal farbe As Color, ByRef y As Single)
        Dim yNeu As Single = y
        For i As Integer = 0 To 6
            Dim yi As Single = y
            ' Columns 2, 4, 5 and 6 use alignment 2 across their full width; the others use
            ' alignment 1 and start 1 mm in. Every column starts from the same y, and yNeu keeps
            ' the largest y that any column leaves.
            If i = 2 Or i >= 4 Then
                prg.Zeile(g, texte(i), f, farbe, 2, sp(i), sp(i + 1), yi)
            Else
                prg.Zeile(g, texte(i), f, farbe, 1, sp(i) + 1, sp(i + 1), yi)
            End If
            yNeu = Math.Max(yNeu, yi)
        Next
        y = yNeu
    End Sub

    Private Sub Summe(ByVal g As Graphics, ByVal sp() As Single, ByVal text As String, ByVal betrag As Decimal, ByRef y As Single)
        Dim y2 As Single = y
        ' The label spans from Menge to MwSt and uses its own copy y2, so only the amount in the
        ' Gesamt column moves y.
        prg.Zeile(g, text, My.Settings.FontArtikel, My.Settings.FontFarbeArtikel, 2, sp(2), sp(6), y2)
        prg.Zeile(g, betrag.ToString("N2"), My.Settings.FontArtikel, My.Settings.FontFarbeArtikel, 2, sp(6), sp(7), y)
    End Sub

End Class
