Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView27 = New System.Windows.Forms.DataGridView()
        Me.SEQNtxt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQJtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQNtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJDCtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJSOLOtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNDCtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNSOLOtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJDCtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJCBtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJCPtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNDCtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNCBtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNCPtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINSDCtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINSSOLOtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSIMUtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SITTtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SATTERROtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIFRtxtDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView15 = New System.Windows.Forms.DataGridView()
        Me.D_ATE2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_AGE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LIGNE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D_ATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATRICULEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FONCTIONDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NATUREDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQJtxtDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQNtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JDCtxtDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSOLOtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDCtxtDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSOLOtxtDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ATTERRODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ATTERROAFF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAGEDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLASSEDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSTRUCTEURDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQJDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EQNDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCBDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCPDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCBDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCPDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIMUDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJDCtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCBtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MJCPtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNDCtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCBtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MNCPtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSDCtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INSSOLOtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIMUtxtDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ITTtxtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IFRDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COUTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEQJDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TEQNDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TJDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TJSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TNSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJCBDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMJCPDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNCBDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TMNCPDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TINSDCDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TINSSOLODataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TSIMUDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TITTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TIFRDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TATTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TCOUTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TVOLDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLOTUREDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ELEVEDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OBSERVATIONSDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLUBDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEATTDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NMRCARNETDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDCBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADACBDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Suppression = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Supp = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.DataGridView26 = New System.Windows.Forms.DataGridView()
        Me.SEQJtxt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQJtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SEQNtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJDCtxtDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJSOLOtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNDCtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SNSOLOtxtDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJDCtxtDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJCBtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMJCPtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNDCtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNCBtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMNCPtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINSDCtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SINSSOLOtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSIMUtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SITTtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SATTERROtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIFRtxtDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DataGridView60 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nbh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tot_H = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEDataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NbhVolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CBPage = New System.Windows.Forms.ComboBox()
        Me.ListePageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NouveauVol = New System.Windows.Forms.ToolStripButton()
        Me.EditVol = New System.Windows.Forms.ToolStripButton()
        Me.SuppVol = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAPropos = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LivreBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarnetdevolDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.CBCarnet = New System.Windows.Forms.ComboBox()
        Me.CarnetListeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LbCarnet = New System.Windows.Forms.Label()
        Me.Lbpage = New System.Windows.Forms.Label()
        Me.TempoSplash = New System.Windows.Forms.Timer(Me.components)
        Me.InformationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AvionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PagecdvTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PagecdvTableAdapter()
        Me.TableAdapterManager = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TableAdapterManager()
        Me.AvionTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.avionTableAdapter()
        Me.LivreTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.LivreTableAdapter()
        Me.TotalcdvTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TotalcdvTableAdapter()
        Me.TotalreportTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TotalreportTableAdapter()
        Me.PageListeTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.PageListeTableAdapter()
        Me.InformationsTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.InformationsTableAdapter()
        Me.NbhVolTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.NbhVolTableAdapter()
        Me.CarnetListeTableAdapter = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.CarnetListeTableAdapter()
        Me.Att_JourTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TattJourTableAdapter()
        Me.Att_NuitTableAdapter1 = New Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TattNuitTableAdapter()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalcdvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalreportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagecdvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Suppression.SuspendLayout()
        CType(Me.DataGridView26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NbhVolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListePageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.LivreBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarnetdevolDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarnetListeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InformationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.small_down19
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.small_up19
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.CausesValidation = False
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView58, 9, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView57, 8, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView56, 7, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView55, 6, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView54, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView53, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView52, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView51, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView50, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView42, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView41, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView40, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView39, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView38, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView37, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView36, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView35, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView34, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView32, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 12, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView49, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridView2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.totjour, 10, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.totnuit, 11, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.repattjour, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.repattnuit, 11, 3)
        Me.TableLayoutPanel1.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'DataGridView58
        '
        Me.DataGridView58.AllowUserToAddRows = False
        Me.DataGridView58.AllowUserToDeleteRows = False
        Me.DataGridView58.AllowUserToResizeColumns = False
        Me.DataGridView58.AllowUserToResizeRows = False
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView58.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridView58.AutoGenerateColumns = False
        Me.DataGridView58.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView58.CausesValidation = False
        Me.DataGridView58.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView58.ColumnHeadersVisible = False
        Me.DataGridView58.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn47, Me.SEQJtxtDataGridViewTextBoxColumn14, Me.SEQNtxtDataGridViewTextBoxColumn14, Me.SJDCtxtDataGridViewTextBoxColumn15, Me.SJSOLOtxtDataGridViewTextBoxColumn15, Me.SNDCtxtDataGridViewTextBoxColumn15, Me.SNSOLOtxtDataGridViewTextBoxColumn16, Me.SMJDCtxtDataGridViewTextBoxColumn16, Me.SMJCBtxtDataGridViewTextBoxColumn14, Me.SMJCPtxtDataGridViewTextBoxColumn14, Me.SMNDCtxtDataGridViewTextBoxColumn14, Me.SMNCBtxtDataGridViewTextBoxColumn14, Me.SMNCPtxtDataGridViewTextBoxColumn14, Me.SINSDCtxtDataGridViewTextBoxColumn14, Me.SINSSOLOtxtDataGridViewTextBoxColumn15, Me.SSIMUtxtDataGridViewTextBoxColumn14, Me.SITTtxtDataGridViewTextBoxColumn14, Me.SATTERROtxtDataGridViewTextBoxColumn15, Me.SIFRtxtDataGridViewTextBoxColumn14})
        Me.DataGridView58.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle90.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle90.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle90.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView58.DefaultCellStyle = DataGridViewCellStyle90
        resources.ApplyResources(Me.DataGridView58, "DataGridView58")
        Me.DataGridView58.Name = "DataGridView58"
        Me.DataGridView58.ReadOnly = True
        Me.DataGridView58.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView58, 2)
        Me.DataGridView58.RowTemplate.Height = 44
        Me.DataGridView58.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "SIFRtxt"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn47.DefaultCellStyle = DataGridViewCellStyle91
        resources.ApplyResources(Me.DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn14
        '
        Me.SEQJtxtDataGridViewTextBoxColumn14.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn14, "SEQJtxtDataGridViewTextBoxColumn14")
        Me.SEQJtxtDataGridViewTextBoxColumn14.Name = "SEQJtxtDataGridViewTextBoxColumn14"
        Me.SEQJtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn14
        '
        Me.SEQNtxtDataGridViewTextBoxColumn14.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn14, "SEQNtxtDataGridViewTextBoxColumn14")
        Me.SEQNtxtDataGridViewTextBoxColumn14.Name = "SEQNtxtDataGridViewTextBoxColumn14"
        Me.SEQNtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn15
        '
        Me.SJDCtxtDataGridViewTextBoxColumn15.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn15, "SJDCtxtDataGridViewTextBoxColumn15")
        Me.SJDCtxtDataGridViewTextBoxColumn15.Name = "SJDCtxtDataGridViewTextBoxColumn15"
        Me.SJDCtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn15
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn15.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn15, "SJSOLOtxtDataGridViewTextBoxColumn15")
        Me.SJSOLOtxtDataGridViewTextBoxColumn15.Name = "SJSOLOtxtDataGridViewTextBoxColumn15"
        Me.SJSOLOtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn15
        '
        Me.SNDCtxtDataGridViewTextBoxColumn15.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn15, "SNDCtxtDataGridViewTextBoxColumn15")
        Me.SNDCtxtDataGridViewTextBoxColumn15.Name = "SNDCtxtDataGridViewTextBoxColumn15"
        Me.SNDCtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn16
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn16.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn16, "SNSOLOtxtDataGridViewTextBoxColumn16")
        Me.SNSOLOtxtDataGridViewTextBoxColumn16.Name = "SNSOLOtxtDataGridViewTextBoxColumn16"
        Me.SNSOLOtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn16
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn16, "SMJDCtxtDataGridViewTextBoxColumn16")
        Me.SMJDCtxtDataGridViewTextBoxColumn16.Name = "SMJDCtxtDataGridViewTextBoxColumn16"
        Me.SMJDCtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn14
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn14, "SMJCBtxtDataGridViewTextBoxColumn14")
        Me.SMJCBtxtDataGridViewTextBoxColumn14.Name = "SMJCBtxtDataGridViewTextBoxColumn14"
        Me.SMJCBtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn14
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn14, "SMJCPtxtDataGridViewTextBoxColumn14")
        Me.SMJCPtxtDataGridViewTextBoxColumn14.Name = "SMJCPtxtDataGridViewTextBoxColumn14"
        Me.SMJCPtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn14
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn14, "SMNDCtxtDataGridViewTextBoxColumn14")
        Me.SMNDCtxtDataGridViewTextBoxColumn14.Name = "SMNDCtxtDataGridViewTextBoxColumn14"
        Me.SMNDCtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn14
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn14, "SMNCBtxtDataGridViewTextBoxColumn14")
        Me.SMNCBtxtDataGridViewTextBoxColumn14.Name = "SMNCBtxtDataGridViewTextBoxColumn14"
        Me.SMNCBtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn14
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn14, "SMNCPtxtDataGridViewTextBoxColumn14")
        Me.SMNCPtxtDataGridViewTextBoxColumn14.Name = "SMNCPtxtDataGridViewTextBoxColumn14"
        Me.SMNCPtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn14
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn14.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn14, "SINSDCtxtDataGridViewTextBoxColumn14")
        Me.SINSDCtxtDataGridViewTextBoxColumn14.Name = "SINSDCtxtDataGridViewTextBoxColumn14"
        Me.SINSDCtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn15
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn15.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn15, "SINSSOLOtxtDataGridViewTextBoxColumn15")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn15.Name = "SINSSOLOtxtDataGridViewTextBoxColumn15"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn14
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn14.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn14, "SSIMUtxtDataGridViewTextBoxColumn14")
        Me.SSIMUtxtDataGridViewTextBoxColumn14.Name = "SSIMUtxtDataGridViewTextBoxColumn14"
        Me.SSIMUtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn14
        '
        Me.SITTtxtDataGridViewTextBoxColumn14.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn14, "SITTtxtDataGridViewTextBoxColumn14")
        Me.SITTtxtDataGridViewTextBoxColumn14.Name = "SITTtxtDataGridViewTextBoxColumn14"
        Me.SITTtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn15
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn15.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn15, "SATTERROtxtDataGridViewTextBoxColumn15")
        Me.SATTERROtxtDataGridViewTextBoxColumn15.Name = "SATTERROtxtDataGridViewTextBoxColumn15"
        Me.SATTERROtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn14
        '
        Me.SIFRtxtDataGridViewTextBoxColumn14.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn14, "SIFRtxtDataGridViewTextBoxColumn14")
        Me.SIFRtxtDataGridViewTextBoxColumn14.Name = "SIFRtxtDataGridViewTextBoxColumn14"
        Me.SIFRtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'TotalcdvBindingSource
        '
        Me.TotalcdvBindingSource.DataMember = "Totalcdv"
        Me.TotalcdvBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'Carnet_de_volDataSet
        '
        Me.Carnet_de_volDataSet.DataSetName = "Carnet_de_volDataSet"
        Me.Carnet_de_volDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView57
        '
        Me.DataGridView57.AllowUserToAddRows = False
        Me.DataGridView57.AllowUserToDeleteRows = False
        Me.DataGridView57.AllowUserToResizeColumns = False
        Me.DataGridView57.AllowUserToResizeRows = False
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView57.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridView57.AutoGenerateColumns = False
        Me.DataGridView57.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView57.CausesValidation = False
        Me.DataGridView57.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView57.ColumnHeadersVisible = False
        Me.DataGridView57.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46, Me.SEQJtxtDataGridViewTextBoxColumn15, Me.SEQNtxtDataGridViewTextBoxColumn15, Me.SJDCtxtDataGridViewTextBoxColumn16, Me.SJSOLOtxtDataGridViewTextBoxColumn16, Me.SNDCtxtDataGridViewTextBoxColumn16, Me.SNSOLOtxtDataGridViewTextBoxColumn17, Me.SMJDCtxtDataGridViewTextBoxColumn17, Me.SMJCBtxtDataGridViewTextBoxColumn15, Me.SMJCPtxtDataGridViewTextBoxColumn15, Me.SMNDCtxtDataGridViewTextBoxColumn15, Me.SMNCBtxtDataGridViewTextBoxColumn15, Me.SMNCPtxtDataGridViewTextBoxColumn15, Me.SINSDCtxtDataGridViewTextBoxColumn15, Me.SINSSOLOtxtDataGridViewTextBoxColumn16, Me.SSIMUtxtDataGridViewTextBoxColumn15, Me.SITTtxtDataGridViewTextBoxColumn15, Me.SATTERROtxtDataGridViewTextBoxColumn16, Me.SIFRtxtDataGridViewTextBoxColumn15})
        Me.DataGridView57.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView57.DefaultCellStyle = DataGridViewCellStyle93
        resources.ApplyResources(Me.DataGridView57, "DataGridView57")
        Me.DataGridView57.Name = "DataGridView57"
        Me.DataGridView57.ReadOnly = True
        Me.DataGridView57.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView57, 2)
        Me.DataGridView57.RowTemplate.Height = 44
        Me.DataGridView57.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "SSIMUtxt"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn46.DefaultCellStyle = DataGridViewCellStyle94
        resources.ApplyResources(Me.DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn15
        '
        Me.SEQJtxtDataGridViewTextBoxColumn15.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn15, "SEQJtxtDataGridViewTextBoxColumn15")
        Me.SEQJtxtDataGridViewTextBoxColumn15.Name = "SEQJtxtDataGridViewTextBoxColumn15"
        Me.SEQJtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn15
        '
        Me.SEQNtxtDataGridViewTextBoxColumn15.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn15, "SEQNtxtDataGridViewTextBoxColumn15")
        Me.SEQNtxtDataGridViewTextBoxColumn15.Name = "SEQNtxtDataGridViewTextBoxColumn15"
        Me.SEQNtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn16
        '
        Me.SJDCtxtDataGridViewTextBoxColumn16.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn16, "SJDCtxtDataGridViewTextBoxColumn16")
        Me.SJDCtxtDataGridViewTextBoxColumn16.Name = "SJDCtxtDataGridViewTextBoxColumn16"
        Me.SJDCtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn16
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn16.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn16, "SJSOLOtxtDataGridViewTextBoxColumn16")
        Me.SJSOLOtxtDataGridViewTextBoxColumn16.Name = "SJSOLOtxtDataGridViewTextBoxColumn16"
        Me.SJSOLOtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn16
        '
        Me.SNDCtxtDataGridViewTextBoxColumn16.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn16, "SNDCtxtDataGridViewTextBoxColumn16")
        Me.SNDCtxtDataGridViewTextBoxColumn16.Name = "SNDCtxtDataGridViewTextBoxColumn16"
        Me.SNDCtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn17
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn17.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn17, "SNSOLOtxtDataGridViewTextBoxColumn17")
        Me.SNSOLOtxtDataGridViewTextBoxColumn17.Name = "SNSOLOtxtDataGridViewTextBoxColumn17"
        Me.SNSOLOtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn17
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn17, "SMJDCtxtDataGridViewTextBoxColumn17")
        Me.SMJDCtxtDataGridViewTextBoxColumn17.Name = "SMJDCtxtDataGridViewTextBoxColumn17"
        Me.SMJDCtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn15
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn15, "SMJCBtxtDataGridViewTextBoxColumn15")
        Me.SMJCBtxtDataGridViewTextBoxColumn15.Name = "SMJCBtxtDataGridViewTextBoxColumn15"
        Me.SMJCBtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn15
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn15, "SMJCPtxtDataGridViewTextBoxColumn15")
        Me.SMJCPtxtDataGridViewTextBoxColumn15.Name = "SMJCPtxtDataGridViewTextBoxColumn15"
        Me.SMJCPtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn15
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn15, "SMNDCtxtDataGridViewTextBoxColumn15")
        Me.SMNDCtxtDataGridViewTextBoxColumn15.Name = "SMNDCtxtDataGridViewTextBoxColumn15"
        Me.SMNDCtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn15
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn15, "SMNCBtxtDataGridViewTextBoxColumn15")
        Me.SMNCBtxtDataGridViewTextBoxColumn15.Name = "SMNCBtxtDataGridViewTextBoxColumn15"
        Me.SMNCBtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn15
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn15, "SMNCPtxtDataGridViewTextBoxColumn15")
        Me.SMNCPtxtDataGridViewTextBoxColumn15.Name = "SMNCPtxtDataGridViewTextBoxColumn15"
        Me.SMNCPtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn15
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn15.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn15, "SINSDCtxtDataGridViewTextBoxColumn15")
        Me.SINSDCtxtDataGridViewTextBoxColumn15.Name = "SINSDCtxtDataGridViewTextBoxColumn15"
        Me.SINSDCtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn16
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn16.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn16, "SINSSOLOtxtDataGridViewTextBoxColumn16")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn16.Name = "SINSSOLOtxtDataGridViewTextBoxColumn16"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn15
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn15.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn15, "SSIMUtxtDataGridViewTextBoxColumn15")
        Me.SSIMUtxtDataGridViewTextBoxColumn15.Name = "SSIMUtxtDataGridViewTextBoxColumn15"
        Me.SSIMUtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn15
        '
        Me.SITTtxtDataGridViewTextBoxColumn15.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn15, "SITTtxtDataGridViewTextBoxColumn15")
        Me.SITTtxtDataGridViewTextBoxColumn15.Name = "SITTtxtDataGridViewTextBoxColumn15"
        Me.SITTtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn16
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn16.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn16, "SATTERROtxtDataGridViewTextBoxColumn16")
        Me.SATTERROtxtDataGridViewTextBoxColumn16.Name = "SATTERROtxtDataGridViewTextBoxColumn16"
        Me.SATTERROtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn15
        '
        Me.SIFRtxtDataGridViewTextBoxColumn15.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn15, "SIFRtxtDataGridViewTextBoxColumn15")
        Me.SIFRtxtDataGridViewTextBoxColumn15.Name = "SIFRtxtDataGridViewTextBoxColumn15"
        Me.SIFRtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridView56
        '
        Me.DataGridView56.AllowUserToAddRows = False
        Me.DataGridView56.AllowUserToDeleteRows = False
        Me.DataGridView56.AllowUserToResizeColumns = False
        Me.DataGridView56.AllowUserToResizeRows = False
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView56.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridView56.AutoGenerateColumns = False
        Me.DataGridView56.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView56.CausesValidation = False
        Me.DataGridView56.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView56.ColumnHeadersVisible = False
        Me.DataGridView56.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SINSSOLOtxt, Me.SEQJtxtDataGridViewTextBoxColumn16, Me.SEQNtxtDataGridViewTextBoxColumn16, Me.SJDCtxtDataGridViewTextBoxColumn17, Me.SJSOLOtxtDataGridViewTextBoxColumn17, Me.SNDCtxtDataGridViewTextBoxColumn17, Me.SNSOLOtxtDataGridViewTextBoxColumn18, Me.SMJDCtxtDataGridViewTextBoxColumn18, Me.SMJCBtxtDataGridViewTextBoxColumn16, Me.SMJCPtxtDataGridViewTextBoxColumn16, Me.SMNDCtxtDataGridViewTextBoxColumn16, Me.SMNCBtxtDataGridViewTextBoxColumn16, Me.SMNCPtxtDataGridViewTextBoxColumn16, Me.SINSDCtxtDataGridViewTextBoxColumn16, Me.SINSSOLOtxtDataGridViewTextBoxColumn17, Me.SSIMUtxtDataGridViewTextBoxColumn16, Me.SITTtxtDataGridViewTextBoxColumn16, Me.SATTERROtxtDataGridViewTextBoxColumn17, Me.SIFRtxtDataGridViewTextBoxColumn16})
        Me.DataGridView56.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle96.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle96.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView56.DefaultCellStyle = DataGridViewCellStyle96
        resources.ApplyResources(Me.DataGridView56, "DataGridView56")
        Me.DataGridView56.Name = "DataGridView56"
        Me.DataGridView56.ReadOnly = True
        Me.DataGridView56.RowHeadersVisible = False
    End Sub

End Class
