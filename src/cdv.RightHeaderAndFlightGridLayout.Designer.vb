Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView37.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView37.CausesValidation = False
        Me.DataGridView37.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView37.ColumnHeadersVisible = False
        Me.DataGridView37.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMNCBtxt, Me.SEQJtxtDataGridViewTextBoxColumn7, Me.SEQNtxtDataGridViewTextBoxColumn7, Me.SJDCtxtDataGridViewTextBoxColumn8, Me.SJSOLOtxtDataGridViewTextBoxColumn7, Me.SNDCtxtDataGridViewTextBoxColumn7, Me.SNSOLOtxtDataGridViewTextBoxColumn8, Me.SMJDCtxtDataGridViewTextBoxColumn8, Me.SMJCBtxtDataGridViewTextBoxColumn7, Me.SMJCPtxtDataGridViewTextBoxColumn7, Me.SMNDCtxtDataGridViewTextBoxColumn7, Me.SMNCBtxtDataGridViewTextBoxColumn7, Me.SMNCPtxtDataGridViewTextBoxColumn7, Me.SINSDCtxtDataGridViewTextBoxColumn7, Me.SINSSOLOtxtDataGridViewTextBoxColumn8, Me.SSIMUtxtDataGridViewTextBoxColumn7, Me.SITTtxtDataGridViewTextBoxColumn8, Me.SATTERROtxtDataGridViewTextBoxColumn7, Me.SIFRtxtDataGridViewTextBoxColumn7})
        Me.DataGridView37.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle113.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle113.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle113.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle113.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle113.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView37.DefaultCellStyle = DataGridViewCellStyle113
        resources.ApplyResources(Me.DataGridView37, "DataGridView37")
        Me.DataGridView37.Name = "DataGridView37"
        Me.DataGridView37.ReadOnly = True
        Me.DataGridView37.RowHeadersVisible = False
        Me.DataGridView37.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView37.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView37.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMNCBtxt
        '
        Me.SMNCBtxt.DataPropertyName = "SMNCBtxt"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMNCBtxt.DefaultCellStyle = DataGridViewCellStyle94
        resources.ApplyResources(Me.SMNCBtxt, "SMNCBtxt")
        Me.SMNCBtxt.Name = "SMNCBtxt"
        Me.SMNCBtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn7
        '
        Me.SEQJtxtDataGridViewTextBoxColumn7.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn7, "SEQJtxtDataGridViewTextBoxColumn7")
        Me.SEQJtxtDataGridViewTextBoxColumn7.Name = "SEQJtxtDataGridViewTextBoxColumn7"
        Me.SEQJtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn7
        '
        Me.SEQNtxtDataGridViewTextBoxColumn7.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn7, "SEQNtxtDataGridViewTextBoxColumn7")
        Me.SEQNtxtDataGridViewTextBoxColumn7.Name = "SEQNtxtDataGridViewTextBoxColumn7"
        Me.SEQNtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn8
        '
        Me.SJDCtxtDataGridViewTextBoxColumn8.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn8, "SJDCtxtDataGridViewTextBoxColumn8")
        Me.SJDCtxtDataGridViewTextBoxColumn8.Name = "SJDCtxtDataGridViewTextBoxColumn8"
        Me.SJDCtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn7
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn7.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn7, "SJSOLOtxtDataGridViewTextBoxColumn7")
        Me.SJSOLOtxtDataGridViewTextBoxColumn7.Name = "SJSOLOtxtDataGridViewTextBoxColumn7"
        Me.SJSOLOtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn7
        '
        Me.SNDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn7, "SNDCtxtDataGridViewTextBoxColumn7")
        Me.SNDCtxtDataGridViewTextBoxColumn7.Name = "SNDCtxtDataGridViewTextBoxColumn7"
        Me.SNDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn8
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn8.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn8, "SNSOLOtxtDataGridViewTextBoxColumn8")
        Me.SNSOLOtxtDataGridViewTextBoxColumn8.Name = "SNSOLOtxtDataGridViewTextBoxColumn8"
        Me.SNSOLOtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn8
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn8, "SMJDCtxtDataGridViewTextBoxColumn8")
        Me.SMJDCtxtDataGridViewTextBoxColumn8.Name = "SMJDCtxtDataGridViewTextBoxColumn8"
        Me.SMJDCtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn7
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn7, "SMJCBtxtDataGridViewTextBoxColumn7")
        Me.SMJCBtxtDataGridViewTextBoxColumn7.Name = "SMJCBtxtDataGridViewTextBoxColumn7"
        Me.SMJCBtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn7
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn7, "SMJCPtxtDataGridViewTextBoxColumn7")
        Me.SMJCPtxtDataGridViewTextBoxColumn7.Name = "SMJCPtxtDataGridViewTextBoxColumn7"
        Me.SMJCPtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn7
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn7, "SMNDCtxtDataGridViewTextBoxColumn7")
        Me.SMNDCtxtDataGridViewTextBoxColumn7.Name = "SMNDCtxtDataGridViewTextBoxColumn7"
        Me.SMNDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn7
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn7, "SMNCBtxtDataGridViewTextBoxColumn7")
        Me.SMNCBtxtDataGridViewTextBoxColumn7.Name = "SMNCBtxtDataGridViewTextBoxColumn7"
        Me.SMNCBtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn7
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn7, "SMNCPtxtDataGridViewTextBoxColumn7")
        Me.SMNCPtxtDataGridViewTextBoxColumn7.Name = "SMNCPtxtDataGridViewTextBoxColumn7"
        Me.SMNCPtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn7
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn7, "SINSDCtxtDataGridViewTextBoxColumn7")
        Me.SINSDCtxtDataGridViewTextBoxColumn7.Name = "SINSDCtxtDataGridViewTextBoxColumn7"
        Me.SINSDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn8
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn8.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn8, "SINSSOLOtxtDataGridViewTextBoxColumn8")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn8.Name = "SINSSOLOtxtDataGridViewTextBoxColumn8"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn7
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn7.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn7, "SSIMUtxtDataGridViewTextBoxColumn7")
        Me.SSIMUtxtDataGridViewTextBoxColumn7.Name = "SSIMUtxtDataGridViewTextBoxColumn7"
        Me.SSIMUtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn8
        '
        Me.SITTtxtDataGridViewTextBoxColumn8.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn8, "SITTtxtDataGridViewTextBoxColumn8")
        Me.SITTtxtDataGridViewTextBoxColumn8.Name = "SITTtxtDataGridViewTextBoxColumn8"
        Me.SITTtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn7
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn7.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn7, "SATTERROtxtDataGridViewTextBoxColumn7")
        Me.SATTERROtxtDataGridViewTextBoxColumn7.Name = "SATTERROtxtDataGridViewTextBoxColumn7"
        Me.SATTERROtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn7
        '
        Me.SIFRtxtDataGridViewTextBoxColumn7.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn7, "SIFRtxtDataGridViewTextBoxColumn7")
        Me.SIFRtxtDataGridViewTextBoxColumn7.Name = "SIFRtxtDataGridViewTextBoxColumn7"
        Me.SIFRtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridView36
        '
        Me.DataGridView36.AllowUserToAddRows = False
        Me.DataGridView36.AllowUserToDeleteRows = False
        Me.DataGridView36.AllowUserToResizeColumns = False
        Me.DataGridView36.AllowUserToResizeRows = False
        Me.DataGridView36.AutoGenerateColumns = False
        Me.DataGridView36.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView36.CausesValidation = False
        Me.DataGridView36.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView36.ColumnHeadersVisible = False
        Me.DataGridView36.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMNDCtxt, Me.SEQJtxtDataGridViewTextBoxColumn8, Me.SEQNtxtDataGridViewTextBoxColumn8, Me.SJDCtxtDataGridViewTextBoxColumn9, Me.SJSOLOtxtDataGridViewTextBoxColumn8, Me.SNDCtxtDataGridViewTextBoxColumn8, Me.SNSOLOtxtDataGridViewTextBoxColumn9, Me.SMJDCtxtDataGridViewTextBoxColumn9, Me.SMJCBtxtDataGridViewTextBoxColumn8, Me.SMJCPtxtDataGridViewTextBoxColumn8, Me.SMNDCtxtDataGridViewTextBoxColumn8, Me.SMNCBtxtDataGridViewTextBoxColumn8, Me.SMNCPtxtDataGridViewTextBoxColumn8, Me.SINSDCtxtDataGridViewTextBoxColumn8, Me.SINSSOLOtxtDataGridViewTextBoxColumn9, Me.SSIMUtxtDataGridViewTextBoxColumn8, Me.SITTtxtDataGridViewTextBoxColumn9, Me.SATTERROtxtDataGridViewTextBoxColumn8, Me.SIFRtxtDataGridViewTextBoxColumn8})
        Me.DataGridView36.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle111.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle111.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle111.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle111.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView36.DefaultCellStyle = DataGridViewCellStyle111
        resources.ApplyResources(Me.DataGridView36, "DataGridView36")
        Me.DataGridView36.Name = "DataGridView36"
        Me.DataGridView36.ReadOnly = True
        Me.DataGridView36.RowHeadersVisible = False
        Me.DataGridView36.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView36.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView36.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMNDCtxt
        '
        Me.SMNDCtxt.DataPropertyName = "SMNDCtxt"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMNDCtxt.DefaultCellStyle = DataGridViewCellStyle84
        resources.ApplyResources(Me.SMNDCtxt, "SMNDCtxt")
        Me.SMNDCtxt.Name = "SMNDCtxt"
        Me.SMNDCtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn8
        '
        Me.SEQJtxtDataGridViewTextBoxColumn8.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn8, "SEQJtxtDataGridViewTextBoxColumn8")
        Me.SEQJtxtDataGridViewTextBoxColumn8.Name = "SEQJtxtDataGridViewTextBoxColumn8"
        Me.SEQJtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn8
        '
        Me.SEQNtxtDataGridViewTextBoxColumn8.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn8, "SEQNtxtDataGridViewTextBoxColumn8")
        Me.SEQNtxtDataGridViewTextBoxColumn8.Name = "SEQNtxtDataGridViewTextBoxColumn8"
        Me.SEQNtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn9
        '
        Me.SJDCtxtDataGridViewTextBoxColumn9.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn9, "SJDCtxtDataGridViewTextBoxColumn9")
        Me.SJDCtxtDataGridViewTextBoxColumn9.Name = "SJDCtxtDataGridViewTextBoxColumn9"
        Me.SJDCtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn8
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn8.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn8, "SJSOLOtxtDataGridViewTextBoxColumn8")
        Me.SJSOLOtxtDataGridViewTextBoxColumn8.Name = "SJSOLOtxtDataGridViewTextBoxColumn8"
        Me.SJSOLOtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn8
        '
        Me.SNDCtxtDataGridViewTextBoxColumn8.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn8, "SNDCtxtDataGridViewTextBoxColumn8")
        Me.SNDCtxtDataGridViewTextBoxColumn8.Name = "SNDCtxtDataGridViewTextBoxColumn8"
        Me.SNDCtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn9
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn9.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn9, "SNSOLOtxtDataGridViewTextBoxColumn9")
        Me.SNSOLOtxtDataGridViewTextBoxColumn9.Name = "SNSOLOtxtDataGridViewTextBoxColumn9"
        Me.SNSOLOtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn9
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn9, "SMJDCtxtDataGridViewTextBoxColumn9")
        Me.SMJDCtxtDataGridViewTextBoxColumn9.Name = "SMJDCtxtDataGridViewTextBoxColumn9"
        Me.SMJDCtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn8
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn8, "SMJCBtxtDataGridViewTextBoxColumn8")
        Me.SMJCBtxtDataGridViewTextBoxColumn8.Name = "SMJCBtxtDataGridViewTextBoxColumn8"
        Me.SMJCBtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn8
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn8, "SMJCPtxtDataGridViewTextBoxColumn8")
        Me.SMJCPtxtDataGridViewTextBoxColumn8.Name = "SMJCPtxtDataGridViewTextBoxColumn8"
        Me.SMJCPtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn8
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn8, "SMNDCtxtDataGridViewTextBoxColumn8")
        Me.SMNDCtxtDataGridViewTextBoxColumn8.Name = "SMNDCtxtDataGridViewTextBoxColumn8"
        Me.SMNDCtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn8
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn8, "SMNCBtxtDataGridViewTextBoxColumn8")
        Me.SMNCBtxtDataGridViewTextBoxColumn8.Name = "SMNCBtxtDataGridViewTextBoxColumn8"
        Me.SMNCBtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn8
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn8.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn8, "SMNCPtxtDataGridViewTextBoxColumn8")
        Me.SMNCPtxtDataGridViewTextBoxColumn8.Name = "SMNCPtxtDataGridViewTextBoxColumn8"
        Me.SMNCPtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn8
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn8.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn8, "SINSDCtxtDataGridViewTextBoxColumn8")
        Me.SINSDCtxtDataGridViewTextBoxColumn8.Name = "SINSDCtxtDataGridViewTextBoxColumn8"
        Me.SINSDCtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn9
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn9.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn9, "SINSSOLOtxtDataGridViewTextBoxColumn9")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn9.Name = "SINSSOLOtxtDataGridViewTextBoxColumn9"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn8
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn8.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn8, "SSIMUtxtDataGridViewTextBoxColumn8")
        Me.SSIMUtxtDataGridViewTextBoxColumn8.Name = "SSIMUtxtDataGridViewTextBoxColumn8"
        Me.SSIMUtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn9
        '
        Me.SITTtxtDataGridViewTextBoxColumn9.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn9, "SITTtxtDataGridViewTextBoxColumn9")
        Me.SITTtxtDataGridViewTextBoxColumn9.Name = "SITTtxtDataGridViewTextBoxColumn9"
        Me.SITTtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn8
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn8.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn8, "SATTERROtxtDataGridViewTextBoxColumn8")
        Me.SATTERROtxtDataGridViewTextBoxColumn8.Name = "SATTERROtxtDataGridViewTextBoxColumn8"
        Me.SATTERROtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn8
        '
        Me.SIFRtxtDataGridViewTextBoxColumn8.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn8, "SIFRtxtDataGridViewTextBoxColumn8")
        Me.SIFRtxtDataGridViewTextBoxColumn8.Name = "SIFRtxtDataGridViewTextBoxColumn8"
        Me.SIFRtxtDataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridView35
        '
        Me.DataGridView35.AllowUserToAddRows = False
        Me.DataGridView35.AllowUserToDeleteRows = False
        Me.DataGridView35.AllowUserToResizeColumns = False
        Me.DataGridView35.AllowUserToResizeRows = False
        Me.DataGridView35.AutoGenerateColumns = False
        Me.DataGridView35.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView35.CausesValidation = False
        Me.DataGridView35.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView35.ColumnHeadersVisible = False
        Me.DataGridView35.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMJCPtxt, Me.SEQJtxtDataGridViewTextBoxColumn9, Me.SEQNtxtDataGridViewTextBoxColumn9, Me.SJDCtxtDataGridViewTextBoxColumn10, Me.SJSOLOtxtDataGridViewTextBoxColumn9, Me.SNDCtxtDataGridViewTextBoxColumn9, Me.SNSOLOtxtDataGridViewTextBoxColumn10, Me.SMJDCtxtDataGridViewTextBoxColumn10, Me.SMJCBtxtDataGridViewTextBoxColumn9, Me.SMJCPtxtDataGridViewTextBoxColumn9, Me.SMNDCtxtDataGridViewTextBoxColumn9, Me.SMNCBtxtDataGridViewTextBoxColumn9, Me.SMNCPtxtDataGridViewTextBoxColumn9, Me.SINSDCtxtDataGridViewTextBoxColumn9, Me.SINSSOLOtxtDataGridViewTextBoxColumn10, Me.SSIMUtxtDataGridViewTextBoxColumn9, Me.SITTtxtDataGridViewTextBoxColumn10, Me.SATTERROtxtDataGridViewTextBoxColumn9, Me.SIFRtxtDataGridViewTextBoxColumn9})
        Me.DataGridView35.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle109.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle109.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle109.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle109.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle109.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView35.DefaultCellStyle = DataGridViewCellStyle109
        resources.ApplyResources(Me.DataGridView35, "DataGridView35")
        Me.DataGridView35.Name = "DataGridView35"
        Me.DataGridView35.ReadOnly = True
        Me.DataGridView35.RowHeadersVisible = False
        Me.DataGridView35.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView35.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView35.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMJCPtxt
        '
        Me.SMJCPtxt.DataPropertyName = "SMJCPtxt"
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMJCPtxt.DefaultCellStyle = DataGridViewCellStyle81
        resources.ApplyResources(Me.SMJCPtxt, "SMJCPtxt")
        Me.SMJCPtxt.Name = "SMJCPtxt"
        Me.SMJCPtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn9
        '
        Me.SEQJtxtDataGridViewTextBoxColumn9.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn9, "SEQJtxtDataGridViewTextBoxColumn9")
        Me.SEQJtxtDataGridViewTextBoxColumn9.Name = "SEQJtxtDataGridViewTextBoxColumn9"
        Me.SEQJtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn9
        '
        Me.SEQNtxtDataGridViewTextBoxColumn9.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn9, "SEQNtxtDataGridViewTextBoxColumn9")
        Me.SEQNtxtDataGridViewTextBoxColumn9.Name = "SEQNtxtDataGridViewTextBoxColumn9"
        Me.SEQNtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn10
        '
        Me.SJDCtxtDataGridViewTextBoxColumn10.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn10, "SJDCtxtDataGridViewTextBoxColumn10")
        Me.SJDCtxtDataGridViewTextBoxColumn10.Name = "SJDCtxtDataGridViewTextBoxColumn10"
        Me.SJDCtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn9
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn9.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn9, "SJSOLOtxtDataGridViewTextBoxColumn9")
        Me.SJSOLOtxtDataGridViewTextBoxColumn9.Name = "SJSOLOtxtDataGridViewTextBoxColumn9"
        Me.SJSOLOtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn9
        '
        Me.SNDCtxtDataGridViewTextBoxColumn9.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn9, "SNDCtxtDataGridViewTextBoxColumn9")
        Me.SNDCtxtDataGridViewTextBoxColumn9.Name = "SNDCtxtDataGridViewTextBoxColumn9"
        Me.SNDCtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn10
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn10.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn10, "SNSOLOtxtDataGridViewTextBoxColumn10")
        Me.SNSOLOtxtDataGridViewTextBoxColumn10.Name = "SNSOLOtxtDataGridViewTextBoxColumn10"
        Me.SNSOLOtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn10
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn10, "SMJDCtxtDataGridViewTextBoxColumn10")
        Me.SMJDCtxtDataGridViewTextBoxColumn10.Name = "SMJDCtxtDataGridViewTextBoxColumn10"
        Me.SMJDCtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn9
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn9, "SMJCBtxtDataGridViewTextBoxColumn9")
        Me.SMJCBtxtDataGridViewTextBoxColumn9.Name = "SMJCBtxtDataGridViewTextBoxColumn9"
        Me.SMJCBtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn9
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn9, "SMJCPtxtDataGridViewTextBoxColumn9")
        Me.SMJCPtxtDataGridViewTextBoxColumn9.Name = "SMJCPtxtDataGridViewTextBoxColumn9"
        Me.SMJCPtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn9
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn9, "SMNDCtxtDataGridViewTextBoxColumn9")
        Me.SMNDCtxtDataGridViewTextBoxColumn9.Name = "SMNDCtxtDataGridViewTextBoxColumn9"
        Me.SMNDCtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn9
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn9, "SMNCBtxtDataGridViewTextBoxColumn9")
        Me.SMNCBtxtDataGridViewTextBoxColumn9.Name = "SMNCBtxtDataGridViewTextBoxColumn9"
        Me.SMNCBtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn9
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn9.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn9, "SMNCPtxtDataGridViewTextBoxColumn9")
        Me.SMNCPtxtDataGridViewTextBoxColumn9.Name = "SMNCPtxtDataGridViewTextBoxColumn9"
        Me.SMNCPtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn9
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn9.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn9, "SINSDCtxtDataGridViewTextBoxColumn9")
        Me.SINSDCtxtDataGridViewTextBoxColumn9.Name = "SINSDCtxtDataGridViewTextBoxColumn9"
        Me.SINSDCtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn10
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn10.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn10, "SINSSOLOtxtDataGridViewTextBoxColumn10")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn10.Name = "SINSSOLOtxtDataGridViewTextBoxColumn10"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn9
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn9.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn9, "SSIMUtxtDataGridViewTextBoxColumn9")
        Me.SSIMUtxtDataGridViewTextBoxColumn9.Name = "SSIMUtxtDataGridViewTextBoxColumn9"
        Me.SSIMUtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn10
        '
        Me.SITTtxtDataGridViewTextBoxColumn10.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn10, "SITTtxtDataGridViewTextBoxColumn10")
        Me.SITTtxtDataGridViewTextBoxColumn10.Name = "SITTtxtDataGridViewTextBoxColumn10"
        Me.SITTtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn9
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn9.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn9, "SATTERROtxtDataGridViewTextBoxColumn9")
        Me.SATTERROtxtDataGridViewTextBoxColumn9.Name = "SATTERROtxtDataGridViewTextBoxColumn9"
        Me.SATTERROtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn9
        '
        Me.SIFRtxtDataGridViewTextBoxColumn9.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn9, "SIFRtxtDataGridViewTextBoxColumn9")
        Me.SIFRtxtDataGridViewTextBoxColumn9.Name = "SIFRtxtDataGridViewTextBoxColumn9"
        Me.SIFRtxtDataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridView34
        '
        Me.DataGridView34.AllowUserToAddRows = False
        Me.DataGridView34.AllowUserToDeleteRows = False
        Me.DataGridView34.AllowUserToResizeColumns = False
        Me.DataGridView34.AllowUserToResizeRows = False
        Me.DataGridView34.AutoGenerateColumns = False
        Me.DataGridView34.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView34.CausesValidation = False
        Me.DataGridView34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView34.ColumnHeadersVisible = False
        Me.DataGridView34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMJCBtxt, Me.SEQJtxtDataGridViewTextBoxColumn10, Me.SEQNtxtDataGridViewTextBoxColumn10, Me.SJDCtxtDataGridViewTextBoxColumn11, Me.SJSOLOtxtDataGridViewTextBoxColumn10, Me.SNDCtxtDataGridViewTextBoxColumn10, Me.SNSOLOtxtDataGridViewTextBoxColumn11, Me.SMJDCtxtDataGridViewTextBoxColumn11, Me.SMJCBtxtDataGridViewTextBoxColumn10, Me.SMJCPtxtDataGridViewTextBoxColumn10, Me.SMNDCtxtDataGridViewTextBoxColumn10, Me.SMNCBtxtDataGridViewTextBoxColumn10, Me.SMNCPtxtDataGridViewTextBoxColumn10, Me.SINSDCtxtDataGridViewTextBoxColumn10, Me.SINSSOLOtxtDataGridViewTextBoxColumn11, Me.SSIMUtxtDataGridViewTextBoxColumn10, Me.SITTtxtDataGridViewTextBoxColumn11, Me.SATTERROtxtDataGridViewTextBoxColumn10, Me.SIFRtxtDataGridViewTextBoxColumn10})
        Me.DataGridView34.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle107.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle107.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle107.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle107.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView34.DefaultCellStyle = DataGridViewCellStyle107
        resources.ApplyResources(Me.DataGridView34, "DataGridView34")
        Me.DataGridView34.Name = "DataGridView34"
        Me.DataGridView34.ReadOnly = True
        Me.DataGridView34.RowHeadersVisible = False
        Me.DataGridView34.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView34.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView34.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMJCBtxt
        '
        Me.SMJCBtxt.DataPropertyName = "SMJCBtxt"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMJCBtxt.DefaultCellStyle = DataGridViewCellStyle85
        resources.ApplyResources(Me.SMJCBtxt, "SMJCBtxt")
        Me.SMJCBtxt.Name = "SMJCBtxt"
        Me.SMJCBtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn10
        '
        Me.SEQJtxtDataGridViewTextBoxColumn10.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn10, "SEQJtxtDataGridViewTextBoxColumn10")
        Me.SEQJtxtDataGridViewTextBoxColumn10.Name = "SEQJtxtDataGridViewTextBoxColumn10"
        Me.SEQJtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn10
        '
        Me.SEQNtxtDataGridViewTextBoxColumn10.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn10, "SEQNtxtDataGridViewTextBoxColumn10")
        Me.SEQNtxtDataGridViewTextBoxColumn10.Name = "SEQNtxtDataGridViewTextBoxColumn10"
        Me.SEQNtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn11
        '
        Me.SJDCtxtDataGridViewTextBoxColumn11.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn11, "SJDCtxtDataGridViewTextBoxColumn11")
        Me.SJDCtxtDataGridViewTextBoxColumn11.Name = "SJDCtxtDataGridViewTextBoxColumn11"
        Me.SJDCtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn10
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn10.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn10, "SJSOLOtxtDataGridViewTextBoxColumn10")
        Me.SJSOLOtxtDataGridViewTextBoxColumn10.Name = "SJSOLOtxtDataGridViewTextBoxColumn10"
        Me.SJSOLOtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn10
        '
        Me.SNDCtxtDataGridViewTextBoxColumn10.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn10, "SNDCtxtDataGridViewTextBoxColumn10")
        Me.SNDCtxtDataGridViewTextBoxColumn10.Name = "SNDCtxtDataGridViewTextBoxColumn10"
        Me.SNDCtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn11
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn11.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn11, "SNSOLOtxtDataGridViewTextBoxColumn11")
        Me.SNSOLOtxtDataGridViewTextBoxColumn11.Name = "SNSOLOtxtDataGridViewTextBoxColumn11"
        Me.SNSOLOtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn11
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn11, "SMJDCtxtDataGridViewTextBoxColumn11")
        Me.SMJDCtxtDataGridViewTextBoxColumn11.Name = "SMJDCtxtDataGridViewTextBoxColumn11"
        Me.SMJDCtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn10
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn10, "SMJCBtxtDataGridViewTextBoxColumn10")
        Me.SMJCBtxtDataGridViewTextBoxColumn10.Name = "SMJCBtxtDataGridViewTextBoxColumn10"
        Me.SMJCBtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn10
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn10, "SMJCPtxtDataGridViewTextBoxColumn10")
        Me.SMJCPtxtDataGridViewTextBoxColumn10.Name = "SMJCPtxtDataGridViewTextBoxColumn10"
        Me.SMJCPtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn10
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn10, "SMNDCtxtDataGridViewTextBoxColumn10")
        Me.SMNDCtxtDataGridViewTextBoxColumn10.Name = "SMNDCtxtDataGridViewTextBoxColumn10"
        Me.SMNDCtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn10
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn10, "SMNCBtxtDataGridViewTextBoxColumn10")
        Me.SMNCBtxtDataGridViewTextBoxColumn10.Name = "SMNCBtxtDataGridViewTextBoxColumn10"
        Me.SMNCBtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn10
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn10.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn10, "SMNCPtxtDataGridViewTextBoxColumn10")
        Me.SMNCPtxtDataGridViewTextBoxColumn10.Name = "SMNCPtxtDataGridViewTextBoxColumn10"
        Me.SMNCPtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn10
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn10.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn10, "SINSDCtxtDataGridViewTextBoxColumn10")
        Me.SINSDCtxtDataGridViewTextBoxColumn10.Name = "SINSDCtxtDataGridViewTextBoxColumn10"
        Me.SINSDCtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn11
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn11.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn11, "SINSSOLOtxtDataGridViewTextBoxColumn11")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn11.Name = "SINSSOLOtxtDataGridViewTextBoxColumn11"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn10
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn10.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn10, "SSIMUtxtDataGridViewTextBoxColumn10")
        Me.SSIMUtxtDataGridViewTextBoxColumn10.Name = "SSIMUtxtDataGridViewTextBoxColumn10"
        Me.SSIMUtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn11
        '
        Me.SITTtxtDataGridViewTextBoxColumn11.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn11, "SITTtxtDataGridViewTextBoxColumn11")
        Me.SITTtxtDataGridViewTextBoxColumn11.Name = "SITTtxtDataGridViewTextBoxColumn11"
        Me.SITTtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn10
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn10.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn10, "SATTERROtxtDataGridViewTextBoxColumn10")
        Me.SATTERROtxtDataGridViewTextBoxColumn10.Name = "SATTERROtxtDataGridViewTextBoxColumn10"
        Me.SATTERROtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn10
        '
        Me.SIFRtxtDataGridViewTextBoxColumn10.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn10, "SIFRtxtDataGridViewTextBoxColumn10")
        Me.SIFRtxtDataGridViewTextBoxColumn10.Name = "SIFRtxtDataGridViewTextBoxColumn10"
        Me.SIFRtxtDataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 6)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label11, 2)
        Me.Label11.Name = "Label11"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label11, 2)
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Name = "Label14"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label14, 3)
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Name = "Label15"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label15, 3)
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Name = "Label17"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label17, 4)
        '
        'DataGridView32
        '
        Me.DataGridView32.AllowUserToAddRows = False
        Me.DataGridView32.AllowUserToDeleteRows = False
        Me.DataGridView32.AllowUserToResizeColumns = False
        Me.DataGridView32.AllowUserToResizeRows = False
        Me.DataGridView32.AutoGenerateColumns = False
        Me.DataGridView32.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView32.CausesValidation = False
        Me.DataGridView32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView32.ColumnHeadersVisible = False
        Me.DataGridView32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMJDCtxtDataGridViewTextBoxColumn3})
        Me.DataGridView32.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle102.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle102.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle102.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle102.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView32.DefaultCellStyle = DataGridViewCellStyle102
        resources.ApplyResources(Me.DataGridView32, "DataGridView32")
        Me.DataGridView32.Name = "DataGridView32"
        Me.DataGridView32.ReadOnly = True
        Me.DataGridView32.RowHeadersVisible = False
        Me.DataGridView32.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView32.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView32.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMJDCtxtDataGridViewTextBoxColumn3
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMJDCtxt"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMJDCtxtDataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle99
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn3, "SMJDCtxtDataGridViewTextBoxColumn3")
        Me.SMJDCtxtDataGridViewTextBoxColumn3.Name = "SMJDCtxtDataGridViewTextBoxColumn3"
        Me.SMJDCtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Name = "Label16"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label16, 2)
        '
        'DataGridView49
        '
        Me.DataGridView49.AllowUserToAddRows = False
        Me.DataGridView49.AllowUserToDeleteRows = False
        Me.DataGridView49.AllowUserToResizeColumns = False
        Me.DataGridView49.AllowUserToResizeRows = False
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView49.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridView49.AutoGenerateColumns = False
        Me.DataGridView49.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView49.CausesValidation = False
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle103.BackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle103.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle103.SelectionBackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle103.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle103.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView49.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridView49.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView49.ColumnHeadersVisible = False
        Me.DataGridView49.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMJDCtxtDataGridViewTextBoxColumn15})
        Me.DataGridView49.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle107113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107113.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle107113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle107113.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle107113.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle107113.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle107113.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView49.DefaultCellStyle = DataGridViewCellStyle107113
        resources.ApplyResources(Me.DataGridView49, "DataGridView49")
        Me.DataGridView49.Name = "DataGridView49"
        Me.DataGridView49.ReadOnly = True
        Me.DataGridView49.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView49, 2)
        Me.DataGridView49.RowTemplate.Height = 44
        Me.DataGridView49.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMJDCtxtDataGridViewTextBoxColumn15
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn15.DataPropertyName = "SMJDCtxt"
        DataGridViewCellStyle108113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMJDCtxtDataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle108113
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn15, "SMJDCtxtDataGridViewTextBoxColumn15")
        Me.SMJDCtxtDataGridViewTextBoxColumn15.Name = "SMJDCtxtDataGridViewTextBoxColumn15"
        Me.SMJDCtxtDataGridViewTextBoxColumn15.ReadOnly = True
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Name = "Label40"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Name = "Label41"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label42, 2)
        Me.Label42.Name = "Label42"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label42, 2)
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView2.CausesValidation = False
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MJDCtxtDataGridViewTextBoxColumn, Me.MJCBtxtDataGridViewTextBoxColumn, Me.MJCPtxtDataGridViewTextBoxColumn, Me.MNDCtxtDataGridViewTextBoxColumn, Me.MNCBtxtDataGridViewTextBoxColumn, Me.MNCPtxtDataGridViewTextBoxColumn, Me.INSDCtxtDataGridViewTextBoxColumn, Me.INSSOLOtxtDataGridViewTextBoxColumn, Me.SIMUtxtDataGridViewTextBoxColumn, Me.IFRDataGridViewTextBoxColumn, Me.ATT_JOUR, Me.ATT_NUIT, Me.OBSERVATIONSDataGridViewTextBoxColumn, Me.PAGEDataGridViewTextBoxColumn, Me.LIGNEDataGridViewTextBoxColumn, Me.DATEDataGridViewTextBoxColumn, Me.TYPEDataGridViewTextBoxColumn, Me.CLASSEDataGridViewTextBoxColumn, Me.MATRICULEDataGridViewTextBoxColumn1, Me.FONCTIONDataGridViewTextBoxColumn, Me.INSTRUCTEURDataGridViewTextBoxColumn, Me.NATUREDataGridViewTextBoxColumn, Me.EQJDataGridViewTextBoxColumn, Me.EQNDataGridViewTextBoxColumn, Me.JDCDataGridViewTextBoxColumn, Me.JSOLODataGridViewTextBoxColumn, Me.NDCDataGridViewTextBoxColumn, Me.NSOLODataGridViewTextBoxColumn, Me.MJDCDataGridViewTextBoxColumn, Me.MJCBDataGridViewTextBoxColumn, Me.MJCPDataGridViewTextBoxColumn, Me.MNDCDataGridViewTextBoxColumn, Me.MNCBDataGridViewTextBoxColumn, Me.MNCPDataGridViewTextBoxColumn, Me.INSDCDataGridViewTextBoxColumn, Me.INSSOLODataGridViewTextBoxColumn, Me.SIMUDataGridViewTextBoxColumn, Me.ITTDataGridViewTextBoxColumn, Me.JDCtxtDataGridViewTextBoxColumn, Me.JSOLOtxtDataGridViewTextBoxColumn, Me.EQJtxtDataGridViewTextBoxColumn, Me.EQNtxtDataGridViewTextBoxColumn, Me.NDCtxtDataGridViewTextBoxColumn, Me.NSOLOtxtDataGridViewTextBoxColumn, Me.ITTtxtDataGridViewTextBoxColumn1, Me.ATTERRODataGridViewTextBoxColumn, Me.COUTDataGridViewTextBoxColumn, Me.OBSDataGridViewTextBoxColumn, Me.TEQJDataGridViewTextBoxColumn, Me.TEQNDataGridViewTextBoxColumn, Me.TJDCDataGridViewTextBoxColumn, Me.TJSOLODataGridViewTextBoxColumn, Me.TNDCDataGridViewTextBoxColumn, Me.TNSOLODataGridViewTextBoxColumn, Me.TMJDCDataGridViewTextBoxColumn, Me.TMJCBDataGridViewTextBoxColumn, Me.TMJCPDataGridViewTextBoxColumn, Me.TMNDCDataGridViewTextBoxColumn, Me.TMNCBDataGridViewTextBoxColumn, Me.TMNCPDataGridViewTextBoxColumn, Me.TINSDCDataGridViewTextBoxColumn, Me.TINSSOLODataGridViewTextBoxColumn, Me.TSIMUDataGridViewTextBoxColumn, Me.TITTDataGridViewTextBoxColumn, Me.TIFRDataGridViewTextBoxColumn, Me.TATTDataGridViewTextBoxColumn, Me.TCOUTDataGridViewTextBoxColumn, Me.TVOLDataGridViewTextBoxColumn, Me.CLOTUREDataGridViewCheckBoxColumn1, Me.ELEVEDataGridViewTextBoxColumn, Me.CLUBDataGridViewTextBoxColumn, Me.TYPEATTDataGridViewTextBoxColumn, Me.NMRCARNETDataGridViewTextBoxColumn, Me.ADDCBDataGridViewTextBoxColumn, Me.ADACBDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DataGridView2, 13)
        Me.DataGridView2.DataSource = Me.PagecdvBindingSource
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle105
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.GridColor = System.Drawing.Color.Black
        Me.DataGridView2.Name = "DataGridView2"
    End Sub

End Class
