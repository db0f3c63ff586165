''' <summary>
''' Bestellung im Shop des Herstellers (Browser) und Freischaltung mit Rechnungsnummer, Key und Code.
''' </summary>
Public Class FormBestellen

    ''' <summary>
    ''' The fields show the stored invoice number, Key and Code, so saved unlock data appears again
    ''' when the dialog is reopened.
    ''' </summary>
    Private Sub FormBestellen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxRechnungsnummer.Text = setting.Rechnungsnummer
        TextBoxKey.Text = setting.Key
        TextBoxCode.Text = setting.Code
    End Sub

    Private Sub ButtonBestellen_Click(sender As Object, e As EventArgs) Handles ButtonBestellen.Click
        Try
            ' Opens the order page in the default browser, with the product name and version added
            ' to the query. Any failure to start the browser is swallowed without a message.
            System.Diagnostics.Process.Start("http://www.vendor.example/steuerung.aspx?seite=bestellen&programm=" & My.Application.Info.ProductName() & "&version=" & My.Settings.Programmversion)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonFreischalten_Click(sender As Object, e As EventArgs) Handles ButtonFreischalten.Click
        ' The trimmed entries are stored in setting before the check, but setting.save runs only
        ' after prg.Lizenz accepts all three.
        setting.Rechnungsnummer = TextBoxRechnungsnummer.Text.Trim
        setting.Key = TextBoxKey.Text.Trim
        setting.Code = TextBoxCode.Text.Trim
        If prg.Lizenz(setting.Rechnungsnummer, setting.Key, setting.Code) Then
            ' vollversion is set before freischalten runs; FormInfo and the print code both read
            ' this flag.
            prg.vollversion = True
            prg.freischalten()
            setting.save()
            MessageBox.Show("Vielen Dank, das Programm ist freigeschaltet.")
            Me.Close()
        Else
            MessageBox.Show("Die Freischaltdaten sind nicht gültig.", "Freischalten", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub ButtonSchließen_Click(sender As Object, e As EventArgs) Handles ButtonSchließen.Click
        Me.Close()
    End Sub

End Class
