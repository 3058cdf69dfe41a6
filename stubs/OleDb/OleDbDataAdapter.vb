' Stands in for System.Data.OleDb.OleDbDataAdapter (Mono has no working OleDb provider). The
' framework's DbDataAdapter does the work (Fill, Update, table mappings, parameter binding by
' SourceColumn/SourceVersion); this class only types its commands as OleDbCommand.
Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

    End Class

End Namespace
