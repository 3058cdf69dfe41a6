Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_ClasseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQN' dans la table 'Temps_par_Classe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCB' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCB' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCB' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCB' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCP' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCP' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCP' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCP' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSDC' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSSOLO' dans la table 'Temps_par_Classe' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSSOLO' dans la table 'Temps_par_Classe' est "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thSIMU' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmSIMU' dans la table 'Temps_par_Classe' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.thITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thITT' dans la table 'Temps_par_Classe' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.thITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Classe.tmITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmITT' dans la table 'Temps_par_Classe' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Classe.tmITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tableTemps_par_Classe.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsattNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.attColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetattNull()
            Me(Me.tableTemps_par_Classe.attColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsifrNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.ifrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetifrNull()
            Me(Me.tableTemps_par_Classe.ifrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.coutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutNull()
            Me(Me.tableTemps_par_Classe.coutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthjdcNull()
            Me(Me.tableTemps_par_Classe.thjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmjdcNull()
            Me(Me.tableTemps_par_Classe.tmjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthndcNull()
            Me(Me.tableTemps_par_Classe.thndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmndcNull()
            Me(Me.tableTemps_par_Classe.tmndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthJSOLONull()
            Me(Me.tableTemps_par_Classe.thJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmJSOLONull()
            Me(Me.tableTemps_par_Classe.tmJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthNSOLONull()
            Me(Me.tableTemps_par_Classe.thNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmNSOLONull()
            Me(Me.tableTemps_par_Classe.tmNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQJNull()
            Me(Me.tableTemps_par_Classe.thEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQJNull()
            Me(Me.tableTemps_par_Classe.tmEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQNNull()
            Me(Me.tableTemps_par_Classe.thEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQNNull()
            Me(Me.tableTemps_par_Classe.tmEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJDCNull()
            Me(Me.tableTemps_par_Classe.thMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJDCNull()
            Me(Me.tableTemps_par_Classe.tmMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNDCNull()
            Me(Me.tableTemps_par_Classe.thMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNDCNull()
            Me(Me.tableTemps_par_Classe.tmMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCBNull()
            Me(Me.tableTemps_par_Classe.thMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCBNull()
            Me(Me.tableTemps_par_Classe.tmMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCBNull()
            Me(Me.tableTemps_par_Classe.thMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCBNull()
            Me(Me.tableTemps_par_Classe.tmMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCPNull()
            Me(Me.tableTemps_par_Classe.thMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCPNull()
            Me(Me.tableTemps_par_Classe.tmMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCPNull()
            Me(Me.tableTemps_par_Classe.thMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCPNull()
            Me(Me.tableTemps_par_Classe.tmMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSDCNull()
            Me(Me.tableTemps_par_Classe.thINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSDCNull()
            Me(Me.tableTemps_par_Classe.tmINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSSOLONull()
            Me(Me.tableTemps_par_Classe.thINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSSOLONull()
            Me(Me.tableTemps_par_Classe.tmINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthSIMUNull()
            Me(Me.tableTemps_par_Classe.thSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmSIMUNull()
            Me(Me.tableTemps_par_Classe.tmSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.thITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthITTNull()
            Me(Me.tableTemps_par_Classe.thITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Classe.tmITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmITTNull()
            Me(Me.tableTemps_par_Classe.tmITTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
