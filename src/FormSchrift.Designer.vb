<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSchrift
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxTeil = New System.Windows.Forms.ComboBox()
        Me.LabelBeispiel = New System.Windows.Forms.Label()
        Me.ButtonSchrift = New System.Windows.Forms.Button()
        Me.ButtonFarbe = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.Text = "Teil des Briefkopfs"
        '
        'ComboBoxTeil
        '
        Me.ComboBoxTeil.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTeil.FormattingEnabled = True
        Me.ComboBoxTeil.Items.AddRange(New Object() {"Firma und Name", "Absender", "Absenderzeile klein", "Bank und Steuer", "Text", "Text klein"})
        Me.ComboBoxTeil.Location = New System.Drawing.Point(130, 12)
        Me.ComboBoxTeil.Name = "ComboBoxTeil"
        Me.ComboBoxTeil.Size = New System.Drawing.Size(270, 21)
        Me.ComboBoxTeil.TabIndex = 0
        '
        'LabelBeispiel
        '
        Me.LabelBeispiel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBeispiel.Location = New System.Drawing.Point(12, 45)
        Me.LabelBeispiel.Name = "LabelBeispiel"
        Me.LabelBeispiel.Size = New System.Drawing.Size(388, 60)
        Me.LabelBeispiel.Text = "Beispieltext AaBbCc 123"
        Me.LabelBeispiel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonSchrift
        '
        Me.ButtonSchrift.Location = New System.Drawing.Point(12, 125)
        Me.ButtonSchrift.Name = "ButtonSchrift"
        Me.ButtonSchrift.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSchrift.TabIndex = 1
        Me.ButtonSchrift.Text = "Schriftart..."
        Me.ButtonSchrift.UseVisualStyleBackColor = True
        '
        'ButtonFarbe
        '
        Me.ButtonFarbe.Location = New System.Drawing.Point(120, 125)
        Me.ButtonFarbe.Name = "ButtonFarbe"
        Me.ButtonFarbe.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFarbe.TabIndex = 2
        Me.ButtonFarbe.Text = "Farbe..."
        Me.ButtonFarbe.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(320, 125)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(80, 23)
        Me.ButtonOk.TabIndex = 3
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'FormSchrift
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 170)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonFarbe)
        Me.Controls.Add(Me.ButtonSchrift)
        Me.Controls.Add(Me.LabelBeispiel)
        Me.Controls.Add(Me.ComboBoxTeil)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSchrift"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schriften"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTeil As System.Windows.Forms.ComboBox
    Friend WithEvents LabelBeispiel As System.Windows.Forms.Label
    Friend WithEvents ButtonSchrift As System.Windows.Forms.Button
    Friend WithEvents ButtonFarbe As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
End Class
