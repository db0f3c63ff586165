Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 35)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "2"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDownMwSt
        '
        Me.NumericUpDownMwSt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownMwSt.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MwSt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMwSt.DecimalPlaces = 2
        Me.NumericUpDownMwSt.Location = New System.Drawing.Point(1048, 10)
        Me.NumericUpDownMwSt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownMwSt.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownMwSt.Name = "NumericUpDownMwSt"
        Me.NumericUpDownMwSt.Size = New System.Drawing.Size(124, 31)
        Me.NumericUpDownMwSt.TabIndex = 31
        Me.NumericUpDownMwSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMwSt, "Berechnet den Betrag der Mehrwertssteuer")
        Me.NumericUpDownMwSt.Value = My.MySettings.Default.MwSt
        '
        'NumericUpDownMwSt2
        '
        Me.NumericUpDownMwSt2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownMwSt2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MwSt2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownMwSt2.DecimalPlaces = 2
        Me.NumericUpDownMwSt2.Location = New System.Drawing.Point(1264, 10)
        Me.NumericUpDownMwSt2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.NumericUpDownMwSt2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownMwSt2.Name = "NumericUpDownMwSt2"
        Me.NumericUpDownMwSt2.Size = New System.Drawing.Size(124, 31)
        Me.NumericUpDownMwSt2.TabIndex = 33
        Me.NumericUpDownMwSt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownMwSt2, "Berechnet den Betrag der Mehrwertssteuer")
        Me.NumericUpDownMwSt2.Value = My.MySettings.Default.MwSt2
        '
        'CheckBoxNettopreise
        '
        Me.CheckBoxNettopreise.AutoSize = True
        Me.CheckBoxNettopreise.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxNettopreise.Checked = My.MySettings.Default.Nettopreis
        Me.CheckBoxNettopreise.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Nettopreis", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxNettopreise.Location = New System.Drawing.Point(43, 11)
        Me.CheckBoxNettopreise.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.CheckBoxNettopreise.Name = "CheckBoxNettopreise"
        Me.CheckBoxNettopreise.Size = New System.Drawing.Size(154, 29)
        Me.CheckBoxNettopreise.TabIndex = 30
        Me.CheckBoxNettopreise.Text = "Nettopreise"
        Me.ToolTip1.SetToolTip(Me.CheckBoxNettopreise, "Bei Nettopreisen wird die MwSt dazu addiert")
        Me.CheckBoxNettopreise.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(756, 14)
        Me.Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(284, 35)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "Mehrwertssteuersätze  1"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PanelRechnung
        '
        Me.PanelRechnung.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelRechnung.Controls.Add(Me.PanelArtikelListe)
        Me.PanelRechnung.Controls.Add(Me.PanelLeer3)
        Me.PanelRechnung.Controls.Add(Me.PanelRechnungsdaten)
        Me.PanelRechnung.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelRechnung.Location = New System.Drawing.Point(5, 6)
        Me.PanelRechnung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnung.Name = "PanelRechnung"
        Me.PanelRechnung.Size = New System.Drawing.Size(1399, 425)
        Me.PanelRechnung.TabIndex = 100
        '
        'PanelArtikelListe
        '
        Me.PanelArtikelListe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelArtikelListe.Controls.Add(Me.PanelTitelArtikelListe)
        Me.PanelArtikelListe.Controls.Add(Me.LinkLabelArtikel)
        Me.PanelArtikelListe.Controls.Add(Me.DataGridViewArtikel)
        Me.PanelArtikelListe.Controls.Add(Me.Button1)
        Me.PanelArtikelListe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelArtikelListe.Location = New System.Drawing.Point(558, 0)
        Me.PanelArtikelListe.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelArtikelListe.Name = "PanelArtikelListe"
        Me.PanelArtikelListe.Size = New System.Drawing.Size(841, 425)
        Me.PanelArtikelListe.TabIndex = 60
        '
        'PanelTitelArtikelListe
        '
        Me.PanelTitelArtikelListe.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelArtikelListe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelArtikelListe.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelArtikelListe.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelArtikelListe.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelArtikelListe.Name = "PanelTitelArtikelListe"
        Me.PanelTitelArtikelListe.Size = New System.Drawing.Size(839, 48)
        Me.PanelTitelArtikelListe.TabIndex = 57
        '
        'LinkLabelArtikel
        '
        Me.LinkLabelArtikel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelArtikel.Location = New System.Drawing.Point(653, 56)
        Me.LinkLabelArtikel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelArtikel.Name = "LinkLabelArtikel"
        Me.LinkLabelArtikel.Size = New System.Drawing.Size(181, 36)
        Me.LinkLabelArtikel.TabIndex = 58
        Me.LinkLabelArtikel.TabStop = True
        Me.LinkLabelArtikel.Text = "Artikel bearbeiten"
        Me.LinkLabelArtikel.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelArtikel, "Löscht alle Eingaben und erhöht die Rechnungs- und Kundennummer")
        '
        'DataGridViewArtikel
        '
        Me.DataGridViewArtikel.AllowUserToAddRows = False
        Me.DataGridViewArtikel.AllowUserToDeleteRows = False
        Me.DataGridViewArtikel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewArtikel.AutoGenerateColumns = False
        Me.DataGridViewArtikel.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewArtikel.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewArtikel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewArtikel.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NummerDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AnzahlDataGridViewTextBoxColumn, Me.EinheitDataGridViewTextBoxColumn, Me.PreisDataGridViewTextBoxColumn, Me.MwStDataGridViewTextBoxColumn})
        Me.DataGridViewArtikel.DataSource = Me.ArtikelBindingSource1
        Me.DataGridViewArtikel.EnableHeadersVisualStyles = False
        Me.DataGridViewArtikel.Location = New System.Drawing.Point(24, 92)
        Me.DataGridViewArtikel.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.DataGridViewArtikel.Name = "DataGridViewArtikel"
        Me.DataGridViewArtikel.ReadOnly = True
        Me.DataGridViewArtikel.RowHeadersVisible = False
        Me.DataGridViewArtikel.RowHeadersWidth = 82
        Me.DataGridViewArtikel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewArtikel.Size = New System.Drawing.Size(805, 221)
        Me.DataGridViewArtikel.TabIndex = 57
        '
        'NummerDataGridViewTextBoxColumn
        '
        Me.NummerDataGridViewTextBoxColumn.DataPropertyName = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.NummerDataGridViewTextBoxColumn.Name = "NummerDataGridViewTextBoxColumn"
        Me.NummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.NummerDataGridViewTextBoxColumn.Width = 50
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.MinimumWidth = 150
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 150
        '
        'AnzahlDataGridViewTextBoxColumn
        '
        Me.AnzahlDataGridViewTextBoxColumn.DataPropertyName = "Anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.HeaderText = "Anzahl"
        Me.AnzahlDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.AnzahlDataGridViewTextBoxColumn.Name = "AnzahlDataGridViewTextBoxColumn"
        Me.AnzahlDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnzahlDataGridViewTextBoxColumn.Width = 200
        '
        'EinheitDataGridViewTextBoxColumn
        '
        Me.EinheitDataGridViewTextBoxColumn.DataPropertyName = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn.HeaderText = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.EinheitDataGridViewTextBoxColumn.Name = "EinheitDataGridViewTextBoxColumn"
        Me.EinheitDataGridViewTextBoxColumn.ReadOnly = True
        Me.EinheitDataGridViewTextBoxColumn.Width = 200
        '
        'PreisDataGridViewTextBoxColumn
        '
        Me.PreisDataGridViewTextBoxColumn.DataPropertyName = "Preis"
        Me.PreisDataGridViewTextBoxColumn.HeaderText = "Preis"
        Me.PreisDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.PreisDataGridViewTextBoxColumn.Name = "PreisDataGridViewTextBoxColumn"
        Me.PreisDataGridViewTextBoxColumn.ReadOnly = True
        Me.PreisDataGridViewTextBoxColumn.Width = 200
        '
        'MwStDataGridViewTextBoxColumn
        '
        Me.MwStDataGridViewTextBoxColumn.DataPropertyName = "MwSt"
        Me.MwStDataGridViewTextBoxColumn.HeaderText = "MwSt"
        Me.MwStDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.MwStDataGridViewTextBoxColumn.Name = "MwStDataGridViewTextBoxColumn"
        Me.MwStDataGridViewTextBoxColumn.ReadOnly = True
        Me.MwStDataGridViewTextBoxColumn.Width = 200
        '
        'ArtikelBindingSource1
        '
        Me.ArtikelBindingSource1.DataMember = "Artikel"
        Me.ArtikelBindingSource1.DataSource = Me.DataSetArtikelBindingSource
        '
        'DataSetArtikelBindingSource
        '
        Me.DataSetArtikelBindingSource.DataSource = Me.DataSetArtikel
        Me.DataSetArtikelBindingSource.Position = 0
        '
        'DataSetArtikel
        '
        Me.DataSetArtikel.DataSetName = "DataSetArtikel"
        Me.DataSetArtikel.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Image = CType(Resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(24, 342)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.Button1.Size = New System.Drawing.Size(805, 58)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "    Artikel hinzufügen"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.Button1, "Speichert den kompletten Brief ab")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PanelLeer3
        '
        Me.PanelLeer3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelLeer3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLeer3.Location = New System.Drawing.Point(546, 0)
        Me.PanelLeer3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelLeer3.Name = "PanelLeer3"
        Me.PanelLeer3.Size = New System.Drawing.Size(12, 425)
        Me.PanelLeer3.TabIndex = 61
        '
        'PanelRechnungsdaten
        '
        Me.PanelRechnungsdaten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelRechnungsdaten.Controls.Add(Me.PanelTitelRechnung)
        Me.PanelRechnungsdaten.Controls.Add(Me.LinkLabelNeueRechnung)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxRechnungsnummer)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxDatumLieferung)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label31)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label30)
        Me.PanelRechnungsdaten.Controls.Add(Me.ComboBoxStatus)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label35)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label28)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxBemerkung)
        Me.PanelRechnungsdaten.Controls.Add(Me.Label37)
        Me.PanelRechnungsdaten.Controls.Add(Me.LinkLabelErhöhen)
        Me.PanelRechnungsdaten.Controls.Add(Me.TextBoxDatumRechnung)
        Me.PanelRechnungsdaten.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelRechnungsdaten.Location = New System.Drawing.Point(0, 0)
        Me.PanelRechnungsdaten.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnungsdaten.Name = "PanelRechnungsdaten"
        Me.PanelRechnungsdaten.Size = New System.Drawing.Size(546, 425)
        Me.PanelRechnungsdaten.TabIndex = 59
        '
        'PanelTitelRechnung
        '
        Me.PanelTitelRechnung.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelRechnung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelRechnung.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelRechnung.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelRechnung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelRechnung.Name = "PanelTitelRechnung"
        Me.PanelTitelRechnung.Size = New System.Drawing.Size(544, 46)
        Me.PanelTitelRechnung.TabIndex = 56
        '
        'LinkLabelNeueRechnung
        '
        Me.LinkLabelNeueRechnung.Location = New System.Drawing.Point(200, 54)
        Me.LinkLabelNeueRechnung.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelNeueRechnung.Name = "LinkLabelNeueRechnung"
        Me.LinkLabelNeueRechnung.Size = New System.Drawing.Size(181, 36)
        Me.LinkLabelNeueRechnung.TabIndex = 35
        Me.LinkLabelNeueRechnung.TabStop = True
        Me.LinkLabelNeueRechnung.Text = "Neue Rechnung"
        Me.LinkLabelNeueRechnung.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelNeueRechnung, "Löscht alle Eingaben und erhöht die Rechnungs- und Kundennummer")
        '
        'TextBoxRechnungsnummer
        '
        Me.TextBoxRechnungsnummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReNummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRechnungsnummer.Location = New System.Drawing.Point(213, 90)
        Me.TextBoxRechnungsnummer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxRechnungsnummer.Name = "TextBoxRechnungsnummer"
        Me.TextBoxRechnungsnummer.Size = New System.Drawing.Size(305, 31)
        Me.TextBoxRechnungsnummer.TabIndex = 31
        Me.TextBoxRechnungsnummer.Text = My.MySettings.Default.ReNummer
        '
        'TextBoxDatumLieferung
        '
        Me.TextBoxDatumLieferung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReLieferdatum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDatumLieferung.Location = New System.Drawing.Point(213, 190)
        Me.TextBoxDatumLieferung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxDatumLieferung.Name = "TextBoxDatumLieferung"
        Me.TextBoxDatumLieferung.Size = New System.Drawing.Size(305, 31)
        Me.TextBoxDatumLieferung.TabIndex = 29
        Me.TextBoxDatumLieferung.Text = My.MySettings.Default.ReLieferdatum
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(24, 96)
        Me.Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(147, 26)
        Me.Label31.TabIndex = 30
        Me.Label31.Text = "Rechnungsnr."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(24, 196)
        Me.Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(127, 26)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Lieferdatum"
        '
        'ComboBoxStatus
        '
        Me.ComboBoxStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStatus.FormattingEnabled = True
        Me.ComboBoxStatus.Items.AddRange(New Object() {"Offen", "Bezahlt", "Zahlungserinnerung", "1. Mahnung", "2. Mahnung", "3. Mahnung", "Storniert", "Nicht gezahlt"})
        Me.ComboBoxStatus.Location = New System.Drawing.Point(213, 342)
        Me.ComboBoxStatus.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxStatus.Name = "ComboBoxStatus"
        Me.ComboBoxStatus.Size = New System.Drawing.Size(305, 33)
        Me.ComboBoxStatus.TabIndex = 40
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(24, 256)
        Me.Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(124, 26)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "Bemerkung"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(24, 146)
        Me.Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 26)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "Datum"
        '
        'TextBoxBemerkung
        '
        Me.TextBoxBemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bemerkung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(213, 240)
        Me.TextBoxBemerkung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxBemerkung.Multiline = True
        Me.TextBoxBemerkung.Name = "TextBoxBemerkung"
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(305, 69)
        Me.TextBoxBemerkung.TabIndex = 37
        Me.TextBoxBemerkung.Text = My.MySettings.Default.Bemerkung
        Me.ToolTip1.SetToolTip(Me.TextBoxBemerkung, "Diese Bemerkung erscheint unterhalb der Rechnung")
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(24, 348)
        Me.Label37.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 26)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "Status"
        '
        'LinkLabelErhöhen
        '
        Me.LinkLabelErhöhen.AutoSize = True
        Me.LinkLabelErhöhen.Location = New System.Drawing.Point(435, 56)
        Me.LinkLabelErhöhen.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelErhöhen.Name = "LinkLabelErhöhen"
        Me.LinkLabelErhöhen.Size = New System.Drawing.Size(93, 25)
        Me.LinkLabelErhöhen.TabIndex = 38
        Me.LinkLabelErhöhen.TabStop = True
        Me.LinkLabelErhöhen.Text = "Erhöhen"
        Me.ToolTip1.SetToolTip(Me.LinkLabelErhöhen, "Erhöht die Rechnungs- und Kundennummer und trägt das aktuelle Datum ein")
        '
        'TextBoxDatumRechnung
        '
        Me.TextBoxDatumRechnung.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReDatum", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxDatumRechnung.Location = New System.Drawing.Point(213, 140)
        Me.TextBoxDatumRechnung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxDatumRechnung.Name = "TextBoxDatumRechnung"
        Me.TextBoxDatumRechnung.Size = New System.Drawing.Size(305, 31)
        Me.TextBoxDatumRechnung.TabIndex = 25
        Me.TextBoxDatumRechnung.Text = My.MySettings.Default.ReDatum
        Me.ToolTip1.SetToolTip(Me.TextBoxDatumRechnung, "Mit Eingabe von ""Datum"" wir der Begriff Datum durch das aktuelle Datum beim Ausdruck " & _
                "ersetzt")
        '
        'PanelRechnungLinks
        '
        Me.PanelRechnungLinks.BackColor = System.Drawing.Color.Transparent
        Me.PanelRechnungLinks.Controls.Add(Me.PanelDatenbank)
        Me.PanelRechnungLinks.Controls.Add(Me.Panel3)
        Me.PanelRechnungLinks.Controls.Add(Me.PanelTitelEmpfänger)
        Me.PanelRechnungLinks.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelRechnungLinks.Location = New System.Drawing.Point(5, 6)
        Me.PanelRechnungLinks.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnungLinks.Name = "PanelRechnungLinks"
        Me.PanelRechnungLinks.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnungLinks.Size = New System.Drawing.Size(581, 1431)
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
        Me.PanelDatenbank.Location = New System.Drawing.Point(5, 550)
        Me.PanelDatenbank.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelDatenbank.Name = "PanelDatenbank"
        Me.PanelDatenbank.Size = New System.Drawing.Size(571, 875)
        Me.PanelDatenbank.TabIndex = 101
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FirmaDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.PositionDataGridViewTextBoxColumn, Me.PostfachDataGridViewTextBoxColumn, Me.StraßeDataGridViewTextBoxColumn, Me.Land, Me.PostleitzahlDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.Kategorie, Me.Kundennummer})
        Me.DataGridView1.DataSource = Me.AdressenBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(44, 96)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 82
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(494, 616)
        Me.DataGridView1.TabIndex = 38
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        Me.FirmaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FirmaDataGridViewTextBoxColumn.Width = 200
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NachnameDataGridViewTextBoxColumn.Width = 200
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        Me.VornameDataGridViewTextBoxColumn.Width = 200
        '
        'PositionDataGridViewTextBoxColumn
        '
        Me.PositionDataGridViewTextBoxColumn.DataPropertyName = "Position"
        Me.PositionDataGridViewTextBoxColumn.HeaderText = "Position"
        Me.PositionDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.PositionDataGridViewTextBoxColumn.Name = "PositionDataGridViewTextBoxColumn"
        Me.PositionDataGridViewTextBoxColumn.ReadOnly = True
        Me.PositionDataGridViewTextBoxColumn.Width = 200
        '
        'PostfachDataGridViewTextBoxColumn
        '
        Me.PostfachDataGridViewTextBoxColumn.DataPropertyName = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.HeaderText = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.PostfachDataGridViewTextBoxColumn.Name = "PostfachDataGridViewTextBoxColumn"
        Me.PostfachDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostfachDataGridViewTextBoxColumn.Width = 200
        '
        'StraßeDataGridViewTextBoxColumn
        '
        Me.StraßeDataGridViewTextBoxColumn.DataPropertyName = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.HeaderText = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.StraßeDataGridViewTextBoxColumn.Name = "StraßeDataGridViewTextBoxColumn"
        Me.StraßeDataGridViewTextBoxColumn.ReadOnly = True
        Me.StraßeDataGridViewTextBoxColumn.Width = 200
        '
        'Land
        '
        Me.Land.DataPropertyName = "Land"
        Me.Land.HeaderText = "Land"
        Me.Land.MinimumWidth = 10
        Me.Land.Name = "Land"
        Me.Land.ReadOnly = True
        Me.Land.Width = 200
        '
        'PostleitzahlDataGridViewTextBoxColumn
        '
        Me.PostleitzahlDataGridViewTextBoxColumn.DataPropertyName = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.HeaderText = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.PostleitzahlDataGridViewTextBoxColumn.Name = "PostleitzahlDataGridViewTextBoxColumn"
        Me.PostleitzahlDataGridViewTextBoxColumn.ReadOnly = True
        Me.PostleitzahlDataGridViewTextBoxColumn.Width = 200
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        Me.OrtDataGridViewTextBoxColumn.Width = 200
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.MinimumWidth = 10
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        Me.AnredeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AnredeDataGridViewTextBoxColumn.Width = 200
        '
        'Kategorie
        '
        Me.Kategorie.DataPropertyName = "Kategorie"
        Me.Kategorie.HeaderText = "Kategorie"
        Me.Kategorie.MinimumWidth = 10
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.ReadOnly = True
        Me.Kategorie.Width = 200
        '
        'Kundennummer
        '
        Me.Kundennummer.DataPropertyName = "Kundennummer"
        Me.Kundennummer.HeaderText = "Kundennummer"
        Me.Kundennummer.MinimumWidth = 10
        Me.Kundennummer.Name = "Kundennummer"
        Me.Kundennummer.ReadOnly = True
        Me.Kundennummer.Width = 200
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
        Me.ButtonAdresseVerwenden.Image = CType(Resources.GetObject("ButtonAdresseVerwenden.Image"), System.Drawing.Image)
        Me.ButtonAdresseVerwenden.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseVerwenden.Location = New System.Drawing.Point(44, 723)
        Me.ButtonAdresseVerwenden.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonAdresseVerwenden.Name = "ButtonAdresseVerwenden"
        Me.ButtonAdresseVerwenden.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonAdresseVerwenden.Size = New System.Drawing.Size(494, 58)
        Me.ButtonAdresseVerwenden.TabIndex = 37
        Me.ButtonAdresseVerwenden.Text = "    Adresse verwenden"
        Me.ButtonAdresseVerwenden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonAdresseVerwenden, "Speichert den kompletten Brief ab")
        Me.ButtonAdresseVerwenden.UseVisualStyleBackColor = True
        '
        'ButtonAdresseHinzufügen
        '
        Me.ButtonAdresseHinzufügen.Image = CType(Resources.GetObject("ButtonAdresseHinzufügen.Image"), System.Drawing.Image)
        Me.ButtonAdresseHinzufügen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseHinzufügen.Location = New System.Drawing.Point(44, 28)
        Me.ButtonAdresseHinzufügen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonAdresseHinzufügen.Name = "ButtonAdresseHinzufügen"
        Me.ButtonAdresseHinzufügen.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonAdresseHinzufügen.Size = New System.Drawing.Size(493, 58)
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
        Me.ButtonAdresseLöschen.Image = CType(Resources.GetObject("ButtonAdresseLöschen.Image"), System.Drawing.Image)
        Me.ButtonAdresseLöschen.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonAdresseLöschen.Location = New System.Drawing.Point(44, 792)
        Me.ButtonAdresseLöschen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonAdresseLöschen.Name = "ButtonAdresseLöschen"
        Me.ButtonAdresseLöschen.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.ButtonAdresseLöschen.Size = New System.Drawing.Size(494, 58)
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
        Me.Panel3.Location = New System.Drawing.Point(5, 52)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(571, 498)
        Me.Panel3.TabIndex = 41
        '
        'TextBoxAbsLand
        '
        Me.TextBoxAbsLand.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsLand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsLand.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrLand", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsLand.Location = New System.Drawing.Point(228, 346)
        Me.TextBoxAbsLand.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsLand.Name = "TextBoxAbsLand"
        Me.TextBoxAbsLand.Size = New System.Drawing.Size(46, 31)
        Me.TextBoxAbsLand.TabIndex = 47
        Me.TextBoxAbsLand.Text = My.MySettings.Default.AdrLand
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(37, 452)
        Me.Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 26)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Kategorie"
        '
        'ComboBoxKategorie
        '
        Me.ComboBoxKategorie.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrKategorie", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxKategorie.FormattingEnabled = True
        Me.ComboBoxKategorie.ItemHeight = 25
        Me.ComboBoxKategorie.Items.AddRange(New Object() {"Privat", "Geschäftlich", "Verein", "Freunde", "Bekannte", "Gruppe 1", "Gruppe 2", "Gruppe 3", "Gruppe 4", "Gruppe 5"})
        Me.ComboBoxKategorie.Location = New System.Drawing.Point(228, 446)
        Me.ComboBoxKategorie.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxKategorie.Name = "ComboBoxKategorie"
        Me.ComboBoxKategorie.Size = New System.Drawing.Size(305, 33)
        Me.ComboBoxKategorie.TabIndex = 51
        Me.ComboBoxKategorie.Text = My.MySettings.Default.AdrKategorie
        '
        'ComboBoxAnrede
        '
        Me.ComboBoxAnrede.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrAnrede", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxAnrede.FormattingEnabled = True
        Me.ComboBoxAnrede.Items.AddRange(New Object() {"Frau", "Herr", "Fam."})
        Me.ComboBoxAnrede.Location = New System.Drawing.Point(228, 44)
        Me.ComboBoxAnrede.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxAnrede.Name = "ComboBoxAnrede"
        Me.ComboBoxAnrede.Size = New System.Drawing.Size(305, 33)
        Me.ComboBoxAnrede.TabIndex = 40
        Me.ComboBoxAnrede.Text = My.MySettings.Default.AdrAnrede
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(37, 50)
        Me.Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 26)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Anrede"
        '
        'TextBoxAbsPLZ
        '
        Me.TextBoxAbsPLZ.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPLZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPLZ.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPLZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPLZ.Location = New System.Drawing.Point(288, 346)
        Me.TextBoxAbsPLZ.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsPLZ.Name = "TextBoxAbsPLZ"
        Me.TextBoxAbsPLZ.Size = New System.Drawing.Size(90, 31)
        Me.TextBoxAbsPLZ.TabIndex = 48
        Me.TextBoxAbsPLZ.Text = My.MySettings.Default.AdrPLZ
        '
        'TextBoxAbsVorname
        '
        Me.TextBoxAbsVorname.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsVorname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsVorname.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrVorname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsVorname.Location = New System.Drawing.Point(228, 146)
        Me.TextBoxAbsVorname.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsVorname.Name = "TextBoxAbsVorname"
        Me.TextBoxAbsVorname.Size = New System.Drawing.Size(130, 31)
        Me.TextBoxAbsVorname.TabIndex = 42
        Me.TextBoxAbsVorname.Text = My.MySettings.Default.AdrVorname
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(37, 402)
        Me.Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 26)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Kundennr."
        '
        'LinkLabelAdrLöschen
        '
        Me.LinkLabelAdrLöschen.Location = New System.Drawing.Point(357, 11)
        Me.LinkLabelAdrLöschen.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelAdrLöschen.Name = "LinkLabelAdrLöschen"
        Me.LinkLabelAdrLöschen.Size = New System.Drawing.Size(188, 44)
        Me.LinkLabelAdrLöschen.TabIndex = 34
        Me.LinkLabelAdrLöschen.TabStop = True
        Me.LinkLabelAdrLöschen.Text = "Adresse löschen"
        Me.LinkLabelAdrLöschen.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.LinkLabelAdrLöschen, "Löscht die eingetragene Adresse")
        '
        'TextBoxKundennummer
        '
        Me.TextBoxKundennummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ReKundennummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxKundennummer.Location = New System.Drawing.Point(228, 396)
        Me.TextBoxKundennummer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxKundennummer.Name = "TextBoxKundennummer"
        Me.TextBoxKundennummer.Size = New System.Drawing.Size(305, 31)
        Me.TextBoxKundennummer.TabIndex = 50
        Me.TextBoxKundennummer.Text = My.MySettings.Default.ReKundennummer
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(37, 102)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 26)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "Firma"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(37, 152)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(177, 26)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "Vor- / Nachname"
        '
        'TextBoxAbsOrt
        '
        Me.TextBoxAbsOrt.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsOrt.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrOrt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsOrt.Location = New System.Drawing.Point(392, 346)
        Me.TextBoxAbsOrt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsOrt.Name = "TextBoxAbsOrt"
        Me.TextBoxAbsOrt.Size = New System.Drawing.Size(143, 31)
        Me.TextBoxAbsOrt.TabIndex = 49
        Me.TextBoxAbsOrt.Text = My.MySettings.Default.AdrOrt
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(37, 202)
        Me.Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(131, 26)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Position etc."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(37, 302)
        Me.Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 26)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Straße"
        '
        'TextBoxAbsName
        '
        Me.TextBoxAbsName.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsName.Location = New System.Drawing.Point(372, 146)
        Me.TextBoxAbsName.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsName.Name = "TextBoxAbsName"
        Me.TextBoxAbsName.Size = New System.Drawing.Size(165, 31)
        Me.TextBoxAbsName.TabIndex = 43
        Me.TextBoxAbsName.Text = My.MySettings.Default.AdrName
        '
        'TextBoxAbsPostfach
        '
        Me.TextBoxAbsPostfach.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPostfach.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPostfach.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPostfach", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPostfach.Location = New System.Drawing.Point(228, 246)
        Me.TextBoxAbsPostfach.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsPostfach.Name = "TextBoxAbsPostfach"
        Me.TextBoxAbsPostfach.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxAbsPostfach.TabIndex = 45
        Me.TextBoxAbsPostfach.Text = My.MySettings.Default.AdrPostfach
        '
        'TextBoxAbsFirma
        '
        Me.TextBoxAbsFirma.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsFirma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrFirma", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsFirma.Location = New System.Drawing.Point(228, 96)
        Me.TextBoxAbsFirma.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsFirma.Name = "TextBoxAbsFirma"
        Me.TextBoxAbsFirma.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxAbsFirma.TabIndex = 41
        Me.TextBoxAbsFirma.Text = My.MySettings.Default.AdrFirma
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(37, 352)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 26)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "L / PLZ / Ort"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(37, 252)
        Me.Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 26)
        Me.Label38.TabIndex = 16
        Me.Label38.Text = "Postfach"
        '
        'TextBoxAbsPos
        '
        Me.TextBoxAbsPos.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsPos.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrPosition", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsPos.Location = New System.Drawing.Point(228, 196)
        Me.TextBoxAbsPos.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsPos.Name = "TextBoxAbsPos"
        Me.TextBoxAbsPos.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxAbsPos.TabIndex = 44
        Me.TextBoxAbsPos.Text = My.MySettings.Default.AdrPosition
        '
        'TextBoxAbsStraße
        '
        Me.TextBoxAbsStraße.BackColor = System.Drawing.Color.White
        Me.TextBoxAbsStraße.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxAbsStraße.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AdrStraße", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxAbsStraße.Location = New System.Drawing.Point(228, 296)
        Me.TextBoxAbsStraße.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxAbsStraße.Name = "TextBoxAbsStraße"
        Me.TextBoxAbsStraße.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxAbsStraße.TabIndex = 46
        Me.TextBoxAbsStraße.Text = My.MySettings.Default.AdrStraße
        '
        'PanelTitelEmpfänger
        '
        Me.PanelTitelEmpfänger.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelEmpfänger.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelEmpfänger.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelEmpfänger.Location = New System.Drawing.Point(5, 6)
        Me.PanelTitelEmpfänger.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelEmpfänger.Name = "PanelTitelEmpfänger"
        Me.PanelTitelEmpfänger.Size = New System.Drawing.Size(571, 46)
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
        Me.TabPage1.Location = New System.Drawing.Point(8, 43)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(2000, 1443)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Design"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(632, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1073, 1101)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'PanelDesignRechts
        '
        Me.PanelDesignRechts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelDesignRechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelDesignRechts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDesignRechts.Controls.Add(Me.GroupBox1)
        Me.PanelDesignRechts.Controls.Add(Me.ToolStrip1)
        Me.PanelDesignRechts.Controls.Add(Me.PanelTitelEinstellungen)
        Me.PanelDesignRechts.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelDesignRechts.Location = New System.Drawing.Point(1705, 0)
        Me.PanelDesignRechts.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelDesignRechts.Name = "PanelDesignRechts"
        Me.PanelDesignRechts.Size = New System.Drawing.Size(295, 1101)
        Me.PanelDesignRechts.TabIndex = 49
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.Controls.Add(Me.ButtonMusterZurücksetzen)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.TrackBarFarbverschiebung)
        Me.GroupBox1.Controls.Add(Me.TrackBarTransparenz)
        Me.GroupBox1.Controls.Add(Me.TrackBarHelligkeit)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 553)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(293, 419)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        '
        'ButtonMusterZurücksetzen
        '
        Me.ButtonMusterZurücksetzen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterZurücksetzen.Image = CType(Resources.GetObject("ButtonMusterZurücksetzen.Image"), System.Drawing.Image)
        Me.ButtonMusterZurücksetzen.Location = New System.Drawing.Point(191, 314)
        Me.ButtonMusterZurücksetzen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterZurücksetzen.Name = "ButtonMusterZurücksetzen"
        Me.ButtonMusterZurücksetzen.Size = New System.Drawing.Size(72, 71)
        Me.ButtonMusterZurücksetzen.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.ButtonMusterZurücksetzen, "Stellt die Standardwerte wieder her")
    End Sub

End Class
