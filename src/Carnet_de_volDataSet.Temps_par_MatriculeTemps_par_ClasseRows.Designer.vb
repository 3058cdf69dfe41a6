Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_MatriculeRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemps_par_Matricule As Temps_par_MatriculeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSSOLO' dans la table 'Temps_par_Matricule' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thSIMU' dans la table 'Temps_par_Matricule' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmSIMU' dans la table 'Temps_par_Matricule' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thITT' dans la table 'Temps_par_Matricule' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmITT' dans la table 'Temps_par_Matricule' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULENull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.MATRICULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULENull()
            Me(Me.tableTemps_par_Matricule.MATRICULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsattNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.attColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetattNull()
            Me(Me.tableTemps_par_Matricule.attColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsifrNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.ifrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetifrNull()
            Me(Me.tableTemps_par_Matricule.ifrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.coutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutNull()
            Me(Me.tableTemps_par_Matricule.coutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthjdcNull()
            Me(Me.tableTemps_par_Matricule.thjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmjdcNull()
            Me(Me.tableTemps_par_Matricule.tmjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthndcNull()
            Me(Me.tableTemps_par_Matricule.thndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmndcNull()
            Me(Me.tableTemps_par_Matricule.tmndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthJSOLONull()
            Me(Me.tableTemps_par_Matricule.thJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmJSOLONull()
            Me(Me.tableTemps_par_Matricule.tmJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthNSOLONull()
            Me(Me.tableTemps_par_Matricule.thNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmNSOLONull()
            Me(Me.tableTemps_par_Matricule.tmNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQJNull()
            Me(Me.tableTemps_par_Matricule.thEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQJNull()
            Me(Me.tableTemps_par_Matricule.tmEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQNNull()
            Me(Me.tableTemps_par_Matricule.thEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQNNull()
            Me(Me.tableTemps_par_Matricule.tmEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJDCNull()
            Me(Me.tableTemps_par_Matricule.thMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJDCNull()
            Me(Me.tableTemps_par_Matricule.tmMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNDCNull()
            Me(Me.tableTemps_par_Matricule.thMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNDCNull()
            Me(Me.tableTemps_par_Matricule.tmMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCBNull()
            Me(Me.tableTemps_par_Matricule.thMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCBNull()
            Me(Me.tableTemps_par_Matricule.tmMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCBNull()
            Me(Me.tableTemps_par_Matricule.thMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCBNull()
            Me(Me.tableTemps_par_Matricule.tmMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCPNull()
            Me(Me.tableTemps_par_Matricule.thMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCPNull()
            Me(Me.tableTemps_par_Matricule.tmMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCPNull()
            Me(Me.tableTemps_par_Matricule.thMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCPNull()
            Me(Me.tableTemps_par_Matricule.tmMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSDCNull()
            Me(Me.tableTemps_par_Matricule.thINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSDCNull()
            Me(Me.tableTemps_par_Matricule.tmINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSSOLONull()
            Me(Me.tableTemps_par_Matricule.thINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSSOLONull()
            Me(Me.tableTemps_par_Matricule.tmINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthSIMUNull()
            Me(Me.tableTemps_par_Matricule.thSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmSIMUNull()
            Me(Me.tableTemps_par_Matricule.tmSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.thITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthITTNull()
            Me(Me.tableTemps_par_Matricule.thITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Matricule.tmITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmITTNull()
            Me(Me.tableTemps_par_Matricule.tmITTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Temps_par_ClasseRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemps_par_Classe As Temps_par_ClasseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemps_par_Classe = CType(Me.Table,Temps_par_ClasseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.CLASSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.CLASSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.attColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.attColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ifr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.ifrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ifr' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.ifrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cout() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.coutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cout' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.coutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thjdc' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmjdc' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thndc' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmndc' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thJSOLO' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmJSOLO' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thNSOLO' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmNSOLO' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQJ' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQJ' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQN' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thEQNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
