''' <summary>
''' Adressbuch: Tabelle "Adressen", gelesen und geschrieben als XML (DateiAdressen, *.sfadr).
''' </summary>
<System.ComponentModel.DesignerCategory("Code")>
Public Class DataSetAdressen
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetAdressen"
        Dim t As New DataTable("Adressen")
        Dim id As DataColumn = t.Columns.Add("Id", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = 1
        t.PrimaryKey = New DataColumn() {id}
        For Each name In New String() {"Anrede", "Firma", "Vorname", "Nachname", "Position", "Postfach", "Straße", "Land", "Postleitzahl", "Ort", "Kategorie", "Kundennummer", "Listenanzeige",
                                       "LieferAnrede", "LieferFirma", "LieferVorname", "LieferNachname", "LieferPosition", "LieferPostfach", "LieferStraße", "LieferLand", "LieferPostleitzahl", "LieferOrt"}
            ' Nicht getippter Text ist "", nicht DBNull, und wird als leeres Element gespeichert
            t.Columns.Add(name, GetType(String)).DefaultValue = ""
        Next
        Tables.Add(t)
    End Sub

End Class
