''' <summary>
''' Lets the user edit six margin and text-spacing values kept in My.Settings. The Load handler
''' fills the spinners from the settings. Both buttons write the values back. OK then calls
''' prg.createBitmaps and prg.createVisitenkarte in that order. Übernehmen calls only
''' createVisitenkarte.
''' </summary>
Public Class FormGröße

    Private Sub FormGröße_Load(sender As Object, e As EventArgs) Handles Me.Load
        With My.Settings
            ' The settings are Single and the spinners hold Decimal, hence CDec. A stored value
            ' outside a spinner's Minimum–Maximum range makes this assignment throw.
            NumericUpDownRand.Value = CDec(.Musterrand)
            NumericUpDownRandLinks.Value = CDec(.SeiteRandLinks)
            NumericUpDownRandRechts.Value = CDec(.SeiteRandRechts)
            NumericUpDownRandOben.Value = CDec(.SeiteRandOben)
            NumericUpDownRandUnten.Value = CDec(.SeiteRandUnten)
            NumericUpDownText.Value = CDec(.SeiteRandText)
        End With

    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' CSng converts each spinner value back to the settings' Single type. All six values are
        ' stored before either prg call runs.
        My.Settings.Musterrand = CSng(NumericUpDownRand.Value)
        My.Settings.SeiteRandLinks = CSng(NumericUpDownRandLinks.Value)
        My.Settings.SeiteRandRechts = CSng(NumericUpDownRandRechts.Value)
        My.Settings.SeiteRandOben = CSng(NumericUpDownRandOben.Value)
        My.Settings.SeiteRandUnten = CSng(NumericUpDownRandUnten.Value)
        My.Settings.SeiteRandText = CSng(NumericUpDownText.Value)

        prg.createBitmaps()
        prg.createVisitenkarte()
    End Sub

    Private Sub ButtonÜbernehmen_Click(sender As Object, e As EventArgs) Handles ButtonÜbernehmen.Click
        My.Settings.Musterrand = CSng(NumericUpDownRand.Value)
        My.Settings.SeiteRandLinks = CSng(NumericUpDownRandLinks.Value)
        My.Settings.SeiteRandRechts = CSng(NumericUpDownRandRechts.Value)
        My.Settings.SeiteRandOben = CSng(NumericUpDownRandOben.Value)
        My.Settings.SeiteRandUnten = CSng(NumericUpDownRandUnten.Value)
        My.Settings.SeiteRandText = CSng(NumericUpDownText.Value)
        ' Unlike OK, this skips createBitmaps.
        prg.createVisitenkarte()
    End Sub

End Class
