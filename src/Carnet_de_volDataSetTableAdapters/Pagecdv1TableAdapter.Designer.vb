Namespace Carnet_de_volDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Pagecdv1TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Pagecdv1"
            tableMapping.ColumnMappings.Add("P_AGE", "P_AGE")
            tableMapping.ColumnMappings.Add("LIGNE", "LIGNE")
            tableMapping.ColumnMappings.Add("D_ATE", "D_ATE")
            tableMapping.ColumnMappings.Add("T_YPE", "T_YPE")
            tableMapping.ColumnMappings.Add("CLASSE", "CLASSE")
            tableMapping.ColumnMappings.Add("MATRICULE", "MATRICULE")
            tableMapping.ColumnMappings.Add("FONCTION", "FONCTION")
            tableMapping.ColumnMappings.Add("INSTRUCTEUR", "INSTRUCTEUR")
            tableMapping.ColumnMappings.Add("NATURE", "NATURE")
            tableMapping.ColumnMappings.Add("EQJ", "EQJ")
            tableMapping.ColumnMappings.Add("EQN", "EQN")
            tableMapping.ColumnMappings.Add("JDC", "JDC")
            tableMapping.ColumnMappings.Add("JSOLO", "JSOLO")
            tableMapping.ColumnMappings.Add("NDC", "NDC")
            tableMapping.ColumnMappings.Add("NSOLO", "NSOLO")
            tableMapping.ColumnMappings.Add("MJDC", "MJDC")
            tableMapping.ColumnMappings.Add("MJCB", "MJCB")
            tableMapping.ColumnMappings.Add("MJCP", "MJCP")
            tableMapping.ColumnMappings.Add("MNDC", "MNDC")
            tableMapping.ColumnMappings.Add("MNCB", "MNCB")
            tableMapping.ColumnMappings.Add("MNCP", "MNCP")
            tableMapping.ColumnMappings.Add("INSDC", "INSDC")
            tableMapping.ColumnMappings.Add("INSSOLO", "INSSOLO")
            tableMapping.ColumnMappings.Add("SIMU", "SIMU")
            tableMapping.ColumnMappings.Add("ITT", "ITT")
            tableMapping.ColumnMappings.Add("JDCtxt", "JDCtxt")
            tableMapping.ColumnMappings.Add("JSOLOtxt", "JSOLOtxt")
            tableMapping.ColumnMappings.Add("EQJtxt", "EQJtxt")
            tableMapping.ColumnMappings.Add("EQNtxt", "EQNtxt")
            tableMapping.ColumnMappings.Add("NDCtxt", "NDCtxt")
            tableMapping.ColumnMappings.Add("NSOLOtxt", "NSOLOtxt")
            tableMapping.ColumnMappings.Add("MJDCtxt", "MJDCtxt")
            tableMapping.ColumnMappings.Add("MJCBtxt", "MJCBtxt")
            tableMapping.ColumnMappings.Add("MJCPtxt", "MJCPtxt")
            tableMapping.ColumnMappings.Add("MNDCtxt", "MNDCtxt")
            tableMapping.ColumnMappings.Add("MNCBtxt", "MNCBtxt")
            tableMapping.ColumnMappings.Add("MNCPtxt", "MNCPtxt")
            tableMapping.ColumnMappings.Add("INSDCtxt", "INSDCtxt")
            tableMapping.ColumnMappings.Add("INSSOLOtxt", "INSSOLOtxt")
            tableMapping.ColumnMappings.Add("SIMUtxt", "SIMUtxt")
            tableMapping.ColumnMappings.Add("ITTtxt", "ITTtxt")
            tableMapping.ColumnMappings.Add("IFR", "IFR")
            tableMapping.ColumnMappings.Add("ATTERRO", "ATTERRO")
            tableMapping.ColumnMappings.Add("COUT", "COUT")
            tableMapping.ColumnMappings.Add("OBS", "OBS")
            tableMapping.ColumnMappings.Add("TEQJ", "TEQJ")
            tableMapping.ColumnMappings.Add("TEQN", "TEQN")
            tableMapping.ColumnMappings.Add("TJ_DC", "TJ_DC")
            tableMapping.ColumnMappings.Add("TJ_SOLO", "TJ_SOLO")
            tableMapping.ColumnMappings.Add("TN_DC", "TN_DC")
            tableMapping.ColumnMappings.Add("TN_SOLO", "TN_SOLO")
            tableMapping.ColumnMappings.Add("TMJ_DC", "TMJ_DC")
            tableMapping.ColumnMappings.Add("TMJ_CB", "TMJ_CB")
            tableMapping.ColumnMappings.Add("TMJ_CP", "TMJ_CP")
            tableMapping.ColumnMappings.Add("TMN_DC", "TMN_DC")
            tableMapping.ColumnMappings.Add("TMN_CB", "TMN_CB")
            tableMapping.ColumnMappings.Add("TMN_CP", "TMN_CP")
            tableMapping.ColumnMappings.Add("TINSDC", "TINSDC")
            tableMapping.ColumnMappings.Add("TINSSOLO", "TINSSOLO")
            tableMapping.ColumnMappings.Add("TSIMU", "TSIMU")
            tableMapping.ColumnMappings.Add("TITT", "TITT")
            tableMapping.ColumnMappings.Add("TIFR", "TIFR")
            tableMapping.ColumnMappings.Add("T_ATT", "T_ATT")
            tableMapping.ColumnMappings.Add("T_COUT", "T_COUT")
            tableMapping.ColumnMappings.Add("T_VOL", "T_VOL")
            tableMapping.ColumnMappings.Add("CLOTURE", "CLOTURE")
            tableMapping.ColumnMappings.Add("ELEVE", "ELEVE")
            tableMapping.ColumnMappings.Add("OBSERVATIONS", "OBSERVATIONS")
            tableMapping.ColumnMappings.Add("CLUB", "CLUB")
            tableMapping.ColumnMappings.Add("TYPEATT", "TYPEATT")
            tableMapping.ColumnMappings.Add("NMRCARNET", "NMRCARNET")
            tableMapping.ColumnMappings.Add("ADDCB", "ADDCB")
            tableMapping.ColumnMappings.Add("ADACB", "ADACB")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Carnet_Bleu.My.MySettings.Default.Carnet_de_volConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        P_AGE, LIGNE, D_ATE, T_YPE, CLASSE, MATRICULE, FONCTION, INSTRUCTEUR, NATURE, EQJ, EQN, JDC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         JSOLO, NDC, NSOLO, MJDC, MJCB, MJCP, MNDC, MNCB, MNCP, INSDC, INSSOLO, SIMU, ITT, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         JDCtxt, JSOLOtxt, EQJtxt, EQNtxt, NDCtxt, NSOLOtxt, MJDCtxt, MJCBtxt, MJCPtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         MNDCtxt, MNCBtxt, MNCPtxt, INSDCtxt, INSSOLOtxt, SIMUtxt, ITTtxt, IFR, ATTERRO, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         COUT, OBS, TEQJ, TEQN, TJ_DC, TJ_SOLO, TN_DC, TN_SOLO, TMJ_DC, TMJ_CB, TMJ_CP, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         TMN_DC, TMN_CB, TMN_CP, TINSDC, TINSSOLO, TSIMU, TITT, TIFR, T_ATT, T_COUT, T_VOL, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         CLOTURE, ELEVE, OBSERVATIONS, CLUB, TYPEATT, NMRCARNET, ADDCB, ADACB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "ORDER BY NMRCARNET, P_AGE, LIGNE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Carnet_de_volDataSet.Pagecdv1DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Carnet_de_volDataSet.Pagecdv1DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Carnet_de_volDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Pagecdv1")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
