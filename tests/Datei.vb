<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The data file of the test run, at the place where the forms look for it. The README's test
''' command gives the run its own HOME, so the real RALRALIA folder is never touched.
''' </summary>
Module Datei
    Public ReadOnly Pfad As String = Environment.GetEnvironmentVariable("HOME") & "/RALRALIA/SDatenbank-Kontakte/dbKontakte.mdb"

    ''' <summary>A fresh copy of the shipped empty data file, holding the given names in this order.</summary>
    Sub Anlegen(ParamArray namen() As String)
        If Not Pfad.StartsWith(Path.GetTempPath()) Then Throw New InvalidOperationException("HOME is not the test run's own: " & Pfad)
        Directory.CreateDirectory(Path.GetDirectoryName(Pfad))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbKontakte.mdb"), Pfad, True)
        For Each name As String In namen
            Using verbindung As New SqliteConnection("Data Source=" & Pfad), befehl As New SqliteCommand("INSERT INTO Tabelle1 (Name, Ort) VALUES (?, ?)", verbindung)
                befehl.Parameters.AddWithValue("Name", name)
                befehl.Parameters.AddWithValue("Ort", "Ort " & name)
                verbindung.Open()
                befehl.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>The names in the file, in the order of their IDs.</summary>
    Function Namen() As String()
        Dim tabelle As New DataTable()
        Using adapter As New SqliteDataAdapter("SELECT Name FROM Tabelle1 ORDER BY ID", "Data Source=" & Pfad)
            adapter.Fill(tabelle)
        End Using
        Return tabelle.Rows.Cast(Of DataRow)().Select(Function(zeile) If(TypeOf zeile(0) Is DBNull, "", CStr(zeile(0)))).ToArray()
    End Function
End Module
