' Stand-in for the Jet OLE DB provider of System.Data.OleDb, which Mono does not implement.
' It hands the work on to SQLite through Mono.Data.Sqlite, which takes the connection string as
' it is: its Data Source is the SQLite data file, and its Provider is passed over. It holds only
' the members that the program calls.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As New Mono.Data.Sqlite.SqliteConnection

        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                Inner.ConnectionString = value
            End Set
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            inner = New Mono.Data.Sqlite.SqliteCommand(cmdText, connection.Inner)
            Parameters = New OleDbParameterCollection(inner.Parameters)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return inner.ExecuteNonQuery()
        End Function

        Public Sub Dispose()
            inner.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(ByVal inner As Mono.Data.Sqlite.SqliteParameterCollection)
            Me.inner = inner
        End Sub

        ' OLE DB binds parameters by their order, not their names: each value fills the next ?.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            inner.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Inner = New Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, selectConnection.Inner)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Inner.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Inner.Update(dataTable)
        End Function

        Public Sub Dispose()
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly inner As Mono.Data.Sqlite.SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            inner = New Mono.Data.Sqlite.SqliteCommandBuilder(adapter.Inner)
        End Sub

        Public Sub Dispose()
            inner.Dispose()
        End Sub
    End Class

End Namespace
