Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TotalreportDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotalreportRow)
        
        Public Event TotalreportRowChanged As TotalreportRowChangeEventHandler
        
        Public Event TotalreportRowDeleting As TotalreportRowChangeEventHandler
        
        Public Event TotalreportRowDeleted As TotalreportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTotalreportRow(ByVal row As TotalreportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTotalreportRow(ByVal SEQJtxt As String, ByVal SEQNtxt As String, ByVal SJDCtxt As String, ByVal SJSOLOtxt As String, ByVal SNDCtxt As String, ByVal SNSOLOtxt As String, ByVal SMJDCtxt As String, ByVal SMJCBtxt As String, ByVal SMJCPtxt As String, ByVal SMNDCtxt As String, ByVal SMNCBtxt As String, ByVal SMNCPtxt As String, ByVal SINSDCtxt As String, ByVal SINSSOLOtxt As String, ByVal SITTtxt As String, ByVal SATTERROtxt As String, ByVal SIFRtxt As String, ByVal SSIMUtxt As String) As TotalreportRow
            Dim rowTotalreportRow As TotalreportRow = CType(Me.NewRow,TotalreportRow)
            Dim columnValuesArray() As Object = New Object() {SEQJtxt, SEQNtxt, SJDCtxt, SJSOLOtxt, SNDCtxt, SNSOLOtxt, SMJDCtxt, SMJCBtxt, SMJCPtxt, SMNDCtxt, SMNCBtxt, SMNCPtxt, SINSDCtxt, SINSSOLOtxt, SITTtxt, SATTERROtxt, SIFRtxt, SSIMUtxt}
            rowTotalreportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTotalreportRow)
            Return rowTotalreportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TotalreportDataTable = CType(MyBase.Clone,TotalreportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotalreportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSEQJtxt = MyBase.Columns("SEQJtxt")
            Me.columnSEQNtxt = MyBase.Columns("SEQNtxt")
            Me.columnSJDCtxt = MyBase.Columns("SJDCtxt")
            Me.columnSJSOLOtxt = MyBase.Columns("SJSOLOtxt")
            Me.columnSNDCtxt = MyBase.Columns("SNDCtxt")
            Me.columnSNSOLOtxt = MyBase.Columns("SNSOLOtxt")
            Me.columnSMJDCtxt = MyBase.Columns("SMJDCtxt")
            Me.columnSMJCBtxt = MyBase.Columns("SMJCBtxt")
            Me.columnSMJCPtxt = MyBase.Columns("SMJCPtxt")
            Me.columnSMNDCtxt = MyBase.Columns("SMNDCtxt")
            Me.columnSMNCBtxt = MyBase.Columns("SMNCBtxt")
            Me.columnSMNCPtxt = MyBase.Columns("SMNCPtxt")
            Me.columnSINSDCtxt = MyBase.Columns("SINSDCtxt")
            Me.columnSINSSOLOtxt = MyBase.Columns("SINSSOLOtxt")
            Me.columnSITTtxt = MyBase.Columns("SITTtxt")
            Me.columnSATTERROtxt = MyBase.Columns("SATTERROtxt")
            Me.columnSIFRtxt = MyBase.Columns("SIFRtxt")
            Me.columnSSIMUtxt = MyBase.Columns("SSIMUtxt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSEQJtxt = New Global.System.Data.DataColumn("SEQJtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQJtxt)
            Me.columnSEQNtxt = New Global.System.Data.DataColumn("SEQNtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQNtxt)
            Me.columnSJDCtxt = New Global.System.Data.DataColumn("SJDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJDCtxt)
            Me.columnSJSOLOtxt = New Global.System.Data.DataColumn("SJSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSJSOLOtxt)
            Me.columnSNDCtxt = New Global.System.Data.DataColumn("SNDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNDCtxt)
            Me.columnSNSOLOtxt = New Global.System.Data.DataColumn("SNSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNSOLOtxt)
            Me.columnSMJDCtxt = New Global.System.Data.DataColumn("SMJDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMJDCtxt)
            Me.columnSMJCBtxt = New Global.System.Data.DataColumn("SMJCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMJCBtxt)
            Me.columnSMJCPtxt = New Global.System.Data.DataColumn("SMJCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMJCPtxt)
            Me.columnSMNDCtxt = New Global.System.Data.DataColumn("SMNDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMNDCtxt)
            Me.columnSMNCBtxt = New Global.System.Data.DataColumn("SMNCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMNCBtxt)
            Me.columnSMNCPtxt = New Global.System.Data.DataColumn("SMNCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMNCPtxt)
            Me.columnSINSDCtxt = New Global.System.Data.DataColumn("SINSDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINSDCtxt)
            Me.columnSINSSOLOtxt = New Global.System.Data.DataColumn("SINSSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINSSOLOtxt)
            Me.columnSITTtxt = New Global.System.Data.DataColumn("SITTtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITTtxt)
            Me.columnSATTERROtxt = New Global.System.Data.DataColumn("SATTERROtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSATTERROtxt)
            Me.columnSIFRtxt = New Global.System.Data.DataColumn("SIFRtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIFRtxt)
            Me.columnSSIMUtxt = New Global.System.Data.DataColumn("SSIMUtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSIMUtxt)
            Me.columnSEQJtxt.MaxLength = 255
            Me.columnSEQNtxt.MaxLength = 255
            Me.columnSJDCtxt.MaxLength = 255
            Me.columnSJSOLOtxt.MaxLength = 255
            Me.columnSNDCtxt.MaxLength = 255
            Me.columnSNSOLOtxt.MaxLength = 255
            Me.columnSMJDCtxt.MaxLength = 255
            Me.columnSMJCBtxt.MaxLength = 255
            Me.columnSMJCPtxt.MaxLength = 255
            Me.columnSMNDCtxt.MaxLength = 255
            Me.columnSMNCBtxt.MaxLength = 255
            Me.columnSMNCPtxt.MaxLength = 255
            Me.columnSINSDCtxt.MaxLength = 255
            Me.columnSINSSOLOtxt.MaxLength = 255
            Me.columnSITTtxt.MaxLength = 255
            Me.columnSATTERROtxt.MaxLength = 255
            Me.columnSIFRtxt.MaxLength = 255
            Me.columnSSIMUtxt.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTotalreportRow() As TotalreportRow
            Return CType(Me.NewRow,TotalreportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotalreportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotalreportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TotalreportRowChangedEvent) Is Nothing) Then
                RaiseEvent TotalreportRowChanged(Me, New TotalreportRowChangeEvent(CType(e.Row,TotalreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TotalreportRowChangingEvent) Is Nothing) Then
                RaiseEvent TotalreportRowChanging(Me, New TotalreportRowChangeEvent(CType(e.Row,TotalreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TotalreportRowDeletedEvent) Is Nothing) Then
                RaiseEvent TotalreportRowDeleted(Me, New TotalreportRowChangeEvent(CType(e.Row,TotalreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TotalreportRowDeletingEvent) Is Nothing) Then
                RaiseEvent TotalreportRowDeleting(Me, New TotalreportRowChangeEvent(CType(e.Row,TotalreportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTotalreportRow(ByVal row As TotalreportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Carnet_de_volDataSet = New Carnet_de_volDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TotalreportDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PagecdvDataTable
        Inherits Global.System.Data.TypedTableBase(Of PagecdvRow)
        
        Private columnP_AGE As Global.System.Data.DataColumn
        
        Private columnLIGNE As Global.System.Data.DataColumn
        
        Private columnD_ATE As Global.System.Data.DataColumn
        
        Private columnT_YPE As Global.System.Data.DataColumn
        
        Private columnCLASSE As Global.System.Data.DataColumn
        
        Private columnMATRICULE As Global.System.Data.DataColumn
        
        Private columnFONCTION As Global.System.Data.DataColumn
        
        Private columnINSTRUCTEUR As Global.System.Data.DataColumn
        
        Private columnNATURE As Global.System.Data.DataColumn
        
        Private columnEQJ As Global.System.Data.DataColumn
        
        Private columnEQN As Global.System.Data.DataColumn
        
        Private columnJDC As Global.System.Data.DataColumn
        
        Private columnJSOLO As Global.System.Data.DataColumn
        
        Private columnNDC As Global.System.Data.DataColumn
        
        Private columnNSOLO As Global.System.Data.DataColumn
        
        Private columnMJDC As Global.System.Data.DataColumn
        
        Private columnMJCB As Global.System.Data.DataColumn
        
        Private columnMJCP As Global.System.Data.DataColumn
        
        Private columnMNDC As Global.System.Data.DataColumn
        
        Private columnMNCB As Global.System.Data.DataColumn
        
        Private columnMNCP As Global.System.Data.DataColumn
        
        Private columnINSDC As Global.System.Data.DataColumn
        
        Private columnINSSOLO As Global.System.Data.DataColumn
        
        Private columnSIMU As Global.System.Data.DataColumn
        
        Private columnITT As Global.System.Data.DataColumn
        
        Private columnJDCtxt As Global.System.Data.DataColumn
        
        Private columnJSOLOtxt As Global.System.Data.DataColumn
        
        Private columnEQJtxt As Global.System.Data.DataColumn
        
        Private columnEQNtxt As Global.System.Data.DataColumn
        
        Private columnNDCtxt As Global.System.Data.DataColumn
        
        Private columnNSOLOtxt As Global.System.Data.DataColumn
        
        Private columnMJDCtxt As Global.System.Data.DataColumn
        
        Private columnMJCBtxt As Global.System.Data.DataColumn
        
        Private columnMJCPtxt As Global.System.Data.DataColumn
        
        Private columnMNDCtxt As Global.System.Data.DataColumn
        
        Private columnMNCBtxt As Global.System.Data.DataColumn
        
        Private columnMNCPtxt As Global.System.Data.DataColumn
        
        Private columnINSDCtxt As Global.System.Data.DataColumn
        
        Private columnINSSOLOtxt As Global.System.Data.DataColumn
        
        Private columnSIMUtxt As Global.System.Data.DataColumn
        
        Private columnITTtxt As Global.System.Data.DataColumn
        
        Private columnIFR As Global.System.Data.DataColumn
        
        Private columnATTERRO As Global.System.Data.DataColumn
        
        Private columnCOUT As Global.System.Data.DataColumn
        
        Private columnOBS As Global.System.Data.DataColumn
        
        Private columnTEQJ As Global.System.Data.DataColumn
        
        Private columnTEQN As Global.System.Data.DataColumn
        
        Private columnTJ_DC As Global.System.Data.DataColumn
        
        Private columnTJ_SOLO As Global.System.Data.DataColumn
        
        Private columnTN_DC As Global.System.Data.DataColumn
        
        Private columnTN_SOLO As Global.System.Data.DataColumn
        
        Private columnTMJ_DC As Global.System.Data.DataColumn
        
        Private columnTMJ_CB As Global.System.Data.DataColumn
        
        Private columnTMJ_CP As Global.System.Data.DataColumn
        
        Private columnTMN_DC As Global.System.Data.DataColumn
        
        Private columnTMN_CB As Global.System.Data.DataColumn
        
        Private columnTMN_CP As Global.System.Data.DataColumn
        
        Private columnTINSDC As Global.System.Data.DataColumn
        
        Private columnTINSSOLO As Global.System.Data.DataColumn
        
        Private columnTSIMU As Global.System.Data.DataColumn
        
        Private columnTITT As Global.System.Data.DataColumn
        
        Private columnTIFR As Global.System.Data.DataColumn
        
        Private columnT_ATT As Global.System.Data.DataColumn
        
        Private columnT_COUT As Global.System.Data.DataColumn
        
        Private columnT_VOL As Global.System.Data.DataColumn
        
        Private columnCLOTURE As Global.System.Data.DataColumn
        
        Private columnELEVE As Global.System.Data.DataColumn
        
        Private columnOBSERVATIONS As Global.System.Data.DataColumn
        
        Private columnCLUB As Global.System.Data.DataColumn
        
        Private columnTYPEATT As Global.System.Data.DataColumn
        
        Private columnNMRCARNET As Global.System.Data.DataColumn
        
        Private columnADDCB As Global.System.Data.DataColumn
        
        Private columnADACB As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pagecdv"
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
        
    End Class
    
End Class
