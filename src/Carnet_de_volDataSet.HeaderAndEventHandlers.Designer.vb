Option Strict Off
Option Explicit On

<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.VisualStudio.Editors.DesignerCategoryAttributeGenerator", "10.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Carnet_de_volDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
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
            Me.InitClass
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.IsBinarySerialized(reader) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ds.ReadXml(reader)
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
        Me.InitVars
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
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
        Me.tablePays = CType(MyBase.Tables("Pays"),PaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePays) Is Nothing) Then
                Me.tablePays.InitVars
            End If
        End If
        Me.tableavion = CType(MyBase.Tables("avion"),avionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableavion) Is Nothing) Then
                Me.tableavion.InitVars
            End If
        End If
        Me.tablePilote = CType(MyBase.Tables("Pilote"),PiloteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePilote) Is Nothing) Then
                Me.tablePilote.InitVars
            End If
        End If
        Me.tablePagecdv = CType(MyBase.Tables("Pagecdv"),PagecdvDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePagecdv) Is Nothing) Then
                Me.tablePagecdv.InitVars
            End If
        End If
        Me.tableLivre = CType(MyBase.Tables("Livre"),LivreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLivre) Is Nothing) Then
                Me.tableLivre.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Carnet_de_volDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/Carnet_de_volDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAirport = New AirportDataTable()
        MyBase.Tables.Add(Me.tableAirport)
        Me.tableAirport1 = New Airport1DataTable()
        MyBase.Tables.Add(Me.tableAirport1)
        Me.tableAirport2 = New Airport2DataTable()
        MyBase.Tables.Add(Me.tableAirport2)
        Me.tablePays = New PaysDataTable()
        MyBase.Tables.Add(Me.tablePays)
        Me.tableavion = New avionDataTable()
        MyBase.Tables.Add(Me.tableavion)
        Me.tablePilote = New PiloteDataTable()
        MyBase.Tables.Add(Me.tablePilote)
        Me.tablePagecdv = New PagecdvDataTable()
        MyBase.Tables.Add(Me.tablePagecdv)
        Me.tableLivre = New LivreDataTable()
        MyBase.Tables.Add(Me.tableLivre)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAirport() As Boolean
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
    Private Function ShouldSerializePays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeavion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePilote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePagecdv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Public Delegate Sub AirportRowChangeEventHandler(ByVal sender As Object, ByVal e As AirportRowChangeEvent)
    
    Public Delegate Sub Airport1RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport1RowChangeEvent)
    
    Public Delegate Sub Airport2RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport2RowChangeEvent)
    
    Public Delegate Sub PaysRowChangeEventHandler(ByVal sender As Object, ByVal e As PaysRowChangeEvent)
    
    Public Delegate Sub avionRowChangeEventHandler(ByVal sender As Object, ByVal e As avionRowChangeEvent)
    
    Public Delegate Sub PiloteRowChangeEventHandler(ByVal sender As Object, ByVal e As PiloteRowChangeEvent)
    
    Public Delegate Sub PagecdvRowChangeEventHandler(ByVal sender As Object, ByVal e As PagecdvRowChangeEvent)
    
    Public Delegate Sub LivreRowChangeEventHandler(ByVal sender As Object, ByVal e As LivreRowChangeEvent)
    
End Class
