Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Pagecdv1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Pagecdv1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pagecdv1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property P_AGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_AGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LIGNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLIGNE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_ATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_ATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_YPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_YPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLASSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASSE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MATRICULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRICULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FONCTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFONCTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSTRUCTEURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTRUCTEUR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NATUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNATURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQJtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQJtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EQNtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEQNtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MJCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MNCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INSSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIMUtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIMUtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITTtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnITTtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTERROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTERRO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TEQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TJ_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTJ_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TJ_SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTJ_SOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TN_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTN_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TN_SOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTN_SOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_CBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_CB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMJ_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMJ_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_DCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_DC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_CBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_CB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMN_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMN_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TINSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TSIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_ATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_ATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_COUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_COUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_VOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_VOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ELEVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELEVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OBSERVATIONSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOBSERVATIONS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLUBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLUB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPEATTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPEATT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NMRCARNETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMRCARNET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADACBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADACB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Pagecdv1Row
            Get
                Return CType(Me.Rows(index),Pagecdv1Row)
            End Get
        End Property
        
        Public Event Pagecdv1RowChanging As Pagecdv1RowChangeEventHandler
        
        Public Event Pagecdv1RowChanged As Pagecdv1RowChangeEventHandler
        
        Public Event Pagecdv1RowDeleting As Pagecdv1RowChangeEventHandler
        
        Public Event Pagecdv1RowDeleted As Pagecdv1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPagecdv1Row(ByVal row As Pagecdv1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPagecdv1Row( _
                    ByVal P_AGE As Double,  _
                    ByVal LIGNE As Double,  _
                    ByVal D_ATE As Date,  _
                    ByVal T_YPE As String,  _
                    ByVal CLASSE As String,  _
                    ByVal MATRICULE As String,  _
                    ByVal FONCTION As String,  _
                    ByVal INSTRUCTEUR As String,  _
                    ByVal NATURE As String,  _
                    ByVal EQJ As Double,  _
                    ByVal EQN As Double,  _
                    ByVal JDC As Double,  _
                    ByVal JSOLO As Double,  _
                    ByVal NDC As Double,  _
                    ByVal NSOLO As Double,  _
                    ByVal MJDC As Double,  _
                    ByVal MJCB As Double,  _
                    ByVal MJCP As Double,  _
                    ByVal MNDC As Double,  _
                    ByVal MNCB As Double,  _
                    ByVal MNCP As Double,  _
                    ByVal INSDC As Double,  _
                    ByVal INSSOLO As Double,  _
                    ByVal SIMU As Double,  _
                    ByVal ITT As Double,  _
                    ByVal JDCtxt As String,  _
                    ByVal JSOLOtxt As String,  _
                    ByVal EQJtxt As String,  _
                    ByVal EQNtxt As String,  _
                    ByVal NDCtxt As String,  _
                    ByVal NSOLOtxt As String,  _
                    ByVal MJDCtxt As String,  _
                    ByVal MJCBtxt As String,  _
                    ByVal MJCPtxt As String,  _
                    ByVal MNDCtxt As String,  _
                    ByVal MNCBtxt As String,  _
                    ByVal MNCPtxt As String,  _
                    ByVal INSDCtxt As String,  _
                    ByVal INSSOLOtxt As String,  _
                    ByVal SIMUtxt As String,  _
                    ByVal ITTtxt As String,  _
                    ByVal IFR As Double,  _
                    ByVal ATTERRO As Double,  _
                    ByVal COUT As Double,  _
                    ByVal OBS As String,  _
                    ByVal TEQJ As Double,  _
                    ByVal TEQN As Double,  _
                    ByVal TJ_DC As Double,  _
                    ByVal TJ_SOLO As Double,  _
                    ByVal TN_DC As Double,  _
                    ByVal TN_SOLO As Double,  _
                    ByVal TMJ_DC As Double,  _
                    ByVal TMJ_CB As Double,  _
                    ByVal TMJ_CP As Double,  _
                    ByVal TMN_DC As Double,  _
                    ByVal TMN_CB As Double,  _
                    ByVal TMN_CP As Double,  _
                    ByVal TINSDC As Double,  _
                    ByVal TINSSOLO As Double,  _
                    ByVal TSIMU As Double,  _
                    ByVal TITT As Double,  _
                    ByVal TIFR As Integer,  _
                    ByVal T_ATT As Integer,  _
                    ByVal T_COUT As Double,  _
                    ByVal T_VOL As Integer,  _
                    ByVal CLOTURE As Boolean,  _
                    ByVal ELEVE As String,  _
                    ByVal OBSERVATIONS As String,  _
                    ByVal CLUB As String,  _
                    ByVal TYPEATT As String,  _
                    ByVal NMRCARNET As Integer,  _
                    ByVal ADDCB As String,  _
                    ByVal ADACB As String) As Pagecdv1Row
            Dim rowPagecdv1Row As Pagecdv1Row = CType(Me.NewRow,Pagecdv1Row)
            Dim columnValuesArray() As Object = New Object() {P_AGE, LIGNE, D_ATE, T_YPE, CLASSE, MATRICULE, FONCTION, INSTRUCTEUR, NATURE, EQJ, EQN, JDC, JSOLO, NDC, NSOLO, MJDC, MJCB, MJCP, MNDC, MNCB, MNCP, INSDC, INSSOLO, SIMU, ITT, JDCtxt, JSOLOtxt, EQJtxt, EQNtxt, NDCtxt, NSOLOtxt, MJDCtxt, MJCBtxt, MJCPtxt, MNDCtxt, MNCBtxt, MNCPtxt, INSDCtxt, INSSOLOtxt, SIMUtxt, ITTtxt, IFR, ATTERRO, COUT, OBS, TEQJ, TEQN, TJ_DC, TJ_SOLO, TN_DC, TN_SOLO, TMJ_DC, TMJ_CB, TMJ_CP, TMN_DC, TMN_CB, TMN_CP, TINSDC, TINSSOLO, TSIMU, TITT, TIFR, T_ATT, T_COUT, T_VOL, CLOTURE, ELEVE, OBSERVATIONS, CLUB, TYPEATT, NMRCARNET, ADDCB, ADACB}
            rowPagecdv1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPagecdv1Row)
            Return rowPagecdv1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByP_AGELIGNENMRCARNET(ByVal P_AGE As Double, ByVal LIGNE As Double, ByVal NMRCARNET As Integer) As Pagecdv1Row
            Return CType(Me.Rows.Find(New Object() {P_AGE, LIGNE, NMRCARNET}),Pagecdv1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Pagecdv1DataTable = CType(MyBase.Clone,Pagecdv1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Pagecdv1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnP_AGE = MyBase.Columns("P_AGE")
            Me.columnLIGNE = MyBase.Columns("LIGNE")
            Me.columnD_ATE = MyBase.Columns("D_ATE")
            Me.columnT_YPE = MyBase.Columns("T_YPE")
            Me.columnCLASSE = MyBase.Columns("CLASSE")
            Me.columnMATRICULE = MyBase.Columns("MATRICULE")
            Me.columnFONCTION = MyBase.Columns("FONCTION")
            Me.columnINSTRUCTEUR = MyBase.Columns("INSTRUCTEUR")
            Me.columnNATURE = MyBase.Columns("NATURE")
            Me.columnEQJ = MyBase.Columns("EQJ")
            Me.columnEQN = MyBase.Columns("EQN")
            Me.columnJDC = MyBase.Columns("JDC")
            Me.columnJSOLO = MyBase.Columns("JSOLO")
            Me.columnNDC = MyBase.Columns("NDC")
            Me.columnNSOLO = MyBase.Columns("NSOLO")
            Me.columnMJDC = MyBase.Columns("MJDC")
            Me.columnMJCB = MyBase.Columns("MJCB")
            Me.columnMJCP = MyBase.Columns("MJCP")
            Me.columnMNDC = MyBase.Columns("MNDC")
            Me.columnMNCB = MyBase.Columns("MNCB")
            Me.columnMNCP = MyBase.Columns("MNCP")
            Me.columnINSDC = MyBase.Columns("INSDC")
            Me.columnINSSOLO = MyBase.Columns("INSSOLO")
            Me.columnSIMU = MyBase.Columns("SIMU")
            Me.columnITT = MyBase.Columns("ITT")
            Me.columnJDCtxt = MyBase.Columns("JDCtxt")
            Me.columnJSOLOtxt = MyBase.Columns("JSOLOtxt")
            Me.columnEQJtxt = MyBase.Columns("EQJtxt")
            Me.columnEQNtxt = MyBase.Columns("EQNtxt")
            Me.columnNDCtxt = MyBase.Columns("NDCtxt")
            Me.columnNSOLOtxt = MyBase.Columns("NSOLOtxt")
            Me.columnMJDCtxt = MyBase.Columns("MJDCtxt")
            Me.columnMJCBtxt = MyBase.Columns("MJCBtxt")
            Me.columnMJCPtxt = MyBase.Columns("MJCPtxt")
            Me.columnMNDCtxt = MyBase.Columns("MNDCtxt")
            Me.columnMNCBtxt = MyBase.Columns("MNCBtxt")
            Me.columnMNCPtxt = MyBase.Columns("MNCPtxt")
            Me.columnINSDCtxt = MyBase.Columns("INSDCtxt")
            Me.columnINSSOLOtxt = MyBase.Columns("INSSOLOtxt")
            Me.columnSIMUtxt = MyBase.Columns("SIMUtxt")
            Me.columnITTtxt = MyBase.Columns("ITTtxt")
            Me.columnIFR = MyBase.Columns("IFR")
            Me.columnATTERRO = MyBase.Columns("ATTERRO")
            Me.columnCOUT = MyBase.Columns("COUT")
            Me.columnOBS = MyBase.Columns("OBS")
            Me.columnTEQJ = MyBase.Columns("TEQJ")
            Me.columnTEQN = MyBase.Columns("TEQN")
            Me.columnTJ_DC = MyBase.Columns("TJ_DC")
            Me.columnTJ_SOLO = MyBase.Columns("TJ_SOLO")
            Me.columnTN_DC = MyBase.Columns("TN_DC")
            Me.columnTN_SOLO = MyBase.Columns("TN_SOLO")
            Me.columnTMJ_DC = MyBase.Columns("TMJ_DC")
            Me.columnTMJ_CB = MyBase.Columns("TMJ_CB")
            Me.columnTMJ_CP = MyBase.Columns("TMJ_CP")
            Me.columnTMN_DC = MyBase.Columns("TMN_DC")
            Me.columnTMN_CB = MyBase.Columns("TMN_CB")
            Me.columnTMN_CP = MyBase.Columns("TMN_CP")
            Me.columnTINSDC = MyBase.Columns("TINSDC")
            Me.columnTINSSOLO = MyBase.Columns("TINSSOLO")
            Me.columnTSIMU = MyBase.Columns("TSIMU")
            Me.columnTITT = MyBase.Columns("TITT")
            Me.columnTIFR = MyBase.Columns("TIFR")
            Me.columnT_ATT = MyBase.Columns("T_ATT")
            Me.columnT_COUT = MyBase.Columns("T_COUT")
            Me.columnT_VOL = MyBase.Columns("T_VOL")
            Me.columnCLOTURE = MyBase.Columns("CLOTURE")
            Me.columnELEVE = MyBase.Columns("ELEVE")
            Me.columnOBSERVATIONS = MyBase.Columns("OBSERVATIONS")
            Me.columnCLUB = MyBase.Columns("CLUB")
            Me.columnTYPEATT = MyBase.Columns("TYPEATT")
            Me.columnNMRCARNET = MyBase.Columns("NMRCARNET")
            Me.columnADDCB = MyBase.Columns("ADDCB")
            Me.columnADACB = MyBase.Columns("ADACB")
        End Sub
        
    End Class
    
End Class
