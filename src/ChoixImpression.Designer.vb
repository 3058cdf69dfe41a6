<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoixImpression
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
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoixImpression))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.B_Excel = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.B_OpenOffice = New System.Windows.Forms.Button
        Me.LabelOO = New System.Windows.Forms.Label
        Me.LabelMS = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Cb_C_de = New System.Windows.Forms.ComboBox
        Me.CarnetListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Carnet_de_volDataSet = New Carnet_Bleu.Carnet_de_volDataSet
        Me.Cb_P_de = New System.Windows.Forms.ComboBox
        Me.PageListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cb_P_a = New System.Windows.Forms.ComboBox
        Me.PageListeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cb_C_a = New System.Windows.Forms.ComboBox
        Me.CarnetListeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.CarnetListeTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.CarnetListeTableAdapter
        Me.PageListeTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PageListeTableAdapter
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.CarnetListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PageListeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarnetListeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.B_Excel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.B_OpenOffice, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(18, 95)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(475, 129)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'B_Excel
        '
        Me.B_Excel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.B_Excel.Image = CType(resources.GetObject("B_Excel.Image"), System.Drawing.Image)
        Me.B_Excel.Location = New System.Drawing.Point(14, 3)
        Me.B_Excel.Name = "B_Excel"
        Me.B_Excel.Size = New System.Drawing.Size(130, 123)
        Me.B_Excel.TabIndex = 0
        Me.B_Excel.UseMnemonic = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(203, 53)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annuler"
        '
        'B_OpenOffice
        '
        Me.B_OpenOffice.Image = CType(resources.GetObject("B_OpenOffice.Image"), System.Drawing.Image)
        Me.B_OpenOffice.Location = New System.Drawing.Point(319, 3)
        Me.B_OpenOffice.Name = "B_OpenOffice"
        Me.B_OpenOffice.Size = New System.Drawing.Size(130, 123)
        Me.B_OpenOffice.TabIndex = 2
        Me.B_OpenOffice.UseVisualStyleBackColor = True
        '
        'LabelOO
        '
        Me.LabelOO.AutoSize = True
        Me.LabelOO.BackColor = System.Drawing.Color.Transparent
        Me.LabelOO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOO.ForeColor = System.Drawing.Color.Red
        Me.LabelOO.Location = New System.Drawing.Point(320, 230)
        Me.LabelOO.Name = "LabelOO"
        Me.LabelOO.Size = New System.Drawing.Size(178, 13)
        Me.LabelOO.TabIndex = 1
        Me.LabelOO.Text = "OPENOFFICE NON INSTALLE"
        Me.LabelOO.Visible = False
        '
        'LabelMS
        '
        Me.LabelMS.AutoSize = True
        Me.LabelMS.BackColor = System.Drawing.Color.Transparent
        Me.LabelMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMS.ForeColor = System.Drawing.Color.Red
        Me.LabelMS.Location = New System.Drawing.Point(4, 230)
        Me.LabelMS.Name = "LabelMS"
        Me.LabelMS.Size = New System.Drawing.Size(209, 13)
        Me.LabelMS.TabIndex = 2
        Me.LabelMS.Text = "MS OFFICE EXCEL NON INSTALLE"
        Me.LabelMS.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(18, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(95, 17)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Page courante"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(18, 59)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(104, 17)
        Me.RadioButton3.TabIndex = 4
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Tous les Carnets"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(18, 36)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(115, 17)
        Me.RadioButton2.TabIndex = 5
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Choix Carnet/Page"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Cb_C_de
        '
        Me.Cb_C_de.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Cb_C_de.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cb_C_de.DataSource = Me.CarnetListeBindingSource
        Me.Cb_C_de.DisplayMember = "nmrcarnet"
        Me.Cb_C_de.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb_C_de.FormattingEnabled = True
        Me.Cb_C_de.Location = New System.Drawing.Point(151, 36)
        Me.Cb_C_de.Name = "Cb_C_de"
        Me.Cb_C_de.Size = New System.Drawing.Size(62, 21)
        Me.Cb_C_de.TabIndex = 6
        Me.Cb_C_de.ValueMember = "nmrcarnet"
        Me.Cb_C_de.Visible = False
        '
        'CarnetListeBindingSource
        '
        Me.CarnetListeBindingSource.DataMember = "CarnetListe"
        Me.CarnetListeBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Carnet_de_volDataSet
        '
        Me.Carnet_de_volDataSet.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cb_P_de
        '
        Me.Cb_P_de.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Cb_P_de.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cb_P_de.DataSource = Me.PageListeBindingSource
        Me.Cb_P_de.DisplayMember = "P_AGE"
        Me.Cb_P_de.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb_P_de.FormattingEnabled = True
        Me.Cb_P_de.Location = New System.Drawing.Point(226, 36)
        Me.Cb_P_de.Name = "Cb_P_de"
        Me.Cb_P_de.Size = New System.Drawing.Size(62, 21)
        Me.Cb_P_de.TabIndex = 7
        Me.Cb_P_de.ValueMember = "P_AGE"
        Me.Cb_P_de.Visible = False
        '
        'PageListeBindingSource
        '
        Me.PageListeBindingSource.DataMember = "PageListe"
        Me.PageListeBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Cb_P_a
        '
        Me.Cb_P_a.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Cb_P_a.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cb_P_a.DataSource = Me.PageListeBindingSource1
        Me.Cb_P_a.DisplayMember = "P_AGE"
        Me.Cb_P_a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb_P_a.FormattingEnabled = True
        Me.Cb_P_a.Location = New System.Drawing.Point(405, 36)
        Me.Cb_P_a.Name = "Cb_P_a"
        Me.Cb_P_a.Size = New System.Drawing.Size(62, 21)
        Me.Cb_P_a.TabIndex = 9
        Me.Cb_P_a.ValueMember = "P_AGE"
        Me.Cb_P_a.Visible = False
        '
        'PageListeBindingSource1
        '
        Me.PageListeBindingSource1.DataMember = "PageListe"
        Me.PageListeBindingSource1.DataSource = Me.Carnet_de_volDataSet
        '
        'Cb_C_a
        '
        Me.Cb_C_a.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Cb_C_a.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cb_C_a.DataSource = Me.CarnetListeBindingSource1
        Me.Cb_C_a.DisplayMember = "nmrcarnet"
        Me.Cb_C_a.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cb_C_a.FormattingEnabled = True
        Me.Cb_C_a.Location = New System.Drawing.Point(330, 36)
        Me.Cb_C_a.Name = "Cb_C_a"
        Me.Cb_C_a.Size = New System.Drawing.Size(62, 21)
        Me.Cb_C_a.TabIndex = 8
        Me.Cb_C_a.ValueMember = "nmrcarnet"
        Me.Cb_C_a.Visible = False
        '
        'CarnetListeBindingSource1
        '
        Me.CarnetListeBindingSource1.DataMember = "CarnetListe"
        Me.CarnetListeBindingSource1.DataSource = Me.Carnet_de_volDataSet
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(300, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "à"
        Me.Label1.Visible = False
        '
        'CarnetListeTableAdapter
        '
        Me.CarnetListeTableAdapter.ClearBeforeFill = True
        '
        'PageListeTableAdapter
        '
        Me.PageListeTableAdapter.ClearBeforeFill = True
        '
        'ChoixImpression
        '
        Me.AcceptButton = Me.B_Excel
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(517, 248)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cb_P_a)
        Me.Controls.Add(Me.Cb_C_a)
        Me.Controls.Add(Me.Cb_P_de)
        Me.Controls.Add(Me.Cb_C_de)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.LabelMS)
        Me.Controls.Add(Me.LabelOO)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoixImpression"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choix de l'Outil d'Impression"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.CarnetListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PageListeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarnetListeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents B_Excel As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents B_OpenOffice As System.Windows.Forms.Button
    Friend WithEvents LabelOO As System.Windows.Forms.Label
    Friend WithEvents LabelMS As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Cb_C_de As System.Windows.Forms.ComboBox
    Friend WithEvents Cb_P_de As System.Windows.Forms.ComboBox
    Friend WithEvents Cb_P_a As System.Windows.Forms.ComboBox
    Friend WithEvents Cb_C_a As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Carnet_de_volDataSet As Carnet_Bleu.Carnet_de_volDataSet
    Friend WithEvents CarnetListeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CarnetListeTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.CarnetListeTableAdapter
    Friend WithEvents CarnetListeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PageListeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PageListeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PageListeTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PageListeTableAdapter
End Class
