' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which is not to be had off Windows.
' It holds only the members that FormHecalar and FormDinle call and hands the work on to SQLite
' through Mono.Data.Sqlite: DataBase.mdb is an SQLite file here. The SQL is passed through as it
' is, and the "?" marks are bound by position, as OLE DB binds them.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private mSqlite As SqliteConnection

        Public Property ConnectionString As String = ""

        Public ReadOnly Property State As ConnectionState
            Get
                If mSqlite Is Nothing Then Return ConnectionState.Closed
                Return mSqlite.State
            End Get
        End Property

        ''' <summary>
        ''' Opens the Data Source of the Jet connection string; the code joins its paths with "\",
        ''' which is turned into "/". A missing file fails, as it does under Jet.
        ''' </summary>
        Public Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim sqlite As New SqliteConnectionStringBuilder With {
                .DataSource = CStr(jet("Data Source")).Replace("\", "/"),
                .FailIfMissing = True}
            mSqlite = New SqliteConnection(sqlite.ConnectionString)
            mSqlite.Open()
        End Sub

        Public Sub Close()
            If mSqlite IsNot Nothing Then mSqlite.Dispose()
            mSqlite = Nothing
        End Sub

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If State <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is not open.")
                Return mSqlite
            End Get
        End Property
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub Clear()
            Values.Clear()
        End Sub

        ''' <summary>The name is kept by OLE DB only for the caller; the value binds by position.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String = ""
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Friend Function ToSqlite() As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("The command has no connection.")
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            ' Mono.Data.Sqlite binds a "?" only to a parameter that has no name.
            For Each value In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteScalar() As Object
            Using command = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New DataTableMappingCollection

        ''' <summary>
        ''' Opens a closed connection for the read and closes it again, as ADO.NET adapters do, and
        ''' names the table and its columns through TableMappings.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim connection = SelectCommand.Connection
            Dim wasClosed = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                    For Each mapping As ICloneable In TableMappings
                        adapter.TableMappings.Add(mapping.Clone())
                    Next
                    Return adapter.Fill(dataSet, srcTable)
                End Using
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
