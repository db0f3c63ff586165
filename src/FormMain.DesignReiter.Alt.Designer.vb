Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.PanelTitelAbsender.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTitelAbsender.Location = New System.Drawing.Point(0, 0)
        Me.PanelTitelAbsender.Name = "PanelTitelAbsender"
        Me.PanelTitelAbsender.Size = New System.Drawing.Size(312, 25)
        Me.PanelTitelAbsender.TabIndex = 53
        '
        'TextBoxSwift
        '
        Me.TextBoxSwift.BackColor = System.Drawing.Color.White
        Me.TextBoxSwift.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSwift.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Swift", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSwift.Location = New System.Drawing.Point(113, 488)
        Me.TextBoxSwift.Name = "TextBoxSwift"
        Me.TextBoxSwift.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxSwift.TabIndex = 51
        Me.TextBoxSwift.Text = My.MySettings.Default.Swift
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(18, 491)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "BIC / Swift"
        '
        'TextBoxIban
        '
        Me.TextBoxIban.BackColor = System.Drawing.Color.White
        Me.TextBoxIban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIban.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Iban", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxIban.Location = New System.Drawing.Point(113, 462)
        Me.TextBoxIban.Name = "TextBoxIban"
        Me.TextBoxIban.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxIban.TabIndex = 49
        Me.TextBoxIban.Text = My.MySettings.Default.Iban
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(18, 465)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "IBan"
        '
        'TextBoxBankleitzahl
        '
        Me.TextBoxBankleitzahl.BackColor = System.Drawing.Color.White
        Me.TextBoxBankleitzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxBankleitzahl.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bankleitzahl", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBankleitzahl.Location = New System.Drawing.Point(113, 436)
        Me.TextBoxBankleitzahl.Name = "TextBoxBankleitzahl"
        Me.TextBoxBankleitzahl.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxBankleitzahl.TabIndex = 47
        Me.TextBoxBankleitzahl.Text = My.MySettings.Default.Bankleitzahl
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(18, 439)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Bankleitzahl"
        '
        'TextBoxKontonummer
        '
        Me.TextBoxKontonummer.BackColor = System.Drawing.Color.White
        Me.TextBoxKontonummer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxKontonummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Kontonummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxKontonummer.Location = New System.Drawing.Point(113, 410)
        Me.TextBoxKontonummer.Name = "TextBoxKontonummer"
        Me.TextBoxKontonummer.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxKontonummer.TabIndex = 45
        Me.TextBoxKontonummer.Text = My.MySettings.Default.Kontonummer
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(18, 413)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Kontonummer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Firma"
        '
        'TextBoxBank
        '
        Me.TextBoxBank.BackColor = System.Drawing.Color.White
        Me.TextBoxBank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxBank.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Bankverbindung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxBank.Location = New System.Drawing.Point(113, 384)
        Me.TextBoxBank.Name = "TextBoxBank"
        Me.TextBoxBank.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxBank.TabIndex = 43
        Me.TextBoxBank.Text = My.MySettings.Default.Bankverbindung
        '
        'TextBoxMail
        '
        Me.TextBoxMail.BackColor = System.Drawing.Color.White
        Me.TextBoxMail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMail.Location = New System.Drawing.Point(111, 244)
        Me.TextBoxMail.Name = "TextBoxMail"
        Me.TextBoxMail.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxMail.TabIndex = 17
        Me.TextBoxMail.Text = My.MySettings.Default.Mail
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(18, 387)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 13)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Bankverbindung"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(16, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "E-Mail"
        '
        'TextBoxSonstiges1
        '
        Me.TextBoxSonstiges1.BackColor = System.Drawing.Color.White
        Me.TextBoxSonstiges1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSonstiges1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Sonstiges1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSonstiges1.Location = New System.Drawing.Point(113, 348)
        Me.TextBoxSonstiges1.Name = "TextBoxSonstiges1"
        Me.TextBoxSonstiges1.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxSonstiges1.TabIndex = 41
        Me.TextBoxSonstiges1.Text = My.MySettings.Default.Sonstiges1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(18, 273)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Homepage"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(18, 351)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Sonstiges"
        '
        'TextBoxFax
        '
        Me.TextBoxFax.BackColor = System.Drawing.Color.White
        Me.TextBoxFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFax.Location = New System.Drawing.Point(111, 218)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxFax.TabIndex = 15
        Me.TextBoxFax.Text = My.MySettings.Default.Fax
        '
        'TextBoxUID
        '
        Me.TextBoxUID.BackColor = System.Drawing.Color.White
        Me.TextBoxUID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxUID.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UId", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUID.Location = New System.Drawing.Point(113, 322)
        Me.TextBoxUID.Name = "TextBoxUID"
        Me.TextBoxUID.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxUID.TabIndex = 39
        Me.TextBoxUID.Text = My.MySettings.Default.UId
        '
        'TextBoxHomepage
        '
        Me.TextBoxHomepage.BackColor = System.Drawing.Color.White
        Me.TextBoxHomepage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxHomepage.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Homepage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxHomepage.Location = New System.Drawing.Point(113, 270)
        Me.TextBoxHomepage.Name = "TextBoxHomepage"
        Me.TextBoxHomepage.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxHomepage.TabIndex = 19
        Me.TextBoxHomepage.Text = My.MySettings.Default.Homepage
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(18, 325)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 13)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "USt Id"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Fax"
        '
        'TextBoxSteuernummer
        '
        Me.TextBoxSteuernummer.BackColor = System.Drawing.Color.White
        Me.TextBoxSteuernummer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSteuernummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Steuernummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSteuernummer.Location = New System.Drawing.Point(113, 296)
        Me.TextBoxSteuernummer.Name = "TextBoxSteuernummer"
        Me.TextBoxSteuernummer.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxSteuernummer.TabIndex = 37
        Me.TextBoxSteuernummer.Text = My.MySettings.Default.Steuernummer
        '
        'TextBoxMobil
        '
        Me.TextBoxMobil.BackColor = System.Drawing.Color.White
        Me.TextBoxMobil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMobil.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Mobil", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxMobil.Location = New System.Drawing.Point(111, 192)
        Me.TextBoxMobil.Name = "TextBoxMobil"
        Me.TextBoxMobil.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxMobil.TabIndex = 13
        Me.TextBoxMobil.Text = My.MySettings.Default.Mobil
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(18, 299)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Steuernummer"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Mobil"
        '
        'TextBoxTelefon
        '
        Me.TextBoxTelefon.BackColor = System.Drawing.Color.White
        Me.TextBoxTelefon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTelefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Telefon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxTelefon.Location = New System.Drawing.Point(111, 166)
        Me.TextBoxTelefon.Name = "TextBoxTelefon"
        Me.TextBoxTelefon.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxTelefon.TabIndex = 11
        Me.TextBoxTelefon.Text = My.MySettings.Default.Telefon
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(16, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Telefon"
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.BackColor = System.Drawing.Color.White
        Me.TextBoxOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOrt.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxOrt.Location = New System.Drawing.Point(111, 140)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxOrt.TabIndex = 9
        Me.TextBoxOrt.Text = My.MySettings.Default.Ort
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Ort"
        '
        'TextBoxFirma
        '
        Me.TextBoxFirma.BackColor = System.Drawing.Color.White
        Me.TextBoxFirma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxFirma.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Firma", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxFirma.Location = New System.Drawing.Point(111, 36)
        Me.TextBoxFirma.Name = "TextBoxFirma"
        Me.TextBoxFirma.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxFirma.TabIndex = 1
        Me.TextBoxFirma.Text = My.MySettings.Default.Firma
        '
        'TextBoxStraße
        '
        Me.TextBoxStraße.BackColor = System.Drawing.Color.White
        Me.TextBoxStraße.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxStraße.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Straße", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxStraße.Location = New System.Drawing.Point(111, 114)
        Me.TextBoxStraße.Name = "TextBoxStraße"
        Me.TextBoxStraße.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxStraße.TabIndex = 7
        Me.TextBoxStraße.Text = My.MySettings.Default.Straße
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(16, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Straße"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'TextBoxZusatz
        '
        Me.TextBoxZusatz.BackColor = System.Drawing.Color.White
        Me.TextBoxZusatz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxZusatz.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Zusatz", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxZusatz.Location = New System.Drawing.Point(111, 88)
        Me.TextBoxZusatz.Name = "TextBoxZusatz"
        Me.TextBoxZusatz.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxZusatz.TabIndex = 5
        Me.TextBoxZusatz.Text = My.MySettings.Default.Zusatz
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Pos./Postf."
        '
        'TextBoxName
        '
        Me.TextBoxName.BackColor = System.Drawing.Color.White
        Me.TextBoxName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxName.Location = New System.Drawing.Point(111, 62)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxName.TabIndex = 3
        Me.TextBoxName.Text = My.MySettings.Default.Name
        '
        'PanelMusterSchnitt
        '
        Me.PanelMusterSchnitt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelMusterSchnitt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonDesignStart)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonMusterLöschen)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonSchnittVor)
        Me.PanelMusterSchnitt.Controls.Add(Me.ButtonSchnittZurück)
        Me.PanelMusterSchnitt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMusterSchnitt.Location = New System.Drawing.Point(0, 570)
        Me.PanelMusterSchnitt.Name = "PanelMusterSchnitt"
        Me.PanelMusterSchnitt.Size = New System.Drawing.Size(1000, 90)
        Me.PanelMusterSchnitt.TabIndex = 50
        '
        'ButtonDesignStart
        '
        Me.ButtonDesignStart.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDesignStart.Image = CType(resources.GetObject("ButtonDesignStart.Image"), System.Drawing.Image)
        Me.ButtonDesignStart.Location = New System.Drawing.Point(14, 20)
        Me.ButtonDesignStart.Name = "ButtonDesignStart"
        Me.ButtonDesignStart.Size = New System.Drawing.Size(54, 50)
        Me.ButtonDesignStart.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ButtonDesignStart, "Zum Anfang")
        Me.ButtonDesignStart.UseVisualStyleBackColor = False
        '
        'ButtonMusterLöschen
        '
        Me.ButtonMusterLöschen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterLöschen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterLöschen.Image = CType(resources.GetObject("ButtonMusterLöschen.Image"), System.Drawing.Image)
        Me.ButtonMusterLöschen.Location = New System.Drawing.Point(937, 20)
        Me.ButtonMusterLöschen.Name = "ButtonMusterLöschen"
        Me.ButtonMusterLöschen.Size = New System.Drawing.Size(54, 50)
        Me.ButtonMusterLöschen.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ButtonMusterLöschen, "Löscht das Muster")
        Me.ButtonMusterLöschen.UseVisualStyleBackColor = False
        '
        'ButtonSchnittVor
        '
        Me.ButtonSchnittVor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSchnittVor.Image = CType(resources.GetObject("ButtonSchnittVor.Image"), System.Drawing.Image)
        Me.ButtonSchnittVor.Location = New System.Drawing.Point(877, 20)
        Me.ButtonSchnittVor.Name = "ButtonSchnittVor"
        Me.ButtonSchnittVor.Size = New System.Drawing.Size(54, 50)
        Me.ButtonSchnittVor.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ButtonSchnittVor, "Selektiert den nächsten Schnitt")
        Me.ButtonSchnittVor.UseVisualStyleBackColor = True
        '
        'ButtonSchnittZurück
        '
        Me.ButtonSchnittZurück.Image = CType(resources.GetObject("ButtonSchnittZurück.Image"), System.Drawing.Image)
        Me.ButtonSchnittZurück.Location = New System.Drawing.Point(74, 20)
        Me.ButtonSchnittZurück.Name = "ButtonSchnittZurück"
        Me.ButtonSchnittZurück.Size = New System.Drawing.Size(56, 50)
        Me.ButtonSchnittZurück.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.ButtonSchnittZurück, "Selektiert den vorrigen Schnitt")
        Me.ButtonSchnittZurück.UseVisualStyleBackColor = True
        '
        'PanelMusterBild
        '
        Me.PanelMusterBild.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelMusterBild.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterBildStart)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterFarbe)
        Me.PanelMusterBild.Controls.Add(Me.LinkLabelMusterladen)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterZurück)
        Me.PanelMusterBild.Controls.Add(Me.ButtonMusterVor)
        Me.PanelMusterBild.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelMusterBild.Location = New System.Drawing.Point(0, 660)
        Me.PanelMusterBild.Name = "PanelMusterBild"
        Me.PanelMusterBild.Size = New System.Drawing.Size(1000, 90)
        Me.PanelMusterBild.TabIndex = 51
        '
        'ButtonMusterBildStart
        '
        Me.ButtonMusterBildStart.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterBildStart.Image = CType(resources.GetObject("ButtonMusterBildStart.Image"), System.Drawing.Image)
        Me.ButtonMusterBildStart.Location = New System.Drawing.Point(14, 21)
        Me.ButtonMusterBildStart.Name = "ButtonMusterBildStart"
        Me.ButtonMusterBildStart.Size = New System.Drawing.Size(54, 50)
        Me.ButtonMusterBildStart.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ButtonMusterBildStart, "Zum Anfang")
        Me.ButtonMusterBildStart.UseVisualStyleBackColor = False
        '
        'ButtonMusterFarbe
        '
        Me.ButtonMusterFarbe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterFarbe.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMusterFarbe.Image = CType(resources.GetObject("ButtonMusterFarbe.Image"), System.Drawing.Image)
        Me.ButtonMusterFarbe.Location = New System.Drawing.Point(937, 14)
        Me.ButtonMusterFarbe.Name = "ButtonMusterFarbe"
        Me.ButtonMusterFarbe.Size = New System.Drawing.Size(54, 50)
        Me.ButtonMusterFarbe.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ButtonMusterFarbe, "Eigenes Bild laden")
        Me.ButtonMusterFarbe.UseVisualStyleBackColor = False
        '
        'LinkLabelMusterladen
        '
        Me.LinkLabelMusterladen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelMusterladen.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabelMusterladen.Location = New System.Drawing.Point(620, 71)
        Me.LinkLabelMusterladen.Name = "LinkLabelMusterladen"
        Me.LinkLabelMusterladen.Size = New System.Drawing.Size(371, 18)
        Me.LinkLabelMusterladen.TabIndex = 2
        Me.LinkLabelMusterladen.TabStop = True
        Me.LinkLabelMusterladen.Text = "Kostenlos mehr Bildmuster (auch Naturmuster) downloaden"
        Me.LinkLabelMusterladen.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonMusterZurück
        '
        Me.ButtonMusterZurück.Image = CType(resources.GetObject("ButtonMusterZurück.Image"), System.Drawing.Image)
        Me.ButtonMusterZurück.Location = New System.Drawing.Point(74, 21)
        Me.ButtonMusterZurück.Name = "ButtonMusterZurück"
        Me.ButtonMusterZurück.Size = New System.Drawing.Size(56, 50)
        Me.ButtonMusterZurück.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ButtonMusterZurück, "Selektiert das vorrige Muster")
        Me.ButtonMusterZurück.UseVisualStyleBackColor = True
        '
        'ButtonMusterVor
        '
        Me.ButtonMusterVor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonMusterVor.Image = CType(resources.GetObject("ButtonMusterVor.Image"), System.Drawing.Image)
        Me.ButtonMusterVor.Location = New System.Drawing.Point(877, 14)
        Me.ButtonMusterVor.Name = "ButtonMusterVor"
        Me.ButtonMusterVor.Size = New System.Drawing.Size(54, 50)
        Me.ButtonMusterVor.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ButtonMusterVor, "Seleketiert das nächste Muster")
        Me.ButtonMusterVor.UseVisualStyleBackColor = True
        '
        'PanelUnten
        '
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
        Me.PanelUnten.Location = New System.Drawing.Point(0, 776)
        Me.PanelUnten.Name = "PanelUnten"
        Me.PanelUnten.Size = New System.Drawing.Size(1008, 82)
        Me.PanelUnten.TabIndex = 37
        '
        'ButtonLaden
        '
        Me.ButtonLaden.Image = CType(resources.GetObject("ButtonLaden.Image"), System.Drawing.Image)
        Me.ButtonLaden.Location = New System.Drawing.Point(12, 13)
        Me.ButtonLaden.Name = "ButtonLaden"
        Me.ButtonLaden.Size = New System.Drawing.Size(133, 59)
        Me.ButtonLaden.TabIndex = 52
        Me.ButtonLaden.Text = " Laden"
        Me.ButtonLaden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonLaden, "Speichert den kompletten Brief ab")
        Me.ButtonLaden.UseVisualStyleBackColor = True
        '
        'ButtonVorschau
        '
        Me.ButtonVorschau.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonVorschau.BackColor = System.Drawing.Color.Transparent
        Me.ButtonVorschau.Image = CType(resources.GetObject("ButtonVorschau.Image"), System.Drawing.Image)
        Me.ButtonVorschau.Location = New System.Drawing.Point(720, 13)
        Me.ButtonVorschau.Name = "ButtonVorschau"
        Me.ButtonVorschau.Size = New System.Drawing.Size(133, 58)
        Me.ButtonVorschau.TabIndex = 50
        Me.ButtonVorschau.Text = " Vorschau"
        Me.ButtonVorschau.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonVorschau, "Zeigt die Druckvorschau einer Seite")
        Me.ButtonVorschau.UseVisualStyleBackColor = False
        '
        'ButtonDrucken
        '
        Me.ButtonDrucken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDrucken.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDrucken.Image = CType(resources.GetObject("ButtonDrucken.Image"), System.Drawing.Image)
        Me.ButtonDrucken.Location = New System.Drawing.Point(859, 13)
        Me.ButtonDrucken.Name = "ButtonDrucken"
        Me.ButtonDrucken.Size = New System.Drawing.Size(133, 58)
        Me.ButtonDrucken.TabIndex = 49
        Me.ButtonDrucken.Text = " Drucken"
        Me.ButtonDrucken.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonDrucken, "Druckt die Visitenkarten aus")
        Me.ButtonDrucken.UseVisualStyleBackColor = False
        '
        'ButtonBestellen
        '
        Me.ButtonBestellen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBestellen.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBestellen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBestellen.Image = CType(resources.GetObject("ButtonBestellen.Image"), System.Drawing.Image)
        Me.ButtonBestellen.Location = New System.Drawing.Point(327, 14)
        Me.ButtonBestellen.Name = "ButtonBestellen"
        Me.ButtonBestellen.Size = New System.Drawing.Size(248, 57)
        Me.ButtonBestellen.TabIndex = 51
        Me.ButtonBestellen.Text = " Vollversion bestellen und Freischalten"
        Me.ButtonBestellen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonBestellen, "Mit der Vollversion verschwindet der Hinweis beim Ausdruck")
        Me.ButtonBestellen.UseVisualStyleBackColor = False
        '
        'ButtonSpeichernBrief
        '
        Me.ButtonSpeichernBrief.Image = CType(resources.GetObject("ButtonSpeichernBrief.Image"), System.Drawing.Image)
        Me.ButtonSpeichernBrief.Location = New System.Drawing.Point(151, 13)
        Me.ButtonSpeichernBrief.Name = "ButtonSpeichernBrief"
        Me.ButtonSpeichernBrief.Size = New System.Drawing.Size(133, 59)
        Me.ButtonSpeichernBrief.TabIndex = 25
        Me.ButtonSpeichernBrief.Text = " Speichern"
        Me.ButtonSpeichernBrief.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonSpeichernBrief, "Speichert den kompletten Brief ab")
        Me.ButtonSpeichernBrief.UseVisualStyleBackColor = True
        '
        'ButtonDesign
        '
        Me.ButtonDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDesign.BackColor = System.Drawing.Color.Transparent
        Me.ButtonDesign.Image = CType(resources.GetObject("ButtonDesign.Image"), System.Drawing.Image)
        Me.ButtonDesign.Location = New System.Drawing.Point(581, 14)
        Me.ButtonDesign.Name = "ButtonDesign"
        Me.ButtonDesign.Size = New System.Drawing.Size(133, 58)
        Me.ButtonDesign.TabIndex = 54
        Me.ButtonDesign.Text = " Design"
        Me.ButtonDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonDesign, "Wechselt zum Briefkopfdesign")
        Me.ButtonDesign.UseVisualStyleBackColor = False
        '
        'ButtonBrief
        '
        Me.ButtonBrief.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrief.BackColor = System.Drawing.Color.Transparent
        Me.ButtonBrief.Image = CType(resources.GetObject("ButtonBrief.Image"), System.Drawing.Image)
        Me.ButtonBrief.Location = New System.Drawing.Point(581, 14)
        Me.ButtonBrief.Name = "ButtonBrief"
        Me.ButtonBrief.Size = New System.Drawing.Size(133, 58)
        Me.ButtonBrief.TabIndex = 53
        Me.ButtonBrief.Text = "Zur Rechnung"
        Me.ButtonBrief.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonBrief, "Wechselt zur Brieftexteingabe")
        Me.ButtonBrief.UseVisualStyleBackColor = False
        Me.ButtonBrief.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        Me.ImageList1.Images.SetKeyName(0, "Print.bmp")
        Me.ImageList1.Images.SetKeyName(1, "PrintPreview.bmp")
        Me.ImageList1.Images.SetKeyName(2, "eps_open_large.bmp")
        Me.ImageList1.Images.SetKeyName(3, "AlignTableCellMiddleLeftJust.bmp")
        Me.ImageList1.Images.SetKeyName(4, "AlignTableCellMiddleRight.bmp")
        Me.ImageList1.Images.SetKeyName(5, "AlignTableCellMiddleCenter.bmp")
        Me.ImageList1.Images.SetKeyName(6, "GoLtr.bmp")
        Me.ImageList1.Images.SetKeyName(7, "GoRtl.bmp")
        Me.ImageList1.Images.SetKeyName(8, "CanvasScale.bmp")
        Me.ImageList1.Images.SetKeyName(9, "ChooseColor.bmp")
        Me.ImageList1.Images.SetKeyName(10, "Font.bmp")
        Me.ImageList1.Images.SetKeyName(11, "Color_linecolor.bmp")
        Me.ImageList1.Images.SetKeyName(12, "InsertPhotos.bmp")
        Me.ImageList1.Images.SetKeyName(13, "Comment.bmp")
        Me.ImageList1.Images.SetKeyName(14, "Save.bmp")
        Me.ImageList1.Images.SetKeyName(15, "OpenFolder.bmp")
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.FontDialog1.FontMustExist = True
        '
        'TimerMuster
        '
        Me.TimerMuster.Interval = 500
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "*.jpg"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Jpeg (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|Tiff (*.tif)|*.tif"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "hilfe.chm"
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Interval = 600
        '
        'AdressenToolStripMenuItem
        '
        Me.AdressenToolStripMenuItem.Name = "AdressenToolStripMenuItem"
        Me.AdressenToolStripMenuItem.Size = New System.Drawing.Size(12, 20)
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUpdate.Image = CType(resources.GetObject("ButtonUpdate.Image"), System.Drawing.Image)
        Me.ButtonUpdate.Location = New System.Drawing.Point(290, 13)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(133, 58)
        Me.ButtonUpdate.TabIndex = 56
        Me.ButtonUpdate.Text = " Aktuallisieren"
        Me.ButtonUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonUpdate.UseVisualStyleBackColor = False
        Me.ButtonUpdate.Visible = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 882)
        Me.Controls.Add(Me.PanelVisitenkarte)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(799, 599)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SYDENOR-FixRech"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PanelVisitenkarte.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.PanelRechnungRechts.ResumeLayout(False)
        Me.PanelArtikel.ResumeLayout(False)
        Me.PanelArtikel.PerformLayout()
        CType(Me.NumericUpDownPreis24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPreis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnzahl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMwSt.ResumeLayout(False)
        Me.PanelMwSt.PerformLayout()
        CType(Me.NumericUpDownMwSt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownMwSt2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRechnung.ResumeLayout(False)
        Me.PanelArtikelListe.ResumeLayout(False)
        CType(Me.DataGridViewArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRechnungsdaten.ResumeLayout(False)
        Me.PanelRechnungsdaten.PerformLayout()
        Me.PanelRechnungLinks.ResumeLayout(False)
        Me.PanelDatenbank.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdressenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDesignRechts.ResumeLayout(False)
        Me.PanelDesignRechts.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TrackBarHelligkeit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarFarbverschiebung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTransparenz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelLinks.ResumeLayout(False)
        Me.PanelTexteingaben.ResumeLayout(False)
        Me.PanelTexteingaben.PerformLayout()
        Me.PanelMusterSchnitt.ResumeLayout(False)
        Me.PanelMusterBild.ResumeLayout(False)
        Me.PanelUnten.ResumeLayout(False)
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
