Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PagecdvRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQJtxtNull()
            Me(Me.tablePagecdv.EQJtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEQNtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.EQNtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEQNtxtNull()
            Me(Me.tablePagecdv.EQNtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNDCtxtNull()
            Me(Me.tablePagecdv.NDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.NSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNSOLOtxtNull()
            Me(Me.tablePagecdv.NSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJDCtxtNull()
            Me(Me.tablePagecdv.MJDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCBtxtNull()
            Me(Me.tablePagecdv.MJCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMJCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MJCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMJCPtxtNull()
            Me(Me.tablePagecdv.MJCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNDCtxtNull()
            Me(Me.tablePagecdv.MNDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCBtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCBtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCBtxtNull()
            Me(Me.tablePagecdv.MNCBtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMNCPtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.MNCPtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMNCPtxtNull()
            Me(Me.tablePagecdv.MNCPtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSDCtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSDCtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSDCtxtNull()
            Me(Me.tablePagecdv.INSDCtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINSSOLOtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.INSSOLOtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINSSOLOtxtNull()
            Me(Me.tablePagecdv.INSSOLOtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSIMUtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.SIMUtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSIMUtxtNull()
            Me(Me.tablePagecdv.SIMUtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITTtxtNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ITTtxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITTtxtNull()
            Me(Me.tablePagecdv.ITTtxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIFRNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.IFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIFRNull()
            Me(Me.tablePagecdv.IFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTERRONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ATTERROColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTERRONull()
            Me(Me.tablePagecdv.ATTERROColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.COUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUTNull()
            Me(Me.tablePagecdv.COUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.OBSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSNull()
            Me(Me.tablePagecdv.OBSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEQJNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TEQJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEQJNull()
            Me(Me.tablePagecdv.TEQJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEQNNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TEQNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEQNNull()
            Me(Me.tablePagecdv.TEQNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TJ_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTJ_DCNull()
            Me(Me.tablePagecdv.TJ_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTJ_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TJ_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTJ_SOLONull()
            Me(Me.tablePagecdv.TJ_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TN_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTN_DCNull()
            Me(Me.tablePagecdv.TN_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTN_SOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TN_SOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTN_SOLONull()
            Me(Me.tablePagecdv.TN_SOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_DCNull()
            Me(Me.tablePagecdv.TMJ_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_CBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_CBNull()
            Me(Me.tablePagecdv.TMJ_CBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMJ_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMJ_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMJ_CPNull()
            Me(Me.tablePagecdv.TMJ_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_DCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_DCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_DCNull()
            Me(Me.tablePagecdv.TMN_DCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_CBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_CBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_CBNull()
            Me(Me.tablePagecdv.TMN_CBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMN_CPNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TMN_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMN_CPNull()
            Me(Me.tablePagecdv.TMN_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINSDCNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TINSDCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINSDCNull()
            Me(Me.tablePagecdv.TINSDCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTINSSOLONull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TINSSOLOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTINSSOLONull()
            Me(Me.tablePagecdv.TINSSOLOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTSIMUNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TSIMUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTSIMUNull()
            Me(Me.tablePagecdv.TSIMUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTITTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TITTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTITTNull()
            Me(Me.tablePagecdv.TITTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIFRNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TIFRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIFRNull()
            Me(Me.tablePagecdv.TIFRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_ATTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_ATTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_ATTNull()
            Me(Me.tablePagecdv.T_ATTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_COUTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_COUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_COUTNull()
            Me(Me.tablePagecdv.T_COUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT_VOLNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.T_VOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT_VOLNull()
            Me(Me.tablePagecdv.T_VOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOTURENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLOTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOTURENull()
            Me(Me.tablePagecdv.CLOTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsELEVENull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ELEVEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetELEVENull()
            Me(Me.tablePagecdv.ELEVEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOBSERVATIONSNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.OBSERVATIONSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOBSERVATIONSNull()
            Me(Me.tablePagecdv.OBSERVATIONSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLUBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.CLUBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLUBNull()
            Me(Me.tablePagecdv.CLUBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPEATTNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.TYPEATTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPEATTNull()
            Me(Me.tablePagecdv.TYPEATTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDCBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ADDCBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDCBNull()
            Me(Me.tablePagecdv.ADDCBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADACBNull() As Boolean
            Return Me.IsNull(Me.tablePagecdv.ADACBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADACBNull()
            Me(Me.tablePagecdv.ADACBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PageListeRow
        Inherits Global.System.Data.DataRow
        
        Private tablePageListe As PageListeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePageListe = CType(Me.Table,PageListeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property P_AGE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePageListe.P_AGEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'P_AGE' dans la table 'PageListe' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePageListe.P_AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsP_AGENull() As Boolean
            Return Me.IsNull(Me.tablePageListe.P_AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetP_AGENull()
            Me(Me.tablePageListe.P_AGEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Airport1Row
        Inherits Global.System.Data.DataRow
        
        Private tableAirport1 As Airport1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirport1 = CType(Me.Table,Airport1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport1.OACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OACI' dans la table 'Airport1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport1.OACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport1.AIRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AIRP' dans la table 'Airport1' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport1.AIRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOACINull() As Boolean
            Return Me.IsNull(Me.tableAirport1.OACIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOACINull()
            Me(Me.tableAirport1.OACIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIRPNull() As Boolean
            Return Me.IsNull(Me.tableAirport1.AIRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIRPNull()
            Me(Me.tableAirport1.AIRPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Airport2Row
        Inherits Global.System.Data.DataRow
        
        Private tableAirport2 As Airport2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirport2 = CType(Me.Table,Airport2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport2.OACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OACI' dans la table 'Airport2' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport2.OACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AIRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport2.AIRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'AIRP' dans la table 'Airport2' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport2.AIRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOACINull() As Boolean
            Return Me.IsNull(Me.tableAirport2.OACIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOACINull()
            Me(Me.tableAirport2.OACIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAIRPNull() As Boolean
            Return Me.IsNull(Me.tableAirport2.AIRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAIRPNull()
            Me(Me.tableAirport2.AIRPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InformationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableInformations As InformationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInformations = CType(Me.Table,InformationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQJtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SEQJtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQJtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SEQJtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQNtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SEQNtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SEQNtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SEQNtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SJDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJDCtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SJDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SJSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SJSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SJSOLOtxt' dans la table 'Informations' est D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SJSOLOtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNDCtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SNDCtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNDCtxt' dans la table 'Informations' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SNDCtxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNSOLOtxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableInformations.SNSOLOtxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'SNSOLOtxt' dans la table 'Informations' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformations.SNSOLOtxtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
