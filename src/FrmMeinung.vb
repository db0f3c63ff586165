''' <summary>
''' Fragt vor dem Beenden nach der Meinung; "Nicht mehr fragen" setzt DialogMeinung.
''' </summary>
Public Class FrmMeinung

    Private Sub ButtonMeinung_Click(sender As Object, e As EventArgs) Handles ButtonMeinung.Click
        Try
            System.Diagnostics.Process.Start("mailto:support@vendor.example?subject=Meinung")
        Catch
        End Try
    End Sub

    Private Sub ButtonSchließen_Click(sender As Object, e As EventArgs) Handles ButtonSchließen.Click
        Me.Close()
    End Sub

    Private Sub FrmMeinung_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If CheckBoxNichtMehr.Checked Then My.Settings.DialogMeinung = True
    End Sub

End Class
