' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which can't be had here: Mono's
' System.Data.OleDb is not implemented and there is no Jet engine for Linux. Only the members that
' the program calls are here. They hand the program's SQL on to SQLite through Mono.Data.Sqlite,
' opening the file that the connection string's Data Source names.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Inner As New Global.Mono.Data.Sqlite.SqliteConnection
        Private _connectionString As String

        ''' <summary>
        ''' Keeps the program's string as written; SQLite is given its Data Source alone, trimmed,
        ''' and is told not to create an empty file where the data file is missing.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Dim parts As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Inner.ConnectionString = "Data Source=" & CStr(parts("Data Source")).Trim() & ";FailIfMissing=True"
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Inner.CreateCommand())
        End Function

    End Class

    Public Class OleDbCommand

        Friend ReadOnly Inner As Global.Mono.Data.Sqlite.SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Friend Sub New(ByVal inner As Global.Mono.Data.Sqlite.SqliteCommand)
            Me.Inner = inner
            Parameters = New OleDbParameterCollection(inner)
        End Sub

        Public Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public Property CommandType As CommandType
            Get
                Return Inner.CommandType
            End Get
            Set(ByVal value As CommandType)
                Inner.CommandType = value
            End Set
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function

    End Class

    ''' <summary>
    ''' Parameters bind to the ? placeholders by position, as Jet binds them, whatever their names.
    ''' </summary>
    Public Class OleDbParameterCollection

        Private ReadOnly command As Global.Mono.Data.Sqlite.SqliteCommand

        Friend Sub New(ByVal command As Global.Mono.Data.Sqlite.SqliteCommand)
            Me.command = command
        End Sub

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Common.DbParameter
            Return command.Parameters.AddWithValue(parameterName, value)
        End Function

    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly inner As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Public Sub New(ByVal selectCommand As OleDbCommand)
            inner = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommand.Inner)
        End Sub

        ''' <summary>Opens and closes the connection around the query only where it was closed.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return inner.Fill(dataTable)
        End Function

    End Class

End Namespace
