Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_TypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thjdc' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmjdc' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thndc' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmndc' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thJSOLO' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmJSOLO' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thNSOLO' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmNSOLO' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQJ' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQJ' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQN' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQN' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCB' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCB' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCB' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCB' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCP' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCP' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCP' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCP' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSDC' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSSOLO' dans la table 'Temps_par_Type' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSSOLO' dans la table 'Temps_par_Type' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thSIMU' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmSIMU' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.thITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thITT' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.thITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Type.tmITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmITT' dans la table 'Temps_par_Type' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Type.tmITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tableTemps_par_Type.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsattNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.attColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetattNull()
            Me(Me.tableTemps_par_Type.attColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsifrNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.ifrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetifrNull()
            Me(Me.tableTemps_par_Type.ifrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.coutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutNull()
            Me(Me.tableTemps_par_Type.coutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthjdcNull()
            Me(Me.tableTemps_par_Type.thjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmjdcNull()
            Me(Me.tableTemps_par_Type.tmjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthndcNull()
            Me(Me.tableTemps_par_Type.thndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmndcNull()
            Me(Me.tableTemps_par_Type.tmndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthJSOLONull()
            Me(Me.tableTemps_par_Type.thJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmJSOLONull()
            Me(Me.tableTemps_par_Type.tmJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthNSOLONull()
            Me(Me.tableTemps_par_Type.thNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmNSOLONull()
            Me(Me.tableTemps_par_Type.tmNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQJNull()
            Me(Me.tableTemps_par_Type.thEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQJNull()
            Me(Me.tableTemps_par_Type.tmEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQNNull()
            Me(Me.tableTemps_par_Type.thEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQNNull()
            Me(Me.tableTemps_par_Type.tmEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJDCNull()
            Me(Me.tableTemps_par_Type.thMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMJDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJDCNull()
            Me(Me.tableTemps_par_Type.tmMJDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNDCNull()
            Me(Me.tableTemps_par_Type.thMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
