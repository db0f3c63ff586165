Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonDrucken.Location = New System.Drawing.Point(1717, 25)
        Me.ButtonDrucken.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonDrucken.Name = "ButtonDrucken"
        Me.ButtonDrucken.Size = New System.Drawing.Size(267, 111)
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
        Me.ButtonBestellen.Location = New System.Drawing.Point(653, 28)
        Me.ButtonBestellen.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonBestellen.Name = "ButtonBestellen"
        Me.ButtonBestellen.Size = New System.Drawing.Size(496, 110)
        Me.ButtonBestellen.TabIndex = 51
        Me.ButtonBestellen.Text = " Vollversion bestellen und Freischalten"
        Me.ButtonBestellen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonBestellen, "Mit der Vollversion verschwindet der Hinweis beim Ausdruck")
        Me.ButtonBestellen.UseVisualStyleBackColor = False
        '
        'ButtonSpeichernBrief
        '
        Me.ButtonSpeichernBrief.Image = CType(resources.GetObject("ButtonSpeichernBrief.Image"), System.Drawing.Image)
        Me.ButtonSpeichernBrief.Location = New System.Drawing.Point(301, 25)
        Me.ButtonSpeichernBrief.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonSpeichernBrief.Name = "ButtonSpeichernBrief"
        Me.ButtonSpeichernBrief.Size = New System.Drawing.Size(267, 114)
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
        Me.ButtonDesign.Location = New System.Drawing.Point(1163, 28)
        Me.ButtonDesign.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonDesign.Name = "ButtonDesign"
        Me.ButtonDesign.Size = New System.Drawing.Size(267, 111)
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
        Me.ButtonBrief.Location = New System.Drawing.Point(1163, 28)
        Me.ButtonBrief.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonBrief.Name = "ButtonBrief"
        Me.ButtonBrief.Size = New System.Drawing.Size(267, 111)
        Me.ButtonBrief.TabIndex = 53
        Me.ButtonBrief.Text = "Zur Rechnung"
        Me.ButtonBrief.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.ButtonBrief, "Wechselt zur Brieftexteingabe")
        Me.ButtonBrief.UseVisualStyleBackColor = False
        Me.ButtonBrief.Visible = False
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUpdate.Image = CType(resources.GetObject("ButtonUpdate.Image"), System.Drawing.Image)
        Me.ButtonUpdate.Location = New System.Drawing.Point(580, 25)
        Me.ButtonUpdate.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(267, 111)
        Me.ButtonUpdate.TabIndex = 56
        Me.ButtonUpdate.Text = " Aktuallisieren"
        Me.ButtonUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonUpdate.UseVisualStyleBackColor = False
        Me.ButtonUpdate.Visible = False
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
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(2016, 1696)
        Me.Controls.Add(Me.PanelVisitenkarte)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.MinimumSize = New System.Drawing.Size(1575, 1096)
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
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBarFarbverschiebung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarTransparenz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHelligkeit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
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
