Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelRechnungsdaten.Controls.Add(Me.ComboBoxStatus)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label35)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label28)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxBemerkung)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label37)
        Me.PanelRechnungsdaten.Controls.Add(Me.LinkLabelErhöhen)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxDatumRechnung)
        Me.PanelRechnungsdaten.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelRechnungsdaten.Location = New System.Drawing.Point(0, 0)
        Me.PanelRechnungsdaten.Name = "PanelRechnungsdaten"
        Me.PanelRechnungsdaten.Size = New System.Drawing.Size(274, 221)
        Me.PanelRechnungsdaten.TabIndex = 59
        '
        'PanelTitelRechnung
        '
        Me.PanelTitelRechnung.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelRechnung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelRechnung.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelRechnung.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelRechnung.Name = "PanelTitelRechnung"
        Me.PanelTitelRechnung.Size = New System.Drawing.Size(272, 25)
        Me.PanelTitelRechnung.TabIndex = 56
        '
        'LinkLabelNeueRechnung
        '
        Me.LinkLabelNeueRechnung.Location = New System.Drawing.Point(100, 28)
        Me.LinkLabelNeueRechnung.Name = "LinkLabelNeueRechnung"
        Me.LinkLabelNeueRechnung.Size = New System.Drawing.Size(91, 19)
        Me.LinkLabelNeueRechnung.TabIndex = 35
        Me.LinkLabelNeueRechnung.TabStop = True
        Me.LinkLabelNeueRechnung.Text = "Neue Rechnung"
        Me.LinkLabelNeueRechnung.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelNeueRechnung, "Löscht alle Eingaben und erhöht die Rechnungs- und Kundennummer")
        '
        'TextBoxRechnungsnummer
        '
        Me.TextBoxRechnungsnummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReNummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRechnungsnummer.Location = New System.Drawing.Point(107, 47)
        Me.TextBoxRechnungsnummer.Name = "TextBoxRechnungsnummer"
        Me.TextBoxRechnungsnummer.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxRechnungsnummer.TabIndex = 31
        Me.TextBoxRechnungsnummer.Text = My.MySettings.Default.ReNummer
        '
        'TextBoxDatumLieferung
        '
        Me.TextBoxDatumLieferung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReLieferdatum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDatumLieferung.Location = New System.Drawing.Point(107, 99)
        Me.TextBoxDatumLieferung.Name = "TextBoxDatumLieferung"
        Me.TextBoxDatumLieferung.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxDatumLieferung.TabIndex = 29
        Me.TextBoxDatumLieferung.Text = My.MySettings.Default.ReLieferdatum
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(12, 50)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(74, 13)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Rechnungsnr."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(12, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Lieferdatum"
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {"Offen", "Bezahlt", "Zahlungserinnerung", "1. Mahnung", "2. Mahnung", "3. Mahnung", "Storniert", "Nicht gezahlt"})
        Me.ComboBoxStatus.Location = New System.Drawing.Point(107, 178)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(155, 21)
        Me.ComboBoxStatus.TabIndex = 40
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(12, 133)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(61, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "Bemerkung"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(12, 76)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Datum"
        '
        'TextBoxBemerkung
        '
        Me.TextBoxBemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bemerkung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(107, 125)
        Me.TextBoxBemerkung.Multiline = True
        Me.TextBoxBemerkung.Name = "TextBoxBemerkung"
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(155, 38)
        Me.TextBoxBemerkung.TabIndex = 37
        Me.TextBoxBemerkung.Text = My.MySettings.Default.Bemerkung
        Me.ToolTip1.SetToolTip(Me.TextBoxBemerkung, "Diese Bemerkung erscheint unterhalb der Rechnung")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(12, 181)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 13)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Status"
        '
        'LinkLabelErhöhen
        '
        Me.LinkLabelErhöhen.AutoSize = True
        Me.LinkLabelErhöhen.Location = New System.Drawing.Point(217, 29)
        Me.LinkLabelErhöhen.Name = "LinkLabelErhöhen"
        Me.LinkLabelErhöhen.Size = New System.Drawing.Size(47, 13)
        Me.LinkLabelErhöhen.TabIndex = 38
        Me.LinkLabelErhöhen.TabStop = True
        Me.LinkLabelErhöhen.Text = "Erhöhen"
        Me.ToolTip1.SetToolTip(Me.LinkLabelErhöhen, "Erhöht die Rechnungs- und Kundennummer und trägt das aktuelle Datum ein")
        '
        'TextBoxDatumRechnung
        '
        Me.TextBoxDatumRechnung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReDatum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDatumRechnung.Location = New System.Drawing.Point(107, 73)
        Me.TextBoxDatumRechnung.Name = "TextBoxDatumRechnung"
        Me.TextBoxDatumRechnung.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxDatumRechnung.TabIndex = 25
        Me.TextBoxDatumRechnung.Text = My.MySettings.Default.ReDatum
        Me.ToolTip1.SetToolTip(Me.TextBoxDatumRechnung, "Mit Eingabe von ""Datum"" wir der Begriff Datum durch das aktuelle Datum beim Ausdru" & _
        "ck ersetzt")
        '
        'PanelRechnungLinks
        '
        Me.PanelRechnungLinks.BackColor = System.Drawing.Color.Transparent
        Me.PanelRechnungLinks.Controls.Add(Me.PanelDatenbank)
        Me.PanelRechnungLinks.Controls.Add(Me.Panel3)
        Me.PanelRechnungLinks.Controls.Add(Me.PanelTitelEmpfänger)
        Me.PanelRechnungLinks.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelRechnungLinks.Location = New System.Drawing.Point(3, 3)
        Me.PanelRechnungLinks.Name = "PanelRechnungLinks"
        Me.PanelRechnungLinks.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelRechnungLinks.Size = New System.Drawing.Size(291, 744)
        Me.PanelRechnungLinks.TabIndex = 27
        '
        'PanelDatenbank
        '
        Me.PanelDatenbank.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelDatenbank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDatenbank.Controls.Add(Me.DataGridView1)
        Me.PanelDatenbank.Controls.Add(Me.ButtonAdresseVerwenden)
        Me.PanelDatenbank.Controls.Add(Me.ButtonAdresseHinzufügen)
        Me.PanelDatenbank.Controls.Add(Me.ButtonAdresseLöschen)
        Me.PanelDatenbank.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDatenbank.Location = New System.Drawing.Point(3, 288)
        Me.PanelDatenbank.Name = "PanelDatenbank"
        Me.PanelDatenbank.Size = New System.Drawing.Size(285, 453)
        Me.PanelDatenbank.TabIndex = 101
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.PostfachDataGridViewTextBoxColumn, Me.StraßeDataGridViewTextBoxColumn, Me.Land, Me.PostleitzahlDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.Kategorie, Me.Kundennummer})
        Me.DataGridView1.DataSource = Me.AdressenBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(22, 50)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(245, 317)
        Me.DataGridView1.TabIndex = 38
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachDataGridViewTextBoxColumn
        '
        Me.PostfachDataGridViewTextBoxColumn.DataPropertyName = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.HeaderText = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.Name = "PostfachDataGridViewTextBoxColumn"
        Me.PostfachDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StraßeDataGridViewTextBoxColumn
        '
        Me.StraßeDataGridViewTextBoxColumn.DataPropertyName = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.HeaderText = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.Name = "StraßeDataGridViewTextBoxColumn"
        Me.StraßeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Land
        '
        Me.Land.DataPropertyName = "Land"
        Me.Land.HeaderText = "Land"
        Me.Land.Name = "Land"
        Me.Land.ReadOnly = True
        '
        'PostleitzahlDataGridViewTextBoxColumn
        '
        Me.PostleitzahlDataGridViewTextBoxColumn.DataPropertyName = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.HeaderText = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.Name = "PostleitzahlDataGridViewTextBoxColumn"
        Me.PostleitzahlDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        Me.AnredeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Kategorie
        '
        Me.Kategorie.DataPropertyName = "Kategorie"
        Me.Kategorie.HeaderText = "Kategorie"
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.ReadOnly = True
        '
        'Kundennummer
        '
        Me.Kundennummer.DataPropertyName = "Kundennummer"
        Me.Kundennummer.HeaderText = "Kundennummer"
        Me.Kundennummer.Name = "Kundennummer"
        Me.Kundennummer.ReadOnly = True
        '
        'AdressenBindingSource
        '
        Me.AdressenBindingSource.DataMember = "Adressen"
        Me.AdressenBindingSource.DataSource = Me.DataSetAdressen
        '
        'DataSetAdressen
        '
        Me.DataSetAdressen.DataSetName = "DataSetAdressen"
        Me.DataSetAdressen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonAdresseVerwenden
        '
        Me.ButtonAdresseVerwenden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdresseVerwenden.Image = CType(resources.GetObject("ButtonAdresseVerwenden.Image"), System.Drawing.Image)
        Me.ButtonAdresseVerwenden.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseVerwenden.Location = New System.Drawing.Point(22, 373)
        Me.ButtonAdresseVerwenden.Name = "ButtonAdresseVerwenden"
        Me.ButtonAdresseVerwenden.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ButtonAdresseVerwenden.Size = New System.Drawing.Size(245, 30)
        Me.ButtonAdresseVerwenden.TabIndex = 37
        Me.ButtonAdresseVerwenden.Text = "    Adresse verwenden"
        Me.ButtonAdresseVerwenden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonAdresseVerwenden, "Speichert den kompletten Brief ab")
        Me.ButtonAdresseVerwenden.UseVisualStyleBackColor = True
        '
        'ButtonAdresseHinzufügen
        '
        Me.ButtonAdresseHinzufügen.Image = CType(resources.GetObject("ButtonAdresseHinzufügen.Image"), System.Drawing.Image)
        Me.ButtonAdresseHinzufügen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseHinzufügen.Location = New System.Drawing.Point(22, 14)
        Me.ButtonAdresseHinzufügen.Name = "ButtonAdresseHinzufügen"
        Me.ButtonAdresseHinzufügen.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ButtonAdresseHinzufügen.Size = New System.Drawing.Size(247, 30)
        Me.ButtonAdresseHinzufügen.TabIndex = 36
        Me.ButtonAdresseHinzufügen.Text = "    Adresse hinzufügen"
        Me.ButtonAdresseHinzufügen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonAdresseHinzufügen, "Speichert den kompletten Brief ab")
        Me.ButtonAdresseHinzufügen.UseVisualStyleBackColor = True
        '
        'ButtonAdresseLöschen
        '
        Me.ButtonAdresseLöschen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonAdresseLöschen.Image = CType(resources.GetObject("ButtonAdresseLöschen.Image"), System.Drawing.Image)
        Me.ButtonAdresseLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseLöschen.Location = New System.Drawing.Point(22, 409)
        Me.ButtonAdresseLöschen.Name = "ButtonAdresseLöschen"
        Me.ButtonAdresseLöschen.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.ButtonAdresseLöschen.Size = New System.Drawing.Size(245, 30)
        Me.ButtonAdresseLöschen.TabIndex = 35
        Me.ButtonAdresseLöschen.Text = "    Adresse löschen"
        Me.ButtonAdresseLöschen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonAdresseLöschen, "Speichert den kompletten Brief ab")
        Me.ButtonAdresseLöschen.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TextBoxAbsLand)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.ComboBoxKategorie)
        Me.Panel3.Controls.Add(Me.ComboBoxAnrede)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.TextBoxAbsPLZ)
        Me.Panel3.Controls.Add(Me.TextBoxAbsVorname)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Controls.Add(Me.LinkLabelAdrLöschen)
        Me.Panel3.Controls.Add(Me.TextBoxKundennummer)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.TextBoxAbsOrt)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.TextBoxAbsName)
        Me.Panel3.Controls.Add(Me.TextBoxAbsPostfach)
        Me.Panel3.Controls.Add(Me.TextBoxAbsFirma)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.TextBoxAbsPos)
        Me.Panel3.Controls.Add(Me.TextBoxAbsStraße)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(285, 260)
        Me.Panel3.TabIndex = 41
        '
        'TextBoxAbsLand
        '
        Me.TextBoxAbsLand.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsLand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsLand.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrLand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsLand.Location = New System.Drawing.Point(114, 180)
        Me.TextBoxAbsLand.Name = "TextBoxAbsLand"
        Me.TextBoxAbsLand.Size = New System.Drawing.Size(24, 20)
        Me.TextBoxAbsLand.TabIndex = 47
        Me.TextBoxAbsLand.Text = My.MySettings.Default.AdrLand
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(19, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Kategorie"
        '
        'ComboBoxKategorie
        '
        Me.ComboBoxKategorie.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrKategorie", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxKategorie.FormattingEnabled = True
        Me.ComboBoxKategorie.ItemHeight = 13
        Me.ComboBoxKategorie.Items.AddRange(New Object() {"Privat", "Geschäftlich", "Verein", "Freunde", "Bekannte", "Gruppe 1", "Gruppe 2", "Gruppe 3", "Gruppe 4", "Gruppe 5"})
        Me.ComboBoxKategorie.Location = New System.Drawing.Point(114, 232)
        Me.ComboBoxKategorie.Name = "ComboBoxKategorie"
        Me.ComboBoxKategorie.Size = New System.Drawing.Size(155, 21)
        Me.ComboBoxKategorie.TabIndex = 51
        Me.ComboBoxKategorie.Text = My.MySettings.Default.AdrKategorie
        '
        'ComboBoxAnrede
        '
        Me.ComboBoxAnrede.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrAnrede", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxAnrede.FormattingEnabled = True
        Me.ComboBoxAnrede.Items.AddRange(New Object() {"Frau", "Herr", "Fam."})
        Me.ComboBoxAnrede.Location = New System.Drawing.Point(114, 23)
        Me.ComboBoxAnrede.Name = "ComboBoxAnrede"
        Me.ComboBoxAnrede.Size = New System.Drawing.Size(155, 21)
        Me.ComboBoxAnrede.TabIndex = 40
        Me.ComboBoxAnrede.Text = My.MySettings.Default.AdrAnrede
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(19, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Anrede"
        '
        'TextBoxAbsPLZ
        '
        Me.TextBoxAbsPLZ.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPLZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPLZ.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPLZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPLZ.Location = New System.Drawing.Point(144, 180)
        Me.TextBoxAbsPLZ.Name = "TextBoxAbsPLZ"
        Me.TextBoxAbsPLZ.Size = New System.Drawing.Size(46, 20)
        Me.TextBoxAbsPLZ.TabIndex = 48
        Me.TextBoxAbsPLZ.Text = My.MySettings.Default.AdrPLZ
        '
        'TextBoxAbsVorname
        '
        Me.TextBoxAbsVorname.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsVorname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsVorname.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrVorname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsVorname.Location = New System.Drawing.Point(114, 76)
        Me.TextBoxAbsVorname.Name = "TextBoxAbsVorname"
        Me.TextBoxAbsVorname.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxAbsVorname.TabIndex = 42
        Me.TextBoxAbsVorname.Text = My.MySettings.Default.AdrVorname
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(19, 209)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 13)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Kundennr."
        '
        'LinkLabelAdrLöschen
        '
        Me.LinkLabelAdrLöschen.Location = New System.Drawing.Point(179, 6)
        Me.LinkLabelAdrLöschen.Name = "LinkLabelAdrLöschen"
        Me.LinkLabelAdrLöschen.Size = New System.Drawing.Size(94, 23)
        Me.LinkLabelAdrLöschen.TabIndex = 34
        Me.LinkLabelAdrLöschen.TabStop = True
        Me.LinkLabelAdrLöschen.Text = "Adresse löschen"
        Me.LinkLabelAdrLöschen.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelAdrLöschen, "Löscht die eingetragene Adresse")
        '
        'TextBoxKundennummer
        '
        Me.TextBoxKundennummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReKundennummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxKundennummer.Location = New System.Drawing.Point(114, 206)
        Me.TextBoxKundennummer.Name = "TextBoxKundennummer"
        Me.TextBoxKundennummer.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxKundennummer.TabIndex = 50
        Me.TextBoxKundennummer.Text = My.MySettings.Default.ReKundennummer
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(19, 53)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Firma"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(19, 79)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Vor- / Nachname"
        '
        'TextBoxAbsOrt
        '
        Me.TextBoxAbsOrt.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsOrt.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrOrt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsOrt.Location = New System.Drawing.Point(196, 180)
        Me.TextBoxAbsOrt.Name = "TextBoxAbsOrt"
        Me.TextBoxAbsOrt.Size = New System.Drawing.Size(73, 20)
        Me.TextBoxAbsOrt.TabIndex = 49
        Me.TextBoxAbsOrt.Text = My.MySettings.Default.AdrOrt
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(19, 105)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Position etc."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(19, 157)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Straße"
        '
        'TextBoxAbsName
        '
        Me.TextBoxAbsName.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsName.Location = New System.Drawing.Point(186, 76)
        Me.TextBoxAbsName.Name = "TextBoxAbsName"
        Me.TextBoxAbsName.Size = New System.Drawing.Size(83, 20)
        Me.TextBoxAbsName.TabIndex = 43
        Me.TextBoxAbsName.Text = My.MySettings.Default.AdrName
        '
        'TextBoxAbsPostfach
        '
        Me.TextBoxAbsPostfach.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPostfach.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPostfach.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPostfach", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPostfach.Location = New System.Drawing.Point(114, 128)
        Me.TextBoxAbsPostfach.Name = "TextBoxAbsPostfach"
        Me.TextBoxAbsPostfach.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxAbsPostfach.TabIndex = 45
        Me.TextBoxAbsPostfach.Text = My.MySettings.Default.AdrPostfach
        '
        'TextBoxAbsFirma
        '
        Me.TextBoxAbsFirma.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsFirma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrFirma", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsFirma.Location = New System.Drawing.Point(114, 50)
        Me.TextBoxAbsFirma.Name = "TextBoxAbsFirma"
        Me.TextBoxAbsFirma.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxAbsFirma.TabIndex = 41
        Me.TextBoxAbsFirma.Text = My.MySettings.Default.AdrFirma
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(19, 183)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 13)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "L / PLZ / Ort"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(19, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(49, 13)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Postfach"
        '
        'TextBoxAbsPos
        '
        Me.TextBoxAbsPos.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPos.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPos.Location = New System.Drawing.Point(114, 102)
        Me.TextBoxAbsPos.Name = "TextBoxAbsPos"
        Me.TextBoxAbsPos.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxAbsPos.TabIndex = 44
        Me.TextBoxAbsPos.Text = My.MySettings.Default.AdrPosition
        '
        'TextBoxAbsStraße
        '
        Me.TextBoxAbsStraße.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsStraße.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsStraße.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrStraße", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsStraße.Location = New System.Drawing.Point(114, 154)
        Me.TextBoxAbsStraße.Name = "TextBoxAbsStraße"
        Me.TextBoxAbsStraße.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxAbsStraße.TabIndex = 46
        Me.TextBoxAbsStraße.Text = My.MySettings.Default.AdrStraße
        '
        'PanelTitelEmpfänger
        '
        Me.PanelTitelEmpfänger.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelEmpfänger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelEmpfänger.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelEmpfänger.Location = New System.Drawing.Point(3, 3)
        Me.PanelTitelEmpfänger.Name = "PanelTitelEmpfänger"
        Me.PanelTitelEmpfänger.Size = New System.Drawing.Size(285, 25)
        Me.PanelTitelEmpfänger.TabIndex = 54
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.PanelDesignRechts)
        Me.TabPage1.Controls.Add(Me.PanelLinks)
        Me.TabPage1.Controls.Add(Me.PanelMusterSchnitt)
        Me.TabPage1.Controls.Add(Me.PanelMusterBild)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1000, 750)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Design"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(316, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(535, 570)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'PanelDesignRechts
        '
        Me.PanelDesignRechts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelDesignRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelDesignRechts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDesignRechts.Controls.Add(Me.ButtonMusterZurücksetzen)
        Me.PanelDesignRechts.Controls.Add(Me.Label40)
        Me.PanelDesignRechts.Controls.Add(Me.ToolStrip1)
        Me.PanelDesignRechts.Controls.Add(Me.TrackBarHelligkeit)
        Me.PanelDesignRechts.Controls.Add(Me.Label41)
        Me.PanelDesignRechts.Controls.Add(Me.TrackBarFarbverschiebung)
        Me.PanelDesignRechts.Controls.Add(Me.Label42)
        Me.PanelDesignRechts.Controls.Add(Me.TrackBarTransparenz)
        Me.PanelDesignRechts.Controls.Add(Me.PanelTitelEinstellungen)
        Me.PanelDesignRechts.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelDesignRechts.Location = New System.Drawing.Point(851, 0)
        Me.PanelDesignRechts.Name = "PanelDesignRechts"
        Me.PanelDesignRechts.Size = New System.Drawing.Size(149, 570)
        Me.PanelDesignRechts.TabIndex = 49
        '
        'ButtonMusterZurücksetzen
        '
        Me.ButtonMusterZurücksetzen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterZurücksetzen.Image = CType(resources.GetObject("ButtonMusterZurücksetzen.Image"), System.Drawing.Image)
        Me.ButtonMusterZurücksetzen.Location = New System.Drawing.Point(105, 488)
        Me.ButtonMusterZurücksetzen.Name = "ButtonMusterZurücksetzen"
        Me.ButtonMusterZurücksetzen.Size = New System.Drawing.Size(36, 37)
        Me.ButtonMusterZurücksetzen.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.ButtonMusterZurücksetzen, "Stellt die Standardwerte wieder her")
        Me.ButtonMusterZurücksetzen.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(15, 380)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(86, 20)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Musterhelligkeit"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripButtonKartengröße, Me.ToolStripSeparator6, Me.ToolStripButtonSchriftGross, Me.ToolStripButtonHintergrund, Me.ToolStripButtonBild, Me.ToolStripSeparator7, Me.ToolStripButtonLinks1, Me.ToolStripButtonZentriert1, Me.ToolStripButtonRechts1, Me.ToolStripSeparator8, Me.ToolStripButtonLinks2, Me.ToolStripButtonZentriert2, Me.ToolStripButtonRechts2})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2, 10, 1, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(147, 321)
        Me.ToolStrip1.TabIndex = 46
        Me.ToolStrip1.Text = "ToolStripRechts"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Ansicht ganze Seite", "Ansicht Oben", "Ansicht Unten"})
        Me.ToolStripComboBox1.Margin = New System.Windows.Forms.Padding(4, 0, 3, 8)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(136, 23)
        '
        'ToolStripButtonKartengröße
        '
        Me.ToolStripButtonKartengröße.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonKartengröße.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonKartengröße.Image = CType(resources.GetObject("ToolStripButtonKartengröße.Image"), System.Drawing.Image)
        Me.ToolStripButtonKartengröße.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonKartengröße.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonKartengröße.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonKartengröße.Name = "ToolStripButtonKartengröße"
        Me.ToolStripButtonKartengröße.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonKartengröße.Text = "  Einstellungen"
        Me.ToolStripButtonKartengröße.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(143, 6)
        '
        'ToolStripButtonSchriftGross
        '
        Me.ToolStripButtonSchriftGross.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonSchriftGross.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonSchriftGross.Image = CType(resources.GetObject("ToolStripButtonSchriftGross.Image"), System.Drawing.Image)
        Me.ToolStripButtonSchriftGross.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonSchriftGross.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSchriftGross.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonSchriftGross.Name = "ToolStripButtonSchriftGross"
        Me.ToolStripButtonSchriftGross.RightToLeftAutoMirrorImage = True
        Me.ToolStripButtonSchriftGross.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonSchriftGross.Text = "  Schriftarten"
        Me.ToolStripButtonSchriftGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonHintergrund
        '
        Me.ToolStripButtonHintergrund.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonHintergrund.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonHintergrund.Image = CType(resources.GetObject("ToolStripButtonHintergrund.Image"), System.Drawing.Image)
        Me.ToolStripButtonHintergrund.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonHintergrund.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHintergrund.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonHintergrund.Name = "ToolStripButtonHintergrund"
        Me.ToolStripButtonHintergrund.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonHintergrund.Text = "  Hintergrund"
        Me.ToolStripButtonHintergrund.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonBild
        '
        Me.ToolStripButtonBild.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonBild.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonBild.Image = CType(resources.GetObject("ToolStripButtonBild.Image"), System.Drawing.Image)
        Me.ToolStripButtonBild.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonBild.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBild.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonBild.Name = "ToolStripButtonBild"
        Me.ToolStripButtonBild.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonBild.Text = "  Bild"
        Me.ToolStripButtonBild.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(143, 6)
        '
        'ToolStripButtonLinks1
        '
        Me.ToolStripButtonLinks1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonLinks1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonLinks1.Image = CType(resources.GetObject("ToolStripButtonLinks1.Image"), System.Drawing.Image)
        Me.ToolStripButtonLinks1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLinks1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonLinks1.Name = "ToolStripButtonLinks1"
        Me.ToolStripButtonLinks1.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonLinks1.Text = "  Oben Linksbündig"
        Me.ToolStripButtonLinks1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonZentriert1
        '
        Me.ToolStripButtonZentriert1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonZentriert1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonZentriert1.Image = CType(resources.GetObject("ToolStripButtonZentriert1.Image"), System.Drawing.Image)
        Me.ToolStripButtonZentriert1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonZentriert1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonZentriert1.Name = "ToolStripButtonZentriert1"
        Me.ToolStripButtonZentriert1.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonZentriert1.Text = "  Oben Zentriert"
        Me.ToolStripButtonZentriert1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripButtonRechts1
        '
        Me.ToolStripButtonRechts1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRechts1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonRechts1.Image = CType(resources.GetObject("ToolStripButtonRechts1.Image"), System.Drawing.Image)
        Me.ToolStripButtonRechts1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRechts1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonRechts1.Name = "ToolStripButtonRechts1"
        Me.ToolStripButtonRechts1.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonRechts1.Text = "  Oben Rechtsb."
        Me.ToolStripButtonRechts1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(143, 6)
        '
        'ToolStripButtonLinks2
        '
        Me.ToolStripButtonLinks2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonLinks2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonLinks2.Image = CType(resources.GetObject("ToolStripButtonLinks2.Image"), System.Drawing.Image)
        Me.ToolStripButtonLinks2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLinks2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonLinks2.Name = "ToolStripButtonLinks2"
        Me.ToolStripButtonLinks2.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonLinks2.Text = "  Unten Linksbündig"
        Me.ToolStripButtonLinks2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks2.ToolTipText = "Kontodaten werden linksbündig ausgerichtet"
        '
        'ToolStripButtonZentriert2
        '
        Me.ToolStripButtonZentriert2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonZentriert2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonZentriert2.Image = CType(resources.GetObject("ToolStripButtonZentriert2.Image"), System.Drawing.Image)
        Me.ToolStripButtonZentriert2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonZentriert2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonZentriert2.Name = "ToolStripButtonZentriert2"
        Me.ToolStripButtonZentriert2.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonZentriert2.Text = "  Unten Zentriert"
        Me.ToolStripButtonZentriert2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert2.ToolTipText = "Kontodaten werden zentriert ausgerichtet"
        '
        'ToolStripButtonRechts2
        '
        Me.ToolStripButtonRechts2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRechts2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonRechts2.Image = CType(resources.GetObject("ToolStripButtonRechts2.Image"), System.Drawing.Image)
        Me.ToolStripButtonRechts2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRechts2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonRechts2.Name = "ToolStripButtonRechts2"
        Me.ToolStripButtonRechts2.Size = New System.Drawing.Size(133, 20)
        Me.ToolStripButtonRechts2.Text = "  Unten Rechtsb."
        Me.ToolStripButtonRechts2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts2.ToolTipText = "Kontodaten werden rechtsbündig ausgerichtet"
        '
        'TrackBarHelligkeit
        '
        Me.TrackBarHelligkeit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarHelligkeit.LargeChange = 10
        Me.TrackBarHelligkeit.Location = New System.Drawing.Point(9, 351)
        Me.TrackBarHelligkeit.Maximum = 19
        Me.TrackBarHelligkeit.Minimum = 1
        Me.TrackBarHelligkeit.Name = "TrackBarHelligkeit"
        Me.TrackBarHelligkeit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBarHelligkeit.RightToLeftLayout = True
        Me.TrackBarHelligkeit.Size = New System.Drawing.Size(126, 45)
        Me.TrackBarHelligkeit.SmallChange = 5
        Me.TrackBarHelligkeit.TabIndex = 4
        Me.TrackBarHelligkeit.TickFrequency = 3
        Me.TrackBarHelligkeit.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarHelligkeit, "Verändert die Helligkeit des Musters")
        Me.TrackBarHelligkeit.Value = 19
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(15, 482)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(126, 13)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "Musterfarbe"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBarFarbverschiebung
        '
        Me.TrackBarFarbverschiebung.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarFarbverschiebung.LargeChange = 10
        Me.TrackBarFarbverschiebung.Location = New System.Drawing.Point(9, 450)
        Me.TrackBarFarbverschiebung.Maximum = 251
        Me.TrackBarFarbverschiebung.Name = "TrackBarFarbverschiebung"
        Me.TrackBarFarbverschiebung.Size = New System.Drawing.Size(126, 45)
        Me.TrackBarFarbverschiebung.SmallChange = 5
        Me.TrackBarFarbverschiebung.TabIndex = 47
        Me.TrackBarFarbverschiebung.TickFrequency = 25
        Me.TrackBarFarbverschiebung.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarFarbverschiebung, "Verändert die Farbe des Musters")
        Me.TrackBarFarbverschiebung.Value = 1
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(15, 431)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(126, 13)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Mustertransparenz"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBarTransparenz
        '
        Me.TrackBarTransparenz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarTransparenz.LargeChange = 10
        Me.TrackBarTransparenz.Location = New System.Drawing.Point(9, 399)
        Me.TrackBarTransparenz.Maximum = 251
        Me.TrackBarTransparenz.Minimum = 1
        Me.TrackBarTransparenz.Name = "TrackBarTransparenz"
        Me.TrackBarTransparenz.Size = New System.Drawing.Size(126, 45)
        Me.TrackBarTransparenz.SmallChange = 5
        Me.TrackBarTransparenz.TabIndex = 6
        Me.TrackBarTransparenz.TickFrequency = 25
        Me.TrackBarTransparenz.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarTransparenz, "Verändert die Transparenz des Musters gegenüber der Hintergrundfarbe")
        Me.TrackBarTransparenz.Value = 1
        '
        'PanelTitelEinstellungen
        '
        Me.PanelTitelEinstellungen.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelEinstellungen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelEinstellungen.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelEinstellungen.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelEinstellungen.Name = "PanelTitelEinstellungen"
        Me.PanelTitelEinstellungen.Size = New System.Drawing.Size(147, 25)
        Me.PanelTitelEinstellungen.TabIndex = 53
        '
        'PanelLinks
        '
        Me.PanelLinks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelLinks.Controls.Add(Me.PanelTexteingaben)
        Me.PanelLinks.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLinks.Location = New System.Drawing.Point(0, 0)
        Me.PanelLinks.Name = "PanelLinks"
        Me.PanelLinks.Size = New System.Drawing.Size(316, 570)
        Me.PanelLinks.TabIndex = 46
        '
        'PanelTexteingaben
        '
        Me.PanelTexteingaben.AutoScroll = True
        Me.PanelTexteingaben.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelTexteingaben.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTexteingaben.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTexteingaben.Controls.Add(Me.PanelTitelAbsender)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxSwift)
        Me.PanelTexteingaben.Controls.Add(Me.Label18)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxIban)
        Me.PanelTexteingaben.Controls.Add(Me.Label17)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxBankleitzahl)
        Me.PanelTexteingaben.Controls.Add(Me.Label16)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxKontonummer)
        Me.PanelTexteingaben.Controls.Add(Me.Label15)
        Me.PanelTexteingaben.Controls.Add(Me.Label1)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxBank)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxMail)
        Me.PanelTexteingaben.Controls.Add(Me.Label14)
        Me.PanelTexteingaben.Controls.Add(Me.Label9)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxSonstiges1)
        Me.PanelTexteingaben.Controls.Add(Me.Label10)
        Me.PanelTexteingaben.Controls.Add(Me.Label13)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxFax)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxUID)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxHomepage)
        Me.PanelTexteingaben.Controls.Add(Me.Label12)
        Me.PanelTexteingaben.Controls.Add(Me.Label8)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxSteuernummer)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxMobil)
        Me.PanelTexteingaben.Controls.Add(Me.Label11)
        Me.PanelTexteingaben.Controls.Add(Me.Label7)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxTelefon)
        Me.PanelTexteingaben.Controls.Add(Me.Label6)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxOrt)
        Me.PanelTexteingaben.Controls.Add(Me.Label5)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxFirma)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxStraße)
        Me.PanelTexteingaben.Controls.Add(Me.Label4)
        Me.PanelTexteingaben.Controls.Add(Me.Label2)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxZusatz)
        Me.PanelTexteingaben.Controls.Add(Me.Label3)
        Me.PanelTexteingaben.Controls.Add(Me.TextBoxName)
        Me.PanelTexteingaben.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTexteingaben.Location = New System.Drawing.Point(0, 0)
        Me.PanelTexteingaben.Name = "PanelTexteingaben"
        Me.PanelTexteingaben.Size = New System.Drawing.Size(316, 570)
        Me.PanelTexteingaben.TabIndex = 44
        '
        'PanelTitelAbsender
        '
        Me.PanelTitelAbsender.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelAbsender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
