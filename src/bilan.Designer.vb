<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bilan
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(bilan))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CBMat = New System.Windows.Forms.ComboBox()
        Me.MatriculeavionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Carnet_de_volDataSet1 = New Carnet_Bleu.Carnet_de_volDataSet()
        Me.CBClasse = New System.Windows.Forms.ComboBox()
        Me.ClasseavionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBType = New System.Windows.Forms.ComboBox()
        Me.TypeavionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Carnet_de_volDataSet = New Carnet_Bleu.Carnet_de_volDataSet()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DTEFIN = New System.Windows.Forms.MaskedTextBox()
        Me.DTEDEB = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TBSIMU = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TBEQN = New System.Windows.Forms.TextBox()
        Me.TBEQJ = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TBINSSOLO = New System.Windows.Forms.TextBox()
        Me.TBIFR = New System.Windows.Forms.TextBox()
        Me.TBINSDC = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TBINSTRUC = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TBMCPN = New System.Windows.Forms.TextBox()
        Me.TBMCPJ = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TBMDCN = New System.Windows.Forms.TextBox()
        Me.TBMDCJ = New System.Windows.Forms.TextBox()
        Me.TBMCBN = New System.Windows.Forms.TextBox()
        Me.TBMCBJ = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TBDCN = New System.Windows.Forms.TextBox()
        Me.TBDCJ = New System.Windows.Forms.TextBox()
        Me.TBCBN = New System.Windows.Forms.TextBox()
        Me.TBCBJ = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TBATT = New System.Windows.Forms.TextBox()
        Me.TBcout = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TBHTOT = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PagecdvTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter()
        Me.AvionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.avionTableAdapter()
        Me.Type_avionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Type_avionTableAdapter()
        Me.Matricule_avionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Matricule_avionTableAdapter()
        Me.Classe_avionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Classe_avionTableAdapter()
        Me.Temps_par_ClasseTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_ClasseTableAdapter()
        Me.Temps_par_DateTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_DateTableAdapter()
        Me.Temps_par_MatriculeTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_MatriculeTableAdapter()
        Me.Temps_par_TypeTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_TypeTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.VolDouble = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.MatriculeavionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carnet_de_volDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClasseavionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeavionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(915, 274)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Critères de Sélection "
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(462, 34)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(437, 225)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Appareil"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CBMat)
        Me.GroupBox5.Controls.Add(Me.CBClasse)
        Me.GroupBox5.Controls.Add(Me.CBType)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Controls.Add(Me.RadioButton9)
        Me.GroupBox5.Controls.Add(Me.RadioButton10)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(55, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(343, 187)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        '
        'CBMat
        '
        Me.CBMat.DataSource = Me.MatriculeavionBindingSource
        Me.CBMat.DisplayMember = "MATRICUL"
        Me.CBMat.FormattingEnabled = True
        Me.CBMat.Location = New System.Drawing.Point(154, 52)
        Me.CBMat.Name = "CBMat"
        Me.CBMat.Size = New System.Drawing.Size(146, 26)
        Me.CBMat.TabIndex = 8
        '
        'MatriculeavionBindingSource
        '
        Me.MatriculeavionBindingSource.DataMember = "Matricule_avion"
        Me.MatriculeavionBindingSource.DataSource = Me.Carnet_de_volDataSet1
        '
        'Carnet_de_volDataSet1
        '
        Me.Carnet_de_volDataSet1.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CBClasse
        '
        Me.CBClasse.DataSource = Me.ClasseavionBindingSource
        Me.CBClasse.DisplayMember = "classe"
        Me.CBClasse.FormattingEnabled = True
        Me.CBClasse.Location = New System.Drawing.Point(154, 110)
        Me.CBClasse.Name = "CBClasse"
        Me.CBClasse.Size = New System.Drawing.Size(146, 26)
        Me.CBClasse.TabIndex = 7
        '
        'ClasseavionBindingSource
        '
        Me.ClasseavionBindingSource.DataMember = "Classe_avion"
        Me.ClasseavionBindingSource.DataSource = Me.Carnet_de_volDataSet1
        '
        'CBType
        '
        Me.CBType.DataSource = Me.TypeavionBindingSource
        Me.CBType.DisplayMember = "t_ype"
        Me.CBType.FormattingEnabled = True
        Me.CBType.Location = New System.Drawing.Point(154, 79)
        Me.CBType.Name = "CBType"
        Me.CBType.Size = New System.Drawing.Size(146, 26)
        Me.CBType.TabIndex = 6
        '
        'TypeavionBindingSource
        '
        Me.TypeavionBindingSource.DataMember = "Type_avion"
        Me.TypeavionBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Carnet_de_volDataSet
        '
        Me.Carnet_de_volDataSet.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(26, 114)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(72, 22)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Classe"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.Location = New System.Drawing.Point(26, 83)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(58, 22)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Type"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.Location = New System.Drawing.Point(26, 52)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(86, 22)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Matricule"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.Location = New System.Drawing.Point(26, 21)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(56, 22)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "Tout"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.DTEFIN)
        Me.GroupBox2.Controls.Add(Me.DTEDEB)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(19, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(437, 225)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Période "
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(307, 81)
        Me.DateTimePicker2.MaxDate = New Date(2050, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker2.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(114, 24)
        Me.DateTimePicker2.TabIndex = 13
        Me.DateTimePicker2.Value = New Date(2009, 5, 30, 18, 1, 19, 0)
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(307, 31)
        Me.DateTimePicker1.MaxDate = New Date(2050, 12, 31, 0, 0, 0, 0)
        Me.DateTimePicker1.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(114, 24)
        Me.DateTimePicker1.TabIndex = 12
        Me.DateTimePicker1.Value = New Date(2009, 5, 30, 18, 1, 19, 0)
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(307, 126)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(114, 26)
        Me.ComboBox1.TabIndex = 11
        '
        'DTEFIN
        '
        Me.DTEFIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTEFIN.Location = New System.Drawing.Point(326, 188)
        Me.DTEFIN.Mask = "00/00/0000"
        Me.DTEFIN.Name = "DTEFIN"
        Me.DTEFIN.Size = New System.Drawing.Size(85, 24)
        Me.DTEFIN.TabIndex = 10
        Me.DTEFIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DTEFIN.ValidatingType = GetType(Date)
        Me.DTEFIN.Visible = False
        '
        'DTEDEB
        '
        Me.DTEDEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTEDEB.Location = New System.Drawing.Point(325, 158)
        Me.DTEDEB.Mask = "00/00/0000"
        Me.DTEDEB.Name = "DTEDEB"
        Me.DTEDEB.Size = New System.Drawing.Size(85, 24)
        Me.DTEDEB.TabIndex = 9
        Me.DTEDEB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DTEDEB.ValidatingType = GetType(Date)
        Me.DTEDEB.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(222, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 18)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Année"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(222, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 18)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Date fin"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(222, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 18)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Date début"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Controls.Add(Me.RadioButton4)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(10, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(194, 200)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(9, 75)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(160, 22)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Les  3 derniers mois"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(9, 165)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(164, 22)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Les 24 derniers mois"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(9, 135)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(164, 22)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Les 12 derniers mois"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(9, 105)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 22)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Les  6 derniers mois"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(9, 45)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(128, 22)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Le dernier mois"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(9, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(74, 22)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Manuel"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.GroupBox11)
        Me.GroupBox6.Controls.Add(Me.GroupBox12)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(12, 323)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(915, 258)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Détail"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TBSIMU)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(651, 165)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(248, 82)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Simulateur"
        '
        'TBSIMU
        '
        Me.TBSIMU.Location = New System.Drawing.Point(81, 43)
        Me.TBSIMU.Name = "TBSIMU"
        Me.TBSIMU.Size = New System.Drawing.Size(85, 24)
        Me.TBSIMU.TabIndex = 13
        Me.TBSIMU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(97, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 18)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Heures"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TBEQN)
        Me.GroupBox8.Controls.Add(Me.TBEQJ)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(651, 25)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(248, 134)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Membre Equipage"
        '
        'TBEQN
        '
        Me.TBEQN.Location = New System.Drawing.Point(134, 73)
        Me.TBEQN.Name = "TBEQN"
        Me.TBEQN.Size = New System.Drawing.Size(85, 24)
        Me.TBEQN.TabIndex = 14
        Me.TBEQN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBEQJ
        '
        Me.TBEQJ.Location = New System.Drawing.Point(43, 73)
        Me.TBEQJ.Name = "TBEQJ"
        Me.TBEQJ.Size = New System.Drawing.Size(85, 24)
        Me.TBEQJ.TabIndex = 13
        Me.TBEQJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(161, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 18)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Nuit"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(68, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 18)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Jour"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TBINSSOLO)
        Me.GroupBox11.Controls.Add(Me.TBIFR)
        Me.GroupBox11.Controls.Add(Me.TBINSDC)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(335, 165)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(310, 82)
        Me.GroupBox11.TabIndex = 20
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Vol aux Instruments"
        '
        'TBINSSOLO
        '
        Me.TBINSSOLO.Location = New System.Drawing.Point(28, 43)
        Me.TBINSSOLO.Name = "TBINSSOLO"
        Me.TBINSSOLO.Size = New System.Drawing.Size(85, 24)
        Me.TBINSSOLO.TabIndex = 13
        Me.TBINSSOLO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBIFR
        '
        Me.TBIFR.Location = New System.Drawing.Point(210, 43)
        Me.TBIFR.Name = "TBIFR"
        Me.TBIFR.Size = New System.Drawing.Size(85, 24)
        Me.TBIFR.TabIndex = 12
        Me.TBIFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBINSDC
        '
        Me.TBINSDC.Location = New System.Drawing.Point(119, 43)
        Me.TBINSDC.Name = "TBINSDC"
        Me.TBINSDC.Size = New System.Drawing.Size(85, 24)
        Me.TBINSDC.TabIndex = 11
        Me.TBINSDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(207, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 18)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Arrivées IFR"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(143, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 18)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Double"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(28, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 18)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Cdt de bord"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TBINSTRUC)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(19, 165)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(310, 82)
        Me.GroupBox12.TabIndex = 19
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Instructeur"
        '
        'TBINSTRUC
        '
        Me.TBINSTRUC.Location = New System.Drawing.Point(119, 43)
        Me.TBINSTRUC.Name = "TBINSTRUC"
        Me.TBINSTRUC.Size = New System.Drawing.Size(85, 24)
        Me.TBINSTRUC.TabIndex = 11
        Me.TBINSTRUC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(134, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 18)
        Me.Label29.TabIndex = 9
        Me.Label29.Text = "Heures"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TBMCPN)
        Me.GroupBox7.Controls.Add(Me.TBMCPJ)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.TBMDCN)
        Me.GroupBox7.Controls.Add(Me.TBMDCJ)
        Me.GroupBox7.Controls.Add(Me.TBMCBN)
        Me.GroupBox7.Controls.Add(Me.TBMCBJ)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(335, 25)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(310, 134)
        Me.GroupBox7.TabIndex = 15
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Multimoteur"
        '
        'TBMCPN
        '
        Me.TBMCPN.Location = New System.Drawing.Point(210, 103)
        Me.TBMCPN.Name = "TBMCPN"
        Me.TBMCPN.Size = New System.Drawing.Size(85, 24)
        Me.TBMCPN.TabIndex = 17
        Me.TBMCPN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBMCPJ
        '
        Me.TBMCPJ.Location = New System.Drawing.Point(119, 103)
        Me.TBMCPJ.Name = "TBMCPJ"
        Me.TBMCPJ.Size = New System.Drawing.Size(85, 24)
        Me.TBMCPJ.TabIndex = 16
        Me.TBMCPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 18)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Copilote"
        '
        'TBMDCN
        '
        Me.TBMDCN.Location = New System.Drawing.Point(210, 73)
        Me.TBMDCN.Name = "TBMDCN"
        Me.TBMDCN.Size = New System.Drawing.Size(85, 24)
        Me.TBMDCN.TabIndex = 14
        Me.TBMDCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBMDCJ
        '
        Me.TBMDCJ.Location = New System.Drawing.Point(119, 73)
        Me.TBMDCJ.Name = "TBMDCJ"
        Me.TBMDCJ.Size = New System.Drawing.Size(85, 24)
        Me.TBMDCJ.TabIndex = 13
        Me.TBMDCJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBMCBN
        '
        Me.TBMCBN.Location = New System.Drawing.Point(210, 43)
        Me.TBMCBN.Name = "TBMCBN"
        Me.TBMCBN.Size = New System.Drawing.Size(85, 24)
        Me.TBMCBN.TabIndex = 12
        Me.TBMCBN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBMCBJ
        '
        Me.TBMCBJ.Location = New System.Drawing.Point(119, 43)
        Me.TBMCBJ.Name = "TBMCBJ"
        Me.TBMCBJ.Size = New System.Drawing.Size(85, 24)
        Me.TBMCBJ.TabIndex = 11
        Me.TBMCBJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(237, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 18)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Nuit"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(143, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 18)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Jour"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 18)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Double"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 18)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Cdt de bord"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TBDCN)
        Me.GroupBox9.Controls.Add(Me.TBDCJ)
        Me.GroupBox9.Controls.Add(Me.TBCBN)
        Me.GroupBox9.Controls.Add(Me.TBCBJ)
        Me.GroupBox9.Controls.Add(Me.Label7)
        Me.GroupBox9.Controls.Add(Me.Label6)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(19, 25)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(310, 134)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Monomoteur"
        '
        'TBDCN
        '
        Me.TBDCN.Location = New System.Drawing.Point(210, 73)
        Me.TBDCN.Name = "TBDCN"
        Me.TBDCN.Size = New System.Drawing.Size(85, 24)
        Me.TBDCN.TabIndex = 14
        Me.TBDCN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDCJ
        '
        Me.TBDCJ.Location = New System.Drawing.Point(119, 73)
        Me.TBDCJ.Name = "TBDCJ"
        Me.TBDCJ.Size = New System.Drawing.Size(85, 24)
        Me.TBDCJ.TabIndex = 13
        Me.TBDCJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBCBN
        '
        Me.TBCBN.Location = New System.Drawing.Point(210, 43)
        Me.TBCBN.Name = "TBCBN"
        Me.TBCBN.Size = New System.Drawing.Size(85, 24)
        Me.TBCBN.TabIndex = 12
        Me.TBCBN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBCBJ
        '
        Me.TBCBJ.Location = New System.Drawing.Point(119, 43)
        Me.TBCBJ.Name = "TBCBJ"
        Me.TBCBJ.Size = New System.Drawing.Size(85, 24)
        Me.TBCBJ.TabIndex = 11
        Me.TBCBJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(237, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 18)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Nuit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(149, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 18)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Jour"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 18)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Double"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Cdt de bord"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.VolDouble)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.TBATT)
        Me.GroupBox13.Controls.Add(Me.TBcout)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.TBHTOT)
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(12, 587)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(915, 93)
        Me.GroupBox13.TabIndex = 22
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Bilan"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 18)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Vol en Double"
        '
        'TBATT
        '
        Me.TBATT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBATT.Location = New System.Drawing.Point(680, 23)
        Me.TBATT.Name = "TBATT"
        Me.TBATT.Size = New System.Drawing.Size(85, 24)
        Me.TBATT.TabIndex = 13
        Me.TBATT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBcout
        '
        Me.TBcout.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBcout.Location = New System.Drawing.Point(371, 23)
        Me.TBcout.Name = "TBcout"
        Me.TBcout.Size = New System.Drawing.Size(85, 24)
        Me.TBcout.TabIndex = 13
        Me.TBcout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(501, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(162, 18)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Nombre d'atterrissages"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 18)
        Me.Label32.TabIndex = 9
        Me.Label32.Text = "Heures Totales"
        '
        'TBHTOT
        '
        Me.TBHTOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBHTOT.Location = New System.Drawing.Point(138, 23)
        Me.TBHTOT.Name = "TBHTOT"
        Me.TBHTOT.Size = New System.Drawing.Size(85, 24)
        Me.TBHTOT.TabIndex = 11
        Me.TBHTOT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(259, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(99, 18)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Coût à l'heure"
        '
        'PagecdvTableAdapter
        '
        Me.PagecdvTableAdapter.ClearBeforeFill = True
        '
        'AvionTableAdapter
        '
        Me.AvionTableAdapter.ClearBeforeFill = True
        '
        'Type_avionTableAdapter
        '
        Me.Type_avionTableAdapter.ClearBeforeFill = True
        '
        'Matricule_avionTableAdapter
        '
        Me.Matricule_avionTableAdapter.ClearBeforeFill = True
        '
        'Classe_avionTableAdapter
        '
        Me.Classe_avionTableAdapter.ClearBeforeFill = True
        '
        'Temps_par_ClasseTableAdapter1
        '
        Me.Temps_par_ClasseTableAdapter1.ClearBeforeFill = True
        '
        'Temps_par_DateTableAdapter1
        '
        Me.Temps_par_DateTableAdapter1.ClearBeforeFill = True
        '
        'Temps_par_MatriculeTableAdapter1
        '
        Me.Temps_par_MatriculeTableAdapter1.ClearBeforeFill = True
        '
        'Temps_par_TypeTableAdapter1
        '
        Me.Temps_par_TypeTableAdapter1.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(940, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.exit_32x32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(98, 23)
        Me.ToolStripLabel1.Text = "Fermer la Fenêtre"
        '
        'VolDouble
        '
        Me.VolDouble.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VolDouble.Location = New System.Drawing.Point(138, 59)
        Me.VolDouble.Name = "VolDouble"
        Me.VolDouble.Size = New System.Drawing.Size(627, 24)
        Me.VolDouble.TabIndex = 15
        '
        'bilan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 692)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "bilan"
        Me.Text = "Bilan sur une Période"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.MatriculeavionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carnet_de_volDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClasseavionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeavionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DTEFIN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTEDEB As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TBEQN As System.Windows.Forms.TextBox
    Friend WithEvents TBEQJ As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TBMCPN As System.Windows.Forms.TextBox
    Friend WithEvents TBMCPJ As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TBMDCN As System.Windows.Forms.TextBox
    Friend WithEvents TBMDCJ As System.Windows.Forms.TextBox
    Friend WithEvents TBMCBN As System.Windows.Forms.TextBox
    Friend WithEvents TBMCBJ As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TBDCN As System.Windows.Forms.TextBox
    Friend WithEvents TBDCJ As System.Windows.Forms.TextBox
    Friend WithEvents TBCBN As System.Windows.Forms.TextBox
    Friend WithEvents TBCBJ As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TBSIMU As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TBINSSOLO As System.Windows.Forms.TextBox
    Friend WithEvents TBIFR As System.Windows.Forms.TextBox
    Friend WithEvents TBINSDC As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents TBINSTRUC As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TBATT As System.Windows.Forms.TextBox
    Friend WithEvents TBcout As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TBHTOT As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PagecdvTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter
    Friend WithEvents CBMat As System.Windows.Forms.ComboBox
    Friend WithEvents CBClasse As System.Windows.Forms.ComboBox
    Friend WithEvents CBType As System.Windows.Forms.ComboBox
    Friend WithEvents AvionTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.avionTableAdapter
    Friend WithEvents Carnet_de_volDataSet As Carnet_Bleu.Carnet_de_volDataSet
    Friend WithEvents TypeavionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Type_avionTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Type_avionTableAdapter
    Friend WithEvents Carnet_de_volDataSet1 As Carnet_Bleu.Carnet_de_volDataSet
    Friend WithEvents MatriculeavionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Matricule_avionTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Matricule_avionTableAdapter
    Friend WithEvents ClasseavionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Classe_avionTableAdapter As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Classe_avionTableAdapter
    Friend WithEvents Temps_par_ClasseTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_ClasseTableAdapter
    Friend WithEvents Temps_par_DateTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_DateTableAdapter
    Friend WithEvents Temps_par_MatriculeTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_MatriculeTableAdapter
    Friend WithEvents Temps_par_TypeTableAdapter1 As Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Temps_par_TypeTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents VolDouble As System.Windows.Forms.TextBox
End Class
