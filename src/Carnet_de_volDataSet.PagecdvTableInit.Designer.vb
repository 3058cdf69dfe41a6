Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PagecdvDataTable
        Inherits Global.System.Data.TypedTableBase(Of PagecdvRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PagecdvRow
            Get
                Return CType(Me.Rows(index),PagecdvRow)
            End Get
        End Property
        
        Public Event PagecdvRowChanging As PagecdvRowChangeEventHandler
        
        Public Event PagecdvRowChanged As PagecdvRowChangeEventHandler
        
        Public Event PagecdvRowDeleting As PagecdvRowChangeEventHandler
        
        Public Event PagecdvRowDeleted As PagecdvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPagecdvRow(ByVal row As PagecdvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPagecdvRow( _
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
                    ByVal ADACB As String) As PagecdvRow
            Dim rowPagecdvRow As PagecdvRow = CType(Me.NewRow,PagecdvRow)
            Dim columnValuesArray() As Object = New Object() {P_AGE, LIGNE, D_ATE, T_YPE, CLASSE, MATRICULE, FONCTION, INSTRUCTEUR, NATURE, EQJ, EQN, JDC, JSOLO, NDC, NSOLO, MJDC, MJCB, MJCP, MNDC, MNCB, MNCP, INSDC, INSSOLO, SIMU, ITT, JDCtxt, JSOLOtxt, EQJtxt, EQNtxt, NDCtxt, NSOLOtxt, MJDCtxt, MJCBtxt, MJCPtxt, MNDCtxt, MNCBtxt, MNCPtxt, INSDCtxt, INSSOLOtxt, SIMUtxt, ITTtxt, IFR, ATTERRO, COUT, OBS, TEQJ, TEQN, TJ_DC, TJ_SOLO, TN_DC, TN_SOLO, TMJ_DC, TMJ_CB, TMJ_CP, TMN_DC, TMN_CB, TMN_CP, TINSDC, TINSSOLO, TSIMU, TITT, TIFR, T_ATT, T_COUT, T_VOL, CLOTURE, ELEVE, OBSERVATIONS, CLUB, TYPEATT, NMRCARNET, ADDCB, ADACB}
            rowPagecdvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPagecdvRow)
            Return rowPagecdvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByP_AGELIGNENMRCARNET(ByVal P_AGE As Double, ByVal LIGNE As Double, ByVal NMRCARNET As Integer) As PagecdvRow
            Return CType(Me.Rows.Find(New Object() {P_AGE, LIGNE, NMRCARNET}),PagecdvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PagecdvDataTable = CType(MyBase.Clone,PagecdvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PagecdvDataTable()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_AGE = New Global.System.Data.DataColumn("P_AGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_AGE)
            Me.columnLIGNE = New Global.System.Data.DataColumn("LIGNE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIGNE)
            Me.columnD_ATE = New Global.System.Data.DataColumn("D_ATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ATE)
            Me.columnT_YPE = New Global.System.Data.DataColumn("T_YPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_YPE)
            Me.columnCLASSE = New Global.System.Data.DataColumn("CLASSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASSE)
            Me.columnMATRICULE = New Global.System.Data.DataColumn("MATRICULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRICULE)
            Me.columnFONCTION = New Global.System.Data.DataColumn("FONCTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFONCTION)
            Me.columnINSTRUCTEUR = New Global.System.Data.DataColumn("INSTRUCTEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSTRUCTEUR)
            Me.columnNATURE = New Global.System.Data.DataColumn("NATURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNATURE)
            Me.columnEQJ = New Global.System.Data.DataColumn("EQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQJ)
            Me.columnEQN = New Global.System.Data.DataColumn("EQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQN)
            Me.columnJDC = New Global.System.Data.DataColumn("JDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJDC)
            Me.columnJSOLO = New Global.System.Data.DataColumn("JSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJSOLO)
            Me.columnNDC = New Global.System.Data.DataColumn("NDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDC)
            Me.columnNSOLO = New Global.System.Data.DataColumn("NSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSOLO)
            Me.columnMJDC = New Global.System.Data.DataColumn("MJDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJDC)
            Me.columnMJCB = New Global.System.Data.DataColumn("MJCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCB)
            Me.columnMJCP = New Global.System.Data.DataColumn("MJCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCP)
            Me.columnMNDC = New Global.System.Data.DataColumn("MNDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNDC)
            Me.columnMNCB = New Global.System.Data.DataColumn("MNCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCB)
            Me.columnMNCP = New Global.System.Data.DataColumn("MNCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCP)
            Me.columnINSDC = New Global.System.Data.DataColumn("INSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSDC)
            Me.columnINSSOLO = New Global.System.Data.DataColumn("INSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSSOLO)
            Me.columnSIMU = New Global.System.Data.DataColumn("SIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMU)
            Me.columnITT = New Global.System.Data.DataColumn("ITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITT)
            Me.columnJDCtxt = New Global.System.Data.DataColumn("JDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJDCtxt)
            Me.columnJSOLOtxt = New Global.System.Data.DataColumn("JSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJSOLOtxt)
            Me.columnEQJtxt = New Global.System.Data.DataColumn("EQJtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQJtxt)
            Me.columnEQNtxt = New Global.System.Data.DataColumn("EQNtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQNtxt)
            Me.columnNDCtxt = New Global.System.Data.DataColumn("NDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDCtxt)
            Me.columnNSOLOtxt = New Global.System.Data.DataColumn("NSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSOLOtxt)
            Me.columnMJDCtxt = New Global.System.Data.DataColumn("MJDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJDCtxt)
            Me.columnMJCBtxt = New Global.System.Data.DataColumn("MJCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCBtxt)
            Me.columnMJCPtxt = New Global.System.Data.DataColumn("MJCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCPtxt)
            Me.columnMNDCtxt = New Global.System.Data.DataColumn("MNDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNDCtxt)
            Me.columnMNCBtxt = New Global.System.Data.DataColumn("MNCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCBtxt)
            Me.columnMNCPtxt = New Global.System.Data.DataColumn("MNCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCPtxt)
            Me.columnINSDCtxt = New Global.System.Data.DataColumn("INSDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSDCtxt)
            Me.columnINSSOLOtxt = New Global.System.Data.DataColumn("INSSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSSOLOtxt)
            Me.columnSIMUtxt = New Global.System.Data.DataColumn("SIMUtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMUtxt)
            Me.columnITTtxt = New Global.System.Data.DataColumn("ITTtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITTtxt)
            Me.columnIFR = New Global.System.Data.DataColumn("IFR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFR)
            Me.columnATTERRO = New Global.System.Data.DataColumn("ATTERRO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTERRO)
            Me.columnCOUT = New Global.System.Data.DataColumn("COUT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUT)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnTEQJ = New Global.System.Data.DataColumn("TEQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEQJ)
            Me.columnTEQN = New Global.System.Data.DataColumn("TEQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEQN)
            Me.columnTJ_DC = New Global.System.Data.DataColumn("TJ_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTJ_DC)
            Me.columnTJ_SOLO = New Global.System.Data.DataColumn("TJ_SOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTJ_SOLO)
            Me.columnTN_DC = New Global.System.Data.DataColumn("TN_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTN_DC)
            Me.columnTN_SOLO = New Global.System.Data.DataColumn("TN_SOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTN_SOLO)
            Me.columnTMJ_DC = New Global.System.Data.DataColumn("TMJ_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_DC)
            Me.columnTMJ_CB = New Global.System.Data.DataColumn("TMJ_CB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_CB)
            Me.columnTMJ_CP = New Global.System.Data.DataColumn("TMJ_CP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_CP)
            Me.columnTMN_DC = New Global.System.Data.DataColumn("TMN_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_DC)
            Me.columnTMN_CB = New Global.System.Data.DataColumn("TMN_CB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_CB)
            Me.columnTMN_CP = New Global.System.Data.DataColumn("TMN_CP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_CP)
            Me.columnTINSDC = New Global.System.Data.DataColumn("TINSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTINSDC)
            Me.columnTINSSOLO = New Global.System.Data.DataColumn("TINSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTINSSOLO)
            Me.columnTSIMU = New Global.System.Data.DataColumn("TSIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSIMU)
            Me.columnTITT = New Global.System.Data.DataColumn("TITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITT)
            Me.columnTIFR = New Global.System.Data.DataColumn("TIFR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIFR)
            Me.columnT_ATT = New Global.System.Data.DataColumn("T_ATT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_ATT)
            Me.columnT_COUT = New Global.System.Data.DataColumn("T_COUT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_COUT)
            Me.columnT_VOL = New Global.System.Data.DataColumn("T_VOL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_VOL)
            Me.columnCLOTURE = New Global.System.Data.DataColumn("CLOTURE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOTURE)
            Me.columnELEVE = New Global.System.Data.DataColumn("ELEVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELEVE)
            Me.columnOBSERVATIONS = New Global.System.Data.DataColumn("OBSERVATIONS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVATIONS)
            Me.columnCLUB = New Global.System.Data.DataColumn("CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB)
            Me.columnTYPEATT = New Global.System.Data.DataColumn("TYPEATT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPEATT)
            Me.columnNMRCARNET = New Global.System.Data.DataColumn("NMRCARNET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMRCARNET)
            Me.columnADDCB = New Global.System.Data.DataColumn("ADDCB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDCB)
            Me.columnADACB = New Global.System.Data.DataColumn("ADACB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADACB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PagecdvKey1", New Global.System.Data.DataColumn() {Me.columnP_AGE, Me.columnLIGNE, Me.columnNMRCARNET}, true))
            Me.columnP_AGE.AllowDBNull = false
            Me.columnLIGNE.AllowDBNull = false
            Me.columnT_YPE.MaxLength = 12
            Me.columnCLASSE.MaxLength = 1
            Me.columnMATRICULE.MaxLength = 6
            Me.columnFONCTION.MaxLength = 2
            Me.columnINSTRUCTEUR.MaxLength = 35
            Me.columnNATURE.MaxLength = 60
            Me.columnJDCtxt.MaxLength = 6
            Me.columnJSOLOtxt.MaxLength = 6
            Me.columnEQJtxt.MaxLength = 6
            Me.columnEQNtxt.MaxLength = 6
            Me.columnNDCtxt.MaxLength = 6
            Me.columnNSOLOtxt.MaxLength = 6
            Me.columnMJDCtxt.MaxLength = 6
            Me.columnMJCBtxt.MaxLength = 6
            Me.columnMJCPtxt.MaxLength = 6
            Me.columnMNDCtxt.MaxLength = 6
            Me.columnMNCBtxt.MaxLength = 6
            Me.columnMNCPtxt.MaxLength = 6
            Me.columnINSDCtxt.MaxLength = 6
            Me.columnINSSOLOtxt.MaxLength = 6
            Me.columnSIMUtxt.MaxLength = 6
            Me.columnITTtxt.MaxLength = 6
            Me.columnOBS.MaxLength = 536870910
            Me.columnELEVE.MaxLength = 12
            Me.columnOBSERVATIONS.MaxLength = 70
            Me.columnCLUB.MaxLength = 20
            Me.columnTYPEATT.MaxLength = 20
            Me.columnNMRCARNET.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPagecdvRow() As PagecdvRow
            Return CType(Me.NewRow,PagecdvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PagecdvRow(builder)
        End Function
        
    End Class
    
End Class
