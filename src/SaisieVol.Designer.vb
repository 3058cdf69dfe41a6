Partial Class SaisieVol
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim D_ATELabel As System.Windows.Forms.Label
        Dim T_YPELabel As System.Windows.Forms.Label
        Dim CLASSELabel As System.Windows.Forms.Label
        Dim NATURELabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaisieVol))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CBImmat = New System.Windows.Forms.ComboBox()
        Me.Typeavion = New System.Windows.Forms.TextBox()
        Me.PagecdvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Carnet_de_volDataSet = New Carnet_Bleu.Carnet_de_volDataSet()
        Me.Classe = New System.Windows.Forms.TextBox()
        Me.CBNature = New System.Windows.Forms.ComboBox()
        Me.Proprietaire = New System.Windows.Forms.TextBox()
        Me.propriolb = New System.Windows.Forms.Label()
        Me.Datevol = New System.Windows.Forms.DateTimePicker()
        Me.ADDLB = New System.Windows.Forms.Label()
        Me.COMBOADDCB = New System.Windows.Forms.ComboBox()
        Me.Airport2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ADALB = New System.Windows.Forms.Label()
        Me.COMBOADACB = New System.Windows.Forms.ComboBox()
        Me.Airport4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PAGEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LIGNEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLASSEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATRICULEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONCTIONDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSTRUCTEURDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NATUREDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIMUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JDCtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSOLOtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQJtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQNtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDCtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSOLOtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJDCtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCBtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCPtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNDCtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCBtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCPtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSDCtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSSOLOtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIMUtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITTtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IFRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ATTERRODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COUTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEQJDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEQNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TJDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TJSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJCBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJCPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNCBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNCPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TINSDCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TINSSOLODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSIMUDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TITTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIFRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TATTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCOUTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVOLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLOTUREDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ELEVEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSERVATIONSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLUBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEATTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NMRCARNETDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDCBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADACBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbadacb = New System.Windows.Forms.ComboBox()
        Me.Airport3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbaddcb = New System.Windows.Forms.ComboBox()
        Me.Airport1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Lb_autreimmat = New System.Windows.Forms.Label()
        Me.RBImmat6 = New System.Windows.Forms.RadioButton()
        Me.RBImmat5 = New System.Windows.Forms.RadioButton()
        Me.RBImmat4 = New System.Windows.Forms.RadioButton()
        Me.RBImmat9 = New System.Windows.Forms.RadioButton()
        Me.RBImmat3 = New System.Windows.Forms.RadioButton()
        Me.RBImmat8 = New System.Windows.Forms.RadioButton()
        Me.RBImmat2 = New System.Windows.Forms.RadioButton()
        Me.RBImmat7 = New System.Windows.Forms.RadioButton()
        Me.RBImmat1 = New System.Windows.Forms.RadioButton()
        Me.lbimmat = New System.Windows.Forms.Label()
        Me.lbnature = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TimeJourMCB = New System.Windows.Forms.TextBox()
        Me.TimeNuitMCB = New System.Windows.Forms.TextBox()
        Me.TimeNuitMDC = New System.Windows.Forms.TextBox()
        Me.TimeJourMDC = New System.Windows.Forms.TextBox()
        Me.TimeNuitEQ = New System.Windows.Forms.TextBox()
        Me.TimeJourEQ = New System.Windows.Forms.TextBox()
        Me.TimeNuitDC = New System.Windows.Forms.TextBox()
        Me.TimeJourDC = New System.Windows.Forms.TextBox()
        Me.TimeNuitCP = New System.Windows.Forms.TextBox()
        Me.TimeJourCP = New System.Windows.Forms.TextBox()
        Me.TimeNuitCB = New System.Windows.Forms.TextBox()
        Me.TimeJourCB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TimeINSDC = New System.Windows.Forms.TextBox()
        Me.TimeINSSOLO = New System.Windows.Forms.TextBox()
        Me.Fonction = New System.Windows.Forms.GroupBox()
        Me.CBEleve = New System.Windows.Forms.ComboBox()
        Me.ELEVEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cbinstructeur = New System.Windows.Forms.ComboBox()
        Me.InstructeursBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.LbEleve = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TBFONCTION = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MTBIFR = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox()
        Me.TimeSIMU = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.CoutDC = New System.Windows.Forms.MaskedTextBox()
        Me.AvionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MTCout = New System.Windows.Forms.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Coutsolo = New System.Windows.Forms.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Lbtypatt = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Mtatterro = New System.Windows.Forms.MaskedTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TBObservation = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.commentlb = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.InstructeursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PagecdvTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter()
        Me.TableAdapterManager = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TableAdapterManager()
        Me.Airport1TableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport1TableAdapter()
        Me.Airport2TableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport2TableAdapter()
        Me.Airport3TableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport3TableAdapter()
        Me.Airport4TableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Airport4TableAdapter()
        Me.AirportTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.AirportTableAdapter()
        Me.AvionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.avionTableAdapter()
        Me.LivreTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.LivreTableAdapter()
        Me.TypeVolTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TypeVolTableAdapter()
        Me.AirportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InstructeursTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.InstructeursTableAdapter()
        Me.MATRICULEUTILES9BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MATRICULEUTILES9TableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.MATRICULEUTILES9TableAdapter()
        Me.ELEVETableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.ELEVETableAdapter()
        Me.MATRICULEUTILES_LOVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MATRICULEUTILES_LOVTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.MATRICULEUTILES_LOVTableAdapter()
        Me.TypeVolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PagecdvTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter()
        Me.ImmatLOVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Immat_LOVTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.Immat_LOVTableAdapter()
        D_ATELabel = New System.Windows.Forms.Label()
        T_YPELabel = New System.Windows.Forms.Label()
        CLASSELabel = New System.Windows.Forms.Label()
        NATURELabel = New System.Windows.Forms.Label()
        CType(Me.PagecdvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Airport2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Airport4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Airport3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Airport1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Fonction.SuspendLayout()
        CType(Me.ELEVEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstructeursBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.AvionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.InstructeursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATRICULEUTILES9BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATRICULEUTILES_LOVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypeVolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImmatLOVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'D_ATELabel
        '
        resources.ApplyResources(D_ATELabel, "D_ATELabel")
        D_ATELabel.Name = "D_ATELabel"
        '
        'T_YPELabel
        '
        resources.ApplyResources(T_YPELabel, "T_YPELabel")
        T_YPELabel.Name = "T_YPELabel"
        '
        'CLASSELabel
        '
        resources.ApplyResources(CLASSELabel, "CLASSELabel")
        CLASSELabel.Name = "CLASSELabel"
        '
        'NATURELabel
        '
        resources.ApplyResources(NATURELabel, "NATURELabel")
        NATURELabel.Name = "NATURELabel"
        '
        'CBImmat
        '
        Me.CBImmat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBImmat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        resources.ApplyResources(Me.CBImmat, "CBImmat")
        Me.CBImmat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CBImmat.FormattingEnabled = True
        Me.CBImmat.Name = "CBImmat"
        '
        'Typeavion
        '
        Me.Typeavion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "T_YPE", True))
        resources.ApplyResources(Me.Typeavion, "Typeavion")
        Me.Typeavion.Name = "Typeavion"
        Me.Typeavion.TabStop = False
        '
        'PagecdvBindingSource
        '
        Me.PagecdvBindingSource.DataMember = "Pagecdv"
        Me.PagecdvBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Carnet_de_volDataSet
        '
        Me.Carnet_de_volDataSet.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Classe
        '
        Me.Classe.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "CLASSE", True))
        resources.ApplyResources(Me.Classe, "Classe")
        Me.Classe.Name = "Classe"
        Me.Classe.TabStop = False
        '
        'CBNature
        '
        Me.CBNature.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBNature.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        resources.ApplyResources(Me.CBNature, "CBNature")
        Me.CBNature.FormattingEnabled = True
        Me.CBNature.Name = "CBNature"
        Me.ToolTip1.SetToolTip(Me.CBNature, resources.GetString("CBNature.ToolTip"))
        '
        'Proprietaire
        '
        Me.Proprietaire.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "CLUB", True))
        resources.ApplyResources(Me.Proprietaire, "Proprietaire")
        Me.Proprietaire.Name = "Proprietaire"
        Me.Proprietaire.TabStop = False
        '
        'propriolb
        '
        resources.ApplyResources(Me.propriolb, "propriolb")
        Me.propriolb.Name = "propriolb"
        '
        'Datevol
        '
        resources.ApplyResources(Me.Datevol, "Datevol")
        Me.Datevol.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "D_ATE", True))
        Me.Datevol.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Datevol.Name = "Datevol"
        '
        'ADDLB
        '
        resources.ApplyResources(Me.ADDLB, "ADDLB")
        Me.ADDLB.Name = "ADDLB"
        '
        'COMBOADDCB
        '
        Me.COMBOADDCB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.COMBOADDCB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBOADDCB.DataSource = Me.Airport2BindingSource
        Me.COMBOADDCB.DisplayMember = "AIRP"
        Me.COMBOADDCB.DropDownWidth = 260
        resources.ApplyResources(Me.COMBOADDCB, "COMBOADDCB")
        Me.COMBOADDCB.FormattingEnabled = True
        Me.COMBOADDCB.Name = "COMBOADDCB"
        Me.ToolTip1.SetToolTip(Me.COMBOADDCB, resources.GetString("COMBOADDCB.ToolTip"))
        Me.COMBOADDCB.ValueMember = "AIRP"
        '
        'Airport2BindingSource
        '
        Me.Airport2BindingSource.DataMember = "Airport2"
        Me.Airport2BindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'ADALB
        '
        resources.ApplyResources(Me.ADALB, "ADALB")
        Me.ADALB.Name = "ADALB"
        '
        'COMBOADACB
        '
        Me.COMBOADACB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.COMBOADACB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBOADACB.DataSource = Me.Airport4BindingSource
        Me.COMBOADACB.DisplayMember = "AIRP"
        Me.COMBOADACB.DropDownWidth = 260
        resources.ApplyResources(Me.COMBOADACB, "COMBOADACB")
        Me.COMBOADACB.FormattingEnabled = True
        Me.COMBOADACB.Name = "COMBOADACB"
        Me.ToolTip1.SetToolTip(Me.COMBOADACB, resources.GetString("COMBOADACB.ToolTip"))
        Me.COMBOADACB.ValueMember = "OACI"
        '
        'Airport4BindingSource
        '
        Me.Airport4BindingSource.DataMember = "Airport4"
        Me.Airport4BindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Controls.Add(Me.tbadacb)
        Me.GroupBox1.Controls.Add(Me.tbaddcb)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.lbimmat)
        Me.GroupBox1.Controls.Add(Me.lbnature)
        Me.GroupBox1.Controls.Add(Me.COMBOADACB)
        Me.GroupBox1.Controls.Add(D_ATELabel)
        Me.GroupBox1.Controls.Add(Me.ADALB)
        Me.GroupBox1.Controls.Add(Me.COMBOADDCB)
        Me.GroupBox1.Controls.Add(Me.Datevol)
        Me.GroupBox1.Controls.Add(Me.ADDLB)
        Me.GroupBox1.Controls.Add(NATURELabel)
        Me.GroupBox1.Controls.Add(Me.CBNature)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.Image = My.Resources.Resources.plus_rond
        Me.Button3.Name = "Button3"
        Me.Button3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CausesValidation = False
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PAGEDataGridViewTextBoxColumn, Me.LIGNEDataGridViewTextBoxColumn, Me.DATEDataGridViewTextBoxColumn, Me.TYPEDataGridViewTextBoxColumn, Me.CLASSEDataGridViewTextBoxColumn, Me.MATRICULEDataGridViewTextBoxColumn, Me.FONCTIONDataGridViewTextBoxColumn, Me.INSTRUCTEURDataGridViewTextBoxColumn, Me.NATUREDataGridViewTextBoxColumn, Me.EQJDataGridViewTextBoxColumn, Me.EQNDataGridViewTextBoxColumn, Me.JDCDataGridViewTextBoxColumn, Me.JSOLODataGridViewTextBoxColumn, Me.NDCDataGridViewTextBoxColumn, Me.NSOLODataGridViewTextBoxColumn, Me.MJDCDataGridViewTextBoxColumn, Me.MJCBDataGridViewTextBoxColumn, Me.MJCPDataGridViewTextBoxColumn, Me.MNDCDataGridViewTextBoxColumn, Me.MNCBDataGridViewTextBoxColumn, Me.MNCPDataGridViewTextBoxColumn, Me.INSDCDataGridViewTextBoxColumn, Me.INSSOLODataGridViewTextBoxColumn, Me.SIMUDataGridViewTextBoxColumn, Me.ITTDataGridViewTextBoxColumn, Me.JDCtxtDataGridViewTextBoxColumn, Me.JSOLOtxtDataGridViewTextBoxColumn, Me.EQJtxtDataGridViewTextBoxColumn, Me.EQNtxtDataGridViewTextBoxColumn, Me.NDCtxtDataGridViewTextBoxColumn, Me.NSOLOtxtDataGridViewTextBoxColumn, Me.MJDCtxtDataGridViewTextBoxColumn, Me.MJCBtxtDataGridViewTextBoxColumn, Me.MJCPtxtDataGridViewTextBoxColumn, Me.MNDCtxtDataGridViewTextBoxColumn, Me.MNCBtxtDataGridViewTextBoxColumn, Me.MNCPtxtDataGridViewTextBoxColumn, Me.INSDCtxtDataGridViewTextBoxColumn, Me.INSSOLOtxtDataGridViewTextBoxColumn, Me.SIMUtxtDataGridViewTextBoxColumn, Me.ITTtxtDataGridViewTextBoxColumn, Me.IFRDataGridViewTextBoxColumn, Me.ATTERRODataGridViewTextBoxColumn, Me.COUTDataGridViewTextBoxColumn, Me.OBSDataGridViewTextBoxColumn, Me.TEQJDataGridViewTextBoxColumn, Me.TEQNDataGridViewTextBoxColumn, Me.TJDCDataGridViewTextBoxColumn, Me.TJSOLODataGridViewTextBoxColumn, Me.TNDCDataGridViewTextBoxColumn, Me.TNSOLODataGridViewTextBoxColumn, Me.TMJDCDataGridViewTextBoxColumn, Me.TMJCBDataGridViewTextBoxColumn, Me.TMJCPDataGridViewTextBoxColumn, Me.TMNDCDataGridViewTextBoxColumn, Me.TMNCBDataGridViewTextBoxColumn, Me.TMNCPDataGridViewTextBoxColumn, Me.TINSDCDataGridViewTextBoxColumn, Me.TINSSOLODataGridViewTextBoxColumn, Me.TSIMUDataGridViewTextBoxColumn, Me.TITTDataGridViewTextBoxColumn, Me.TIFRDataGridViewTextBoxColumn, Me.TATTDataGridViewTextBoxColumn, Me.TCOUTDataGridViewTextBoxColumn, Me.TVOLDataGridViewTextBoxColumn, Me.CLOTUREDataGridViewCheckBoxColumn, Me.ELEVEDataGridViewTextBoxColumn, Me.OBSERVATIONSDataGridViewTextBoxColumn, Me.CLUBDataGridViewTextBoxColumn, Me.TYPEATTDataGridViewTextBoxColumn, Me.NMRCARNETDataGridViewTextBoxColumn, Me.ADDCBDataGridViewTextBoxColumn, Me.ADACBDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PagecdvBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.TabStop = False
        '
        'PAGEDataGridViewTextBoxColumn
        '
        Me.PAGEDataGridViewTextBoxColumn.DataPropertyName = "P_AGE"
        resources.ApplyResources(Me.PAGEDataGridViewTextBoxColumn, "PAGEDataGridViewTextBoxColumn")
        Me.PAGEDataGridViewTextBoxColumn.Name = "PAGEDataGridViewTextBoxColumn"
        '
        'LIGNEDataGridViewTextBoxColumn
        '
        Me.LIGNEDataGridViewTextBoxColumn.DataPropertyName = "LIGNE"
        resources.ApplyResources(Me.LIGNEDataGridViewTextBoxColumn, "LIGNEDataGridViewTextBoxColumn")
        Me.LIGNEDataGridViewTextBoxColumn.Name = "LIGNEDataGridViewTextBoxColumn"
        '
        'DATEDataGridViewTextBoxColumn
        '
        Me.DATEDataGridViewTextBoxColumn.DataPropertyName = "D_ATE"
        resources.ApplyResources(Me.DATEDataGridViewTextBoxColumn, "DATEDataGridViewTextBoxColumn")
        Me.DATEDataGridViewTextBoxColumn.Name = "DATEDataGridViewTextBoxColumn"
        '
        'TYPEDataGridViewTextBoxColumn
        '
        Me.TYPEDataGridViewTextBoxColumn.DataPropertyName = "T_YPE"
        resources.ApplyResources(Me.TYPEDataGridViewTextBoxColumn, "TYPEDataGridViewTextBoxColumn")
        Me.TYPEDataGridViewTextBoxColumn.Name = "TYPEDataGridViewTextBoxColumn"
        '
        'CLASSEDataGridViewTextBoxColumn
        '
        Me.CLASSEDataGridViewTextBoxColumn.DataPropertyName = "CLASSE"
        resources.ApplyResources(Me.CLASSEDataGridViewTextBoxColumn, "CLASSEDataGridViewTextBoxColumn")
        Me.CLASSEDataGridViewTextBoxColumn.Name = "CLASSEDataGridViewTextBoxColumn"
        '
        'MATRICULEDataGridViewTextBoxColumn
        '
        Me.MATRICULEDataGridViewTextBoxColumn.DataPropertyName = "MATRICULE"
        resources.ApplyResources(Me.MATRICULEDataGridViewTextBoxColumn, "MATRICULEDataGridViewTextBoxColumn")
        Me.MATRICULEDataGridViewTextBoxColumn.Name = "MATRICULEDataGridViewTextBoxColumn"
        '
        'FONCTIONDataGridViewTextBoxColumn
        '
        Me.FONCTIONDataGridViewTextBoxColumn.DataPropertyName = "FONCTION"
        resources.ApplyResources(Me.FONCTIONDataGridViewTextBoxColumn, "FONCTIONDataGridViewTextBoxColumn")
        Me.FONCTIONDataGridViewTextBoxColumn.Name = "FONCTIONDataGridViewTextBoxColumn"
        '
        'INSTRUCTEURDataGridViewTextBoxColumn
        '
        Me.INSTRUCTEURDataGridViewTextBoxColumn.DataPropertyName = "INSTRUCTEUR"
        resources.ApplyResources(Me.INSTRUCTEURDataGridViewTextBoxColumn, "INSTRUCTEURDataGridViewTextBoxColumn")
        Me.INSTRUCTEURDataGridViewTextBoxColumn.Name = "INSTRUCTEURDataGridViewTextBoxColumn"
        '
        'NATUREDataGridViewTextBoxColumn
        '
        Me.NATUREDataGridViewTextBoxColumn.DataPropertyName = "NATURE"
        resources.ApplyResources(Me.NATUREDataGridViewTextBoxColumn, "NATUREDataGridViewTextBoxColumn")
        Me.NATUREDataGridViewTextBoxColumn.Name = "NATUREDataGridViewTextBoxColumn"
        '
        'EQJDataGridViewTextBoxColumn
        '
        Me.EQJDataGridViewTextBoxColumn.DataPropertyName = "EQJ"
        resources.ApplyResources(Me.EQJDataGridViewTextBoxColumn, "EQJDataGridViewTextBoxColumn")
        Me.EQJDataGridViewTextBoxColumn.Name = "EQJDataGridViewTextBoxColumn"
        '
        'EQNDataGridViewTextBoxColumn
        '
        Me.EQNDataGridViewTextBoxColumn.DataPropertyName = "EQN"
        resources.ApplyResources(Me.EQNDataGridViewTextBoxColumn, "EQNDataGridViewTextBoxColumn")
        Me.EQNDataGridViewTextBoxColumn.Name = "EQNDataGridViewTextBoxColumn"
        '
        'JDCDataGridViewTextBoxColumn
        '
        Me.JDCDataGridViewTextBoxColumn.DataPropertyName = "JDC"
        resources.ApplyResources(Me.JDCDataGridViewTextBoxColumn, "JDCDataGridViewTextBoxColumn")
        Me.JDCDataGridViewTextBoxColumn.Name = "JDCDataGridViewTextBoxColumn"
        '
        'JSOLODataGridViewTextBoxColumn
        '
        Me.JSOLODataGridViewTextBoxColumn.DataPropertyName = "JSOLO"
        resources.ApplyResources(Me.JSOLODataGridViewTextBoxColumn, "JSOLODataGridViewTextBoxColumn")
        Me.JSOLODataGridViewTextBoxColumn.Name = "JSOLODataGridViewTextBoxColumn"
        '
        'NDCDataGridViewTextBoxColumn
        '
        Me.NDCDataGridViewTextBoxColumn.DataPropertyName = "NDC"
        resources.ApplyResources(Me.NDCDataGridViewTextBoxColumn, "NDCDataGridViewTextBoxColumn")
        Me.NDCDataGridViewTextBoxColumn.Name = "NDCDataGridViewTextBoxColumn"
        '
        'NSOLODataGridViewTextBoxColumn
        '
        Me.NSOLODataGridViewTextBoxColumn.DataPropertyName = "NSOLO"
        resources.ApplyResources(Me.NSOLODataGridViewTextBoxColumn, "NSOLODataGridViewTextBoxColumn")
        Me.NSOLODataGridViewTextBoxColumn.Name = "NSOLODataGridViewTextBoxColumn"
        '
        'MJDCDataGridViewTextBoxColumn
        '
        Me.MJDCDataGridViewTextBoxColumn.DataPropertyName = "MJDC"
        resources.ApplyResources(Me.MJDCDataGridViewTextBoxColumn, "MJDCDataGridViewTextBoxColumn")
        Me.MJDCDataGridViewTextBoxColumn.Name = "MJDCDataGridViewTextBoxColumn"
        '
        'MJCBDataGridViewTextBoxColumn
        '
        Me.MJCBDataGridViewTextBoxColumn.DataPropertyName = "MJCB"
        resources.ApplyResources(Me.MJCBDataGridViewTextBoxColumn, "MJCBDataGridViewTextBoxColumn")
        Me.MJCBDataGridViewTextBoxColumn.Name = "MJCBDataGridViewTextBoxColumn"
        '
        'MJCPDataGridViewTextBoxColumn
        '
        Me.MJCPDataGridViewTextBoxColumn.DataPropertyName = "MJCP"
        resources.ApplyResources(Me.MJCPDataGridViewTextBoxColumn, "MJCPDataGridViewTextBoxColumn")
        Me.MJCPDataGridViewTextBoxColumn.Name = "MJCPDataGridViewTextBoxColumn"
        '
        'MNDCDataGridViewTextBoxColumn
        '
        Me.MNDCDataGridViewTextBoxColumn.DataPropertyName = "MNDC"
        resources.ApplyResources(Me.MNDCDataGridViewTextBoxColumn, "MNDCDataGridViewTextBoxColumn")
        Me.MNDCDataGridViewTextBoxColumn.Name = "MNDCDataGridViewTextBoxColumn"
        '
        'MNCBDataGridViewTextBoxColumn
        '
        Me.MNCBDataGridViewTextBoxColumn.DataPropertyName = "MNCB"
        resources.ApplyResources(Me.MNCBDataGridViewTextBoxColumn, "MNCBDataGridViewTextBoxColumn")
        Me.MNCBDataGridViewTextBoxColumn.Name = "MNCBDataGridViewTextBoxColumn"
        '
        'MNCPDataGridViewTextBoxColumn
        '
        Me.MNCPDataGridViewTextBoxColumn.DataPropertyName = "MNCP"
        resources.ApplyResources(Me.MNCPDataGridViewTextBoxColumn, "MNCPDataGridViewTextBoxColumn")
        Me.MNCPDataGridViewTextBoxColumn.Name = "MNCPDataGridViewTextBoxColumn"
        '
        'INSDCDataGridViewTextBoxColumn
        '
        Me.INSDCDataGridViewTextBoxColumn.DataPropertyName = "INSDC"
        resources.ApplyResources(Me.INSDCDataGridViewTextBoxColumn, "INSDCDataGridViewTextBoxColumn")
        Me.INSDCDataGridViewTextBoxColumn.Name = "INSDCDataGridViewTextBoxColumn"
        '
        'INSSOLODataGridViewTextBoxColumn
        '
        Me.INSSOLODataGridViewTextBoxColumn.DataPropertyName = "INSSOLO"
        resources.ApplyResources(Me.INSSOLODataGridViewTextBoxColumn, "INSSOLODataGridViewTextBoxColumn")
        Me.INSSOLODataGridViewTextBoxColumn.Name = "INSSOLODataGridViewTextBoxColumn"
        '
        'SIMUDataGridViewTextBoxColumn
        '
        Me.SIMUDataGridViewTextBoxColumn.DataPropertyName = "SIMU"
        resources.ApplyResources(Me.SIMUDataGridViewTextBoxColumn, "SIMUDataGridViewTextBoxColumn")
        Me.SIMUDataGridViewTextBoxColumn.Name = "SIMUDataGridViewTextBoxColumn"
        '
        'ITTDataGridViewTextBoxColumn
        '
        Me.ITTDataGridViewTextBoxColumn.DataPropertyName = "ITT"
        resources.ApplyResources(Me.ITTDataGridViewTextBoxColumn, "ITTDataGridViewTextBoxColumn")
        Me.ITTDataGridViewTextBoxColumn.Name = "ITTDataGridViewTextBoxColumn"
        '
        'JDCtxtDataGridViewTextBoxColumn
        '
        Me.JDCtxtDataGridViewTextBoxColumn.DataPropertyName = "JDCtxt"
        resources.ApplyResources(Me.JDCtxtDataGridViewTextBoxColumn, "JDCtxtDataGridViewTextBoxColumn")
        Me.JDCtxtDataGridViewTextBoxColumn.Name = "JDCtxtDataGridViewTextBoxColumn"
        '
        'JSOLOtxtDataGridViewTextBoxColumn
        '
        Me.JSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "JSOLOtxt"
        resources.ApplyResources(Me.JSOLOtxtDataGridViewTextBoxColumn, "JSOLOtxtDataGridViewTextBoxColumn")
        Me.JSOLOtxtDataGridViewTextBoxColumn.Name = "JSOLOtxtDataGridViewTextBoxColumn"
        '
        'EQJtxtDataGridViewTextBoxColumn
        '
        Me.EQJtxtDataGridViewTextBoxColumn.DataPropertyName = "EQJtxt"
        resources.ApplyResources(Me.EQJtxtDataGridViewTextBoxColumn, "EQJtxtDataGridViewTextBoxColumn")
        Me.EQJtxtDataGridViewTextBoxColumn.Name = "EQJtxtDataGridViewTextBoxColumn"
        '
        'EQNtxtDataGridViewTextBoxColumn
        '
        Me.EQNtxtDataGridViewTextBoxColumn.DataPropertyName = "EQNtxt"
        resources.ApplyResources(Me.EQNtxtDataGridViewTextBoxColumn, "EQNtxtDataGridViewTextBoxColumn")
        Me.EQNtxtDataGridViewTextBoxColumn.Name = "EQNtxtDataGridViewTextBoxColumn"
        '
        'NDCtxtDataGridViewTextBoxColumn
        '
        Me.NDCtxtDataGridViewTextBoxColumn.DataPropertyName = "NDCtxt"
        resources.ApplyResources(Me.NDCtxtDataGridViewTextBoxColumn, "NDCtxtDataGridViewTextBoxColumn")
        Me.NDCtxtDataGridViewTextBoxColumn.Name = "NDCtxtDataGridViewTextBoxColumn"
        '
        'NSOLOtxtDataGridViewTextBoxColumn
        '
        Me.NSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "NSOLOtxt"
        resources.ApplyResources(Me.NSOLOtxtDataGridViewTextBoxColumn, "NSOLOtxtDataGridViewTextBoxColumn")
        Me.NSOLOtxtDataGridViewTextBoxColumn.Name = "NSOLOtxtDataGridViewTextBoxColumn"
        '
        'MJDCtxtDataGridViewTextBoxColumn
        '
        Me.MJDCtxtDataGridViewTextBoxColumn.DataPropertyName = "MJDCtxt"
        resources.ApplyResources(Me.MJDCtxtDataGridViewTextBoxColumn, "MJDCtxtDataGridViewTextBoxColumn")
        Me.MJDCtxtDataGridViewTextBoxColumn.Name = "MJDCtxtDataGridViewTextBoxColumn"
        '
        'MJCBtxtDataGridViewTextBoxColumn
        '
        Me.MJCBtxtDataGridViewTextBoxColumn.DataPropertyName = "MJCBtxt"
        resources.ApplyResources(Me.MJCBtxtDataGridViewTextBoxColumn, "MJCBtxtDataGridViewTextBoxColumn")
        Me.MJCBtxtDataGridViewTextBoxColumn.Name = "MJCBtxtDataGridViewTextBoxColumn"
        '
        'MJCPtxtDataGridViewTextBoxColumn
        '
        Me.MJCPtxtDataGridViewTextBoxColumn.DataPropertyName = "MJCPtxt"
        resources.ApplyResources(Me.MJCPtxtDataGridViewTextBoxColumn, "MJCPtxtDataGridViewTextBoxColumn")
        Me.MJCPtxtDataGridViewTextBoxColumn.Name = "MJCPtxtDataGridViewTextBoxColumn"
        '
        'MNDCtxtDataGridViewTextBoxColumn
        '
        Me.MNDCtxtDataGridViewTextBoxColumn.DataPropertyName = "MNDCtxt"
        resources.ApplyResources(Me.MNDCtxtDataGridViewTextBoxColumn, "MNDCtxtDataGridViewTextBoxColumn")
        Me.MNDCtxtDataGridViewTextBoxColumn.Name = "MNDCtxtDataGridViewTextBoxColumn"
        '
        'MNCBtxtDataGridViewTextBoxColumn
        '
        Me.MNCBtxtDataGridViewTextBoxColumn.DataPropertyName = "MNCBtxt"
        resources.ApplyResources(Me.MNCBtxtDataGridViewTextBoxColumn, "MNCBtxtDataGridViewTextBoxColumn")
        Me.MNCBtxtDataGridViewTextBoxColumn.Name = "MNCBtxtDataGridViewTextBoxColumn"
        '
        'MNCPtxtDataGridViewTextBoxColumn
        '
        Me.MNCPtxtDataGridViewTextBoxColumn.DataPropertyName = "MNCPtxt"
        resources.ApplyResources(Me.MNCPtxtDataGridViewTextBoxColumn, "MNCPtxtDataGridViewTextBoxColumn")
        Me.MNCPtxtDataGridViewTextBoxColumn.Name = "MNCPtxtDataGridViewTextBoxColumn"
        '
        'INSDCtxtDataGridViewTextBoxColumn
        '
        Me.INSDCtxtDataGridViewTextBoxColumn.DataPropertyName = "INSDCtxt"
        resources.ApplyResources(Me.INSDCtxtDataGridViewTextBoxColumn, "INSDCtxtDataGridViewTextBoxColumn")
        Me.INSDCtxtDataGridViewTextBoxColumn.Name = "INSDCtxtDataGridViewTextBoxColumn"
        '
        'INSSOLOtxtDataGridViewTextBoxColumn
        '
        Me.INSSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "INSSOLOtxt"
        resources.ApplyResources(Me.INSSOLOtxtDataGridViewTextBoxColumn, "INSSOLOtxtDataGridViewTextBoxColumn")
        Me.INSSOLOtxtDataGridViewTextBoxColumn.Name = "INSSOLOtxtDataGridViewTextBoxColumn"
        '
        'SIMUtxtDataGridViewTextBoxColumn
        '
        Me.SIMUtxtDataGridViewTextBoxColumn.DataPropertyName = "SIMUtxt"
        resources.ApplyResources(Me.SIMUtxtDataGridViewTextBoxColumn, "SIMUtxtDataGridViewTextBoxColumn")
        Me.SIMUtxtDataGridViewTextBoxColumn.Name = "SIMUtxtDataGridViewTextBoxColumn"
        '
        'ITTtxtDataGridViewTextBoxColumn
        '
        Me.ITTtxtDataGridViewTextBoxColumn.DataPropertyName = "ITTtxt"
        resources.ApplyResources(Me.ITTtxtDataGridViewTextBoxColumn, "ITTtxtDataGridViewTextBoxColumn")
        Me.ITTtxtDataGridViewTextBoxColumn.Name = "ITTtxtDataGridViewTextBoxColumn"
        '
        'IFRDataGridViewTextBoxColumn
        '
        Me.IFRDataGridViewTextBoxColumn.DataPropertyName = "IFR"
        resources.ApplyResources(Me.IFRDataGridViewTextBoxColumn, "IFRDataGridViewTextBoxColumn")
        Me.IFRDataGridViewTextBoxColumn.Name = "IFRDataGridViewTextBoxColumn"
        '
        'ATTERRODataGridViewTextBoxColumn
        '
        Me.ATTERRODataGridViewTextBoxColumn.DataPropertyName = "ATTERRO"
        resources.ApplyResources(Me.ATTERRODataGridViewTextBoxColumn, "ATTERRODataGridViewTextBoxColumn")
        Me.ATTERRODataGridViewTextBoxColumn.Name = "ATTERRODataGridViewTextBoxColumn"
        '
        'COUTDataGridViewTextBoxColumn
        '
        Me.COUTDataGridViewTextBoxColumn.DataPropertyName = "COUT"
        resources.ApplyResources(Me.COUTDataGridViewTextBoxColumn, "COUTDataGridViewTextBoxColumn")
        Me.COUTDataGridViewTextBoxColumn.Name = "COUTDataGridViewTextBoxColumn"
        '
        'OBSDataGridViewTextBoxColumn
        '
        Me.OBSDataGridViewTextBoxColumn.DataPropertyName = "OBS"
        resources.ApplyResources(Me.OBSDataGridViewTextBoxColumn, "OBSDataGridViewTextBoxColumn")
        Me.OBSDataGridViewTextBoxColumn.Name = "OBSDataGridViewTextBoxColumn"
        '
        'TEQJDataGridViewTextBoxColumn
        '
        Me.TEQJDataGridViewTextBoxColumn.DataPropertyName = "TEQJ"
        resources.ApplyResources(Me.TEQJDataGridViewTextBoxColumn, "TEQJDataGridViewTextBoxColumn")
        Me.TEQJDataGridViewTextBoxColumn.Name = "TEQJDataGridViewTextBoxColumn"
        '
        'TEQNDataGridViewTextBoxColumn
        '
        Me.TEQNDataGridViewTextBoxColumn.DataPropertyName = "TEQN"
        resources.ApplyResources(Me.TEQNDataGridViewTextBoxColumn, "TEQNDataGridViewTextBoxColumn")
        Me.TEQNDataGridViewTextBoxColumn.Name = "TEQNDataGridViewTextBoxColumn"
        '
        'TJDCDataGridViewTextBoxColumn
        '
        Me.TJDCDataGridViewTextBoxColumn.DataPropertyName = "TJ_DC"
        resources.ApplyResources(Me.TJDCDataGridViewTextBoxColumn, "TJDCDataGridViewTextBoxColumn")
        Me.TJDCDataGridViewTextBoxColumn.Name = "TJDCDataGridViewTextBoxColumn"
        '
        'TJSOLODataGridViewTextBoxColumn
        '
        Me.TJSOLODataGridViewTextBoxColumn.DataPropertyName = "TJ_SOLO"
        resources.ApplyResources(Me.TJSOLODataGridViewTextBoxColumn, "TJSOLODataGridViewTextBoxColumn")
        Me.TJSOLODataGridViewTextBoxColumn.Name = "TJSOLODataGridViewTextBoxColumn"
        '
        'TNDCDataGridViewTextBoxColumn
        '
        Me.TNDCDataGridViewTextBoxColumn.DataPropertyName = "TN_DC"
        resources.ApplyResources(Me.TNDCDataGridViewTextBoxColumn, "TNDCDataGridViewTextBoxColumn")
        Me.TNDCDataGridViewTextBoxColumn.Name = "TNDCDataGridViewTextBoxColumn"
        '
        'TNSOLODataGridViewTextBoxColumn
        '
        Me.TNSOLODataGridViewTextBoxColumn.DataPropertyName = "TN_SOLO"
        resources.ApplyResources(Me.TNSOLODataGridViewTextBoxColumn, "TNSOLODataGridViewTextBoxColumn")
        Me.TNSOLODataGridViewTextBoxColumn.Name = "TNSOLODataGridViewTextBoxColumn"
        '
        'TMJDCDataGridViewTextBoxColumn
        '
        Me.TMJDCDataGridViewTextBoxColumn.DataPropertyName = "TMJ_DC"
        resources.ApplyResources(Me.TMJDCDataGridViewTextBoxColumn, "TMJDCDataGridViewTextBoxColumn")
        Me.TMJDCDataGridViewTextBoxColumn.Name = "TMJDCDataGridViewTextBoxColumn"
        '
        'TMJCBDataGridViewTextBoxColumn
        '
        Me.TMJCBDataGridViewTextBoxColumn.DataPropertyName = "TMJ_CB"
        resources.ApplyResources(Me.TMJCBDataGridViewTextBoxColumn, "TMJCBDataGridViewTextBoxColumn")
        Me.TMJCBDataGridViewTextBoxColumn.Name = "TMJCBDataGridViewTextBoxColumn"
        '
        'TMJCPDataGridViewTextBoxColumn
        '
        Me.TMJCPDataGridViewTextBoxColumn.DataPropertyName = "TMJ_CP"
        resources.ApplyResources(Me.TMJCPDataGridViewTextBoxColumn, "TMJCPDataGridViewTextBoxColumn")
        Me.TMJCPDataGridViewTextBoxColumn.Name = "TMJCPDataGridViewTextBoxColumn"
        '
        'TMNDCDataGridViewTextBoxColumn
        '
        Me.TMNDCDataGridViewTextBoxColumn.DataPropertyName = "TMN_DC"
        resources.ApplyResources(Me.TMNDCDataGridViewTextBoxColumn, "TMNDCDataGridViewTextBoxColumn")
        Me.TMNDCDataGridViewTextBoxColumn.Name = "TMNDCDataGridViewTextBoxColumn"
        '
        'TMNCBDataGridViewTextBoxColumn
        '
        Me.TMNCBDataGridViewTextBoxColumn.DataPropertyName = "TMN_CB"
        resources.ApplyResources(Me.TMNCBDataGridViewTextBoxColumn, "TMNCBDataGridViewTextBoxColumn")
        Me.TMNCBDataGridViewTextBoxColumn.Name = "TMNCBDataGridViewTextBoxColumn"
        '
        'TMNCPDataGridViewTextBoxColumn
        '
        Me.TMNCPDataGridViewTextBoxColumn.DataPropertyName = "TMN_CP"
        resources.ApplyResources(Me.TMNCPDataGridViewTextBoxColumn, "TMNCPDataGridViewTextBoxColumn")
        Me.TMNCPDataGridViewTextBoxColumn.Name = "TMNCPDataGridViewTextBoxColumn"
        '
        'TINSDCDataGridViewTextBoxColumn
        '
        Me.TINSDCDataGridViewTextBoxColumn.DataPropertyName = "TINSDC"
        resources.ApplyResources(Me.TINSDCDataGridViewTextBoxColumn, "TINSDCDataGridViewTextBoxColumn")
        Me.TINSDCDataGridViewTextBoxColumn.Name = "TINSDCDataGridViewTextBoxColumn"
        '
        'TINSSOLODataGridViewTextBoxColumn
        '
        Me.TINSSOLODataGridViewTextBoxColumn.DataPropertyName = "TINSSOLO"
        resources.ApplyResources(Me.TINSSOLODataGridViewTextBoxColumn, "TINSSOLODataGridViewTextBoxColumn")
        Me.TINSSOLODataGridViewTextBoxColumn.Name = "TINSSOLODataGridViewTextBoxColumn"
        '
        'TSIMUDataGridViewTextBoxColumn
        '
        Me.TSIMUDataGridViewTextBoxColumn.DataPropertyName = "TSIMU"
        resources.ApplyResources(Me.TSIMUDataGridViewTextBoxColumn, "TSIMUDataGridViewTextBoxColumn")
        Me.TSIMUDataGridViewTextBoxColumn.Name = "TSIMUDataGridViewTextBoxColumn"
        '
        'TITTDataGridViewTextBoxColumn
        '
        Me.TITTDataGridViewTextBoxColumn.DataPropertyName = "TITT"
        resources.ApplyResources(Me.TITTDataGridViewTextBoxColumn, "TITTDataGridViewTextBoxColumn")
        Me.TITTDataGridViewTextBoxColumn.Name = "TITTDataGridViewTextBoxColumn"
        '
        'TIFRDataGridViewTextBoxColumn
        '
        Me.TIFRDataGridViewTextBoxColumn.DataPropertyName = "TIFR"
        resources.ApplyResources(Me.TIFRDataGridViewTextBoxColumn, "TIFRDataGridViewTextBoxColumn")
        Me.TIFRDataGridViewTextBoxColumn.Name = "TIFRDataGridViewTextBoxColumn"
        '
        'TATTDataGridViewTextBoxColumn
        '
        Me.TATTDataGridViewTextBoxColumn.DataPropertyName = "T_ATT"
        resources.ApplyResources(Me.TATTDataGridViewTextBoxColumn, "TATTDataGridViewTextBoxColumn")
        Me.TATTDataGridViewTextBoxColumn.Name = "TATTDataGridViewTextBoxColumn"
        '
        'TCOUTDataGridViewTextBoxColumn
        '
        Me.TCOUTDataGridViewTextBoxColumn.DataPropertyName = "T_COUT"
        resources.ApplyResources(Me.TCOUTDataGridViewTextBoxColumn, "TCOUTDataGridViewTextBoxColumn")
        Me.TCOUTDataGridViewTextBoxColumn.Name = "TCOUTDataGridViewTextBoxColumn"
        '
        'TVOLDataGridViewTextBoxColumn
        '
        Me.TVOLDataGridViewTextBoxColumn.DataPropertyName = "T_VOL"
        resources.ApplyResources(Me.TVOLDataGridViewTextBoxColumn, "TVOLDataGridViewTextBoxColumn")
        Me.TVOLDataGridViewTextBoxColumn.Name = "TVOLDataGridViewTextBoxColumn"
        '
        'CLOTUREDataGridViewCheckBoxColumn
        '
        Me.CLOTUREDataGridViewCheckBoxColumn.DataPropertyName = "CLOTURE"
        resources.ApplyResources(Me.CLOTUREDataGridViewCheckBoxColumn, "CLOTUREDataGridViewCheckBoxColumn")
        Me.CLOTUREDataGridViewCheckBoxColumn.Name = "CLOTUREDataGridViewCheckBoxColumn"
        '
        'ELEVEDataGridViewTextBoxColumn
        '
        Me.ELEVEDataGridViewTextBoxColumn.DataPropertyName = "ELEVE"
        resources.ApplyResources(Me.ELEVEDataGridViewTextBoxColumn, "ELEVEDataGridViewTextBoxColumn")
        Me.ELEVEDataGridViewTextBoxColumn.Name = "ELEVEDataGridViewTextBoxColumn"
        '
        'OBSERVATIONSDataGridViewTextBoxColumn
        '
        Me.OBSERVATIONSDataGridViewTextBoxColumn.DataPropertyName = "OBSERVATIONS"
        resources.ApplyResources(Me.OBSERVATIONSDataGridViewTextBoxColumn, "OBSERVATIONSDataGridViewTextBoxColumn")
        Me.OBSERVATIONSDataGridViewTextBoxColumn.Name = "OBSERVATIONSDataGridViewTextBoxColumn"
        '
        'CLUBDataGridViewTextBoxColumn
        '
        Me.CLUBDataGridViewTextBoxColumn.DataPropertyName = "CLUB"
        resources.ApplyResources(Me.CLUBDataGridViewTextBoxColumn, "CLUBDataGridViewTextBoxColumn")
        Me.CLUBDataGridViewTextBoxColumn.Name = "CLUBDataGridViewTextBoxColumn"
        '
        'TYPEATTDataGridViewTextBoxColumn
        '
        Me.TYPEATTDataGridViewTextBoxColumn.DataPropertyName = "TYPEATT"
        resources.ApplyResources(Me.TYPEATTDataGridViewTextBoxColumn, "TYPEATTDataGridViewTextBoxColumn")
        Me.TYPEATTDataGridViewTextBoxColumn.Name = "TYPEATTDataGridViewTextBoxColumn"
        '
        'NMRCARNETDataGridViewTextBoxColumn
        '
        Me.NMRCARNETDataGridViewTextBoxColumn.DataPropertyName = "NMRCARNET"
        resources.ApplyResources(Me.NMRCARNETDataGridViewTextBoxColumn, "NMRCARNETDataGridViewTextBoxColumn")
        Me.NMRCARNETDataGridViewTextBoxColumn.Name = "NMRCARNETDataGridViewTextBoxColumn"
        '
        'ADDCBDataGridViewTextBoxColumn
        '
        Me.ADDCBDataGridViewTextBoxColumn.DataPropertyName = "ADDCB"
        resources.ApplyResources(Me.ADDCBDataGridViewTextBoxColumn, "ADDCBDataGridViewTextBoxColumn")
        Me.ADDCBDataGridViewTextBoxColumn.Name = "ADDCBDataGridViewTextBoxColumn"
        '
        'ADACBDataGridViewTextBoxColumn
        '
        Me.ADACBDataGridViewTextBoxColumn.DataPropertyName = "ADACB"
        resources.ApplyResources(Me.ADACBDataGridViewTextBoxColumn, "ADACBDataGridViewTextBoxColumn")
        Me.ADACBDataGridViewTextBoxColumn.Name = "ADACBDataGridViewTextBoxColumn"
        '
        'tbadacb
        '
        Me.tbadacb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tbadacb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tbadacb.DataSource = Me.Airport3BindingSource
        Me.tbadacb.DisplayMember = "OACI"
        Me.tbadacb.DropDownWidth = 64
        resources.ApplyResources(Me.tbadacb, "tbadacb")
        Me.tbadacb.Name = "tbadacb"
        Me.ToolTip1.SetToolTip(Me.tbadacb, resources.GetString("tbadacb.ToolTip"))
        Me.tbadacb.ValueMember = "OACI"
        '
        'Airport3BindingSource
        '
        Me.Airport3BindingSource.DataMember = "Airport3"
        Me.Airport3BindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'tbaddcb
        '
        Me.tbaddcb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.tbaddcb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.tbaddcb.DataSource = Me.Airport1BindingSource
        Me.tbaddcb.DisplayMember = "OACI"
        Me.tbaddcb.DropDownWidth = 64
        resources.ApplyResources(Me.tbaddcb, "tbaddcb")
        Me.tbaddcb.Name = "tbaddcb"
        Me.ToolTip1.SetToolTip(Me.tbaddcb, resources.GetString("tbaddcb.ToolTip"))
        Me.tbaddcb.ValueMember = "OACI"
        '
        'Airport1BindingSource
        '
        Me.Airport1BindingSource.DataMember = "Airport1"
        Me.Airport1BindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Lb_autreimmat)
        Me.GroupBox10.Controls.Add(Me.RBImmat6)
        Me.GroupBox10.Controls.Add(Me.RBImmat5)
        Me.GroupBox10.Controls.Add(Me.RBImmat4)
        Me.GroupBox10.Controls.Add(Me.RBImmat9)
        Me.GroupBox10.Controls.Add(Me.RBImmat3)
        Me.GroupBox10.Controls.Add(Me.RBImmat8)
        Me.GroupBox10.Controls.Add(Me.RBImmat2)
        Me.GroupBox10.Controls.Add(Me.RBImmat7)
        Me.GroupBox10.Controls.Add(Me.RBImmat1)
        Me.GroupBox10.Controls.Add(Me.CBImmat)
        Me.GroupBox10.Controls.Add(Me.Typeavion)
        Me.GroupBox10.Controls.Add(T_YPELabel)
        Me.GroupBox10.Controls.Add(Me.Classe)
        Me.GroupBox10.Controls.Add(CLASSELabel)
        Me.GroupBox10.Controls.Add(Me.propriolb)
        Me.GroupBox10.Controls.Add(Me.Proprietaire)
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'Lb_autreimmat
        '
        resources.ApplyResources(Me.Lb_autreimmat, "Lb_autreimmat")
        Me.Lb_autreimmat.Name = "Lb_autreimmat"
        '
        'RBImmat6
        '
        resources.ApplyResources(Me.RBImmat6, "RBImmat6")
        Me.RBImmat6.Name = "RBImmat6"
        Me.RBImmat6.TabStop = True
        Me.RBImmat6.UseVisualStyleBackColor = True
        '
        'RBImmat5
        '
        resources.ApplyResources(Me.RBImmat5, "RBImmat5")
        Me.RBImmat5.Name = "RBImmat5"
        Me.RBImmat5.TabStop = True
        Me.RBImmat5.UseVisualStyleBackColor = True
        '
        'RBImmat4
        '
        resources.ApplyResources(Me.RBImmat4, "RBImmat4")
        Me.RBImmat4.Name = "RBImmat4"
        Me.RBImmat4.TabStop = True
        Me.RBImmat4.UseVisualStyleBackColor = True
        '
        'RBImmat9
        '
        resources.ApplyResources(Me.RBImmat9, "RBImmat9")
        Me.RBImmat9.Name = "RBImmat9"
        Me.RBImmat9.TabStop = True
        Me.RBImmat9.UseVisualStyleBackColor = True
        '
        'RBImmat3
        '
        resources.ApplyResources(Me.RBImmat3, "RBImmat3")
        Me.RBImmat3.Name = "RBImmat3"
        Me.RBImmat3.TabStop = True
        Me.RBImmat3.UseVisualStyleBackColor = True
        '
        'RBImmat8
        '
        resources.ApplyResources(Me.RBImmat8, "RBImmat8")
        Me.RBImmat8.Name = "RBImmat8"
        Me.RBImmat8.TabStop = True
        Me.RBImmat8.UseVisualStyleBackColor = True
        '
        'RBImmat2
        '
        resources.ApplyResources(Me.RBImmat2, "RBImmat2")
        Me.RBImmat2.Name = "RBImmat2"
        Me.RBImmat2.TabStop = True
        Me.RBImmat2.UseVisualStyleBackColor = True
        '
        'RBImmat7
        '
        resources.ApplyResources(Me.RBImmat7, "RBImmat7")
        Me.RBImmat7.Name = "RBImmat7"
        Me.RBImmat7.TabStop = True
        Me.RBImmat7.UseVisualStyleBackColor = True
        '
        'RBImmat1
        '
        resources.ApplyResources(Me.RBImmat1, "RBImmat1")
        Me.RBImmat1.Name = "RBImmat1"
        Me.RBImmat1.TabStop = True
        Me.RBImmat1.UseVisualStyleBackColor = True
        '
        'lbimmat
        '
        resources.ApplyResources(Me.lbimmat, "lbimmat")
        Me.lbimmat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "MATRICULE", True))
        Me.lbimmat.ForeColor = System.Drawing.SystemColors.Control
        Me.lbimmat.Name = "lbimmat"
        '
        'lbnature
        '
        resources.ApplyResources(Me.lbnature, "lbnature")
        Me.lbnature.CausesValidation = False
        Me.lbnature.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "NATURE", True))
        Me.lbnature.ForeColor = System.Drawing.SystemColors.Control
        Me.lbnature.Name = "lbnature"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TimeJourMCB)
        Me.GroupBox3.Controls.Add(Me.TimeNuitMCB)
        Me.GroupBox3.Controls.Add(Me.TimeNuitMDC)
        Me.GroupBox3.Controls.Add(Me.TimeJourMDC)
        Me.GroupBox3.Controls.Add(Me.TimeNuitEQ)
        Me.GroupBox3.Controls.Add(Me.TimeJourEQ)
        Me.GroupBox3.Controls.Add(Me.TimeNuitDC)
        Me.GroupBox3.Controls.Add(Me.TimeJourDC)
        Me.GroupBox3.Controls.Add(Me.TimeNuitCP)
        Me.GroupBox3.Controls.Add(Me.TimeJourCP)
        Me.GroupBox3.Controls.Add(Me.TimeNuitCB)
        Me.GroupBox3.Controls.Add(Me.TimeJourCB)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TimeJourMCB
        '
        resources.ApplyResources(Me.TimeJourMCB, "TimeJourMCB")
        Me.TimeJourMCB.Name = "TimeJourMCB"
        '
        'TimeNuitMCB
        '
        resources.ApplyResources(Me.TimeNuitMCB, "TimeNuitMCB")
        Me.TimeNuitMCB.Name = "TimeNuitMCB"
        '
        'TimeNuitMDC
        '
        resources.ApplyResources(Me.TimeNuitMDC, "TimeNuitMDC")
        Me.TimeNuitMDC.Name = "TimeNuitMDC"
        '
        'TimeJourMDC
        '
        resources.ApplyResources(Me.TimeJourMDC, "TimeJourMDC")
        Me.TimeJourMDC.Name = "TimeJourMDC"
        '
        'TimeNuitEQ
        '
        resources.ApplyResources(Me.TimeNuitEQ, "TimeNuitEQ")
        Me.TimeNuitEQ.Name = "TimeNuitEQ"
        '
        'TimeJourEQ
        '
        resources.ApplyResources(Me.TimeJourEQ, "TimeJourEQ")
        Me.TimeJourEQ.Name = "TimeJourEQ"
        '
        'TimeNuitDC
        '
        resources.ApplyResources(Me.TimeNuitDC, "TimeNuitDC")
        Me.TimeNuitDC.Name = "TimeNuitDC"
        '
        'TimeJourDC
        '
        resources.ApplyResources(Me.TimeJourDC, "TimeJourDC")
        Me.TimeJourDC.Name = "TimeJourDC"
        '
        'TimeNuitCP
        '
        resources.ApplyResources(Me.TimeNuitCP, "TimeNuitCP")
        Me.TimeNuitCP.Name = "TimeNuitCP"
        '
        'TimeJourCP
        '
        resources.ApplyResources(Me.TimeJourCP, "TimeJourCP")
        Me.TimeJourCP.Name = "TimeJourCP"
        '
        'TimeNuitCB
        '
        resources.ApplyResources(Me.TimeNuitCB, "TimeNuitCB")
        Me.TimeNuitCB.Name = "TimeNuitCB"
        '
        'TimeJourCB
        '
        resources.ApplyResources(Me.TimeJourCB, "TimeJourCB")
        Me.TimeJourCB.Name = "TimeJourCB"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TimeINSDC
        '
        resources.ApplyResources(Me.TimeINSDC, "TimeINSDC")
        Me.TimeINSDC.Name = "TimeINSDC"
        '
        'TimeINSSOLO
        '
        resources.ApplyResources(Me.TimeINSSOLO, "TimeINSSOLO")
        Me.TimeINSSOLO.Name = "TimeINSSOLO"
        '
        'Fonction
        '
        Me.Fonction.Controls.Add(Me.CBEleve)
        Me.Fonction.Controls.Add(Me.cbinstructeur)
        Me.Fonction.Controls.Add(Me.RadioButton7)
        Me.Fonction.Controls.Add(Me.RadioButton5)
        Me.Fonction.Controls.Add(Me.RadioButton4)
        Me.Fonction.Controls.Add(Me.LbEleve)
        Me.Fonction.Controls.Add(Me.RadioButton3)
        Me.Fonction.Controls.Add(Me.RadioButton6)
        Me.Fonction.Controls.Add(Me.TBFONCTION)
        resources.ApplyResources(Me.Fonction, "Fonction")
        Me.Fonction.Name = "Fonction"
        Me.Fonction.TabStop = False
        '
        'CBEleve
        '
        Me.CBEleve.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBEleve.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBEleve.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PagecdvBindingSource, "ELEVE", True))
        Me.CBEleve.DataSource = Me.ELEVEBindingSource
        Me.CBEleve.DisplayMember = "eleve"
        Me.CBEleve.FormattingEnabled = True
        resources.ApplyResources(Me.CBEleve, "CBEleve")
        Me.CBEleve.Name = "CBEleve"
        Me.ToolTip1.SetToolTip(Me.CBEleve, resources.GetString("CBEleve.ToolTip"))
        Me.CBEleve.ValueMember = "eleve"
        '
        'ELEVEBindingSource
        '
        Me.ELEVEBindingSource.DataMember = "ELEVE"
        Me.ELEVEBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'cbinstructeur
        '
        Me.cbinstructeur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbinstructeur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbinstructeur.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PagecdvBindingSource, "INSTRUCTEUR", True))
        Me.cbinstructeur.DataSource = Me.InstructeursBindingSource1
        Me.cbinstructeur.DisplayMember = "INSTRUCTEUR"
        Me.cbinstructeur.FormattingEnabled = True
        resources.ApplyResources(Me.cbinstructeur, "cbinstructeur")
        Me.cbinstructeur.Name = "cbinstructeur"
        Me.ToolTip1.SetToolTip(Me.cbinstructeur, resources.GetString("cbinstructeur.ToolTip"))
        Me.cbinstructeur.ValueMember = "INSTRUCTEUR"
        '
        'InstructeursBindingSource1
        '
        Me.InstructeursBindingSource1.DataMember = "Instructeurs"
        Me.InstructeursBindingSource1.DataSource = Me.Carnet_de_volDataSet
        '
        'RadioButton7
        '
        resources.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'LbEleve
        '
        resources.ApplyResources(Me.LbEleve, "LbEleve")
        Me.LbEleve.Name = "LbEleve"
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        resources.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TBFONCTION
        '
        Me.TBFONCTION.BackColor = System.Drawing.SystemColors.Control
        Me.TBFONCTION.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TBFONCTION.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "FONCTION", True))
        resources.ApplyResources(Me.TBFONCTION, "TBFONCTION")
        Me.TBFONCTION.ForeColor = System.Drawing.SystemColors.Control
        Me.TBFONCTION.Name = "TBFONCTION"
        Me.TBFONCTION.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MTBIFR)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TimeINSDC)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.TimeINSSOLO)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'MTBIFR
        '
        resources.ApplyResources(Me.MTBIFR, "MTBIFR")
        Me.MTBIFR.HidePromptOnLeave = True
        Me.MTBIFR.Name = "MTBIFR"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.MaskedTextBox2)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'MaskedTextBox2
        '
        resources.ApplyResources(Me.MaskedTextBox2, "MaskedTextBox2")
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.TabStop = False
        '
        'TimeSIMU
        '
        resources.ApplyResources(Me.TimeSIMU, "TimeSIMU")
        Me.TimeSIMU.Name = "TimeSIMU"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CoutDC)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.MTCout)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Coutsolo)
        Me.GroupBox6.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CoutDC
        '
        Me.CoutDC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AvionBindingSource, "HEURE_DC", True))
        resources.ApplyResources(Me.CoutDC, "CoutDC")
        Me.CoutDC.Name = "CoutDC"
        '
        'AvionBindingSource
        '
        Me.AvionBindingSource.DataMember = "avion"
        Me.AvionBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'MTCout
        '
        resources.ApplyResources(Me.MTCout, "MTCout")
        Me.MTCout.Name = "MTCout"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Coutsolo
        '
        Me.Coutsolo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AvionBindingSource, "HEURE_SOLO", True))
        resources.ApplyResources(Me.Coutsolo, "Coutsolo")
        Me.Coutsolo.Name = "Coutsolo"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TimeSIMU)
        Me.GroupBox7.Controls.Add(Me.Lbtypatt)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.Mtatterro)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Lbtypatt
        '
        resources.ApplyResources(Me.Lbtypatt, "Lbtypatt")
        Me.Lbtypatt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "TYPEATT", True))
        Me.Lbtypatt.ForeColor = System.Drawing.SystemColors.Control
        Me.Lbtypatt.Name = "Lbtypatt"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3")})
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Mtatterro
        '
        Me.Mtatterro.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "ATTERRO", True))
        resources.ApplyResources(Me.Mtatterro, "Mtatterro")
        Me.Mtatterro.Name = "Mtatterro"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TBObservation)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'TBObservation
        '
        Me.TBObservation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "OBSERVATIONS", True))
        resources.ApplyResources(Me.TBObservation, "TBObservation")
        Me.TBObservation.Name = "TBObservation"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.commentlb)
        Me.GroupBox9.Controls.Add(Me.TextBox2)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'commentlb
        '
        resources.ApplyResources(Me.commentlb, "commentlb")
        Me.commentlb.Name = "commentlb"
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PagecdvBindingSource, "OBS", True))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'InstructeursBindingSource
        '
        Me.InstructeursBindingSource.DataMember = "Instructeurs"
        Me.InstructeursBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'PagecdvTableAdapter
        '
        Me.PagecdvTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Airport1TableAdapter = Me.Airport1TableAdapter
        Me.TableAdapterManager.Airport2TableAdapter = Me.Airport2TableAdapter
        Me.TableAdapterManager.Airport3TableAdapter = Me.Airport3TableAdapter
        Me.TableAdapterManager.Airport4TableAdapter = Me.Airport4TableAdapter
        Me.TableAdapterManager.AirportTableAdapter = Me.AirportTableAdapter
        Me.TableAdapterManager.avionTableAdapter = Me.AvionTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LivreTableAdapter = Me.LivreTableAdapter1
        Me.TableAdapterManager.PagecdvTableAdapter = Me.PagecdvTableAdapter
        Me.TableAdapterManager.PaysTableAdapter = Nothing
        Me.TableAdapterManager.PiloteTableAdapter = Nothing
        Me.TableAdapterManager.TypeVolTableAdapter = Me.TypeVolTableAdapter
        Me.TableAdapterManager.UpdateOrder = Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Airport1TableAdapter
        '
        Me.Airport1TableAdapter.ClearBeforeFill = True
        '
        'Airport2TableAdapter
        '
        Me.Airport2TableAdapter.ClearBeforeFill = True
        '
        'Airport3TableAdapter
        '
        Me.Airport3TableAdapter.ClearBeforeFill = True
        '
        'Airport4TableAdapter
        '
        Me.Airport4TableAdapter.ClearBeforeFill = True
        '
        'AirportTableAdapter
        '
        Me.AirportTableAdapter.ClearBeforeFill = True
        '
        'AvionTableAdapter
        '
        Me.AvionTableAdapter.ClearBeforeFill = True
        '
        'LivreTableAdapter1
        '
        Me.LivreTableAdapter1.ClearBeforeFill = True
        '
        'TypeVolTableAdapter
        '
        Me.TypeVolTableAdapter.ClearBeforeFill = True
        '
        'AirportBindingSource
        '
        Me.AirportBindingSource.DataMember = "Airport"
        Me.AirportBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'InstructeursTableAdapter
        '
        Me.InstructeursTableAdapter.ClearBeforeFill = True
        '
        'MATRICULEUTILES9BindingSource
        '
        Me.MATRICULEUTILES9BindingSource.DataMember = "MATRICULEUTILES9"
        Me.MATRICULEUTILES9BindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'MATRICULEUTILES9TableAdapter
        '
        Me.MATRICULEUTILES9TableAdapter.ClearBeforeFill = True
        '
        'ELEVETableAdapter
        '
        Me.ELEVETableAdapter.ClearBeforeFill = True
        '
        'MATRICULEUTILES_LOVBindingSource
        '
        Me.MATRICULEUTILES_LOVBindingSource.DataMember = "MATRICULEUTILES_LOV"
        Me.MATRICULEUTILES_LOVBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'MATRICULEUTILES_LOVTableAdapter
        '
        Me.MATRICULEUTILES_LOVTableAdapter.ClearBeforeFill = True
        '
        'TypeVolBindingSource
        '
        Me.TypeVolBindingSource.DataMember = "TypeVol"
        Me.TypeVolBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'PagecdvTableAdapter1
        '
        Me.PagecdvTableAdapter1.ClearBeforeFill = True
        '
        'ImmatLOVBindingSource
        '
        Me.ImmatLOVBindingSource.DataMember = "Immat_LOV"
        Me.ImmatLOVBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Immat_LOVTableAdapter
        '
        Me.Immat_LOVTableAdapter.ClearBeforeFill = True
        '
        'SaisieVol
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Fonction)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "SaisieVol"
        Me.TopMost = True
        CType(Me.PagecdvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Airport2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Airport4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Airport3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Airport1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Fonction.ResumeLayout(False)
        Me.Fonction.PerformLayout()
        CType(Me.ELEVEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstructeursBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.AvionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.InstructeursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATRICULEUTILES9BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATRICULEUTILES_LOVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypeVolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImmatLOVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
