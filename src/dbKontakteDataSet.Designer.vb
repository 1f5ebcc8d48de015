'------------------------------------------------------------------------------
' Typisiertes DataSet für dbKontakte.mdb mit der Tabelle Tabelle1, ihrem TableAdapter
' und dem TableAdapterManager, in der Form des DataSet-Designers für eine OleDb-Datenquelle,
' mit den Membern, die die Formulare und ihre Datenbindung verwenden.
'------------------------------------------------------------------------------

<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class dbKontakteDataSet
    Inherits Global.System.Data.DataSet

    Private tableTabelle1 As Tabelle1DataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "dbKontakteDataSet"
        Me.tableTabelle1 = New Tabelle1DataTable()
        Me.Tables.Add(Me.tableTabelle1)
    End Sub

    Public ReadOnly Property Tabelle1() As Tabelle1DataTable
        Get
            Return Me.tableTabelle1
        End Get
    End Property

    Partial Public Class Tabelle1DataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Tabelle1")
            Dim columnID As New Global.System.Data.DataColumn("ID", GetType(Integer))
            columnID.AutoIncrement = True
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            Me.Columns.Add(columnID)
            For Each columnName As String In New String() {"Name", "Straße", "Nr", "PLZ", "Ort", "eMail", "Telefon", "Handy", "Bemerkung"}
                Me.Columns.Add(columnName, GetType(String))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        End Sub
    End Class
End Class

Namespace dbKontakteDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class Tabelle1TableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection()
                End If
                Return Me._connection
            End Get
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' Der CommandBuilder erzeugt INSERT, UPDATE und DELETE aus dem SELECT des Adapters.
            Dim builder As New Global.System.Data.OleDb.OleDbCommandBuilder(Me._adapter)
            AddHandler Me._adapter.RowUpdated, AddressOf Me.Adapter_RowUpdated
        End Sub

        ' Jet vergibt die ID einer neuen Zeile erst in der Datei. @@IDENTITY auf derselben Verbindung
        ' liest sie in die Zeile zurück, damit ein späteres UPDATE oder DELETE die Zeile findet.
        Private Sub Adapter_RowUpdated(ByVal sender As Object, ByVal e As Global.System.Data.Common.RowUpdatedEventArgs)
            If (e.StatementType = Global.System.Data.StatementType.Insert) Then
                Dim identity As New Global.System.Data.OleDb.OleDbCommand()
                identity.Connection = Me.Connection
                identity.CommandText = "SELECT @@IDENTITY"
                e.Row("ID") = identity.ExecuteScalar()
            End If
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Name, Straße, Nr, PLZ, Ort, eMail, Telefon, Handy, Bemerkung FROM Tabelle1"
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ID, Name, Straße, Nr, PLZ, Ort, eMail, Telefon, Handy, Bemerkung FROM Tabelle1 WHERE (Name LIKE ?)"
            Me._commandCollection(1).Parameters.AddWithValue("Name", "")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As dbKontakteDataSet.Tabelle1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Suche_Name(ByVal dataTable As dbKontakteDataSet.Tabelle1DataTable, ByVal Name As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = Name
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataTable As dbKontakteDataSet.Tabelle1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder As UpdateOrderOption

        Public Property Tabelle1TableAdapter As Tabelle1TableAdapter

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Overridable Function UpdateAll(ByVal dataSet As dbKontakteDataSet) As Integer
            If Not dataSet.HasChanges Then
                Return 0
            End If
            Return Me.Tabelle1TableAdapter.Update(dataSet.Tabelle1)
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
