Imports System.Threading

''' <summary>
''' Startet DorsaNia wie DorsaNia.exe (My.Application.Run) auf einem eigenen UI-Thread. Testschritte laufen
''' per Invoke auf diesem Thread; offene Dialoge beantwortet ein Timer (Antwort, sonst Nein/Schließen).
''' </summary>
<CollectionDefinition("Programm")>
Public Class Oberfläche

    Private Shared thread As Thread
    Private Shared server As Process
    Private Shared bereit As New ManualResetEvent(False)
    Public Shared Haupt As FormMain
    ''' <summary>Antwort auf einen offenen Dialog; True, wenn erledigt.</summary>
    Public Shared Antwort As Func(Of Form, Boolean)

    Public Const Port As Integer = 18123

    Public Shared Sub Starten()
        If thread IsNot Nothing AndAlso thread.IsAlive Then Exit Sub
        If server Is Nothing Then
            ' Herstellerserver (stubs/) als Proxy, meldet Version 2.0
            Dim exe As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "Herstellerserver", "bin", "Debug", "net48", "Herstellerserver.exe"))
            server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Port & " 2.0 20") With {.UseShellExecute = False})
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() server.Kill()
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
            Threading.Thread.Sleep(1000)
            ' Jeder Testlauf beginnt mit den Standardeinstellungen und leerem Datenordner.
            ' Mono speichert user.config unter LocalApplicationData\<Firma>\<Programm>_...
            Dim lokal As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            For Each ordner In IO.Directory.GetDirectories(lokal).SelectMany(Function(d) IO.Directory.GetDirectories(d, "DorsaNia.Tests_*"))
                IO.Directory.Delete(ordner, True)
            Next
            Dim daten As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "DorsaNia")
            If IO.Directory.Exists(daten) Then IO.Directory.Delete(daten, True)
        End If
        bereit.Reset()
        Haupt = Nothing
        thread = New Thread(Sub()
                                Dim t As New System.Windows.Forms.Timer With {.Interval = 150}
                                AddHandler t.Tick, AddressOf Beantworten
                                t.Start()
                                Global.DorsaNia.My.MyProject.Application.Run(New String() {})
                            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        Assert.True(bereit.WaitOne(60000), "Hauptfenster nicht bereit")
    End Sub

    ''' <summary>
    ''' Schließt das Hauptfenster wie der Benutzer und wartet auf das Ende des Programms.
    ''' </summary>
    Public Shared Sub Beenden()
        Ausführen(Sub() Haupt.Close())
        Assert.True(thread.Join(60000), "Programm endet nicht")
    End Sub

    Private Shared Sub Beantworten(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is FormMain Then
                Haupt = DirectCast(f, FormMain)
            ElseIf f.Visible Then
                If Antwort IsNot Nothing AndAlso Antwort(f) Then Continue For
                Dim knopf = Knöpfe(f).FirstOrDefault(Function(b) {"No", "Nein", "Schließen", "Abbrechen", "Cancel", "OK", "Ok", "Close"}.Contains(b.Text.Replace("&", "")))
                If knopf IsNot Nothing Then knopf.PerformClick() Else f.Close()
            End If
        Next
        If Haupt IsNot Nothing AndAlso Haupt.Visible AndAlso Application.OpenForms.Count = 1 Then bereit.Set()
    End Sub

    Public Shared Function Knöpfe(ByVal c As Control) As IEnumerable(Of Button)
        Dim liste As New List(Of Button)
        For Each k As Control In c.Controls
            If TypeOf k Is Button Then liste.Add(DirectCast(k, Button))
            liste.AddRange(Knöpfe(k))
        Next
        Return liste
    End Function

    Public Shared Sub Ausführen(ByVal a As Action)
        Dim fehler As Exception = Nothing
        Haupt.Invoke(Sub()
                         Try
                             a()
                         Catch ex As Exception
                             fehler = ex
                         End Try
                     End Sub)
        If fehler IsNot Nothing Then Throw New Exception(fehler.Message, fehler)
    End Sub

    Public Shared Function Ausführen(Of T)(ByVal f As Func(Of T)) As T
        Dim ergebnis As T
        Ausführen(Sub() ergebnis = f())
        Return ergebnis
    End Function

End Class
