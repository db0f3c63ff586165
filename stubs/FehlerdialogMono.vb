' STAND-IN für ein Verhalten der Mono-Laufzeit: Monos Application zeigt bei einer Ausnahme in einem
' Ereignishandler keinen ThreadExceptionDialog (Environment.UserInteractive ist dort immer False), sondern gibt
' die Ausnahme aus und beendet das Programm. Wie unter .NET zeigt der Dialog die Ausnahme; Abbrechen (Abort)
' beendet das Programm, Ignorieren macht weiter.
Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_MonoFehlerdialog(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            AddHandler System.Windows.Forms.Application.ThreadException, AddressOf Fehlerdialog
        End Sub

        Private Sub Fehlerdialog(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
            Using dialog As New ThreadExceptionDialog(e.Exception)
                If dialog.ShowDialog() = DialogResult.Abort Then System.Windows.Forms.Application.Exit()
            End Using
        End Sub

    End Class

End Namespace
