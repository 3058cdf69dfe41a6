Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Airport1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Airport1Row)
        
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
            attribute2.FixedValue = "Airport1DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Airport2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Airport2Row)
        
        Private columnOACI As Global.System.Data.DataColumn
        
        Private columnAIRP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Airport2"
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
        Public ReadOnly Property OACIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOACI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AIRPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAIRP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Airport2Row
            Get
                Return CType(Me.Rows(index),Airport2Row)
            End Get
        End Property
        
        Public Event Airport2RowChanging As Airport2RowChangeEventHandler
        
        Public Event Airport2RowChanged As Airport2RowChangeEventHandler
        
        Public Event Airport2RowDeleting As Airport2RowChangeEventHandler
        
        Public Event Airport2RowDeleted As Airport2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAirport2Row(ByVal row As Airport2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAirport2Row(ByVal OACI As String, ByVal AIRP As String) As Airport2Row
            Dim rowAirport2Row As Airport2Row = CType(Me.NewRow,Airport2Row)
            Dim columnValuesArray() As Object = New Object() {OACI, AIRP}
            rowAirport2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowAirport2Row)
            Return rowAirport2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Airport2DataTable = CType(MyBase.Clone,Airport2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Airport2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOACI = MyBase.Columns("OACI")
            Me.columnAIRP = MyBase.Columns("AIRP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOACI = New Global.System.Data.DataColumn("OACI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOACI)
            Me.columnAIRP = New Global.System.Data.DataColumn("AIRP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIRP)
            Me.columnOACI.MaxLength = 255
            Me.columnAIRP.ReadOnly = true
            Me.columnAIRP.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAirport2Row() As Airport2Row
            Return CType(Me.NewRow,Airport2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Airport2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Airport2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Airport2RowChangedEvent) Is Nothing) Then
                RaiseEvent Airport2RowChanged(Me, New Airport2RowChangeEvent(CType(e.Row,Airport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Airport2RowChangingEvent) Is Nothing) Then
                RaiseEvent Airport2RowChanging(Me, New Airport2RowChangeEvent(CType(e.Row,Airport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Airport2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Airport2RowDeleted(Me, New Airport2RowChangeEvent(CType(e.Row,Airport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Airport2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Airport2RowDeleting(Me, New Airport2RowChangeEvent(CType(e.Row,Airport2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAirport2Row(ByVal row As Airport2Row)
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
            attribute2.FixedValue = "Airport2DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class InformationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of InformationsRow)
        
        Private columnSEQJtxt As Global.System.Data.DataColumn
        
        Private columnSEQNtxt As Global.System.Data.DataColumn
        
        Private columnSJDCtxt As Global.System.Data.DataColumn
        
        Private columnSJSOLOtxt As Global.System.Data.DataColumn
        
        Private columnSNDCtxt As Global.System.Data.DataColumn
        
        Private columnSNSOLOtxt As Global.System.Data.DataColumn
        
        Private columnSMJDCtxt As Global.System.Data.DataColumn
        
        Private columnSMJCBtxt As Global.System.Data.DataColumn
        
        Private columnSMJCPtxt As Global.System.Data.DataColumn
        
        Private columnSMNDCtxt As Global.System.Data.DataColumn
        
        Private columnSMNCBtxt As Global.System.Data.DataColumn
        
        Private columnSMNCPtxt As Global.System.Data.DataColumn
        
        Private columnSINSDCtxt As Global.System.Data.DataColumn
        
        Private columnSINSSOLOtxt As Global.System.Data.DataColumn
        
        Private columnSSIMUtxt As Global.System.Data.DataColumn
        
        Private columnSITTtxt As Global.System.Data.DataColumn
        
        Private columnSATTERROtxt As Global.System.Data.DataColumn
        
        Private columnSIFRtxt As Global.System.Data.DataColumn
        
        Private columnT_YPE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Informations"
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
        Public ReadOnly Property SEQJtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQJtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQNtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQNtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SJDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SJSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSJSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SNSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMJDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMJDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMJCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMJCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMJCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMJCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMNDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMNDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMNCBtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMNCBtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SMNCPtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMNCPtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SINSDCtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINSDCtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SINSSOLOtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINSSOLOtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSIMUtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIMUtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SITTtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITTtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SATTERROtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSATTERROtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SIFRtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIFRtxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T_YPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT_YPE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InformationsRow
            Get
                Return CType(Me.Rows(index),InformationsRow)
            End Get
        End Property
        
        Public Event InformationsRowChanging As InformationsRowChangeEventHandler
        
        Public Event InformationsRowChanged As InformationsRowChangeEventHandler
        
        Public Event InformationsRowDeleting As InformationsRowChangeEventHandler
        
        Public Event InformationsRowDeleted As InformationsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInformationsRow(ByVal row As InformationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInformationsRow(ByVal SEQJtxt As String, ByVal SEQNtxt As String, ByVal SJDCtxt As String, ByVal SJSOLOtxt As String, ByVal SNDCtxt As String, ByVal SNSOLOtxt As String, ByVal SMJDCtxt As String, ByVal SMJCBtxt As String, ByVal SMJCPtxt As String, ByVal SMNDCtxt As String, ByVal SMNCBtxt As String, ByVal SMNCPtxt As String, ByVal SINSDCtxt As String, ByVal SINSSOLOtxt As String, ByVal SSIMUtxt As String, ByVal SITTtxt As String, ByVal SATTERROtxt As String, ByVal SIFRtxt As String, ByVal T_YPE As String) As InformationsRow
            Dim rowInformationsRow As InformationsRow = CType(Me.NewRow,InformationsRow)
            Dim columnValuesArray() As Object = New Object() {SEQJtxt, SEQNtxt, SJDCtxt, SJSOLOtxt, SNDCtxt, SNSOLOtxt, SMJDCtxt, SMJCBtxt, SMJCPtxt, SMNDCtxt, SMNCBtxt, SMNCPtxt, SINSDCtxt, SINSSOLOtxt, SSIMUtxt, SITTtxt, SATTERROtxt, SIFRtxt, T_YPE}
            rowInformationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInformationsRow)
            Return rowInformationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InformationsDataTable = CType(MyBase.Clone,InformationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InformationsDataTable()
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
            Me.columnSSIMUtxt = MyBase.Columns("SSIMUtxt")
            Me.columnSITTtxt = MyBase.Columns("SITTtxt")
            Me.columnSATTERROtxt = MyBase.Columns("SATTERROtxt")
            Me.columnSIFRtxt = MyBase.Columns("SIFRtxt")
            Me.columnT_YPE = MyBase.Columns("T_YPE")
        End Sub
        
    End Class
    
End Class
