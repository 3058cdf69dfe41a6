Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_TypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMNDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNDCNull()
            Me(Me.tableTemps_par_Type.tmMNDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCBNull()
            Me(Me.tableTemps_par_Type.thMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMJCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCBNull()
            Me(Me.tableTemps_par_Type.tmMJCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCBNull()
            Me(Me.tableTemps_par_Type.thMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCBNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMNCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCBNull()
            Me(Me.tableTemps_par_Type.tmMNCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMJCPNull()
            Me(Me.tableTemps_par_Type.thMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMJCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMJCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMJCPNull()
            Me(Me.tableTemps_par_Type.tmMJCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthMNCPNull()
            Me(Me.tableTemps_par_Type.thMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmMNCPNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmMNCPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmMNCPNull()
            Me(Me.tableTemps_par_Type.tmMNCPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSDCNull()
            Me(Me.tableTemps_par_Type.thINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSDCNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSDCNull()
            Me(Me.tableTemps_par_Type.tmINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthINSSOLONull()
            Me(Me.tableTemps_par_Type.thINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmINSSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmINSSOLONull()
            Me(Me.tableTemps_par_Type.tmINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthSIMUNull()
            Me(Me.tableTemps_par_Type.thSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmSIMUNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmSIMUNull()
            Me(Me.tableTemps_par_Type.tmSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.thITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthITTNull()
            Me(Me.tableTemps_par_Type.thITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmITTNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Type.tmITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmITTNull()
            Me(Me.tableTemps_par_Type.tmITTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Temps_par_MatriculeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemps_par_Matricule = CType(Me.Table,Temps_par_MatriculeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICULE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.MATRICULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICULE' dans la table 'Temps_par_Matricule' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.MATRICULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.attColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att' dans la table 'Temps_par_Matricule' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.attColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ifr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.ifrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ifr' dans la table 'Temps_par_Matricule' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.ifrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cout() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.coutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cout' dans la table 'Temps_par_Matricule' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.coutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thjdc' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmjdc' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thndc' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmndc' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thJSOLO' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmJSOLO' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thNSOLO' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmNSOLO' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQJ' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQJ' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQN' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQN' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJDC' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJDC' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNDC' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNDC' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCB' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCB' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCB' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCB' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCP' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCP' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCP' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCP' dans la table 'Temps_par_Matricule' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSDC' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.tmINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSDC' dans la table 'Temps_par_Matricule' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.tmINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Matricule.thINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSSOLO' dans la table 'Temps_par_Matricule' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Matricule.thINSSOLOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
