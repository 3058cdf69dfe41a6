<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoPilote
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoPilote))
        Me.Nompilote = New System.Windows.Forms.TextBox()
        Me.LBNom = New System.Windows.Forms.Label()
        Me.LBPrenom = New System.Windows.Forms.TextBox()
        Me.DateNaissance = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LBTypeLicence = New System.Windows.Forms.Label()
        Me.CBTypeLicence = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateLicence = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateVisite = New System.Windows.Forms.DateTimePicker()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker5 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Carnet_de_volDataSet = New Carnet_Bleu.Carnet_de_volDataSet()
        Me.PiloteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PiloteTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PiloteTableAdapter()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PiloteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Nompilote
        '
        Me.Nompilote.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Carnet_de_volDataSet, "Pilote.Nom", True))
        resources.ApplyResources(Me.Nompilote, "Nompilote")
        Me.Nompilote.Name = "Nompilote"
        '
        'LBNom
        '
        resources.ApplyResources(Me.LBNom, "LBNom")
        Me.LBNom.Name = "LBNom"
        '
        'LBPrenom
        '
        Me.LBPrenom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Carnet_de_volDataSet, "Pilote.Prenom", True))
        resources.ApplyResources(Me.LBPrenom, "LBPrenom")
        Me.LBPrenom.Name = "LBPrenom"
        '
        'DateNaissance
        '
        resources.ApplyResources(Me.DateNaissance, "DateNaissance")
        Me.DateNaissance.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "DateNaissance", True))
        Me.DateNaissance.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "DateNaissance", True))
        Me.DateNaissance.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateNaissance.Name = "DateNaissance"
        Me.DateNaissance.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LBTypeLicence
        '
        resources.ApplyResources(Me.LBTypeLicence, "LBTypeLicence")
        Me.LBTypeLicence.Name = "LBTypeLicence"
        '
        'CBTypeLicence
        '
        Me.CBTypeLicence.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBTypeLicence.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CBTypeLicence.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "TypeLicence", True))
        Me.CBTypeLicence.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PiloteBindingSource, "TypeLicence", True))
        Me.CBTypeLicence.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.PiloteBindingSource, "TypeLicence", True))
        resources.ApplyResources(Me.CBTypeLicence, "CBTypeLicence")
        Me.CBTypeLicence.FormattingEnabled = True
        Me.CBTypeLicence.Items.AddRange(New Object() {resources.GetString("CBTypeLicence.Items"), resources.GetString("CBTypeLicence.Items1"), resources.GetString("CBTypeLicence.Items2")})
        Me.CBTypeLicence.Name = "CBTypeLicence"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'DateLicence
        '
        resources.ApplyResources(Me.DateLicence, "DateLicence")
        Me.DateLicence.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "DateLicence", True))
        Me.DateLicence.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "DateLicence", True))
        Me.DateLicence.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateLicence.Name = "DateLicence"
        Me.DateLicence.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'DateVisite
        '
        resources.ApplyResources(Me.DateVisite, "DateVisite")
        Me.DateVisite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "DateVisiteMed", True))
        Me.DateVisite.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "DateVisiteMed", True))
        Me.DateVisite.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateVisite.Name = "DateVisite"
        Me.DateVisite.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripLabel1, Me.toolStripSeparator, Me.EnregistrerToolStripButton})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.exit_32x32
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        resources.ApplyResources(Me.toolStripSeparator, "toolStripSeparator")
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.EnregistrerToolStripButton, "EnregistrerToolStripButton")
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "QualifNuit", True))
        Me.DateTimePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "QualifNuit", True))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        resources.ApplyResources(Me.DateTimePicker2, "DateTimePicker2")
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "QualifTrainR", True))
        Me.DateTimePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "QualifTrainR", True))
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'DateTimePicker3
        '
        resources.ApplyResources(Me.DateTimePicker3, "DateTimePicker3")
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "QualifHydravion", True))
        Me.DateTimePicker3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "QualifHydravion", True))
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'DateTimePicker4
        '
        resources.ApplyResources(Me.DateTimePicker4, "DateTimePicker4")
        Me.DateTimePicker4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "QualifMontagne", True))
        Me.DateTimePicker4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "QualifMontagne", True))
        Me.DateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'DateTimePicker5
        '
        resources.ApplyResources(Me.DateTimePicker5, "DateTimePicker5")
        Me.DateTimePicker5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PiloteBindingSource, "QualifIFR", True))
        Me.DateTimePicker5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PiloteBindingSource, "QualifIFR", True))
        Me.DateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker5.Name = "DateTimePicker5"
        Me.DateTimePicker5.Value = New Date(2009, 7, 11, 0, 0, 0, 0)
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Carnet_de_volDataSet, "Pilote.AutresQualifs", True))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Carnet_de_volDataSet
        '
        Me.Carnet_de_volDataSet.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PiloteBindingSource
        '
        Me.PiloteBindingSource.DataMember = "Pilote"
        Me.PiloteBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'PiloteTableAdapter1
        '
        Me.PiloteTableAdapter1.ClearBeforeFill = True
        '
        'InfoPilote
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DateTimePicker5)
        Me.Controls.Add(Me.DateTimePicker4)
        Me.Controls.Add(Me.DateTimePicker3)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.DateVisite)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateLicence)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CBTypeLicence)
        Me.Controls.Add(Me.LBTypeLicence)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateNaissance)
        Me.Controls.Add(Me.LBPrenom)
        Me.Controls.Add(Me.LBNom)
        Me.Controls.Add(Me.Nompilote)
        Me.Name = "InfoPilote"
        Me.TopMost = True
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PiloteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PiloteTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PiloteTableAdapter
    Friend WithEvents Nompilote As System.Windows.Forms.TextBox
    Friend WithEvents PiloteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Carnet_de_volDataSet As Carnet_Bleu.Carnet_de_volDataSet
    Friend WithEvents LBNom As System.Windows.Forms.Label
    Friend WithEvents LBPrenom As System.Windows.Forms.TextBox
    Friend WithEvents DateNaissance As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBTypeLicence As System.Windows.Forms.Label
    Friend WithEvents CBTypeLicence As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateLicence As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateVisite As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
