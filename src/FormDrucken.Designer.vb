<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDrucken
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ButtonDrucken = New System.Windows.Forms.Button()
        Me.ButtonVorschau = New System.Windows.Forms.Button()
        Me.ButtonSchließen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDownAusgleichX = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAusgleichY = New System.Windows.Forms.NumericUpDown()
        CType(Me.NumericUpDownAusgleichX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAusgleichY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(800, 600)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'ButtonDrucken
        '
        Me.ButtonDrucken.Location = New System.Drawing.Point(12, 80)
        Me.ButtonDrucken.Name = "ButtonDrucken"
        Me.ButtonDrucken.Size = New System.Drawing.Size(100, 23)
        Me.ButtonDrucken.TabIndex = 2
        Me.ButtonDrucken.Text = "Drucken..."
        Me.ButtonDrucken.UseVisualStyleBackColor = True
        '
        'ButtonVorschau
        '
        Me.ButtonVorschau.Location = New System.Drawing.Point(118, 80)
        Me.ButtonVorschau.Name = "ButtonVorschau"
        Me.ButtonVorschau.Size = New System.Drawing.Size(100, 23)
        Me.ButtonVorschau.TabIndex = 3
        Me.ButtonVorschau.Text = "Vorschau"
        Me.ButtonVorschau.UseVisualStyleBackColor = True
        '
        'ButtonSchließen
        '
        Me.ButtonSchließen.Location = New System.Drawing.Point(232, 80)
        Me.ButtonSchließen.Name = "ButtonSchließen"
        Me.ButtonSchließen.Size = New System.Drawing.Size(80, 23)
        Me.ButtonSchließen.TabIndex = 4
        Me.ButtonSchließen.Text = "Schließen"
        Me.ButtonSchließen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.Text = "Druckerausgleich waagerecht (mm)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 13)
        Me.Label2.Text = "Druckerausgleich senkrecht (mm)"
        '
        'NumericUpDownAusgleichX
        '
        Me.NumericUpDownAusgleichX.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DruckAusgleichX", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAusgleichX.DecimalPlaces = 1
        Me.NumericUpDownAusgleichX.Location = New System.Drawing.Point(232, 14)
        Me.NumericUpDownAusgleichX.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownAusgleichX.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownAusgleichX.Name = "NumericUpDownAusgleichX"
        Me.NumericUpDownAusgleichX.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownAusgleichX.TabIndex = 0
        '
        'NumericUpDownAusgleichY
        '
        Me.NumericUpDownAusgleichY.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "DruckAusgleichY", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownAusgleichY.DecimalPlaces = 1
        Me.NumericUpDownAusgleichY.Location = New System.Drawing.Point(232, 42)
        Me.NumericUpDownAusgleichY.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.NumericUpDownAusgleichY.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownAusgleichY.Name = "NumericUpDownAusgleichY"
        Me.NumericUpDownAusgleichY.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDownAusgleichY.TabIndex = 1
        '
        'FormDrucken
        '
        Me.AcceptButton = Me.ButtonDrucken
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(326, 116)
        Me.Controls.Add(Me.NumericUpDownAusgleichY)
        Me.Controls.Add(Me.NumericUpDownAusgleichX)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonSchließen)
        Me.Controls.Add(Me.ButtonVorschau)
        Me.Controls.Add(Me.ButtonDrucken)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormDrucken"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Drucken"
        CType(Me.NumericUpDownAusgleichX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAusgleichY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ButtonDrucken As System.Windows.Forms.Button
    Friend WithEvents ButtonVorschau As System.Windows.Forms.Button
    Friend WithEvents ButtonSchließen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownAusgleichX As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownAusgleichY As System.Windows.Forms.NumericUpDown
End Class
