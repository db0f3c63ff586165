Imports System.IO

''' <summary>
''' Globale Objekte des Programms: prg (Zeichnen, Bilder, Zustand), setting (Freischaltdaten) und init().
''' </summary>
Module ModuleInit

    Public prg As New Programm
    Public setting As New Freischaltung

    ''' <summary>
    ''' Datenordner des Programms (Adressen, Artikel, Muster, Freischaltdaten).
    ''' </summary>
    Public Function Datenordner() As String
        Dim pfad As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Settings.Programmname)
        Directory.CreateDirectory(pfad)
        Return pfad
    End Function

    ''' <summary>
    ''' Wird von FormMain_Load vor dem Lesen der Adressen und Artikel aufgerufen.
    ''' </summary>
    Public Sub init()
        Dim daten As String = Datenordner()
        ' Aufrufer hängen Dateinamen direkt an, daher endet der Pfad mit dem Trennzeichen.
        prg.PfadMuster = Path.Combine(daten, "Muster") & Path.DirectorySeparatorChar
        Directory.CreateDirectory(prg.PfadMuster)
        If My.Settings.DateiAdressen = "" Then My.Settings.DateiAdressen = Path.Combine(daten, "Adressen.sfadr")
        If My.Settings.DateiArtikel = "" Then My.Settings.DateiArtikel = Path.Combine(daten, "Artikel.sfart")
        setting.laden()
        prg.Bild = prg.ladeBild(My.Settings.Bildpfad)
        prg.BildMuster = prg.ladeBild(My.Settings.MusterFile)
        prg.BildHintergrund = prg.ladeBild(My.Settings.HintergrundFile)
        prg.ladeMuster()
        prg.erzeugeSchnitte()
    End Sub

End Module
