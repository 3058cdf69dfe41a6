' Declares the designer-side fields of a Windows Forms flight-entry form: input controls, labels
' and group boxes, plus the typed dataset, table adapters and binding sources that supply its
' data. Each control and data component field is Friend WithEvents, so other parts of this partial
' class can attach handlers with Handles clauses, and Visual Basic moves those handlers whenever a
' field is reassigned. The five Public fields at the end are plain state that any code holding the
' form instance can read or write, separate from the bound controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different dataset moves Handles-bound handlers
    ''' to the new instance, but binding sources keep whatever DataSource object they were given.
    ''' </summary>
    Friend WithEvents Carnet_de_volDataSet As Carnet_Bleu.Carnet_de_volDataSet
    ''' <summary>
    ''' A BindingSource keeps a current position over its list, so controls bound through the same
    ''' source show the same row, while controls bound through different sources move independently.
    ''' </summary>
    Friend WithEvents PagecdvBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A second adapter of this same type is declared as PagecdvTableAdapter1, so changes to
    ''' queries or connections for this table must account for both instances.
    ''' </summary>
    Friend WithEvents PagecdvTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter
    ''' <summary>
    ''' In a typed dataset, the TableAdapterManager saves changes across several tables through
    ''' UpdateAll, using only the adapters assigned to its properties.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AvionTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.avionTableAdapter
    Friend WithEvents AvionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Typeavion As System.Windows.Forms.TextBox
    Friend WithEvents Classe As System.Windows.Forms.TextBox
    Friend WithEvents CBNature As System.Windows.Forms.ComboBox
    Friend WithEvents Proprietaire As System.Windows.Forms.TextBox
    Friend WithEvents propriolb As System.Windows.Forms.Label
    ''' <summary>
    ''' The Value of a DateTimePicker is always a Date, so unlike the text boxes this input cannot
    ''' be left empty.
    ''' </summary>
    Friend WithEvents Datevol As System.Windows.Forms.DateTimePicker
    Friend WithEvents ADDLB As System.Windows.Forms.Label
    Friend WithEvents COMBOADDCB As System.Windows.Forms.ComboBox
    Friend WithEvents ADALB As System.Windows.Forms.Label
    Friend WithEvents COMBOADACB As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only among siblings of the same container, so moving one
    ''' into another GroupBox changes which choices are exclusive.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Fonction As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Text of a MaskedTextBox depends on its TextMaskFormat, which decides whether literals
    ''' and prompt characters are included, so any numeric parsing of these fields must match that
    ''' setting.
    ''' </summary>
    Friend WithEvents MTBIFR As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MTCout As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Coutsolo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Mtatterro As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TBObservation As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents commentlb As System.Windows.Forms.Label
    Friend WithEvents TBFONCTION As System.Windows.Forms.TextBox
    Friend WithEvents Lbtypatt As System.Windows.Forms.Label
    Friend WithEvents CoutDC As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lbnature As System.Windows.Forms.Label
    Friend WithEvents AirportTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.AirportTableAdapter
    Friend WithEvents AirportBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Airport, Airport1 through Airport4 are distinct generated adapter types, and each fills its
    ''' own table in the dataset.
    ''' </summary>
    Friend WithEvents Airport1TableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport1TableAdapter
    Friend WithEvents Airport1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Airport2TableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport2TableAdapter
    Friend WithEvents RBImmat5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBImmat4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Lb_autreimmat As System.Windows.Forms.Label
    Friend WithEvents MATRICULEUTILES_LOVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MATRICULEUTILES_LOVTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.MATRICULEUTILES_LOVTableAdapter
    Friend WithEvents tbaddcb As System.Windows.Forms.ComboBox
    Friend WithEvents tbadacb As System.Windows.Forms.ComboBox
    Friend WithEvents Airport3TableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport3TableAdapter
    Friend WithEvents Airport3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Airport4TableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport4TableAdapter
    Friend WithEvents Airport4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TypeVolTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TypeVolTableAdapter
    Friend WithEvents TypeVolBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PagecdvTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter
    Friend WithEvents ImmatLOVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Immat_LOVTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Immat_LOVTableAdapter

    ''' <summary>
    ''' With no initializer these strings are Nothing until assigned, so calling a String method on
    ''' them before that throws NullReferenceException.
    ''' </summary>
    Public champnature, champde, champa As String
    ''' <summary>
    ''' Date is a value type, so an unassigned dte_vol holds Date.MinValue rather than Nothing, and
    ''' a null check cannot tell whether it was set.
    ''' </summary>
    Public dte_vol As Date
    ''' <summary>
    ''' DataRow is a reference type, so edits made through this field reach the same row object that
    ''' its table and any other holder see; the field is Nothing until assigned.
    ''' </summary>
    Public lignenature As DataRow

End Class
