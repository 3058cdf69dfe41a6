Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TotalcdvDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotalcdvRow)
        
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
        
        Private columnSITTtxt As Global.System.Data.DataColumn
        
        Private columnSATTERROtxt As Global.System.Data.DataColumn
        
        Private columnSIFRtxt As Global.System.Data.DataColumn
        
        Private columnSSIMUtxt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Totalcdv"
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
        Public ReadOnly Property SSIMUtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIMUtxt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TotalcdvRow
            Get
                Return CType(Me.Rows(index),TotalcdvRow)
            End Get
        End Property
        
        Public Event TotalcdvRowChanging As TotalcdvRowChangeEventHandler
        
        Public Event TotalcdvRowChanged As TotalcdvRowChangeEventHandler
        
        Public Event TotalcdvRowDeleting As TotalcdvRowChangeEventHandler
        
        Public Event TotalcdvRowDeleted As TotalcdvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTotalcdvRow(ByVal row As TotalcdvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTotalcdvRow( _
                    ByVal SEQJtxt As String,  _
                    ByVal SEQNtxt As String,  _
                    ByVal SJDCtxt As String,  _
                    ByVal SJSOLOtxt As String,  _
                    ByVal SNDCtxt As String,  _
                    ByVal SNSOLOtxt As String,  _
                    ByVal SMJDCtxt As String,  _
                    ByVal SMJCBtxt As String,  _
                    ByVal SMJCPtxt As String,  _
                    ByVal SMNDCtxt As String,  _
                    ByVal SMNCBtxt As String,  _
                    ByVal SMNCPtxt As String,  _
                    ByVal SINSDCtxt As String,  _
                    ByVal SINSSOLOtxt As String,  _
                    ByVal SITTtxt As String,  _
                    ByVal SATTERROtxt As String,  _
                    ByVal SIFRtxt As String,  _
                    ByVal SSIMUtxt As String) As TotalcdvRow
            Dim rowTotalcdvRow As TotalcdvRow = CType(Me.NewRow,TotalcdvRow)
            Dim columnValuesArray() As Object = New Object() {SEQJtxt, SEQNtxt, SJDCtxt, SJSOLOtxt, SNDCtxt, SNSOLOtxt, SMJDCtxt, SMJCBtxt, SMJCPtxt, SMNDCtxt, SMNCBtxt, SMNCPtxt, SINSDCtxt, SINSSOLOtxt, SITTtxt, SATTERROtxt, SIFRtxt, SSIMUtxt}
            rowTotalcdvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTotalcdvRow)
            Return rowTotalcdvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TotalcdvDataTable = CType(MyBase.Clone,TotalcdvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TotalcdvDataTable()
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
        Public Function NewTotalcdvRow() As TotalcdvRow
            Return CType(Me.NewRow,TotalcdvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TotalcdvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TotalcdvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TotalcdvRowChangedEvent) Is Nothing) Then
                RaiseEvent TotalcdvRowChanged(Me, New TotalcdvRowChangeEvent(CType(e.Row,TotalcdvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TotalcdvRowChangingEvent) Is Nothing) Then
                RaiseEvent TotalcdvRowChanging(Me, New TotalcdvRowChangeEvent(CType(e.Row,TotalcdvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TotalcdvRowDeletedEvent) Is Nothing) Then
                RaiseEvent TotalcdvRowDeleted(Me, New TotalcdvRowChangeEvent(CType(e.Row,TotalcdvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TotalcdvRowDeletingEvent) Is Nothing) Then
                RaiseEvent TotalcdvRowDeleting(Me, New TotalcdvRowChangeEvent(CType(e.Row,TotalcdvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTotalcdvRow(ByVal row As TotalcdvRow)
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
            attribute2.FixedValue = "TotalcdvDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TotalreportDataTable
        Inherits Global.System.Data.TypedTableBase(Of TotalreportRow)
        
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
        
        Private columnSITTtxt As Global.System.Data.DataColumn
        
        Private columnSATTERROtxt As Global.System.Data.DataColumn
        
        Private columnSIFRtxt As Global.System.Data.DataColumn
        
        Private columnSSIMUtxt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Totalreport"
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
        Public ReadOnly Property SSIMUtxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSIMUtxt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TotalreportRow
            Get
                Return CType(Me.Rows(index),TotalreportRow)
            End Get
        End Property
        
        Public Event TotalreportRowChanging As TotalreportRowChangeEventHandler
        
    End Class
    
End Class
