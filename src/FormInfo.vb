''' <summary>
''' Fills the info dialog with the product name, the version from My.Settings, and whether
''' prg.vollversion marks the program unlocked or shareware.
''' </summary>
Public Class FormInfo

    Private Sub FormInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelName.Text = My.Application.Info.ProductName
        LabelVersion.Text = "Version " & My.Settings.Programmversion
        LabelStatus.Text = If(prg.vollversion, "Vollversion (freigeschaltet)", "Sharewareversion")
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Me.Close()
    End Sub

End Class
