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
    Public Class TotalcdvTableAdapter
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
            tableMapping.DataSetTable = "Totalcdv"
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
            tableMapping.ColumnMappings.Add("SITTtxt", "SITTtxt")
            tableMapping.ColumnMappings.Add("SATTERROtxt", "SATTERROtxt")
            tableMapping.ColumnMappings.Add("SIFRtxt", "SIFRtxt")
            tableMapping.ColumnMappings.Add("SSIMUtxt", "SSIMUtxt")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Carnet_Bleu.My.MySettings.Default.Carnet_de_volConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        cstr(SUM(fix(iif(isnull(EQJ), 0, EQJ))) + fix(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) - 100 * fix(iif(isnull(EQJ), 0, EQJ))) - 60 * fix(SUM(cint(iif(isnull(EQJ), 0, EQJ) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(EQJ), 0, EQJ))) / 60)), '00') AS SEQJtxt, cstr(SUM(fix(iif(isnull(EQN), 0, EQN))) + fix(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(EQN), 0, EQN))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 60 * fix(SUM(cint(iif(isnull(EQN), 0, EQN) * 100) - 100 * fix(iif(isnull(EQN), 0, EQN))) / 60)), '00') AS SEQNtxt, cstr(SUM(fix(iif(isnull(JDC), 0, JDC))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + fix(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(JDC), 0, JDC))) - 60 * fix(SUM(cint(iif(isnull(JDC), 0, JDC) * 100) - 100 * fix(iif(isnull(JDC), 0, JDC))) / 60)), '00') AS SJDCtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(JSOLO), 0, JSOLO))) + fix(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) - 60 * fix(SUM(cint(iif(isnull(JSOLO), 0, JSOLO) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(JSOLO), 0, JSOLO))) / 60)), '00') AS SJSOLOtxt, cstr(SUM(fix(iif(isnull(NDC), 0, NDC))) + fix(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(NDC), 0, NDC))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 60 * fix(SUM(cint(iif(isnull(NDC), 0, NDC) * 100) - 100 * fix(iif(isnull(NDC), 0, NDC))) / 60)), '00') AS SNDCtxt, cstr(SUM(fix(iif(isnull(NSOLO), 0, NSOLO))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + fix(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) - 60 * fix(SUM(cint(iif(isnull(NSOLO), 0, NSOLO) * 100) - 100 * fix(iif(isnull(NSOLO), 0, NSOLO))) / 60)), '00') " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SNSOLOtxt, cstr(SUM(fix(iif(isnull(MJDC), 0, MJDC))) + fix(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) - 100 * fix(iif(isnull(MJDC), 0, MJDC))) - 60 * fix(SUM(cint(iif(isnull(MJDC), 0, MJDC) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MJDC), 0, MJDC))) / 60)), '00') AS SMJDCtxt, cstr(SUM(fix(iif(isnull(MJCB), 0, MJCB))) + fix(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MJCB), 0, MJCB))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 60 * fix(SUM(cint(iif(isnull(MJCB), 0, MJCB) * 100) - 100 * fix(iif(isnull(MJCB), 0, MJCB))) / 60)), '00') AS SMJCBtxt, cstr(SUM(fix(iif(isnull(MJCP), 0, MJCP))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + fix(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MJCP), 0, MJCP))) - 60 * fix(SUM(cint(iif(isnull(MJCP), 0, MJCP) * 100) - 100 * fix(iif(isnull(MJCP), 0, MJCP))) / 60)), '00') AS SMJCPtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(MNDC), 0, MNDC))) + fix(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) - 100 * fix(iif(isnull(MNDC), 0, MNDC))) - 60 * fix(SUM(cint(iif(isnull(MNDC), 0, MNDC) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MNDC), 0, MNDC))) / 60)), '00') AS SMNDCtxt, cstr(SUM(fix(iif(isnull(MNCB), 0, MNCB))) + fix(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MNCB), 0, MNCB))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 60 * fix(SUM(cint(iif(isnull(MNCB), 0, MNCB) * 100) - 100 * fix(iif(isnull(MNCB), 0, MNCB))) / 60)), '00') AS SMNCBtxt, cstr(SUM(fix(iif(isnull(MNCP), 0, MNCP))) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + fix(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(MNCP), 0, MNCP))) - 60 * fix(SUM(cint(iif(isnull(MNCP), 0, MNCP) * 100) - 100 * fix(iif(isnull(MNCP), 0, MNCP))) / 60)), '00') AS SMNCPtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(SUM(fix(iif(isnull(INSDC), 0, INSDC))) + fix(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) - 100 * fix(iif(isnull(INSDC), 0, INSDC))) - 60 * fix(SUM(cint(iif(isnull(INSDC), 0, INSDC) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(INSDC), 0, INSDC))) / 60)), '00') AS SINSDCtxt, cstr(SUM(fix(iif(isnull(INSSOLO), 0, INSSOLO))) + fix(SUM(cint(iif(isnull(INSSOLO), 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) - 60 * fix(SUM(cint(iif(isnull(INSSOLO), 0, INSSOLO) * 100) - 100 * fix(iif(isnull(INSSOLO), 0, INSSOLO))) / 60)), '00') " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SINSSOLOtxt, cstr(SUM(fix(iif(isnull(SIMU), 0, SIMU))) + fix(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) / 60)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         + 'h' + format(cstr(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) - 100 * fix(iif(isnull(SIMU), 0, SIMU))) - 60 * fix(SUM(cint(iif(isnull(SIMU), 0, SIMU) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(SIMU), 0, SIMU))) / 60)), '00') AS SSIMUtxt, cstr(SUM(fix(iif(isnull(ITT), 0, ITT))) + fix(SUM(cint(iif(isnull(ITT), 0, ITT) * 100) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         - 100 * fix(iif(isnull(ITT), 0, ITT))) / 60)) + 'h' + format(cstr(SUM(cint(iif(isnull(ITT), 0, ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) - 60 * fix(SUM(cint(iif(isnull(ITT), 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         ITT) * 100) - 100 * fix(iif(isnull(ITT), 0, ITT))) / 60)), '00') AS SITTtxt, cstr(SUM(iif(isnull(ATTERRO), 0, ATTERRO))) AS SATTERROtxt, cstr(SUM(iif(isnull(IFR), 0, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         IFR))) AS SIFRtxt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (P_AGE <= ?) AND (NMRCARNET = ?) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         (NMRCARNET < ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("P_AGE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "P_AGE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        mid(format(TEQJ, '0.00'), 1, instr(format(TEQJ, '0.00'), '.') - 1) + 'h ' + mid(format(TEQJ, '0.00'), instr(format(TEQJ, '0.00'), '.') + 1) AS SEQJtxt, mid(format(TEQN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '0.00'), 1, instr(format(TEQN, '0.00'), '.') - 1) + 'h ' + mid(format(TEQN, '0.00'), instr(format(TEQN, '0.00'), '.') + 1) AS SEQNtxt, mid(format(TJ_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TJ_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TJ_DC, '0.00'), instr(format(TJ_DC, '0.00'), '.') + 1) AS SJDCtxt, mid(format(TJ_SOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TJ_SOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TJ_SOLO, '0.00'), instr(format(TJ_SOLO, '0.00'), '.') + 1) AS SJSOLOtxt, mid(format(TN_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TN_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TN_DC, '0.00'), instr(format(TN_DC, '0.00'), '.') + 1) AS SNDCtxt, mid(format(TN_SOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TN_SOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TN_SOLO, '0.00'), instr(format(TN_SOLO, '0.00'), '.') + 1) AS SNSOLOtxt, mid(format(TMJ_DC, '0.00'), 1," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                          instr(format(TMJ_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_DC, '0.00'), instr(format(TMJ_DC, '0.00'), '.') + 1) AS SMJDCtxt, mid(format(TMJ_CB, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMJ_CB, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_CB, '0.00'), instr(format(TMJ_CB, '0.00'), '.') + 1) AS SMJCBtxt, mid(format(TMJ_CP, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMJ_CP, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_CP, '0.00'), instr(format(TMJ_CP, '0.00'), '.') + 1) AS SMJCPtxt, mid(format(TMN_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_DC, '0.00'), instr(format(TMN_DC, '0.00'), '.') + 1) AS SMNDCtxt, mid(format(TMN_CB, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_CB, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_CB, '0.00'), instr(format(TMN_CB, '0.00'), '.') + 1) AS SMNCBtxt, mid(format(TMN_CP, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_CP, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_CP, '0.00'), instr(format(TMN_CP, '0.00'), '.') + 1) AS SMNCPtxt, mid(format(TINSDC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TINSDC, '0.00'), '.') - 1) + 'h ' + mid(format(TINSDC, '0.00'), instr(format(TINSDC, '0.00'), '.') + 1) AS SINSDCtxt, mid(format(TINSSOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TINSSOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TINSSOLO, '0.00'), instr(format(TINSSOLO, '0.00'), '.') + 1) AS SINSSOLOtxt, mid(format(TSIMU, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '0.00'), 1, instr(format(TSIMU, '0.00'), '.') - 1) + 'h ' + mid(format(TSIMU, '0.00'), instr(format(TSIMU, '0.00'), '.') + 1) AS SSIMUtxt, mid(format(TITT, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TITT, '0.00'), '.') - 1) + 'h ' + mid(format(TITT, '0.00'), instr(format(TITT, '0.00'), '.') + 1) AS SITTtxt, cstr(T_ATT) AS SATTERROtxt, cstr(TIFR) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SIFRtxt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (NMRCARNET = ?) AND (P_AGE = ?) AND (D_ATE IS NOT NULL) AND (LIGNE = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("P_AGE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "P_AGE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LIGNE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "LIGNE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        mid(format(TEQJ, '0.00'), 1, instr(format(TEQJ, '0.00'), '.') - 1) + 'h ' + mid(format(TEQJ, '0.00'), instr(format(TEQJ, '0.00'), '.') + 1) AS SEQJtxt, mid(format(TEQN, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '0.00'), 1, instr(format(TEQN, '0.00'), '.') - 1) + 'h ' + mid(format(TEQN, '0.00'), instr(format(TEQN, '0.00'), '.') + 1) AS SEQNtxt, mid(format(TJ_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TJ_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TJ_DC, '0.00'), instr(format(TJ_DC, '0.00'), '.') + 1) AS SJDCtxt, mid(format(TJ_SOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TJ_SOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TJ_SOLO, '0.00'), instr(format(TJ_SOLO, '0.00'), '.') + 1) AS SJSOLOtxt, mid(format(TN_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TN_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TN_DC, '0.00'), instr(format(TN_DC, '0.00'), '.') + 1) AS SNDCtxt, mid(format(TN_SOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TN_SOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TN_SOLO, '0.00'), instr(format(TN_SOLO, '0.00'), '.') + 1) AS SNSOLOtxt, mid(format(TMJ_DC, '0.00'), 1," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                          instr(format(TMJ_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_DC, '0.00'), instr(format(TMJ_DC, '0.00'), '.') + 1) AS SMJDCtxt, mid(format(TMJ_CB, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMJ_CB, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_CB, '0.00'), instr(format(TMJ_CB, '0.00'), '.') + 1) AS SMJCBtxt, mid(format(TMJ_CP, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMJ_CP, '0.00'), '.') - 1) + 'h ' + mid(format(TMJ_CP, '0.00'), instr(format(TMJ_CP, '0.00'), '.') + 1) AS SMJCPtxt, mid(format(TMN_DC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_DC, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_DC, '0.00'), instr(format(TMN_DC, '0.00'), '.') + 1) AS SMNDCtxt, mid(format(TMN_CB, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_CB, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_CB, '0.00'), instr(format(TMN_CB, '0.00'), '.') + 1) AS SMNCBtxt, mid(format(TMN_CP, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TMN_CP, '0.00'), '.') - 1) + 'h ' + mid(format(TMN_CP, '0.00'), instr(format(TMN_CP, '0.00'), '.') + 1) AS SMNCPtxt, mid(format(TINSDC, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TINSDC, '0.00'), '.') - 1) + 'h ' + mid(format(TINSDC, '0.00'), instr(format(TINSDC, '0.00'), '.') + 1) AS SINSDCtxt, mid(format(TINSSOLO, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TINSSOLO, '0.00'), '.') - 1) + 'h ' + mid(format(TINSSOLO, '0.00'), instr(format(TINSSOLO, '0.00'), '.') + 1) AS SINSSOLOtxt, mid(format(TSIMU, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '0.00'), 1, instr(format(TSIMU, '0.00'), '.') - 1) + 'h ' + mid(format(TSIMU, '0.00'), instr(format(TSIMU, '0.00'), '.') + 1) AS SSIMUtxt, mid(format(TITT, '0.00'), 1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         instr(format(TITT, '0.00'), '.') - 1) + 'h ' + mid(format(TITT, '0.00'), instr(format(TITT, '0.00'), '.') + 1) AS SITTtxt, cstr(T_ATT) AS SATTERROtxt, cstr(TIFR) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SIFRtxt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (NMRCARNET = ?) AND (P_AGE = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("P_AGE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "P_AGE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        '' AS SEQJtxt, '' AS SEQNtxt, '' AS SJDCtxt, '' AS SJSOLOtxt, '' AS SNDCtxt, '' AS SNSOLOtxt, '' AS SMJDCtxt, '' AS SMJCBtxt, '' AS SMJCPtxt, '' AS SMNDCtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '' AS SMNCBtxt, '' AS SMNCPtxt, '' AS SINSDCtxt, '' AS SINSSOLOtxt, '' AS SSIMUtxt, '' AS SITTtxt, '' AS SATTERROtxt, '' AS SIFRtxt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE       ( (P_AGE <= ?) and nmrcarnet=?) or nmrcarnet<?"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("P_AGE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "P_AGE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        format(TEQJ, '0.00') AS SEQJtxt, format(TEQN, '0.00') AS SEQNtxt, format(TJ_DC, '0.00') AS SJDCtxt, format(TJ_SOLO, '0.00') AS SJSOLOtxt, format(TN_DC, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         '0.00') AS SNDCtxt, format(TN_SOLO, '0.00') AS SNSOLOtxt, format(TMJ_DC, '0.00') AS SMJDCtxt, format(TMJ_CB, '0.00') AS SMJCBtxt, format(TMJ_CP, '0.00') " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SMJCPtxt, format(TMN_DC, '0.00') AS SMNDCtxt, format(TMN_CB, '0.00') AS SMNCBtxt, format(TMN_CP, '0.00') AS SMNCPtxt, format(TINSDC, '0.00') " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         AS SINSDCtxt, format(TINSSOLO, '0.00') AS SINSSOLOtxt, format(TSIMU, '0.00') AS SSIMUtxt, format(TITT, '0.00') AS SITTtxt, cstr(T_ATT) AS SATTERROtxt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                         cstr(TIFR) AS SIFRtxt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            Pagecdv" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "WHERE        (NMRCARNET = ?)  AND (P_AGE = ?) AND (LIGNE = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NMRCARNET", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NMRCARNET", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("P_AGE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "P_AGE", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LIGNE", Global.System.Data.OleDb.OleDbType.[Double], 0, Global.System.Data.ParameterDirection.Input, CType(15,Byte), CType(0,Byte), "LIGNE", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Carnet_de_volDataSet.TotalcdvDataTable, ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal NMRCARNET1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NMRCARNET1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal NMRCARNET1 As Global.System.Nullable(Of Integer)) As Carnet_de_volDataSet.TotalcdvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NMRCARNET1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Carnet_de_volDataSet.TotalcdvDataTable = New Carnet_de_volDataSet.TotalcdvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPerf(ByVal dataTable As Carnet_de_volDataSet.TotalcdvDataTable, ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal LIGNE As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (LIGNE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LIGNE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByPerf(ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal LIGNE As Global.System.Nullable(Of Decimal)) As Carnet_de_volDataSet.TotalcdvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (LIGNE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LIGNE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Carnet_de_volDataSet.TotalcdvDataTable = New Carnet_de_volDataSet.TotalcdvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPerfCarnetPage(ByVal dataTable As Carnet_de_volDataSet.TotalcdvDataTable, ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByPerfCarnetPage(ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal)) As Carnet_de_volDataSet.TotalcdvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Carnet_de_volDataSet.TotalcdvDataTable = New Carnet_de_volDataSet.TotalcdvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRien(ByVal dataTable As Carnet_de_volDataSet.TotalcdvDataTable, ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal NMRCARNET1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NMRCARNET1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByRien(ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal NMRCARNET1 As Global.System.Nullable(Of Integer)) As Carnet_de_volDataSet.TotalcdvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (NMRCARNET1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(NMRCARNET1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Carnet_de_volDataSet.TotalcdvDataTable = New Carnet_de_volDataSet.TotalcdvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function fperf(ByVal dataTable As Carnet_de_volDataSet.TotalcdvDataTable, ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal LIGNE As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (LIGNE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LIGNE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function gperf(ByVal NMRCARNET As Global.System.Nullable(Of Integer), ByVal P_AGE As Global.System.Nullable(Of Decimal), ByVal LIGNE As Global.System.Nullable(Of Decimal)) As Carnet_de_volDataSet.TotalcdvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (NMRCARNET.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(NMRCARNET.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (P_AGE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(P_AGE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (LIGNE.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(LIGNE.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Carnet_de_volDataSet.TotalcdvDataTable = New Carnet_de_volDataSet.TotalcdvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
