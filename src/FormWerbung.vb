''' <summary>
''' Ordering opens FormBestellen modally and closes this form once that returns; the other button
''' only closes.
''' </summary>
Public Class FormWerbung

    Private Sub ButtonBestellen_Click(sender As Object, e As EventArgs) Handles ButtonBestellen.Click
        FormBestellen.ShowDialog()
        Me.Close()
    End Sub

    Private Sub ButtonSchließen_Click(sender As Object, e As EventArgs) Handles ButtonSchließen.Click
        Me.Close()
    End Sub

End Class
