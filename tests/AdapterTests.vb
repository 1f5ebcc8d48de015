''' <summary>
''' Checks the table adapter for Tabelle1 against a data file written just before each test. xUnit
''' builds a new instance for each test, so the constructor gives every test three fresh contacts
''' and its own data set and adapter. Fill and Suche_Name read the file into the data set, while
''' Update and the manager's UpdateAll write changes back. Datei.Namen reads the file directly to
''' see what arrived.
''' </summary>
Public Class AdapterTests
    Private ReadOnly DataSet As New dbKontakteDataSet()
    Private ReadOnly Adapter As New Tabelle1TableAdapter()

    Public Sub New()
        Datei.Anlegen("Max Muster", "Erika Beispiel", "Hans Test")
        ' The OleDb connection class keeps only the Data Source of this Jet-style string and turns
        ' its backslashes back into slashes, so it opens the SQLite file at Datei.Pfad.
        Adapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Datei.Pfad.Replace("/", "\") & ";Persist Security Info=True;Jet OLEDB:Database Password=<<PASSWORT>>"
    End Sub

    Private Function Geladen() As String()
        Return DataSet.Tabelle1.Rows.Cast(Of DataRow)().Select(Function(zeile) CStr(zeile("Name"))).ToArray()
    End Function

    <Fact>
    Public Sub FillUndSucheNameLesenDieDatei()
        Assert.Equal(3, Adapter.Fill(DataSet.Tabelle1))
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test"}, Geladen())
        Assert.Equal("Ort Erika Beispiel", DataSet.Tabelle1.Rows(1)("Ort"))

        Adapter.Suche_Name(DataSet.Tabelle1, "Erika Beispiel")
        Assert.Equal({"Erika Beispiel"}, Geladen())
        Adapter.Suche_Name(DataSet.Tabelle1, "%Mu%")
        Assert.Equal({"Max Muster"}, Geladen())
        Adapter.Suche_Name(DataSet.Tabelle1, "Niemand")
        Assert.Empty(Geladen())
    End Sub

    <Fact>
    Public Sub UpdateSchreibtNeueGeänderteUndGelöschteZeilen()
        Adapter.Fill(DataSet.Tabelle1)
        DataSet.Tabelle1.Rows(0)("Name") = "Max Neu"
        DataSet.Tabelle1.Rows(1).Delete()
        Dim neu As DataRow = DataSet.Tabelle1.NewRow()
        neu("Name") = "Neu Kontakt"
        DataSet.Tabelle1.Rows.Add(neu)

        ' Three rows changed: one modified, one deleted and one added, which gets the highest ID
        ' and so comes last.
        Assert.Equal(3, Adapter.Update(DataSet.Tabelle1))
        Assert.Equal({"Max Neu", "Hans Test", "Neu Kontakt"}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub UpdateAllSpeichertTabelle1()
        Dim manager As New TableAdapterManager() With {.Tabelle1TableAdapter = Adapter}
        Adapter.Fill(DataSet.Tabelle1)
        Assert.Equal(0, manager.UpdateAll(DataSet))

        DataSet.Tabelle1.Rows(2).Delete()
        Assert.Equal(1, manager.UpdateAll(DataSet))
        Assert.Equal({"Max Muster", "Erika Beispiel"}, Datei.Namen())
    End Sub
End Class
