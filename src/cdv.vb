' Designer-generated partial Windows form class that declares the grid columns and the counters
' the rest of the form uses; WithEvents on the columns lets Handles-based handlers attach to them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cdv
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access makes these columns reachable from any code in the same assembly, not only
    ''' from this form.
    ''' </summary>
    Friend WithEvents TMNCBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TMNCPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TINSDCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TINSSOLODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSIMUDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TITTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIFRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TATTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TCOUTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TVOLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box column, so its cells show as check boxes rather than text.
    ''' </summary>
    Friend WithEvents CLOTUREDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ELEVEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLUBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPEATTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NMRCARNETDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDCBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADACBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public fields, so any code holding the form instance can read or overwrite them without
    ''' checks.
    ''' </summary>
    Public pagemax As Integer
    Public pagenum As Integer
    Public carnetmax As Integer
    ''' <summary>
    ''' Declared Short, unlike its Integer neighbours, so it holds values only up to 32767.
    ''' </summary>
    Public nocarnet As Short
    Public monid As Integer
    ''' <summary>
    ''' Hours and minutes are held as two separate private integers.
    ''' </summary>
    Private TotalHeures As Integer
    Private TotalMinutes As Integer
    ''' <summary>
    ''' Holds a reference to one grid row and is Nothing until assigned.
    ''' </summary>
    Private monenreg As DataGridViewRow

End Class
