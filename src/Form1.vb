' Shows and edits contacts held in a Jet database file in the user's documents folder, through a
' typed table adapter, a binding source and a navigator. Load connects and fills the table. A
' search button or Enter in the search box narrows it by name, and a label reloads all rows. Edits
' reach the file only when the save button ends the current edit and calls Update. Other buttons
' copy an address card or the e-mail address to the clipboard or open a mail draft, and Enter in
' each field moves to the next one.
Imports System.IO

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DatenbankDatei As String
        DatenbankDatei = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\RALRALIA\SDatenbank-Kontakte\dbKontakte.mdb"
        ' The connection string is set before the first Fill, so the adapter reads from this path.
        ' Without the file, the message is shown and End stops the whole program at once, before
        ' the form appears.
        If IO.File.Exists(DatenbankDatei) Then
            Me.Tabelle1TableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatenbankDatei & ";Persist Security Info=True;Jet OLEDB:Database Password=<<PASSWORT>>"
            Me.Tabelle1TableAdapter.Fill(Me.DbKontakteDataSet.Tabelle1)
        Else
            MessageBox.Show("Datenbankdatei dbKontakte.mdb fehlt!" & vbNewLine & DatenbankDatei)

            End
        End If
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        ' Mono draws a transparent tool strip black; on Windows the form's gray shows through.
        Me.Tabelle1BindingNavigator.BackColor = Me.BackColor
        Me.Suche_NameToolStrip.BackColor = Me.BackColor
        ' Each field writes into its contact as it is typed: under Mono, moving to another contact
        ' or adding one does not take over the value still being typed.
        For Each Feld As Control In Me.Controls
            For Each Bindung As Binding In Feld.DataBindings
                Bindung.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
        Next

        Me.NameToolStripTextBox.Select()
        ' Under Mono, Select on a ToolStrip item does not move the focus while the form loads.
        Me.ActiveControl = Me.NameToolStripTextBox.Control

    End Sub

    ''' <summary>
    ''' EndEdit first commits the edit still open on the current contact. Without it, Update would
    ''' not write the values last typed. Update then writes back the rows that were added, changed
    ''' or deleted.
    ''' </summary>
    Private Sub Tabelle1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabelle1BindingNavigatorSaveItem.Click
        Try
            Me.Tabelle1BindingSource.EndEdit()
            Me.Tabelle1TableAdapter.Update(Me.DbKontakteDataSet.Tabelle1)
        Catch ex As Exception
            ' Errors come from the Err object, not from ex, so the number and text of the caught
            ' exception are shown.
            MsgBox(Err.Number & vbNewLine & Err.Description)
        End Try
    End Sub

    Private Sub Tabelle1BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tabelle1BindingSource.ListChanged
        ' A contact added with the navigator is shown at once, so that its fields are typed into it.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.Tabelle1BindingSource.Position = e.NewIndex
        End If
    End Sub

    ''' <summary>
    ''' The adapter's Suche_Name query fills the table with the search box text as its argument. A
    ''' failing query only shows its message, and the form stays usable.
    ''' </summary>
    Private Sub Suche_NameToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Suche_NameToolStripButton.Click
        Try
            Me.Tabelle1TableAdapter.Suche_Name(Me.DbKontakteDataSet.Tabelle1, Me.NameToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripLabel1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click


        ' The same Fill as at load shows all contacts again after a search.
        Me.Tabelle1TableAdapter.Fill(Me.DbKontakteDataSet.Tabelle1)

    End Sub

    ''' <summary>
    ''' The card has three lines: the name, then street and house number, then postcode and town.
    ''' The line breaks are always there, so the text is never empty, even when every field is
    ''' blank.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim VisitenKarte As String

        VisitenKarte = NameTextBox.Text & vbNewLine
        VisitenKarte = VisitenKarte & StraßeTextBox.Text & " " & NrTextBox.Text & vbNewLine
        VisitenKarte = VisitenKarte & PLZTextBox.Text & " " & OrtTextBox.Text


        My.Computer.Clipboard.SetText(VisitenKarte)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim eMail As String = ""

        ' %22, %3c and %3e are the percent codes for a double quote, < and >. A name N and address
        ' A become mailto:%22N%22%3cA%3e. That decodes to "N"<A>, so the mail program shows the
        ' name next to the address.
        eMail = "%22" & NameTextBox.Text & "%22%3c" & EMailTextBox.Text & "%3e"

        ' The shell opens the mailto link with the default mail program.
        System.Diagnostics.Process.Start("mailto:" & eMail)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' The clipboard refuses an empty text, so an empty e-mail field copies nothing.
        If EMailTextBox.Text <> "" Then
            My.Computer.Clipboard.SetText(EMailTextBox.Text)
        End If

    End Sub

    Private Sub NameTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NameTextBox.KeyDown

        ' KeyData includes the modifier keys, so only a plain Enter moves on; Shift+Enter does not
        ' match. The fields form a chain: Name, Straße, Nr, PLZ, Ort, EMail, Telefon, Handy,
        ' Bemerkung.
        If e.KeyData = Keys.Enter Then
            Me.StraßeTextBox.Select()
        End If

    End Sub

    Private Sub NameTextBox_TextChanged(sender As Object, e As EventArgs) Handles NameTextBox.TextChanged

    End Sub

    Private Sub StraßeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles StraßeTextBox.KeyDown

        If e.KeyData = Keys.Enter Then
            Me.NrTextBox.Select()
        End If

    End Sub

    Private Sub StraßeTextBox_TextChanged(sender As Object, e As EventArgs) Handles StraßeTextBox.TextChanged

    End Sub

    Private Sub NrTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NrTextBox.KeyDown

        If e.KeyData = Keys.Enter Then
            Me.PLZTextBox.Select()
        End If

    End Sub

    Private Sub NrTextBox_TextChanged(sender As Object, e As EventArgs) Handles NrTextBox.TextChanged

    End Sub

    Private Sub PLZTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles PLZTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            Me.OrtTextBox.Select()
        End If
    End Sub

    Private Sub PLZTextBox_TextChanged(sender As Object, e As EventArgs) Handles PLZTextBox.TextChanged

    End Sub

    Private Sub OrtTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles OrtTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            ' The chain goes on from the address fields to the e-mail field.
            Me.EMailTextBox.Select()
        End If
    End Sub

    Private Sub OrtTextBox_TextChanged(sender As Object, e As EventArgs) Handles OrtTextBox.TextChanged

    End Sub

    Private Sub EMailTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles EMailTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            Me.TelefonTextBox.Select()
        End If
    End Sub

    Private Sub EMailTextBox_TextChanged(sender As Object, e As EventArgs) Handles EMailTextBox.TextChanged

    End Sub

    Private Sub TelefonTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles TelefonTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            ' The chain goes on from the phone field to the mobile field.
            Me.HandyTextBox.Select()
        End If
    End Sub

    Private Sub TelefonTextBox_TextChanged(sender As Object, e As EventArgs) Handles TelefonTextBox.TextChanged

    End Sub

    Private Sub HandyTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles HandyTextBox.KeyDown
        If e.KeyData = Keys.Enter Then
            ' The remarks field is the end of the chain. Its Enter is not handled here.
            Me.BemerkungTextBox.Select()
        End If
    End Sub

    Private Sub HandyTextBox_TextChanged(sender As Object, e As EventArgs) Handles HandyTextBox.TextChanged

    End Sub

    Private Sub NameToolStripTextBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameToolStripTextBox.Click

    End Sub

    Private Sub NameToolStripTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NameToolStripTextBox.KeyDown
        ' This runs the same query as the search button, so Enter in the search box works the same
        ' way as a click.
        If e.KeyData = Keys.Enter Then
            Try
                Me.Tabelle1TableAdapter.Suche_Name(Me.DbKontakteDataSet.Tabelle1, Me.NameToolStripTextBox.Text)
            Catch ex As System.Exception
                System.Windows.Forms.MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        System.Diagnostics.Process.Start("www.ralralia.de")
    End Sub

    Private Sub NameLabel_Click(sender As Object, e As EventArgs)
        Me.NameTextBox.Select()
    End Sub

    Private Sub ToolStripLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel3.Click
        ' This form is only hidden, not closed, so its loaded data and position stay in place.
        ' Form2 is shown through its default instance.
        Me.Hide()
        Form2.Show()
    End Sub
End Class
