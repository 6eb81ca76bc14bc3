' Stand-in for System.Data.OleDb.OleDbConnection: the Jet OLE DB provider and Access cannot be had
' under Mono, so the file that Data Source names is opened as a SQLite database through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Common.DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>
        ''' The Data Source as this machine finds it: drive C: is the folder "c:" in the working
        ''' directory, backslashes separate folders and letter case does not matter, as on Windows,
        ''' so the files are kept in lower case. The NUL that may end the string is no part of it.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                For Each part As String In _connectionString.Split(";"c)
                    Dim pair() As String = part.Split("="c)
                    If pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return IO.Path.Combine(Environment.CurrentDirectory, pair(1).Trim().Replace("\", "/").ToLowerInvariant())
                    End If
                Next
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Like Jet, a missing file is an error and is not created.
        ''' </summary>
        Public Overrides Sub Open()
            Sqlite = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        ''' <summary>
        ''' A closed connection holds no file open.
        ''' </summary>
        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Dispose()
                Sqlite = Nothing
            End If
        End Sub

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Common.DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand With {.Connection = Me}
        End Function

    End Class

End Namespace
