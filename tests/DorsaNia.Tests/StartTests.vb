''' <summary>
''' Starts the user interface before each test, then checks on the main window that the title
''' carries the shareware notice, the status box has the first entry selected, the VAT box has three
''' entries and the preview data is present.
''' </summary>
<Collection("Programm")>
Public Class StartTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this start runs before each fact.
    ''' </summary>
    Public Sub New()
        Oberfläche.Starten()
    End Sub

    <Fact>
    Public Sub Start_zeigt_Hauptfenster_mit_Sharewarehinweis_und_Vorschau()
        Dim h = Oberfläche.Haupt
        Oberfläche.Ausführen(Sub()
                                 Assert.Equal("DorsaNia  V " & DorsaNia.My.Settings.Programmversion & " (Sharewareversion - Hinweis auf dem Ausdruck)", h.Text)
                                 Assert.Equal(0, h.ComboBoxStatus.SelectedIndex)
                                 Assert.Equal(3, h.ComboBoxMwSt1.Items.Count)
                                 Assert.NotNull(prg.BmpText)
                                 ' With the non-short-circuiting And, both length checks always
                                 ' run.
                                 Assert.True(prg.Muster.Length >= 1 And prg.Schnitt.Length > 1)
                             End Sub)
    End Sub

End Class
