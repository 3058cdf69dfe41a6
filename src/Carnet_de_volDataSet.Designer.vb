<Global.System.Serializable(),  _
 Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.Design.HelpKeyword("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlRoot("Carnet_de_volDataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAirport As AirportDataTable
    
    Private tableavion As avionDataTable
    
    Private tableLivre As LivreDataTable
    
    Private tablePays As PaysDataTable
    
    Private tableTotalcdv As TotalcdvDataTable
    
    Private tableTotalreport As TotalreportDataTable
    
    Private tablePagecdv As PagecdvDataTable
    
    Private tablePageListe As PageListeDataTable
    
    Private tableAirport1 As Airport1DataTable
    
    Private tableAirport2 As Airport2DataTable
    
    Private tableInformations As InformationsDataTable
    
    Private tableInstructeurs As InstructeursDataTable
    
    Private tableNbhVol As NbhVolDataTable
    
    Private tableType_avion As Type_avionDataTable
    
    Private tableMatricule_avion As Matricule_avionDataTable
    
    Private tableClasse_avion As Classe_avionDataTable
    
    Private tableTemps_par_Type As Temps_par_TypeDataTable
    
    Private tableTemps_par_Matricule As Temps_par_MatriculeDataTable
    
    Private tableTemps_par_Classe As Temps_par_ClasseDataTable
    
    Private tableTemps_par_Date As Temps_par_DateDataTable
    
    Private tablePilote As PiloteDataTable
    
    Private tableELEVE As ELEVEDataTable
    
    Private tableMATRICULEUTILES9 As MATRICULEUTILES9DataTable
    
    Private tableMATRICULEUTILES_LOV As MATRICULEUTILES_LOVDataTable
    
    Private tableAirport3 As Airport3DataTable
    
    Private tableAirport4 As Airport4DataTable
    
    Private tableTypeVol As TypeVolDataTable
    
    Private tableCarnetListe As CarnetListeDataTable
    
    Private tableTattNuit As TattNuitDataTable
    
    Private tableTattJour As TattJourDataTable
    
    Private tableImmat_LOV As Immat_LOVDataTable
    
    Private tablePagecdv1 As Pagecdv1DataTable
    
    Private relationPays_Airport As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Airport() As AirportDataTable
        Get
            Return Me.tableAirport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property avion() As avionDataTable
        Get
            Return Me.tableavion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Livre() As LivreDataTable
        Get
            Return Me.tableLivre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Pays() As PaysDataTable
        Get
            Return Me.tablePays
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Totalcdv() As TotalcdvDataTable
        Get
            Return Me.tableTotalcdv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Totalreport() As TotalreportDataTable
        Get
            Return Me.tableTotalreport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Pagecdv() As PagecdvDataTable
        Get
            Return Me.tablePagecdv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property PageListe() As PageListeDataTable
        Get
            Return Me.tablePageListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Airport1() As Airport1DataTable
        Get
            Return Me.tableAirport1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Airport2() As Airport2DataTable
        Get
            Return Me.tableAirport2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Informations() As InformationsDataTable
        Get
            Return Me.tableInformations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Instructeurs() As InstructeursDataTable
        Get
            Return Me.tableInstructeurs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property NbhVol() As NbhVolDataTable
        Get
            Return Me.tableNbhVol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Type_avion() As Type_avionDataTable
        Get
            Return Me.tableType_avion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Matricule_avion() As Matricule_avionDataTable
        Get
            Return Me.tableMatricule_avion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Classe_avion() As Classe_avionDataTable
        Get
            Return Me.tableClasse_avion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Temps_par_Type() As Temps_par_TypeDataTable
        Get
            Return Me.tableTemps_par_Type
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Temps_par_Matricule() As Temps_par_MatriculeDataTable
        Get
            Return Me.tableTemps_par_Matricule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Temps_par_Classe() As Temps_par_ClasseDataTable
        Get
            Return Me.tableTemps_par_Classe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Temps_par_Date() As Temps_par_DateDataTable
        Get
            Return Me.tableTemps_par_Date
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Pilote() As PiloteDataTable
        Get
            Return Me.tablePilote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property ELEVE() As ELEVEDataTable
        Get
            Return Me.tableELEVE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property MATRICULEUTILES9() As MATRICULEUTILES9DataTable
        Get
            Return Me.tableMATRICULEUTILES9
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property MATRICULEUTILES_LOV() As MATRICULEUTILES_LOVDataTable
        Get
            Return Me.tableMATRICULEUTILES_LOV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Airport3() As Airport3DataTable
        Get
            Return Me.tableAirport3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Airport4() As Airport4DataTable
        Get
            Return Me.tableAirport4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TypeVol() As TypeVolDataTable
        Get
            Return Me.tableTypeVol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property CarnetListe() As CarnetListeDataTable
        Get
            Return Me.tableCarnetListe
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TattNuit() As TattNuitDataTable
        Get
            Return Me.tableTattNuit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property TattJour() As TattJourDataTable
        Get
            Return Me.tableTattJour
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Immat_LOV() As Immat_LOVDataTable
        Get
            Return Me.tableImmat_LOV
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Pagecdv1() As Pagecdv1DataTable
        Get
            Return Me.tablePagecdv1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Carnet_de_volDataSet = CType(MyBase.Clone,Carnet_de_volDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
