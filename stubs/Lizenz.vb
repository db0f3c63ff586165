' STAND-IN: die Freischaltprüfung des Herstellers ist nicht vorhanden und nicht zu bekommen.
' Dieser Ersatz lehnt jede Eingabe ab; das Programm bleibt Sharewareversion.
Partial Public Class Programm

    Public Function Lizenz(ByVal Rechnungsnummer As String, ByVal Key As String, ByVal Code As String) As Boolean
        Return False
    End Function

End Class
