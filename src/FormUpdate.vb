''' <summary>
''' Tells the user that a newer version, stored in UpdateVorhanden by the update check, is
''' available. The update button opens the update page in the browser, ignores a failure to start
''' it, and closes the form either way.
''' </summary>
Public Class FormUpdate

    Private Sub FormUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelText.Text = "Die neue Version " & My.Settings.UpdateVorhanden & " ist verfügbar. Sie benutzen Version " & My.Settings.Programmversion & "."
    End Sub

    Private Sub ButtonUpdate_Click(sender As Object, e As EventArgs) Handles ButtonUpdate.Click
        Try
            System.Diagnostics.Process.Start("http://www.vendor.example/steuerung.aspx?seite=update&programm=" & My.Application.Info.ProductName() & "&version=" & My.Settings.Programmversion)
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

    Private Sub ButtonSchließen_Click(sender As Object, e As EventArgs) Handles ButtonSchließen.Click
        Me.Close()
    End Sub

End Class
