Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalcdvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SITTtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATTERROtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SATTERROtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SATTERROtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SATTERROtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SIFRtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIFRtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SIFRtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SSIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SSIMUtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SSIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SEQJtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQJtxtNull()
            Me(Me.tableTotalcdv.SEQJtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SEQNtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQNtxtNull()
            Me(Me.tableTotalcdv.SEQNtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJDCtxtNull()
            Me(Me.tableTotalcdv.SJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SJSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJSOLOtxtNull()
            Me(Me.tableTotalcdv.SJSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNDCtxtNull()
            Me(Me.tableTotalcdv.SNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SNSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNSOLOtxtNull()
            Me(Me.tableTotalcdv.SNSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJDCtxtNull()
            Me(Me.tableTotalcdv.SMJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMJCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCBtxtNull()
            Me(Me.tableTotalcdv.SMJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMJCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCPtxtNull()
            Me(Me.tableTotalcdv.SMJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNDCtxtNull()
            Me(Me.tableTotalcdv.SMNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMNCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCBtxtNull()
            Me(Me.tableTotalcdv.SMNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SMNCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCPtxtNull()
            Me(Me.tableTotalcdv.SMNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SINSDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSDCtxtNull()
            Me(Me.tableTotalcdv.SINSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SINSSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSSOLOtxtNull()
            Me(Me.tableTotalcdv.SINSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSITTtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SITTtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSITTtxtNull()
            Me(Me.tableTotalcdv.SITTtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATTERROtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SATTERROtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATTERROtxtNull()
            Me(Me.tableTotalcdv.SATTERROtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SIFRtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRtxtNull()
            Me(Me.tableTotalcdv.SIFRtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalcdv.SSIMUtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIMUtxtNull()
            Me(Me.tableTotalcdv.SSIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TotalreportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTotalreport As TotalreportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTotalreport = CType(Me.Table,TotalreportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SEQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQJtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SEQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SEQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQNtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SEQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJDCtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SJSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJSOLOtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SJSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNDCtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SNSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNSOLOtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SNSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJDCtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCBtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMJCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCPtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNDCtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCBtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SMNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCPtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SMNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SINSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSDCtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SINSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SINSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSSOLOtxt' dans la table 'Totalreport' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SINSSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SITTtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATTERROtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SATTERROtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SATTERROtxt' dans la table 'Totalreport' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SATTERROtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SIFRtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIFRtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SIFRtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalreport.SSIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SSIMUtxt' dans la table 'Totalreport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalreport.SSIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SEQJtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQJtxtNull()
            Me(Me.tableTotalreport.SEQJtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SEQNtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQNtxtNull()
            Me(Me.tableTotalreport.SEQNtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJDCtxtNull()
            Me(Me.tableTotalreport.SJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SJSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJSOLOtxtNull()
            Me(Me.tableTotalreport.SJSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNDCtxtNull()
            Me(Me.tableTotalreport.SNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SNSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNSOLOtxtNull()
            Me(Me.tableTotalreport.SNSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJDCtxtNull()
            Me(Me.tableTotalreport.SMJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMJCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCBtxtNull()
            Me(Me.tableTotalreport.SMJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMJCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCPtxtNull()
            Me(Me.tableTotalreport.SMJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNDCtxtNull()
            Me(Me.tableTotalreport.SMNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMNCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCBtxtNull()
            Me(Me.tableTotalreport.SMNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SMNCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCPtxtNull()
            Me(Me.tableTotalreport.SMNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SINSDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSDCtxtNull()
            Me(Me.tableTotalreport.SINSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SINSSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSSOLOtxtNull()
            Me(Me.tableTotalreport.SINSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSITTtxtNull() As Boolean
            Return Me.IsNull(Me.tableTotalreport.SITTtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSITTtxtNull()
            Me(Me.tableTotalreport.SITTtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
