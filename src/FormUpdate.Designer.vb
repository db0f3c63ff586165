<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUpdate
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
        Me.LabelText = New System.Windows.Forms.Label()
        Me.ButtonUpdate = New System.Windows.Forms.Button()
        Me.ButtonSchließen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelText
        '
        Me.LabelText.Location = New System.Drawing.Point(12, 15)
        Me.LabelText.Name = "LabelText"
        Me.LabelText.Size = New System.Drawing.Size(350, 40)
        Me.LabelText.Text = "Eine neue Version ist verfügbar."
        '
        'ButtonUpdate
        '
        Me.ButtonUpdate.Location = New System.Drawing.Point(12, 80)
        Me.ButtonUpdate.Name = "ButtonUpdate"
        Me.ButtonUpdate.Size = New System.Drawing.Size(150, 23)
        Me.ButtonUpdate.TabIndex = 0
        Me.ButtonUpdate.Text = "Zur Updateseite"
        Me.ButtonUpdate.UseVisualStyleBackColor = True
        '
        'ButtonSchließen
        '
        Me.ButtonSchließen.Location = New System.Drawing.Point(280, 80)
        Me.ButtonSchließen.Name = "ButtonSchließen"
        Me.ButtonSchließen.Size = New System.Drawing.Size(80, 23)
        Me.ButtonSchließen.TabIndex = 1
        Me.ButtonSchließen.Text = "Schließen"
        Me.ButtonSchließen.UseVisualStyleBackColor = True
        '
        'FormUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 120)
        Me.Controls.Add(Me.ButtonSchließen)
        Me.Controls.Add(Me.ButtonUpdate)
        Me.Controls.Add(Me.LabelText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormUpdate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelText As System.Windows.Forms.Label
    Friend WithEvents ButtonUpdate As System.Windows.Forms.Button
    Friend WithEvents ButtonSchließen As System.Windows.Forms.Button
End Class
