' Stands in for System.Data.OleDb.OleDbType (Mono has no working OleDb provider): the data types
' the TableAdapters give their parameters. Values as in the .NET Framework.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        WChar = 130
        VarWChar = 202
        LongVarWChar = 203
    End Enum

End Namespace
