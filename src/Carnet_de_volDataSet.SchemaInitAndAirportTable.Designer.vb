Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Airport")) Is Nothing) Then
                MyBase.Tables.Add(New AirportDataTable(ds.Tables("Airport")))
            End If
            If (Not (ds.Tables("avion")) Is Nothing) Then
                MyBase.Tables.Add(New avionDataTable(ds.Tables("avion")))
            End If
            If (Not (ds.Tables("Livre")) Is Nothing) Then
                MyBase.Tables.Add(New LivreDataTable(ds.Tables("Livre")))
            End If
            If (Not (ds.Tables("Pays")) Is Nothing) Then
                MyBase.Tables.Add(New PaysDataTable(ds.Tables("Pays")))
            End If
            If (Not (ds.Tables("Totalcdv")) Is Nothing) Then
                MyBase.Tables.Add(New TotalcdvDataTable(ds.Tables("Totalcdv")))
            End If
            If (Not (ds.Tables("Totalreport")) Is Nothing) Then
                MyBase.Tables.Add(New TotalreportDataTable(ds.Tables("Totalreport")))
            End If
            If (Not (ds.Tables("Pagecdv")) Is Nothing) Then
                MyBase.Tables.Add(New PagecdvDataTable(ds.Tables("Pagecdv")))
            End If
            If (Not (ds.Tables("PageListe")) Is Nothing) Then
                MyBase.Tables.Add(New PageListeDataTable(ds.Tables("PageListe")))
            End If
            If (Not (ds.Tables("Airport1")) Is Nothing) Then
                MyBase.Tables.Add(New Airport1DataTable(ds.Tables("Airport1")))
            End If
            If (Not (ds.Tables("Airport2")) Is Nothing) Then
                MyBase.Tables.Add(New Airport2DataTable(ds.Tables("Airport2")))
            End If
            If (Not (ds.Tables("Informations")) Is Nothing) Then
                MyBase.Tables.Add(New InformationsDataTable(ds.Tables("Informations")))
            End If
            If (Not (ds.Tables("Instructeurs")) Is Nothing) Then
                MyBase.Tables.Add(New InstructeursDataTable(ds.Tables("Instructeurs")))
            End If
            If (Not (ds.Tables("NbhVol")) Is Nothing) Then
                MyBase.Tables.Add(New NbhVolDataTable(ds.Tables("NbhVol")))
            End If
            If (Not (ds.Tables("Type_avion")) Is Nothing) Then
                MyBase.Tables.Add(New Type_avionDataTable(ds.Tables("Type_avion")))
            End If
            If (Not (ds.Tables("Matricule_avion")) Is Nothing) Then
                MyBase.Tables.Add(New Matricule_avionDataTable(ds.Tables("Matricule_avion")))
            End If
            If (Not (ds.Tables("Classe_avion")) Is Nothing) Then
                MyBase.Tables.Add(New Classe_avionDataTable(ds.Tables("Classe_avion")))
            End If
            If (Not (ds.Tables("Temps_par_Type")) Is Nothing) Then
                MyBase.Tables.Add(New Temps_par_TypeDataTable(ds.Tables("Temps_par_Type")))
            End If
            If (Not (ds.Tables("Temps_par_Matricule")) Is Nothing) Then
                MyBase.Tables.Add(New Temps_par_MatriculeDataTable(ds.Tables("Temps_par_Matricule")))
            End If
            If (Not (ds.Tables("Temps_par_Classe")) Is Nothing) Then
                MyBase.Tables.Add(New Temps_par_ClasseDataTable(ds.Tables("Temps_par_Classe")))
            End If
            If (Not (ds.Tables("Temps_par_Date")) Is Nothing) Then
                MyBase.Tables.Add(New Temps_par_DateDataTable(ds.Tables("Temps_par_Date")))
            End If
            If (Not (ds.Tables("Pilote")) Is Nothing) Then
                MyBase.Tables.Add(New PiloteDataTable(ds.Tables("Pilote")))
            End If
            If (Not (ds.Tables("ELEVE")) Is Nothing) Then
                MyBase.Tables.Add(New ELEVEDataTable(ds.Tables("ELEVE")))
            End If
            If (Not (ds.Tables("MATRICULEUTILES9")) Is Nothing) Then
                MyBase.Tables.Add(New MATRICULEUTILES9DataTable(ds.Tables("MATRICULEUTILES9")))
            End If
            If (Not (ds.Tables("MATRICULEUTILES_LOV")) Is Nothing) Then
                MyBase.Tables.Add(New MATRICULEUTILES_LOVDataTable(ds.Tables("MATRICULEUTILES_LOV")))
            End If
            If (Not (ds.Tables("Airport3")) Is Nothing) Then
                MyBase.Tables.Add(New Airport3DataTable(ds.Tables("Airport3")))
            End If
            If (Not (ds.Tables("Airport4")) Is Nothing) Then
                MyBase.Tables.Add(New Airport4DataTable(ds.Tables("Airport4")))
            End If
            If (Not (ds.Tables("TypeVol")) Is Nothing) Then
                MyBase.Tables.Add(New TypeVolDataTable(ds.Tables("TypeVol")))
            End If
            If (Not (ds.Tables("CarnetListe")) Is Nothing) Then
                MyBase.Tables.Add(New CarnetListeDataTable(ds.Tables("CarnetListe")))
            End If
            If (Not (ds.Tables("TattNuit")) Is Nothing) Then
                MyBase.Tables.Add(New TattNuitDataTable(ds.Tables("TattNuit")))
            End If
            If (Not (ds.Tables("TattJour")) Is Nothing) Then
                MyBase.Tables.Add(New TattJourDataTable(ds.Tables("TattJour")))
            End If
            If (Not (ds.Tables("Immat_LOV")) Is Nothing) Then
                MyBase.Tables.Add(New Immat_LOVDataTable(ds.Tables("Immat_LOV")))
            End If
            If (Not (ds.Tables("Pagecdv1")) Is Nothing) Then
                MyBase.Tables.Add(New Pagecdv1DataTable(ds.Tables("Pagecdv1")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAirport = CType(MyBase.Tables("Airport"),AirportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport) Is Nothing) Then
                Me.tableAirport.InitVars
            End If
        End If
        Me.tableavion = CType(MyBase.Tables("avion"),avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableavion) Is Nothing) Then
                Me.tableavion.InitVars
            End If
        End If
        Me.tableLivre = CType(MyBase.Tables("Livre"),LivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLivre) Is Nothing) Then
                Me.tableLivre.InitVars
            End If
        End If
        Me.tablePays = CType(MyBase.Tables("Pays"),PaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePays) Is Nothing) Then
                Me.tablePays.InitVars
            End If
        End If
        Me.tableTotalcdv = CType(MyBase.Tables("Totalcdv"),TotalcdvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalcdv) Is Nothing) Then
                Me.tableTotalcdv.InitVars
            End If
        End If
        Me.tableTotalreport = CType(MyBase.Tables("Totalreport"),TotalreportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTotalreport) Is Nothing) Then
                Me.tableTotalreport.InitVars
            End If
        End If
        Me.tablePagecdv = CType(MyBase.Tables("Pagecdv"),PagecdvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagecdv) Is Nothing) Then
                Me.tablePagecdv.InitVars
            End If
        End If
        Me.tablePageListe = CType(MyBase.Tables("PageListe"),PageListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePageListe) Is Nothing) Then
                Me.tablePageListe.InitVars
            End If
        End If
        Me.tableAirport1 = CType(MyBase.Tables("Airport1"),Airport1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport1) Is Nothing) Then
                Me.tableAirport1.InitVars
            End If
        End If
        Me.tableAirport2 = CType(MyBase.Tables("Airport2"),Airport2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport2) Is Nothing) Then
                Me.tableAirport2.InitVars
            End If
        End If
        Me.tableInformations = CType(MyBase.Tables("Informations"),InformationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInformations) Is Nothing) Then
                Me.tableInformations.InitVars
            End If
        End If
        Me.tableInstructeurs = CType(MyBase.Tables("Instructeurs"),InstructeursDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInstructeurs) Is Nothing) Then
                Me.tableInstructeurs.InitVars
            End If
        End If
        Me.tableNbhVol = CType(MyBase.Tables("NbhVol"),NbhVolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNbhVol) Is Nothing) Then
                Me.tableNbhVol.InitVars
            End If
        End If
        Me.tableType_avion = CType(MyBase.Tables("Type_avion"),Type_avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableType_avion) Is Nothing) Then
                Me.tableType_avion.InitVars
            End If
        End If
        Me.tableMatricule_avion = CType(MyBase.Tables("Matricule_avion"),Matricule_avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMatricule_avion) Is Nothing) Then
                Me.tableMatricule_avion.InitVars
            End If
        End If
        Me.tableClasse_avion = CType(MyBase.Tables("Classe_avion"),Classe_avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClasse_avion) Is Nothing) Then
                Me.tableClasse_avion.InitVars
            End If
        End If
        Me.tableTemps_par_Type = CType(MyBase.Tables("Temps_par_Type"),Temps_par_TypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemps_par_Type) Is Nothing) Then
                Me.tableTemps_par_Type.InitVars
            End If
        End If
        Me.tableTemps_par_Matricule = CType(MyBase.Tables("Temps_par_Matricule"),Temps_par_MatriculeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemps_par_Matricule) Is Nothing) Then
                Me.tableTemps_par_Matricule.InitVars
            End If
        End If
        Me.tableTemps_par_Classe = CType(MyBase.Tables("Temps_par_Classe"),Temps_par_ClasseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemps_par_Classe) Is Nothing) Then
                Me.tableTemps_par_Classe.InitVars
            End If
        End If
        Me.tableTemps_par_Date = CType(MyBase.Tables("Temps_par_Date"),Temps_par_DateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemps_par_Date) Is Nothing) Then
                Me.tableTemps_par_Date.InitVars
            End If
        End If
        Me.tablePilote = CType(MyBase.Tables("Pilote"),PiloteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilote) Is Nothing) Then
                Me.tablePilote.InitVars
            End If
        End If
        Me.tableELEVE = CType(MyBase.Tables("ELEVE"),ELEVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableELEVE) Is Nothing) Then
                Me.tableELEVE.InitVars
            End If
        End If
        Me.tableMATRICULEUTILES9 = CType(MyBase.Tables("MATRICULEUTILES9"),MATRICULEUTILES9DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMATRICULEUTILES9) Is Nothing) Then
                Me.tableMATRICULEUTILES9.InitVars
            End If
        End If
        Me.tableMATRICULEUTILES_LOV = CType(MyBase.Tables("MATRICULEUTILES_LOV"),MATRICULEUTILES_LOVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMATRICULEUTILES_LOV) Is Nothing) Then
                Me.tableMATRICULEUTILES_LOV.InitVars
            End If
        End If
        Me.tableAirport3 = CType(MyBase.Tables("Airport3"),Airport3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport3) Is Nothing) Then
                Me.tableAirport3.InitVars
            End If
        End If
        Me.tableAirport4 = CType(MyBase.Tables("Airport4"),Airport4DataTable)
        If (initTable = true) Then
            If (Not (Me.tableAirport4) Is Nothing) Then
                Me.tableAirport4.InitVars
            End If
        End If
        Me.tableTypeVol = CType(MyBase.Tables("TypeVol"),TypeVolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeVol) Is Nothing) Then
                Me.tableTypeVol.InitVars
            End If
        End If
        Me.tableCarnetListe = CType(MyBase.Tables("CarnetListe"),CarnetListeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarnetListe) Is Nothing) Then
                Me.tableCarnetListe.InitVars
            End If
        End If
        Me.tableTattNuit = CType(MyBase.Tables("TattNuit"),TattNuitDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTattNuit) Is Nothing) Then
                Me.tableTattNuit.InitVars
            End If
        End If
        Me.tableTattJour = CType(MyBase.Tables("TattJour"),TattJourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTattJour) Is Nothing) Then
                Me.tableTattJour.InitVars
            End If
        End If
        Me.tableImmat_LOV = CType(MyBase.Tables("Immat_LOV"),Immat_LOVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImmat_LOV) Is Nothing) Then
                Me.tableImmat_LOV.InitVars
            End If
        End If
        Me.tablePagecdv1 = CType(MyBase.Tables("Pagecdv1"),Pagecdv1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagecdv1) Is Nothing) Then
                Me.tablePagecdv1.InitVars
            End If
        End If
        Me.relationPays_Airport = Me.Relations("Pays_Airport")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Carnet_de_volDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Carnet_de_volDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAirport = New AirportDataTable()
        MyBase.Tables.Add(Me.tableAirport)
        Me.tableavion = New avionDataTable()
        MyBase.Tables.Add(Me.tableavion)
        Me.tableLivre = New LivreDataTable()
        MyBase.Tables.Add(Me.tableLivre)
        Me.tablePays = New PaysDataTable()
        MyBase.Tables.Add(Me.tablePays)
        Me.tableTotalcdv = New TotalcdvDataTable()
        MyBase.Tables.Add(Me.tableTotalcdv)
        Me.tableTotalreport = New TotalreportDataTable()
        MyBase.Tables.Add(Me.tableTotalreport)
        Me.tablePagecdv = New PagecdvDataTable()
        MyBase.Tables.Add(Me.tablePagecdv)
        Me.tablePageListe = New PageListeDataTable()
        MyBase.Tables.Add(Me.tablePageListe)
        Me.tableAirport1 = New Airport1DataTable()
        MyBase.Tables.Add(Me.tableAirport1)
        Me.tableAirport2 = New Airport2DataTable()
        MyBase.Tables.Add(Me.tableAirport2)
        Me.tableInformations = New InformationsDataTable()
        MyBase.Tables.Add(Me.tableInformations)
        Me.tableInstructeurs = New InstructeursDataTable()
        MyBase.Tables.Add(Me.tableInstructeurs)
        Me.tableNbhVol = New NbhVolDataTable()
        MyBase.Tables.Add(Me.tableNbhVol)
        Me.tableType_avion = New Type_avionDataTable()
        MyBase.Tables.Add(Me.tableType_avion)
        Me.tableMatricule_avion = New Matricule_avionDataTable()
        MyBase.Tables.Add(Me.tableMatricule_avion)
        Me.tableClasse_avion = New Classe_avionDataTable()
        MyBase.Tables.Add(Me.tableClasse_avion)
        Me.tableTemps_par_Type = New Temps_par_TypeDataTable()
        MyBase.Tables.Add(Me.tableTemps_par_Type)
        Me.tableTemps_par_Matricule = New Temps_par_MatriculeDataTable()
        MyBase.Tables.Add(Me.tableTemps_par_Matricule)
        Me.tableTemps_par_Classe = New Temps_par_ClasseDataTable()
        MyBase.Tables.Add(Me.tableTemps_par_Classe)
        Me.tableTemps_par_Date = New Temps_par_DateDataTable()
        MyBase.Tables.Add(Me.tableTemps_par_Date)
        Me.tablePilote = New PiloteDataTable()
        MyBase.Tables.Add(Me.tablePilote)
        Me.tableELEVE = New ELEVEDataTable()
        MyBase.Tables.Add(Me.tableELEVE)
        Me.tableMATRICULEUTILES9 = New MATRICULEUTILES9DataTable()
        MyBase.Tables.Add(Me.tableMATRICULEUTILES9)
        Me.tableMATRICULEUTILES_LOV = New MATRICULEUTILES_LOVDataTable()
        MyBase.Tables.Add(Me.tableMATRICULEUTILES_LOV)
        Me.tableAirport3 = New Airport3DataTable()
        MyBase.Tables.Add(Me.tableAirport3)
        Me.tableAirport4 = New Airport4DataTable()
        MyBase.Tables.Add(Me.tableAirport4)
        Me.tableTypeVol = New TypeVolDataTable()
        MyBase.Tables.Add(Me.tableTypeVol)
        Me.tableCarnetListe = New CarnetListeDataTable()
        MyBase.Tables.Add(Me.tableCarnetListe)
        Me.tableTattNuit = New TattNuitDataTable()
        MyBase.Tables.Add(Me.tableTattNuit)
        Me.tableTattJour = New TattJourDataTable()
        MyBase.Tables.Add(Me.tableTattJour)
        Me.tableImmat_LOV = New Immat_LOVDataTable()
        MyBase.Tables.Add(Me.tableImmat_LOV)
        Me.tablePagecdv1 = New Pagecdv1DataTable()
        MyBase.Tables.Add(Me.tablePagecdv1)
        Me.relationPays_Airport = New Global.System.Data.DataRelation("Pays_Airport", New Global.System.Data.DataColumn() {Me.tablePays.CodeColumn}, New Global.System.Data.DataColumn() {Me.tableAirport.Code_PaysColumn}, false)
        Me.Relations.Add(Me.relationPays_Airport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeavion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLivre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalcdv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTotalreport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagecdv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePageListe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInformations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeInstructeurs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNbhVol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeType_avion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMatricule_avion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeClasse_avion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemps_par_Type() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemps_par_Matricule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemps_par_Classe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemps_par_Date() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePilote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeELEVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMATRICULEUTILES9() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMATRICULEUTILES_LOV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTypeVol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCarnetListe() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTattNuit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTattJour() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeImmat_LOV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagecdv1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Carnet_de_volDataSet = New Carnet_de_volDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AirportDataTable
        Inherits Global.System.Data.TypedTableBase(Of AirportRow)
        
        Private columnCode_Pays As Global.System.Data.DataColumn
        
        Private columnOACI As Global.System.Data.DataColumn
        
        Private columnLibelle As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Airport"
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
        Public ReadOnly Property Code_PaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode_Pays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OACIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOACI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LibelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibelle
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AirportRow
            Get
                Return CType(Me.Rows(index),AirportRow)
            End Get
        End Property
        
        Public Event AirportRowChanging As AirportRowChangeEventHandler
        
    End Class
    
End Class
