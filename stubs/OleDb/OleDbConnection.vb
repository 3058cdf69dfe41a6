' Stands in for System.Data.OleDb.OleDbConnection (Mono's throws NotImplementedException): keeps the
' Jet connection string and opens a SQLite connection (Mono.Data.Sqlite) on the file named by its
' Data Source, |DataDirectory| being the AppDomain's DataDirectory, else the program's folder.
' A missing file is laid out from Carnet_de_vol.sql (found beside the program), as a shipped
' empty database would be.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            JetSql.RegisterFunctions()
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' The full path of the data file.
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                Dim file As String = CStr(builder("Data Source")).Replace("|DataDirectory|", dir & "/")
                Return Global.System.IO.Path.GetFullPath(file.Replace("\"c, "/"c))
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file As String = DataSource
            Dim schema As String = Nothing
            If Not Global.System.IO.File.Exists(file) Then
                schema = Global.System.IO.File.ReadAllText(Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Carnet_de_vol.sql"))
            End If
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            If schema IsNot Nothing Then
                Using cmd As New SqliteCommand(schema, Sqlite)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return BeginTransaction()
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
