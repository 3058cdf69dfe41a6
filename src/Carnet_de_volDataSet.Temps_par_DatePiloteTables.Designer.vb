Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Temps_par_DateDataTable
        Inherits Global.System.Data.TypedTableBase(Of Temps_par_DateRow)
        
        Public Event Temps_par_DateRowChanged As Temps_par_DateRowChangeEventHandler
        
        Public Event Temps_par_DateRowDeleting As Temps_par_DateRowChangeEventHandler
        
        Public Event Temps_par_DateRowDeleted As Temps_par_DateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTemps_par_DateRow(ByVal row As Temps_par_DateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTemps_par_DateRow(ByVal ifr As Double, ByVal cout As Double, ByVal thjdc As Double, ByVal tmjdc As Double, ByVal thndc As Double, ByVal tmndc As Double, ByVal thJSOLO As Double, ByVal tmJSOLO As Double, ByVal thNSOLO As Double, ByVal tmNSOLO As Double, ByVal thEQJ As Double, ByVal tmEQJ As Double, ByVal thEQN As Double, ByVal tmEQN As Double, ByVal thMJDC As Double, ByVal tmMJDC As Double, ByVal thMNDC As Double, ByVal tmMNDC As Double, ByVal thMJCB As Double, ByVal tmMJCB As Double, ByVal thMNCB As Double, ByVal tmMNCB As Double, ByVal thMJCP As Double, ByVal tmMJCP As Double, ByVal thMNCP As Double, ByVal tmMNCP As Double, ByVal thINSDC As Double, ByVal tmINSDC As Double, ByVal thINSSOLO As Double, ByVal tmINSSOLO As Double, ByVal thSIMU As Double, ByVal tmSIMU As Double, ByVal thITT As Double, ByVal tmITT As Double, ByVal att As Double) As Temps_par_DateRow
            Dim rowTemps_par_DateRow As Temps_par_DateRow = CType(Me.NewRow,Temps_par_DateRow)
            Dim columnValuesArray() As Object = New Object() {ifr, cout, thjdc, tmjdc, thndc, tmndc, thJSOLO, tmJSOLO, thNSOLO, tmNSOLO, thEQJ, tmEQJ, thEQN, tmEQN, thMJDC, tmMJDC, thMNDC, tmMNDC, thMJCB, tmMJCB, thMNCB, tmMNCB, thMJCP, tmMJCP, thMNCP, tmMNCP, thINSDC, tmINSDC, thINSSOLO, tmINSSOLO, thSIMU, tmSIMU, thITT, tmITT, att}
            rowTemps_par_DateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTemps_par_DateRow)
            Return rowTemps_par_DateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Temps_par_DateDataTable = CType(MyBase.Clone,Temps_par_DateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Temps_par_DateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnatt = MyBase.Columns("att")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnatt = New Global.System.Data.DataColumn("att", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatt)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTemps_par_DateRow() As Temps_par_DateRow
            Return CType(Me.NewRow,Temps_par_DateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Temps_par_DateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Temps_par_DateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Temps_par_DateRowChanged(Me, New Temps_par_DateRowChangeEvent(CType(e.Row,Temps_par_DateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Temps_par_DateRowChanging(Me, New Temps_par_DateRowChangeEvent(CType(e.Row,Temps_par_DateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Temps_par_DateRowDeleted(Me, New Temps_par_DateRowChangeEvent(CType(e.Row,Temps_par_DateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Temps_par_DateRowDeleting(Me, New Temps_par_DateRowChangeEvent(CType(e.Row,Temps_par_DateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTemps_par_DateRow(ByVal row As Temps_par_DateRow)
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
            attribute2.FixedValue = "Temps_par_DateDataTable"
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
    Partial Public Class PiloteDataTable
        Inherits Global.System.Data.TypedTableBase(Of PiloteRow)
        
        Private columnNom As Global.System.Data.DataColumn
        
        Private columnPrenom As Global.System.Data.DataColumn
        
        Private columnDateNaissance As Global.System.Data.DataColumn
        
        Private columnDateLicence As Global.System.Data.DataColumn
        
        Private columnDateVisiteMed As Global.System.Data.DataColumn
        
        Private columnTypeLicence As Global.System.Data.DataColumn
        
        Private columnQualifNuit As Global.System.Data.DataColumn
        
        Private columnQualifTrainR As Global.System.Data.DataColumn
        
        Private columnQualifHydravion As Global.System.Data.DataColumn
        
        Private columnQualifMontagne As Global.System.Data.DataColumn
        
        Private columnQualifIFR As Global.System.Data.DataColumn
        
        Private columnAutresQualifs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pilote"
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
        Public ReadOnly Property NomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrenomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrenom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateNaissanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateNaissance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateLicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateLicence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateVisiteMedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateVisiteMed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeLicenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeLicence
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QualifNuitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifNuit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QualifTrainRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifTrainR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QualifHydravionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifHydravion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QualifMontagneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifMontagne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QualifIFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQualifIFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutresQualifsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutresQualifs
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PiloteRow
            Get
                Return CType(Me.Rows(index),PiloteRow)
            End Get
        End Property
        
        Public Event PiloteRowChanging As PiloteRowChangeEventHandler
        
        Public Event PiloteRowChanged As PiloteRowChangeEventHandler
        
        Public Event PiloteRowDeleting As PiloteRowChangeEventHandler
        
        Public Event PiloteRowDeleted As PiloteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPiloteRow(ByVal row As PiloteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPiloteRow(ByVal Nom As String, ByVal Prenom As String, ByVal DateNaissance As Date, ByVal DateLicence As Date, ByVal DateVisiteMed As Date, ByVal TypeLicence As String, ByVal QualifNuit As Date, ByVal QualifTrainR As Date, ByVal QualifHydravion As Date, ByVal QualifMontagne As Date, ByVal QualifIFR As Date, ByVal AutresQualifs As String) As PiloteRow
            Dim rowPiloteRow As PiloteRow = CType(Me.NewRow,PiloteRow)
            Dim columnValuesArray() As Object = New Object() {Nom, Prenom, DateNaissance, DateLicence, DateVisiteMed, TypeLicence, QualifNuit, QualifTrainR, QualifHydravion, QualifMontagne, QualifIFR, AutresQualifs}
            rowPiloteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPiloteRow)
            Return rowPiloteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNomPrenom(ByVal Nom As String, ByVal Prenom As String) As PiloteRow
            Return CType(Me.Rows.Find(New Object() {Nom, Prenom}),PiloteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PiloteDataTable = CType(MyBase.Clone,PiloteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PiloteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNom = MyBase.Columns("Nom")
            Me.columnPrenom = MyBase.Columns("Prenom")
            Me.columnDateNaissance = MyBase.Columns("DateNaissance")
            Me.columnDateLicence = MyBase.Columns("DateLicence")
            Me.columnDateVisiteMed = MyBase.Columns("DateVisiteMed")
            Me.columnTypeLicence = MyBase.Columns("TypeLicence")
            Me.columnQualifNuit = MyBase.Columns("QualifNuit")
            Me.columnQualifTrainR = MyBase.Columns("QualifTrainR")
            Me.columnQualifHydravion = MyBase.Columns("QualifHydravion")
            Me.columnQualifMontagne = MyBase.Columns("QualifMontagne")
            Me.columnQualifIFR = MyBase.Columns("QualifIFR")
            Me.columnAutresQualifs = MyBase.Columns("AutresQualifs")
        End Sub
        
    End Class
    
End Class
