Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'SITTtxtDataGridViewTextBoxColumn1
        '
        Me.SITTtxtDataGridViewTextBoxColumn1.Name = "SITTtxtDataGridViewTextBoxColumn1"
        Me.SITTtxtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn1
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn1.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn1, "SATTERROtxtDataGridViewTextBoxColumn1")
        Me.SATTERROtxtDataGridViewTextBoxColumn1.Name = "SATTERROtxtDataGridViewTextBoxColumn1"
        Me.SATTERROtxtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn1
        '
        Me.SIFRtxtDataGridViewTextBoxColumn1.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn1, "SIFRtxtDataGridViewTextBoxColumn1")
        Me.SIFRtxtDataGridViewTextBoxColumn1.Name = "SIFRtxtDataGridViewTextBoxColumn1"
        Me.SIFRtxtDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridView28
        '
        Me.DataGridView28.AllowUserToAddRows = False
        Me.DataGridView28.AllowUserToDeleteRows = False
        Me.DataGridView28.AutoGenerateColumns = False
        Me.DataGridView28.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView28.CausesValidation = False
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView28.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridView28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView28.ColumnHeadersVisible = False
        Me.DataGridView28.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SJDCtxtDataGridViewTextBoxColumn})
        Me.DataGridView28.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle98.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle98.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle98.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView28.DefaultCellStyle = DataGridViewCellStyle98
        resources.ApplyResources(Me.DataGridView28, "DataGridView28")
        Me.DataGridView28.Name = "DataGridView28"
        Me.DataGridView28.ReadOnly = True
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView28.RowHeadersDefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridView28.RowHeadersVisible = False
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView28.RowsDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridView28.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SJDCtxtDataGridViewTextBoxColumn
        '
        Me.SJDCtxtDataGridViewTextBoxColumn.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn, "SJDCtxtDataGridViewTextBoxColumn")
        Me.SJDCtxtDataGridViewTextBoxColumn.Name = "SJDCtxtDataGridViewTextBoxColumn"
        Me.SJDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridView27
        '
        Me.DataGridView27.AllowUserToAddRows = False
        Me.DataGridView27.AllowUserToDeleteRows = False
        Me.DataGridView27.AutoGenerateColumns = False
        Me.DataGridView27.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView27.CausesValidation = False
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle101.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView27.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridView27.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView27.ColumnHeadersVisible = False
        Me.DataGridView27.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQNtxt, Me.SEQJtxtDataGridViewTextBoxColumn2, Me.SEQNtxtDataGridViewTextBoxColumn2, Me.SJDCtxtDataGridViewTextBoxColumn3, Me.SJSOLOtxtDataGridViewTextBoxColumn2, Me.SNDCtxtDataGridViewTextBoxColumn2, Me.SNSOLOtxtDataGridViewTextBoxColumn2, Me.SMJDCtxtDataGridViewTextBoxColumn2, Me.SMJCBtxtDataGridViewTextBoxColumn2, Me.SMJCPtxtDataGridViewTextBoxColumn2, Me.SMNDCtxtDataGridViewTextBoxColumn2, Me.SMNCBtxtDataGridViewTextBoxColumn2, Me.SMNCPtxtDataGridViewTextBoxColumn2, Me.SINSDCtxtDataGridViewTextBoxColumn2, Me.SINSSOLOtxtDataGridViewTextBoxColumn2, Me.SSIMUtxtDataGridViewTextBoxColumn2, Me.SITTtxtDataGridViewTextBoxColumn2, Me.SATTERROtxtDataGridViewTextBoxColumn2, Me.SIFRtxtDataGridViewTextBoxColumn2})
        Me.DataGridView27.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView27.DefaultCellStyle = DataGridViewCellStyle102
        resources.ApplyResources(Me.DataGridView27, "DataGridView27")
        Me.DataGridView27.Name = "DataGridView27"
        Me.DataGridView27.ReadOnly = True
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView27.RowHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView27.RowHeadersVisible = False
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView27.RowsDefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridView27.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SEQNtxt
        '
        Me.SEQNtxt.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxt, "SEQNtxt")
        Me.SEQNtxt.Name = "SEQNtxt"
        Me.SEQNtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn2
        '
        Me.SEQJtxtDataGridViewTextBoxColumn2.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn2, "SEQJtxtDataGridViewTextBoxColumn2")
        Me.SEQJtxtDataGridViewTextBoxColumn2.Name = "SEQJtxtDataGridViewTextBoxColumn2"
        Me.SEQJtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn2
        '
        Me.SEQNtxtDataGridViewTextBoxColumn2.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn2, "SEQNtxtDataGridViewTextBoxColumn2")
        Me.SEQNtxtDataGridViewTextBoxColumn2.Name = "SEQNtxtDataGridViewTextBoxColumn2"
        Me.SEQNtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn3
        '
        Me.SJDCtxtDataGridViewTextBoxColumn3.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn3, "SJDCtxtDataGridViewTextBoxColumn3")
        Me.SJDCtxtDataGridViewTextBoxColumn3.Name = "SJDCtxtDataGridViewTextBoxColumn3"
        Me.SJDCtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn2
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn2.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn2, "SJSOLOtxtDataGridViewTextBoxColumn2")
        Me.SJSOLOtxtDataGridViewTextBoxColumn2.Name = "SJSOLOtxtDataGridViewTextBoxColumn2"
        Me.SJSOLOtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn2
        '
        Me.SNDCtxtDataGridViewTextBoxColumn2.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn2, "SNDCtxtDataGridViewTextBoxColumn2")
        Me.SNDCtxtDataGridViewTextBoxColumn2.Name = "SNDCtxtDataGridViewTextBoxColumn2"
        Me.SNDCtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn2
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn2.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn2, "SNSOLOtxtDataGridViewTextBoxColumn2")
        Me.SNSOLOtxtDataGridViewTextBoxColumn2.Name = "SNSOLOtxtDataGridViewTextBoxColumn2"
        Me.SNSOLOtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn2
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn2, "SMJDCtxtDataGridViewTextBoxColumn2")
        Me.SMJDCtxtDataGridViewTextBoxColumn2.Name = "SMJDCtxtDataGridViewTextBoxColumn2"
        Me.SMJDCtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn2
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn2, "SMJCBtxtDataGridViewTextBoxColumn2")
        Me.SMJCBtxtDataGridViewTextBoxColumn2.Name = "SMJCBtxtDataGridViewTextBoxColumn2"
        Me.SMJCBtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn2
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn2, "SMJCPtxtDataGridViewTextBoxColumn2")
        Me.SMJCPtxtDataGridViewTextBoxColumn2.Name = "SMJCPtxtDataGridViewTextBoxColumn2"
        Me.SMJCPtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn2
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn2, "SMNDCtxtDataGridViewTextBoxColumn2")
        Me.SMNDCtxtDataGridViewTextBoxColumn2.Name = "SMNDCtxtDataGridViewTextBoxColumn2"
        Me.SMNDCtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn2
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn2, "SMNCBtxtDataGridViewTextBoxColumn2")
        Me.SMNCBtxtDataGridViewTextBoxColumn2.Name = "SMNCBtxtDataGridViewTextBoxColumn2"
        Me.SMNCBtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn2
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn2.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn2, "SMNCPtxtDataGridViewTextBoxColumn2")
        Me.SMNCPtxtDataGridViewTextBoxColumn2.Name = "SMNCPtxtDataGridViewTextBoxColumn2"
        Me.SMNCPtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn2
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn2.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn2, "SINSDCtxtDataGridViewTextBoxColumn2")
        Me.SINSDCtxtDataGridViewTextBoxColumn2.Name = "SINSDCtxtDataGridViewTextBoxColumn2"
        Me.SINSDCtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn2
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn2.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn2, "SINSSOLOtxtDataGridViewTextBoxColumn2")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn2.Name = "SINSSOLOtxtDataGridViewTextBoxColumn2"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn2
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn2.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn2, "SSIMUtxtDataGridViewTextBoxColumn2")
        Me.SSIMUtxtDataGridViewTextBoxColumn2.Name = "SSIMUtxtDataGridViewTextBoxColumn2"
        Me.SSIMUtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn2
        '
        Me.SITTtxtDataGridViewTextBoxColumn2.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn2, "SITTtxtDataGridViewTextBoxColumn2")
        Me.SITTtxtDataGridViewTextBoxColumn2.Name = "SITTtxtDataGridViewTextBoxColumn2"
        Me.SITTtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn2
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn2.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn2, "SATTERROtxtDataGridViewTextBoxColumn2")
        Me.SATTERROtxtDataGridViewTextBoxColumn2.Name = "SATTERROtxtDataGridViewTextBoxColumn2"
        Me.SATTERROtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn2
        '
        Me.SIFRtxtDataGridViewTextBoxColumn2.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn2, "SIFRtxtDataGridViewTextBoxColumn2")
        Me.SIFRtxtDataGridViewTextBoxColumn2.Name = "SIFRtxtDataGridViewTextBoxColumn2"
        Me.SIFRtxtDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridView15
        '
        Me.DataGridView15.AllowUserToAddRows = False
        Me.DataGridView15.AllowUserToDeleteRows = False
        Me.DataGridView15.AllowUserToResizeColumns = False
        Me.DataGridView15.AllowUserToResizeRows = False
        Me.DataGridView15.AutoGenerateColumns = False
        Me.DataGridView15.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView15.CausesValidation = False
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridView15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView15.ColumnHeadersVisible = False
        Me.DataGridView15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.D_ATE2, Me.P_AGE, Me.LIGNE, Me.D_ATE, Me.TYPEDataGridViewTextBoxColumn6, Me.MATRICULEDataGridViewTextBoxColumn, Me.FONCTIONDataGridViewTextBoxColumn6, Me.NATUREDataGridViewTextBoxColumn7, Me.EQJtxtDataGridViewTextBoxColumn6, Me.EQNtxtDataGridViewTextBoxColumn7, Me.JDCtxtDataGridViewTextBoxColumn6, Me.JSOLOtxtDataGridViewTextBoxColumn7, Me.NDCtxtDataGridViewTextBoxColumn6, Me.NSOLOtxtDataGridViewTextBoxColumn6, Me.ATTERRODataGridViewTextBoxColumn6, Me.ATTERROAFF, Me.PAGEDataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn49, Me.CLASSEDataGridViewTextBoxColumn6, Me.INSTRUCTEURDataGridViewTextBoxColumn6, Me.EQJDataGridViewTextBoxColumn6, Me.EQNDataGridViewTextBoxColumn6, Me.JDCDataGridViewTextBoxColumn6, Me.JSOLODataGridViewTextBoxColumn6, Me.NDCDataGridViewTextBoxColumn6, Me.NSOLODataGridViewTextBoxColumn6, Me.MJDCDataGridViewTextBoxColumn6, Me.MJCBDataGridViewTextBoxColumn6, Me.MJCPDataGridViewTextBoxColumn6, Me.MNDCDataGridViewTextBoxColumn6, Me.MNCBDataGridViewTextBoxColumn6, Me.MNCPDataGridViewTextBoxColumn6, Me.INSDCDataGridViewTextBoxColumn6, Me.INSSOLODataGridViewTextBoxColumn6, Me.SIMUDataGridViewTextBoxColumn6, Me.ITTDataGridViewTextBoxColumn6, Me.MJDCtxtDataGridViewTextBoxColumn7, Me.MJCBtxtDataGridViewTextBoxColumn7, Me.MJCPtxtDataGridViewTextBoxColumn7, Me.MNDCtxtDataGridViewTextBoxColumn7, Me.MNCBtxtDataGridViewTextBoxColumn7, Me.MNCPtxtDataGridViewTextBoxColumn7, Me.INSDCtxtDataGridViewTextBoxColumn7, Me.INSSOLOtxtDataGridViewTextBoxColumn7, Me.SIMUtxtDataGridViewTextBoxColumn7, Me.ITTtxtDataGridViewTextBoxColumn, Me.IFRDataGridViewTextBoxColumn6, Me.COUTDataGridViewTextBoxColumn6, Me.OBSDataGridViewTextBoxColumn6, Me.TEQJDataGridViewTextBoxColumn6, Me.TEQNDataGridViewTextBoxColumn6, Me.TJDCDataGridViewTextBoxColumn6, Me.TJSOLODataGridViewTextBoxColumn6, Me.TNDCDataGridViewTextBoxColumn6, Me.TNSOLODataGridViewTextBoxColumn6, Me.TMJDCDataGridViewTextBoxColumn6, Me.TMJCBDataGridViewTextBoxColumn6, Me.TMJCPDataGridViewTextBoxColumn6, Me.TMNDCDataGridViewTextBoxColumn6, Me.TMNCBDataGridViewTextBoxColumn6, Me.TMNCPDataGridViewTextBoxColumn6, Me.TINSDCDataGridViewTextBoxColumn6, Me.TINSSOLODataGridViewTextBoxColumn6, Me.TSIMUDataGridViewTextBoxColumn6, Me.TITTDataGridViewTextBoxColumn6, Me.TIFRDataGridViewTextBoxColumn6, Me.TATTDataGridViewTextBoxColumn6, Me.TCOUTDataGridViewTextBoxColumn6, Me.TVOLDataGridViewTextBoxColumn6, Me.CLOTUREDataGridViewCheckBoxColumn, Me.ELEVEDataGridViewTextBoxColumn6, Me.OBSERVATIONSDataGridViewTextBoxColumn6, Me.CLUBDataGridViewTextBoxColumn6, Me.TYPEATTDataGridViewTextBoxColumn6, Me.NMRCARNETDataGridViewTextBoxColumn6, Me.ADDCBDataGridViewTextBoxColumn1, Me.ADACBDataGridViewTextBoxColumn1})
        Me.TableLayoutPanel2.SetColumnSpan(Me.DataGridView15, 12)
        Me.DataGridView15.ContextMenuStrip = Me.Suppression
        Me.DataGridView15.DataSource = Me.PagecdvBindingSource
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle106.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle106.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle106.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle106.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.DefaultCellStyle = DataGridViewCellStyle106
        resources.ApplyResources(Me.DataGridView15, "DataGridView15")
        Me.DataGridView15.EnableHeadersVisualStyles = False
        Me.DataGridView15.GridColor = System.Drawing.Color.Black
        Me.DataGridView15.MultiSelect = False
        Me.DataGridView15.Name = "DataGridView15"
        Me.DataGridView15.ReadOnly = True
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView15.RowHeadersDefaultCellStyle = DataGridViewCellStyle107
        Me.DataGridView15.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView15, 14)
        Me.DataGridView15.RowTemplate.ReadOnly = True
        Me.DataGridView15.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView15.ShowEditingIcon = False
        '
        'D_ATE2
        '
        Me.D_ATE2.DataPropertyName = "D_ATE"
        resources.ApplyResources(Me.D_ATE2, "D_ATE2")
        Me.D_ATE2.Name = "D_ATE2"
        Me.D_ATE2.ReadOnly = True
        '
        'P_AGE
        '
        Me.P_AGE.DataPropertyName = "P_AGE"
        resources.ApplyResources(Me.P_AGE, "P_AGE")
        Me.P_AGE.Name = "P_AGE"
        Me.P_AGE.ReadOnly = True
        '
        'LIGNE
        '
        Me.LIGNE.DataPropertyName = "LIGNE"
        resources.ApplyResources(Me.LIGNE, "LIGNE")
        Me.LIGNE.Name = "LIGNE"
        Me.LIGNE.ReadOnly = True
        '
        'D_ATE
        '
        Me.D_ATE.DataPropertyName = "D_ATE"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D_ATE.DefaultCellStyle = DataGridViewCellStyle81
        resources.ApplyResources(Me.D_ATE, "D_ATE")
        Me.D_ATE.Name = "D_ATE"
        Me.D_ATE.ReadOnly = True
        '
        'TYPEDataGridViewTextBoxColumn6
        '
        Me.TYPEDataGridViewTextBoxColumn6.DataPropertyName = "T_YPE"
        resources.ApplyResources(Me.TYPEDataGridViewTextBoxColumn6, "TYPEDataGridViewTextBoxColumn6")
        Me.TYPEDataGridViewTextBoxColumn6.Name = "TYPEDataGridViewTextBoxColumn6"
        Me.TYPEDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MATRICULEDataGridViewTextBoxColumn
        '
        Me.MATRICULEDataGridViewTextBoxColumn.DataPropertyName = "MATRICULE"
        resources.ApplyResources(Me.MATRICULEDataGridViewTextBoxColumn, "MATRICULEDataGridViewTextBoxColumn")
        Me.MATRICULEDataGridViewTextBoxColumn.Name = "MATRICULEDataGridViewTextBoxColumn"
        Me.MATRICULEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FONCTIONDataGridViewTextBoxColumn6
        '
        Me.FONCTIONDataGridViewTextBoxColumn6.DataPropertyName = "FONCTION"
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FONCTIONDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle82
        resources.ApplyResources(Me.FONCTIONDataGridViewTextBoxColumn6, "FONCTIONDataGridViewTextBoxColumn6")
        Me.FONCTIONDataGridViewTextBoxColumn6.Name = "FONCTIONDataGridViewTextBoxColumn6"
        Me.FONCTIONDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'NATUREDataGridViewTextBoxColumn7
        '
        Me.NATUREDataGridViewTextBoxColumn7.DataPropertyName = "NATURE"
        resources.ApplyResources(Me.NATUREDataGridViewTextBoxColumn7, "NATUREDataGridViewTextBoxColumn7")
        Me.NATUREDataGridViewTextBoxColumn7.Name = "NATUREDataGridViewTextBoxColumn7"
        Me.NATUREDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'EQJtxtDataGridViewTextBoxColumn6
        '
        Me.EQJtxtDataGridViewTextBoxColumn6.DataPropertyName = "EQJtxt"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EQJtxtDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle83
        resources.ApplyResources(Me.EQJtxtDataGridViewTextBoxColumn6, "EQJtxtDataGridViewTextBoxColumn6")
        Me.EQJtxtDataGridViewTextBoxColumn6.Name = "EQJtxtDataGridViewTextBoxColumn6"
        Me.EQJtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'EQNtxtDataGridViewTextBoxColumn7
        '
        Me.EQNtxtDataGridViewTextBoxColumn7.DataPropertyName = "EQNtxt"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.EQNtxtDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle84
        resources.ApplyResources(Me.EQNtxtDataGridViewTextBoxColumn7, "EQNtxtDataGridViewTextBoxColumn7")
        Me.EQNtxtDataGridViewTextBoxColumn7.Name = "EQNtxtDataGridViewTextBoxColumn7"
        Me.EQNtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'JDCtxtDataGridViewTextBoxColumn6
        '
        Me.JDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "JDCtxt"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.JDCtxtDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle85
        resources.ApplyResources(Me.JDCtxtDataGridViewTextBoxColumn6, "JDCtxtDataGridViewTextBoxColumn6")
        Me.JDCtxtDataGridViewTextBoxColumn6.Name = "JDCtxtDataGridViewTextBoxColumn6"
        Me.JDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'JSOLOtxtDataGridViewTextBoxColumn7
        '
        Me.JSOLOtxtDataGridViewTextBoxColumn7.DataPropertyName = "JSOLOtxt"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.JSOLOtxtDataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle86
        resources.ApplyResources(Me.JSOLOtxtDataGridViewTextBoxColumn7, "JSOLOtxtDataGridViewTextBoxColumn7")
        Me.JSOLOtxtDataGridViewTextBoxColumn7.Name = "JSOLOtxtDataGridViewTextBoxColumn7"
        Me.JSOLOtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'NDCtxtDataGridViewTextBoxColumn6
        '
        Me.NDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "NDCtxt"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NDCtxtDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle87
        resources.ApplyResources(Me.NDCtxtDataGridViewTextBoxColumn6, "NDCtxtDataGridViewTextBoxColumn6")
        Me.NDCtxtDataGridViewTextBoxColumn6.Name = "NDCtxtDataGridViewTextBoxColumn6"
        Me.NDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'NSOLOtxtDataGridViewTextBoxColumn6
        '
        Me.NSOLOtxtDataGridViewTextBoxColumn6.DataPropertyName = "NSOLOtxt"
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NSOLOtxtDataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle88
        resources.ApplyResources(Me.NSOLOtxtDataGridViewTextBoxColumn6, "NSOLOtxtDataGridViewTextBoxColumn6")
        Me.NSOLOtxtDataGridViewTextBoxColumn6.Name = "NSOLOtxtDataGridViewTextBoxColumn6"
        Me.NSOLOtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ATTERRODataGridViewTextBoxColumn6
        '
        Me.ATTERRODataGridViewTextBoxColumn6.DataPropertyName = "ATTERRO"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ATTERRODataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle89
        resources.ApplyResources(Me.ATTERRODataGridViewTextBoxColumn6, "ATTERRODataGridViewTextBoxColumn6")
        Me.ATTERRODataGridViewTextBoxColumn6.Name = "ATTERRODataGridViewTextBoxColumn6"
        Me.ATTERRODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ATTERROAFF
        '
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ATTERROAFF.DefaultCellStyle = DataGridViewCellStyle90
        resources.ApplyResources(Me.ATTERROAFF, "ATTERROAFF")
        Me.ATTERROAFF.Name = "ATTERROAFF"
        Me.ATTERROAFF.ReadOnly = True
        '
        'PAGEDataGridViewTextBoxColumn6
        '
        Me.PAGEDataGridViewTextBoxColumn6.DataPropertyName = "P_AGE"
        resources.ApplyResources(Me.PAGEDataGridViewTextBoxColumn6, "PAGEDataGridViewTextBoxColumn6")
        Me.PAGEDataGridViewTextBoxColumn6.Name = "PAGEDataGridViewTextBoxColumn6"
        Me.PAGEDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "LIGNE"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'CLASSEDataGridViewTextBoxColumn6
        '
        Me.CLASSEDataGridViewTextBoxColumn6.DataPropertyName = "CLASSE"
        resources.ApplyResources(Me.CLASSEDataGridViewTextBoxColumn6, "CLASSEDataGridViewTextBoxColumn6")
        Me.CLASSEDataGridViewTextBoxColumn6.Name = "CLASSEDataGridViewTextBoxColumn6"
        Me.CLASSEDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'INSTRUCTEURDataGridViewTextBoxColumn6
        '
        Me.INSTRUCTEURDataGridViewTextBoxColumn6.DataPropertyName = "INSTRUCTEUR"
        resources.ApplyResources(Me.INSTRUCTEURDataGridViewTextBoxColumn6, "INSTRUCTEURDataGridViewTextBoxColumn6")
        Me.INSTRUCTEURDataGridViewTextBoxColumn6.Name = "INSTRUCTEURDataGridViewTextBoxColumn6"
        Me.INSTRUCTEURDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'EQJDataGridViewTextBoxColumn6
        '
        Me.EQJDataGridViewTextBoxColumn6.DataPropertyName = "EQJ"
        resources.ApplyResources(Me.EQJDataGridViewTextBoxColumn6, "EQJDataGridViewTextBoxColumn6")
        Me.EQJDataGridViewTextBoxColumn6.Name = "EQJDataGridViewTextBoxColumn6"
        Me.EQJDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'EQNDataGridViewTextBoxColumn6
        '
        Me.EQNDataGridViewTextBoxColumn6.DataPropertyName = "EQN"
        resources.ApplyResources(Me.EQNDataGridViewTextBoxColumn6, "EQNDataGridViewTextBoxColumn6")
        Me.EQNDataGridViewTextBoxColumn6.Name = "EQNDataGridViewTextBoxColumn6"
        Me.EQNDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'JDCDataGridViewTextBoxColumn6
        '
        Me.JDCDataGridViewTextBoxColumn6.DataPropertyName = "JDC"
        resources.ApplyResources(Me.JDCDataGridViewTextBoxColumn6, "JDCDataGridViewTextBoxColumn6")
        Me.JDCDataGridViewTextBoxColumn6.Name = "JDCDataGridViewTextBoxColumn6"
        Me.JDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'JSOLODataGridViewTextBoxColumn6
        '
        Me.JSOLODataGridViewTextBoxColumn6.DataPropertyName = "JSOLO"
        resources.ApplyResources(Me.JSOLODataGridViewTextBoxColumn6, "JSOLODataGridViewTextBoxColumn6")
        Me.JSOLODataGridViewTextBoxColumn6.Name = "JSOLODataGridViewTextBoxColumn6"
        Me.JSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'NDCDataGridViewTextBoxColumn6
        '
        Me.NDCDataGridViewTextBoxColumn6.DataPropertyName = "NDC"
        resources.ApplyResources(Me.NDCDataGridViewTextBoxColumn6, "NDCDataGridViewTextBoxColumn6")
        Me.NDCDataGridViewTextBoxColumn6.Name = "NDCDataGridViewTextBoxColumn6"
        Me.NDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'NSOLODataGridViewTextBoxColumn6
        '
        Me.NSOLODataGridViewTextBoxColumn6.DataPropertyName = "NSOLO"
        resources.ApplyResources(Me.NSOLODataGridViewTextBoxColumn6, "NSOLODataGridViewTextBoxColumn6")
        Me.NSOLODataGridViewTextBoxColumn6.Name = "NSOLODataGridViewTextBoxColumn6"
        Me.NSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MJDCDataGridViewTextBoxColumn6
        '
        Me.MJDCDataGridViewTextBoxColumn6.DataPropertyName = "MJDC"
        resources.ApplyResources(Me.MJDCDataGridViewTextBoxColumn6, "MJDCDataGridViewTextBoxColumn6")
        Me.MJDCDataGridViewTextBoxColumn6.Name = "MJDCDataGridViewTextBoxColumn6"
        Me.MJDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MJCBDataGridViewTextBoxColumn6
        '
        Me.MJCBDataGridViewTextBoxColumn6.DataPropertyName = "MJCB"
        resources.ApplyResources(Me.MJCBDataGridViewTextBoxColumn6, "MJCBDataGridViewTextBoxColumn6")
        Me.MJCBDataGridViewTextBoxColumn6.Name = "MJCBDataGridViewTextBoxColumn6"
        Me.MJCBDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MJCPDataGridViewTextBoxColumn6
        '
        Me.MJCPDataGridViewTextBoxColumn6.DataPropertyName = "MJCP"
        resources.ApplyResources(Me.MJCPDataGridViewTextBoxColumn6, "MJCPDataGridViewTextBoxColumn6")
        Me.MJCPDataGridViewTextBoxColumn6.Name = "MJCPDataGridViewTextBoxColumn6"
        Me.MJCPDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MNDCDataGridViewTextBoxColumn6
        '
        Me.MNDCDataGridViewTextBoxColumn6.DataPropertyName = "MNDC"
        resources.ApplyResources(Me.MNDCDataGridViewTextBoxColumn6, "MNDCDataGridViewTextBoxColumn6")
        Me.MNDCDataGridViewTextBoxColumn6.Name = "MNDCDataGridViewTextBoxColumn6"
        Me.MNDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MNCBDataGridViewTextBoxColumn6
        '
        Me.MNCBDataGridViewTextBoxColumn6.DataPropertyName = "MNCB"
        resources.ApplyResources(Me.MNCBDataGridViewTextBoxColumn6, "MNCBDataGridViewTextBoxColumn6")
        Me.MNCBDataGridViewTextBoxColumn6.Name = "MNCBDataGridViewTextBoxColumn6"
        Me.MNCBDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MNCPDataGridViewTextBoxColumn6
        '
        Me.MNCPDataGridViewTextBoxColumn6.DataPropertyName = "MNCP"
        resources.ApplyResources(Me.MNCPDataGridViewTextBoxColumn6, "MNCPDataGridViewTextBoxColumn6")
        Me.MNCPDataGridViewTextBoxColumn6.Name = "MNCPDataGridViewTextBoxColumn6"
        Me.MNCPDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'INSDCDataGridViewTextBoxColumn6
        '
        Me.INSDCDataGridViewTextBoxColumn6.DataPropertyName = "INSDC"
        resources.ApplyResources(Me.INSDCDataGridViewTextBoxColumn6, "INSDCDataGridViewTextBoxColumn6")
        Me.INSDCDataGridViewTextBoxColumn6.Name = "INSDCDataGridViewTextBoxColumn6"
        Me.INSDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'INSSOLODataGridViewTextBoxColumn6
        '
        Me.INSSOLODataGridViewTextBoxColumn6.DataPropertyName = "INSSOLO"
        resources.ApplyResources(Me.INSSOLODataGridViewTextBoxColumn6, "INSSOLODataGridViewTextBoxColumn6")
        Me.INSSOLODataGridViewTextBoxColumn6.Name = "INSSOLODataGridViewTextBoxColumn6"
        Me.INSSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SIMUDataGridViewTextBoxColumn6
        '
        Me.SIMUDataGridViewTextBoxColumn6.DataPropertyName = "SIMU"
        resources.ApplyResources(Me.SIMUDataGridViewTextBoxColumn6, "SIMUDataGridViewTextBoxColumn6")
        Me.SIMUDataGridViewTextBoxColumn6.Name = "SIMUDataGridViewTextBoxColumn6"
        Me.SIMUDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ITTDataGridViewTextBoxColumn6
        '
        Me.ITTDataGridViewTextBoxColumn6.DataPropertyName = "ITT"
        resources.ApplyResources(Me.ITTDataGridViewTextBoxColumn6, "ITTDataGridViewTextBoxColumn6")
        Me.ITTDataGridViewTextBoxColumn6.Name = "ITTDataGridViewTextBoxColumn6"
        Me.ITTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'MJDCtxtDataGridViewTextBoxColumn7
        '
        Me.MJDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "MJDCtxt"
        resources.ApplyResources(Me.MJDCtxtDataGridViewTextBoxColumn7, "MJDCtxtDataGridViewTextBoxColumn7")
        Me.MJDCtxtDataGridViewTextBoxColumn7.Name = "MJDCtxtDataGridViewTextBoxColumn7"
        Me.MJDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MJCBtxtDataGridViewTextBoxColumn7
        '
        Me.MJCBtxtDataGridViewTextBoxColumn7.DataPropertyName = "MJCBtxt"
        resources.ApplyResources(Me.MJCBtxtDataGridViewTextBoxColumn7, "MJCBtxtDataGridViewTextBoxColumn7")
        Me.MJCBtxtDataGridViewTextBoxColumn7.Name = "MJCBtxtDataGridViewTextBoxColumn7"
        Me.MJCBtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MJCPtxtDataGridViewTextBoxColumn7
        '
        Me.MJCPtxtDataGridViewTextBoxColumn7.DataPropertyName = "MJCPtxt"
        resources.ApplyResources(Me.MJCPtxtDataGridViewTextBoxColumn7, "MJCPtxtDataGridViewTextBoxColumn7")
        Me.MJCPtxtDataGridViewTextBoxColumn7.Name = "MJCPtxtDataGridViewTextBoxColumn7"
        Me.MJCPtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MNDCtxtDataGridViewTextBoxColumn7
        '
        Me.MNDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "MNDCtxt"
        resources.ApplyResources(Me.MNDCtxtDataGridViewTextBoxColumn7, "MNDCtxtDataGridViewTextBoxColumn7")
        Me.MNDCtxtDataGridViewTextBoxColumn7.Name = "MNDCtxtDataGridViewTextBoxColumn7"
        Me.MNDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MNCBtxtDataGridViewTextBoxColumn7
        '
        Me.MNCBtxtDataGridViewTextBoxColumn7.DataPropertyName = "MNCBtxt"
        resources.ApplyResources(Me.MNCBtxtDataGridViewTextBoxColumn7, "MNCBtxtDataGridViewTextBoxColumn7")
        Me.MNCBtxtDataGridViewTextBoxColumn7.Name = "MNCBtxtDataGridViewTextBoxColumn7"
        Me.MNCBtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'MNCPtxtDataGridViewTextBoxColumn7
        '
        Me.MNCPtxtDataGridViewTextBoxColumn7.DataPropertyName = "MNCPtxt"
        resources.ApplyResources(Me.MNCPtxtDataGridViewTextBoxColumn7, "MNCPtxtDataGridViewTextBoxColumn7")
        Me.MNCPtxtDataGridViewTextBoxColumn7.Name = "MNCPtxtDataGridViewTextBoxColumn7"
        Me.MNCPtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'INSDCtxtDataGridViewTextBoxColumn7
        '
        Me.INSDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "INSDCtxt"
        resources.ApplyResources(Me.INSDCtxtDataGridViewTextBoxColumn7, "INSDCtxtDataGridViewTextBoxColumn7")
        Me.INSDCtxtDataGridViewTextBoxColumn7.Name = "INSDCtxtDataGridViewTextBoxColumn7"
        Me.INSDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'INSSOLOtxtDataGridViewTextBoxColumn7
        '
        Me.INSSOLOtxtDataGridViewTextBoxColumn7.DataPropertyName = "INSSOLOtxt"
        resources.ApplyResources(Me.INSSOLOtxtDataGridViewTextBoxColumn7, "INSSOLOtxtDataGridViewTextBoxColumn7")
        Me.INSSOLOtxtDataGridViewTextBoxColumn7.Name = "INSSOLOtxtDataGridViewTextBoxColumn7"
        Me.INSSOLOtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SIMUtxtDataGridViewTextBoxColumn7
        '
        Me.SIMUtxtDataGridViewTextBoxColumn7.DataPropertyName = "SIMUtxt"
        resources.ApplyResources(Me.SIMUtxtDataGridViewTextBoxColumn7, "SIMUtxtDataGridViewTextBoxColumn7")
        Me.SIMUtxtDataGridViewTextBoxColumn7.Name = "SIMUtxtDataGridViewTextBoxColumn7"
        Me.SIMUtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'ITTtxtDataGridViewTextBoxColumn
        '
        Me.ITTtxtDataGridViewTextBoxColumn.DataPropertyName = "ITTtxt"
        resources.ApplyResources(Me.ITTtxtDataGridViewTextBoxColumn, "ITTtxtDataGridViewTextBoxColumn")
        Me.ITTtxtDataGridViewTextBoxColumn.Name = "ITTtxtDataGridViewTextBoxColumn"
        Me.ITTtxtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IFRDataGridViewTextBoxColumn6
        '
        Me.IFRDataGridViewTextBoxColumn6.DataPropertyName = "IFR"
        resources.ApplyResources(Me.IFRDataGridViewTextBoxColumn6, "IFRDataGridViewTextBoxColumn6")
        Me.IFRDataGridViewTextBoxColumn6.Name = "IFRDataGridViewTextBoxColumn6"
        Me.IFRDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'COUTDataGridViewTextBoxColumn6
        '
        Me.COUTDataGridViewTextBoxColumn6.DataPropertyName = "COUT"
        resources.ApplyResources(Me.COUTDataGridViewTextBoxColumn6, "COUTDataGridViewTextBoxColumn6")
        Me.COUTDataGridViewTextBoxColumn6.Name = "COUTDataGridViewTextBoxColumn6"
        Me.COUTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'OBSDataGridViewTextBoxColumn6
        '
        Me.OBSDataGridViewTextBoxColumn6.DataPropertyName = "OBS"
        resources.ApplyResources(Me.OBSDataGridViewTextBoxColumn6, "OBSDataGridViewTextBoxColumn6")
        Me.OBSDataGridViewTextBoxColumn6.Name = "OBSDataGridViewTextBoxColumn6"
        Me.OBSDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TEQJDataGridViewTextBoxColumn6
        '
        Me.TEQJDataGridViewTextBoxColumn6.DataPropertyName = "TEQJ"
        resources.ApplyResources(Me.TEQJDataGridViewTextBoxColumn6, "TEQJDataGridViewTextBoxColumn6")
        Me.TEQJDataGridViewTextBoxColumn6.Name = "TEQJDataGridViewTextBoxColumn6"
        Me.TEQJDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TEQNDataGridViewTextBoxColumn6
        '
        Me.TEQNDataGridViewTextBoxColumn6.DataPropertyName = "TEQN"
        resources.ApplyResources(Me.TEQNDataGridViewTextBoxColumn6, "TEQNDataGridViewTextBoxColumn6")
        Me.TEQNDataGridViewTextBoxColumn6.Name = "TEQNDataGridViewTextBoxColumn6"
        Me.TEQNDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TJDCDataGridViewTextBoxColumn6
        '
        Me.TJDCDataGridViewTextBoxColumn6.DataPropertyName = "TJ_DC"
        resources.ApplyResources(Me.TJDCDataGridViewTextBoxColumn6, "TJDCDataGridViewTextBoxColumn6")
        Me.TJDCDataGridViewTextBoxColumn6.Name = "TJDCDataGridViewTextBoxColumn6"
        Me.TJDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TJSOLODataGridViewTextBoxColumn6
        '
        Me.TJSOLODataGridViewTextBoxColumn6.DataPropertyName = "TJ_SOLO"
        resources.ApplyResources(Me.TJSOLODataGridViewTextBoxColumn6, "TJSOLODataGridViewTextBoxColumn6")
        Me.TJSOLODataGridViewTextBoxColumn6.Name = "TJSOLODataGridViewTextBoxColumn6"
        Me.TJSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TNDCDataGridViewTextBoxColumn6
        '
        Me.TNDCDataGridViewTextBoxColumn6.DataPropertyName = "TN_DC"
        resources.ApplyResources(Me.TNDCDataGridViewTextBoxColumn6, "TNDCDataGridViewTextBoxColumn6")
        Me.TNDCDataGridViewTextBoxColumn6.Name = "TNDCDataGridViewTextBoxColumn6"
        Me.TNDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TNSOLODataGridViewTextBoxColumn6
        '
        Me.TNSOLODataGridViewTextBoxColumn6.DataPropertyName = "TN_SOLO"
        resources.ApplyResources(Me.TNSOLODataGridViewTextBoxColumn6, "TNSOLODataGridViewTextBoxColumn6")
        Me.TNSOLODataGridViewTextBoxColumn6.Name = "TNSOLODataGridViewTextBoxColumn6"
        Me.TNSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMJDCDataGridViewTextBoxColumn6
        '
        Me.TMJDCDataGridViewTextBoxColumn6.DataPropertyName = "TMJ_DC"
        resources.ApplyResources(Me.TMJDCDataGridViewTextBoxColumn6, "TMJDCDataGridViewTextBoxColumn6")
        Me.TMJDCDataGridViewTextBoxColumn6.Name = "TMJDCDataGridViewTextBoxColumn6"
        Me.TMJDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMJCBDataGridViewTextBoxColumn6
        '
        Me.TMJCBDataGridViewTextBoxColumn6.DataPropertyName = "TMJ_CB"
        resources.ApplyResources(Me.TMJCBDataGridViewTextBoxColumn6, "TMJCBDataGridViewTextBoxColumn6")
        Me.TMJCBDataGridViewTextBoxColumn6.Name = "TMJCBDataGridViewTextBoxColumn6"
        Me.TMJCBDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMJCPDataGridViewTextBoxColumn6
        '
        Me.TMJCPDataGridViewTextBoxColumn6.DataPropertyName = "TMJ_CP"
        resources.ApplyResources(Me.TMJCPDataGridViewTextBoxColumn6, "TMJCPDataGridViewTextBoxColumn6")
        Me.TMJCPDataGridViewTextBoxColumn6.Name = "TMJCPDataGridViewTextBoxColumn6"
        Me.TMJCPDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMNDCDataGridViewTextBoxColumn6
        '
        Me.TMNDCDataGridViewTextBoxColumn6.DataPropertyName = "TMN_DC"
        resources.ApplyResources(Me.TMNDCDataGridViewTextBoxColumn6, "TMNDCDataGridViewTextBoxColumn6")
        Me.TMNDCDataGridViewTextBoxColumn6.Name = "TMNDCDataGridViewTextBoxColumn6"
        Me.TMNDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMNCBDataGridViewTextBoxColumn6
        '
        Me.TMNCBDataGridViewTextBoxColumn6.DataPropertyName = "TMN_CB"
        resources.ApplyResources(Me.TMNCBDataGridViewTextBoxColumn6, "TMNCBDataGridViewTextBoxColumn6")
        Me.TMNCBDataGridViewTextBoxColumn6.Name = "TMNCBDataGridViewTextBoxColumn6"
        Me.TMNCBDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TMNCPDataGridViewTextBoxColumn6
        '
        Me.TMNCPDataGridViewTextBoxColumn6.DataPropertyName = "TMN_CP"
        resources.ApplyResources(Me.TMNCPDataGridViewTextBoxColumn6, "TMNCPDataGridViewTextBoxColumn6")
        Me.TMNCPDataGridViewTextBoxColumn6.Name = "TMNCPDataGridViewTextBoxColumn6"
        Me.TMNCPDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TINSDCDataGridViewTextBoxColumn6
        '
        Me.TINSDCDataGridViewTextBoxColumn6.DataPropertyName = "TINSDC"
        resources.ApplyResources(Me.TINSDCDataGridViewTextBoxColumn6, "TINSDCDataGridViewTextBoxColumn6")
        Me.TINSDCDataGridViewTextBoxColumn6.Name = "TINSDCDataGridViewTextBoxColumn6"
        Me.TINSDCDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TINSSOLODataGridViewTextBoxColumn6
        '
        Me.TINSSOLODataGridViewTextBoxColumn6.DataPropertyName = "TINSSOLO"
        resources.ApplyResources(Me.TINSSOLODataGridViewTextBoxColumn6, "TINSSOLODataGridViewTextBoxColumn6")
        Me.TINSSOLODataGridViewTextBoxColumn6.Name = "TINSSOLODataGridViewTextBoxColumn6"
        Me.TINSSOLODataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TSIMUDataGridViewTextBoxColumn6
        '
        Me.TSIMUDataGridViewTextBoxColumn6.DataPropertyName = "TSIMU"
        resources.ApplyResources(Me.TSIMUDataGridViewTextBoxColumn6, "TSIMUDataGridViewTextBoxColumn6")
        Me.TSIMUDataGridViewTextBoxColumn6.Name = "TSIMUDataGridViewTextBoxColumn6"
        Me.TSIMUDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TITTDataGridViewTextBoxColumn6
        '
        Me.TITTDataGridViewTextBoxColumn6.DataPropertyName = "TITT"
        resources.ApplyResources(Me.TITTDataGridViewTextBoxColumn6, "TITTDataGridViewTextBoxColumn6")
        Me.TITTDataGridViewTextBoxColumn6.Name = "TITTDataGridViewTextBoxColumn6"
        Me.TITTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TIFRDataGridViewTextBoxColumn6
        '
        Me.TIFRDataGridViewTextBoxColumn6.DataPropertyName = "TIFR"
        resources.ApplyResources(Me.TIFRDataGridViewTextBoxColumn6, "TIFRDataGridViewTextBoxColumn6")
        Me.TIFRDataGridViewTextBoxColumn6.Name = "TIFRDataGridViewTextBoxColumn6"
        Me.TIFRDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TATTDataGridViewTextBoxColumn6
        '
        Me.TATTDataGridViewTextBoxColumn6.DataPropertyName = "T_ATT"
        resources.ApplyResources(Me.TATTDataGridViewTextBoxColumn6, "TATTDataGridViewTextBoxColumn6")
        Me.TATTDataGridViewTextBoxColumn6.Name = "TATTDataGridViewTextBoxColumn6"
        Me.TATTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TCOUTDataGridViewTextBoxColumn6
        '
        Me.TCOUTDataGridViewTextBoxColumn6.DataPropertyName = "T_COUT"
        resources.ApplyResources(Me.TCOUTDataGridViewTextBoxColumn6, "TCOUTDataGridViewTextBoxColumn6")
        Me.TCOUTDataGridViewTextBoxColumn6.Name = "TCOUTDataGridViewTextBoxColumn6"
        Me.TCOUTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TVOLDataGridViewTextBoxColumn6
        '
        Me.TVOLDataGridViewTextBoxColumn6.DataPropertyName = "T_VOL"
        resources.ApplyResources(Me.TVOLDataGridViewTextBoxColumn6, "TVOLDataGridViewTextBoxColumn6")
        Me.TVOLDataGridViewTextBoxColumn6.Name = "TVOLDataGridViewTextBoxColumn6"
        Me.TVOLDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'CLOTUREDataGridViewCheckBoxColumn
        '
        Me.CLOTUREDataGridViewCheckBoxColumn.DataPropertyName = "CLOTURE"
        resources.ApplyResources(Me.CLOTUREDataGridViewCheckBoxColumn, "CLOTUREDataGridViewCheckBoxColumn")
        Me.CLOTUREDataGridViewCheckBoxColumn.Name = "CLOTUREDataGridViewCheckBoxColumn"
        Me.CLOTUREDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ELEVEDataGridViewTextBoxColumn6
        '
        Me.ELEVEDataGridViewTextBoxColumn6.DataPropertyName = "ELEVE"
        resources.ApplyResources(Me.ELEVEDataGridViewTextBoxColumn6, "ELEVEDataGridViewTextBoxColumn6")
        Me.ELEVEDataGridViewTextBoxColumn6.Name = "ELEVEDataGridViewTextBoxColumn6"
        Me.ELEVEDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'OBSERVATIONSDataGridViewTextBoxColumn6
        '
        Me.OBSERVATIONSDataGridViewTextBoxColumn6.DataPropertyName = "OBSERVATIONS"
        resources.ApplyResources(Me.OBSERVATIONSDataGridViewTextBoxColumn6, "OBSERVATIONSDataGridViewTextBoxColumn6")
        Me.OBSERVATIONSDataGridViewTextBoxColumn6.Name = "OBSERVATIONSDataGridViewTextBoxColumn6"
        Me.OBSERVATIONSDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'CLUBDataGridViewTextBoxColumn6
        '
        Me.CLUBDataGridViewTextBoxColumn6.DataPropertyName = "CLUB"
        resources.ApplyResources(Me.CLUBDataGridViewTextBoxColumn6, "CLUBDataGridViewTextBoxColumn6")
        Me.CLUBDataGridViewTextBoxColumn6.Name = "CLUBDataGridViewTextBoxColumn6"
        Me.CLUBDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'TYPEATTDataGridViewTextBoxColumn6
        '
        Me.TYPEATTDataGridViewTextBoxColumn6.DataPropertyName = "TYPEATT"
        resources.ApplyResources(Me.TYPEATTDataGridViewTextBoxColumn6, "TYPEATTDataGridViewTextBoxColumn6")
        Me.TYPEATTDataGridViewTextBoxColumn6.Name = "TYPEATTDataGridViewTextBoxColumn6"
        Me.TYPEATTDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'NMRCARNETDataGridViewTextBoxColumn6
        '
        Me.NMRCARNETDataGridViewTextBoxColumn6.DataPropertyName = "NMRCARNET"
        resources.ApplyResources(Me.NMRCARNETDataGridViewTextBoxColumn6, "NMRCARNETDataGridViewTextBoxColumn6")
        Me.NMRCARNETDataGridViewTextBoxColumn6.Name = "NMRCARNETDataGridViewTextBoxColumn6"
        Me.NMRCARNETDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'ADDCBDataGridViewTextBoxColumn1
        '
        Me.ADDCBDataGridViewTextBoxColumn1.DataPropertyName = "ADDCB"
        resources.ApplyResources(Me.ADDCBDataGridViewTextBoxColumn1, "ADDCBDataGridViewTextBoxColumn1")
        Me.ADDCBDataGridViewTextBoxColumn1.Name = "ADDCBDataGridViewTextBoxColumn1"
        Me.ADDCBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ADACBDataGridViewTextBoxColumn1
        '
        Me.ADACBDataGridViewTextBoxColumn1.DataPropertyName = "ADACB"
        resources.ApplyResources(Me.ADACBDataGridViewTextBoxColumn1, "ADACBDataGridViewTextBoxColumn1")
        Me.ADACBDataGridViewTextBoxColumn1.Name = "ADACBDataGridViewTextBoxColumn1"
        Me.ADACBDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Suppression
        '
        Me.Suppression.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Supp})
        Me.Suppression.Name = "Suppression"
        Me.Suppression.ShowImageMargin = False
        resources.ApplyResources(Me.Suppression, "Suppression")
        '
        'Supp
        '
        Me.Supp.Name = "Supp"
        resources.ApplyResources(Me.Supp, "Supp")
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Name = "Label36"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label36, 3)
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Name = "Label34"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Name = "Label19"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label19, 4)
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label20, 2)
        Me.Label20.Name = "Label20"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label20, 2)
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Name = "Label21"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label21, 2)
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Name = "Label22"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label22, 2)
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Name = "Label23"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label23, 4)
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Name = "Label24"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label24, 3)
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label26, 2)
        Me.Label26.Name = "Label26"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label26, 2)
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label29, 4)
        Me.Label29.Name = "Label29"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label30, 2)
        Me.Label30.Name = "Label30"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label31, 2)
        Me.Label31.Name = "Label31"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
    End Sub
End Class
