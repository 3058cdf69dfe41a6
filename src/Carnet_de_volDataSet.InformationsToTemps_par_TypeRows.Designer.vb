Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InformationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJDCtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCBtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMJCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCPtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNDCtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCBtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SMNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCPtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SMNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SINSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSDCtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SINSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SINSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSSOLOtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SINSSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSIMUtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SSIMUtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SSIMUtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SSIMUtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SITTtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SITTtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SITTtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SITTtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SATTERROtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SATTERROtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SATTERROtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SATTERROtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIFRtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SIFRtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIFRtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SIFRtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQJtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SEQJtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQJtxtNull()
            Me(Me.tableInformations.SEQJtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SEQNtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEQNtxtNull()
            Me(Me.tableInformations.SEQNtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJDCtxtNull()
            Me(Me.tableInformations.SJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSJSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SJSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSJSOLOtxtNull()
            Me(Me.tableInformations.SJSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNDCtxtNull()
            Me(Me.tableInformations.SNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SNSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSNSOLOtxtNull()
            Me(Me.tableInformations.SNSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJDCtxtNull()
            Me(Me.tableInformations.SMJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMJCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCBtxtNull()
            Me(Me.tableInformations.SMJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMJCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMJCPtxtNull()
            Me(Me.tableInformations.SMJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNDCtxtNull()
            Me(Me.tableInformations.SMNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMNCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCBtxtNull()
            Me(Me.tableInformations.SMNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SMNCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMNCPtxtNull()
            Me(Me.tableInformations.SMNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SINSDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSDCtxtNull()
            Me(Me.tableInformations.SINSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SINSSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSINSSOLOtxtNull()
            Me(Me.tableInformations.SINSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SSIMUtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSIMUtxtNull()
            Me(Me.tableInformations.SSIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSITTtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SITTtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSITTtxtNull()
            Me(Me.tableInformations.SITTtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSATTERROtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SATTERROtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSATTERROtxtNull()
            Me(Me.tableInformations.SATTERROtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIFRtxtNull() As Boolean
            Return Me.IsNull(Me.tableInformations.SIFRtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIFRtxtNull()
            Me(Me.tableInformations.SIFRtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tableInformations.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tableInformations.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InstructeursRow
        Inherits Global.System.Data.DataRow
        
        Private tableInstructeurs As InstructeursDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInstructeurs = CType(Me.Table,InstructeursDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSTRUCTEUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableInstructeurs.INSTRUCTEURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSTRUCTEUR' dans la table 'Instructeurs' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInstructeurs.INSTRUCTEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSTRUCTEURNull() As Boolean
            Return Me.IsNull(Me.tableInstructeurs.INSTRUCTEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSTRUCTEURNull()
            Me(Me.tableInstructeurs.INSTRUCTEURColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NbhVolRow
        Inherits Global.System.Data.DataRow
        
        Private tableNbhVol As NbhVolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNbhVol = CType(Me.Table,NbhVolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNbhVol.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'NbhVol' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNbhVol.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNbhVol.nbhColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nbh' dans la table 'NbhVol' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNbhVol.nbhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mn() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNbhVol.mnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mn' dans la table 'NbhVol' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNbhVol.mnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tableNbhVol.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tableNbhVol.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbhNull() As Boolean
            Return Me.IsNull(Me.tableNbhVol.nbhColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbhNull()
            Me(Me.tableNbhVol.nbhColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmnNull() As Boolean
            Return Me.IsNull(Me.tableNbhVol.mnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmnNull()
            Me(Me.tableNbhVol.mnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Type_avionRow
        Inherits Global.System.Data.DataRow
        
        Private tableType_avion As Type_avionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableType_avion = CType(Me.Table,Type_avionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t_ype() As String
            Get
                Try 
                    Return CType(Me(Me.tableType_avion.t_ypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 't_ype' dans la table 'Type_avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableType_avion.t_ypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ist_ypeNull() As Boolean
            Return Me.IsNull(Me.tableType_avion.t_ypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sett_ypeNull()
            Me(Me.tableType_avion.t_ypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Matricule_avionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMatricule_avion As Matricule_avionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMatricule_avion = CType(Me.Table,Matricule_avionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMatricule_avion.MATRICULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICUL' dans la table 'Matricule_avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMatricule_avion.MATRICULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULNull() As Boolean
            Return Me.IsNull(Me.tableMatricule_avion.MATRICULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULNull()
            Me(Me.tableMatricule_avion.MATRICULColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Classe_avionRow
        Inherits Global.System.Data.DataRow
        
        Private tableClasse_avion As Classe_avionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClasse_avion = CType(Me.Table,Classe_avionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property classe() As String
            Get
                Try 
                    Return CType(Me(Me.tableClasse_avion.classeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'classe' dans la table 'Classe_avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClasse_avion.classeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclasseNull() As Boolean
            Return Me.IsNull(Me.tableClasse_avion.classeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclasseNull()
            Me(Me.tableClasse_avion.classeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Temps_par_TypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemps_par_Type As Temps_par_TypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemps_par_Type = CType(Me.Table,Temps_par_TypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.attColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.attColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ifr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.ifrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ifr' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.ifrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cout() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.coutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cout' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.coutColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
