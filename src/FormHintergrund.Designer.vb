<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHintergrund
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
        Me.RadioButtonFarbe = New System.Windows.Forms.RadioButton()
        Me.RadioButtonVerlauf = New System.Windows.Forms.RadioButton()
        Me.RadioButtonBild = New System.Windows.Forms.RadioButton()
        Me.PanelFarbe1 = New System.Windows.Forms.Panel()
        Me.ButtonFarbe1 = New System.Windows.Forms.Button()
        Me.PanelFarbe2 = New System.Windows.Forms.Panel()
        Me.ButtonFarbe2 = New System.Windows.Forms.Button()
        Me.ComboBoxRichtung = New System.Windows.Forms.ComboBox()
        Me.ButtonBild = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonAbbrechen = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'RadioButtonFarbe
        '
        Me.RadioButtonFarbe.AutoSize = True
        Me.RadioButtonFarbe.Location = New System.Drawing.Point(12, 12)
        Me.RadioButtonFarbe.Name = "RadioButtonFarbe"
        Me.RadioButtonFarbe.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonFarbe.TabIndex = 0
        Me.RadioButtonFarbe.TabStop = True
        Me.RadioButtonFarbe.Text = "Farbe"
        Me.RadioButtonFarbe.UseVisualStyleBackColor = True
        '
        'RadioButtonVerlauf
        '
        Me.RadioButtonVerlauf.AutoSize = True
        Me.RadioButtonVerlauf.Location = New System.Drawing.Point(12, 40)
        Me.RadioButtonVerlauf.Name = "RadioButtonVerlauf"
        Me.RadioButtonVerlauf.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonVerlauf.TabIndex = 1
        Me.RadioButtonVerlauf.TabStop = True
        Me.RadioButtonVerlauf.Text = "Farbverlauf"
        Me.RadioButtonVerlauf.UseVisualStyleBackColor = True
        '
        'RadioButtonBild
        '
        Me.RadioButtonBild.AutoSize = True
        Me.RadioButtonBild.Location = New System.Drawing.Point(12, 110)
        Me.RadioButtonBild.Name = "RadioButtonBild"
        Me.RadioButtonBild.Size = New System.Drawing.Size(120, 17)
        Me.RadioButtonBild.TabIndex = 2
        Me.RadioButtonBild.TabStop = True
        Me.RadioButtonBild.Text = "Eigenes Bild"
        Me.RadioButtonBild.UseVisualStyleBackColor = True
        '
        'PanelFarbe1
        '
        Me.PanelFarbe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFarbe1.Location = New System.Drawing.Point(150, 10)
        Me.PanelFarbe1.Name = "PanelFarbe1"
        Me.PanelFarbe1.Size = New System.Drawing.Size(40, 23)
        '
        'ButtonFarbe1
        '
        Me.ButtonFarbe1.Location = New System.Drawing.Point(200, 10)
        Me.ButtonFarbe1.Name = "ButtonFarbe1"
        Me.ButtonFarbe1.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFarbe1.TabIndex = 3
        Me.ButtonFarbe1.Text = "Farbe..."
        Me.ButtonFarbe1.UseVisualStyleBackColor = True
        '
        'PanelFarbe2
        '
        Me.PanelFarbe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFarbe2.Location = New System.Drawing.Point(150, 38)
        Me.PanelFarbe2.Name = "PanelFarbe2"
        Me.PanelFarbe2.Size = New System.Drawing.Size(40, 23)
        '
        'ButtonFarbe2
        '
        Me.ButtonFarbe2.Location = New System.Drawing.Point(200, 38)
        Me.ButtonFarbe2.Name = "ButtonFarbe2"
        Me.ButtonFarbe2.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFarbe2.TabIndex = 4
        Me.ButtonFarbe2.Text = "Zweite Farbe..."
        Me.ButtonFarbe2.UseVisualStyleBackColor = True
        '
        'ComboBoxRichtung
        '
        Me.ComboBoxRichtung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxRichtung.FormattingEnabled = True
        Me.ComboBoxRichtung.Items.AddRange(New Object() {"Waagerecht", "Senkrecht", "Diagonal vorwärts", "Diagonal rückwärts"})
        Me.ComboBoxRichtung.Location = New System.Drawing.Point(150, 68)
        Me.ComboBoxRichtung.Name = "ComboBoxRichtung"
        Me.ComboBoxRichtung.Size = New System.Drawing.Size(150, 21)
        Me.ComboBoxRichtung.TabIndex = 5
        '
        'ButtonBild
        '
        Me.ButtonBild.Location = New System.Drawing.Point(150, 106)
        Me.ButtonBild.Name = "ButtonBild"
        Me.ButtonBild.Size = New System.Drawing.Size(150, 23)
        Me.ButtonBild.TabIndex = 6
        Me.ButtonBild.Text = "Durchsuchen..."
        Me.ButtonBild.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(190, 160)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(80, 23)
        Me.ButtonOk.TabIndex = 7
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonAbbrechen
        '
        Me.ButtonAbbrechen.Location = New System.Drawing.Point(280, 160)
        Me.ButtonAbbrechen.Name = "ButtonAbbrechen"
        Me.ButtonAbbrechen.Size = New System.Drawing.Size(80, 23)
        Me.ButtonAbbrechen.TabIndex = 8
        Me.ButtonAbbrechen.Text = "Abbrechen"
        Me.ButtonAbbrechen.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Bilder|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        '
        'FormHintergrund
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 200)
        Me.Controls.Add(Me.ButtonAbbrechen)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonBild)
        Me.Controls.Add(Me.ComboBoxRichtung)
        Me.Controls.Add(Me.ButtonFarbe2)
        Me.Controls.Add(Me.PanelFarbe2)
        Me.Controls.Add(Me.ButtonFarbe1)
        Me.Controls.Add(Me.PanelFarbe1)
        Me.Controls.Add(Me.RadioButtonBild)
        Me.Controls.Add(Me.RadioButtonVerlauf)
        Me.Controls.Add(Me.RadioButtonFarbe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormHintergrund"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hintergrund"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButtonFarbe As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonVerlauf As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonBild As System.Windows.Forms.RadioButton
    Friend WithEvents PanelFarbe1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonFarbe1 As System.Windows.Forms.Button
    Friend WithEvents PanelFarbe2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonFarbe2 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxRichtung As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonBild As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbrechen As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
