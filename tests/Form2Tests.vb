''' <summary>Form2 as the program opens it from Form1's "Tabelle", on the test run's data file.</summary>
Public Class Form2Tests
    Inherits Fenster

    Private ReadOnly Form2 As Form2

    Public Sub New()
        ' Each test starts in the table window opened from Form1 as the program opens it; DoEvents
        ' lets the opening be handled before the grid is read.
        Form1.ToolStripLabel3.PerformClick()
        Form2 = My.Forms.Form2
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TabelleZeigtJedenKontakt()
        Dim tabelle As DataGridView = Form2.Tabelle1DataGridView
        Assert.Equal({"ID", "Name", "Straße", "Nr", "PLZ", "Ort", "eMail", "Telefon", "Handy", "Bemerkung"}, tabelle.Columns.Cast(Of DataGridViewColumn)().Select(Function(spalte) spalte.HeaderText))
        ' The grid's line for new entries is skipped; cell 1 is the Name column.
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test"}, tabelle.Rows.Cast(Of DataGridViewRow)().Where(Function(zeile) Not zeile.IsNewRow).Select(Function(zeile) zeile.Cells(1).Value))
        Assert.Equal("Ort Erika Beispiel", tabelle.Rows(1).Cells(5).Value)

        ' Without the data file the table window warns and stays empty.
        Form2.Close()
        File.Delete(Datei.Pfad)
        ' Opened again without a file, the window shows a message box; Beantworten closes it and
        ' returns its text, and the binding source stays empty.
        Dim meldung As String = Bedienung.Beantworten(Nothing, AddressOf Form1.ToolStripLabel3.PerformClick)
        Assert.StartsWith("Datenbankdatei mdb fehlt!", meldung)
        Assert.Equal(0, My.Forms.Form2.Tabelle1BindingSource.Count)
    End Sub

    <Fact>
    Public Sub BearbeiteteZelleNeueUndGelöschteZeilenWerdenGespeichert()
        Dim tabelle As DataGridView = Form2.Tabelle1DataGridView
        ' Delete removes the current first contact and AddNew appends an empty row, so row 0 is
        ' now Erika; the file then shows the edited name, Hans Test and the new row with no name.
        Form2.BindingNavigatorDeleteItem.PerformClick()
        Form2.BindingNavigatorAddNewItem.PerformClick()
        tabelle.CurrentCell = tabelle.Rows(0).Cells(1)
        tabelle.BeginEdit(True)
        tabelle.EditingControl.Text = "Erika Neu"
        Form2.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Erika Neu", "Hans Test", ""}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub MehrereHinzufügenFügtSovieleLeereZeilenAn()
        Dim frage As String = Bedienung.Beantworten("3", AddressOf Form2.ToolStripLabel1.PerformClick)
        Assert.Equal("Wie viele Datensätze möchten Sie Hinzufügen?:", frage)
        ' Answering 3 adds three empty rows to the three contacts; the grid shows one line more
        ' for new entries. An answer that is no number adds none.
        Assert.Equal(6, Form2.Tabelle1BindingSource.Count)
        Assert.Equal(7, Form2.Tabelle1DataGridView.Rows.Count)
        Bedienung.Beantworten("abc", AddressOf Form2.ToolStripLabel1.PerformClick)
        Assert.Equal(6, Form2.Tabelle1BindingSource.Count)
    End Sub

    <Fact>
    Public Sub NeueZeileLässtSichNachDemSpeichernLöschen()
        Bedienung.Beantworten("2", AddressOf Form2.ToolStripLabel1.PerformClick)
        Form2.Tabelle1BindingNavigatorSaveItem.PerformClick()
        ' One of the two rows just added and saved is deleted; the second save must remove it from
        ' the file, which leaves one empty row.
        Form2.BindingNavigatorDeleteItem.PerformClick()
        Form2.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test", ""}, Datei.Namen())
    End Sub

    <Fact>
    Public Sub InDieNeueZeileGetippterKontaktWirdEinmalGespeichert()
        InDieNeueZeileTippen(Form2, "Hugo Hut")
        ' A single Hugo Hut row shows that the typed line is saved once, not twice.
        Assert.Equal({"Max Muster", "Erika Beispiel", "Hans Test", "Hugo Hut"}, Datei.Namen())

        ' The same in a table window opened again, on an empty data file.
        Form2.Close()
        ' Without names the table is empty, so the reopened window starts with only its line for
        ' new entries.
        Datei.Anlegen()
        Form1.ToolStripLabel3.PerformClick()
        InDieNeueZeileTippen(My.Forms.Form2, "Fritz Frei")
        Assert.Equal({"Fritz Frei"}, Datei.Namen())
    End Sub

    ''' <summary>A click into the Name cell of the grid's new line, the name typed there, then save.</summary>
    Private Shared Sub InDieNeueZeileTippen(fenster As Form2, name As String)
        Dim tabelle As DataGridView = fenster.Tabelle1DataGridView
        ' NewRowIndex is the grid's line for new entries; setting the editing control's text
        ' imitates typing, and the save must take over this pending edit.
        tabelle.CurrentCell = tabelle.Rows(tabelle.NewRowIndex).Cells(1)
        tabelle.BeginEdit(True)
        tabelle.EditingControl.Text = name
        fenster.Tabelle1BindingNavigatorSaveItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ZurückZeigtDasHauptfensterMitDemGespeicherten()
        Bedienung.Beantworten("2", AddressOf Form2.ToolStripLabel1.PerformClick)
        Form2.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Form2.ToolStripLabel2.PerformClick()
        Assert.False(Form2.Visible)
        Assert.True(Form1.Visible)
        ' ToolStripLabel2 hides the table and shows Form1, whose binding source already holds the
        ' two saved rows.
        Assert.Equal(5, Form1.Tabelle1BindingSource.Count)
        Assert.Equal(5, Datei.Namen().Length)

        ' Opened again, the table shows what the main window saved since; edits not yet saved in
        ' the table stay there when it is left.
        Form1.NameTextBox.Text = "Max Neu"
        Form1.Tabelle1BindingNavigatorSaveItem.PerformClick()
        Form1.ToolStripLabel3.PerformClick()
        Assert.Equal("Max Neu", My.Forms.Form2.Tabelle1DataGridView.Rows(0).Cells(1).Value)
        Bedienung.Beantworten("1", AddressOf My.Forms.Form2.ToolStripLabel1.PerformClick)
        My.Forms.Form2.ToolStripLabel2.PerformClick()
        Form1.ToolStripLabel3.PerformClick()
        ' The row added in the table but not saved is still there when the table is opened again:
        ' 5 saved rows plus 1.
        Assert.Equal(6, My.Forms.Form2.Tabelle1BindingSource.Count)
    End Sub

    <Fact>
    Public Sub SchließenZeigtDasHauptfensterWieder()
        Assert.False(Form1.Visible)
        ' The constructor hid Form1, and closing the table window shows it again.
        Form2.Close()
        Assert.True(Form1.Visible)
    End Sub
End Class
