Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.NumericUpDownPreis15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis15.DecimalPlaces = 2
        Me.NumericUpDownPreis15.Location = New System.Drawing.Point(324, 395)
        Me.NumericUpDownPreis15.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis15.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis15.Name = "NumericUpDownPreis15"
        Me.NumericUpDownPreis15.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis15.TabIndex = 47
        Me.NumericUpDownPreis15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis15.Value = My.MySettings.Default.ArtPreis15
        Me.NumericUpDownAnzahl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl15.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl15.DecimalPlaces = 2
        Me.NumericUpDownAnzahl15.Location = New System.Drawing.Point(152, 395)
        Me.NumericUpDownAnzahl15.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl15.Name = "NumericUpDownAnzahl15"
        Me.NumericUpDownAnzahl15.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl15.TabIndex = 46
        Me.NumericUpDownAnzahl15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl15.Value = My.MySettings.Default.ArtAnzahl15
        Me.TextBoxArtikel15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel15.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel15.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel15.Location = New System.Drawing.Point(21, 395)
        Me.TextBoxArtikel15.Multiline = True
        Me.TextBoxArtikel15.Name = "TextBoxArtikel15"
        Me.TextBoxArtikel15.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel15.TabIndex = 45
        Me.TextBoxArtikel15.Text = My.MySettings.Default.Art15
        Me.NumericUpDownPreis14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis14.DecimalPlaces = 2
        Me.NumericUpDownPreis14.Location = New System.Drawing.Point(324, 369)
        Me.NumericUpDownPreis14.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis14.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis14.Name = "NumericUpDownPreis14"
        Me.NumericUpDownPreis14.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis14.TabIndex = 44
        Me.NumericUpDownPreis14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis14.Value = My.MySettings.Default.ArtPreis14
        Me.NumericUpDownAnzahl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl14.DecimalPlaces = 2
        Me.NumericUpDownAnzahl14.Location = New System.Drawing.Point(152, 369)
        Me.NumericUpDownAnzahl14.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl14.Name = "NumericUpDownAnzahl14"
        Me.NumericUpDownAnzahl14.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl14.TabIndex = 43
        Me.NumericUpDownAnzahl14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl14.Value = My.MySettings.Default.ArtAnzahl14
        Me.TextBoxArtikel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel14.Location = New System.Drawing.Point(21, 369)
        Me.TextBoxArtikel14.Multiline = True
        Me.TextBoxArtikel14.Name = "TextBoxArtikel14"
        Me.TextBoxArtikel14.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel14.TabIndex = 42
        Me.TextBoxArtikel14.Text = My.MySettings.Default.Art14
        Me.NumericUpDownPreis13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis13.DecimalPlaces = 2
        Me.NumericUpDownPreis13.Location = New System.Drawing.Point(324, 343)
        Me.NumericUpDownPreis13.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis13.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis13.Name = "NumericUpDownPreis13"
        Me.NumericUpDownPreis13.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis13.TabIndex = 41
        Me.NumericUpDownPreis13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis13.Value = My.MySettings.Default.ArtPreis13
        Me.NumericUpDownAnzahl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl13.DecimalPlaces = 2
        Me.NumericUpDownAnzahl13.Location = New System.Drawing.Point(152, 343)
        Me.NumericUpDownAnzahl13.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl13.Name = "NumericUpDownAnzahl13"
        Me.NumericUpDownAnzahl13.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl13.TabIndex = 40
        Me.NumericUpDownAnzahl13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl13.Value = My.MySettings.Default.ArtAnzahl13
        Me.TextBoxArtikel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel13.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel13.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel13.Location = New System.Drawing.Point(21, 343)
        Me.TextBoxArtikel13.Multiline = True
        Me.TextBoxArtikel13.Name = "TextBoxArtikel13"
        Me.TextBoxArtikel13.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel13.TabIndex = 39
        Me.TextBoxArtikel13.Text = My.MySettings.Default.Art13
        Me.NumericUpDownPreis12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis12.DecimalPlaces = 2
        Me.NumericUpDownPreis12.Location = New System.Drawing.Point(324, 317)
        Me.NumericUpDownPreis12.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis12.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis12.Name = "NumericUpDownPreis12"
        Me.NumericUpDownPreis12.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis12.TabIndex = 38
        Me.NumericUpDownPreis12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis12.Value = My.MySettings.Default.ArtPreis12
        Me.LinkLabelArtikelLöschen.Location = New System.Drawing.Point(18, 5)
        Me.LinkLabelArtikelLöschen.Name = "LinkLabelArtikelLöschen"
        Me.LinkLabelArtikelLöschen.Size = New System.Drawing.Size(107, 20)
        Me.LinkLabelArtikelLöschen.TabIndex = 33
        Me.LinkLabelArtikelLöschen.TabStop = True
        Me.LinkLabelArtikelLöschen.Text = "Artikel löschen"
        Me.LinkLabelArtikelLöschen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.LinkLabelArtikelLöschen, "Löscht alle Einträgen in der Artikelliste")
        Me.NumericUpDownAnzahl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl12.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl12.DecimalPlaces = 2
        Me.NumericUpDownAnzahl12.Location = New System.Drawing.Point(152, 317)
        Me.NumericUpDownAnzahl12.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl12.Name = "NumericUpDownAnzahl12"
        Me.NumericUpDownAnzahl12.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl12.TabIndex = 37
        Me.NumericUpDownAnzahl12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl12.Value = My.MySettings.Default.ArtAnzahl12
        Me.TextBoxArtikel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel12.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel12.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel12.Location = New System.Drawing.Point(21, 317)
        Me.TextBoxArtikel12.Multiline = True
        Me.TextBoxArtikel12.Name = "TextBoxArtikel12"
        Me.TextBoxArtikel12.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel12.TabIndex = 36
        Me.TextBoxArtikel12.Text = My.MySettings.Default.Art12
        Me.NumericUpDownPreis11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis11.DecimalPlaces = 2
        Me.NumericUpDownPreis11.Location = New System.Drawing.Point(324, 291)
        Me.NumericUpDownPreis11.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis11.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis11.Name = "NumericUpDownPreis11"
        Me.NumericUpDownPreis11.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis11.TabIndex = 35
        Me.NumericUpDownPreis11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis11.Value = My.MySettings.Default.ArtPreis11
        Me.NumericUpDownAnzahl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl11.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl11.DecimalPlaces = 2
        Me.NumericUpDownAnzahl11.Location = New System.Drawing.Point(152, 291)
        Me.NumericUpDownAnzahl11.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl11.Name = "NumericUpDownAnzahl11"
        Me.NumericUpDownAnzahl11.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl11.TabIndex = 34
        Me.NumericUpDownAnzahl11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl11.Value = My.MySettings.Default.ArtAnzahl11
        Me.TextBoxArtikel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel11.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel11.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel11.Location = New System.Drawing.Point(21, 291)
        Me.TextBoxArtikel11.Multiline = True
        Me.TextBoxArtikel11.Name = "TextBoxArtikel11"
        Me.TextBoxArtikel11.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel11.TabIndex = 33
        Me.TextBoxArtikel11.Text = My.MySettings.Default.Art11
        Me.NumericUpDownPreis10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis10.DecimalPlaces = 2
        Me.NumericUpDownPreis10.Location = New System.Drawing.Point(324, 265)
        Me.NumericUpDownPreis10.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis10.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis10.Name = "NumericUpDownPreis10"
        Me.NumericUpDownPreis10.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis10.TabIndex = 32
        Me.NumericUpDownPreis10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis10.Value = My.MySettings.Default.ArtPreis10
        Me.NumericUpDownAnzahl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl10.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl10.DecimalPlaces = 2
        Me.NumericUpDownAnzahl10.Location = New System.Drawing.Point(152, 265)
        Me.NumericUpDownAnzahl10.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl10.Name = "NumericUpDownAnzahl10"
        Me.NumericUpDownAnzahl10.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl10.TabIndex = 31
        Me.NumericUpDownAnzahl10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl10.Value = My.MySettings.Default.ArtAnzahl10
        Me.TextBoxArtikel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel10.Location = New System.Drawing.Point(21, 265)
        Me.TextBoxArtikel10.Multiline = True
        Me.TextBoxArtikel10.Name = "TextBoxArtikel10"
        Me.TextBoxArtikel10.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel10.TabIndex = 30
        Me.TextBoxArtikel10.Text = My.MySettings.Default.Art10
        Me.NumericUpDownPreis9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis9.DecimalPlaces = 2
        Me.NumericUpDownPreis9.Location = New System.Drawing.Point(324, 239)
        Me.NumericUpDownPreis9.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis9.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis9.Name = "NumericUpDownPreis9"
        Me.NumericUpDownPreis9.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis9.TabIndex = 29
        Me.NumericUpDownPreis9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis9.Value = My.MySettings.Default.ArtPreis9
        Me.NumericUpDownAnzahl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl9.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl9.DecimalPlaces = 2
        Me.NumericUpDownAnzahl9.Location = New System.Drawing.Point(152, 239)
        Me.NumericUpDownAnzahl9.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl9.Name = "NumericUpDownAnzahl9"
        Me.NumericUpDownAnzahl9.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl9.TabIndex = 28
        Me.NumericUpDownAnzahl9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl9.Value = My.MySettings.Default.ArtAnzahl9
        Me.TextBoxArtikel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel9.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel9.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel9.Location = New System.Drawing.Point(21, 239)
        Me.TextBoxArtikel9.Multiline = True
        Me.TextBoxArtikel9.Name = "TextBoxArtikel9"
        Me.TextBoxArtikel9.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel9.TabIndex = 27
        Me.TextBoxArtikel9.Text = My.MySettings.Default.Art9
        Me.NumericUpDownPreis8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis8.DecimalPlaces = 2
        Me.NumericUpDownPreis8.Location = New System.Drawing.Point(324, 213)
        Me.NumericUpDownPreis8.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis8.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis8.Name = "NumericUpDownPreis8"
        Me.NumericUpDownPreis8.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis8.TabIndex = 26
        Me.NumericUpDownPreis8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis8.Value = My.MySettings.Default.ArtPreis8
        Me.NumericUpDownAnzahl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl8.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl8.DecimalPlaces = 2
        Me.NumericUpDownAnzahl8.Location = New System.Drawing.Point(152, 213)
        Me.NumericUpDownAnzahl8.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl8.Name = "NumericUpDownAnzahl8"
        Me.NumericUpDownAnzahl8.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl8.TabIndex = 25
        Me.NumericUpDownAnzahl8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl8.Value = My.MySettings.Default.ArtAnzahl8
        Me.TextBoxArtikel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel8.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel8.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel8.Location = New System.Drawing.Point(21, 213)
        Me.TextBoxArtikel8.Multiline = True
        Me.TextBoxArtikel8.Name = "TextBoxArtikel8"
        Me.TextBoxArtikel8.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel8.TabIndex = 24
        Me.TextBoxArtikel8.Text = My.MySettings.Default.Art8
        Me.NumericUpDownPreis7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis7.DecimalPlaces = 2
        Me.NumericUpDownPreis7.Location = New System.Drawing.Point(324, 187)
        Me.NumericUpDownPreis7.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis7.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis7.Name = "NumericUpDownPreis7"
        Me.NumericUpDownPreis7.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis7.TabIndex = 23
        Me.NumericUpDownPreis7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis7.Value = My.MySettings.Default.ArtPreis7
        Me.NumericUpDownAnzahl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl7.DecimalPlaces = 2
        Me.NumericUpDownAnzahl7.Location = New System.Drawing.Point(152, 187)
        Me.NumericUpDownAnzahl7.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl7.Name = "NumericUpDownAnzahl7"
        Me.NumericUpDownAnzahl7.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl7.TabIndex = 22
        Me.NumericUpDownAnzahl7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl7.Value = My.MySettings.Default.ArtAnzahl7
        Me.TextBoxArtikel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel7.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel7.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel7.Location = New System.Drawing.Point(21, 187)
        Me.TextBoxArtikel7.Multiline = True
        Me.TextBoxArtikel7.Name = "TextBoxArtikel7"
        Me.TextBoxArtikel7.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel7.TabIndex = 21
        Me.TextBoxArtikel7.Text = My.MySettings.Default.Art7
        Me.NumericUpDownPreis6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis6.DecimalPlaces = 2
        Me.NumericUpDownPreis6.Location = New System.Drawing.Point(324, 161)
        Me.NumericUpDownPreis6.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis6.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis6.Name = "NumericUpDownPreis6"
        Me.NumericUpDownPreis6.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis6.TabIndex = 20
        Me.NumericUpDownPreis6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis6.Value = My.MySettings.Default.ArtPreis6
        Me.NumericUpDownAnzahl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl6.DecimalPlaces = 2
        Me.NumericUpDownAnzahl6.Location = New System.Drawing.Point(152, 161)
        Me.NumericUpDownAnzahl6.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl6.Name = "NumericUpDownAnzahl6"
        Me.NumericUpDownAnzahl6.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl6.TabIndex = 19
        Me.NumericUpDownAnzahl6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl6.Value = My.MySettings.Default.ArtAnzahl6
        Me.TextBoxArtikel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel6.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel6.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel6.Location = New System.Drawing.Point(21, 161)
        Me.TextBoxArtikel6.Multiline = True
        Me.TextBoxArtikel6.Name = "TextBoxArtikel6"
        Me.TextBoxArtikel6.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel6.TabIndex = 18
        Me.TextBoxArtikel6.Text = My.MySettings.Default.Art6
        Me.NumericUpDownPreis5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis5.DecimalPlaces = 2
        Me.NumericUpDownPreis5.Location = New System.Drawing.Point(324, 135)
        Me.NumericUpDownPreis5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis5.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis5.Name = "NumericUpDownPreis5"
        Me.NumericUpDownPreis5.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis5.TabIndex = 17
        Me.NumericUpDownPreis5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis5.Value = My.MySettings.Default.ArtPreis5
        Me.NumericUpDownAnzahl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl5.DecimalPlaces = 2
        Me.NumericUpDownAnzahl5.Location = New System.Drawing.Point(152, 135)
        Me.NumericUpDownAnzahl5.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl5.Name = "NumericUpDownAnzahl5"
        Me.NumericUpDownAnzahl5.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl5.TabIndex = 16
        Me.NumericUpDownAnzahl5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl5.Value = My.MySettings.Default.ArtAnzahl5
        Me.TextBoxArtikel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel5.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel5.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel5.Location = New System.Drawing.Point(21, 135)
        Me.TextBoxArtikel5.Multiline = True
        Me.TextBoxArtikel5.Name = "TextBoxArtikel5"
        Me.TextBoxArtikel5.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel5.TabIndex = 15
        Me.TextBoxArtikel5.Text = My.MySettings.Default.Art5
        Me.NumericUpDownPreis4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis4.DecimalPlaces = 2
        Me.NumericUpDownPreis4.Location = New System.Drawing.Point(324, 109)
        Me.NumericUpDownPreis4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis4.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis4.Name = "NumericUpDownPreis4"
        Me.NumericUpDownPreis4.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis4.TabIndex = 14
        Me.NumericUpDownPreis4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis4.Value = My.MySettings.Default.ArtPreis4
        Me.NumericUpDownAnzahl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl4.DecimalPlaces = 2
        Me.NumericUpDownAnzahl4.Location = New System.Drawing.Point(152, 109)
        Me.NumericUpDownAnzahl4.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl4.Name = "NumericUpDownAnzahl4"
        Me.NumericUpDownAnzahl4.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl4.TabIndex = 13
        Me.NumericUpDownAnzahl4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl4.Value = My.MySettings.Default.ArtAnzahl4
        Me.TextBoxArtikel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel4.Location = New System.Drawing.Point(21, 109)
        Me.TextBoxArtikel4.Multiline = True
        Me.TextBoxArtikel4.Name = "TextBoxArtikel4"
        Me.TextBoxArtikel4.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel4.TabIndex = 12
        Me.TextBoxArtikel4.Text = My.MySettings.Default.Art4
        Me.NumericUpDownPreis3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis3.DecimalPlaces = 2
        Me.NumericUpDownPreis3.Location = New System.Drawing.Point(324, 83)
        Me.NumericUpDownPreis3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis3.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis3.Name = "NumericUpDownPreis3"
        Me.NumericUpDownPreis3.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis3.TabIndex = 11
        Me.NumericUpDownPreis3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis3.Value = My.MySettings.Default.ArtPreis3
        Me.NumericUpDownAnzahl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl3.DecimalPlaces = 2
        Me.NumericUpDownAnzahl3.Location = New System.Drawing.Point(152, 83)
        Me.NumericUpDownAnzahl3.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl3.Name = "NumericUpDownAnzahl3"
        Me.NumericUpDownAnzahl3.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl3.TabIndex = 10
        Me.NumericUpDownAnzahl3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl3.Value = My.MySettings.Default.ArtAnzahl3
        Me.TextBoxArtikel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel3.Location = New System.Drawing.Point(21, 83)
        Me.TextBoxArtikel3.Multiline = True
        Me.TextBoxArtikel3.Name = "TextBoxArtikel3"
        Me.TextBoxArtikel3.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel3.TabIndex = 9
        Me.TextBoxArtikel3.Text = My.MySettings.Default.Art3
        Me.NumericUpDownPreis2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis2.DecimalPlaces = 2
        Me.NumericUpDownPreis2.Location = New System.Drawing.Point(324, 57)
        Me.NumericUpDownPreis2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis2.Name = "NumericUpDownPreis2"
        Me.NumericUpDownPreis2.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis2.TabIndex = 8
        Me.NumericUpDownPreis2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis2.Value = My.MySettings.Default.ArtPreis2
        Me.NumericUpDownAnzahl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl2.DecimalPlaces = 2
        Me.NumericUpDownAnzahl2.Location = New System.Drawing.Point(152, 57)
        Me.NumericUpDownAnzahl2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl2.Name = "NumericUpDownAnzahl2"
        Me.NumericUpDownAnzahl2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl2.TabIndex = 7
        Me.NumericUpDownAnzahl2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl2.Value = My.MySettings.Default.ArtAnzahl2
        Me.TextBoxArtikel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel2.Location = New System.Drawing.Point(21, 57)
        Me.TextBoxArtikel2.Multiline = True
        Me.TextBoxArtikel2.Name = "TextBoxArtikel2"
        Me.TextBoxArtikel2.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel2.TabIndex = 6
        Me.TextBoxArtikel2.Text = My.MySettings.Default.Art2
        Me.NumericUpDownPreis1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis1.DecimalPlaces = 2
        Me.NumericUpDownPreis1.Location = New System.Drawing.Point(324, 31)
        Me.NumericUpDownPreis1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis1.Name = "NumericUpDownPreis1"
        Me.NumericUpDownPreis1.Size = New System.Drawing.Size(71, 20)
        Me.NumericUpDownPreis1.TabIndex = 5
        Me.NumericUpDownPreis1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis1.Value = My.MySettings.Default.ArtPreis1
        Me.NumericUpDownAnzahl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl1.DecimalPlaces = 2
        Me.NumericUpDownAnzahl1.Location = New System.Drawing.Point(152, 31)
        Me.NumericUpDownAnzahl1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl1.Name = "NumericUpDownAnzahl1"
        Me.NumericUpDownAnzahl1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDownAnzahl1.TabIndex = 4
        Me.NumericUpDownAnzahl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl1.Value = My.MySettings.Default.ArtAnzahl1
        Me.TextBoxArtikel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel1.Location = New System.Drawing.Point(21, 31)
        Me.TextBoxArtikel1.Multiline = True
        Me.TextBoxArtikel1.Name = "TextBoxArtikel1"
        Me.TextBoxArtikel1.Size = New System.Drawing.Size(125, 20)
        Me.TextBoxArtikel1.TabIndex = 3
        Me.TextBoxArtikel1.Text = My.MySettings.Default.Art1
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(321, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Einzelpreis"
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(149, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(39, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Anzahl"
        Me.PanelLeer2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelLeer2.Location = New System.Drawing.Point(3, 702)
        Me.PanelLeer2.Name = "PanelLeer2"
        Me.PanelLeer2.Size = New System.Drawing.Size(697, 6)
        Me.PanelLeer2.TabIndex = 102
        Me.PanelTitelArtikel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelArtikel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelArtikel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelArtikel.Location = New System.Drawing.Point(3, 230)
        Me.PanelTitelArtikel.Name = "PanelTitelArtikel"
        Me.PanelTitelArtikel.Size = New System.Drawing.Size(697, 25)
        Me.PanelTitelArtikel.TabIndex = 101
        Me.PanelLeer.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelLeer.Location = New System.Drawing.Point(3, 224)
        Me.PanelLeer.Name = "PanelLeer"
        Me.PanelLeer.Size = New System.Drawing.Size(697, 6)
        Me.PanelLeer.TabIndex = 0
        Me.PanelMwSt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelMwSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMwSt.Controls.Add(Me.Label32)
        Me.PanelMwSt.Controls.Add(Me.NumericUpDownMwSt)
        Me.PanelMwSt.Controls.Add(Me.NumericUpDownMwSt2)
        Me.PanelMwSt.Controls.Add(Me.CheckBoxNettopreise)
        Me.PanelMwSt.Controls.Add(Me.Label27)
        Me.PanelMwSt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMwSt.Location = New System.Drawing.Point(3, 708)
        Me.PanelMwSt.Name = "PanelMwSt"
        Me.PanelMwSt.Size = New System.Drawing.Size(697, 33)
        Me.PanelMwSt.TabIndex = 34
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(595, 7)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 18)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.NumericUpDownMwSt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownMwSt.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MwSt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMwSt.DecimalPlaces = 2
        Me.NumericUpDownMwSt.Location = New System.Drawing.Point(520, 5)
        Me.NumericUpDownMwSt.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownMwSt.Name = "NumericUpDownMwSt"
        Me.NumericUpDownMwSt.Size = New System.Drawing.Size(62, 20)
        Me.NumericUpDownMwSt.TabIndex = 31
        Me.NumericUpDownMwSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMwSt, "Berechnet den Betrag der Mehrwertssteuer")
        Me.NumericUpDownMwSt.Value = My.MySettings.Default.MwSt
        Me.NumericUpDownMwSt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownMwSt2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MwSt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMwSt2.DecimalPlaces = 2
        Me.NumericUpDownMwSt2.Location = New System.Drawing.Point(628, 5)
        Me.NumericUpDownMwSt2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownMwSt2.Name = "NumericUpDownMwSt2"
        Me.NumericUpDownMwSt2.Size = New System.Drawing.Size(62, 20)
        Me.NumericUpDownMwSt2.TabIndex = 33
        Me.NumericUpDownMwSt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMwSt2, "Berechnet den Betrag der Mehrwertssteuer")
        Me.NumericUpDownMwSt2.Value = My.MySettings.Default.MwSt2
        Me.CheckBoxNettopreise.AutoSize = True
        Me.CheckBoxNettopreise.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNettopreise.Checked = My.MySettings.Default.Nettopreis
        Me.CheckBoxNettopreise.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Nettopreis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNettopreise.Location = New System.Drawing.Point(21, 6)
        Me.CheckBoxNettopreise.Name = "CheckBoxNettopreise"
        Me.CheckBoxNettopreise.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxNettopreise.TabIndex = 30
        Me.CheckBoxNettopreise.Text = "Nettopreise"
        Me.ToolTip1.SetToolTip(Me.CheckBoxNettopreise, "Bei Nettopreisen wird die MwSt dazu addiert")
        Me.CheckBoxNettopreise.UseVisualStyleBackColor = False
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(374, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 18)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "Mehrwertssteuersätze  1"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PanelRechnung.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelRechnung.Controls.Add(Me.PanelArtikelListe)
        Me.PanelRechnung.Controls.Add(Me.PanelLeer3)
        Me.PanelRechnung.Controls.Add(Me.PanelRechnungsdaten)
        Me.PanelRechnung.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRechnung.Location = New System.Drawing.Point(3, 3)
        Me.PanelRechnung.Name = "PanelRechnung"
        Me.PanelRechnung.Size = New System.Drawing.Size(697, 221)
        Me.PanelRechnung.TabIndex = 100
        Me.PanelArtikelListe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelArtikelListe.Controls.Add(Me.PanelTitelArtikelListe)
        Me.PanelArtikelListe.Controls.Add(Me.LinkLabelArtikel)
        Me.PanelArtikelListe.Controls.Add(Me.DataGridViewArtikel)
        Me.PanelArtikelListe.Controls.Add(Me.Button1)
        Me.PanelArtikelListe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelArtikelListe.Location = New System.Drawing.Point(280, 0)
        Me.PanelArtikelListe.Name = "PanelArtikelListe"
        Me.PanelArtikelListe.Size = New System.Drawing.Size(417, 221)
        Me.PanelArtikelListe.TabIndex = 60
        Me.PanelTitelArtikelListe.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelArtikelListe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelArtikelListe.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelArtikelListe.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelArtikelListe.Name = "PanelTitelArtikelListe"
        Me.PanelTitelArtikelListe.Size = New System.Drawing.Size(415, 26)
        Me.PanelTitelArtikelListe.TabIndex = 57
        Me.LinkLabelArtikel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelArtikel.Location = New System.Drawing.Point(321, 29)
        Me.LinkLabelArtikel.Name = "LinkLabelArtikel"
        Me.LinkLabelArtikel.Size = New System.Drawing.Size(91, 19)
        Me.LinkLabelArtikel.TabIndex = 58
        Me.LinkLabelArtikel.TabStop = True
        Me.LinkLabelArtikel.Text = "Artikel bearbeiten"
        Me.LinkLabelArtikel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelArtikel, "Löscht alle Eingaben und erhöht die Rechnungs- und Kundennummer")
        Me.DataGridViewArtikel.AllowUserToAddRows = False
        Me.DataGridViewArtikel.AllowUserToDeleteRows = False
        Me.DataGridViewArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewArtikel.AutoGenerateColumns = False
        Me.DataGridViewArtikel.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewArtikel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewArtikel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewArtikel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NummerDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AnzahlDataGridViewTextBoxColumn, Me.EinheitDataGridViewTextBoxColumn, Me.PreisDataGridViewTextBoxColumn, Me.MwStDataGridViewTextBoxColumn})
        Me.DataGridViewArtikel.DataSource = Me.ArtikelBindingSource1
        Me.DataGridViewArtikel.EnableHeadersVisualStyles = False
        Me.DataGridViewArtikel.Location = New System.Drawing.Point(12, 48)
        Me.DataGridViewArtikel.Name = "DataGridViewArtikel"
        Me.DataGridViewArtikel.ReadOnly = True
        Me.DataGridViewArtikel.RowHeadersVisible = False
        Me.DataGridViewArtikel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewArtikel.Size = New System.Drawing.Size(397, 115)
        Me.DataGridViewArtikel.TabIndex = 57
        Me.NummerDataGridViewTextBoxColumn.DataPropertyName = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.Name = "NummerDataGridViewTextBoxColumn"
        Me.NummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.NummerDataGridViewTextBoxColumn.Width = 50
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 150
        Me.AnzahlDataGridViewTextBoxColumn.DataPropertyName = "Anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.HeaderText = "Anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.Name = "AnzahlDataGridViewTextBoxColumn"
        Me.AnzahlDataGridViewTextBoxColumn.ReadOnly = True
        Me.EinheitDataGridViewTextBoxColumn.DataPropertyName = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn.HeaderText = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn.Name = "EinheitDataGridViewTextBoxColumn"
        Me.EinheitDataGridViewTextBoxColumn.ReadOnly = True
        Me.PreisDataGridViewTextBoxColumn.DataPropertyName = "Preis"
        Me.PreisDataGridViewTextBoxColumn.HeaderText = "Preis"
        Me.PreisDataGridViewTextBoxColumn.Name = "PreisDataGridViewTextBoxColumn"
        Me.PreisDataGridViewTextBoxColumn.ReadOnly = True
        Me.MwStDataGridViewTextBoxColumn.DataPropertyName = "MwSt"
        Me.MwStDataGridViewTextBoxColumn.HeaderText = "MwSt"
        Me.MwStDataGridViewTextBoxColumn.Name = "MwStDataGridViewTextBoxColumn"
        Me.MwStDataGridViewTextBoxColumn.ReadOnly = True
        Me.ArtikelBindingSource1.DataMember = "Artikel"
        Me.ArtikelBindingSource1.DataSource = Me.DataSetArtikelBindingSource
        Me.DataSetArtikelBindingSource.DataSource = Me.DataSetArtikel
        Me.DataSetArtikelBindingSource.Position = 0
        Me.DataSetArtikel.DataSetName = "DataSetArtikel"
        Me.DataSetArtikel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(12, 178)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Button1.Size = New System.Drawing.Size(397, 30)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "    Artikel hinzufügen"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button1, "Speichert den kompletten Brief ab")
        Me.Button1.UseVisualStyleBackColor = True
        Me.PanelLeer3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelLeer3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLeer3.Location = New System.Drawing.Point(274, 0)
        Me.PanelLeer3.Name = "PanelLeer3"
        Me.PanelLeer3.Size = New System.Drawing.Size(6, 221)
        Me.PanelLeer3.TabIndex = 61
        Me.PanelRechnungsdaten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRechnungsdaten.Controls.Add(Me.PanelTitelRechnung)
        Me.PanelRechnungsdaten.Controls.Add(Me.LinkLabelNeueRechnung)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxRechnungsnummer)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxDatumLieferung)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label31)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label30)
    End Sub

End Class
