' Stands in for System.Data.OleDb.OleDbParameter (Mono has no working OleDb provider). A plain
' DbParameter: the framework's DbDataAdapter binds it to rows through SourceColumn/SourceVersion,
' and OleDbCommand hands its value to SQLite when the command runs.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        ' Unset: the value keeps its own type (as OleDb infers the type from the value).
        Private _oleDbType As OleDbType?
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            _oleDbType = dbType
            Me.Size = size
            Me.SourceColumn = sourceColumn
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
            Get
                Select Case _oleDbType
                    Case OleDbType.Integer : Return DbType.Int32
                    Case OleDbType.Double : Return DbType.Double
                    Case OleDbType.Boolean : Return DbType.Boolean
                    Case OleDbType.Date : Return DbType.DateTime
                    Case Else : Return DbType.String
                End Select
            End Get
            Set(ByVal value As DbType)
                Select Case value
                    Case DbType.Int32 : _oleDbType = OleDbType.Integer
                    Case DbType.Double : _oleDbType = OleDbType.Double
                    Case DbType.Boolean : _oleDbType = OleDbType.Boolean
                    Case DbType.Date, DbType.DateTime : _oleDbType = OleDbType.Date
                    Case Else : _oleDbType = OleDbType.VarWChar
                End Select
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _oleDbType = Nothing
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property Value As Object

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        ' The value as SQLite stores it: dates in one sortable text form, True/False as 1/0.
        Friend Function SqliteValue() As Object
            Dim v As Object = Me.Value
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Select Case _oleDbType
                Case OleDbType.Date : v = CDate(v)
                Case OleDbType.Boolean : v = CBool(v)
                Case OleDbType.WChar, OleDbType.VarWChar, OleDbType.LongVarWChar : v = CStr(v)
            End Select
            If TypeOf v Is DateTime Then Return JetSql.DateText(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Decimal Then Return CDbl(v)
            Return v
        End Function

    End Class

End Namespace
