Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow
        
        Private tablePagecdv As PagecdvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COUT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.COUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBS' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQJ' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQN' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TJ_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_SOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TJ_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TN_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_SOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TN_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMJ_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMJ_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_DC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TMN_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TMN_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TSIMU' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TITT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIFR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TIFRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TIFR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TIFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_ATT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_ATTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_ATT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_ATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_COUT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_COUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_VOL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_VOLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_VOL' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_VOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOTURE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLOTUREColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLOTURE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLOTUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELEVE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ELEVEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ELEVE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ELEVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBSERVATIONS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.OBSERVATIONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBSERVATIONS' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.OBSERVATIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLUB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLUBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEATT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.TYPEATTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TYPEATT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.TYPEATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMRCARNET() As Integer
            Get
                Return CType(Me(Me.tablePagecdv.NMRCARNETColumn),Integer)
            End Get
            Set
                Me(Me.tablePagecdv.NMRCARNETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDCB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ADDCBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADDCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ADDCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADACB() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ADACBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ADACB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ADACBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ATENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.D_ATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ATENull()
            Me(Me.tablePagecdv.D_ATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tablePagecdv.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tablePagecdv.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MATRICULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULENull()
            Me(Me.tablePagecdv.MATRICULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFONCTIONNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.FONCTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFONCTIONNull()
            Me(Me.tablePagecdv.FONCTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSTRUCTEURNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSTRUCTEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSTRUCTEURNull()
            Me(Me.tablePagecdv.INSTRUCTEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNATURENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNATURENull()
            Me(Me.tablePagecdv.NATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQJNull()
            Me(Me.tablePagecdv.EQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQNNull()
            Me(Me.tablePagecdv.EQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJDCNull()
            Me(Me.tablePagecdv.JDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJSOLONull()
            Me(Me.tablePagecdv.JSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDCNull()
            Me(Me.tablePagecdv.NDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSOLONull()
            Me(Me.tablePagecdv.NSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJDCNull()
            Me(Me.tablePagecdv.MJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCBNull()
            Me(Me.tablePagecdv.MJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCPNull()
            Me(Me.tablePagecdv.MJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDCNull()
            Me(Me.tablePagecdv.MNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCBNull()
            Me(Me.tablePagecdv.MNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCPNull()
            Me(Me.tablePagecdv.MNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSDCNull()
            Me(Me.tablePagecdv.INSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSSOLONull()
            Me(Me.tablePagecdv.INSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.SIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMUNull()
            Me(Me.tablePagecdv.SIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITTNull()
            Me(Me.tablePagecdv.ITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJDCtxtNull()
            Me(Me.tablePagecdv.JDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.JSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJSOLOtxtNull()
            Me(Me.tablePagecdv.JSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQJtxtColumn)
        End Function
        
    End Class
    
End Class
