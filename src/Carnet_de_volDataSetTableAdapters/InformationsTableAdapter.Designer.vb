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
    Public Class InformationsTableAdapter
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
            tableMapping.DataSetTable = "Informations"
            tableMapping.ColumnMappings.Add("SEQJtxt", "SEQJtxt")
            tableMapping.ColumnMappings.Add("SEQNtxt", "SEQNtxt")
            tableMapping.ColumnMappings.Add("SJDCtxt", "SJDCtxt")
            tableMapping.ColumnMappings.Add("SJSOLOtxt", "SJSOLOtxt")
            tableMapping.ColumnMappings.Add("SNDCtxt", "SNDCtxt")
            tableMapping.ColumnMappings.Add("SNSOLOtxt", "SNSOLOtxt")
            tableMapping.ColumnMappings.Add("SMJDCtxt", "SMJDCtxt")
            tableMapping.ColumnMappings.Add("SMJCBtxt", "SMJCBtxt")
            tableMapping.ColumnMappings.Add("SMJCPtxt", "SMJCPtxt")
            tableMapping.ColumnMappings.Add("SMNDCtxt", "SMNDCtxt")
            tableMapping.ColumnMappings.Add("SMNCBtxt", "SMNCBtxt")
            tableMapping.ColumnMappings.Add("SMNCPtxt", "SMNCPtxt")
            tableMapping.ColumnMappings.Add("SINSDCtxt", "SINSDCtxt")
            tableMapping.ColumnMappings.Add("SINSSOLOtxt", "SINSSOLOtxt")
            tableMapping.ColumnMappings.Add("SSIMUtxt", "SSIMUtxt")
            tableMapping.ColumnMappings.Add("SITTtxt", "SITTtxt")
            tableMapping.ColumnMappings.Add("SATTERROtxt", "SATTERROtxt")
            tableMapping.ColumnMappings.Add("SIFRtxt", "SIFRtxt")
            tableMapping.ColumnMappings.Add("T_YPE", "T_YPE")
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
            Me._commandCollection(0).CommandText = "SELECT        cstr(SUM(fix(iif(isnull(EQJ), 0, EQJ))) + fix(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) - 60 * fix(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) / 60)), '00') AS SEQJtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(EQN), 0, EQN))) + fix(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) - 60 * fix(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) / 60)), '00') AS SEQNtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(JDC), 0, JDC))) + fix(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) - 60 * fix(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) / 60)), '00') AS SJDCtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(JSOLO), 0, JSOLO))) + fix(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) - 60 * fix(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) / 60)), '00') AS SJSOLOtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(NDC), 0, NDC))) + fix(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) - 60 * fix(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) / 60)), '00') AS SNDCtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(NSOLO), 0, NSOLO))) + fix(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) - 60 * fix(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) / 60)), '00') AS SNSOLOtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MJDC), 0, MJDC))) + fix(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) - 60 * fix(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) / 60)), '00') AS SMJDCtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MJCB), 0, MJCB))) + fix(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) - 60 * fix(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) / 60)), '00') AS SMJCBtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MJCP), 0, MJCP))) + fix(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) - 60 * fix(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) / 60)), '00') AS SMJCPtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MNDC), 0, MNDC))) + fix(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) - 60 * fix(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) / 60)), '00') AS SMNDCtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MNCB), 0, MNCB))) + fix(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) - 60 * fix(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) / 60)), '00') AS SMNCBtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MNCP), 0, MNCP))) + fix(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) - 60 * fix(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) / 60)), '00') AS SMNCPtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(INSDC), 0, INSDC))) + fix(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) - 60 * fix(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) / 60)), '00') AS SINSDCtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(INSSOLO), 0, INSSOLO))) + fix(SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) - 60 * fix(SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) / 60)), '00') AS SINSSOLOtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(SIMU), 0, SIMU))) + fix(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) - 60 * fix(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) / 60)), '00') AS SSIMUtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(ITT), 0, ITT))) + fix(SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) - 60 * fix(SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) / 60)), '00') AS SITTtxt," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(iif(isnull(ATTERRO), 0, ATTERRO))) AS SATTERROtxt, cstr(SUM(iif(isnull(IFR), 0, IFR))) AS SIFRtxt, T_YPE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (D_ATE IS NOT NULL)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "GROUP BY T_YPE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Carnet_de_volDataSet.InformationsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
