' Stands in for System.Data.OleDb.OleDbCommand (Mono has no working OleDb provider): runs its Jet
' SQL, rewritten by JetSql, as a Mono.Data.Sqlite command on the connection's SQLite file, the
' parameters bound in order to the ? markers.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As Global.System.Data.Common.DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Private Function NewSqliteCommand() As SqliteCommand
            Dim command As New SqliteCommand(JetSql.Rewrite(CommandText), _connection.Sqlite)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Sqlite
            For Each p As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = p.SqliteValue()})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = NewSqliteCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As Global.System.Data.Common.DbDataReader = ExecuteDbDataReader(CommandBehavior.Default)
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Dim command As SqliteCommand = NewSqliteCommand()
            Return New OleDbDataReader(command, command.ExecuteReader(behavior))
        End Function

    End Class

End Namespace
