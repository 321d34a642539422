' Stand-in for SQL Server Compact's SqlCeCommand and SqlCeDataAdapter, which do not run under
' Mono. A command runs its text with its parameters as an SQLite command on its connection.
Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeCommand
        Inherits DbCommand

        Private _connection As SqlCeConnection
        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer
        ''' <summary>
        ''' CommandType is never read, so the text always runs as SQL, and TableDirect, which SQL
        ''' Server Compact's SqlCeCommand accepts, has no effect in this stub.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Transaction() As SqlCeTransaction

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' This stub neither keeps nor returns the transaction, and the shadowing Transaction
        ''' property is never passed on, so the command does not run inside it, unlike SqlCeCommand,
        ''' which runs on its transaction.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
            End Set
        End Property

        ''' <summary>The same text and parameter values as an SQLite command on the open connection.</summary>
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Dim Command As New SqliteCommand(CommandText, _connection.Sqlite)
            For Each Parameter As DbParameter In _parameters
                ' Only the name and value go to SQLite, so DbType, Size and Direction are ignored
                ' here, and output parameters are never filled back as they are in SQL Server
                ' Compact.
                Command.Parameters.Add(New SqliteParameter(Parameter.ParameterName, If(Parameter.Value, DBNull.Value)))
            Next
            Return Command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using Command As SqliteCommand = ToSqlite()
                Return Command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using Command As SqliteCommand = ToSqlite()
                Return Command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub
    End Class

    ''' <summary>Fills and updates tables through SqlCeCommands; DbDataAdapter does the work.</summary>
    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand() As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
