' STAND-IN für ein Verhalten der Mono-Laufzeit: ein Einstellungswert, der noch seinen Standardwert hat,
' wird von Monos SettingsPropertyValue leer gespeichert (Farben werden danach Color.Empty). Vor dem
' Speichern wird jeder Wert neu gesetzt, damit er aus seinem Wert serialisiert wird.
Namespace My

    Partial Friend NotInheritable Class MySettings

        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each wert As System.Configuration.SettingsPropertyValue In Me.PropertyValues
                wert.PropertyValue = wert.PropertyValue
            Next
        End Sub

    End Class

End Namespace
