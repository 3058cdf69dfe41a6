Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_DateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQNNull()
            Me(Me.tableTemps_par_Date.tmEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJDCNull()
            Me(Me.tableTemps_par_Date.thMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJDCNull()
            Me(Me.tableTemps_par_Date.tmMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNDCNull()
            Me(Me.tableTemps_par_Date.thMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNDCNull()
            Me(Me.tableTemps_par_Date.tmMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCBNull()
            Me(Me.tableTemps_par_Date.thMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCBNull()
            Me(Me.tableTemps_par_Date.tmMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCBNull()
            Me(Me.tableTemps_par_Date.thMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCBNull()
            Me(Me.tableTemps_par_Date.tmMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCPNull()
            Me(Me.tableTemps_par_Date.thMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCPNull()
            Me(Me.tableTemps_par_Date.tmMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCPNull()
            Me(Me.tableTemps_par_Date.thMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCPNull()
            Me(Me.tableTemps_par_Date.tmMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSDCNull()
            Me(Me.tableTemps_par_Date.thINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSDCNull()
            Me(Me.tableTemps_par_Date.tmINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSSOLONull()
            Me(Me.tableTemps_par_Date.thINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSSOLONull()
            Me(Me.tableTemps_par_Date.tmINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthSIMUNull()
            Me(Me.tableTemps_par_Date.thSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmSIMUNull()
            Me(Me.tableTemps_par_Date.tmSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthITTNull()
            Me(Me.tableTemps_par_Date.thITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmITTNull()
            Me(Me.tableTemps_par_Date.tmITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsattNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.attColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetattNull()
            Me(Me.tableTemps_par_Date.attColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PiloteRow
        Inherits Global.System.Data.DataRow
        
        Private tablePilote As PiloteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePilote = CType(Me.Table,PiloteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nom() As String
            Get
                Return CType(Me(Me.tablePilote.NomColumn),String)
            End Get
            Set
                Me(Me.tablePilote.NomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prenom() As String
            Get
                Return CType(Me(Me.tablePilote.PrenomColumn),String)
            End Get
            Set
                Me(Me.tablePilote.PrenomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateNaissance() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.DateNaissanceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateNaissance' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.DateNaissanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateLicence() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.DateLicenceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateLicence' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.DateLicenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateVisiteMed() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.DateVisiteMedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DateVisiteMed' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.DateVisiteMedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeLicence() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilote.TypeLicenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'TypeLicence' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.TypeLicenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QualifNuit() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.QualifNuitColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'QualifNuit' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.QualifNuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QualifTrainR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.QualifTrainRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'QualifTrainR' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.QualifTrainRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QualifHydravion() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.QualifHydravionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'QualifHydravion' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.QualifHydravionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QualifMontagne() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.QualifMontagneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'QualifMontagne' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.QualifMontagneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QualifIFR() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePilote.QualifIFRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'QualifIFR' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.QualifIFRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutresQualifs() As String
            Get
                Try 
                    Return CType(Me(Me.tablePilote.AutresQualifsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AutresQualifs' dans la table 'Pilote' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePilote.AutresQualifsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateNaissanceNull() As Boolean
            Return Me.IsNull(Me.tablePilote.DateNaissanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateNaissanceNull()
            Me(Me.tablePilote.DateNaissanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateLicenceNull() As Boolean
            Return Me.IsNull(Me.tablePilote.DateLicenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateLicenceNull()
            Me(Me.tablePilote.DateLicenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateVisiteMedNull() As Boolean
            Return Me.IsNull(Me.tablePilote.DateVisiteMedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateVisiteMedNull()
            Me(Me.tablePilote.DateVisiteMedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeLicenceNull() As Boolean
            Return Me.IsNull(Me.tablePilote.TypeLicenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeLicenceNull()
            Me(Me.tablePilote.TypeLicenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualifNuitNull() As Boolean
            Return Me.IsNull(Me.tablePilote.QualifNuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualifNuitNull()
            Me(Me.tablePilote.QualifNuitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualifTrainRNull() As Boolean
            Return Me.IsNull(Me.tablePilote.QualifTrainRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualifTrainRNull()
            Me(Me.tablePilote.QualifTrainRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualifHydravionNull() As Boolean
            Return Me.IsNull(Me.tablePilote.QualifHydravionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualifHydravionNull()
            Me(Me.tablePilote.QualifHydravionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualifMontagneNull() As Boolean
            Return Me.IsNull(Me.tablePilote.QualifMontagneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualifMontagneNull()
            Me(Me.tablePilote.QualifMontagneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQualifIFRNull() As Boolean
            Return Me.IsNull(Me.tablePilote.QualifIFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQualifIFRNull()
            Me(Me.tablePilote.QualifIFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutresQualifsNull() As Boolean
            Return Me.IsNull(Me.tablePilote.AutresQualifsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutresQualifsNull()
            Me(Me.tablePilote.AutresQualifsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ELEVERow
        Inherits Global.System.Data.DataRow
        
        Private tableELEVE As ELEVEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableELEVE = CType(Me.Table,ELEVEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eleve() As String
            Get
                Try 
                    Return CType(Me(Me.tableELEVE.eleveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'eleve' dans la table 'ELEVE' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableELEVE.eleveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IseleveNull() As Boolean
            Return Me.IsNull(Me.tableELEVE.eleveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeteleveNull()
            Me(Me.tableELEVE.eleveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MATRICULEUTILES9Row
        Inherits Global.System.Data.DataRow
        
        Private tableMATRICULEUTILES9 As MATRICULEUTILES9DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMATRICULEUTILES9 = CType(Me.Table,MATRICULEUTILES9DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_ate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMATRICULEUTILES9.d_ateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'd_ate' dans la table 'MATRICULEUTILES9' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATRICULEUTILES9.d_ateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMMAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMATRICULEUTILES9.IMMATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'IMMAT' dans la table 'MATRICULEUTILES9' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATRICULEUTILES9.IMMATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_ateNull() As Boolean
            Return Me.IsNull(Me.tableMATRICULEUTILES9.d_ateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_ateNull()
            Me(Me.tableMATRICULEUTILES9.d_ateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMMATNull() As Boolean
            Return Me.IsNull(Me.tableMATRICULEUTILES9.IMMATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMMATNull()
            Me(Me.tableMATRICULEUTILES9.IMMATColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MATRICULEUTILES_LOVRow
        Inherits Global.System.Data.DataRow
        
        Private tableMATRICULEUTILES_LOV As MATRICULEUTILES_LOVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMATRICULEUTILES_LOV = CType(Me.Table,MATRICULEUTILES_LOVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d_ate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMATRICULEUTILES_LOV.d_ateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'd_ate' dans la table 'MATRICULEUTILES_LOV' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATRICULEUTILES_LOV.d_ateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property matricule() As String
            Get
                Try 
                    Return CType(Me(Me.tableMATRICULEUTILES_LOV.matriculeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'matricule' dans la table 'MATRICULEUTILES_LOV' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMATRICULEUTILES_LOV.matriculeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd_ateNull() As Boolean
            Return Me.IsNull(Me.tableMATRICULEUTILES_LOV.d_ateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd_ateNull()
            Me(Me.tableMATRICULEUTILES_LOV.d_ateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmatriculeNull() As Boolean
            Return Me.IsNull(Me.tableMATRICULEUTILES_LOV.matriculeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmatriculeNull()
            Me(Me.tableMATRICULEUTILES_LOV.matriculeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Airport3Row
        Inherits Global.System.Data.DataRow
        
        Private tableAirport3 As Airport3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirport3 = CType(Me.Table,Airport3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport3.OACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OACI' dans la table 'Airport3' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport3.OACIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
