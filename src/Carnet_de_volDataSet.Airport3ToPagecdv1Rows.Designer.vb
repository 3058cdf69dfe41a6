Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Public Partial Class Airport3Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport3.AIRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AIRP' dans la table 'Airport3' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport3.AIRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOACINull() As Boolean
            Return Me.IsNull(Me.tableAirport3.OACIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOACINull()
            Me(Me.tableAirport3.OACIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIRPNull() As Boolean
            Return Me.IsNull(Me.tableAirport3.AIRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIRPNull()
            Me(Me.tableAirport3.AIRPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Airport4Row
        Inherits Global.System.Data.DataRow
        
        Private tableAirport4 As Airport4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirport4 = CType(Me.Table,Airport4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport4.OACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OACI' dans la table 'Airport4' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport4.OACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport4.AIRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AIRP' dans la table 'Airport4' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport4.AIRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOACINull() As Boolean
            Return Me.IsNull(Me.tableAirport4.OACIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOACINull()
            Me(Me.tableAirport4.OACIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIRPNull() As Boolean
            Return Me.IsNull(Me.tableAirport4.AIRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIRPNull()
            Me(Me.tableAirport4.AIRPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TypeVolRow
        Inherits Global.System.Data.DataRow
        
        Private tableTypeVol As TypeVolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTypeVol = CType(Me.Table,TypeVolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeVol.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libelle' dans la table 'TypeVol' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeVol.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nature() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeVol.NatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nature' dans la table 'TypeVol' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeVol.NatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nb_Atterro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTypeVol.Nb_AtterroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Nb_Atterro' dans la table 'TypeVol' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeVol.Nb_AtterroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type_Atterro() As String
            Get
                Try 
                    Return CType(Me(Me.tableTypeVol.Type_AtterroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Type_Atterro' dans la table 'TypeVol' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTypeVol.Type_AtterroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Return CType(Me(Me.tableTypeVol.CodeColumn),Integer)
            End Get
            Set
                Me(Me.tableTypeVol.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableTypeVol.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableTypeVol.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNatureNull() As Boolean
            Return Me.IsNull(Me.tableTypeVol.NatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNatureNull()
            Me(Me.tableTypeVol.NatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNb_AtterroNull() As Boolean
            Return Me.IsNull(Me.tableTypeVol.Nb_AtterroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNb_AtterroNull()
            Me(Me.tableTypeVol.Nb_AtterroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsType_AtterroNull() As Boolean
            Return Me.IsNull(Me.tableTypeVol.Type_AtterroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetType_AtterroNull()
            Me(Me.tableTypeVol.Type_AtterroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CarnetListeRow
        Inherits Global.System.Data.DataRow
        
        Private tableCarnetListe As CarnetListeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCarnetListe = CType(Me.Table,CarnetListeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nmrcarnet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCarnetListe.nmrcarnetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nmrcarnet' dans la table 'CarnetListe' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCarnetListe.nmrcarnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnmrcarnetNull() As Boolean
            Return Me.IsNull(Me.tableCarnetListe.nmrcarnetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnmrcarnetNull()
            Me(Me.tableCarnetListe.nmrcarnetColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TattNuitRow
        Inherits Global.System.Data.DataRow
        
        Private tableTattNuit As TattNuitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTattNuit = CType(Me.Table,TattNuitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att_nuit() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTattNuit.att_nuitColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att_nuit' dans la table 'TattNuit' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTattNuit.att_nuitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isatt_nuitNull() As Boolean
            Return Me.IsNull(Me.tableTattNuit.att_nuitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setatt_nuitNull()
            Me(Me.tableTattNuit.att_nuitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TattJourRow
        Inherits Global.System.Data.DataRow
        
        Private tableTattJour As TattJourDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTattJour = CType(Me.Table,TattJourDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property att_jour() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTattJour.att_jourColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'att_jour' dans la table 'TattJour' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTattJour.att_jourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isatt_jourNull() As Boolean
            Return Me.IsNull(Me.tableTattJour.att_jourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setatt_jourNull()
            Me(Me.tableTattJour.att_jourColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Immat_LOVRow
        Inherits Global.System.Data.DataRow
        
        Private tableImmat_LOV As Immat_LOVDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImmat_LOV = CType(Me.Table,Immat_LOVDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICULE() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmat_LOV.MATRICULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICULE' dans la table 'Immat_LOV' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmat_LOV.MATRICULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property madate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableImmat_LOV.madateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'madate' dans la table 'Immat_LOV' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmat_LOV.madateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULENull() As Boolean
            Return Me.IsNull(Me.tableImmat_LOV.MATRICULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULENull()
            Me(Me.tableImmat_LOV.MATRICULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmadateNull() As Boolean
            Return Me.IsNull(Me.tableImmat_LOV.madateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmadateNull()
            Me(Me.tableImmat_LOV.madateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Pagecdv1Row
        Inherits Global.System.Data.DataRow
        
        Private tablePagecdv1 As Pagecdv1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePagecdv1 = CType(Me.Table,Pagecdv1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Double
            Get
                Return CType(Me(Me.tablePagecdv1.P_AGEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv1.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIGNE() As Double
            Get
                Return CType(Me(Me.tablePagecdv1.LIGNEColumn),Double)
            End Get
            Set
                Me(Me.tablePagecdv1.LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.D_ATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D_ATE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.D_ATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASSE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.CLASSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.CLASSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICULE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MATRICULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICULE' dans la table 'Pagecdv1' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MATRICULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FONCTION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.FONCTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'FONCTION' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.FONCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSTRUCTEUR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.INSTRUCTEURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'INSTRUCTEUR' dans la table 'Pagecdv1' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.INSTRUCTEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NATURE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.NATUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NATURE' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.NATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQJ() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.EQJColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQJ' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.EQJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EQN() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.EQNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'EQN' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.EQNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.JDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.JDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.JSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'JSOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.JSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.NDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.NDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NSOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.NSOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NSOLO' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.NSOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJCBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MJCP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MJCPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MJCP' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MJCPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNDC() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNDCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNDC' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNDCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MNCB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePagecdv1.MNCBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MNCB' dans la table 'Pagecdv1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePagecdv1.MNCBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
