Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Pagecdv1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_VOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.T_VOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_VOL' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.T_VOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOTURE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.CLOTUREColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLOTURE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.CLOTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELEVE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ELEVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ELEVE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ELEVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVATIONS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.OBSERVATIONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBSERVATIONS' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.OBSERVATIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLUB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEATT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TYPEATTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TYPEATT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TYPEATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMRCARNET() As Integer
            Get
                Return CType(Me(Me.tablePagecdv1.NMRCARNETColumn),Integer)
            End Get
            Set
                Me(Me.tablePagecdv1.NMRCARNETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDCB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ADDCBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADDCB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ADDCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADACB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ADACBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADACB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ADACBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ATENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.D_ATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ATENull()
            Me(Me.tablePagecdv1.D_ATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tablePagecdv1.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tablePagecdv1.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MATRICULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULENull()
            Me(Me.tablePagecdv1.MATRICULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFONCTIONNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.FONCTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFONCTIONNull()
            Me(Me.tablePagecdv1.FONCTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSTRUCTEURNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.INSTRUCTEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSTRUCTEURNull()
            Me(Me.tablePagecdv1.INSTRUCTEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNATURENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.NATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNATURENull()
            Me(Me.tablePagecdv1.NATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.EQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQJNull()
            Me(Me.tablePagecdv1.EQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.EQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQNNull()
            Me(Me.tablePagecdv1.EQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.JDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJDCNull()
            Me(Me.tablePagecdv1.JDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.JSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJSOLONull()
            Me(Me.tablePagecdv1.JSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.NDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDCNull()
            Me(Me.tablePagecdv1.NDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.NSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSOLONull()
            Me(Me.tablePagecdv1.NSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJDCNull()
            Me(Me.tablePagecdv1.MJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCBNull()
            Me(Me.tablePagecdv1.MJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCPNull()
            Me(Me.tablePagecdv1.MJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDCNull()
            Me(Me.tablePagecdv1.MNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCBNull()
            Me(Me.tablePagecdv1.MNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCPNull()
            Me(Me.tablePagecdv1.MNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.INSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSDCNull()
            Me(Me.tablePagecdv1.INSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.INSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSSOLONull()
            Me(Me.tablePagecdv1.INSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.SIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMUNull()
            Me(Me.tablePagecdv1.SIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.ITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITTNull()
            Me(Me.tablePagecdv1.ITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.JDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJDCtxtNull()
            Me(Me.tablePagecdv1.JDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.JSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJSOLOtxtNull()
            Me(Me.tablePagecdv1.JSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.EQJtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQJtxtNull()
            Me(Me.tablePagecdv1.EQJtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.EQNtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQNtxtNull()
            Me(Me.tablePagecdv1.EQNtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.NDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDCtxtNull()
            Me(Me.tablePagecdv1.NDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.NSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSOLOtxtNull()
            Me(Me.tablePagecdv1.NSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJDCtxtNull()
            Me(Me.tablePagecdv1.MJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCBtxtNull()
            Me(Me.tablePagecdv1.MJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MJCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCPtxtNull()
            Me(Me.tablePagecdv1.MJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDCtxtNull()
            Me(Me.tablePagecdv1.MNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCBtxtNull()
            Me(Me.tablePagecdv1.MNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.MNCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCPtxtNull()
            Me(Me.tablePagecdv1.MNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.INSDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSDCtxtNull()
            Me(Me.tablePagecdv1.INSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.INSSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSSOLOtxtNull()
            Me(Me.tablePagecdv1.INSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.SIMUtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMUtxtNull()
            Me(Me.tablePagecdv1.SIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITTtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.ITTtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITTtxtNull()
            Me(Me.tablePagecdv1.ITTtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIFRNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.IFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIFRNull()
            Me(Me.tablePagecdv1.IFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTERRONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.ATTERROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTERRONull()
            Me(Me.tablePagecdv1.ATTERROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.COUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUTNull()
            Me(Me.tablePagecdv1.COUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tablePagecdv1.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEQJNull()
            Me(Me.tablePagecdv1.TEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEQNNull()
            Me(Me.tablePagecdv1.TEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TJ_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTJ_DCNull()
            Me(Me.tablePagecdv1.TJ_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTJ_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TJ_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTJ_SOLONull()
            Me(Me.tablePagecdv1.TJ_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TN_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTN_DCNull()
            Me(Me.tablePagecdv1.TN_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTN_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TN_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTN_SOLONull()
            Me(Me.tablePagecdv1.TN_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMJ_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_DCNull()
            Me(Me.tablePagecdv1.TMJ_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMJ_CBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_CBNull()
            Me(Me.tablePagecdv1.TMJ_CBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMJ_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_CPNull()
            Me(Me.tablePagecdv1.TMJ_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMN_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_DCNull()
            Me(Me.tablePagecdv1.TMN_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMN_CBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_CBNull()
            Me(Me.tablePagecdv1.TMN_CBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TMN_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_CPNull()
            Me(Me.tablePagecdv1.TMN_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINSDCNull()
            Me(Me.tablePagecdv1.TINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINSSOLONull()
            Me(Me.tablePagecdv1.TINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTSIMUNull()
            Me(Me.tablePagecdv1.TSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv1.TITTColumn)
        End Function
        
    End Class
    
End Class
