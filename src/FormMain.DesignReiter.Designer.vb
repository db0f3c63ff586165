Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonMusterZurücksetzen.UseVisualStyleBackColor = False
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(37, 95)
        Me.Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(172, 39)
        Me.Label40.TabIndex = 5
        Me.Label40.Text = "Musterhelligkeit"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(37, 192)
        Me.Label42.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(252, 25)
        Me.Label42.TabIndex = 7
        Me.Label42.Text = "Mustertransparenz"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(37, 291)
        Me.Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(252, 25)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "Musterfarbe"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TrackBarFarbverschiebung.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarFarbverschiebung.LargeChange = 10
        Me.TrackBarFarbverschiebung.Location = New System.Drawing.Point(27, 229)
        Me.TrackBarFarbverschiebung.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TrackBarFarbverschiebung.Maximum = 251
        Me.TrackBarFarbverschiebung.Name = "TrackBarFarbverschiebung"
        Me.TrackBarFarbverschiebung.Size = New System.Drawing.Size(252, 90)
        Me.TrackBarFarbverschiebung.SmallChange = 5
        Me.TrackBarFarbverschiebung.TabIndex = 47
        Me.TrackBarFarbverschiebung.TickFrequency = 25
        Me.TrackBarFarbverschiebung.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarFarbverschiebung, "Verändert die Farbe des Musters")
        Me.TrackBarFarbverschiebung.Value = 1
        Me.TrackBarTransparenz.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarTransparenz.LargeChange = 10
        Me.TrackBarTransparenz.Location = New System.Drawing.Point(27, 131)
        Me.TrackBarTransparenz.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TrackBarTransparenz.Maximum = 251
        Me.TrackBarTransparenz.Minimum = 1
        Me.TrackBarTransparenz.Name = "TrackBarTransparenz"
        Me.TrackBarTransparenz.Size = New System.Drawing.Size(252, 90)
        Me.TrackBarTransparenz.SmallChange = 5
        Me.TrackBarTransparenz.TabIndex = 6
        Me.TrackBarTransparenz.TickFrequency = 25
        Me.TrackBarTransparenz.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarTransparenz, "Verändert die Transparenz des Musters gegenüber der Hintergrundfarbe")
        Me.TrackBarTransparenz.Value = 1
        Me.TrackBarHelligkeit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TrackBarHelligkeit.LargeChange = 10
        Me.TrackBarHelligkeit.Location = New System.Drawing.Point(27, 39)
        Me.TrackBarHelligkeit.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TrackBarHelligkeit.Maximum = 19
        Me.TrackBarHelligkeit.Minimum = 1
        Me.TrackBarHelligkeit.Name = "TrackBarHelligkeit"
        Me.TrackBarHelligkeit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBarHelligkeit.RightToLeftLayout = True
        Me.TrackBarHelligkeit.Size = New System.Drawing.Size(252, 90)
        Me.TrackBarHelligkeit.SmallChange = 5
        Me.TrackBarHelligkeit.TabIndex = 4
        Me.TrackBarHelligkeit.TickFrequency = 3
        Me.TrackBarHelligkeit.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.TrackBarHelligkeit, "Verändert die Helligkeit des Musters")
        Me.TrackBarHelligkeit.Value = 19
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripButtonKartengröße, Me.ToolStripSeparator6, Me.ToolStripButtonSchriftGross, Me.ToolStripButtonHintergrund, Me.ToolStripButtonBild, Me.ToolStripSeparator7, Me.ToolStripButtonLinks1, Me.ToolStripButtonZentriert1, Me.ToolStripButtonRechts1, Me.ToolStripSeparator8, Me.ToolStripButtonLinks2, Me.ToolStripButtonZentriert2, Me.ToolStripButtonRechts2})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 46)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(4, 19, 3, 0)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(293, 507)
        Me.ToolStrip1.TabIndex = 46
        Me.ToolStrip1.Text = "ToolStripRechts"
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Ansicht ganze Seite", "Ansicht Oben", "Ansicht Unten"})
        Me.ToolStripComboBox1.Margin = New System.Windows.Forms.Padding(4, 0, 3, 8)
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(278, 40)
        Me.ToolStripButtonKartengröße.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonKartengröße.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonKartengröße.Image = CType(resources.GetObject("ToolStripButtonKartengröße.Image"), System.Drawing.Image)
        Me.ToolStripButtonKartengröße.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonKartengröße.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonKartengröße.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonKartengröße.Name = "ToolStripButtonKartengröße"
        Me.ToolStripButtonKartengröße.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonKartengröße.Text = "  Einstellungen"
        Me.ToolStripButtonKartengröße.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(285, 6)
        Me.ToolStripButtonSchriftGross.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonSchriftGross.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonSchriftGross.Image = CType(resources.GetObject("ToolStripButtonSchriftGross.Image"), System.Drawing.Image)
        Me.ToolStripButtonSchriftGross.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonSchriftGross.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSchriftGross.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonSchriftGross.Name = "ToolStripButtonSchriftGross"
        Me.ToolStripButtonSchriftGross.RightToLeftAutoMirrorImage = True
        Me.ToolStripButtonSchriftGross.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonSchriftGross.Text = "  Schriftarten"
        Me.ToolStripButtonSchriftGross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonHintergrund.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonHintergrund.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonHintergrund.Image = CType(resources.GetObject("ToolStripButtonHintergrund.Image"), System.Drawing.Image)
        Me.ToolStripButtonHintergrund.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonHintergrund.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHintergrund.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonHintergrund.Name = "ToolStripButtonHintergrund"
        Me.ToolStripButtonHintergrund.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonHintergrund.Text = "  Hintergrund"
        Me.ToolStripButtonHintergrund.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonBild.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonBild.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonBild.Image = CType(resources.GetObject("ToolStripButtonBild.Image"), System.Drawing.Image)
        Me.ToolStripButtonBild.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonBild.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBild.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonBild.Name = "ToolStripButtonBild"
        Me.ToolStripButtonBild.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonBild.Text = "  Bild"
        Me.ToolStripButtonBild.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(285, 6)
        Me.ToolStripButtonLinks1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonLinks1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonLinks1.Image = CType(resources.GetObject("ToolStripButtonLinks1.Image"), System.Drawing.Image)
        Me.ToolStripButtonLinks1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLinks1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonLinks1.Name = "ToolStripButtonLinks1"
        Me.ToolStripButtonLinks1.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonLinks1.Text = "  Oben Linksbündig"
        Me.ToolStripButtonLinks1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonZentriert1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonZentriert1.Image = CType(resources.GetObject("ToolStripButtonZentriert1.Image"), System.Drawing.Image)
        Me.ToolStripButtonZentriert1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonZentriert1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonZentriert1.Name = "ToolStripButtonZentriert1"
        Me.ToolStripButtonZentriert1.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonZentriert1.Text = "  Oben Zentriert"
        Me.ToolStripButtonZentriert1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRechts1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonRechts1.Image = CType(resources.GetObject("ToolStripButtonRechts1.Image"), System.Drawing.Image)
        Me.ToolStripButtonRechts1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRechts1.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonRechts1.Name = "ToolStripButtonRechts1"
        Me.ToolStripButtonRechts1.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonRechts1.Text = "  Oben Rechtsb."
        Me.ToolStripButtonRechts1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(285, 6)
        Me.ToolStripButtonLinks2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonLinks2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonLinks2.Image = CType(resources.GetObject("ToolStripButtonLinks2.Image"), System.Drawing.Image)
        Me.ToolStripButtonLinks2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLinks2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonLinks2.Name = "ToolStripButtonLinks2"
        Me.ToolStripButtonLinks2.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonLinks2.Text = "  Unten Linksbündig"
        Me.ToolStripButtonLinks2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonLinks2.ToolTipText = "Kontodaten werden linksbündig ausgerichtet"
        Me.ToolStripButtonZentriert2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonZentriert2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonZentriert2.Image = CType(resources.GetObject("ToolStripButtonZentriert2.Image"), System.Drawing.Image)
        Me.ToolStripButtonZentriert2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonZentriert2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonZentriert2.Name = "ToolStripButtonZentriert2"
        Me.ToolStripButtonZentriert2.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonZentriert2.Text = "  Unten Zentriert"
        Me.ToolStripButtonZentriert2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonZentriert2.ToolTipText = "Kontodaten werden zentriert ausgerichtet"
        Me.ToolStripButtonRechts2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButtonRechts2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonRechts2.Image = CType(resources.GetObject("ToolStripButtonRechts2.Image"), System.Drawing.Image)
        Me.ToolStripButtonRechts2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRechts2.Margin = New System.Windows.Forms.Padding(5, 1, 5, 5)
        Me.ToolStripButtonRechts2.Name = "ToolStripButtonRechts2"
        Me.ToolStripButtonRechts2.Size = New System.Drawing.Size(275, 36)
        Me.ToolStripButtonRechts2.Text = "  Unten Rechtsb."
        Me.ToolStripButtonRechts2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripButtonRechts2.ToolTipText = "Kontodaten werden rechtsbündig ausgerichtet"
        Me.PanelTitelEinstellungen.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelEinstellungen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelEinstellungen.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelEinstellungen.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelEinstellungen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelEinstellungen.Name = "PanelTitelEinstellungen"
        Me.PanelTitelEinstellungen.Size = New System.Drawing.Size(293, 46)
        Me.PanelTitelEinstellungen.TabIndex = 53
        Me.PanelLinks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelLinks.Controls.Add(Me.PanelTexteingaben)
        Me.PanelLinks.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLinks.Location = New System.Drawing.Point(0, 0)
        Me.PanelLinks.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelLinks.Name = "PanelLinks"
        Me.PanelLinks.Size = New System.Drawing.Size(632, 1101)
        Me.PanelLinks.TabIndex = 46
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
        Me.PanelTexteingaben.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTexteingaben.Name = "PanelTexteingaben"
        Me.PanelTexteingaben.Size = New System.Drawing.Size(632, 1101)
        Me.PanelTexteingaben.TabIndex = 44
        Me.PanelTitelAbsender.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelTitelAbsender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTitelAbsender.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelAbsender.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelAbsender.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelTitelAbsender.Name = "PanelTitelAbsender"
        Me.PanelTitelAbsender.Size = New System.Drawing.Size(628, 46)
        Me.PanelTitelAbsender.TabIndex = 53
        Me.TextBoxSwift.BackColor = System.Drawing.Color.White
        Me.TextBoxSwift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSwift.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Swift", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSwift.Location = New System.Drawing.Point(227, 939)
        Me.TextBoxSwift.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxSwift.Name = "TextBoxSwift"
        Me.TextBoxSwift.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxSwift.TabIndex = 51
        Me.TextBoxSwift.Text = My.MySettings.Default.Swift
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(36, 944)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 26)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "BIC / Swift"
        Me.TextBoxIban.BackColor = System.Drawing.Color.White
        Me.TextBoxIban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIban.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Iban", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxIban.Location = New System.Drawing.Point(227, 889)
        Me.TextBoxIban.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxIban.Name = "TextBoxIban"
        Me.TextBoxIban.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxIban.TabIndex = 49
        Me.TextBoxIban.Text = My.MySettings.Default.Iban
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(36, 894)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 26)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "IBan"
        Me.TextBoxBankleitzahl.BackColor = System.Drawing.Color.White
        Me.TextBoxBankleitzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxBankleitzahl.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bankleitzahl", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBankleitzahl.Location = New System.Drawing.Point(227, 839)
        Me.TextBoxBankleitzahl.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxBankleitzahl.Name = "TextBoxBankleitzahl"
        Me.TextBoxBankleitzahl.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxBankleitzahl.TabIndex = 47
        Me.TextBoxBankleitzahl.Text = My.MySettings.Default.Bankleitzahl
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(36, 844)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 26)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Bankleitzahl"
        Me.TextBoxKontonummer.BackColor = System.Drawing.Color.White
        Me.TextBoxKontonummer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxKontonummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Kontonummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxKontonummer.Location = New System.Drawing.Point(227, 789)
        Me.TextBoxKontonummer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxKontonummer.Name = "TextBoxKontonummer"
        Me.TextBoxKontonummer.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxKontonummer.TabIndex = 45
        Me.TextBoxKontonummer.Text = My.MySettings.Default.Kontonummer
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(36, 794)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 26)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Kontonummer"
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 75)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Firma"
        Me.TextBoxBank.BackColor = System.Drawing.Color.White
        Me.TextBoxBank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxBank.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bankverbindung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBank.Location = New System.Drawing.Point(227, 739)
        Me.TextBoxBank.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxBank.Name = "TextBoxBank"
        Me.TextBoxBank.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxBank.TabIndex = 43
        Me.TextBoxBank.Text = My.MySettings.Default.Bankverbindung
        Me.TextBoxMail.BackColor = System.Drawing.Color.White
        Me.TextBoxMail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMail.Location = New System.Drawing.Point(221, 469)
        Me.TextBoxMail.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxMail.Name = "TextBoxMail"
        Me.TextBoxMail.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxMail.TabIndex = 17
        Me.TextBoxMail.Text = My.MySettings.Default.Mail
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(36, 744)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(169, 26)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Bankverbindung"
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(32, 475)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 26)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "E-Mail"
        Me.TextBoxSonstiges1.BackColor = System.Drawing.Color.White
        Me.TextBoxSonstiges1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSonstiges1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Sonstiges1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSonstiges1.Location = New System.Drawing.Point(227, 669)
        Me.TextBoxSonstiges1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxSonstiges1.Name = "TextBoxSonstiges1"
        Me.TextBoxSonstiges1.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxSonstiges1.TabIndex = 41
        Me.TextBoxSonstiges1.Text = My.MySettings.Default.Sonstiges1
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(36, 525)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 26)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Homepage"
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(36, 675)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(108, 26)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Sonstiges"
        Me.TextBoxFax.BackColor = System.Drawing.Color.White
        Me.TextBoxFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFax.Location = New System.Drawing.Point(221, 419)
        Me.TextBoxFax.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxFax.TabIndex = 15
        Me.TextBoxFax.Text = My.MySettings.Default.Fax
        Me.TextBoxUID.BackColor = System.Drawing.Color.White
        Me.TextBoxUID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxUID.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUID.Location = New System.Drawing.Point(227, 619)
        Me.TextBoxUID.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxUID.Name = "TextBoxUID"
        Me.TextBoxUID.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxUID.TabIndex = 39
        Me.TextBoxUID.Text = My.MySettings.Default.UId
        Me.TextBoxHomepage.BackColor = System.Drawing.Color.White
        Me.TextBoxHomepage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxHomepage.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Homepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxHomepage.Location = New System.Drawing.Point(227, 519)
        Me.TextBoxHomepage.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxHomepage.Name = "TextBoxHomepage"
        Me.TextBoxHomepage.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxHomepage.TabIndex = 19
        Me.TextBoxHomepage.Text = My.MySettings.Default.Homepage
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(36, 625)
        Me.Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 26)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "USt Id"
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(32, 425)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 26)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Fax"
        Me.TextBoxSteuernummer.BackColor = System.Drawing.Color.White
        Me.TextBoxSteuernummer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSteuernummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Steuernummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSteuernummer.Location = New System.Drawing.Point(227, 569)
        Me.TextBoxSteuernummer.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxSteuernummer.Name = "TextBoxSteuernummer"
        Me.TextBoxSteuernummer.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxSteuernummer.TabIndex = 37
        Me.TextBoxSteuernummer.Text = My.MySettings.Default.Steuernummer
        Me.TextBoxMobil.BackColor = System.Drawing.Color.White
        Me.TextBoxMobil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMobil.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mobil", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMobil.Location = New System.Drawing.Point(221, 369)
        Me.TextBoxMobil.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxMobil.Name = "TextBoxMobil"
        Me.TextBoxMobil.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxMobil.TabIndex = 13
        Me.TextBoxMobil.Text = My.MySettings.Default.Mobil
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(36, 575)
        Me.Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 26)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Steuernummer"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(32, 375)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 26)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Mobil"
        Me.TextBoxTelefon.BackColor = System.Drawing.Color.White
        Me.TextBoxTelefon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Telefon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxTelefon.Location = New System.Drawing.Point(221, 319)
        Me.TextBoxTelefon.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxTelefon.Name = "TextBoxTelefon"
        Me.TextBoxTelefon.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxTelefon.TabIndex = 11
        Me.TextBoxTelefon.Text = My.MySettings.Default.Telefon
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(32, 325)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 26)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Telefon"
        Me.TextBoxOrt.BackColor = System.Drawing.Color.White
        Me.TextBoxOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOrt.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxOrt.Location = New System.Drawing.Point(221, 269)
        Me.TextBoxOrt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxOrt.TabIndex = 9
        Me.TextBoxOrt.Text = My.MySettings.Default.Ort
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(32, 275)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 26)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Ort"
        Me.TextBoxFirma.BackColor = System.Drawing.Color.White
        Me.TextBoxFirma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Firma", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFirma.Location = New System.Drawing.Point(221, 69)
        Me.TextBoxFirma.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxFirma.Name = "TextBoxFirma"
        Me.TextBoxFirma.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxFirma.TabIndex = 1
        Me.TextBoxFirma.Text = My.MySettings.Default.Firma
        Me.TextBoxStraße.BackColor = System.Drawing.Color.White
        Me.TextBoxStraße.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStraße.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Straße", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxStraße.Location = New System.Drawing.Point(221, 219)
        Me.TextBoxStraße.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxStraße.Name = "TextBoxStraße"
        Me.TextBoxStraße.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxStraße.TabIndex = 7
        Me.TextBoxStraße.Text = My.MySettings.Default.Straße
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(32, 225)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 26)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Straße"
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(32, 125)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        Me.TextBoxZusatz.BackColor = System.Drawing.Color.White
        Me.TextBoxZusatz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxZusatz.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Zusatz", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxZusatz.Location = New System.Drawing.Point(221, 169)
        Me.TextBoxZusatz.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxZusatz.Name = "TextBoxZusatz"
        Me.TextBoxZusatz.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxZusatz.TabIndex = 5
        Me.TextBoxZusatz.Text = My.MySettings.Default.Zusatz
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 175)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 26)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Pos./Postf."
        Me.TextBoxName.BackColor = System.Drawing.Color.White
        Me.TextBoxName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxName.Location = New System.Drawing.Point(221, 119)
        Me.TextBoxName.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(309, 31)
        Me.TextBoxName.TabIndex = 3
        Me.TextBoxName.Text = My.MySettings.Default.Name
        Me.PanelMusterSchnitt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelMusterSchnitt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonDesignStart)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonMusterLöschen)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonSchnittVor)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonSchnittZurück)
        Me.PanelMusterSchnitt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMusterSchnitt.Location = New System.Drawing.Point(0, 1101)
        Me.PanelMusterSchnitt.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelMusterSchnitt.Name = "PanelMusterSchnitt"
        Me.PanelMusterSchnitt.Size = New System.Drawing.Size(2000, 171)
        Me.PanelMusterSchnitt.TabIndex = 50
        Me.ButtonDesignStart.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDesignStart.Image = CType(resources.GetObject("ButtonDesignStart.Image"), System.Drawing.Image)
        Me.ButtonDesignStart.Location = New System.Drawing.Point(28, 39)
        Me.ButtonDesignStart.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonDesignStart.Name = "ButtonDesignStart"
        Me.ButtonDesignStart.Size = New System.Drawing.Size(108, 96)
        Me.ButtonDesignStart.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ButtonDesignStart, "Zum Anfang")
        Me.ButtonDesignStart.UseVisualStyleBackColor = False
        Me.ButtonMusterLöschen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterLöschen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterLöschen.Image = CType(resources.GetObject("ButtonMusterLöschen.Image"), System.Drawing.Image)
        Me.ButtonMusterLöschen.Location = New System.Drawing.Point(1876, 39)
        Me.ButtonMusterLöschen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterLöschen.Name = "ButtonMusterLöschen"
        Me.ButtonMusterLöschen.Size = New System.Drawing.Size(108, 96)
        Me.ButtonMusterLöschen.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ButtonMusterLöschen, "Löscht das Muster")
        Me.ButtonMusterLöschen.UseVisualStyleBackColor = False
        Me.ButtonSchnittVor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSchnittVor.Image = CType(resources.GetObject("ButtonSchnittVor.Image"), System.Drawing.Image)
        Me.ButtonSchnittVor.Location = New System.Drawing.Point(1756, 39)
        Me.ButtonSchnittVor.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonSchnittVor.Name = "ButtonSchnittVor"
        Me.ButtonSchnittVor.Size = New System.Drawing.Size(108, 96)
        Me.ButtonSchnittVor.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ButtonSchnittVor, "Selektiert den nächsten Schnitt")
        Me.ButtonSchnittVor.UseVisualStyleBackColor = True
        Me.ButtonSchnittZurück.Image = CType(resources.GetObject("ButtonSchnittZurück.Image"), System.Drawing.Image)
        Me.ButtonSchnittZurück.Location = New System.Drawing.Point(148, 39)
        Me.ButtonSchnittZurück.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonSchnittZurück.Name = "ButtonSchnittZurück"
        Me.ButtonSchnittZurück.Size = New System.Drawing.Size(112, 96)
        Me.ButtonSchnittZurück.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ButtonSchnittZurück, "Selektiert den vorrigen Schnitt")
        Me.ButtonSchnittZurück.UseVisualStyleBackColor = True
        Me.PanelMusterBild.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelMusterBild.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterBildStart)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterFarbe)
        Me.PanelMusterBild.Controls.Add(Me.LinkLabelMusterladen)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterZurück)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterVor)
        Me.PanelMusterBild.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMusterBild.Location = New System.Drawing.Point(0, 1272)
        Me.PanelMusterBild.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelMusterBild.Name = "PanelMusterBild"
        Me.PanelMusterBild.Size = New System.Drawing.Size(2000, 171)
        Me.PanelMusterBild.TabIndex = 51
        Me.ButtonMusterBildStart.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterBildStart.Image = CType(resources.GetObject("ButtonMusterBildStart.Image"), System.Drawing.Image)
        Me.ButtonMusterBildStart.Location = New System.Drawing.Point(28, 40)
        Me.ButtonMusterBildStart.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterBildStart.Name = "ButtonMusterBildStart"
        Me.ButtonMusterBildStart.Size = New System.Drawing.Size(108, 96)
        Me.ButtonMusterBildStart.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ButtonMusterBildStart, "Zum Anfang")
        Me.ButtonMusterBildStart.UseVisualStyleBackColor = False
        Me.ButtonMusterFarbe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterFarbe.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterFarbe.Image = CType(resources.GetObject("ButtonMusterFarbe.Image"), System.Drawing.Image)
        Me.ButtonMusterFarbe.Location = New System.Drawing.Point(1876, 28)
        Me.ButtonMusterFarbe.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterFarbe.Name = "ButtonMusterFarbe"
        Me.ButtonMusterFarbe.Size = New System.Drawing.Size(108, 96)
        Me.ButtonMusterFarbe.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ButtonMusterFarbe, "Eigenes Bild laden")
        Me.ButtonMusterFarbe.UseVisualStyleBackColor = False
        Me.LinkLabelMusterladen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelMusterladen.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelMusterladen.Location = New System.Drawing.Point(1242, 136)
        Me.LinkLabelMusterladen.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.LinkLabelMusterladen.Name = "LinkLabelMusterladen"
        Me.LinkLabelMusterladen.Size = New System.Drawing.Size(741, 35)
        Me.LinkLabelMusterladen.TabIndex = 2
        Me.LinkLabelMusterladen.TabStop = True
        Me.LinkLabelMusterladen.Text = "Kostenlos mehr Bildmuster (auch Naturmuster) downloaden"
        Me.LinkLabelMusterladen.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ButtonMusterZurück.Image = CType(resources.GetObject("ButtonMusterZurück.Image"), System.Drawing.Image)
        Me.ButtonMusterZurück.Location = New System.Drawing.Point(148, 40)
        Me.ButtonMusterZurück.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterZurück.Name = "ButtonMusterZurück"
        Me.ButtonMusterZurück.Size = New System.Drawing.Size(112, 96)
        Me.ButtonMusterZurück.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ButtonMusterZurück, "Selektiert das vorrige Muster")
        Me.ButtonMusterZurück.UseVisualStyleBackColor = True
        Me.ButtonMusterVor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterVor.Image = CType(resources.GetObject("ButtonMusterVor.Image"), System.Drawing.Image)
        Me.ButtonMusterVor.Location = New System.Drawing.Point(1756, 28)
        Me.ButtonMusterVor.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonMusterVor.Name = "ButtonMusterVor"
        Me.ButtonMusterVor.Size = New System.Drawing.Size(108, 96)
        Me.ButtonMusterVor.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ButtonMusterVor, "Seleketiert das nächste Muster")
        Me.ButtonMusterVor.UseVisualStyleBackColor = True
        Me.PanelUnten.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelUnten.Controls.Add(Me.ButtonLaden)
        Me.PanelUnten.Controls.Add(Me.ButtonVorschau)
        Me.PanelUnten.Controls.Add(Me.ButtonDrucken)
        Me.PanelUnten.Controls.Add(Me.ButtonBestellen)
        Me.PanelUnten.Controls.Add(Me.ButtonSpeichernBrief)
        Me.PanelUnten.Controls.Add(Me.ButtonDesign)
        Me.PanelUnten.Controls.Add(Me.ButtonBrief)
        Me.PanelUnten.Controls.Add(Me.ButtonUpdate)
        Me.PanelUnten.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelUnten.Location = New System.Drawing.Point(0, 1494)
        Me.PanelUnten.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelUnten.Name = "PanelUnten"
        Me.PanelUnten.Size = New System.Drawing.Size(2016, 158)
        Me.PanelUnten.TabIndex = 37
        Me.ButtonLaden.Image = CType(resources.GetObject("ButtonLaden.Image"), System.Drawing.Image)
        Me.ButtonLaden.Location = New System.Drawing.Point(24, 25)
        Me.ButtonLaden.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonLaden.Name = "ButtonLaden"
        Me.ButtonLaden.Size = New System.Drawing.Size(267, 114)
        Me.ButtonLaden.TabIndex = 52
        Me.ButtonLaden.Text = " Laden"
        Me.ButtonLaden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonLaden, "Speichert den kompletten Brief ab")
        Me.ButtonLaden.UseVisualStyleBackColor = True
        Me.ButtonVorschau.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVorschau.BackColor = System.Drawing.Color.Transparent
        Me.ButtonVorschau.Image = CType(resources.GetObject("ButtonVorschau.Image"), System.Drawing.Image)
        Me.ButtonVorschau.Location = New System.Drawing.Point(1440, 25)
        Me.ButtonVorschau.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonVorschau.Name = "ButtonVorschau"
        Me.ButtonVorschau.Size = New System.Drawing.Size(267, 111)
        Me.ButtonVorschau.TabIndex = 50
        Me.ButtonVorschau.Text = " Vorschau"
        Me.ButtonVorschau.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonVorschau, "Zeigt die Druckvorschau einer Seite")
        Me.ButtonVorschau.UseVisualStyleBackColor = False
        Me.ButtonDrucken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDrucken.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDrucken.Image = CType(resources.GetObject("ButtonDrucken.Image"), System.Drawing.Image)
    End Sub

End Class
