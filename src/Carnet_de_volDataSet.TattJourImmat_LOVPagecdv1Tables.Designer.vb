Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TattJourDataTable
        Inherits Global.System.Data.TypedTableBase(Of TattJourRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TattJour"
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
        Public ReadOnly Property att_jourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatt_jour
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TattJourRow
            Get
                Return CType(Me.Rows(index),TattJourRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTattJourRow(ByVal row As TattJourRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTattJourRow(ByVal att_jour As Double) As TattJourRow
            Dim rowTattJourRow As TattJourRow = CType(Me.NewRow,TattJourRow)
            Dim columnValuesArray() As Object = New Object() {att_jour}
            rowTattJourRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTattJourRow)
            Return rowTattJourRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TattJourDataTable = CType(MyBase.Clone,TattJourDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TattJourDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnatt_jour = MyBase.Columns("att_jour")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnatt_jour = New Global.System.Data.DataColumn("att_jour", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatt_jour)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTattJourRow() As TattJourRow
            Return CType(Me.NewRow,TattJourRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TattJourRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TattJourRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TattJourRowChangedEvent) Is Nothing) Then
                RaiseEvent TattJourRowChanged(Me, New TattJourRowChangeEvent(CType(e.Row,TattJourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TattJourRowChangingEvent) Is Nothing) Then
                RaiseEvent TattJourRowChanging(Me, New TattJourRowChangeEvent(CType(e.Row,TattJourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TattJourRowDeletedEvent) Is Nothing) Then
                RaiseEvent TattJourRowDeleted(Me, New TattJourRowChangeEvent(CType(e.Row,TattJourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TattJourRowDeletingEvent) Is Nothing) Then
                RaiseEvent TattJourRowDeleting(Me, New TattJourRowChangeEvent(CType(e.Row,TattJourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTattJourRow(ByVal row As TattJourRow)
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
            attribute2.FixedValue = "TattJourDataTable"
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
    Partial Public Class Immat_LOVDataTable
        Inherits Global.System.Data.TypedTableBase(Of Immat_LOVRow)
        
        Private columnMATRICULE As Global.System.Data.DataColumn
        
        Private columnmadate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Immat_LOV"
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
        Public ReadOnly Property MATRICULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMATRICULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property madateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Immat_LOVRow
            Get
                Return CType(Me.Rows(index),Immat_LOVRow)
            End Get
        End Property
        
        Public Event Immat_LOVRowChanging As Immat_LOVRowChangeEventHandler
        
        Public Event Immat_LOVRowChanged As Immat_LOVRowChangeEventHandler
        
        Public Event Immat_LOVRowDeleting As Immat_LOVRowChangeEventHandler
        
        Public Event Immat_LOVRowDeleted As Immat_LOVRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddImmat_LOVRow(ByVal row As Immat_LOVRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddImmat_LOVRow(ByVal MATRICULE As String, ByVal madate As Date) As Immat_LOVRow
            Dim rowImmat_LOVRow As Immat_LOVRow = CType(Me.NewRow,Immat_LOVRow)
            Dim columnValuesArray() As Object = New Object() {MATRICULE, madate}
            rowImmat_LOVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImmat_LOVRow)
            Return rowImmat_LOVRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Immat_LOVDataTable = CType(MyBase.Clone,Immat_LOVDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Immat_LOVDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMATRICULE = MyBase.Columns("MATRICULE")
            Me.columnmadate = MyBase.Columns("madate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMATRICULE = New Global.System.Data.DataColumn("MATRICULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRICULE)
            Me.columnmadate = New Global.System.Data.DataColumn("madate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmadate)
            Me.columnMATRICULE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewImmat_LOVRow() As Immat_LOVRow
            Return CType(Me.NewRow,Immat_LOVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Immat_LOVRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Immat_LOVRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Immat_LOVRowChangedEvent) Is Nothing) Then
                RaiseEvent Immat_LOVRowChanged(Me, New Immat_LOVRowChangeEvent(CType(e.Row,Immat_LOVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Immat_LOVRowChangingEvent) Is Nothing) Then
                RaiseEvent Immat_LOVRowChanging(Me, New Immat_LOVRowChangeEvent(CType(e.Row,Immat_LOVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Immat_LOVRowDeletedEvent) Is Nothing) Then
                RaiseEvent Immat_LOVRowDeleted(Me, New Immat_LOVRowChangeEvent(CType(e.Row,Immat_LOVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Immat_LOVRowDeletingEvent) Is Nothing) Then
                RaiseEvent Immat_LOVRowDeleting(Me, New Immat_LOVRowChangeEvent(CType(e.Row,Immat_LOVRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveImmat_LOVRow(ByVal row As Immat_LOVRow)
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
            attribute2.FixedValue = "Immat_LOVDataTable"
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
    Partial Public Class Pagecdv1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Pagecdv1Row)
        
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
        
    End Class
    
End Class
