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
    Public Class Temps_par_ClasseTableAdapter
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
            tableMapping.DataSetTable = "Temps_par_Classe"
            tableMapping.ColumnMappings.Add("CLASSE", "CLASSE")
            tableMapping.ColumnMappings.Add("att", "att")
            tableMapping.ColumnMappings.Add("ifr", "ifr")
            tableMapping.ColumnMappings.Add("cout", "cout")
            tableMapping.ColumnMappings.Add("thjdc", "thjdc")
            tableMapping.ColumnMappings.Add("tmjdc", "tmjdc")
            tableMapping.ColumnMappings.Add("thndc", "thndc")
            tableMapping.ColumnMappings.Add("tmndc", "tmndc")
            tableMapping.ColumnMappings.Add("thJSOLO", "thJSOLO")
            tableMapping.ColumnMappings.Add("tmJSOLO", "tmJSOLO")
            tableMapping.ColumnMappings.Add("thNSOLO", "thNSOLO")
            tableMapping.ColumnMappings.Add("tmNSOLO", "tmNSOLO")
            tableMapping.ColumnMappings.Add("thEQJ", "thEQJ")
            tableMapping.ColumnMappings.Add("tmEQJ", "tmEQJ")
            tableMapping.ColumnMappings.Add("thEQN", "thEQN")
            tableMapping.ColumnMappings.Add("tmEQN", "tmEQN")
            tableMapping.ColumnMappings.Add("thMJDC", "thMJDC")
            tableMapping.ColumnMappings.Add("tmMJDC", "tmMJDC")
            tableMapping.ColumnMappings.Add("thMNDC", "thMNDC")
            tableMapping.ColumnMappings.Add("tmMNDC", "tmMNDC")
            tableMapping.ColumnMappings.Add("thMJCB", "thMJCB")
            tableMapping.ColumnMappings.Add("tmMJCB", "tmMJCB")
            tableMapping.ColumnMappings.Add("thMNCB", "thMNCB")
            tableMapping.ColumnMappings.Add("tmMNCB", "tmMNCB")
            tableMapping.ColumnMappings.Add("thMJCP", "thMJCP")
            tableMapping.ColumnMappings.Add("tmMJCP", "tmMJCP")
            tableMapping.ColumnMappings.Add("thMNCP", "thMNCP")
            tableMapping.ColumnMappings.Add("tmMNCP", "tmMNCP")
            tableMapping.ColumnMappings.Add("thINSDC", "thINSDC")
            tableMapping.ColumnMappings.Add("tmINSDC", "tmINSDC")
            tableMapping.ColumnMappings.Add("thINSSOLO", "thINSSOLO")
            tableMapping.ColumnMappings.Add("tmINSSOLO", "tmINSSOLO")
            tableMapping.ColumnMappings.Add("thSIMU", "thSIMU")
            tableMapping.ColumnMappings.Add("tmSIMU", "tmSIMU")
            tableMapping.ColumnMappings.Add("thITT", "thITT")
            tableMapping.ColumnMappings.Add("tmITT", "tmITT")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.MissingSchemaAction = Global.System.Data.MissingSchemaAction.Add
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Carnet_Bleu.My.MySettings.Default.Carnet_de_volConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        CLASSE, SUM(iif(isnull(ATTERRO), 0, ATTERRO)) AS att, SUM(iif(isnull(Pagecdv.IFR), 0, Pagecdv.IFR)) AS ifr, SUM(iif(isnull(Pagecdv.COUT), 0, Pagecdv.COUT)) AS cout," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(JDC), 0, JDC))) AS thjdc, SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) AS tmjdc," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(NDC), 0, NDC))) AS thndc, SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) AS tmndc," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(JSOLO), 0, JSOLO))) AS thJSOLO, SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) AS tmJSOLO," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(NSOLO), 0, NSOLO))) AS thNSOLO, SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) AS tmNSOLO," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(EQJ), 0, EQJ))) AS thEQJ, SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) AS tmEQJ," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(EQN), 0, EQN))) AS thEQN, SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) AS tmEQN," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MJDC), 0, MJDC))) AS thMJDC, SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) AS tmMJDC," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MNDC), 0, MNDC))) AS thMNDC, SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) AS tmMNDC," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MJCB), 0, MJCB))) AS thMJCB, SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) AS tmMJCB," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MNCB), 0, MNCB))) AS thMNCB, SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) AS tmMNCB," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MJCP), 0, MJCP))) AS thMJCP, SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) AS tmMJCP," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(MNCP), 0, MNCP))) AS thMNCP, SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) AS tmMNCP," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(INSDC), 0, INSDC))) AS thINSDC, SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) AS tmINSDC," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(INSSOLO), 0, INSSOLO))) AS thINSSOLO, SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) AS tmINSSOLO," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(SIMU), 0, SIMU))) AS thSIMU, SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) AS tmSIMU," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         SUM(fix(iif(isnull(ITT), 0, ITT))) AS thITT, SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) AS tmITT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (D_ATE >= ?) AND (D_ATE <= ?) AND (CLASSE = ?)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "GROUP BY CLASSE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CLASSE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CLASSE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        SUM(fix(iif(isnull(ITT), 0, ITT))) AS nbh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (D_ATE >= ?) AND (D_ATE <= ?) AND (CLASSE = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CLASSE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CLASSE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) AS nbm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (D_ATE >= ?) AND (D_ATE <= ?) AND (CLASSE = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("D_ATE1", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_ATE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("CLASSE", Global.System.Data.OleDb.OleDbType.WChar, 1, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "CLASSE", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Carnet_de_volDataSet.Temps_par_ClasseDataTable, ByVal D_ATE As Global.System.Nullable(Of Date), ByVal D_ATE1 As Global.System.Nullable(Of Date), ByVal CLASSE As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (D_ATE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D_ATE.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D_ATE1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D_ATE1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CLASSE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CLASSE,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetHeureIns(ByVal D_ATE As Global.System.Nullable(Of Date), ByVal D_ATE1 As Global.System.Nullable(Of Date), ByVal CLASSE As String) As Carnet_de_volDataSet.Temps_par_ClasseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (D_ATE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D_ATE.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D_ATE1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D_ATE1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CLASSE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CLASSE,String)
            End If
            Dim dataTable As Carnet_de_volDataSet.Temps_par_ClasseDataTable = New Carnet_de_volDataSet.Temps_par_ClasseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetMnIns(ByVal D_ATE As Global.System.Nullable(Of Date), ByVal D_ATE1 As Global.System.Nullable(Of Date), ByVal CLASSE As String) As Carnet_de_volDataSet.Temps_par_ClasseDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (D_ATE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D_ATE.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D_ATE1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D_ATE1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CLASSE Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CLASSE,String)
            End If
            Dim dataTable As Carnet_de_volDataSet.Temps_par_ClasseDataTable = New Carnet_de_volDataSet.Temps_par_ClasseDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
