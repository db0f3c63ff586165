Imports System.IO

''' <summary>
''' Freischaltdaten (Rechnungsnummer, Key, Code), gespeichert im Datenordner.
''' </summary>
Public Class Freischaltung

    Public Rechnungsnummer As String = ""
    Public Key As String = ""
    Public Code As String = ""

    ''' <summary>
    ''' The file lies in the data folder, which Datenordner creates if needed.
    ''' </summary>
    Private Function Datei() As String
        Return Path.Combine(Datenordner(), "freischaltung.dat")
    End Function

    Public Sub laden()
        ' Fields are cleared first, so a missing file or a short file leaves the rest empty; lines
        ' after the third are ignored.
        Rechnungsnummer = "" : Key = "" : Code = ""
        If Not File.Exists(Datei()) Then Exit Sub
        Dim zeilen() As String = File.ReadAllLines(Datei())
        If zeilen.Length > 0 Then Rechnungsnummer = zeilen(0)
        If zeilen.Length > 1 Then Key = zeilen(1)
        If zeilen.Length > 2 Then Code = zeilen(2)
    End Sub

    Public Sub save()
        ' Writes exactly three lines, in the order laden reads them back.
        File.WriteAllLines(Datei(), New String() {Rechnungsnummer, Key, Code})
    End Sub

End Class
