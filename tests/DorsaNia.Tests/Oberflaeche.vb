Imports System.Threading

''' <summary>
''' Startet DorsaNia wie DorsaNia.exe (My.Application.Run) auf einem eigenen UI-Thread. Testschritte laufen
''' per Invoke auf diesem Thread; offene Dialoge beantwortet ein Timer (Antwort, sonst Nein/Schließen).
''' </summary>
<CollectionDefinition("Programm")>
Public Class Oberfläche
    Implements ICollectionFixture(Of Oberfläche.Sitzung)

    ''' <summary>Beendet nach allen Tests den Herstellerserver.</summary>
    Public Class Sitzung
        Implements IDisposable
        Public Sub Dispose() Implements IDisposable.Dispose
            If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
        End Sub
    End Class

    Private Shared thread As Thread
    Private Shared server As Process
    Private Shared bereit As New ManualResetEvent(False)
    Private Shared ruhig As Integer
    Public Shared Haupt As FormMain
    ''' <summary>Antwort auf einen offenen Dialog; True, wenn erledigt.</summary>
    Public Shared Antwort As Func(Of Form, Boolean)

    Public Const Port As Integer = 18123

    Public Shared Sub Starten()
        If thread IsNot Nothing AndAlso thread.IsAlive Then Exit Sub
        If server Is Nothing Then
            ' Herstellerserver (stubs/) als Proxy, meldet Version 2.0
            Dim exe As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "Herstellerserver", "bin", "Debug", "net48", "Herstellerserver.exe"))
            server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Port & " 2.0 20") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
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
        ruhig = 0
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
        Dim dialog As Boolean = False
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If TypeOf f Is FormMain Then
                Haupt = DirectCast(f, FormMain)
            ElseIf f.Visible And f.Name <> "PrintingDialog" Then
                dialog = True
                If Antwort IsNot Nothing AndAlso Antwort(f) Then Continue For
                Dim knopf = Knöpfe(f).FirstOrDefault(Function(b) {"No", "Nein", "Schließen", "Abbrechen", "Cancel", "OK", "Ok", "Close"}.Contains(b.Text.Replace("&", "")))
                If knopf IsNot Nothing Then knopf.PerformClick() Else f.Close()
            End If
        Next
        ' Bereit, wenn das Hauptfenster drei Ticks lang allein offen ist (Load zeigt nacheinander mehrere Dialoge;
        ' ein Tick, der einen Dialog beantwortet, zählt nicht)
        ruhig = If(Not dialog AndAlso Haupt IsNot Nothing AndAlso Haupt.Visible AndAlso Haupt.Enabled AndAlso Application.OpenForms.Cast(Of Form).Count(Function(x) x.Visible) = 1, ruhig + 1, 0)
        If ruhig >= 3 Then bereit.Set()
    End Sub

    Public Shared Function Steuerelemente(ByVal c As Control) As IEnumerable(Of Control)
        Dim liste As New List(Of Control)
        For Each k As Control In c.Controls
            liste.Add(k)
            liste.AddRange(Steuerelemente(k))
        Next
        Return liste
    End Function

    Public Shared Function Knöpfe(ByVal c As Control) As IEnumerable(Of Button)
        Return Steuerelemente(c).OfType(Of Button)()
    End Function

    ''' <summary>
    ''' Beantwortet Monos Datei-Dialog (Öffnen/Speichern) mit dem Pfad.
    ''' </summary>
    Public Shared Function DateiDialog(ByVal f As Form, ByVal pfad As String) As Boolean
        Dim knopf = Knöpfe(f).FirstOrDefault(Function(b) b.Text = "Save" Or b.Text = "Open")
        Dim label = Steuerelemente(f).FirstOrDefault(Function(c) c.Text = "File name:")
        If knopf Is Nothing Or label Is Nothing Then Return False
        Steuerelemente(f).OfType(Of ComboBox)().First(Function(c) c.Top = label.Top).Text = pfad
        knopf.PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Ein Zug am Schieberegler wie vom Benutzer (Value und Scroll).
    ''' </summary>
    Public Shared Sub Schieben(ByVal t As TrackBar, ByVal wert As Integer)
        t.Value = wert
        Auslösen(t, "OnScroll", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Anteil der Bildpunkte, in denen sich zwei gleich große Bilder unterscheiden.
    ''' </summary>
    Public Shared Function Unterschied(ByVal a As Bitmap, ByVal b As Bitmap) As Double
        If a.Size <> b.Size Then Return 1
        Dim anders As Integer, alle As Integer
        For x As Integer = 0 To a.Width - 1 Step 2
            For y As Integer = 0 To a.Height - 1 Step 2
                alle += 1
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then anders += 1
            Next
        Next
        Return anders / alle
    End Function

    ''' <summary>
    ''' Ein Klick auf einen LinkLabel wie vom Benutzer.
    ''' </summary>
    Public Shared Sub Klick(ByVal l As LinkLabel)
        Auslösen(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(l.Links(0)))
    End Sub

    ''' <summary>
    ''' Löst ein Ereignis wie vom Benutzer aus (geschützte On…-Methode des Steuerelements).
    ''' </summary>
    Public Shared Sub Auslösen(ByVal c As Control, ByVal methode As String, ByVal e As EventArgs)
        c.GetType().GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Public Shared Function Temp(ByVal name As String) As String
        Dim ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "DorsaNiaTests")
        IO.Directory.CreateDirectory(ordner)
        Dim pfad As String = IO.Path.Combine(ordner, name)
        If IO.File.Exists(pfad) Then IO.File.Delete(pfad)
        Return pfad
    End Function

    Public Shared Sub Ausführen(ByVal a As Action)
        Dim fehler As Exception = Nothing
        ' Erst wenn kein Dialog mehr offen ist (der Timer schließt übrig gebliebene)
        Dim ende = Date.Now.AddSeconds(10)
        Do While Not CBool(Haupt.Invoke(Function() Haupt.Enabled)) AndAlso Date.Now < ende
            Thread.Sleep(100)
        Loop
        Haupt.Invoke(Sub()
                         Try
                             a()
                         Catch ex As Exception
                             fehler = ex
                         End Try
                     End Sub)
        If fehler IsNot Nothing Then Throw New Exception(fehler.ToString, fehler)
    End Sub

    Public Shared Function Ausführen(Of T)(ByVal f As Func(Of T)) As T
        Dim ergebnis As T
        Ausführen(Sub() ergebnis = f())
        Return ergebnis
    End Function

End Class
