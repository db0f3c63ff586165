' Part of the designer-generated FormMain class, declaring form-level state: four Single
' coordinate fields and an Integer count, which start at zero, plus the designer's components
' container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Dim x_merken As Single
    Dim y_merken As Single
    Dim x_diff As Single
    Dim y_diff As Single

    Dim anzahlMusterbuttons As Integer

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

End Class
