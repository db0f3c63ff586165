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
                If Not overwrite AndAlso IO.File.Exists(destinationFileName) Then Throw New IO.IOException("Die Datei ist bereits vorhanden: " & destinationFileName)
                Dim anfrage As HttpWebRequest = CType(WebRequest.Create(address), HttpWebRequest)
                anfrage.Timeout = Math.Max(connectionTimeout, 1)
                If userName <> "" Then anfrage.Credentials = New NetworkCredential(userName, password)
                Using antwort As WebResponse = anfrage.GetResponse(), quelle As IO.Stream = antwort.GetResponseStream(), ziel As New IO.FileStream(destinationFileName, IO.FileMode.Create)
                    quelle.CopyTo(ziel)
                End Using
            End Sub

        End Class

    End Class

End Namespace
