' STAND-IN für den Server des Herstellers, der nicht zu haben ist. Ein kleiner HTTP-Proxy auf 127.0.0.1,
' der für die Hosts des Herstellers antwortet: neueste Version (beim Start übergeben), Zahlungsabfrage
' immer "unpaid", SF_Muster/SF_MusterKlein{nnnn}.jpg als einfarbige Platzhalterbilder bis MusterMax und
' ein Platzhalter-Lernvideo. Aufruf: mono Herstellerserver.exe PORT VERSION MUSTERMAX
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Drawing
Imports System.Drawing.Imaging

''' <summary>
''' Main listens on the loopback address and hands each accepted connection to a pool thread running
''' Bedienen. Bedienen reads only the request line, skips the headers, sends one HTTP/1.0 reply with
''' Content-Length and then closes the connection. Antwort turns the absolute request URI into a
''' body and a content type, or into Nothing, which becomes a 404; hosts outside Hosts get a 502.
''' </summary>
Module Herstellerserver

    ReadOnly Hosts() As String = {"www.vendor.example", "www.downloads.example", "downloads.example", "www.software-download.example"}
    Dim Version As String
    Dim MusterMax As Integer

    Sub Main(args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8123)
        Version = If(args.Length > 1, args(1), "1.0")
        MusterMax = If(args.Length > 2, CInt(args(2)), 20)
        Dim server As New TcpListener(IPAddress.Loopback, port)
        server.Start()
        Console.WriteLine("Herstellerserver auf 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = server.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Bedienen(client))
        Loop
    End Sub

    Sub Bedienen(client As TcpClient)
        Try
            Using strom As NetworkStream = client.GetStream()
                Dim leser As New StreamReader(strom, Encoding.ASCII)
                Dim zeile As String = leser.ReadLine()
                Do While leser.ReadLine() <> ""
                Loop
                Dim teile() As String = zeile.Split(" "c)
                Dim status As String = "200 OK", typ As String = "text/plain", inhalt() As Byte = Nothing
                Dim uri As Uri = Nothing
                If teile.Length < 2 OrElse Not Uri.TryCreate(teile(1), UriKind.Absolute, uri) OrElse Not Hosts.Contains(uri.Host) Then
                    status = "502 Bad Gateway"
                Else
                    inhalt = Antwort(uri, typ)
                    If inhalt Is Nothing Then status = "404 Not Found"
                End If
                If inhalt Is Nothing Then inhalt = Encoding.UTF8.GetBytes(status)
                Dim kopf() As Byte = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: " & typ & vbCrLf & "Content-Length: " & inhalt.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                strom.Write(kopf, 0, kopf.Length)
                strom.Write(inhalt, 0, inhalt.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        Finally
            client.Close()
        End Try
    End Sub

    Function Antwort(uri As Uri, ByRef typ As String) As Byte()
        Dim pfad As String = uri.AbsolutePath
        Dim m As Match = Regex.Match(pfad, "/SF_Muster(Klein)?(\d{4})\.jpg$")
        If m.Success Then
            Dim nr As Integer = CInt(m.Groups(2).Value)
            If nr < 1 Or nr > MusterMax Then Return Nothing
            typ = "image/jpeg"
            Return Platzhalter(nr, If(m.Groups(1).Success, 50, 400))
        End If
        If pfad.EndsWith(".wmv") Then
            typ = "video/x-ms-wmv"
            Return Encoding.ASCII.GetBytes("Platzhalter-Lernvideo")
        End If
        If pfad.EndsWith("steuerung.aspx") Then
            Dim seite As String = Regex.Match(uri.Query, "seite=([^&]*)").Groups(1).Value
            Select Case seite
                Case "version" : Return Encoding.UTF8.GetBytes(Version)
                Case "bezahlt" : Return Encoding.UTF8.GetBytes("unpaid")
                Case Else
                    typ = "text/html"
                    Return Encoding.UTF8.GetBytes("<html><body>Herstellerseite: " & WebUtility.HtmlEncode(seite) & "</body></html>")
            End Select
        End If
        Return Nothing
    End Function

    ''' <summary>Einfarbiges Bild, Farbton aus der Nummer.</summary>
    Function Platzhalter(nr As Integer, größe As Integer) As Byte()
        Using bmp As New Bitmap(größe, größe), g As Graphics = Graphics.FromImage(bmp), ms As New MemoryStream
            g.Clear(Color.FromArgb(255, (nr * 67) Mod 256, (nr * 131) Mod 256, (nr * 29 + 100) Mod 256))
            bmp.Save(ms, ImageFormat.Jpeg)
            Return ms.ToArray()
        End Using
    End Function

End Module
