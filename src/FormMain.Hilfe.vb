' Event handlers on the main form for the pattern settings (brightness, transparency and cut
' index), for opening dialogs, and for the help, homepage and update menu items. Each settings
' handler writes a value to My.Settings, invalidates the affected preview panel and then calls
' prg.createVisitenkarte, so the card is rebuilt from the new values.
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub TrackBarHelligkeit_Scroll(sender As Object, e As EventArgs)
        ' Because "/" divides as Double, a slider value of 7 becomes a brightness of 0.7.
        My.Settings.MusterHelligkeit = TrackBarHelligkeit.Value / 10
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonSchnittZurück_Click(sender As Object, e As EventArgs)
        If My.Settings.MusterSchnitt > 0 Then My.Settings.MusterSchnitt -= 1
        ' This also pulls a stored negative value back to 0.
        If My.Settings.MusterSchnitt < 0 Then My.Settings.MusterSchnitt = 0
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonSchnittVor_Click(sender As Object, e As EventArgs)
        If My.Settings.MusterSchnitt < prg.Schnitt.GetUpperBound(0) Then My.Settings.MusterSchnitt += 1
        ' Clamps to the last index of prg.Schnitt's first dimension: with indices 0..4, a stored 6
        ' becomes 4.
        If My.Settings.MusterSchnitt > prg.Schnitt.GetUpperBound(0) Then My.Settings.MusterSchnitt = prg.Schnitt.GetUpperBound(0)
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonBild_Click(sender As Object, e As EventArgs)
        FormBild.ShowDialog()
        ' Bitmaps are rebuilt after the dialog closes, so the repaint and the card use the new
        ' picture.
        prg.createBitmaps()
        PanelMusterSchnitt.Invalidate()
        prg.createVisitenkarte()
    End Sub
    Private Sub ButtonBestellen_Click(sender As Object, e As EventArgs)
        FormBestellen.ShowDialog()
    End Sub
    Private Sub TrackBarTransparenz_Scroll(sender As Object, e As EventArgs)
        My.Settings.MusterTransparenz = TrackBarTransparenz.Value
        PanelMusterBild.Invalidate()
        prg.createVisitenkarte()

    End Sub
    Private Sub TrackBarFarbe_Scroll(sender As Object, e As EventArgs)
    End Sub

    Private Sub HomepageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HomepageToolStripMenuItem.Click
        ' If the browser fails to start, the error is ignored.
        Try
            System.Diagnostics.Process.Start("www.vendor.example")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub HilfeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HilfeToolStripMenuItem1.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub NachUpdatesSuchenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NachUpdatesSuchenToolStripMenuItem.Click
        ' When prg.GetUpdate is true, an update dialog opens; otherwise the update web page opens,
        ' with the product name and version passed as query values.
        If prg.GetUpdate Then
            Dim form As New FormUpdate
            form.ShowDialog()
        Else
            Try
                System.Diagnostics.Process.Start("http://www.vendor.example/steuerung.aspx?seite=update&programm=" & My.Application.Info.ProductName() & "&version=" & My.Settings.Programmversion)

            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
