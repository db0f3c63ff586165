' STAND-IN für zwei Verhalten der Mono-Laufzeit bei My.Settings:
' - ein Wert, der noch seinen Standardwert hat, wird leer gespeichert (Farben werden danach Color.Empty);
'   vor dem Speichern wird daher jeder Wert neu gesetzt, damit er aus seinem Wert serialisiert wird.
' - Monos Datenbindung liest eine geänderte Einstellung nicht in das gebundene Steuerelement zurück;
'   bei jeder Änderung lesen die Bindungen der offenen Formulare an diese Einstellung neu.
Namespace My

    Partial Friend NotInheritable Class MySettings

        Private bindungenLesen As Boolean

        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each wert As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub

        Private Sub MySettings_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            If bindungenLesen Then Exit Sub
            bindungenLesen = True
            Try
                For Each f As Form In Application.OpenForms
                    Lesen(f, e.PropertyName)
                Next
            Finally
                bindungenLesen = False
            End Try
        End Sub

        Private Sub Lesen(ByVal c As Control, ByVal name As String)
            For Each b As Binding In c.DataBindings
                If b.DataSource Is Me AndAlso String.Equals(b.BindingMemberInfo.BindingField, name, StringComparison.OrdinalIgnoreCase) Then b.ReadValue()
            Next
            For Each k As Control In c.Controls
                Lesen(k, name)
            Next
        End Sub

    End Class

End Namespace
