Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Dateeneingabe"

    ''' <summary>
    ''' Füllen der Textboxen der Artikeldaten der ersten freien Zeile mit den Daten aus der Artikelliste
    ''' </summary>
    Private Sub ArtikelFüllen()
        ' Only the first entry of SelectedRows is read, so with several rows selected the others
        ' are ignored. With no row selected, the method returns without touching any line item.
        If DataGridViewArtikel.SelectedRows.Count > 0 Then
            ' A row counts as free only when its article text box is exactly empty. Quantity,
            ' unit, price and VAT are not checked, so a row that holds a price but no name gets
            ' overwritten. A row whose name is only spaces counts as taken. The ElseIf chain fills
            ' at most one row per call, scanning from row 1 to row 24, so a gap left by clearing
            ' an earlier row is filled before any later row.
            If TextBoxArtikel1.Text = "" Then
                ' The name is written first, and a filled name is what marks the row as taken. If
                ' a later cast or assignment in this block throws, the row keeps the new name
                ' while the fields not yet written keep their old values, and the next call moves
                ' on to the following row. If cell 1 holds an empty string, the row still counts
                ' as free and the next pick lands in the same row again.
                TextBoxArtikel1.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' Cells 2 and 4 must hold values that convert to Decimal, and a DBNull cell makes
                ' CType throw InvalidCastException. The converted value must lie between the
                ' control's Minimum and Maximum, or setting Value throws
                ' ArgumentOutOfRangeException. For example, a quantity of 1000 fails on a control
                ' whose Maximum is 999. Assigning a different value raises ValueChanged on that
                ' control.
                NumericUpDownAnzahl1.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ' The unit from cell 3 only sets the combo box's Text and plays no part in
                ' deciding whether the row is free. A cell holding Nothing leaves the text empty,
                ' while a DBNull cell makes the String conversion throw InvalidCastException after
                ' the name and quantity are already written.
                ComboBoxEinheit1.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                ' The price is copied as a unit price, and nothing here multiplies it by the
                ' quantity. FormDrucken forms the line total itself as quantity times price, so
                ' for example 3 × 12.50 prints as 37.50.
                NumericUpDownPreis1.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                ' This maps the article's VAT code in cell 5 to a list position. Code 2 selects
                ' index 1, code 0 selects index 2, and every other value selects index 0. Each
                ' ComboBoxMwSt must therefore hold at least three items in that order, or setting
                ' SelectedIndex throws ArgumentOutOfRangeException. Comparing the Object cell
                ' value with an integer is late-bound and compiles only with Option Strict Off.
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ' Setting SelectedIndex raises SelectedIndexChanged on this combo box when the
                    ' index actually changes.
                    ComboBoxMwSt1.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ' Under late binding a cell holding Nothing compares unequal to 2 but equal to
                    ' 0. An article with an empty VAT cell therefore lands here with index 2,
                    ' which FormDrucken.Satz turns into 0 %, rather than on the first rate.
                    ComboBoxMwSt1.SelectedIndex = 2
                Else
                    ' Any code other than 2 or 0 falls back to index 0, so an unexpected code in
                    ' the article list is shown as the first VAT rate instead of causing an error.
                    ComboBoxMwSt1.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel2.Text = "" Then
                ' Rows 2 to 24 repeat the row 1 block with their own numbered controls. A change
                ' to the column layout or the VAT mapping has to be made in all 24 blocks alike.
                TextBoxArtikel2.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' The quantity is taken from the list as it stands and is not set to 1, so an
                ' article stored with quantity 0 enters the row with quantity 0.
                NumericUpDownAnzahl2.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit2.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                ' A NumericUpDown whose Minimum is 0 rejects negative values, so an article priced
                ' at -5.00 throws here unless that control's Minimum is below zero.
                NumericUpDownPreis2.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                ' FormDrucken.Satz reads the same three positions: index 0 gives My.Settings.MwSt,
                ' index 1 gives MwSt2, and any other index gives 0 %. A list code of 2 therefore
                ' becomes the second rate here, and a code of 1 the first.
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt2.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt2.SelectedIndex = 2
                Else
                    ComboBoxMwSt2.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel3.Text = "" Then
                ' Setting Text from code is not limited by the text box's MaxLength, which only
                ' restricts typing, so a long article name is copied whole.
                TextBoxArtikel3.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' If cell 2 holds a string rather than a number, the conversion parses it with the
                ' current culture, so that culture's decimal separator decides how a value such as
                ' "2,5" is read.
                NumericUpDownAnzahl3.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit3.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis3.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                ' The late-bound comparison converts between types, so a cell holding the Decimal
                ' 2.0 or the string "2" also counts as code 2 and selects index 1.
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt3.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt3.SelectedIndex = 2
                Else
                    ComboBoxMwSt3.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel4.Text = "" Then
                ' Example: on an empty form the first three picks fill rows 1, 2 and 3. The fourth
                ' pick reaches this block because it is the first whose name box is still empty.
                TextBoxArtikel4.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl4.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit4.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis4.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt4.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt4.SelectedIndex = 2
                Else
                    ComboBoxMwSt4.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel5.Text = "" Then
                ' Cells are addressed by column index, and cell 0 is never read. Cells(i) follows
                ' the order of the column collection, not the order the user sees after dragging a
                ' column, which changes only DisplayIndex.
                TextBoxArtikel5.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl5.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit5.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis5.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt5.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt5.SelectedIndex = 2
                Else
                    ComboBoxMwSt5.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel6.Text = "" Then
                ' SelectedRows lists only rows selected as whole rows. If the grid is in a cell
                ' selection mode, SelectedRows stays empty even with a cell highlighted, and the
                ' outer check skips all 24 blocks.
                TextBoxArtikel6.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl6.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit6.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis6.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt6.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt6.SelectedIndex = 2
                Else
                    ComboBoxMwSt6.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel7.Text = "" Then
                TextBoxArtikel7.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' No Try surrounds these blocks, so an exception from any conversion or Value
                ' setter ends ArtikelFüllen at that statement and passes on to whatever called it.
                NumericUpDownAnzahl7.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit7.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis7.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt7.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt7.SelectedIndex = 2
                Else
                    ComboBoxMwSt7.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel8.Text = "" Then
                ' Assigning the name raises TextChanged on the text box when the text changes.
                ' That happens before the row's quantity, unit, price and VAT are set, so a
                ' handler of that event still sees the row's old values.
                TextBoxArtikel8.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl8.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit8.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis8.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt8.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt8.SelectedIndex = 2
                Else
                    ComboBoxMwSt8.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel9.Text = "" Then
                ' Only the name box decides. A row whose name was typed by hand counts as taken
                ' even if its quantity and price are still unset, so a pick skips it and goes on
                ' to the next row.
                TextBoxArtikel9.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl9.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit9.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis9.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt9.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt9.SelectedIndex = 2
                Else
                    ComboBoxMwSt9.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel10.Text = "" Then
                TextBoxArtikel10.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl10.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit10.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis10.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt10.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt10.SelectedIndex = 2
                Else
                    ' A list code of 1 also reaches this Else and selects index 0, exactly as an
                    ' unknown code such as 7 would, so the two cannot be told apart afterwards.
                    ComboBoxMwSt10.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel11.Text = "" Then
                TextBoxArtikel11.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl11.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit11.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis11.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt11.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt11.SelectedIndex = 2
                Else
                    ComboBoxMwSt11.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel12.Text = "" Then
                ' If cell 1 holds a number rather than text, the String conversion formats it with
                ' the current culture, so a value of 12.5 becomes "12,5" under a German culture.
                TextBoxArtikel12.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl12.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit12.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis12.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt12.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt12.SelectedIndex = 2
                Else
                    ComboBoxMwSt12.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel13.Text = "" Then
                ' Nothing here clears the grid's selection. Calling the method twice with the same
                ' row selected adds the same article twice, for example to rows 13 and 14 with
                ' identical data.
                TextBoxArtikel13.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl13.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit13.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis13.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt13.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt13.SelectedIndex = 2
                Else
                    ComboBoxMwSt13.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel14.Text = "" Then
                TextBoxArtikel14.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl14.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit14.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis14.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                ' Example of the VAT mapping: list codes 0, 1, 2 and 5 select indexes 2, 0, 1 and
                ' 0.
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt14.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt14.SelectedIndex = 2
                Else
                    ComboBoxMwSt14.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel15.Text = "" Then
                TextBoxArtikel15.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl15.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit15.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis15.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt15.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt15.SelectedIndex = 2
                Else
                    ComboBoxMwSt15.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel16.Text = "" Then
                TextBoxArtikel16.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl16.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit16.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis16.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt16.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt16.SelectedIndex = 2
                Else
                    ComboBoxMwSt16.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel17.Text = "" Then
                TextBoxArtikel17.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' A quantity cell holding Nothing, as opposed to DBNull, converts to 0 without an
                ' error, so such an article enters the row with quantity 0.
                NumericUpDownAnzahl17.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit17.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis17.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt17.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt17.SelectedIndex = 2
                Else
                    ComboBoxMwSt17.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel18.Text = "" Then
                TextBoxArtikel18.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' CType to Decimal accepts Integer, Double and Decimal cells alike; for example, a
                ' Double 0.1 becomes the Decimal 0.1.
                NumericUpDownAnzahl18.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit18.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis18.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt18.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt18.SelectedIndex = 2
                Else
                    ComboBoxMwSt18.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel19.Text = "" Then
                ' A value still being typed in the grid's edit box is not part of the cell's Value
                ' until the edit is committed, so a pick made during an edit copies the value the
                ' cell held before.
                TextBoxArtikel19.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl19.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ' Setting the unit raises TextChanged on the combo box only when the text actually
                ' changes.
                ComboBoxEinheit19.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis19.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt19.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt19.SelectedIndex = 2
                Else
                    ComboBoxMwSt19.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel20.Text = "" Then
                ' CType to String works on any cell type, so a name cell holding a Date or a
                ' Boolean is written as its text form, such as "True", rather than failing.
                TextBoxArtikel20.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl20.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit20.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis20.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt20.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt20.SelectedIndex = 2
                Else
                    ComboBoxMwSt20.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel21.Text = "" Then
                ' Example: with rows 1 to 20 and 22 to 24 filled and row 21 empty, the pick fills
                ' row 21 and leaves every other row unchanged.
                TextBoxArtikel21.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl21.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit21.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis21.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt21.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt21.SelectedIndex = 2
                Else
                    ComboBoxMwSt21.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel22.Text = "" Then
                ' This block is entered only while box 22 is empty, so the assignment never
                ' replaces an existing name.
                TextBoxArtikel22.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl22.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ' When the unit matches an entry in the combo box's list, setting Text also makes
                ' that entry the selected item.
                ComboBoxEinheit22.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis22.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt22.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt22.SelectedIndex = 2
                Else
                    ComboBoxMwSt22.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel23.Text = "" Then
                ' If cell 1 holds DBNull, the name conversion throws before anything in the row is
                ' written, so the row stays free and unchanged.
                TextBoxArtikel23.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                NumericUpDownAnzahl23.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit23.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis23.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt23.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt23.SelectedIndex = 2
                Else
                    ComboBoxMwSt23.SelectedIndex = 0
                End If
            ElseIf TextBoxArtikel24.Text = "" Then
                ' Row 24 is the last row. When all 24 article boxes are already filled, the
                ' selection is dropped without a message and no row changes.
                TextBoxArtikel24.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(1).Value, String)
                ' The 24 rows match the loops over nr from 1 to 24 in FormDrucken, so a 25th row
                ' would need changes there as well as a new block here.
                NumericUpDownAnzahl24.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(2).Value, Decimal)
                ComboBoxEinheit24.Text = CType(DataGridViewArtikel.SelectedRows(0).Cells(3).Value, String)
                NumericUpDownPreis24.Value = CType(DataGridViewArtikel.SelectedRows(0).Cells(4).Value, Decimal)
                ' Cell 5 is read a second time for the ElseIf test only when the first test fails,
                ' so a code of 2 is read once and any other code twice.
                If DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 2 Then
                    ComboBoxMwSt24.SelectedIndex = 1
                ElseIf DataGridViewArtikel.SelectedRows(0).Cells(5).Value = 0 Then
                    ComboBoxMwSt24.SelectedIndex = 2
                Else
                    ComboBoxMwSt24.SelectedIndex = 0
                End If
            End If
        End If
    End Sub

#End Region


End Class
