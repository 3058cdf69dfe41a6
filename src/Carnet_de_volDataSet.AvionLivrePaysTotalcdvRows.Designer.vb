Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class avionRow
        Inherits Global.System.Data.DataRow
        
        Private tableavion As avionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SIMULATEUR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableavion.SIMULATEURColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SIMULATEUR' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.SIMULATEURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VISIBLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableavion.VISIBLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'VISIBLE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.VISIBLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMATRICULNull() As Boolean
            Return Me.IsNull(Me.tableavion.MATRICULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMATRICULNull()
            Me(Me.tableavion.MATRICULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_YPENull() As Boolean
            Return Me.IsNull(Me.tableavion.T_YPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_YPENull()
            Me(Me.tableavion.T_YPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLAIRNull() As Boolean
            Return Me.IsNull(Me.tableavion.CLAIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLAIRNull()
            Me(Me.tableavion.CLAIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLASSENull() As Boolean
            Return Me.IsNull(Me.tableavion.CLASSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLASSENull()
            Me(Me.tableavion.CLASSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEURE_DCNull() As Boolean
            Return Me.IsNull(Me.tableavion.HEURE_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEURE_DCNull()
            Me(Me.tableavion.HEURE_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHEURE_SOLONull() As Boolean
            Return Me.IsNull(Me.tableavion.HEURE_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHEURE_SOLONull()
            Me(Me.tableavion.HEURE_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBNull() As Boolean
            Return Me.IsNull(Me.tableavion.CLUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBNull()
            Me(Me.tableavion.CLUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMULATEURNull() As Boolean
            Return Me.IsNull(Me.tableavion.SIMULATEURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMULATEURNull()
            Me(Me.tableavion.SIMULATEURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVISIBLENull() As Boolean
            Return Me.IsNull(Me.tableavion.VISIBLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVISIBLENull()
            Me(Me.tableavion.VISIBLEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LivreRow
        Inherits Global.System.Data.DataRow
        
        Private tableLivre As LivreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLivre = CType(Me.Table,LivreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableLivre.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableLivre.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLivre.P_AGEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_AGE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIGNE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLivre.LIGNEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'LIGNE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.LIGNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_ATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.D_ATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'D_ATE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.D_ATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NATURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.NATUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NATURE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.NATUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLivre.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'DEBIT' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.CREDITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CREDIT' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOLDE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLivre.SOLDEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SOLDE' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.SOLDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REF() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.REFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'REF' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.REFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REGUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.REGULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'REGUL' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.REGULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMRCARNET() As String
            Get
                Try 
                    Return CType(Me(Me.tableLivre.NMRCARNETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'NMRCARNET' dans la table 'Livre' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLivre.NMRCARNETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_AGENull() As Boolean
            Return Me.IsNull(Me.tableLivre.P_AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_AGENull()
            Me(Me.tableLivre.P_AGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIGNENull() As Boolean
            Return Me.IsNull(Me.tableLivre.LIGNEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIGNENull()
            Me(Me.tableLivre.LIGNEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_ATENull() As Boolean
            Return Me.IsNull(Me.tableLivre.D_ATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_ATENull()
            Me(Me.tableLivre.D_ATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNATURENull() As Boolean
            Return Me.IsNull(Me.tableLivre.NATUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNATURENull()
            Me(Me.tableLivre.NATUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableLivre.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableLivre.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableLivre.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableLivre.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOLDENull() As Boolean
            Return Me.IsNull(Me.tableLivre.SOLDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOLDENull()
            Me(Me.tableLivre.SOLDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREFNull() As Boolean
            Return Me.IsNull(Me.tableLivre.REFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREFNull()
            Me(Me.tableLivre.REFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGULNull() As Boolean
            Return Me.IsNull(Me.tableLivre.REGULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGULNull()
            Me(Me.tableLivre.REGULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNMRCARNETNull() As Boolean
            Return Me.IsNull(Me.tableLivre.NMRCARNETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNMRCARNETNull()
            Me(Me.tableLivre.NMRCARNETColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PaysRow
        Inherits Global.System.Data.DataRow
        
        Private tablePays As PaysDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePays = CType(Me.Table,PaysDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lb_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePays.lb_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'lb_FR' dans la table 'Pays' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePays.lb_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tablePays.CodeColumn),String)
            End Get
            Set
                Me(Me.tablePays.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lb_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePays.lb_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'lb_EN' dans la table 'Pays' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePays.lb_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islb_FRNull() As Boolean
            Return Me.IsNull(Me.tablePays.lb_FRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlb_FRNull()
            Me(Me.tablePays.lb_FRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islb_ENNull() As Boolean
            Return Me.IsNull(Me.tablePays.lb_ENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlb_ENNull()
            Me(Me.tablePays.lb_ENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAirportRows() As AirportRow()
            If (Me.Table.ChildRelations("Pays_Airport") Is Nothing) Then
                Return New AirportRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Pays_Airport")),AirportRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TotalcdvRow
        Inherits Global.System.Data.DataRow
        
        Private tableTotalcdv As TotalcdvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTotalcdv = CType(Me.Table,TotalcdvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SEQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQJtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SEQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SEQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQNtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SEQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJDCtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SJSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJSOLOtxt' dans la table 'Totalcdv' est DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SJSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNDCtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SNSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNSOLOtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SNSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJDCtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMJCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCBtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMJCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMJCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMJCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMJCPtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMJCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNDCtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCBtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMNCBtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCBtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMNCBtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMNCPtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SMNCPtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SMNCPtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SMNCPtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SINSDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSDCtxt' dans la table 'Totalcdv' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SINSDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SINSSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTotalcdv.SINSSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SINSSOLOtxt' dans la table 'Totalcdv' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTotalcdv.SINSSOLOtxtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
