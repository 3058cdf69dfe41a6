Option Strict Off
Option Explicit On

Partial Public Class Carnet_de_volDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AirportRowChangeEventHandler(ByVal sender As Object, ByVal e As AirportRowChangeEvent)
    
    Public Delegate Sub avionRowChangeEventHandler(ByVal sender As Object, ByVal e As avionRowChangeEvent)
    
    Public Delegate Sub LivreRowChangeEventHandler(ByVal sender As Object, ByVal e As LivreRowChangeEvent)
    
    Public Delegate Sub PaysRowChangeEventHandler(ByVal sender As Object, ByVal e As PaysRowChangeEvent)
    
    Public Delegate Sub TotalcdvRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalcdvRowChangeEvent)
    
    Public Delegate Sub TotalreportRowChangeEventHandler(ByVal sender As Object, ByVal e As TotalreportRowChangeEvent)
    
    Public Delegate Sub PagecdvRowChangeEventHandler(ByVal sender As Object, ByVal e As PagecdvRowChangeEvent)
    
    Public Delegate Sub PageListeRowChangeEventHandler(ByVal sender As Object, ByVal e As PageListeRowChangeEvent)
    
    Public Delegate Sub Airport1RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport1RowChangeEvent)
    
    Public Delegate Sub Airport2RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport2RowChangeEvent)
    
    Public Delegate Sub InformationsRowChangeEventHandler(ByVal sender As Object, ByVal e As InformationsRowChangeEvent)
    
    Public Delegate Sub InstructeursRowChangeEventHandler(ByVal sender As Object, ByVal e As InstructeursRowChangeEvent)
    
    Public Delegate Sub NbhVolRowChangeEventHandler(ByVal sender As Object, ByVal e As NbhVolRowChangeEvent)
    
    Public Delegate Sub Type_avionRowChangeEventHandler(ByVal sender As Object, ByVal e As Type_avionRowChangeEvent)
    
    Public Delegate Sub Matricule_avionRowChangeEventHandler(ByVal sender As Object, ByVal e As Matricule_avionRowChangeEvent)
    
    Public Delegate Sub Classe_avionRowChangeEventHandler(ByVal sender As Object, ByVal e As Classe_avionRowChangeEvent)
    
    Public Delegate Sub Temps_par_TypeRowChangeEventHandler(ByVal sender As Object, ByVal e As Temps_par_TypeRowChangeEvent)
    
    Public Delegate Sub Temps_par_MatriculeRowChangeEventHandler(ByVal sender As Object, ByVal e As Temps_par_MatriculeRowChangeEvent)
    
    Public Delegate Sub Temps_par_ClasseRowChangeEventHandler(ByVal sender As Object, ByVal e As Temps_par_ClasseRowChangeEvent)
    
    Public Delegate Sub Temps_par_DateRowChangeEventHandler(ByVal sender As Object, ByVal e As Temps_par_DateRowChangeEvent)
    
    Public Delegate Sub PiloteRowChangeEventHandler(ByVal sender As Object, ByVal e As PiloteRowChangeEvent)
    
    Public Delegate Sub ELEVERowChangeEventHandler(ByVal sender As Object, ByVal e As ELEVERowChangeEvent)
    
    Public Delegate Sub MATRICULEUTILES9RowChangeEventHandler(ByVal sender As Object, ByVal e As MATRICULEUTILES9RowChangeEvent)
    
    Public Delegate Sub MATRICULEUTILES_LOVRowChangeEventHandler(ByVal sender As Object, ByVal e As MATRICULEUTILES_LOVRowChangeEvent)
    
    Public Delegate Sub Airport3RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport3RowChangeEvent)
    
    Public Delegate Sub Airport4RowChangeEventHandler(ByVal sender As Object, ByVal e As Airport4RowChangeEvent)
    
    Public Delegate Sub TypeVolRowChangeEventHandler(ByVal sender As Object, ByVal e As TypeVolRowChangeEvent)
    
    Public Delegate Sub CarnetListeRowChangeEventHandler(ByVal sender As Object, ByVal e As CarnetListeRowChangeEvent)
    
    Public Delegate Sub TattNuitRowChangeEventHandler(ByVal sender As Object, ByVal e As TattNuitRowChangeEvent)
    
    Public Delegate Sub TattJourRowChangeEventHandler(ByVal sender As Object, ByVal e As TattJourRowChangeEvent)
    
    Public Delegate Sub Immat_LOVRowChangeEventHandler(ByVal sender As Object, ByVal e As Immat_LOVRowChangeEvent)
    
    Public Delegate Sub Pagecdv1RowChangeEventHandler(ByVal sender As Object, ByVal e As Pagecdv1RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaysRow)
        
        Private columnlb_FR As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnlb_EN As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pays"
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
        Public ReadOnly Property lb_FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlb_FR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lb_ENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlb_EN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PaysRow
            Get
                Return CType(Me.Rows(index),PaysRow)
            End Get
        End Property
        
        Public Event PaysRowChanging As PaysRowChangeEventHandler
        
        Public Event PaysRowChanged As PaysRowChangeEventHandler
        
        Public Event PaysRowDeleting As PaysRowChangeEventHandler
        
        Public Event PaysRowDeleted As PaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPaysRow(ByVal row As PaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPaysRow(ByVal lb_FR As String, ByVal Code As String, ByVal lb_EN As String) As PaysRow
            Dim rowPaysRow As PaysRow = CType(Me.NewRow,PaysRow)
            Dim columnValuesArray() As Object = New Object() {lb_FR, Code, lb_EN}
            rowPaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaysRow)
            Return rowPaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaysDataTable = CType(MyBase.Clone,PaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlb_FR = MyBase.Columns("lb_FR")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnlb_EN = MyBase.Columns("lb_EN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlb_FR = New Global.System.Data.DataColumn("lb_FR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlb_FR)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnlb_EN = New Global.System.Data.DataColumn("lb_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlb_EN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPaysRow() As PaysRow
            Return CType(Me.NewRow,PaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PaysRowChangedEvent) Is Nothing) Then
                RaiseEvent PaysRowChanged(Me, New PaysRowChangeEvent(CType(e.Row,PaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PaysRowChangingEvent) Is Nothing) Then
                RaiseEvent PaysRowChanging(Me, New PaysRowChangeEvent(CType(e.Row,PaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent PaysRowDeleted(Me, New PaysRowChangeEvent(CType(e.Row,PaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent PaysRowDeleting(Me, New PaysRowChangeEvent(CType(e.Row,PaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePaysRow(ByVal row As PaysRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Immat_LOVRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Immat_LOVRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Immat_LOVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Immat_LOVRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Pagecdv1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Pagecdv1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Pagecdv1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Pagecdv1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
