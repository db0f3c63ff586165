Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgenden Prozeduren sind für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'ComboBoxEinheit23
        '
        Me.ComboBoxEinheit23.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit23.Location = New System.Drawing.Point(304, 1161)
        Me.ComboBoxEinheit23.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit23.Name = "ComboBoxEinheit23"
        Me.ComboBoxEinheit23.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit23.TabIndex = 123
        Me.ComboBoxEinheit23.Text = My.MySettings.Default.ME23
        '
        'ComboBoxEinheit22
        '
        Me.ComboBoxEinheit22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit22.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME22", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit22.FormattingEnabled = True
        Me.ComboBoxEinheit22.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit22.Location = New System.Drawing.Point(304, 1110)
        Me.ComboBoxEinheit22.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit22.Name = "ComboBoxEinheit22"
        Me.ComboBoxEinheit22.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit22.TabIndex = 122
        Me.ComboBoxEinheit22.Text = My.MySettings.Default.ME22
        '
        'ComboBoxEinheit21
        '
        Me.ComboBoxEinheit21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit21.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME21", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit21.FormattingEnabled = True
        Me.ComboBoxEinheit21.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit21.Location = New System.Drawing.Point(304, 1060)
        Me.ComboBoxEinheit21.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit21.Name = "ComboBoxEinheit21"
        Me.ComboBoxEinheit21.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit21.TabIndex = 121
        Me.ComboBoxEinheit21.Text = My.MySettings.Default.ME21
        '
        'ComboBoxEinheit20
        '
        Me.ComboBoxEinheit20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit20.FormattingEnabled = True
        Me.ComboBoxEinheit20.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit20.Location = New System.Drawing.Point(304, 1011)
        Me.ComboBoxEinheit20.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit20.Name = "ComboBoxEinheit20"
        Me.ComboBoxEinheit20.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit20.TabIndex = 120
        Me.ComboBoxEinheit20.Text = My.MySettings.Default.ME20
        '
        'ComboBoxEinheit19
        '
        Me.ComboBoxEinheit19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit19.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME19", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit19.FormattingEnabled = True
        Me.ComboBoxEinheit19.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit19.Location = New System.Drawing.Point(304, 961)
        Me.ComboBoxEinheit19.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit19.Name = "ComboBoxEinheit19"
        Me.ComboBoxEinheit19.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit19.TabIndex = 119
        Me.ComboBoxEinheit19.Text = My.MySettings.Default.ME19
        '
        'ComboBoxEinheit18
        '
        Me.ComboBoxEinheit18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit18.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit18.FormattingEnabled = True
        Me.ComboBoxEinheit18.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit18.Location = New System.Drawing.Point(304, 911)
        Me.ComboBoxEinheit18.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit18.Name = "ComboBoxEinheit18"
        Me.ComboBoxEinheit18.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit18.TabIndex = 118
        Me.ComboBoxEinheit18.Text = My.MySettings.Default.ME18
        '
        'ComboBoxEinheit17
        '
        Me.ComboBoxEinheit17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit17.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME17", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit17.FormattingEnabled = True
        Me.ComboBoxEinheit17.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit17.Location = New System.Drawing.Point(304, 860)
        Me.ComboBoxEinheit17.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit17.Name = "ComboBoxEinheit17"
        Me.ComboBoxEinheit17.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit17.TabIndex = 117
        Me.ComboBoxEinheit17.Text = My.MySettings.Default.ME17
        '
        'ComboBoxEinheit16
        '
        Me.ComboBoxEinheit16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit16.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME16", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit16.FormattingEnabled = True
        Me.ComboBoxEinheit16.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit16.Location = New System.Drawing.Point(304, 810)
        Me.ComboBoxEinheit16.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit16.Name = "ComboBoxEinheit16"
        Me.ComboBoxEinheit16.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit16.TabIndex = 116
        Me.ComboBoxEinheit16.Text = My.MySettings.Default.ME16
        '
        'ComboBoxEinheit15
        '
        Me.ComboBoxEinheit15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit15.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME15", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit15.FormattingEnabled = True
        Me.ComboBoxEinheit15.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit15.Location = New System.Drawing.Point(304, 760)
        Me.ComboBoxEinheit15.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit15.Name = "ComboBoxEinheit15"
        Me.ComboBoxEinheit15.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit15.TabIndex = 115
        Me.ComboBoxEinheit15.Text = My.MySettings.Default.ME15
        '
        'ComboBoxEinheit14
        '
        Me.ComboBoxEinheit14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit14.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME14", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit14.FormattingEnabled = True
        Me.ComboBoxEinheit14.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit14.Location = New System.Drawing.Point(304, 708)
        Me.ComboBoxEinheit14.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit14.Name = "ComboBoxEinheit14"
        Me.ComboBoxEinheit14.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit14.TabIndex = 114
        Me.ComboBoxEinheit14.Text = My.MySettings.Default.ME14
        '
        'ComboBoxEinheit13
        '
        Me.ComboBoxEinheit13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME13", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit13.FormattingEnabled = True
        Me.ComboBoxEinheit13.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit13.Location = New System.Drawing.Point(304, 658)
        Me.ComboBoxEinheit13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit13.Name = "ComboBoxEinheit13"
        Me.ComboBoxEinheit13.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit13.TabIndex = 113
        Me.ComboBoxEinheit13.Text = My.MySettings.Default.ME13
        '
        'ComboBoxEinheit12
        '
        Me.ComboBoxEinheit12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit12.FormattingEnabled = True
        Me.ComboBoxEinheit12.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit12.Location = New System.Drawing.Point(304, 608)
        Me.ComboBoxEinheit12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit12.Name = "ComboBoxEinheit12"
        Me.ComboBoxEinheit12.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit12.TabIndex = 112
        Me.ComboBoxEinheit12.Text = My.MySettings.Default.ME12
        '
        'ComboBoxEinheit11
        '
        Me.ComboBoxEinheit11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit11.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME11", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit11.FormattingEnabled = True
        Me.ComboBoxEinheit11.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit11.Location = New System.Drawing.Point(304, 558)
        Me.ComboBoxEinheit11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit11.Name = "ComboBoxEinheit11"
        Me.ComboBoxEinheit11.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit11.TabIndex = 111
        Me.ComboBoxEinheit11.Text = My.MySettings.Default.ME11
        '
        'ComboBoxEinheit10
        '
        Me.ComboBoxEinheit10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit10.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME10", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit10.FormattingEnabled = True
        Me.ComboBoxEinheit10.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit10.Location = New System.Drawing.Point(304, 508)
        Me.ComboBoxEinheit10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit10.Name = "ComboBoxEinheit10"
        Me.ComboBoxEinheit10.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit10.TabIndex = 110
        Me.ComboBoxEinheit10.Text = My.MySettings.Default.ME10
        '
        'ComboBoxEinheit9
        '
        Me.ComboBoxEinheit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit9.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME9", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit9.FormattingEnabled = True
        Me.ComboBoxEinheit9.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit9.Location = New System.Drawing.Point(304, 458)
        Me.ComboBoxEinheit9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit9.Name = "ComboBoxEinheit9"
        Me.ComboBoxEinheit9.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit9.TabIndex = 109
        Me.ComboBoxEinheit9.Text = My.MySettings.Default.ME9
        '
        'ComboBoxEinheit8
        '
        Me.ComboBoxEinheit8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit8.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME8", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit8.FormattingEnabled = True
        Me.ComboBoxEinheit8.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit8.Location = New System.Drawing.Point(304, 408)
        Me.ComboBoxEinheit8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit8.Name = "ComboBoxEinheit8"
        Me.ComboBoxEinheit8.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit8.TabIndex = 108
        Me.ComboBoxEinheit8.Text = My.MySettings.Default.ME8
        '
        'ComboBoxEinheit7
        '
        Me.ComboBoxEinheit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit7.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME7", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit7.FormattingEnabled = True
        Me.ComboBoxEinheit7.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit7.Location = New System.Drawing.Point(304, 358)
        Me.ComboBoxEinheit7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit7.Name = "ComboBoxEinheit7"
        Me.ComboBoxEinheit7.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit7.TabIndex = 107
        Me.ComboBoxEinheit7.Text = My.MySettings.Default.ME7
        '
        'ComboBoxEinheit6
        '
        Me.ComboBoxEinheit6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit6.FormattingEnabled = True
        Me.ComboBoxEinheit6.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit6.Location = New System.Drawing.Point(304, 308)
        Me.ComboBoxEinheit6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit6.Name = "ComboBoxEinheit6"
        Me.ComboBoxEinheit6.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit6.TabIndex = 106
        Me.ComboBoxEinheit6.Text = My.MySettings.Default.ME6
        '
        'ComboBoxEinheit5
        '
        Me.ComboBoxEinheit5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit5.FormattingEnabled = True
        Me.ComboBoxEinheit5.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit5.Location = New System.Drawing.Point(304, 258)
        Me.ComboBoxEinheit5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit5.Name = "ComboBoxEinheit5"
        Me.ComboBoxEinheit5.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit5.TabIndex = 105
        Me.ComboBoxEinheit5.Text = My.MySettings.Default.ME5
        '
        'ComboBoxEinheit4
        '
        Me.ComboBoxEinheit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit4.FormattingEnabled = True
        Me.ComboBoxEinheit4.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit4.Location = New System.Drawing.Point(304, 208)
        Me.ComboBoxEinheit4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit4.Name = "ComboBoxEinheit4"
        Me.ComboBoxEinheit4.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit4.TabIndex = 104
        Me.ComboBoxEinheit4.Text = My.MySettings.Default.ME4
        '
        'ComboBoxEinheit3
        '
        Me.ComboBoxEinheit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit3.FormattingEnabled = True
        Me.ComboBoxEinheit3.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit3.Location = New System.Drawing.Point(304, 160)
        Me.ComboBoxEinheit3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit3.Name = "ComboBoxEinheit3"
        Me.ComboBoxEinheit3.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit3.TabIndex = 103
        Me.ComboBoxEinheit3.Text = My.MySettings.Default.ME3
        '
        'ComboBoxEinheit2
        '
        Me.ComboBoxEinheit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit2.FormattingEnabled = True
        Me.ComboBoxEinheit2.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit2.Location = New System.Drawing.Point(304, 108)
        Me.ComboBoxEinheit2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit2.Name = "ComboBoxEinheit2"
        Me.ComboBoxEinheit2.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit2.TabIndex = 102
        Me.ComboBoxEinheit2.Text = My.MySettings.Default.ME2
        '
        'ComboBoxEinheit1
        '
        Me.ComboBoxEinheit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit1.FormattingEnabled = True
        Me.ComboBoxEinheit1.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit1.Location = New System.Drawing.Point(304, 58)
        Me.ComboBoxEinheit1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit1.Name = "ComboBoxEinheit1"
        Me.ComboBoxEinheit1.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit1.TabIndex = 101
        Me.ComboBoxEinheit1.Text = My.MySettings.Default.ME1
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(352, 29)
        Me.Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 25)
        Me.Label26.TabIndex = 100
        Me.Label26.Text = "Einheit"
        '
        'ComboBoxMwSt24
        '
        Me.ComboBoxMwSt24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt24.FormattingEnabled = True
        Me.ComboBoxMwSt24.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt24.Location = New System.Drawing.Point(669, 1211)
        Me.ComboBoxMwSt24.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt24.Name = "ComboBoxMwSt24"
        Me.ComboBoxMwSt24.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt24.TabIndex = 99
        '
        'ComboBoxMwSt23
        '
        Me.ComboBoxMwSt23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt23.FormattingEnabled = True
        Me.ComboBoxMwSt23.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt23.Location = New System.Drawing.Point(669, 1161)
        Me.ComboBoxMwSt23.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt23.Name = "ComboBoxMwSt23"
        Me.ComboBoxMwSt23.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt23.TabIndex = 98
        '
        'ComboBoxMwSt22
        '
        Me.ComboBoxMwSt22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt22.FormattingEnabled = True
        Me.ComboBoxMwSt22.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt22.Location = New System.Drawing.Point(669, 1111)
        Me.ComboBoxMwSt22.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt22.Name = "ComboBoxMwSt22"
        Me.ComboBoxMwSt22.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt22.TabIndex = 97
        '
        'ComboBoxMwSt21
        '
        Me.ComboBoxMwSt21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt21.FormattingEnabled = True
        Me.ComboBoxMwSt21.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt21.Location = New System.Drawing.Point(669, 1061)
        Me.ComboBoxMwSt21.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt21.Name = "ComboBoxMwSt21"
        Me.ComboBoxMwSt21.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt21.TabIndex = 96
        '
        'ComboBoxMwSt20
        '
        Me.ComboBoxMwSt20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt20.FormattingEnabled = True
        Me.ComboBoxMwSt20.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt20.Location = New System.Drawing.Point(669, 1011)
        Me.ComboBoxMwSt20.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt20.Name = "ComboBoxMwSt20"
        Me.ComboBoxMwSt20.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt20.TabIndex = 95
        '
        'ComboBoxMwSt19
        '
        Me.ComboBoxMwSt19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt19.FormattingEnabled = True
        Me.ComboBoxMwSt19.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt19.Location = New System.Drawing.Point(669, 961)
        Me.ComboBoxMwSt19.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt19.Name = "ComboBoxMwSt19"
        Me.ComboBoxMwSt19.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt19.TabIndex = 94
        '
        'ComboBoxMwSt18
        '
        Me.ComboBoxMwSt18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt18.FormattingEnabled = True
        Me.ComboBoxMwSt18.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt18.Location = New System.Drawing.Point(669, 911)
        Me.ComboBoxMwSt18.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt18.Name = "ComboBoxMwSt18"
        Me.ComboBoxMwSt18.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt18.TabIndex = 93
        '
        'ComboBoxMwSt17
        '
        Me.ComboBoxMwSt17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt17.FormattingEnabled = True
        Me.ComboBoxMwSt17.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt17.Location = New System.Drawing.Point(669, 861)
        Me.ComboBoxMwSt17.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt17.Name = "ComboBoxMwSt17"
        Me.ComboBoxMwSt17.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt17.TabIndex = 92
        '
        'ComboBoxMwSt16
        '
        Me.ComboBoxMwSt16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt16.FormattingEnabled = True
        Me.ComboBoxMwSt16.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt16.Location = New System.Drawing.Point(669, 811)
        Me.ComboBoxMwSt16.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt16.Name = "ComboBoxMwSt16"
        Me.ComboBoxMwSt16.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt16.TabIndex = 91
        '
        'ComboBoxMwSt15
        '
        Me.ComboBoxMwSt15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt15.FormattingEnabled = True
        Me.ComboBoxMwSt15.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt15.Location = New System.Drawing.Point(669, 760)
        Me.ComboBoxMwSt15.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt15.Name = "ComboBoxMwSt15"
        Me.ComboBoxMwSt15.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt15.TabIndex = 90
        '
        'ComboBoxMwSt14
        '
        Me.ComboBoxMwSt14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt14.FormattingEnabled = True
        Me.ComboBoxMwSt14.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt14.Location = New System.Drawing.Point(669, 710)
        Me.ComboBoxMwSt14.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt14.Name = "ComboBoxMwSt14"
        Me.ComboBoxMwSt14.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt14.TabIndex = 89
        '
        'ComboBoxMwSt13
        '
        Me.ComboBoxMwSt13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt13.FormattingEnabled = True
        Me.ComboBoxMwSt13.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt13.Location = New System.Drawing.Point(669, 660)
        Me.ComboBoxMwSt13.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt13.Name = "ComboBoxMwSt13"
        Me.ComboBoxMwSt13.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt13.TabIndex = 88
        '
        'ComboBoxMwSt12
        '
        Me.ComboBoxMwSt12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt12.FormattingEnabled = True
        Me.ComboBoxMwSt12.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt12.Location = New System.Drawing.Point(669, 610)
        Me.ComboBoxMwSt12.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt12.Name = "ComboBoxMwSt12"
        Me.ComboBoxMwSt12.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt12.TabIndex = 87
        '
        'ComboBoxMwSt11
        '
        Me.ComboBoxMwSt11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt11.FormattingEnabled = True
        Me.ComboBoxMwSt11.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt11.Location = New System.Drawing.Point(669, 560)
        Me.ComboBoxMwSt11.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt11.Name = "ComboBoxMwSt11"
        Me.ComboBoxMwSt11.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt11.TabIndex = 86
        '
        'ComboBoxMwSt10
        '
        Me.ComboBoxMwSt10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt10.FormattingEnabled = True
        Me.ComboBoxMwSt10.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt10.Location = New System.Drawing.Point(669, 510)
        Me.ComboBoxMwSt10.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt10.Name = "ComboBoxMwSt10"
        Me.ComboBoxMwSt10.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt10.TabIndex = 85
        '
        'ComboBoxMwSt9
        '
        Me.ComboBoxMwSt9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt9.FormattingEnabled = True
        Me.ComboBoxMwSt9.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt9.Location = New System.Drawing.Point(669, 460)
        Me.ComboBoxMwSt9.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt9.Name = "ComboBoxMwSt9"
        Me.ComboBoxMwSt9.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt9.TabIndex = 84
        '
        'ComboBoxMwSt8
        '
        Me.ComboBoxMwSt8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt8.FormattingEnabled = True
        Me.ComboBoxMwSt8.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt8.Location = New System.Drawing.Point(669, 410)
        Me.ComboBoxMwSt8.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt8.Name = "ComboBoxMwSt8"
        Me.ComboBoxMwSt8.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt8.TabIndex = 83
        '
        'ComboBoxMwSt7
        '
        Me.ComboBoxMwSt7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt7.FormattingEnabled = True
        Me.ComboBoxMwSt7.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt7.Location = New System.Drawing.Point(669, 361)
        Me.ComboBoxMwSt7.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt7.Name = "ComboBoxMwSt7"
        Me.ComboBoxMwSt7.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt7.TabIndex = 82
        '
        'ComboBoxMwSt6
        '
        Me.ComboBoxMwSt6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt6.FormattingEnabled = True
        Me.ComboBoxMwSt6.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt6.Location = New System.Drawing.Point(669, 310)
        Me.ComboBoxMwSt6.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt6.Name = "ComboBoxMwSt6"
        Me.ComboBoxMwSt6.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt6.TabIndex = 81
        '
        'ComboBoxMwSt5
        '
        Me.ComboBoxMwSt5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt5.FormattingEnabled = True
        Me.ComboBoxMwSt5.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt5.Location = New System.Drawing.Point(669, 260)
        Me.ComboBoxMwSt5.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt5.Name = "ComboBoxMwSt5"
        Me.ComboBoxMwSt5.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt5.TabIndex = 80
        '
        'ComboBoxMwSt4
        '
        Me.ComboBoxMwSt4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt4.FormattingEnabled = True
        Me.ComboBoxMwSt4.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt4.Location = New System.Drawing.Point(669, 208)
        Me.ComboBoxMwSt4.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt4.Name = "ComboBoxMwSt4"
        Me.ComboBoxMwSt4.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt4.TabIndex = 79
        '
        'ComboBoxMwSt3
        '
        Me.ComboBoxMwSt3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt3.FormattingEnabled = True
        Me.ComboBoxMwSt3.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt3.Location = New System.Drawing.Point(669, 160)
        Me.ComboBoxMwSt3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt3.Name = "ComboBoxMwSt3"
        Me.ComboBoxMwSt3.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt3.TabIndex = 78
        '
        'ComboBoxMwSt2
        '
        Me.ComboBoxMwSt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt2.FormattingEnabled = True
        Me.ComboBoxMwSt2.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt2.Location = New System.Drawing.Point(669, 110)
        Me.ComboBoxMwSt2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt2.Name = "ComboBoxMwSt2"
        Me.ComboBoxMwSt2.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt2.TabIndex = 77
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(664, 29)
        Me.Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 25)
        Me.Label36.TabIndex = 76
        Me.Label36.Text = "MwSt"
        '
        'ComboBoxMwSt1
        '
        Me.ComboBoxMwSt1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxMwSt1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMwSt1.FormattingEnabled = True
        Me.ComboBoxMwSt1.Items.AddRange(New Object() {"0", "19", "7", "2"})
        Me.ComboBoxMwSt1.Location = New System.Drawing.Point(669, 60)
        Me.ComboBoxMwSt1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxMwSt1.Name = "ComboBoxMwSt1"
        Me.ComboBoxMwSt1.Size = New System.Drawing.Size(76, 33)
        Me.ComboBoxMwSt1.TabIndex = 75
        '
        'NumericUpDownPreis24
        '
        Me.NumericUpDownPreis24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis24.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis24", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis24.DecimalPlaces = 2
        Me.NumericUpDownPreis24.Location = New System.Drawing.Point(516, 1211)
        Me.NumericUpDownPreis24.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis24.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis24.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis24.Name = "NumericUpDownPreis24"
        Me.NumericUpDownPreis24.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis24.TabIndex = 74
        Me.NumericUpDownPreis24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis24.Value = My.MySettings.Default.ArtPreis24
        '
        'NumericUpDownAnzahl24
        '
        Me.NumericUpDownAnzahl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl24.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl24", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl24.DecimalPlaces = 2
        Me.NumericUpDownAnzahl24.Location = New System.Drawing.Point(172, 1211)
        Me.NumericUpDownAnzahl24.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl24.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl24.Name = "NumericUpDownAnzahl24"
        Me.NumericUpDownAnzahl24.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl24.TabIndex = 73
        Me.NumericUpDownAnzahl24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl24.Value = My.MySettings.Default.ArtAnzahl24
        '
        'TextBoxArtikel24
        '
        Me.TextBoxArtikel24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel24.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel24.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art24", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel24.Location = New System.Drawing.Point(43, 1210)
        Me.TextBoxArtikel24.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel24.Multiline = True
        Me.TextBoxArtikel24.Name = "TextBoxArtikel24"
        Me.TextBoxArtikel24.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel24.TabIndex = 72
        Me.TextBoxArtikel24.Text = My.MySettings.Default.Art24
        '
        'NumericUpDownPreis23
        '
        Me.NumericUpDownPreis23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis23.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis23", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis23.DecimalPlaces = 2
        Me.NumericUpDownPreis23.Location = New System.Drawing.Point(516, 1161)
        Me.NumericUpDownPreis23.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis23.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis23.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis23.Name = "NumericUpDownPreis23"
        Me.NumericUpDownPreis23.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis23.TabIndex = 71
        Me.NumericUpDownPreis23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis23.Value = My.MySettings.Default.ArtPreis23
        '
        'NumericUpDownAnzahl23
        '
        Me.NumericUpDownAnzahl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl23.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl23", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl23.DecimalPlaces = 2
        Me.NumericUpDownAnzahl23.Location = New System.Drawing.Point(172, 1161)
        Me.NumericUpDownAnzahl23.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl23.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl23.Name = "NumericUpDownAnzahl23"
        Me.NumericUpDownAnzahl23.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl23.TabIndex = 70
        Me.NumericUpDownAnzahl23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl23.Value = My.MySettings.Default.ArtAnzahl23
        '
        'TextBoxArtikel23
        '
        Me.TextBoxArtikel23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel23.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel23.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel23.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art23", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel23.Location = New System.Drawing.Point(43, 1160)
        Me.TextBoxArtikel23.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel23.Multiline = True
        Me.TextBoxArtikel23.Name = "TextBoxArtikel23"
        Me.TextBoxArtikel23.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel23.TabIndex = 69
        Me.TextBoxArtikel23.Text = My.MySettings.Default.Art23
        '
        'NumericUpDownPreis22
        '
        Me.NumericUpDownPreis22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis22.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis22", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis22.DecimalPlaces = 2
        Me.NumericUpDownPreis22.Location = New System.Drawing.Point(516, 1111)
        Me.NumericUpDownPreis22.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis22.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis22.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis22.Name = "NumericUpDownPreis22"
        Me.NumericUpDownPreis22.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis22.TabIndex = 68
        Me.NumericUpDownPreis22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis22.Value = My.MySettings.Default.ArtPreis22
        '
        'NumericUpDownAnzahl22
        '
        Me.NumericUpDownAnzahl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl22.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl22", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl22.DecimalPlaces = 2
        Me.NumericUpDownAnzahl22.Location = New System.Drawing.Point(172, 1111)
        Me.NumericUpDownAnzahl22.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl22.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl22.Name = "NumericUpDownAnzahl22"
        Me.NumericUpDownAnzahl22.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl22.TabIndex = 67
        Me.NumericUpDownAnzahl22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl22.Value = My.MySettings.Default.ArtAnzahl22
        '
        'TextBoxArtikel22
        '
        Me.TextBoxArtikel22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel22.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel22.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel22.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art22", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel22.Location = New System.Drawing.Point(43, 1110)
        Me.TextBoxArtikel22.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel22.Multiline = True
        Me.TextBoxArtikel22.Name = "TextBoxArtikel22"
        Me.TextBoxArtikel22.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel22.TabIndex = 66
        Me.TextBoxArtikel22.Text = My.MySettings.Default.Art22
        '
        'NumericUpDownPreis21
        '
        Me.NumericUpDownPreis21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis21.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis21", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis21.DecimalPlaces = 2
        Me.NumericUpDownPreis21.Location = New System.Drawing.Point(516, 1061)
        Me.NumericUpDownPreis21.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis21.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis21.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis21.Name = "NumericUpDownPreis21"
        Me.NumericUpDownPreis21.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis21.TabIndex = 65
        Me.NumericUpDownPreis21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis21.Value = My.MySettings.Default.ArtPreis21
        '
        'NumericUpDownAnzahl21
        '
        Me.NumericUpDownAnzahl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl21.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl21", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl21.DecimalPlaces = 2
        Me.NumericUpDownAnzahl21.Location = New System.Drawing.Point(172, 1061)
        Me.NumericUpDownAnzahl21.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl21.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl21.Name = "NumericUpDownAnzahl21"
        Me.NumericUpDownAnzahl21.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl21.TabIndex = 64
        Me.NumericUpDownAnzahl21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl21.Value = My.MySettings.Default.ArtAnzahl21
        '
        'TextBoxArtikel21
        '
        Me.TextBoxArtikel21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel21.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel21.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel21.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art21", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel21.Location = New System.Drawing.Point(43, 1060)
        Me.TextBoxArtikel21.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel21.Multiline = True
        Me.TextBoxArtikel21.Name = "TextBoxArtikel21"
        Me.TextBoxArtikel21.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel21.TabIndex = 63
        Me.TextBoxArtikel21.Text = My.MySettings.Default.Art21
        '
        'NumericUpDownPreis20
        '
        Me.NumericUpDownPreis20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis20.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis20.DecimalPlaces = 2
        Me.NumericUpDownPreis20.Location = New System.Drawing.Point(516, 1011)
        Me.NumericUpDownPreis20.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis20.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis20.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis20.Name = "NumericUpDownPreis20"
        Me.NumericUpDownPreis20.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis20.TabIndex = 62
        Me.NumericUpDownPreis20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis20.Value = My.MySettings.Default.ArtPreis20
        '
        'NumericUpDownAnzahl20
        '
        Me.NumericUpDownAnzahl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl20.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl20.DecimalPlaces = 2
        Me.NumericUpDownAnzahl20.Location = New System.Drawing.Point(172, 1011)
        Me.NumericUpDownAnzahl20.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl20.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl20.Name = "NumericUpDownAnzahl20"
        Me.NumericUpDownAnzahl20.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl20.TabIndex = 61
        Me.NumericUpDownAnzahl20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl20.Value = My.MySettings.Default.ArtAnzahl20
        '
        'TextBoxArtikel20
        '
        Me.TextBoxArtikel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel20.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel20.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel20.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art20", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel20.Location = New System.Drawing.Point(43, 1010)
        Me.TextBoxArtikel20.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel20.Multiline = True
        Me.TextBoxArtikel20.Name = "TextBoxArtikel20"
        Me.TextBoxArtikel20.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel20.TabIndex = 60
        Me.TextBoxArtikel20.Text = My.MySettings.Default.Art20
        '
        'NumericUpDownPreis19
        '
        Me.NumericUpDownPreis19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis19.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis19", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis19.DecimalPlaces = 2
        Me.NumericUpDownPreis19.Location = New System.Drawing.Point(516, 961)
        Me.NumericUpDownPreis19.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis19.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis19.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis19.Name = "NumericUpDownPreis19"
        Me.NumericUpDownPreis19.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis19.TabIndex = 59
        Me.NumericUpDownPreis19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis19.Value = My.MySettings.Default.ArtPreis19
        '
        'NumericUpDownAnzahl19
        '
        Me.NumericUpDownAnzahl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl19.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl19", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl19.DecimalPlaces = 2
        Me.NumericUpDownAnzahl19.Location = New System.Drawing.Point(172, 961)
        Me.NumericUpDownAnzahl19.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownAnzahl19.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDownAnzahl19.Name = "NumericUpDownAnzahl19"
        Me.NumericUpDownAnzahl19.Size = New System.Drawing.Size(120, 31)
        Me.NumericUpDownAnzahl19.TabIndex = 58
        Me.NumericUpDownAnzahl19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownAnzahl19.Value = My.MySettings.Default.ArtAnzahl19
        '
        'TextBoxArtikel19
        '
        Me.TextBoxArtikel19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxArtikel19.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxArtikel19.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TextBoxArtikel19.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Art19", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxArtikel19.Location = New System.Drawing.Point(43, 960)
        Me.TextBoxArtikel19.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxArtikel19.Multiline = True
        Me.TextBoxArtikel19.Name = "TextBoxArtikel19"
        Me.TextBoxArtikel19.Size = New System.Drawing.Size(113, 35)
        Me.TextBoxArtikel19.TabIndex = 57
        Me.TextBoxArtikel19.Text = My.MySettings.Default.Art19
        '
        'NumericUpDownPreis18
        '
        Me.NumericUpDownPreis18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownPreis18.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtPreis18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownPreis18.DecimalPlaces = 2
        Me.NumericUpDownPreis18.Location = New System.Drawing.Point(516, 911)
        Me.NumericUpDownPreis18.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownPreis18.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NumericUpDownPreis18.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.NumericUpDownPreis18.Name = "NumericUpDownPreis18"
        Me.NumericUpDownPreis18.Size = New System.Drawing.Size(141, 31)
        Me.NumericUpDownPreis18.TabIndex = 56
        Me.NumericUpDownPreis18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownPreis18.Value = My.MySettings.Default.ArtPreis18
        '
        'NumericUpDownAnzahl18
        '
        Me.NumericUpDownAnzahl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownAnzahl18.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ArtAnzahl18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAnzahl18.DecimalPlaces = 2
        Me.NumericUpDownAnzahl18.Location = New System.Drawing.Point(172, 911)
    End Sub

End Class
