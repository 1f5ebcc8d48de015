Imports System.IO

Public Class Form2

    Private Sub Tabelle1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabelle1BindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell and row being edited, otherwise UpdateAll would
        ' miss them; under Mono, Validate does nothing, so the grid ends the cell's edit itself.
        Me.Validate()
        Me.Tabelle1DataGridView.EndEdit()
        Me.Tabelle1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DbKontakteDataSet)
        ' Under Mono the grid shows an extra empty line for each added row that is committed;
        ' a reset draws it again from the table.
        Me.Tabelle1BindingSource.ResetBindings(False)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The grid is bound again once the rows are loaded: under Mono, a bound grid that sees the
        ' table go from empty to filled adds an empty row and shows none of the loaded ones.
        Me.Tabelle1DataGridView.DataSource = Nothing
        Dim sPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\RALRALIA\SDatenbank-Kontakte\dbKontakte.mdb"
        If File.Exists(sPath) = True Then
            Tabelle1TableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sPath & ";Persist Security Info=True;Jet OLEDB:Database Password=<<PASSWORT>>"
            Me.Tabelle1TableAdapter.Fill(Me.DbKontakteDataSet.Tabelle1)
        Else
            MessageBox.Show("Datenbankdatei mdb fehlt!" & vbNewLine & sPath)

        End If

        Me.Tabelle1DataGridView.DataSource = Me.Tabelle1BindingSource

    End Sub

    Private Sub Tabelle1BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tabelle1BindingSource.ListChanged
        ' An added row becomes the current one, so that saving ends its edit and writes it.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.Tabelle1BindingSource.Position = e.NewIndex
        ElseIf e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted Then
            ' The row is gone, so the grid gets its new line back (see the delete item's Click).
            Me.Tabelle1DataGridView.AllowUserToAddRows = True
        End If
    End Sub

    Private Sub Tabelle1DataGridView_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Tabelle1DataGridView.CellEnter
        ' Entering the grid's new line starts a contact there, as the navigator's add does. Under
        ' Mono the grid would start it itself, often along with a second, empty one, and lose the
        ' row being typed; taking its new line away while the row is added keeps it out of that.
        If e.RowIndex = Me.Tabelle1BindingSource.Count Then
            Me.Tabelle1DataGridView.AllowUserToAddRows = False
            Me.Tabelle1BindingSource.AddNew()
            Me.Tabelle1DataGridView.AllowUserToAddRows = True
            Me.Tabelle1DataGridView.CurrentCell = Me.Tabelle1DataGridView.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' This runs before the navigator deletes the row. Under Mono the grid moves from a deleted
        ' last row onto its new line, which starts an empty contact; without the new line it moves
        ' to the row above.
        Me.Tabelle1DataGridView.AllowUserToAddRows = False
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Form1.Show()
    End Sub

    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click
        Dim Anzahl As Long

        Dim Eingabe As String = InputBox("Wie viele Datensätze möchten Sie Hinzufügen?:")
        ' Non-numeric or empty input leaves Anzahl at 0, so no rows are added.
        If IsNumeric(Eingabe) Then
            Anzahl = Eingabe
        End If

        If Anzahl > 0 Then
            Dim i As Long
            For i = 1 To Anzahl
                ' A failed AddNew is reported and the loop goes on with the next row.
                Try
                    Tabelle1BindingSource.AddNew()
                Catch ex As Exception
                    MsgBox("Fehler beim Hinzufügen Nr:" & Err.Number & vbNewLine & Err.Description)
                End Try
            Next
            ' As after saving: the reset keeps the grid from showing extra empty lines under Mono.
            Tabelle1BindingSource.ResetBindings(False)
        End If


    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        ' Refills the main window's data from the database so it shows what was saved here; edits
        ' not yet saved in this window do not appear there. Without such edits this window is closed,
        ' so that it reads the database again, with what the main window saved since, when it is
        ' opened next; with them it is only hidden, and keeps them.
        Form1.Tabelle1TableAdapter.Fill(Form1.DbKontakteDataSet.Tabelle1)
        Me.Tabelle1DataGridView.EndEdit()
        Me.Tabelle1BindingSource.EndEdit()
        If Me.DbKontakteDataSet.HasChanges Then
            Me.Hide()
        Else
            Me.Close()
        End If
        Form1.Show()
    End Sub
End Class
