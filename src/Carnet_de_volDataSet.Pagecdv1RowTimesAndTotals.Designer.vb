Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Public Partial Class Pagecdv1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCP' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.INSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.INSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.INSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.INSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.SIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMU' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.SIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.JDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDCtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.JDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.JSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLOtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.JSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.EQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.EQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.EQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQNtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.EQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.NDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDCtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.NDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.NSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLOtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.NSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDCtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCBtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCPtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDCtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCBtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCPtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.INSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDCtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.INSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.INSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLOtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.INSSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.SIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMUtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.SIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITTtxt' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IFR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.IFRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IFR' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.IFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTERRO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.ATTERROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ATTERRO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.ATTERROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'COUT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.COUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.OBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OBS' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.OBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQJ' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TEQN' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_DC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TJ_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TJ_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TJ_SOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TJ_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_DC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TN_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TN_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TN_SOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TN_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMJ_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_DC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMJ_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMJ_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMJ_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMJ_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMJ_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMJ_CP' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMJ_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMN_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_DC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMN_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMN_CBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMN_CBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMN_CP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TMN_CPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TMN_CP' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TMN_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TINSSOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TSIMU' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TITT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIFR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.TIFRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TIFR' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.TIFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_ATT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.T_ATTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_ATT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.T_ATTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_COUT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.T_COUTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_COUT' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.T_COUTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
