Imports System.IO

Public Class Form2

    Private Sub Tabelle1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tabelle1BindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell and row being edited, otherwise UpdateAll would
        ' miss them.
        Me.Validate()
        Me.Tabelle1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DbKontakteDataSet)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\RALRALIA\SDatenbank-Kontakte\dbKontakte.mdb"
        If File.Exists(sPath) = True Then
            Tabelle1TableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sPath & ";Persist Security Info=True;Jet OLEDB:Database Password=<<PASSWORT>>"
            Me.Tabelle1TableAdapter.Fill(Me.DbKontakteDataSet.Tabelle1)
        Else
            MessageBox.Show("Datenbankdatei mdb fehlt!" & vbNewLine & sPath)

        End If

        Me.Tabelle1TableAdapter.Fill(Me.DbKontakteDataSet.Tabelle1)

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
        End If


    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click
        ' Refills the main window's data from the database so it shows what was saved here; edits
        ' not yet saved in this window do not appear there.
        Form1.Tabelle1TableAdapter.Fill(Form1.DbKontakteDataSet.Tabelle1)
        Me.Hide()
        Form1.Show()
    End Sub
End Class
