Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.NumericUpDownAnzahl18.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl18.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl18.Name = "NumericUpDownAnzahl18"
        Me.NumericUpDownAnzahl18.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl18.TabIndex = 55
        Me.NumericUpDownAnzahl18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl18.Value = My.MySettings.Default.ArtAnzahl18
        '
        'TextBoxArtikel18
        '
        Me.TextBoxArtikel18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel18.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel18.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel18.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel18.Location = New System.Drawing.Point(43, 910)
        Me.TextBoxArtikel18.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel18.Multiline = True
        Me.TextBoxArtikel18.Name = "TextBoxArtikel18"
        Me.TextBoxArtikel18.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel18.TabIndex = 54
        Me.TextBoxArtikel18.Text = My.MySettings.Default.Art18
        '
        'NumericUpDownPreis17
        '
        Me.NumericUpDownPreis17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis17.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis17", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis17.DecimalPlaces = 2
        Me.NumericUpDownPreis17.Location = New System.Drawing.Point(516, 861)
        Me.NumericUpDownPreis17.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis17.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis17.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis17.Name = "NumericUpDownPreis17"
        Me.NumericUpDownPreis17.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis17.TabIndex = 53
        Me.NumericUpDownPreis17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis17.Value = My.MySettings.Default.ArtPreis17
        '
        'NumericUpDownAnzahl17
        '
        Me.NumericUpDownAnzahl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl17.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl17", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl17.DecimalPlaces = 2
        Me.NumericUpDownAnzahl17.Location = New System.Drawing.Point(172, 861)
        Me.NumericUpDownAnzahl17.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl17.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl17.Name = "NumericUpDownAnzahl17"
        Me.NumericUpDownAnzahl17.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl17.TabIndex = 52
        Me.NumericUpDownAnzahl17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl17.Value = My.MySettings.Default.ArtAnzahl17
        '
        'TextBoxArtikel17
        '
        Me.TextBoxArtikel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel17.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel17.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel17.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art17", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel17.Location = New System.Drawing.Point(43, 860)
        Me.TextBoxArtikel17.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel17.Multiline = True
        Me.TextBoxArtikel17.Name = "TextBoxArtikel17"
        Me.TextBoxArtikel17.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel17.TabIndex = 51
        Me.TextBoxArtikel17.Text = My.MySettings.Default.Art17
        '
        'NumericUpDownPreis16
        '
        Me.NumericUpDownPreis16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis16.DecimalPlaces = 2
        Me.NumericUpDownPreis16.Location = New System.Drawing.Point(516, 811)
        Me.NumericUpDownPreis16.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis16.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis16.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis16.Name = "NumericUpDownPreis16"
        Me.NumericUpDownPreis16.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis16.TabIndex = 50
        Me.NumericUpDownPreis16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis16.Value = My.MySettings.Default.ArtPreis16
        '
        'NumericUpDownAnzahl16
        '
        Me.NumericUpDownAnzahl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl16.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl16.DecimalPlaces = 2
        Me.NumericUpDownAnzahl16.Location = New System.Drawing.Point(172, 811)
        Me.NumericUpDownAnzahl16.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl16.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl16.Name = "NumericUpDownAnzahl16"
        Me.NumericUpDownAnzahl16.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl16.TabIndex = 49
        Me.NumericUpDownAnzahl16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl16.Value = My.MySettings.Default.ArtAnzahl16
        '
        'TextBoxArtikel16
        '
        Me.TextBoxArtikel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel16.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel16.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel16.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel16.Location = New System.Drawing.Point(43, 810)
        Me.TextBoxArtikel16.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel16.Multiline = True
        Me.TextBoxArtikel16.Name = "TextBoxArtikel16"
        Me.TextBoxArtikel16.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel16.TabIndex = 48
        Me.TextBoxArtikel16.Text = My.MySettings.Default.Art16
        '
        'NumericUpDownPreis15
        '
        Me.NumericUpDownPreis15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis15.DecimalPlaces = 2
        Me.NumericUpDownPreis15.Location = New System.Drawing.Point(516, 760)
        Me.NumericUpDownPreis15.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis15.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis15.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis15.Name = "NumericUpDownPreis15"
        Me.NumericUpDownPreis15.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis15.TabIndex = 47
        Me.NumericUpDownPreis15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis15.Value = My.MySettings.Default.ArtPreis15
        '
        'NumericUpDownAnzahl15
        '
        Me.NumericUpDownAnzahl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl15.DecimalPlaces = 2
        Me.NumericUpDownAnzahl15.Location = New System.Drawing.Point(172, 760)
        Me.NumericUpDownAnzahl15.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl15.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl15.Name = "NumericUpDownAnzahl15"
        Me.NumericUpDownAnzahl15.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl15.TabIndex = 46
        Me.NumericUpDownAnzahl15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl15.Value = My.MySettings.Default.ArtAnzahl15
        '
        'TextBoxArtikel15
        '
        Me.TextBoxArtikel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel15.Location = New System.Drawing.Point(43, 760)
        Me.TextBoxArtikel15.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel15.Multiline = True
        Me.TextBoxArtikel15.Name = "TextBoxArtikel15"
        Me.TextBoxArtikel15.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel15.TabIndex = 45
        Me.TextBoxArtikel15.Text = My.MySettings.Default.Art15
        '
        'NumericUpDownPreis14
        '
        Me.NumericUpDownPreis14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis14.DecimalPlaces = 2
        Me.NumericUpDownPreis14.Location = New System.Drawing.Point(516, 710)
        Me.NumericUpDownPreis14.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis14.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis14.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis14.Name = "NumericUpDownPreis14"
        Me.NumericUpDownPreis14.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis14.TabIndex = 44
        Me.NumericUpDownPreis14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis14.Value = My.MySettings.Default.ArtPreis14
        '
        'NumericUpDownAnzahl14
        '
        Me.NumericUpDownAnzahl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl14.DecimalPlaces = 2
        Me.NumericUpDownAnzahl14.Location = New System.Drawing.Point(172, 710)
        Me.NumericUpDownAnzahl14.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl14.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl14.Name = "NumericUpDownAnzahl14"
        Me.NumericUpDownAnzahl14.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl14.TabIndex = 43
        Me.NumericUpDownAnzahl14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl14.Value = My.MySettings.Default.ArtAnzahl14
        '
        'TextBoxArtikel14
        '
        Me.TextBoxArtikel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel14.Location = New System.Drawing.Point(43, 710)
        Me.TextBoxArtikel14.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel14.Multiline = True
        Me.TextBoxArtikel14.Name = "TextBoxArtikel14"
        Me.TextBoxArtikel14.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel14.TabIndex = 42
        Me.TextBoxArtikel14.Text = My.MySettings.Default.Art14
        '
        'NumericUpDownPreis13
        '
        Me.NumericUpDownPreis13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis13.DecimalPlaces = 2
        Me.NumericUpDownPreis13.Location = New System.Drawing.Point(516, 660)
        Me.NumericUpDownPreis13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis13.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis13.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis13.Name = "NumericUpDownPreis13"
        Me.NumericUpDownPreis13.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis13.TabIndex = 41
        Me.NumericUpDownPreis13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis13.Value = My.MySettings.Default.ArtPreis13
        '
        'NumericUpDownAnzahl13
        '
        Me.NumericUpDownAnzahl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl13.DecimalPlaces = 2
        Me.NumericUpDownAnzahl13.Location = New System.Drawing.Point(172, 660)
        Me.NumericUpDownAnzahl13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl13.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl13.Name = "NumericUpDownAnzahl13"
        Me.NumericUpDownAnzahl13.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl13.TabIndex = 40
        Me.NumericUpDownAnzahl13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl13.Value = My.MySettings.Default.ArtAnzahl13
        '
        'TextBoxArtikel13
        '
        Me.TextBoxArtikel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel13.Location = New System.Drawing.Point(43, 660)
        Me.TextBoxArtikel13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel13.Multiline = True
        Me.TextBoxArtikel13.Name = "TextBoxArtikel13"
        Me.TextBoxArtikel13.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel13.TabIndex = 39
        Me.TextBoxArtikel13.Text = My.MySettings.Default.Art13
        '
        'NumericUpDownPreis12
        '
        Me.NumericUpDownPreis12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis12.DecimalPlaces = 2
        Me.NumericUpDownPreis12.Location = New System.Drawing.Point(516, 610)
        Me.NumericUpDownPreis12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis12.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis12.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis12.Name = "NumericUpDownPreis12"
        Me.NumericUpDownPreis12.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis12.TabIndex = 38
        Me.NumericUpDownPreis12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis12.Value = My.MySettings.Default.ArtPreis12
        '
        'LinkLabelArtikelLöschen
        '
        Me.LinkLabelArtikelLöschen.Location = New System.Drawing.Point(36, 10)
        Me.LinkLabelArtikelLöschen.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelArtikelLöschen.Name = "LinkLabelArtikelLöschen"
        Me.LinkLabelArtikelLöschen.Size = New System.Drawing.Size(213, 39)
        Me.LinkLabelArtikelLöschen.TabIndex = 33
        Me.LinkLabelArtikelLöschen.TabStop = True
        Me.LinkLabelArtikelLöschen.Text = "Artikel löschen"
        Me.LinkLabelArtikelLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LinkLabelArtikelLöschen, "Löscht alle Einträgen in der Artikelliste")
        '
        'NumericUpDownAnzahl12
        '
        Me.NumericUpDownAnzahl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl12.DecimalPlaces = 2
        Me.NumericUpDownAnzahl12.Location = New System.Drawing.Point(172, 610)
        Me.NumericUpDownAnzahl12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl12.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl12.Name = "NumericUpDownAnzahl12"
        Me.NumericUpDownAnzahl12.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl12.TabIndex = 37
        Me.NumericUpDownAnzahl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl12.Value = My.MySettings.Default.ArtAnzahl12
        '
        'TextBoxArtikel12
        '
        Me.TextBoxArtikel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel12.Location = New System.Drawing.Point(43, 610)
        Me.TextBoxArtikel12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel12.Multiline = True
        Me.TextBoxArtikel12.Name = "TextBoxArtikel12"
        Me.TextBoxArtikel12.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel12.TabIndex = 36
        Me.TextBoxArtikel12.Text = My.MySettings.Default.Art12
        '
        'NumericUpDownPreis11
        '
        Me.NumericUpDownPreis11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis11.DecimalPlaces = 2
        Me.NumericUpDownPreis11.Location = New System.Drawing.Point(516, 560)
        Me.NumericUpDownPreis11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis11.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis11.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis11.Name = "NumericUpDownPreis11"
        Me.NumericUpDownPreis11.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis11.TabIndex = 35
        Me.NumericUpDownPreis11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis11.Value = My.MySettings.Default.ArtPreis11
        '
        'NumericUpDownAnzahl11
        '
        Me.NumericUpDownAnzahl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl11.DecimalPlaces = 2
        Me.NumericUpDownAnzahl11.Location = New System.Drawing.Point(172, 560)
        Me.NumericUpDownAnzahl11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl11.Name = "NumericUpDownAnzahl11"
        Me.NumericUpDownAnzahl11.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl11.TabIndex = 34
        Me.NumericUpDownAnzahl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl11.Value = My.MySettings.Default.ArtAnzahl11
        '
        'TextBoxArtikel11
        '
        Me.TextBoxArtikel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel11.Location = New System.Drawing.Point(43, 560)
        Me.TextBoxArtikel11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel11.Multiline = True
        Me.TextBoxArtikel11.Name = "TextBoxArtikel11"
        Me.TextBoxArtikel11.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel11.TabIndex = 33
        Me.TextBoxArtikel11.Text = My.MySettings.Default.Art11
        '
        'NumericUpDownPreis10
        '
        Me.NumericUpDownPreis10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis10.DecimalPlaces = 2
        Me.NumericUpDownPreis10.Location = New System.Drawing.Point(516, 510)
        Me.NumericUpDownPreis10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis10.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis10.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis10.Name = "NumericUpDownPreis10"
        Me.NumericUpDownPreis10.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis10.TabIndex = 32
        Me.NumericUpDownPreis10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis10.Value = My.MySettings.Default.ArtPreis10
        '
        'NumericUpDownAnzahl10
        '
        Me.NumericUpDownAnzahl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl10.DecimalPlaces = 2
        Me.NumericUpDownAnzahl10.Location = New System.Drawing.Point(172, 510)
        Me.NumericUpDownAnzahl10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl10.Name = "NumericUpDownAnzahl10"
        Me.NumericUpDownAnzahl10.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl10.TabIndex = 31
        Me.NumericUpDownAnzahl10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl10.Value = My.MySettings.Default.ArtAnzahl10
        '
        'TextBoxArtikel10
        '
        Me.TextBoxArtikel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel10.Location = New System.Drawing.Point(43, 510)
        Me.TextBoxArtikel10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel10.Multiline = True
        Me.TextBoxArtikel10.Name = "TextBoxArtikel10"
        Me.TextBoxArtikel10.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel10.TabIndex = 30
        Me.TextBoxArtikel10.Text = My.MySettings.Default.Art10
        '
        'NumericUpDownPreis9
        '
        Me.NumericUpDownPreis9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis9.DecimalPlaces = 2
        Me.NumericUpDownPreis9.Location = New System.Drawing.Point(516, 460)
        Me.NumericUpDownPreis9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis9.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis9.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis9.Name = "NumericUpDownPreis9"
        Me.NumericUpDownPreis9.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis9.TabIndex = 29
        Me.NumericUpDownPreis9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis9.Value = My.MySettings.Default.ArtPreis9
        '
        'NumericUpDownAnzahl9
        '
        Me.NumericUpDownAnzahl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl9.DecimalPlaces = 2
        Me.NumericUpDownAnzahl9.Location = New System.Drawing.Point(172, 460)
        Me.NumericUpDownAnzahl9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl9.Name = "NumericUpDownAnzahl9"
        Me.NumericUpDownAnzahl9.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl9.TabIndex = 28
        Me.NumericUpDownAnzahl9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl9.Value = My.MySettings.Default.ArtAnzahl9
        '
        'TextBoxArtikel9
        '
        Me.TextBoxArtikel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel9.Location = New System.Drawing.Point(43, 460)
        Me.TextBoxArtikel9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel9.Multiline = True
        Me.TextBoxArtikel9.Name = "TextBoxArtikel9"
        Me.TextBoxArtikel9.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel9.TabIndex = 27
        Me.TextBoxArtikel9.Text = My.MySettings.Default.Art9
        '
        'NumericUpDownPreis8
        '
        Me.NumericUpDownPreis8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis8.DecimalPlaces = 2
        Me.NumericUpDownPreis8.Location = New System.Drawing.Point(516, 410)
        Me.NumericUpDownPreis8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis8.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis8.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis8.Name = "NumericUpDownPreis8"
        Me.NumericUpDownPreis8.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis8.TabIndex = 26
        Me.NumericUpDownPreis8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis8.Value = My.MySettings.Default.ArtPreis8
        '
        'NumericUpDownAnzahl8
        '
        Me.NumericUpDownAnzahl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl8.DecimalPlaces = 2
        Me.NumericUpDownAnzahl8.Location = New System.Drawing.Point(172, 410)
        Me.NumericUpDownAnzahl8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl8.Name = "NumericUpDownAnzahl8"
        Me.NumericUpDownAnzahl8.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl8.TabIndex = 25
        Me.NumericUpDownAnzahl8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl8.Value = My.MySettings.Default.ArtAnzahl8
        '
        'TextBoxArtikel8
        '
        Me.TextBoxArtikel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel8.Location = New System.Drawing.Point(43, 410)
        Me.TextBoxArtikel8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel8.Multiline = True
        Me.TextBoxArtikel8.Name = "TextBoxArtikel8"
        Me.TextBoxArtikel8.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel8.TabIndex = 24
        Me.TextBoxArtikel8.Text = My.MySettings.Default.Art8
        '
        'NumericUpDownPreis7
        '
        Me.NumericUpDownPreis7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis7.DecimalPlaces = 2
        Me.NumericUpDownPreis7.Location = New System.Drawing.Point(516, 360)
        Me.NumericUpDownPreis7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis7.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis7.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis7.Name = "NumericUpDownPreis7"
        Me.NumericUpDownPreis7.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis7.TabIndex = 23
        Me.NumericUpDownPreis7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis7.Value = My.MySettings.Default.ArtPreis7
        '
        'NumericUpDownAnzahl7
        '
        Me.NumericUpDownAnzahl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl7.DecimalPlaces = 2
        Me.NumericUpDownAnzahl7.Location = New System.Drawing.Point(172, 360)
        Me.NumericUpDownAnzahl7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl7.Name = "NumericUpDownAnzahl7"
        Me.NumericUpDownAnzahl7.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl7.TabIndex = 22
        Me.NumericUpDownAnzahl7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl7.Value = My.MySettings.Default.ArtAnzahl7
        '
        'TextBoxArtikel7
        '
        Me.TextBoxArtikel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel7.Location = New System.Drawing.Point(43, 360)
        Me.TextBoxArtikel7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel7.Multiline = True
        Me.TextBoxArtikel7.Name = "TextBoxArtikel7"
        Me.TextBoxArtikel7.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel7.TabIndex = 21
        Me.TextBoxArtikel7.Text = My.MySettings.Default.Art7
        '
        'NumericUpDownPreis6
        '
        Me.NumericUpDownPreis6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis6.DecimalPlaces = 2
        Me.NumericUpDownPreis6.Location = New System.Drawing.Point(516, 310)
        Me.NumericUpDownPreis6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis6.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis6.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis6.Name = "NumericUpDownPreis6"
        Me.NumericUpDownPreis6.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis6.TabIndex = 20
        Me.NumericUpDownPreis6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis6.Value = My.MySettings.Default.ArtPreis6
        '
        'NumericUpDownAnzahl6
        '
        Me.NumericUpDownAnzahl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl6.DecimalPlaces = 2
        Me.NumericUpDownAnzahl6.Location = New System.Drawing.Point(172, 310)
        Me.NumericUpDownAnzahl6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl6.Name = "NumericUpDownAnzahl6"
        Me.NumericUpDownAnzahl6.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl6.TabIndex = 19
        Me.NumericUpDownAnzahl6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl6.Value = My.MySettings.Default.ArtAnzahl6
        '
        'TextBoxArtikel6
        '
        Me.TextBoxArtikel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel6.Location = New System.Drawing.Point(43, 310)
        Me.TextBoxArtikel6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel6.Multiline = True
        Me.TextBoxArtikel6.Name = "TextBoxArtikel6"
        Me.TextBoxArtikel6.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel6.TabIndex = 18
        Me.TextBoxArtikel6.Text = My.MySettings.Default.Art6
        '
        'NumericUpDownPreis5
        '
        Me.NumericUpDownPreis5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis5.DecimalPlaces = 2
        Me.NumericUpDownPreis5.Location = New System.Drawing.Point(516, 260)
        Me.NumericUpDownPreis5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis5.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis5.Name = "NumericUpDownPreis5"
        Me.NumericUpDownPreis5.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis5.TabIndex = 17
        Me.NumericUpDownPreis5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis5.Value = My.MySettings.Default.ArtPreis5
        '
        'NumericUpDownAnzahl5
        '
        Me.NumericUpDownAnzahl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl5.DecimalPlaces = 2
        Me.NumericUpDownAnzahl5.Location = New System.Drawing.Point(172, 260)
        Me.NumericUpDownAnzahl5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl5.Name = "NumericUpDownAnzahl5"
        Me.NumericUpDownAnzahl5.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl5.TabIndex = 16
        Me.NumericUpDownAnzahl5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl5.Value = My.MySettings.Default.ArtAnzahl5
        '
        'TextBoxArtikel5
        '
        Me.TextBoxArtikel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel5.Location = New System.Drawing.Point(43, 260)
        Me.TextBoxArtikel5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel5.Multiline = True
        Me.TextBoxArtikel5.Name = "TextBoxArtikel5"
        Me.TextBoxArtikel5.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel5.TabIndex = 15
        Me.TextBoxArtikel5.Text = My.MySettings.Default.Art5
        '
        'NumericUpDownPreis4
        '
        Me.NumericUpDownPreis4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis4.DecimalPlaces = 2
        Me.NumericUpDownPreis4.Location = New System.Drawing.Point(516, 210)
        Me.NumericUpDownPreis4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis4.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis4.Name = "NumericUpDownPreis4"
        Me.NumericUpDownPreis4.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis4.TabIndex = 14
        Me.NumericUpDownPreis4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis4.Value = My.MySettings.Default.ArtPreis4
        '
        'NumericUpDownAnzahl4
        '
        Me.NumericUpDownAnzahl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl4.DecimalPlaces = 2
        Me.NumericUpDownAnzahl4.Location = New System.Drawing.Point(172, 210)
        Me.NumericUpDownAnzahl4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl4.Name = "NumericUpDownAnzahl4"
        Me.NumericUpDownAnzahl4.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl4.TabIndex = 13
        Me.NumericUpDownAnzahl4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl4.Value = My.MySettings.Default.ArtAnzahl4
        '
        'TextBoxArtikel4
        '
        Me.TextBoxArtikel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel4.Location = New System.Drawing.Point(43, 210)
        Me.TextBoxArtikel4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel4.Multiline = True
        Me.TextBoxArtikel4.Name = "TextBoxArtikel4"
        Me.TextBoxArtikel4.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel4.TabIndex = 12
        Me.TextBoxArtikel4.Text = My.MySettings.Default.Art4
        '
        'NumericUpDownPreis3
        '
        Me.NumericUpDownPreis3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis3.DecimalPlaces = 2
        Me.NumericUpDownPreis3.Location = New System.Drawing.Point(516, 160)
        Me.NumericUpDownPreis3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis3.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis3.Name = "NumericUpDownPreis3"
        Me.NumericUpDownPreis3.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis3.TabIndex = 11
        Me.NumericUpDownPreis3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis3.Value = My.MySettings.Default.ArtPreis3
        '
        'NumericUpDownAnzahl3
        '
        Me.NumericUpDownAnzahl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl3.DecimalPlaces = 2
        Me.NumericUpDownAnzahl3.Location = New System.Drawing.Point(172, 160)
        Me.NumericUpDownAnzahl3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl3.Name = "NumericUpDownAnzahl3"
        Me.NumericUpDownAnzahl3.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl3.TabIndex = 10
        Me.NumericUpDownAnzahl3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl3.Value = My.MySettings.Default.ArtAnzahl3
        '
        'TextBoxArtikel3
        '
        Me.TextBoxArtikel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel3.Location = New System.Drawing.Point(43, 160)
        Me.TextBoxArtikel3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel3.Multiline = True
        Me.TextBoxArtikel3.Name = "TextBoxArtikel3"
        Me.TextBoxArtikel3.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel3.TabIndex = 9
        Me.TextBoxArtikel3.Text = My.MySettings.Default.Art3
        '
        'NumericUpDownPreis2
        '
        Me.NumericUpDownPreis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis2.DecimalPlaces = 2
        Me.NumericUpDownPreis2.Location = New System.Drawing.Point(516, 110)
        Me.NumericUpDownPreis2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis2.Name = "NumericUpDownPreis2"
        Me.NumericUpDownPreis2.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis2.TabIndex = 8
        Me.NumericUpDownPreis2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis2.Value = My.MySettings.Default.ArtPreis2
        '
        'NumericUpDownAnzahl2
        '
        Me.NumericUpDownAnzahl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl2.DecimalPlaces = 2
        Me.NumericUpDownAnzahl2.Location = New System.Drawing.Point(172, 110)
        Me.NumericUpDownAnzahl2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl2.Name = "NumericUpDownAnzahl2"
        Me.NumericUpDownAnzahl2.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl2.TabIndex = 7
        Me.NumericUpDownAnzahl2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl2.Value = My.MySettings.Default.ArtAnzahl2
        '
        'TextBoxArtikel2
        '
        Me.TextBoxArtikel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel2.Location = New System.Drawing.Point(43, 110)
        Me.TextBoxArtikel2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel2.Multiline = True
        Me.TextBoxArtikel2.Name = "TextBoxArtikel2"
        Me.TextBoxArtikel2.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel2.TabIndex = 6
        Me.TextBoxArtikel2.Text = My.MySettings.Default.Art2
        '
        'NumericUpDownPreis1
        '
        Me.NumericUpDownPreis1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis1.DecimalPlaces = 2
        Me.NumericUpDownPreis1.Location = New System.Drawing.Point(516, 60)
        Me.NumericUpDownPreis1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis1.Name = "NumericUpDownPreis1"
        Me.NumericUpDownPreis1.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis1.TabIndex = 5
        Me.NumericUpDownPreis1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis1.Value = My.MySettings.Default.ArtPreis1
        '
        'NumericUpDownAnzahl1
        '
        Me.NumericUpDownAnzahl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl1.DecimalPlaces = 2
        Me.NumericUpDownAnzahl1.Location = New System.Drawing.Point(172, 60)
        Me.NumericUpDownAnzahl1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl1.Name = "NumericUpDownAnzahl1"
        Me.NumericUpDownAnzahl1.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl1.TabIndex = 4
        Me.NumericUpDownAnzahl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl1.Value = My.MySettings.Default.ArtAnzahl1
        '
        'TextBoxArtikel1
        '
        Me.TextBoxArtikel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel1.Location = New System.Drawing.Point(43, 60)
        Me.TextBoxArtikel1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel1.Multiline = True
        Me.TextBoxArtikel1.Name = "TextBoxArtikel1"
        Me.TextBoxArtikel1.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel1.TabIndex = 3
        Me.TextBoxArtikel1.Text = My.MySettings.Default.Art1
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(509, 28)
        Me.Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(118, 25)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Einzelpreis"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(165, 29)
        Me.Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(78, 25)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Anzahl"
        '
        'PanelLeer2
        '
        Me.PanelLeer2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelLeer2.Location = New System.Drawing.Point(5, 1352)
        Me.PanelLeer2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelLeer2.Name = "PanelLeer2"
        Me.PanelLeer2.Size = New System.Drawing.Size(1399, 11)
        Me.PanelLeer2.TabIndex = 102
        '
        'PanelTitelArtikel
        '
        Me.PanelTitelArtikel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelArtikel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelArtikel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelArtikel.Location = New System.Drawing.Point(5, 442)
        Me.PanelTitelArtikel.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelArtikel.Name = "PanelTitelArtikel"
        Me.PanelTitelArtikel.Size = New System.Drawing.Size(1399, 46)
        Me.PanelTitelArtikel.TabIndex = 101
        '
        'PanelLeer
        '
        Me.PanelLeer.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelLeer.Location = New System.Drawing.Point(5, 431)
        Me.PanelLeer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelLeer.Name = "PanelLeer"
        Me.PanelLeer.Size = New System.Drawing.Size(1399, 11)
        Me.PanelLeer.TabIndex = 0
        '
        'PanelMwSt
        '
        Me.PanelMwSt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelMwSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMwSt.Controls.Add(Me.Label32)
        Me.PanelMwSt.Controls.Add(Me.NumericUpDownMwSt)
        Me.PanelMwSt.Controls.Add(Me.NumericUpDownMwSt2)
        Me.PanelMwSt.Controls.Add(Me.CheckBoxNettopreise)
        Me.PanelMwSt.Controls.Add(Me.Label27)
        Me.PanelMwSt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMwSt.Location = New System.Drawing.Point(5, 1363)
        Me.PanelMwSt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelMwSt.Name = "PanelMwSt"
        Me.PanelMwSt.Size = New System.Drawing.Size(1399, 62)
        Me.PanelMwSt.TabIndex = 34
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(1197, 14)
    End Sub

End Class
