' Stand-in for SQL Server Compact's SqlCeConnection, which does not run under Mono. It opens the
' file named by Data Source as an SQLite database through Mono.Data.Sqlite.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>
        ''' The file of Data Source. A leading |DataDirectory| stands, as in SQL Server Compact, for
        ''' the AppDomain's "DataDirectory" data, else for the program's folder.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim Builder As New DbConnectionStringBuilder()
                Builder.ConnectionString = _connectionString
                Dim Source As String = CStr(Builder("Data Source"))
                Const Macro As String = "|DataDirectory|"
                If Source.StartsWith(Macro, StringComparison.OrdinalIgnoreCase) Then
                    Dim Folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(Folder) Then Folder = AppDomain.CurrentDomain.BaseDirectory
                    Source = IO.Path.Combine(Folder, Source.Substring(Macro.Length).TrimStart("\"c, "/"c))
                End If
                Return Source
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        ''' <summary>Opens the database file; like SQL Server Compact, it fails when there is none.</summary>
        Public Overrides Sub Open()
            Dim Builder As New SqliteConnectionStringBuilder()
            Builder.DataSource = DataSource
            Builder.FailIfMissing = True
            Sqlite = New SqliteConnection(Builder.ConnectionString)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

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

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    ''' <summary>
    ''' Stand-in for SQL Server Compact's SqlCeTransaction: the table adapters only hold it, and
    ''' nothing in the program begins one.
    ''' </summary>
    Public NotInheritable Class SqlCeTransaction
    End Class

End Namespace
