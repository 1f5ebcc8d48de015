' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not have: only the
' classes and members that the table adapters call. The data file is an SQLite database, read and
' written through Mono.Data.Sqlite. Of the Jet connection string only the Data Source counts.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New Global.Mono.Data.Sqlite.SqliteConnection()

        Public WriteOnly Property ConnectionString As String
            Set(value As String)
                Dim jet As New Common.DbConnectionStringBuilder() With {.ConnectionString = value}
                Sqlite.ConnectionString = "Data Source=" & CStr(jet("Data Source")).Replace("\", "/")
            End Set
        End Property
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As New Global.Mono.Data.Sqlite.SqliteCommand()

        Public WriteOnly Property Connection As OleDbConnection
            Set(value As OleDbConnection)
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public WriteOnly Property CommandText As String
            Set(value As String)
                ' Jet's @@IDENTITY, the last key that this connection inserted, is SQLite's last_insert_rowid().
                Sqlite.CommandText = value.Replace("@@IDENTITY", "last_insert_rowid()")
            End Set
        End Property

        Public Function ExecuteScalar() As Object
            Return Sqlite.ExecuteScalar()
        End Function

        Public ReadOnly Property Parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As New Global.Mono.Data.Sqlite.SqliteDataAdapter()
        Private _selectCommand As OleDbCommand

        Public Event RowUpdated As EventHandler(Of Common.RowUpdatedEventArgs)

        Public Sub New()
            AddHandler Sqlite.RowUpdated, Sub(sender, e) RaiseEvent RowUpdated(Me, e)
        End Sub

        Public Property SelectCommand As OleDbCommand
            Get
                Return _selectCommand
            End Get
            Set(value As OleDbCommand)
                _selectCommand = value
                Sqlite.SelectCommand = value.Sqlite
            End Set
        End Property

        Public Function Fill(dataTable As DataTable) As Integer
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Public Sub New(adapter As OleDbDataAdapter)
            Dim builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class
End Namespace
