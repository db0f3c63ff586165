<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMeinung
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
        Me.ButtonMeinung = New System.Windows.Forms.Button()
        Me.CheckBoxNichtMehr = New System.Windows.Forms.CheckBox()
        Me.ButtonSchließen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 30)
        Me.Label1.Text = "Wie gefällt Ihnen das Programm? Schreiben Sie uns Ihre Meinung."
        '
        'ButtonMeinung
        '
        Me.ButtonMeinung.Location = New System.Drawing.Point(12, 55)
        Me.ButtonMeinung.Name = "ButtonMeinung"
        Me.ButtonMeinung.Size = New System.Drawing.Size(150, 23)
        Me.ButtonMeinung.TabIndex = 0
        Me.ButtonMeinung.Text = "Meinung schreiben"
        Me.ButtonMeinung.UseVisualStyleBackColor = True
        '
        'CheckBoxNichtMehr
        '
        Me.CheckBoxNichtMehr.AutoSize = True
        Me.CheckBoxNichtMehr.Location = New System.Drawing.Point(12, 95)
        Me.CheckBoxNichtMehr.Name = "CheckBoxNichtMehr"
        Me.CheckBoxNichtMehr.Size = New System.Drawing.Size(200, 17)
        Me.CheckBoxNichtMehr.TabIndex = 1
        Me.CheckBoxNichtMehr.Text = "Nicht mehr fragen"
        Me.CheckBoxNichtMehr.UseVisualStyleBackColor = True
        '
        'ButtonSchließen
        '
        Me.ButtonSchließen.Location = New System.Drawing.Point(300, 115)
        Me.ButtonSchließen.Name = "ButtonSchließen"
        Me.ButtonSchließen.Size = New System.Drawing.Size(80, 23)
        Me.ButtonSchließen.TabIndex = 2
        Me.ButtonSchließen.Text = "Schließen"
        Me.ButtonSchließen.UseVisualStyleBackColor = True
        '
        'FrmMeinung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.ButtonSchließen)
        Me.Controls.Add(Me.CheckBoxNichtMehr)
        Me.Controls.Add(Me.ButtonMeinung)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMeinung"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ihre Meinung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonMeinung As System.Windows.Forms.Button
    Friend WithEvents CheckBoxNichtMehr As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSchließen As System.Windows.Forms.Button
End Class
