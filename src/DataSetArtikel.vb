''' <summary>
''' Artikelliste: Tabelle "Artikel", gelesen und geschrieben als XML (DateiArtikel, *.sfart).
''' MwSt: 2 = zweiter Satz, 0 = ohne, sonst erster Satz.
''' </summary>
<System.ComponentModel.DesignerCategory("Code")>
Public Class DataSetArtikel
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetArtikel"
        Dim t As New DataTable("Artikel")
        t.Columns.Add("Nummer", GetType(String))
        t.Columns.Add("Name", GetType(String))
        t.Columns.Add("Anzahl", GetType(Decimal))
        t.Columns.Add("Einheit", GetType(String))
        t.Columns.Add("Preis", GetType(Decimal))
        t.Columns.Add("MwSt", GetType(Integer))
        Tables.Add(t)
    End Sub

End Class
