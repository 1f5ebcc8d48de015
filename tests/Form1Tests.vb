''' <summary>Form1 as the program shows it at the start, on the test run's data file.</summary>
Public Class Form1Tests
    Inherits Fenster

    <Fact>
    Public Sub StartZeigtDenErstenKontaktUndFokussiertDieSuche()
        Assert.Equal("SDatenbank-Kontakte v.1.03", Form1.Text)
        Assert.Equal("Max Muster", Form1.NameTextBox.Text)
        Assert.Equal("Ort Max Muster", Form1.OrtTextBox.Text)
        ' The focus sits on the text box that the tool strip item hosts, so that Control is
        ' compared, not the item.
        Assert.Same(Form1.NameToolStripTextBox.Control, Form1.ActiveControl)
    End Sub

    <Fact>
    Public Sub NavigatorBlättertDurchDieKontakte()
        Form1.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Erika Beispiel", Form1.NameTextBox.Text)
        Form1.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Hans Test", Form1.NameTextBox.Text)
        Assert.Equal("3", Form1.BindingNavigatorPositionItem.Text)
        Assert.Contains("3", Form1.BindingNavigatorCountItem.Text)
        Form1.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.Equal("Erika Beispiel", Form1.NameTextBox.Text)
        Form1.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("Max Muster", Form1.NameTextBox.Text)
    End Sub

    <Fact>
    Public Sub NeuerKontaktWirdMitEnterEingetipptUndGespeichert()
        Form1.BindingNavigatorAddNewItem.PerformClick()
        Dim felder As TextBox() = {Form1.NameTextBox, Form1.StraßeTextBox, Form1.NrTextBox, Form1.PLZTextBox, Form1.OrtTextBox, Form1.EMailTextBox, Form1.TelefonTextBox, Form1.HandyTextBox, Form1.BemerkungTextBox}
        Assert.Equal("", Form1.NameTextBox.Text)
        ' Enter in each field moves the focus to the next field in the order of felder; the loop
        ' stops one short because the last field has no next field to check.
        For i As Integer = 0 To felder.Length - 2
            felder(i).Text = "Neu " & i
            Drücken(felder(i), Keys.Enter)
            Assert.Same(felder(i + 1), Form1.ActiveControl)
        Next
        ' A label has no PerformClick, so Klicken raises its Click through reflection; clicking
        ' the name label puts the focus back into the name box.
        Klicken(Form1.Controls("NameLabel"))
        Assert.Same(Form1.NameTextBox, Form1.ActiveControl)

        Form1.Tabelle1BindingNavigatorSaveItem.PerformClick()
        ' Datei.Namen reads only the Name column ordered by ID, so the new contact comes last with
        ' the text typed into its first field.
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test", "Neu 0"}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub GelöschterKontaktFehltNachDemSpeichern()
        Form1.BindingNavigatorMoveNextItem.PerformClick()
        Form1.BindingNavigatorDeleteItem.PerformClick()
        ' Deleting the second contact makes the following one the current row.
        Assert.Equal("Hans Test", Form1.NameTextBox.Text)
        Form1.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Max Muster", "Hans Test"}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub BlätternUndSpeichernÜbernehmenDieLaufendeEingabe()
        ' The name box has the focus while its text changes; both the move to the next contact and
        ' the save have to carry that pending text into its row.
        Form1.NameTextBox.Select()
        Form1.NameTextBox.Text = "Max Geändert"
        Form1.BindingNavigatorMoveNextItem.PerformClick()
        Form1.NameTextBox.Text = "Erika Geändert"
        Form1.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Max Geändert", "Erika Geändert", "Hans Test"}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub NeuerKontaktLässtSichNachDemSpeichernÄndern()
        Form1.BindingNavigatorAddNewItem.PerformClick()
        Form1.NameTextBox.Text = "Ida Igel"
        Form1.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Form1.NameTextBox.Text = "Ida Igelmann"
        ' Beantworten returns Nothing when no dialog opened during the click, so the second save
        ' shows no error. The file then holds Ida Igelmann in place of Ida Igel, not as a second
        ' row.
        Assert.Null(Bedienung.Beantworten(Nothing, AddressOf Form1.Tabelle1BindingNavigatorSaveItem.PerformClick))
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test", "Ida Igelmann"}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub FehlerBeimSpeichernZeigtNummerUndBeschreibung()
        ' With the file gone, SQLite opens a new empty database at that path, so the save fails.
        ' The error box shows the number, a line break and the description.
        File.Delete(Datei.Pfad)
        Form1.NameTextBox.Select()
        Form1.NameTextBox.Text = "Max Geändert"
        Dim meldung As String = Bedienung.Beantworten(Nothing, Sub() Form1.Tabelle1BindingNavigatorSaveItem.PerformClick())
        Assert.StartsWith("5" & vbNewLine, meldung)
        Assert.EndsWith("no such table: Tabelle1", meldung)
    End Sub

    <Fact>
    Public Sub SuchenUndEnterZeigenNurDiePassendenKontakte()
        Form1.NameToolStripTextBox.Text = "Erika Beispiel"
        Form1.Suche_NameToolStripButton.PerformClick()
        Assert.Equal(1, Form1.Tabelle1BindingSource.Count)
        Assert.Equal("Erika Beispiel", Form1.NameTextBox.Text)

        Form1.NameToolStripTextBox.Text = "%Test"
        ' KeyDown belongs to the hosted text box, so Enter is pressed there; the leading % lets
        ' the search match a name by its ending.
        Drücken(Form1.NameToolStripTextBox.Control, Keys.Enter)
        Assert.Equal(1, Form1.Tabelle1BindingSource.Count)
        Assert.Equal("Hans Test", Form1.NameTextBox.Text)
    End Sub

    <Fact>
    Public Sub AlleZeigtNachDerSucheWiederJedenKontakt()
        Form1.NameToolStripTextBox.Text = "Hans Test"
        Form1.Suche_NameToolStripButton.PerformClick()
        ' After a search, ToolStripLabel1 brings back all three contacts with the first one
        ' current.
        Form1.ToolStripLabel1.PerformClick()
        Assert.Equal(3, Form1.Tabelle1BindingSource.Count)
        Assert.Equal("Max Muster", Form1.NameTextBox.Text)
    End Sub

    <Fact>
    Public Sub KopierenLegtDieVisitenkarteAbUndDieEMailAdresse()
        Form1.StraßeTextBox.Text = "Hauptstraße"
        Form1.NrTextBox.Text = "1"
        Form1.PLZTextBox.Text = "12345"
        Form1.Button1.PerformClick()
        ' The card is the name, then street and number, then postal code and place, one per line;
        ' Ort holds what Datei.Anlegen wrote.
        Assert.Equal("Max Muster" & vbNewLine & "Hauptstraße 1" & vbNewLine & "12345 Ort Max Muster", Clipboard.GetText())

        Form1.EMailTextBox.Text = "max@example.org"
        Form1.Button3.PerformClick()
        Assert.Equal("max@example.org", Clipboard.GetText())
        Form1.EMailTextBox.Text = ""
        ' With an empty e-mail box the copy leaves the clipboard as it was.
        Form1.Button3.PerformClick()
        Assert.Equal("max@example.org", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub TabelleVerstecktDasFensterUndZeigtDieTabelle()
        Form1.ToolStripLabel3.PerformClick()
        Assert.False(Form1.Visible)
        Assert.True(My.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub ÖffnenSchreibtEineEMailAnDenKontakt()
        Form1.EMailTextBox.Text = "max@example.org"
        ' Process.Start hands its target to xdg-open unchanged, so the quotes as %22 and the angle
        ' brackets as %3c and %3e come from the form itself.
        Assert.Equal("mailto:%22Max Muster%22%3cmax@example.org%3e", Geöffnet(AddressOf Form1.Button2.PerformClick))
    End Sub

    <Fact>
    Public Sub LinkÖffnetDieWebseite()
        Assert.Equal("www.ralralia.de", Geöffnet(AddressOf Form1.ToolStripLabel2.PerformClick))
    End Sub

    ''' <summary>Clicks with a recording xdg-open first on the PATH; returns the target it was handed.</summary>
    Private Shared Function Geöffnet(klick As Action) As String
        Dim ordner As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim ziel As String = Path.Combine(ordner, "ziel")
        ' The script writes its first argument to ziel.neu and then renames it to ziel, so the
        ' file appears only once complete and a poll never reads half of it.
        File.WriteAllText(Path.Combine(ordner, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > " & ziel & ".neu && mv " & ziel & ".neu " & ziel & vbLf)
        Shell("chmod +x " & Path.Combine(ordner, "xdg-open"), AppWinStyle.Hide, True)
        Dim suchpfad As String = Environment.GetEnvironmentVariable("PATH")
        ' Put first on PATH, this script is the xdg-open that Process.Start launches through
        ' Shell.
        Environment.SetEnvironmentVariable("PATH", ordner & ":" & suchpfad)
        Try
            klick()
            ' Shell starts the script without waiting, so the file is polled up to 100 times at 50
            ' ms, five seconds in all, before Nothing is returned.
            For versuch As Integer = 1 To 100
                If File.Exists(ziel) Then Return File.ReadAllText(ziel)
                Threading.Thread.Sleep(50)
            Next
            Return Nothing
        Finally
            ' This runs in Finally, so a failing click does not leave the script on PATH for later
            ' tests.
            Environment.SetEnvironmentVariable("PATH", suchpfad)
        End Try
    End Function
End Class
