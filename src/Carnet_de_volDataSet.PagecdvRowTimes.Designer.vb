Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalreportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATTERROtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SATTERROtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATTERROtxtNull()
            Me(Me.tableTotalreport.SATTERROtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SIFRtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRtxtNull()
            Me(Me.tableTotalreport.SIFRtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SSIMUtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIMUtxtNull()
            Me(Me.tableTotalreport.SSIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagecdv = CType(Me.Table,PagecdvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Double
            Get
                Return CType(Me(Me.tablePagecdv.P_AGEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIGNE() As Double
            Get
                Return CType(Me(Me.tablePagecdv.LIGNEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv.LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.D_ATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D_ATE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.D_ATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASSE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.CLASSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.CLASSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICULE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MATRICULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICULE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MATRICULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FONCTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.FONCTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FONCTION' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.FONCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSTRUCTEUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSTRUCTEURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSTRUCTEUR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSTRUCTEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NATURE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NATUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NATURE' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJ' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQN' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCB' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCP' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDC' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.SIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMU' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.SIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITT' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.JSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.JSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.EQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQNtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.EQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.NSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.NSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCBtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCPtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCBtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.MNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCPtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.MNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSDCtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.INSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSSOLOtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.INSSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.SIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMUtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.SIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ITTtxt' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IFR() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.IFRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IFR' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.IFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTERRO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv.ATTERROColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ATTERRO' dans la table 'Pagecdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv.ATTERROColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
