Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Temps_par_DateRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemps_par_Date As Temps_par_DateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemps_par_Date = CType(Me.Table,Temps_par_DateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ifr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.ifrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'ifr' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.ifrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cout() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.coutColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cout' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.coutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thjdc' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmjdc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmjdcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmjdc' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmjdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thndc' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmndc() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmndcColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmndc' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmndcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thJSOLO' dans la table 'Temps_par_Date' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmJSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmJSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmJSOLO' dans la table 'Temps_par_Date' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmJSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thNSOLO' dans la table 'Temps_par_Date' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmNSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmNSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmNSOLO' dans la table 'Temps_par_Date' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmNSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQJ' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmEQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQJ' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmEQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thEQN' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmEQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmEQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmEQN' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmEQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJDC' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJDC' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNDC' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNDC' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCB' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCB' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCB' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCB' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMNCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMJCP' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMJCP' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thMNCP' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmMNCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmMNCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmMNCP' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmMNCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSDC' dans la table 'Temps_par_Date' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmINSDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSDC' dans la table 'Temps_par_Date' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmINSDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thINSSOLO' dans la table 'Temps_par_Date' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmINSSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmINSSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmINSSOLO' dans la table 'Temps_par_Date' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmINSSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thSIMU' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmSIMU() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmSIMUColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmSIMU' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmSIMUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property thITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.thITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'thITT' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.thITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmITT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.tmITTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'tmITT' dans la table 'Temps_par_Date' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.tmITTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTemps_par_Date.attColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att' dans la table 'Temps_par_Date' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemps_par_Date.attColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsifrNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.ifrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetifrNull()
            Me(Me.tableTemps_par_Date.ifrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoutNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.coutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoutNull()
            Me(Me.tableTemps_par_Date.coutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthjdcNull()
            Me(Me.tableTemps_par_Date.thjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmjdcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmjdcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmjdcNull()
            Me(Me.tableTemps_par_Date.tmjdcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthndcNull()
            Me(Me.tableTemps_par_Date.thndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmndcNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmndcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmndcNull()
            Me(Me.tableTemps_par_Date.tmndcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthJSOLONull()
            Me(Me.tableTemps_par_Date.thJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmJSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmJSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmJSOLONull()
            Me(Me.tableTemps_par_Date.tmJSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthNSOLONull()
            Me(Me.tableTemps_par_Date.thNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmNSOLONull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmNSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmNSOLONull()
            Me(Me.tableTemps_par_Date.tmNSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQJNull()
            Me(Me.tableTemps_par_Date.thEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQJNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmEQJNull()
            Me(Me.tableTemps_par_Date.tmEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsthEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.thEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetthEQNNull()
            Me(Me.tableTemps_par_Date.thEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmEQNNull() As Boolean
            Return Me.IsNull(Me.tableTemps_par_Date.tmEQNColumn)
        End Function
        
    End Class
    
End Class
