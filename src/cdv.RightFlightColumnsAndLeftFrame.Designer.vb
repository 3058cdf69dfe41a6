Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur d'applications Windows Form
    'Elle peut être modifiée en utilisant le Concepteur d'applications Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView2, 14)
        '
        'MJDCtxtDataGridViewTextBoxColumn
        '
        Me.MJDCtxtDataGridViewTextBoxColumn.DataPropertyName = "MJDCtxt"
        resources.ApplyResources(Me.MJDCtxtDataGridViewTextBoxColumn, "MJDCtxtDataGridViewTextBoxColumn")
        Me.MJDCtxtDataGridViewTextBoxColumn.Name = "MJDCtxtDataGridViewTextBoxColumn"
        Me.MJDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MJCBtxtDataGridViewTextBoxColumn
        '
        Me.MJCBtxtDataGridViewTextBoxColumn.DataPropertyName = "MJCBtxt"
        resources.ApplyResources(Me.MJCBtxtDataGridViewTextBoxColumn, "MJCBtxtDataGridViewTextBoxColumn")
        Me.MJCBtxtDataGridViewTextBoxColumn.Name = "MJCBtxtDataGridViewTextBoxColumn"
        Me.MJCBtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MJCPtxtDataGridViewTextBoxColumn
        '
        Me.MJCPtxtDataGridViewTextBoxColumn.DataPropertyName = "MJCPtxt"
        resources.ApplyResources(Me.MJCPtxtDataGridViewTextBoxColumn, "MJCPtxtDataGridViewTextBoxColumn")
        Me.MJCPtxtDataGridViewTextBoxColumn.Name = "MJCPtxtDataGridViewTextBoxColumn"
        Me.MJCPtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNDCtxtDataGridViewTextBoxColumn
        '
        Me.MNDCtxtDataGridViewTextBoxColumn.DataPropertyName = "MNDCtxt"
        resources.ApplyResources(Me.MNDCtxtDataGridViewTextBoxColumn, "MNDCtxtDataGridViewTextBoxColumn")
        Me.MNDCtxtDataGridViewTextBoxColumn.Name = "MNDCtxtDataGridViewTextBoxColumn"
        Me.MNDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNCBtxtDataGridViewTextBoxColumn
        '
        Me.MNCBtxtDataGridViewTextBoxColumn.DataPropertyName = "MNCBtxt"
        resources.ApplyResources(Me.MNCBtxtDataGridViewTextBoxColumn, "MNCBtxtDataGridViewTextBoxColumn")
        Me.MNCBtxtDataGridViewTextBoxColumn.Name = "MNCBtxtDataGridViewTextBoxColumn"
        Me.MNCBtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNCPtxtDataGridViewTextBoxColumn
        '
        Me.MNCPtxtDataGridViewTextBoxColumn.DataPropertyName = "MNCPtxt"
        resources.ApplyResources(Me.MNCPtxtDataGridViewTextBoxColumn, "MNCPtxtDataGridViewTextBoxColumn")
        Me.MNCPtxtDataGridViewTextBoxColumn.Name = "MNCPtxtDataGridViewTextBoxColumn"
        Me.MNCPtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INSDCtxtDataGridViewTextBoxColumn
        '
        Me.INSDCtxtDataGridViewTextBoxColumn.DataPropertyName = "INSDCtxt"
        resources.ApplyResources(Me.INSDCtxtDataGridViewTextBoxColumn, "INSDCtxtDataGridViewTextBoxColumn")
        Me.INSDCtxtDataGridViewTextBoxColumn.Name = "INSDCtxtDataGridViewTextBoxColumn"
        Me.INSDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INSSOLOtxtDataGridViewTextBoxColumn
        '
        Me.INSSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "INSSOLOtxt"
        resources.ApplyResources(Me.INSSOLOtxtDataGridViewTextBoxColumn, "INSSOLOtxtDataGridViewTextBoxColumn")
        Me.INSSOLOtxtDataGridViewTextBoxColumn.Name = "INSSOLOtxtDataGridViewTextBoxColumn"
        Me.INSSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SIMUtxtDataGridViewTextBoxColumn
        '
        Me.SIMUtxtDataGridViewTextBoxColumn.DataPropertyName = "SIMUtxt"
        resources.ApplyResources(Me.SIMUtxtDataGridViewTextBoxColumn, "SIMUtxtDataGridViewTextBoxColumn")
        Me.SIMUtxtDataGridViewTextBoxColumn.Name = "SIMUtxtDataGridViewTextBoxColumn"
        Me.SIMUtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IFRDataGridViewTextBoxColumn
        '
        Me.IFRDataGridViewTextBoxColumn.DataPropertyName = "IFR"
        resources.ApplyResources(Me.IFRDataGridViewTextBoxColumn, "IFRDataGridViewTextBoxColumn")
        Me.IFRDataGridViewTextBoxColumn.Name = "IFRDataGridViewTextBoxColumn"
        Me.IFRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ATT_JOUR
        '
        resources.ApplyResources(Me.ATT_JOUR, "ATT_JOUR")
        Me.ATT_JOUR.Name = "ATT_JOUR"
        Me.ATT_JOUR.ReadOnly = True
        '
        'ATT_NUIT
        '
        resources.ApplyResources(Me.ATT_NUIT, "ATT_NUIT")
        Me.ATT_NUIT.Name = "ATT_NUIT"
        Me.ATT_NUIT.ReadOnly = True
        '
        'OBSERVATIONSDataGridViewTextBoxColumn
        '
        Me.OBSERVATIONSDataGridViewTextBoxColumn.DataPropertyName = "OBSERVATIONS"
        resources.ApplyResources(Me.OBSERVATIONSDataGridViewTextBoxColumn, "OBSERVATIONSDataGridViewTextBoxColumn")
        Me.OBSERVATIONSDataGridViewTextBoxColumn.Name = "OBSERVATIONSDataGridViewTextBoxColumn"
        Me.OBSERVATIONSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PAGEDataGridViewTextBoxColumn
        '
        Me.PAGEDataGridViewTextBoxColumn.DataPropertyName = "P_AGE"
        resources.ApplyResources(Me.PAGEDataGridViewTextBoxColumn, "PAGEDataGridViewTextBoxColumn")
        Me.PAGEDataGridViewTextBoxColumn.Name = "PAGEDataGridViewTextBoxColumn"
        Me.PAGEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LIGNEDataGridViewTextBoxColumn
        '
        Me.LIGNEDataGridViewTextBoxColumn.DataPropertyName = "LIGNE"
        resources.ApplyResources(Me.LIGNEDataGridViewTextBoxColumn, "LIGNEDataGridViewTextBoxColumn")
        Me.LIGNEDataGridViewTextBoxColumn.Name = "LIGNEDataGridViewTextBoxColumn"
        Me.LIGNEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DATEDataGridViewTextBoxColumn
        '
        Me.DATEDataGridViewTextBoxColumn.DataPropertyName = "D_ATE"
        resources.ApplyResources(Me.DATEDataGridViewTextBoxColumn, "DATEDataGridViewTextBoxColumn")
        Me.DATEDataGridViewTextBoxColumn.Name = "DATEDataGridViewTextBoxColumn"
        Me.DATEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TYPEDataGridViewTextBoxColumn
        '
        Me.TYPEDataGridViewTextBoxColumn.DataPropertyName = "T_YPE"
        resources.ApplyResources(Me.TYPEDataGridViewTextBoxColumn, "TYPEDataGridViewTextBoxColumn")
        Me.TYPEDataGridViewTextBoxColumn.Name = "TYPEDataGridViewTextBoxColumn"
        Me.TYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CLASSEDataGridViewTextBoxColumn
        '
        Me.CLASSEDataGridViewTextBoxColumn.DataPropertyName = "CLASSE"
        resources.ApplyResources(Me.CLASSEDataGridViewTextBoxColumn, "CLASSEDataGridViewTextBoxColumn")
        Me.CLASSEDataGridViewTextBoxColumn.Name = "CLASSEDataGridViewTextBoxColumn"
        Me.CLASSEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MATRICULEDataGridViewTextBoxColumn1
        '
        Me.MATRICULEDataGridViewTextBoxColumn1.DataPropertyName = "MATRICULE"
        resources.ApplyResources(Me.MATRICULEDataGridViewTextBoxColumn1, "MATRICULEDataGridViewTextBoxColumn1")
        Me.MATRICULEDataGridViewTextBoxColumn1.Name = "MATRICULEDataGridViewTextBoxColumn1"
        Me.MATRICULEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FONCTIONDataGridViewTextBoxColumn
        '
        Me.FONCTIONDataGridViewTextBoxColumn.DataPropertyName = "FONCTION"
        resources.ApplyResources(Me.FONCTIONDataGridViewTextBoxColumn, "FONCTIONDataGridViewTextBoxColumn")
        Me.FONCTIONDataGridViewTextBoxColumn.Name = "FONCTIONDataGridViewTextBoxColumn"
        Me.FONCTIONDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INSTRUCTEURDataGridViewTextBoxColumn
        '
        Me.INSTRUCTEURDataGridViewTextBoxColumn.DataPropertyName = "INSTRUCTEUR"
        resources.ApplyResources(Me.INSTRUCTEURDataGridViewTextBoxColumn, "INSTRUCTEURDataGridViewTextBoxColumn")
        Me.INSTRUCTEURDataGridViewTextBoxColumn.Name = "INSTRUCTEURDataGridViewTextBoxColumn"
        Me.INSTRUCTEURDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NATUREDataGridViewTextBoxColumn
        '
        Me.NATUREDataGridViewTextBoxColumn.DataPropertyName = "NATURE"
        resources.ApplyResources(Me.NATUREDataGridViewTextBoxColumn, "NATUREDataGridViewTextBoxColumn")
        Me.NATUREDataGridViewTextBoxColumn.Name = "NATUREDataGridViewTextBoxColumn"
        Me.NATUREDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EQJDataGridViewTextBoxColumn
        '
        Me.EQJDataGridViewTextBoxColumn.DataPropertyName = "EQJ"
        resources.ApplyResources(Me.EQJDataGridViewTextBoxColumn, "EQJDataGridViewTextBoxColumn")
        Me.EQJDataGridViewTextBoxColumn.Name = "EQJDataGridViewTextBoxColumn"
        Me.EQJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EQNDataGridViewTextBoxColumn
        '
        Me.EQNDataGridViewTextBoxColumn.DataPropertyName = "EQN"
        resources.ApplyResources(Me.EQNDataGridViewTextBoxColumn, "EQNDataGridViewTextBoxColumn")
        Me.EQNDataGridViewTextBoxColumn.Name = "EQNDataGridViewTextBoxColumn"
        Me.EQNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JDCDataGridViewTextBoxColumn
        '
        Me.JDCDataGridViewTextBoxColumn.DataPropertyName = "JDC"
        resources.ApplyResources(Me.JDCDataGridViewTextBoxColumn, "JDCDataGridViewTextBoxColumn")
        Me.JDCDataGridViewTextBoxColumn.Name = "JDCDataGridViewTextBoxColumn"
        Me.JDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JSOLODataGridViewTextBoxColumn
        '
        Me.JSOLODataGridViewTextBoxColumn.DataPropertyName = "JSOLO"
        resources.ApplyResources(Me.JSOLODataGridViewTextBoxColumn, "JSOLODataGridViewTextBoxColumn")
        Me.JSOLODataGridViewTextBoxColumn.Name = "JSOLODataGridViewTextBoxColumn"
        Me.JSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'NDCDataGridViewTextBoxColumn
        '
        Me.NDCDataGridViewTextBoxColumn.DataPropertyName = "NDC"
        resources.ApplyResources(Me.NDCDataGridViewTextBoxColumn, "NDCDataGridViewTextBoxColumn")
        Me.NDCDataGridViewTextBoxColumn.Name = "NDCDataGridViewTextBoxColumn"
        Me.NDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NSOLODataGridViewTextBoxColumn
        '
        Me.NSOLODataGridViewTextBoxColumn.DataPropertyName = "NSOLO"
        resources.ApplyResources(Me.NSOLODataGridViewTextBoxColumn, "NSOLODataGridViewTextBoxColumn")
        Me.NSOLODataGridViewTextBoxColumn.Name = "NSOLODataGridViewTextBoxColumn"
        Me.NSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'MJDCDataGridViewTextBoxColumn
        '
        Me.MJDCDataGridViewTextBoxColumn.DataPropertyName = "MJDC"
        resources.ApplyResources(Me.MJDCDataGridViewTextBoxColumn, "MJDCDataGridViewTextBoxColumn")
        Me.MJDCDataGridViewTextBoxColumn.Name = "MJDCDataGridViewTextBoxColumn"
        Me.MJDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MJCBDataGridViewTextBoxColumn
        '
        Me.MJCBDataGridViewTextBoxColumn.DataPropertyName = "MJCB"
        resources.ApplyResources(Me.MJCBDataGridViewTextBoxColumn, "MJCBDataGridViewTextBoxColumn")
        Me.MJCBDataGridViewTextBoxColumn.Name = "MJCBDataGridViewTextBoxColumn"
        Me.MJCBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MJCPDataGridViewTextBoxColumn
        '
        Me.MJCPDataGridViewTextBoxColumn.DataPropertyName = "MJCP"
        resources.ApplyResources(Me.MJCPDataGridViewTextBoxColumn, "MJCPDataGridViewTextBoxColumn")
        Me.MJCPDataGridViewTextBoxColumn.Name = "MJCPDataGridViewTextBoxColumn"
        Me.MJCPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNDCDataGridViewTextBoxColumn
        '
        Me.MNDCDataGridViewTextBoxColumn.DataPropertyName = "MNDC"
        resources.ApplyResources(Me.MNDCDataGridViewTextBoxColumn, "MNDCDataGridViewTextBoxColumn")
        Me.MNDCDataGridViewTextBoxColumn.Name = "MNDCDataGridViewTextBoxColumn"
        Me.MNDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNCBDataGridViewTextBoxColumn
        '
        Me.MNCBDataGridViewTextBoxColumn.DataPropertyName = "MNCB"
        resources.ApplyResources(Me.MNCBDataGridViewTextBoxColumn, "MNCBDataGridViewTextBoxColumn")
        Me.MNCBDataGridViewTextBoxColumn.Name = "MNCBDataGridViewTextBoxColumn"
        Me.MNCBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MNCPDataGridViewTextBoxColumn
        '
        Me.MNCPDataGridViewTextBoxColumn.DataPropertyName = "MNCP"
        resources.ApplyResources(Me.MNCPDataGridViewTextBoxColumn, "MNCPDataGridViewTextBoxColumn")
        Me.MNCPDataGridViewTextBoxColumn.Name = "MNCPDataGridViewTextBoxColumn"
        Me.MNCPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INSDCDataGridViewTextBoxColumn
        '
        Me.INSDCDataGridViewTextBoxColumn.DataPropertyName = "INSDC"
        resources.ApplyResources(Me.INSDCDataGridViewTextBoxColumn, "INSDCDataGridViewTextBoxColumn")
        Me.INSDCDataGridViewTextBoxColumn.Name = "INSDCDataGridViewTextBoxColumn"
        Me.INSDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INSSOLODataGridViewTextBoxColumn
        '
        Me.INSSOLODataGridViewTextBoxColumn.DataPropertyName = "INSSOLO"
        resources.ApplyResources(Me.INSSOLODataGridViewTextBoxColumn, "INSSOLODataGridViewTextBoxColumn")
        Me.INSSOLODataGridViewTextBoxColumn.Name = "INSSOLODataGridViewTextBoxColumn"
        Me.INSSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'SIMUDataGridViewTextBoxColumn
        '
        Me.SIMUDataGridViewTextBoxColumn.DataPropertyName = "SIMU"
        resources.ApplyResources(Me.SIMUDataGridViewTextBoxColumn, "SIMUDataGridViewTextBoxColumn")
        Me.SIMUDataGridViewTextBoxColumn.Name = "SIMUDataGridViewTextBoxColumn"
        Me.SIMUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITTDataGridViewTextBoxColumn
        '
        Me.ITTDataGridViewTextBoxColumn.DataPropertyName = "ITT"
        resources.ApplyResources(Me.ITTDataGridViewTextBoxColumn, "ITTDataGridViewTextBoxColumn")
        Me.ITTDataGridViewTextBoxColumn.Name = "ITTDataGridViewTextBoxColumn"
        Me.ITTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JDCtxtDataGridViewTextBoxColumn
        '
        Me.JDCtxtDataGridViewTextBoxColumn.DataPropertyName = "JDCtxt"
        resources.ApplyResources(Me.JDCtxtDataGridViewTextBoxColumn, "JDCtxtDataGridViewTextBoxColumn")
        Me.JDCtxtDataGridViewTextBoxColumn.Name = "JDCtxtDataGridViewTextBoxColumn"
        Me.JDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'JSOLOtxtDataGridViewTextBoxColumn
        '
        Me.JSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "JSOLOtxt"
        resources.ApplyResources(Me.JSOLOtxtDataGridViewTextBoxColumn, "JSOLOtxtDataGridViewTextBoxColumn")
        Me.JSOLOtxtDataGridViewTextBoxColumn.Name = "JSOLOtxtDataGridViewTextBoxColumn"
        Me.JSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EQJtxtDataGridViewTextBoxColumn
        '
        Me.EQJtxtDataGridViewTextBoxColumn.DataPropertyName = "EQJtxt"
        resources.ApplyResources(Me.EQJtxtDataGridViewTextBoxColumn, "EQJtxtDataGridViewTextBoxColumn")
        Me.EQJtxtDataGridViewTextBoxColumn.Name = "EQJtxtDataGridViewTextBoxColumn"
        Me.EQJtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EQNtxtDataGridViewTextBoxColumn
        '
        Me.EQNtxtDataGridViewTextBoxColumn.DataPropertyName = "EQNtxt"
        resources.ApplyResources(Me.EQNtxtDataGridViewTextBoxColumn, "EQNtxtDataGridViewTextBoxColumn")
        Me.EQNtxtDataGridViewTextBoxColumn.Name = "EQNtxtDataGridViewTextBoxColumn"
        Me.EQNtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NDCtxtDataGridViewTextBoxColumn
        '
        Me.NDCtxtDataGridViewTextBoxColumn.DataPropertyName = "NDCtxt"
        resources.ApplyResources(Me.NDCtxtDataGridViewTextBoxColumn, "NDCtxtDataGridViewTextBoxColumn")
        Me.NDCtxtDataGridViewTextBoxColumn.Name = "NDCtxtDataGridViewTextBoxColumn"
        Me.NDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NSOLOtxtDataGridViewTextBoxColumn
        '
        Me.NSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "NSOLOtxt"
        resources.ApplyResources(Me.NSOLOtxtDataGridViewTextBoxColumn, "NSOLOtxtDataGridViewTextBoxColumn")
        Me.NSOLOtxtDataGridViewTextBoxColumn.Name = "NSOLOtxtDataGridViewTextBoxColumn"
        Me.NSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ITTtxtDataGridViewTextBoxColumn1
        '
        Me.ITTtxtDataGridViewTextBoxColumn1.DataPropertyName = "ITTtxt"
        resources.ApplyResources(Me.ITTtxtDataGridViewTextBoxColumn1, "ITTtxtDataGridViewTextBoxColumn1")
        Me.ITTtxtDataGridViewTextBoxColumn1.Name = "ITTtxtDataGridViewTextBoxColumn1"
        Me.ITTtxtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ATTERRODataGridViewTextBoxColumn
        '
        Me.ATTERRODataGridViewTextBoxColumn.DataPropertyName = "ATTERRO"
        resources.ApplyResources(Me.ATTERRODataGridViewTextBoxColumn, "ATTERRODataGridViewTextBoxColumn")
        Me.ATTERRODataGridViewTextBoxColumn.Name = "ATTERRODataGridViewTextBoxColumn"
        Me.ATTERRODataGridViewTextBoxColumn.ReadOnly = True
        '
        'COUTDataGridViewTextBoxColumn
        '
        Me.COUTDataGridViewTextBoxColumn.DataPropertyName = "COUT"
        resources.ApplyResources(Me.COUTDataGridViewTextBoxColumn, "COUTDataGridViewTextBoxColumn")
        Me.COUTDataGridViewTextBoxColumn.Name = "COUTDataGridViewTextBoxColumn"
        Me.COUTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OBSDataGridViewTextBoxColumn
        '
        Me.OBSDataGridViewTextBoxColumn.DataPropertyName = "OBS"
        resources.ApplyResources(Me.OBSDataGridViewTextBoxColumn, "OBSDataGridViewTextBoxColumn")
        Me.OBSDataGridViewTextBoxColumn.Name = "OBSDataGridViewTextBoxColumn"
        Me.OBSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TEQJDataGridViewTextBoxColumn
        '
        Me.TEQJDataGridViewTextBoxColumn.DataPropertyName = "TEQJ"
        resources.ApplyResources(Me.TEQJDataGridViewTextBoxColumn, "TEQJDataGridViewTextBoxColumn")
        Me.TEQJDataGridViewTextBoxColumn.Name = "TEQJDataGridViewTextBoxColumn"
        Me.TEQJDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TEQNDataGridViewTextBoxColumn
        '
        Me.TEQNDataGridViewTextBoxColumn.DataPropertyName = "TEQN"
        resources.ApplyResources(Me.TEQNDataGridViewTextBoxColumn, "TEQNDataGridViewTextBoxColumn")
        Me.TEQNDataGridViewTextBoxColumn.Name = "TEQNDataGridViewTextBoxColumn"
        Me.TEQNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TJDCDataGridViewTextBoxColumn
        '
        Me.TJDCDataGridViewTextBoxColumn.DataPropertyName = "TJ_DC"
        resources.ApplyResources(Me.TJDCDataGridViewTextBoxColumn, "TJDCDataGridViewTextBoxColumn")
        Me.TJDCDataGridViewTextBoxColumn.Name = "TJDCDataGridViewTextBoxColumn"
        Me.TJDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TJSOLODataGridViewTextBoxColumn
        '
        Me.TJSOLODataGridViewTextBoxColumn.DataPropertyName = "TJ_SOLO"
        resources.ApplyResources(Me.TJSOLODataGridViewTextBoxColumn, "TJSOLODataGridViewTextBoxColumn")
        Me.TJSOLODataGridViewTextBoxColumn.Name = "TJSOLODataGridViewTextBoxColumn"
        Me.TJSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'TNDCDataGridViewTextBoxColumn
        '
        Me.TNDCDataGridViewTextBoxColumn.DataPropertyName = "TN_DC"
        resources.ApplyResources(Me.TNDCDataGridViewTextBoxColumn, "TNDCDataGridViewTextBoxColumn")
        Me.TNDCDataGridViewTextBoxColumn.Name = "TNDCDataGridViewTextBoxColumn"
        Me.TNDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TNSOLODataGridViewTextBoxColumn
        '
        Me.TNSOLODataGridViewTextBoxColumn.DataPropertyName = "TN_SOLO"
        resources.ApplyResources(Me.TNSOLODataGridViewTextBoxColumn, "TNSOLODataGridViewTextBoxColumn")
        Me.TNSOLODataGridViewTextBoxColumn.Name = "TNSOLODataGridViewTextBoxColumn"
        Me.TNSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMJDCDataGridViewTextBoxColumn
        '
        Me.TMJDCDataGridViewTextBoxColumn.DataPropertyName = "TMJ_DC"
        resources.ApplyResources(Me.TMJDCDataGridViewTextBoxColumn, "TMJDCDataGridViewTextBoxColumn")
        Me.TMJDCDataGridViewTextBoxColumn.Name = "TMJDCDataGridViewTextBoxColumn"
        Me.TMJDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMJCBDataGridViewTextBoxColumn
        '
        Me.TMJCBDataGridViewTextBoxColumn.DataPropertyName = "TMJ_CB"
        resources.ApplyResources(Me.TMJCBDataGridViewTextBoxColumn, "TMJCBDataGridViewTextBoxColumn")
        Me.TMJCBDataGridViewTextBoxColumn.Name = "TMJCBDataGridViewTextBoxColumn"
        Me.TMJCBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMJCPDataGridViewTextBoxColumn
        '
        Me.TMJCPDataGridViewTextBoxColumn.DataPropertyName = "TMJ_CP"
        resources.ApplyResources(Me.TMJCPDataGridViewTextBoxColumn, "TMJCPDataGridViewTextBoxColumn")
        Me.TMJCPDataGridViewTextBoxColumn.Name = "TMJCPDataGridViewTextBoxColumn"
        Me.TMJCPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMNDCDataGridViewTextBoxColumn
        '
        Me.TMNDCDataGridViewTextBoxColumn.DataPropertyName = "TMN_DC"
        resources.ApplyResources(Me.TMNDCDataGridViewTextBoxColumn, "TMNDCDataGridViewTextBoxColumn")
        Me.TMNDCDataGridViewTextBoxColumn.Name = "TMNDCDataGridViewTextBoxColumn"
        Me.TMNDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMNCBDataGridViewTextBoxColumn
        '
        Me.TMNCBDataGridViewTextBoxColumn.DataPropertyName = "TMN_CB"
        resources.ApplyResources(Me.TMNCBDataGridViewTextBoxColumn, "TMNCBDataGridViewTextBoxColumn")
        Me.TMNCBDataGridViewTextBoxColumn.Name = "TMNCBDataGridViewTextBoxColumn"
        Me.TMNCBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TMNCPDataGridViewTextBoxColumn
        '
        Me.TMNCPDataGridViewTextBoxColumn.DataPropertyName = "TMN_CP"
        resources.ApplyResources(Me.TMNCPDataGridViewTextBoxColumn, "TMNCPDataGridViewTextBoxColumn")
        Me.TMNCPDataGridViewTextBoxColumn.Name = "TMNCPDataGridViewTextBoxColumn"
        Me.TMNCPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TINSDCDataGridViewTextBoxColumn
        '
        Me.TINSDCDataGridViewTextBoxColumn.DataPropertyName = "TINSDC"
        resources.ApplyResources(Me.TINSDCDataGridViewTextBoxColumn, "TINSDCDataGridViewTextBoxColumn")
        Me.TINSDCDataGridViewTextBoxColumn.Name = "TINSDCDataGridViewTextBoxColumn"
        Me.TINSDCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TINSSOLODataGridViewTextBoxColumn
        '
        Me.TINSSOLODataGridViewTextBoxColumn.DataPropertyName = "TINSSOLO"
        resources.ApplyResources(Me.TINSSOLODataGridViewTextBoxColumn, "TINSSOLODataGridViewTextBoxColumn")
        Me.TINSSOLODataGridViewTextBoxColumn.Name = "TINSSOLODataGridViewTextBoxColumn"
        Me.TINSSOLODataGridViewTextBoxColumn.ReadOnly = True
        '
        'TSIMUDataGridViewTextBoxColumn
        '
        Me.TSIMUDataGridViewTextBoxColumn.DataPropertyName = "TSIMU"
        resources.ApplyResources(Me.TSIMUDataGridViewTextBoxColumn, "TSIMUDataGridViewTextBoxColumn")
        Me.TSIMUDataGridViewTextBoxColumn.Name = "TSIMUDataGridViewTextBoxColumn"
        Me.TSIMUDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TITTDataGridViewTextBoxColumn
        '
        Me.TITTDataGridViewTextBoxColumn.DataPropertyName = "TITT"
        resources.ApplyResources(Me.TITTDataGridViewTextBoxColumn, "TITTDataGridViewTextBoxColumn")
        Me.TITTDataGridViewTextBoxColumn.Name = "TITTDataGridViewTextBoxColumn"
        Me.TITTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TIFRDataGridViewTextBoxColumn
        '
        Me.TIFRDataGridViewTextBoxColumn.DataPropertyName = "TIFR"
        resources.ApplyResources(Me.TIFRDataGridViewTextBoxColumn, "TIFRDataGridViewTextBoxColumn")
        Me.TIFRDataGridViewTextBoxColumn.Name = "TIFRDataGridViewTextBoxColumn"
        Me.TIFRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TATTDataGridViewTextBoxColumn
        '
        Me.TATTDataGridViewTextBoxColumn.DataPropertyName = "T_ATT"
        resources.ApplyResources(Me.TATTDataGridViewTextBoxColumn, "TATTDataGridViewTextBoxColumn")
        Me.TATTDataGridViewTextBoxColumn.Name = "TATTDataGridViewTextBoxColumn"
        Me.TATTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TCOUTDataGridViewTextBoxColumn
        '
        Me.TCOUTDataGridViewTextBoxColumn.DataPropertyName = "T_COUT"
        resources.ApplyResources(Me.TCOUTDataGridViewTextBoxColumn, "TCOUTDataGridViewTextBoxColumn")
        Me.TCOUTDataGridViewTextBoxColumn.Name = "TCOUTDataGridViewTextBoxColumn"
        Me.TCOUTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TVOLDataGridViewTextBoxColumn
        '
        Me.TVOLDataGridViewTextBoxColumn.DataPropertyName = "T_VOL"
        resources.ApplyResources(Me.TVOLDataGridViewTextBoxColumn, "TVOLDataGridViewTextBoxColumn")
        Me.TVOLDataGridViewTextBoxColumn.Name = "TVOLDataGridViewTextBoxColumn"
        Me.TVOLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CLOTUREDataGridViewCheckBoxColumn1
        '
        Me.CLOTUREDataGridViewCheckBoxColumn1.DataPropertyName = "CLOTURE"
        resources.ApplyResources(Me.CLOTUREDataGridViewCheckBoxColumn1, "CLOTUREDataGridViewCheckBoxColumn1")
        Me.CLOTUREDataGridViewCheckBoxColumn1.Name = "CLOTUREDataGridViewCheckBoxColumn1"
        Me.CLOTUREDataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'ELEVEDataGridViewTextBoxColumn
        '
        Me.ELEVEDataGridViewTextBoxColumn.DataPropertyName = "ELEVE"
        resources.ApplyResources(Me.ELEVEDataGridViewTextBoxColumn, "ELEVEDataGridViewTextBoxColumn")
        Me.ELEVEDataGridViewTextBoxColumn.Name = "ELEVEDataGridViewTextBoxColumn"
        Me.ELEVEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CLUBDataGridViewTextBoxColumn
        '
        Me.CLUBDataGridViewTextBoxColumn.DataPropertyName = "CLUB"
        resources.ApplyResources(Me.CLUBDataGridViewTextBoxColumn, "CLUBDataGridViewTextBoxColumn")
        Me.CLUBDataGridViewTextBoxColumn.Name = "CLUBDataGridViewTextBoxColumn"
        Me.CLUBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TYPEATTDataGridViewTextBoxColumn
        '
        Me.TYPEATTDataGridViewTextBoxColumn.DataPropertyName = "TYPEATT"
        resources.ApplyResources(Me.TYPEATTDataGridViewTextBoxColumn, "TYPEATTDataGridViewTextBoxColumn")
        Me.TYPEATTDataGridViewTextBoxColumn.Name = "TYPEATTDataGridViewTextBoxColumn"
        Me.TYPEATTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NMRCARNETDataGridViewTextBoxColumn
        '
        Me.NMRCARNETDataGridViewTextBoxColumn.DataPropertyName = "NMRCARNET"
        resources.ApplyResources(Me.NMRCARNETDataGridViewTextBoxColumn, "NMRCARNETDataGridViewTextBoxColumn")
        Me.NMRCARNETDataGridViewTextBoxColumn.Name = "NMRCARNETDataGridViewTextBoxColumn"
        Me.NMRCARNETDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ADDCBDataGridViewTextBoxColumn
        '
        Me.ADDCBDataGridViewTextBoxColumn.DataPropertyName = "ADDCB"
        resources.ApplyResources(Me.ADDCBDataGridViewTextBoxColumn, "ADDCBDataGridViewTextBoxColumn")
        Me.ADDCBDataGridViewTextBoxColumn.Name = "ADDCBDataGridViewTextBoxColumn"
        Me.ADDCBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ADACBDataGridViewTextBoxColumn
        '
        Me.ADACBDataGridViewTextBoxColumn.DataPropertyName = "ADACB"
        resources.ApplyResources(Me.ADACBDataGridViewTextBoxColumn, "ADACBDataGridViewTextBoxColumn")
        Me.ADACBDataGridViewTextBoxColumn.Name = "ADACBDataGridViewTextBoxColumn"
        Me.ADACBDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PagecdvBindingSource
        '
        Me.PagecdvBindingSource.DataMember = "Pagecdv"
        Me.PagecdvBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'totjour
        '
        resources.ApplyResources(Me.totjour, "totjour")
        Me.totjour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totjour.CausesValidation = False
        Me.totjour.Name = "totjour"
        Me.TableLayoutPanel1.SetRowSpan(Me.totjour, 2)
        '
        'totnuit
        '
        resources.ApplyResources(Me.totnuit, "totnuit")
        Me.totnuit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.totnuit.CausesValidation = False
        Me.totnuit.Name = "totnuit"
        Me.TableLayoutPanel1.SetRowSpan(Me.totnuit, 2)
        '
        'repattjour
        '
        resources.ApplyResources(Me.repattjour, "repattjour")
        Me.repattjour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.repattjour.CausesValidation = False
        Me.repattjour.Name = "repattjour"
        '
        'repattnuit
        '
        resources.ApplyResources(Me.repattnuit, "repattnuit")
        Me.repattnuit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.repattnuit.CausesValidation = False
        Me.repattnuit.Name = "repattnuit"
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = Global.Carnet_Bleu.My.Resources.Resources.small_down19
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView48, 11, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView47, 10, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView46, 9, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView45, 8, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView44, 7, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView43, 6, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView24, 5, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView33, 11, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView31, 10, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView30, 9, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView29, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView28, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView27, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView15, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label36, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label35, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label34, 9, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label23, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label28, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label29, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label30, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label31, 9, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label32, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label33, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView26, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label37, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label38, 0, 18)
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'DataGridView48
        '
        Me.DataGridView48.AllowUserToAddRows = False
        Me.DataGridView48.AllowUserToDeleteRows = False
        Me.DataGridView48.AutoGenerateColumns = False
        Me.DataGridView48.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView48.CausesValidation = False
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView48.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridView48.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView48.ColumnHeadersVisible = False
        Me.DataGridView48.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SATTERROtxtDataGridViewTextBoxColumn12})
        Me.DataGridView48.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle86.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle86.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle86.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle86.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView48.DefaultCellStyle = DataGridViewCellStyle86
        resources.ApplyResources(Me.DataGridView48, "DataGridView48")
        Me.DataGridView48.Name = "DataGridView48"
        Me.DataGridView48.ReadOnly = True
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView48.RowHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridView48.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView48, 2)
        Me.DataGridView48.RowTemplate.Height = 44
        Me.DataGridView48.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SATTERROtxtDataGridViewTextBoxColumn12
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn12.DataPropertyName = "SATTERROtxt"
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SATTERROtxtDataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle79
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn12, "SATTERROtxtDataGridViewTextBoxColumn12")
        Me.SATTERROtxtDataGridViewTextBoxColumn12.Name = "SATTERROtxtDataGridViewTextBoxColumn12"
        Me.SATTERROtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridView47
        '
        Me.DataGridView47.AllowUserToAddRows = False
        Me.DataGridView47.AllowUserToDeleteRows = False
        Me.DataGridView47.AutoGenerateColumns = False
        Me.DataGridView47.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView47.CausesValidation = False
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView47.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridView47.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView47.ColumnHeadersVisible = False
        Me.DataGridView47.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNSOLOtxtDataGridViewTextBoxColumn13})
        Me.DataGridView47.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView47.DefaultCellStyle = DataGridViewCellStyle92
        resources.ApplyResources(Me.DataGridView47, "DataGridView47")
        Me.DataGridView47.Name = "DataGridView47"
        Me.DataGridView47.ReadOnly = True
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView47.RowHeadersDefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridView47.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView47, 2)
        Me.DataGridView47.RowTemplate.Height = 44
        Me.DataGridView47.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SNSOLOtxtDataGridViewTextBoxColumn13
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn13.DataPropertyName = "SNSOLOtxt"
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SNSOLOtxtDataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle96
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn13, "SNSOLOtxtDataGridViewTextBoxColumn13")
        Me.SNSOLOtxtDataGridViewTextBoxColumn13.Name = "SNSOLOtxtDataGridViewTextBoxColumn13"
        Me.SNSOLOtxtDataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridView46
        '
        Me.DataGridView46.AllowUserToAddRows = False
        Me.DataGridView46.AllowUserToDeleteRows = False
        Me.DataGridView46.AutoGenerateColumns = False
        Me.DataGridView46.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView46.CausesValidation = False
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView46.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridView46.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView46.ColumnHeadersVisible = False
        Me.DataGridView46.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNDCtxtDataGridViewTextBoxColumn12})
        Me.DataGridView46.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle95.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView46.DefaultCellStyle = DataGridViewCellStyle95
        resources.ApplyResources(Me.DataGridView46, "DataGridView46")
        Me.DataGridView46.Name = "DataGridView46"
        Me.DataGridView46.ReadOnly = True
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView46.RowHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridView46.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView46, 2)
        Me.DataGridView46.RowTemplate.Height = 44
        Me.DataGridView46.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SNDCtxtDataGridViewTextBoxColumn12
        '
        Me.SNDCtxtDataGridViewTextBoxColumn12.DataPropertyName = "SNDCtxt"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SNDCtxtDataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle99
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn12, "SNDCtxtDataGridViewTextBoxColumn12")
        Me.SNDCtxtDataGridViewTextBoxColumn12.Name = "SNDCtxtDataGridViewTextBoxColumn12"
        Me.SNDCtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridView45
        '
        Me.DataGridView45.AllowUserToAddRows = False
        Me.DataGridView45.AllowUserToDeleteRows = False
        Me.DataGridView45.AutoGenerateColumns = False
        Me.DataGridView45.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView45.CausesValidation = False
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView45.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView45.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView45.ColumnHeadersVisible = False
        Me.DataGridView45.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SJSOLOtxtDataGridViewTextBoxColumn12})
        Me.DataGridView45.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle100.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle100.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle100.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle100.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView45.DefaultCellStyle = DataGridViewCellStyle100
        resources.ApplyResources(Me.DataGridView45, "DataGridView45")
        Me.DataGridView45.Name = "DataGridView45"
        Me.DataGridView45.ReadOnly = True
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView45.RowHeadersDefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridView45.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView45, 2)
        Me.DataGridView45.RowTemplate.Height = 44
        Me.DataGridView45.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SJSOLOtxtDataGridViewTextBoxColumn12
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn12.DataPropertyName = "SJSOLOtxt"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SJSOLOtxtDataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle106
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn12, "SJSOLOtxtDataGridViewTextBoxColumn12")
        Me.SJSOLOtxtDataGridViewTextBoxColumn12.Name = "SJSOLOtxtDataGridViewTextBoxColumn12"
        Me.SJSOLOtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridView44
        '
        Me.DataGridView44.AllowUserToAddRows = False
        Me.DataGridView44.AllowUserToDeleteRows = False
        Me.DataGridView44.AutoGenerateColumns = False
        Me.DataGridView44.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView44.CausesValidation = False
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView44.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView44.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView44.ColumnHeadersVisible = False
        Me.DataGridView44.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SJDCtxt, Me.SEQJtxtDataGridViewTextBoxColumn12, Me.SEQNtxtDataGridViewTextBoxColumn12, Me.SJDCtxtDataGridViewTextBoxColumn13, Me.SJSOLOtxtDataGridViewTextBoxColumn14, Me.SNDCtxtDataGridViewTextBoxColumn14, Me.SNSOLOtxtDataGridViewTextBoxColumn15, Me.SMJDCtxtDataGridViewTextBoxColumn13, Me.SMJCBtxtDataGridViewTextBoxColumn12, Me.SMJCPtxtDataGridViewTextBoxColumn12, Me.SMNDCtxtDataGridViewTextBoxColumn12, Me.SMNCBtxtDataGridViewTextBoxColumn12, Me.SMNCPtxtDataGridViewTextBoxColumn12, Me.SINSDCtxtDataGridViewTextBoxColumn12, Me.SINSSOLOtxtDataGridViewTextBoxColumn13, Me.SSIMUtxtDataGridViewTextBoxColumn12, Me.SITTtxtDataGridViewTextBoxColumn12, Me.SATTERROtxtDataGridViewTextBoxColumn14, Me.SIFRtxtDataGridViewTextBoxColumn12})
        Me.DataGridView44.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle104.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle104.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle104.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle104.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle104.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView44.DefaultCellStyle = DataGridViewCellStyle104
        resources.ApplyResources(Me.DataGridView44, "DataGridView44")
        Me.DataGridView44.Name = "DataGridView44"
        Me.DataGridView44.ReadOnly = True
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView44.RowHeadersDefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridView44.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView44, 2)
        Me.DataGridView44.RowTemplate.Height = 44
        Me.DataGridView44.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SJDCtxt
        '
        Me.SJDCtxt.DataPropertyName = "SJDCtxt"
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SJDCtxt.DefaultCellStyle = DataGridViewCellStyle110
        resources.ApplyResources(Me.SJDCtxt, "SJDCtxt")
        Me.SJDCtxt.Name = "SJDCtxt"
        Me.SJDCtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn12
        '
        Me.SEQJtxtDataGridViewTextBoxColumn12.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn12, "SEQJtxtDataGridViewTextBoxColumn12")
        Me.SEQJtxtDataGridViewTextBoxColumn12.Name = "SEQJtxtDataGridViewTextBoxColumn12"
        Me.SEQJtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn12
        '
        Me.SEQNtxtDataGridViewTextBoxColumn12.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn12, "SEQNtxtDataGridViewTextBoxColumn12")
        Me.SEQNtxtDataGridViewTextBoxColumn12.Name = "SEQNtxtDataGridViewTextBoxColumn12"
        Me.SEQNtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn13
        '
        Me.SJDCtxtDataGridViewTextBoxColumn13.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn13, "SJDCtxtDataGridViewTextBoxColumn13")
        Me.SJDCtxtDataGridViewTextBoxColumn13.Name = "SJDCtxtDataGridViewTextBoxColumn13"
        Me.SJDCtxtDataGridViewTextBoxColumn13.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn14
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn14.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn14, "SJSOLOtxtDataGridViewTextBoxColumn14")
        Me.SJSOLOtxtDataGridViewTextBoxColumn14.Name = "SJSOLOtxtDataGridViewTextBoxColumn14"
        Me.SJSOLOtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn14
        '
        Me.SNDCtxtDataGridViewTextBoxColumn14.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn14, "SNDCtxtDataGridViewTextBoxColumn14")
        Me.SNDCtxtDataGridViewTextBoxColumn14.Name = "SNDCtxtDataGridViewTextBoxColumn14"
        Me.SNDCtxtDataGridViewTextBoxColumn14.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn15
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn15.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn15, "SNSOLOtxtDataGridViewTextBoxColumn15")
        Me.SNSOLOtxtDataGridViewTextBoxColumn15.Name = "SNSOLOtxtDataGridViewTextBoxColumn15"
        Me.SNSOLOtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn13
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn13, "SMJDCtxtDataGridViewTextBoxColumn13")
        Me.SMJDCtxtDataGridViewTextBoxColumn13.Name = "SMJDCtxtDataGridViewTextBoxColumn13"
        Me.SMJDCtxtDataGridViewTextBoxColumn13.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn12
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn12, "SMJCBtxtDataGridViewTextBoxColumn12")
        Me.SMJCBtxtDataGridViewTextBoxColumn12.Name = "SMJCBtxtDataGridViewTextBoxColumn12"
        Me.SMJCBtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn12
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn12, "SMJCPtxtDataGridViewTextBoxColumn12")
        Me.SMJCPtxtDataGridViewTextBoxColumn12.Name = "SMJCPtxtDataGridViewTextBoxColumn12"
        Me.SMJCPtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn12
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn12, "SMNDCtxtDataGridViewTextBoxColumn12")
        Me.SMNDCtxtDataGridViewTextBoxColumn12.Name = "SMNDCtxtDataGridViewTextBoxColumn12"
        Me.SMNDCtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn12
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn12, "SMNCBtxtDataGridViewTextBoxColumn12")
        Me.SMNCBtxtDataGridViewTextBoxColumn12.Name = "SMNCBtxtDataGridViewTextBoxColumn12"
        Me.SMNCBtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn12
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn12, "SMNCPtxtDataGridViewTextBoxColumn12")
        Me.SMNCPtxtDataGridViewTextBoxColumn12.Name = "SMNCPtxtDataGridViewTextBoxColumn12"
        Me.SMNCPtxtDataGridViewTextBoxColumn12.ReadOnly = True
    End Sub
End Class
