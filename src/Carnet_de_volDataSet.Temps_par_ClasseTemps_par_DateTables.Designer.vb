Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_ClasseDataTable
        Inherits Global.System.Data.TypedTableBase(Of Temps_par_ClasseRow)
        
        Public Event Temps_par_ClasseRowChanged As Temps_par_ClasseRowChangeEventHandler
        
        Public Event Temps_par_ClasseRowDeleting As Temps_par_ClasseRowChangeEventHandler
        
        Public Event Temps_par_ClasseRowDeleted As Temps_par_ClasseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTemps_par_ClasseRow(ByVal row As Temps_par_ClasseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTemps_par_ClasseRow( _
                    ByVal CLASSE As String,  _
                    ByVal att As Double,  _
                    ByVal ifr As Double,  _
                    ByVal cout As Double,  _
                    ByVal thjdc As Double,  _
                    ByVal tmjdc As Double,  _
                    ByVal thndc As Double,  _
                    ByVal tmndc As Double,  _
                    ByVal thJSOLO As Double,  _
                    ByVal tmJSOLO As Double,  _
                    ByVal thNSOLO As Double,  _
                    ByVal tmNSOLO As Double,  _
                    ByVal thEQJ As Double,  _
                    ByVal tmEQJ As Double,  _
                    ByVal thEQN As Double,  _
                    ByVal tmEQN As Double,  _
                    ByVal thMJDC As Double,  _
                    ByVal tmMJDC As Double,  _
                    ByVal thMNDC As Double,  _
                    ByVal tmMNDC As Double,  _
                    ByVal thMJCB As Double,  _
                    ByVal tmMJCB As Double,  _
                    ByVal thMNCB As Double,  _
                    ByVal tmMNCB As Double,  _
                    ByVal thMJCP As Double,  _
                    ByVal tmMJCP As Double,  _
                    ByVal thMNCP As Double,  _
                    ByVal tmMNCP As Double,  _
                    ByVal thINSDC As Double,  _
                    ByVal tmINSDC As Double,  _
                    ByVal thINSSOLO As Double,  _
                    ByVal tmINSSOLO As Double,  _
                    ByVal thSIMU As Double,  _
                    ByVal tmSIMU As Double,  _
                    ByVal thITT As Double,  _
                    ByVal tmITT As Double) As Temps_par_ClasseRow
            Dim rowTemps_par_ClasseRow As Temps_par_ClasseRow = CType(Me.NewRow,Temps_par_ClasseRow)
            Dim columnValuesArray() As Object = New Object() {CLASSE, att, ifr, cout, thjdc, tmjdc, thndc, tmndc, thJSOLO, tmJSOLO, thNSOLO, tmNSOLO, thEQJ, tmEQJ, thEQN, tmEQN, thMJDC, tmMJDC, thMNDC, tmMNDC, thMJCB, tmMJCB, thMNCB, tmMNCB, thMJCP, tmMJCP, thMNCP, tmMNCP, thINSDC, tmINSDC, thINSSOLO, tmINSSOLO, thSIMU, tmSIMU, thITT, tmITT}
            rowTemps_par_ClasseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTemps_par_ClasseRow)
            Return rowTemps_par_ClasseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Temps_par_ClasseDataTable = CType(MyBase.Clone,Temps_par_ClasseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Temps_par_ClasseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCLASSE = MyBase.Columns("CLASSE")
            Me.columnatt = MyBase.Columns("att")
            Me.columnifr = MyBase.Columns("ifr")
            Me.columncout = MyBase.Columns("cout")
            Me.columnthjdc = MyBase.Columns("thjdc")
            Me.columntmjdc = MyBase.Columns("tmjdc")
            Me.columnthndc = MyBase.Columns("thndc")
            Me.columntmndc = MyBase.Columns("tmndc")
            Me.columnthJSOLO = MyBase.Columns("thJSOLO")
            Me.columntmJSOLO = MyBase.Columns("tmJSOLO")
            Me.columnthNSOLO = MyBase.Columns("thNSOLO")
            Me.columntmNSOLO = MyBase.Columns("tmNSOLO")
            Me.columnthEQJ = MyBase.Columns("thEQJ")
            Me.columntmEQJ = MyBase.Columns("tmEQJ")
            Me.columnthEQN = MyBase.Columns("thEQN")
            Me.columntmEQN = MyBase.Columns("tmEQN")
            Me.columnthMJDC = MyBase.Columns("thMJDC")
            Me.columntmMJDC = MyBase.Columns("tmMJDC")
            Me.columnthMNDC = MyBase.Columns("thMNDC")
            Me.columntmMNDC = MyBase.Columns("tmMNDC")
            Me.columnthMJCB = MyBase.Columns("thMJCB")
            Me.columntmMJCB = MyBase.Columns("tmMJCB")
            Me.columnthMNCB = MyBase.Columns("thMNCB")
            Me.columntmMNCB = MyBase.Columns("tmMNCB")
            Me.columnthMJCP = MyBase.Columns("thMJCP")
            Me.columntmMJCP = MyBase.Columns("tmMJCP")
            Me.columnthMNCP = MyBase.Columns("thMNCP")
            Me.columntmMNCP = MyBase.Columns("tmMNCP")
            Me.columnthINSDC = MyBase.Columns("thINSDC")
            Me.columntmINSDC = MyBase.Columns("tmINSDC")
            Me.columnthINSSOLO = MyBase.Columns("thINSSOLO")
            Me.columntmINSSOLO = MyBase.Columns("tmINSSOLO")
            Me.columnthSIMU = MyBase.Columns("thSIMU")
            Me.columntmSIMU = MyBase.Columns("tmSIMU")
            Me.columnthITT = MyBase.Columns("thITT")
            Me.columntmITT = MyBase.Columns("tmITT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCLASSE = New Global.System.Data.DataColumn("CLASSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASSE)
            Me.columnatt = New Global.System.Data.DataColumn("att", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatt)
            Me.columnifr = New Global.System.Data.DataColumn("ifr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnifr)
            Me.columncout = New Global.System.Data.DataColumn("cout", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncout)
            Me.columnthjdc = New Global.System.Data.DataColumn("thjdc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthjdc)
            Me.columntmjdc = New Global.System.Data.DataColumn("tmjdc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmjdc)
            Me.columnthndc = New Global.System.Data.DataColumn("thndc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthndc)
            Me.columntmndc = New Global.System.Data.DataColumn("tmndc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmndc)
            Me.columnthJSOLO = New Global.System.Data.DataColumn("thJSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthJSOLO)
            Me.columntmJSOLO = New Global.System.Data.DataColumn("tmJSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmJSOLO)
            Me.columnthNSOLO = New Global.System.Data.DataColumn("thNSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthNSOLO)
            Me.columntmNSOLO = New Global.System.Data.DataColumn("tmNSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmNSOLO)
            Me.columnthEQJ = New Global.System.Data.DataColumn("thEQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthEQJ)
            Me.columntmEQJ = New Global.System.Data.DataColumn("tmEQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmEQJ)
            Me.columnthEQN = New Global.System.Data.DataColumn("thEQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthEQN)
            Me.columntmEQN = New Global.System.Data.DataColumn("tmEQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmEQN)
            Me.columnthMJDC = New Global.System.Data.DataColumn("thMJDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMJDC)
            Me.columntmMJDC = New Global.System.Data.DataColumn("tmMJDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMJDC)
            Me.columnthMNDC = New Global.System.Data.DataColumn("thMNDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMNDC)
            Me.columntmMNDC = New Global.System.Data.DataColumn("tmMNDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMNDC)
            Me.columnthMJCB = New Global.System.Data.DataColumn("thMJCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMJCB)
            Me.columntmMJCB = New Global.System.Data.DataColumn("tmMJCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMJCB)
            Me.columnthMNCB = New Global.System.Data.DataColumn("thMNCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMNCB)
            Me.columntmMNCB = New Global.System.Data.DataColumn("tmMNCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMNCB)
            Me.columnthMJCP = New Global.System.Data.DataColumn("thMJCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMJCP)
            Me.columntmMJCP = New Global.System.Data.DataColumn("tmMJCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMJCP)
            Me.columnthMNCP = New Global.System.Data.DataColumn("thMNCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthMNCP)
            Me.columntmMNCP = New Global.System.Data.DataColumn("tmMNCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmMNCP)
            Me.columnthINSDC = New Global.System.Data.DataColumn("thINSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthINSDC)
            Me.columntmINSDC = New Global.System.Data.DataColumn("tmINSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmINSDC)
            Me.columnthINSSOLO = New Global.System.Data.DataColumn("thINSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthINSSOLO)
            Me.columntmINSSOLO = New Global.System.Data.DataColumn("tmINSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmINSSOLO)
            Me.columnthSIMU = New Global.System.Data.DataColumn("thSIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthSIMU)
            Me.columntmSIMU = New Global.System.Data.DataColumn("tmSIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmSIMU)
            Me.columnthITT = New Global.System.Data.DataColumn("thITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthITT)
            Me.columntmITT = New Global.System.Data.DataColumn("tmITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmITT)
            Me.columnCLASSE.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTemps_par_ClasseRow() As Temps_par_ClasseRow
            Return CType(Me.NewRow,Temps_par_ClasseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Temps_par_ClasseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Temps_par_ClasseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Temps_par_ClasseRowChangedEvent) Is Nothing) Then
                RaiseEvent Temps_par_ClasseRowChanged(Me, New Temps_par_ClasseRowChangeEvent(CType(e.Row,Temps_par_ClasseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Temps_par_ClasseRowChangingEvent) Is Nothing) Then
                RaiseEvent Temps_par_ClasseRowChanging(Me, New Temps_par_ClasseRowChangeEvent(CType(e.Row,Temps_par_ClasseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Temps_par_ClasseRowDeletedEvent) Is Nothing) Then
                RaiseEvent Temps_par_ClasseRowDeleted(Me, New Temps_par_ClasseRowChangeEvent(CType(e.Row,Temps_par_ClasseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Temps_par_ClasseRowDeletingEvent) Is Nothing) Then
                RaiseEvent Temps_par_ClasseRowDeleting(Me, New Temps_par_ClasseRowChangeEvent(CType(e.Row,Temps_par_ClasseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTemps_par_ClasseRow(ByVal row As Temps_par_ClasseRow)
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
            attribute2.FixedValue = "Temps_par_ClasseDataTable"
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
    Partial Public Class Temps_par_DateDataTable
        Inherits Global.System.Data.TypedTableBase(Of Temps_par_DateRow)
        
        Private columnifr As Global.System.Data.DataColumn
        
        Private columncout As Global.System.Data.DataColumn
        
        Private columnthjdc As Global.System.Data.DataColumn
        
        Private columntmjdc As Global.System.Data.DataColumn
        
        Private columnthndc As Global.System.Data.DataColumn
        
        Private columntmndc As Global.System.Data.DataColumn
        
        Private columnthJSOLO As Global.System.Data.DataColumn
        
        Private columntmJSOLO As Global.System.Data.DataColumn
        
        Private columnthNSOLO As Global.System.Data.DataColumn
        
        Private columntmNSOLO As Global.System.Data.DataColumn
        
        Private columnthEQJ As Global.System.Data.DataColumn
        
        Private columntmEQJ As Global.System.Data.DataColumn
        
        Private columnthEQN As Global.System.Data.DataColumn
        
        Private columntmEQN As Global.System.Data.DataColumn
        
        Private columnthMJDC As Global.System.Data.DataColumn
        
        Private columntmMJDC As Global.System.Data.DataColumn
        
        Private columnthMNDC As Global.System.Data.DataColumn
        
        Private columntmMNDC As Global.System.Data.DataColumn
        
        Private columnthMJCB As Global.System.Data.DataColumn
        
        Private columntmMJCB As Global.System.Data.DataColumn
        
        Private columnthMNCB As Global.System.Data.DataColumn
        
        Private columntmMNCB As Global.System.Data.DataColumn
        
        Private columnthMJCP As Global.System.Data.DataColumn
        
        Private columntmMJCP As Global.System.Data.DataColumn
        
        Private columnthMNCP As Global.System.Data.DataColumn
        
        Private columntmMNCP As Global.System.Data.DataColumn
        
        Private columnthINSDC As Global.System.Data.DataColumn
        
        Private columntmINSDC As Global.System.Data.DataColumn
        
        Private columnthINSSOLO As Global.System.Data.DataColumn
        
        Private columntmINSSOLO As Global.System.Data.DataColumn
        
        Private columnthSIMU As Global.System.Data.DataColumn
        
        Private columntmSIMU As Global.System.Data.DataColumn
        
        Private columnthITT As Global.System.Data.DataColumn
        
        Private columntmITT As Global.System.Data.DataColumn
        
        Private columnatt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Temps_par_Date"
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
        Public ReadOnly Property ifrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnifr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thjdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthjdc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmjdcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmjdc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thndcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthndc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmndcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmndc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thJSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthJSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmJSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmJSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thNSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthNSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmNSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmNSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thEQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmEQJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmEQJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thEQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmEQNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmEQN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMJDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMJDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMJDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMNDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMNDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMNDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMJCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMJCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMJCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMJCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMNCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMNCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMNCBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMNCB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMJCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMJCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMJCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMJCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thMNCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthMNCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmMNCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmMNCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thINSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmINSDCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmINSDC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thINSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmINSSOLOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmINSSOLO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thSIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmSIMUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmSIMU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property thITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmITTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmITT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property attColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Temps_par_DateRow
            Get
                Return CType(Me.Rows(index),Temps_par_DateRow)
            End Get
        End Property
        
        Public Event Temps_par_DateRowChanging As Temps_par_DateRowChangeEventHandler
        
    End Class
    
End Class
