' STAND-IN für ein Glied der VB-Laufzeit von Mono: My.Computer.Network.DownloadFile mit showUI = True
' wirft dort im Konstruktor des Fortschrittsdialogs eine NullReferenceException. Dieser Ersatz lädt
' dieselbe Datei ohne den Dialog; die Aufrufe im Programm bleiben unverändert.
Imports System.Net

Namespace My

    Partial Friend Class MyComputer

        Private _netzwerk As New Netzwerk

        Public Shadows ReadOnly Property Network As Netzwerk
            Get
                Return _netzwerk
            End Get
        End Property

        Friend Class Netzwerk
            Inherits Microsoft.VisualBasic.Devices.Network

            Public Shadows Sub DownloadFile(address As String, destinationFileName As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean, onUserCancel As FileIO.UICancelOption)
                ' Wie das Original: der Zielordner wird angelegt (Rückstriche der Aufrufer als Trennzeichen)
                Dim ziel As String = IO.Path.GetFullPath(destinationFileName.Replace("\"c, IO.Path.DirectorySeparatorChar))
                If Not overwrite AndAlso IO.File.Exists(ziel) Then Throw New IO.IOException("Die Datei ist bereits vorhanden: " & ziel)
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(ziel))
                Dim anfrage As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
                anfrage.Timeout = Math.Max(connectionTimeout, 1)
                If userName <> "" Then anfrage.Credentials = New NetworkCredential(userName, password)
                Using antwort As WebResponse = anfrage.GetResponse(), quelle As IO.Stream = antwort.GetResponseStream(), datei As New IO.FileStream(ziel, IO.FileMode.Create)
                    quelle.CopyTo(datei)
                End Using
            End Sub

        End Class

    End Class

End Namespace
