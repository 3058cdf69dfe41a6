Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Pagecdv1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Pagecdv1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnP_AGE = New Global.System.Data.DataColumn("P_AGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_AGE)
            Me.columnLIGNE = New Global.System.Data.DataColumn("LIGNE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIGNE)
            Me.columnD_ATE = New Global.System.Data.DataColumn("D_ATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_ATE)
            Me.columnT_YPE = New Global.System.Data.DataColumn("T_YPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_YPE)
            Me.columnCLASSE = New Global.System.Data.DataColumn("CLASSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASSE)
            Me.columnMATRICULE = New Global.System.Data.DataColumn("MATRICULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMATRICULE)
            Me.columnFONCTION = New Global.System.Data.DataColumn("FONCTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFONCTION)
            Me.columnINSTRUCTEUR = New Global.System.Data.DataColumn("INSTRUCTEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSTRUCTEUR)
            Me.columnNATURE = New Global.System.Data.DataColumn("NATURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNATURE)
            Me.columnEQJ = New Global.System.Data.DataColumn("EQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQJ)
            Me.columnEQN = New Global.System.Data.DataColumn("EQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQN)
            Me.columnJDC = New Global.System.Data.DataColumn("JDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJDC)
            Me.columnJSOLO = New Global.System.Data.DataColumn("JSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJSOLO)
            Me.columnNDC = New Global.System.Data.DataColumn("NDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDC)
            Me.columnNSOLO = New Global.System.Data.DataColumn("NSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSOLO)
            Me.columnMJDC = New Global.System.Data.DataColumn("MJDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJDC)
            Me.columnMJCB = New Global.System.Data.DataColumn("MJCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCB)
            Me.columnMJCP = New Global.System.Data.DataColumn("MJCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCP)
            Me.columnMNDC = New Global.System.Data.DataColumn("MNDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNDC)
            Me.columnMNCB = New Global.System.Data.DataColumn("MNCB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCB)
            Me.columnMNCP = New Global.System.Data.DataColumn("MNCP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCP)
            Me.columnINSDC = New Global.System.Data.DataColumn("INSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSDC)
            Me.columnINSSOLO = New Global.System.Data.DataColumn("INSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSSOLO)
            Me.columnSIMU = New Global.System.Data.DataColumn("SIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMU)
            Me.columnITT = New Global.System.Data.DataColumn("ITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITT)
            Me.columnJDCtxt = New Global.System.Data.DataColumn("JDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJDCtxt)
            Me.columnJSOLOtxt = New Global.System.Data.DataColumn("JSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJSOLOtxt)
            Me.columnEQJtxt = New Global.System.Data.DataColumn("EQJtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQJtxt)
            Me.columnEQNtxt = New Global.System.Data.DataColumn("EQNtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEQNtxt)
            Me.columnNDCtxt = New Global.System.Data.DataColumn("NDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNDCtxt)
            Me.columnNSOLOtxt = New Global.System.Data.DataColumn("NSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSOLOtxt)
            Me.columnMJDCtxt = New Global.System.Data.DataColumn("MJDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJDCtxt)
            Me.columnMJCBtxt = New Global.System.Data.DataColumn("MJCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCBtxt)
            Me.columnMJCPtxt = New Global.System.Data.DataColumn("MJCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJCPtxt)
            Me.columnMNDCtxt = New Global.System.Data.DataColumn("MNDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNDCtxt)
            Me.columnMNCBtxt = New Global.System.Data.DataColumn("MNCBtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCBtxt)
            Me.columnMNCPtxt = New Global.System.Data.DataColumn("MNCPtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNCPtxt)
            Me.columnINSDCtxt = New Global.System.Data.DataColumn("INSDCtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSDCtxt)
            Me.columnINSSOLOtxt = New Global.System.Data.DataColumn("INSSOLOtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSSOLOtxt)
            Me.columnSIMUtxt = New Global.System.Data.DataColumn("SIMUtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIMUtxt)
            Me.columnITTtxt = New Global.System.Data.DataColumn("ITTtxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITTtxt)
            Me.columnIFR = New Global.System.Data.DataColumn("IFR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIFR)
            Me.columnATTERRO = New Global.System.Data.DataColumn("ATTERRO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTERRO)
            Me.columnCOUT = New Global.System.Data.DataColumn("COUT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUT)
            Me.columnOBS = New Global.System.Data.DataColumn("OBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBS)
            Me.columnTEQJ = New Global.System.Data.DataColumn("TEQJ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEQJ)
            Me.columnTEQN = New Global.System.Data.DataColumn("TEQN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEQN)
            Me.columnTJ_DC = New Global.System.Data.DataColumn("TJ_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTJ_DC)
            Me.columnTJ_SOLO = New Global.System.Data.DataColumn("TJ_SOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTJ_SOLO)
            Me.columnTN_DC = New Global.System.Data.DataColumn("TN_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTN_DC)
            Me.columnTN_SOLO = New Global.System.Data.DataColumn("TN_SOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTN_SOLO)
            Me.columnTMJ_DC = New Global.System.Data.DataColumn("TMJ_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_DC)
            Me.columnTMJ_CB = New Global.System.Data.DataColumn("TMJ_CB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_CB)
            Me.columnTMJ_CP = New Global.System.Data.DataColumn("TMJ_CP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMJ_CP)
            Me.columnTMN_DC = New Global.System.Data.DataColumn("TMN_DC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_DC)
            Me.columnTMN_CB = New Global.System.Data.DataColumn("TMN_CB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_CB)
            Me.columnTMN_CP = New Global.System.Data.DataColumn("TMN_CP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMN_CP)
            Me.columnTINSDC = New Global.System.Data.DataColumn("TINSDC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTINSDC)
            Me.columnTINSSOLO = New Global.System.Data.DataColumn("TINSSOLO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTINSSOLO)
            Me.columnTSIMU = New Global.System.Data.DataColumn("TSIMU", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTSIMU)
            Me.columnTITT = New Global.System.Data.DataColumn("TITT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITT)
            Me.columnTIFR = New Global.System.Data.DataColumn("TIFR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIFR)
            Me.columnT_ATT = New Global.System.Data.DataColumn("T_ATT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_ATT)
            Me.columnT_COUT = New Global.System.Data.DataColumn("T_COUT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_COUT)
            Me.columnT_VOL = New Global.System.Data.DataColumn("T_VOL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT_VOL)
            Me.columnCLOTURE = New Global.System.Data.DataColumn("CLOTURE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOTURE)
            Me.columnELEVE = New Global.System.Data.DataColumn("ELEVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELEVE)
            Me.columnOBSERVATIONS = New Global.System.Data.DataColumn("OBSERVATIONS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOBSERVATIONS)
            Me.columnCLUB = New Global.System.Data.DataColumn("CLUB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLUB)
            Me.columnTYPEATT = New Global.System.Data.DataColumn("TYPEATT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPEATT)
            Me.columnNMRCARNET = New Global.System.Data.DataColumn("NMRCARNET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMRCARNET)
            Me.columnADDCB = New Global.System.Data.DataColumn("ADDCB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDCB)
            Me.columnADACB = New Global.System.Data.DataColumn("ADACB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADACB)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PagecdvKey1", New Global.System.Data.DataColumn() {Me.columnP_AGE, Me.columnLIGNE, Me.columnNMRCARNET}, true))
            Me.columnP_AGE.AllowDBNull = false
            Me.columnLIGNE.AllowDBNull = false
            Me.columnT_YPE.MaxLength = 12
            Me.columnCLASSE.MaxLength = 1
            Me.columnMATRICULE.MaxLength = 6
            Me.columnFONCTION.MaxLength = 2
            Me.columnINSTRUCTEUR.MaxLength = 35
            Me.columnNATURE.MaxLength = 60
            Me.columnJDCtxt.MaxLength = 6
            Me.columnJSOLOtxt.MaxLength = 6
            Me.columnEQJtxt.MaxLength = 6
            Me.columnEQNtxt.MaxLength = 6
            Me.columnNDCtxt.MaxLength = 6
            Me.columnNSOLOtxt.MaxLength = 6
            Me.columnMJDCtxt.MaxLength = 6
            Me.columnMJCBtxt.MaxLength = 6
            Me.columnMJCPtxt.MaxLength = 6
            Me.columnMNDCtxt.MaxLength = 6
            Me.columnMNCBtxt.MaxLength = 6
            Me.columnMNCPtxt.MaxLength = 6
            Me.columnINSDCtxt.MaxLength = 6
            Me.columnINSSOLOtxt.MaxLength = 6
            Me.columnSIMUtxt.MaxLength = 6
            Me.columnITTtxt.MaxLength = 6
            Me.columnOBS.MaxLength = 536870910
            Me.columnELEVE.MaxLength = 12
            Me.columnOBSERVATIONS.MaxLength = 70
            Me.columnCLUB.MaxLength = 20
            Me.columnTYPEATT.MaxLength = 20
            Me.columnNMRCARNET.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPagecdv1Row() As Pagecdv1Row
            Return CType(Me.NewRow,Pagecdv1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pagecdv1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pagecdv1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Pagecdv1RowChanged(Me, New Pagecdv1RowChangeEvent(CType(e.Row,Pagecdv1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Pagecdv1RowChanging(Me, New Pagecdv1RowChangeEvent(CType(e.Row,Pagecdv1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Pagecdv1RowDeleted(Me, New Pagecdv1RowChangeEvent(CType(e.Row,Pagecdv1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Pagecdv1RowDeleting(Me, New Pagecdv1RowChangeEvent(CType(e.Row,Pagecdv1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePagecdv1Row(ByVal row As Pagecdv1Row)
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
            Dim any3 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            any3.Name = "namespace"
            any3.FixedValue = ds.Namespace
            type.Attributes.Add(any3)
            Dim any4 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            any4.Name = "tableTypeName"
            any4.FixedValue = "Pagecdv1DataTable"
            type.Attributes.Add(any4)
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AirportRow
        Inherits Global.System.Data.DataRow
        
        Private tableAirport As AirportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAirport = CType(Me.Table,AirportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code_Pays() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.Code_PaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Code_Pays' dans la table 'Airport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.Code_PaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OACI() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.OACIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'OACI' dans la table 'Airport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.OACIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Libelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableAirport.LibelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Libelle' dans la table 'Airport' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAirport.LibelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaysRow() As PaysRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Pays_Airport")),PaysRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Pays_Airport"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCode_PaysNull() As Boolean
            Return Me.IsNull(Me.tableAirport.Code_PaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCode_PaysNull()
            Me(Me.tableAirport.Code_PaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOACINull() As Boolean
            Return Me.IsNull(Me.tableAirport.OACIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOACINull()
            Me(Me.tableAirport.OACIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLibelleNull() As Boolean
            Return Me.IsNull(Me.tableAirport.LibelleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLibelleNull()
            Me(Me.tableAirport.LibelleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class avionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableavion = CType(Me.Table,avionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MATRICUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.MATRICULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'MATRICUL' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.MATRICULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T_YPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.T_YPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'T_YPE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.T_YPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLAIR() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.CLAIRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLAIR' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.CLAIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLASSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.CLASSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLASSE' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.CLASSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEURE_DC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableavion.HEURE_DCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEURE_DC' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.HEURE_DCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEURE_SOLO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableavion.HEURE_SOLOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'HEURE_SOLO' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.HEURE_SOLOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLUB() As String
            Get
                Try 
                    Return CType(Me(Me.tableavion.CLUBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'CLUB' dans la table 'avion' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableavion.CLUBColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
