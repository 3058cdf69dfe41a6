Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView56, 2)
        Me.DataGridView56.RowTemplate.Height = 44
        Me.DataGridView56.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SINSSOLOtxt.DataPropertyName = "SINSSOLOtxt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SINSSOLOtxt.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.SINSSOLOtxt, "SINSSOLOtxt")
        Me.SINSSOLOtxt.Name = "SINSSOLOtxt"
        Me.SINSSOLOtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn16
        '
        Me.SEQJtxtDataGridViewTextBoxColumn16.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn16, "SEQJtxtDataGridViewTextBoxColumn16")
        Me.SEQJtxtDataGridViewTextBoxColumn16.Name = "SEQJtxtDataGridViewTextBoxColumn16"
        Me.SEQJtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn16
        '
        Me.SEQNtxtDataGridViewTextBoxColumn16.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn16, "SEQNtxtDataGridViewTextBoxColumn16")
        Me.SEQNtxtDataGridViewTextBoxColumn16.Name = "SEQNtxtDataGridViewTextBoxColumn16"
        Me.SEQNtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn17
        '
        Me.SJDCtxtDataGridViewTextBoxColumn17.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn17, "SJDCtxtDataGridViewTextBoxColumn17")
        Me.SJDCtxtDataGridViewTextBoxColumn17.Name = "SJDCtxtDataGridViewTextBoxColumn17"
        Me.SJDCtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn17
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn17.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn17, "SJSOLOtxtDataGridViewTextBoxColumn17")
        Me.SJSOLOtxtDataGridViewTextBoxColumn17.Name = "SJSOLOtxtDataGridViewTextBoxColumn17"
        Me.SJSOLOtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn17
        '
        Me.SNDCtxtDataGridViewTextBoxColumn17.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn17, "SNDCtxtDataGridViewTextBoxColumn17")
        Me.SNDCtxtDataGridViewTextBoxColumn17.Name = "SNDCtxtDataGridViewTextBoxColumn17"
        Me.SNDCtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn18
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn18.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn18, "SNSOLOtxtDataGridViewTextBoxColumn18")
        Me.SNSOLOtxtDataGridViewTextBoxColumn18.Name = "SNSOLOtxtDataGridViewTextBoxColumn18"
        Me.SNSOLOtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn18
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn18, "SMJDCtxtDataGridViewTextBoxColumn18")
        Me.SMJDCtxtDataGridViewTextBoxColumn18.Name = "SMJDCtxtDataGridViewTextBoxColumn18"
        Me.SMJDCtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn16
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn16, "SMJCBtxtDataGridViewTextBoxColumn16")
        Me.SMJCBtxtDataGridViewTextBoxColumn16.Name = "SMJCBtxtDataGridViewTextBoxColumn16"
        Me.SMJCBtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn16
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn16, "SMJCPtxtDataGridViewTextBoxColumn16")
        Me.SMJCPtxtDataGridViewTextBoxColumn16.Name = "SMJCPtxtDataGridViewTextBoxColumn16"
        Me.SMJCPtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn16
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn16, "SMNDCtxtDataGridViewTextBoxColumn16")
        Me.SMNDCtxtDataGridViewTextBoxColumn16.Name = "SMNDCtxtDataGridViewTextBoxColumn16"
        Me.SMNDCtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn16
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn16, "SMNCBtxtDataGridViewTextBoxColumn16")
        Me.SMNCBtxtDataGridViewTextBoxColumn16.Name = "SMNCBtxtDataGridViewTextBoxColumn16"
        Me.SMNCBtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn16
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn16.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn16, "SMNCPtxtDataGridViewTextBoxColumn16")
        Me.SMNCPtxtDataGridViewTextBoxColumn16.Name = "SMNCPtxtDataGridViewTextBoxColumn16"
        Me.SMNCPtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn16
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn16.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn16, "SINSDCtxtDataGridViewTextBoxColumn16")
        Me.SINSDCtxtDataGridViewTextBoxColumn16.Name = "SINSDCtxtDataGridViewTextBoxColumn16"
        Me.SINSDCtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn17
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn17.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn17, "SINSSOLOtxtDataGridViewTextBoxColumn17")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn17.Name = "SINSSOLOtxtDataGridViewTextBoxColumn17"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn16
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn16.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn16, "SSIMUtxtDataGridViewTextBoxColumn16")
        Me.SSIMUtxtDataGridViewTextBoxColumn16.Name = "SSIMUtxtDataGridViewTextBoxColumn16"
        Me.SSIMUtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn16
        '
        Me.SITTtxtDataGridViewTextBoxColumn16.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn16, "SITTtxtDataGridViewTextBoxColumn16")
        Me.SITTtxtDataGridViewTextBoxColumn16.Name = "SITTtxtDataGridViewTextBoxColumn16"
        Me.SITTtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn17
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn17.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn17, "SATTERROtxtDataGridViewTextBoxColumn17")
        Me.SATTERROtxtDataGridViewTextBoxColumn17.Name = "SATTERROtxtDataGridViewTextBoxColumn17"
        Me.SATTERROtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn16
        '
        Me.SIFRtxtDataGridViewTextBoxColumn16.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn16, "SIFRtxtDataGridViewTextBoxColumn16")
        Me.SIFRtxtDataGridViewTextBoxColumn16.Name = "SIFRtxtDataGridViewTextBoxColumn16"
        Me.SIFRtxtDataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridView55
        '
        Me.DataGridView55.AllowUserToAddRows = False
        Me.DataGridView55.AllowUserToDeleteRows = False
        Me.DataGridView55.AllowUserToResizeColumns = False
        Me.DataGridView55.AllowUserToResizeRows = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView55.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView55.AutoGenerateColumns = False
        Me.DataGridView55.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView55.CausesValidation = False
        Me.DataGridView55.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView55.ColumnHeadersVisible = False
        Me.DataGridView55.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.SEQJtxtDataGridViewTextBoxColumn17, Me.SEQNtxtDataGridViewTextBoxColumn17, Me.SJDCtxtDataGridViewTextBoxColumn18, Me.SJSOLOtxtDataGridViewTextBoxColumn18, Me.SNDCtxtDataGridViewTextBoxColumn18, Me.SNSOLOtxtDataGridViewTextBoxColumn19, Me.SMJDCtxtDataGridViewTextBoxColumn19, Me.SMJCBtxtDataGridViewTextBoxColumn17, Me.SMJCPtxtDataGridViewTextBoxColumn17, Me.SMNDCtxtDataGridViewTextBoxColumn17, Me.SMNCBtxtDataGridViewTextBoxColumn17, Me.SMNCPtxtDataGridViewTextBoxColumn17, Me.SINSDCtxtDataGridViewTextBoxColumn17, Me.SINSSOLOtxtDataGridViewTextBoxColumn18, Me.SSIMUtxtDataGridViewTextBoxColumn17, Me.SITTtxtDataGridViewTextBoxColumn17, Me.SATTERROtxtDataGridViewTextBoxColumn18, Me.SIFRtxtDataGridViewTextBoxColumn17})
        Me.DataGridView55.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView55.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.DataGridView55, "DataGridView55")
        Me.DataGridView55.Name = "DataGridView55"
        Me.DataGridView55.ReadOnly = True
        Me.DataGridView55.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView55, 2)
        Me.DataGridView55.RowTemplate.Height = 44
        Me.DataGridView55.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "SINSDCtxt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn45.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.DataGridViewTextBoxColumn45, "DataGridViewTextBoxColumn45")
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn17
        '
        Me.SEQJtxtDataGridViewTextBoxColumn17.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn17, "SEQJtxtDataGridViewTextBoxColumn17")
        Me.SEQJtxtDataGridViewTextBoxColumn17.Name = "SEQJtxtDataGridViewTextBoxColumn17"
        Me.SEQJtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn17
        '
        Me.SEQNtxtDataGridViewTextBoxColumn17.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn17, "SEQNtxtDataGridViewTextBoxColumn17")
        Me.SEQNtxtDataGridViewTextBoxColumn17.Name = "SEQNtxtDataGridViewTextBoxColumn17"
        Me.SEQNtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn18
        '
        Me.SJDCtxtDataGridViewTextBoxColumn18.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn18, "SJDCtxtDataGridViewTextBoxColumn18")
        Me.SJDCtxtDataGridViewTextBoxColumn18.Name = "SJDCtxtDataGridViewTextBoxColumn18"
        Me.SJDCtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn18
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn18.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn18, "SJSOLOtxtDataGridViewTextBoxColumn18")
        Me.SJSOLOtxtDataGridViewTextBoxColumn18.Name = "SJSOLOtxtDataGridViewTextBoxColumn18"
        Me.SJSOLOtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn18
        '
        Me.SNDCtxtDataGridViewTextBoxColumn18.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn18, "SNDCtxtDataGridViewTextBoxColumn18")
        Me.SNDCtxtDataGridViewTextBoxColumn18.Name = "SNDCtxtDataGridViewTextBoxColumn18"
        Me.SNDCtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn19
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn19.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn19, "SNSOLOtxtDataGridViewTextBoxColumn19")
        Me.SNSOLOtxtDataGridViewTextBoxColumn19.Name = "SNSOLOtxtDataGridViewTextBoxColumn19"
        Me.SNSOLOtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn19
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn19, "SMJDCtxtDataGridViewTextBoxColumn19")
        Me.SMJDCtxtDataGridViewTextBoxColumn19.Name = "SMJDCtxtDataGridViewTextBoxColumn19"
        Me.SMJDCtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn17
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn17, "SMJCBtxtDataGridViewTextBoxColumn17")
        Me.SMJCBtxtDataGridViewTextBoxColumn17.Name = "SMJCBtxtDataGridViewTextBoxColumn17"
        Me.SMJCBtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn17
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn17, "SMJCPtxtDataGridViewTextBoxColumn17")
        Me.SMJCPtxtDataGridViewTextBoxColumn17.Name = "SMJCPtxtDataGridViewTextBoxColumn17"
        Me.SMJCPtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn17
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn17, "SMNDCtxtDataGridViewTextBoxColumn17")
        Me.SMNDCtxtDataGridViewTextBoxColumn17.Name = "SMNDCtxtDataGridViewTextBoxColumn17"
        Me.SMNDCtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn17
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn17, "SMNCBtxtDataGridViewTextBoxColumn17")
        Me.SMNCBtxtDataGridViewTextBoxColumn17.Name = "SMNCBtxtDataGridViewTextBoxColumn17"
        Me.SMNCBtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn17
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn17.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn17, "SMNCPtxtDataGridViewTextBoxColumn17")
        Me.SMNCPtxtDataGridViewTextBoxColumn17.Name = "SMNCPtxtDataGridViewTextBoxColumn17"
        Me.SMNCPtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn17
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn17.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn17, "SINSDCtxtDataGridViewTextBoxColumn17")
        Me.SINSDCtxtDataGridViewTextBoxColumn17.Name = "SINSDCtxtDataGridViewTextBoxColumn17"
        Me.SINSDCtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn18
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn18.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn18, "SINSSOLOtxtDataGridViewTextBoxColumn18")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn18.Name = "SINSSOLOtxtDataGridViewTextBoxColumn18"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn17
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn17.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn17, "SSIMUtxtDataGridViewTextBoxColumn17")
        Me.SSIMUtxtDataGridViewTextBoxColumn17.Name = "SSIMUtxtDataGridViewTextBoxColumn17"
        Me.SSIMUtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn17
        '
        Me.SITTtxtDataGridViewTextBoxColumn17.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn17, "SITTtxtDataGridViewTextBoxColumn17")
        Me.SITTtxtDataGridViewTextBoxColumn17.Name = "SITTtxtDataGridViewTextBoxColumn17"
        Me.SITTtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn18
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn18.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn18, "SATTERROtxtDataGridViewTextBoxColumn18")
        Me.SATTERROtxtDataGridViewTextBoxColumn18.Name = "SATTERROtxtDataGridViewTextBoxColumn18"
        Me.SATTERROtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn17
        '
        Me.SIFRtxtDataGridViewTextBoxColumn17.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn17, "SIFRtxtDataGridViewTextBoxColumn17")
        Me.SIFRtxtDataGridViewTextBoxColumn17.Name = "SIFRtxtDataGridViewTextBoxColumn17"
        Me.SIFRtxtDataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridView54
        '
        Me.DataGridView54.AllowUserToAddRows = False
        Me.DataGridView54.AllowUserToDeleteRows = False
        Me.DataGridView54.AllowUserToResizeColumns = False
        Me.DataGridView54.AllowUserToResizeRows = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView54.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView54.AutoGenerateColumns = False
        Me.DataGridView54.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView54.CausesValidation = False
        Me.DataGridView54.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView54.ColumnHeadersVisible = False
        Me.DataGridView54.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.SEQJtxtDataGridViewTextBoxColumn18, Me.SEQNtxtDataGridViewTextBoxColumn18, Me.SJDCtxtDataGridViewTextBoxColumn19, Me.SJSOLOtxtDataGridViewTextBoxColumn19, Me.SNDCtxtDataGridViewTextBoxColumn19, Me.SNSOLOtxtDataGridViewTextBoxColumn20, Me.SMJDCtxtDataGridViewTextBoxColumn20, Me.SMJCBtxtDataGridViewTextBoxColumn18, Me.SMJCPtxtDataGridViewTextBoxColumn18, Me.SMNDCtxtDataGridViewTextBoxColumn18, Me.SMNCBtxtDataGridViewTextBoxColumn18, Me.SMNCPtxtDataGridViewTextBoxColumn18, Me.SINSDCtxtDataGridViewTextBoxColumn18, Me.SINSSOLOtxtDataGridViewTextBoxColumn19, Me.SSIMUtxtDataGridViewTextBoxColumn18, Me.SITTtxtDataGridViewTextBoxColumn18, Me.SATTERROtxtDataGridViewTextBoxColumn19, Me.SIFRtxtDataGridViewTextBoxColumn18})
        Me.DataGridView54.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView54.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.DataGridView54, "DataGridView54")
        Me.DataGridView54.Name = "DataGridView54"
        Me.DataGridView54.ReadOnly = True
        Me.DataGridView54.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView54, 2)
        Me.DataGridView54.RowTemplate.Height = 44
        Me.DataGridView54.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "SMNCPtxt"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn44.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn18
        '
        Me.SEQJtxtDataGridViewTextBoxColumn18.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn18, "SEQJtxtDataGridViewTextBoxColumn18")
        Me.SEQJtxtDataGridViewTextBoxColumn18.Name = "SEQJtxtDataGridViewTextBoxColumn18"
        Me.SEQJtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn18
        '
        Me.SEQNtxtDataGridViewTextBoxColumn18.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn18, "SEQNtxtDataGridViewTextBoxColumn18")
        Me.SEQNtxtDataGridViewTextBoxColumn18.Name = "SEQNtxtDataGridViewTextBoxColumn18"
        Me.SEQNtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn19
        '
        Me.SJDCtxtDataGridViewTextBoxColumn19.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn19, "SJDCtxtDataGridViewTextBoxColumn19")
        Me.SJDCtxtDataGridViewTextBoxColumn19.Name = "SJDCtxtDataGridViewTextBoxColumn19"
        Me.SJDCtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn19
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn19.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn19, "SJSOLOtxtDataGridViewTextBoxColumn19")
        Me.SJSOLOtxtDataGridViewTextBoxColumn19.Name = "SJSOLOtxtDataGridViewTextBoxColumn19"
        Me.SJSOLOtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn19
        '
        Me.SNDCtxtDataGridViewTextBoxColumn19.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn19, "SNDCtxtDataGridViewTextBoxColumn19")
        Me.SNDCtxtDataGridViewTextBoxColumn19.Name = "SNDCtxtDataGridViewTextBoxColumn19"
        Me.SNDCtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn20
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn20.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn20, "SNSOLOtxtDataGridViewTextBoxColumn20")
        Me.SNSOLOtxtDataGridViewTextBoxColumn20.Name = "SNSOLOtxtDataGridViewTextBoxColumn20"
        Me.SNSOLOtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn20
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn20, "SMJDCtxtDataGridViewTextBoxColumn20")
        Me.SMJDCtxtDataGridViewTextBoxColumn20.Name = "SMJDCtxtDataGridViewTextBoxColumn20"
        Me.SMJDCtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn18
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn18, "SMJCBtxtDataGridViewTextBoxColumn18")
        Me.SMJCBtxtDataGridViewTextBoxColumn18.Name = "SMJCBtxtDataGridViewTextBoxColumn18"
        Me.SMJCBtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn18
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn18, "SMJCPtxtDataGridViewTextBoxColumn18")
        Me.SMJCPtxtDataGridViewTextBoxColumn18.Name = "SMJCPtxtDataGridViewTextBoxColumn18"
        Me.SMJCPtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn18
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn18, "SMNDCtxtDataGridViewTextBoxColumn18")
        Me.SMNDCtxtDataGridViewTextBoxColumn18.Name = "SMNDCtxtDataGridViewTextBoxColumn18"
        Me.SMNDCtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn18
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn18, "SMNCBtxtDataGridViewTextBoxColumn18")
        Me.SMNCBtxtDataGridViewTextBoxColumn18.Name = "SMNCBtxtDataGridViewTextBoxColumn18"
        Me.SMNCBtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn18
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn18.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn18, "SMNCPtxtDataGridViewTextBoxColumn18")
        Me.SMNCPtxtDataGridViewTextBoxColumn18.Name = "SMNCPtxtDataGridViewTextBoxColumn18"
        Me.SMNCPtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn18
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn18.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn18, "SINSDCtxtDataGridViewTextBoxColumn18")
        Me.SINSDCtxtDataGridViewTextBoxColumn18.Name = "SINSDCtxtDataGridViewTextBoxColumn18"
        Me.SINSDCtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn19
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn19.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn19, "SINSSOLOtxtDataGridViewTextBoxColumn19")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn19.Name = "SINSSOLOtxtDataGridViewTextBoxColumn19"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn18
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn18.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn18, "SSIMUtxtDataGridViewTextBoxColumn18")
        Me.SSIMUtxtDataGridViewTextBoxColumn18.Name = "SSIMUtxtDataGridViewTextBoxColumn18"
        Me.SSIMUtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn18
        '
        Me.SITTtxtDataGridViewTextBoxColumn18.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn18, "SITTtxtDataGridViewTextBoxColumn18")
        Me.SITTtxtDataGridViewTextBoxColumn18.Name = "SITTtxtDataGridViewTextBoxColumn18"
        Me.SITTtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn19
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn19.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn19, "SATTERROtxtDataGridViewTextBoxColumn19")
        Me.SATTERROtxtDataGridViewTextBoxColumn19.Name = "SATTERROtxtDataGridViewTextBoxColumn19"
        Me.SATTERROtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn18
        '
        Me.SIFRtxtDataGridViewTextBoxColumn18.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn18, "SIFRtxtDataGridViewTextBoxColumn18")
        Me.SIFRtxtDataGridViewTextBoxColumn18.Name = "SIFRtxtDataGridViewTextBoxColumn18"
        Me.SIFRtxtDataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridView53
        '
        Me.DataGridView53.AllowUserToAddRows = False
        Me.DataGridView53.AllowUserToDeleteRows = False
        Me.DataGridView53.AllowUserToResizeColumns = False
        Me.DataGridView53.AllowUserToResizeRows = False
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView53.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView53.AutoGenerateColumns = False
        Me.DataGridView53.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView53.CausesValidation = False
        Me.DataGridView53.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView53.ColumnHeadersVisible = False
        Me.DataGridView53.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.SEQJtxtDataGridViewTextBoxColumn19, Me.SEQNtxtDataGridViewTextBoxColumn19, Me.SJDCtxtDataGridViewTextBoxColumn20, Me.SJSOLOtxtDataGridViewTextBoxColumn20, Me.SNDCtxtDataGridViewTextBoxColumn20, Me.SNSOLOtxtDataGridViewTextBoxColumn21, Me.SMJDCtxtDataGridViewTextBoxColumn21, Me.SMJCBtxtDataGridViewTextBoxColumn19, Me.SMJCPtxtDataGridViewTextBoxColumn19, Me.SMNDCtxtDataGridViewTextBoxColumn19, Me.SMNCBtxtDataGridViewTextBoxColumn19, Me.SMNCPtxtDataGridViewTextBoxColumn19, Me.SINSDCtxtDataGridViewTextBoxColumn19, Me.SINSSOLOtxtDataGridViewTextBoxColumn20, Me.SSIMUtxtDataGridViewTextBoxColumn19, Me.SITTtxtDataGridViewTextBoxColumn19, Me.SATTERROtxtDataGridViewTextBoxColumn20, Me.SIFRtxtDataGridViewTextBoxColumn19})
        Me.DataGridView53.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView53.DefaultCellStyle = DataGridViewCellStyle17
        resources.ApplyResources(Me.DataGridView53, "DataGridView53")
        Me.DataGridView53.Name = "DataGridView53"
        Me.DataGridView53.ReadOnly = True
        Me.DataGridView53.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView53, 2)
        Me.DataGridView53.RowTemplate.Height = 44
        Me.DataGridView53.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "SMNCBtxt"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn43.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn19
        '
        Me.SEQJtxtDataGridViewTextBoxColumn19.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn19, "SEQJtxtDataGridViewTextBoxColumn19")
        Me.SEQJtxtDataGridViewTextBoxColumn19.Name = "SEQJtxtDataGridViewTextBoxColumn19"
        Me.SEQJtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn19
        '
        Me.SEQNtxtDataGridViewTextBoxColumn19.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn19, "SEQNtxtDataGridViewTextBoxColumn19")
        Me.SEQNtxtDataGridViewTextBoxColumn19.Name = "SEQNtxtDataGridViewTextBoxColumn19"
        Me.SEQNtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn20
        '
        Me.SJDCtxtDataGridViewTextBoxColumn20.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn20, "SJDCtxtDataGridViewTextBoxColumn20")
        Me.SJDCtxtDataGridViewTextBoxColumn20.Name = "SJDCtxtDataGridViewTextBoxColumn20"
        Me.SJDCtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn20
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn20.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn20, "SJSOLOtxtDataGridViewTextBoxColumn20")
        Me.SJSOLOtxtDataGridViewTextBoxColumn20.Name = "SJSOLOtxtDataGridViewTextBoxColumn20"
        Me.SJSOLOtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn20
        '
        Me.SNDCtxtDataGridViewTextBoxColumn20.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn20, "SNDCtxtDataGridViewTextBoxColumn20")
        Me.SNDCtxtDataGridViewTextBoxColumn20.Name = "SNDCtxtDataGridViewTextBoxColumn20"
        Me.SNDCtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn21
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn21.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn21, "SNSOLOtxtDataGridViewTextBoxColumn21")
        Me.SNSOLOtxtDataGridViewTextBoxColumn21.Name = "SNSOLOtxtDataGridViewTextBoxColumn21"
        Me.SNSOLOtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn21
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn21, "SMJDCtxtDataGridViewTextBoxColumn21")
        Me.SMJDCtxtDataGridViewTextBoxColumn21.Name = "SMJDCtxtDataGridViewTextBoxColumn21"
        Me.SMJDCtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn19
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn19, "SMJCBtxtDataGridViewTextBoxColumn19")
        Me.SMJCBtxtDataGridViewTextBoxColumn19.Name = "SMJCBtxtDataGridViewTextBoxColumn19"
        Me.SMJCBtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn19
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn19, "SMJCPtxtDataGridViewTextBoxColumn19")
        Me.SMJCPtxtDataGridViewTextBoxColumn19.Name = "SMJCPtxtDataGridViewTextBoxColumn19"
        Me.SMJCPtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn19
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn19, "SMNDCtxtDataGridViewTextBoxColumn19")
        Me.SMNDCtxtDataGridViewTextBoxColumn19.Name = "SMNDCtxtDataGridViewTextBoxColumn19"
        Me.SMNDCtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn19
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn19, "SMNCBtxtDataGridViewTextBoxColumn19")
        Me.SMNCBtxtDataGridViewTextBoxColumn19.Name = "SMNCBtxtDataGridViewTextBoxColumn19"
        Me.SMNCBtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn19
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn19.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn19, "SMNCPtxtDataGridViewTextBoxColumn19")
        Me.SMNCPtxtDataGridViewTextBoxColumn19.Name = "SMNCPtxtDataGridViewTextBoxColumn19"
        Me.SMNCPtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn19
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn19.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn19, "SINSDCtxtDataGridViewTextBoxColumn19")
        Me.SINSDCtxtDataGridViewTextBoxColumn19.Name = "SINSDCtxtDataGridViewTextBoxColumn19"
        Me.SINSDCtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn20
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn20.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn20, "SINSSOLOtxtDataGridViewTextBoxColumn20")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn20.Name = "SINSSOLOtxtDataGridViewTextBoxColumn20"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn19
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn19.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn19, "SSIMUtxtDataGridViewTextBoxColumn19")
        Me.SSIMUtxtDataGridViewTextBoxColumn19.Name = "SSIMUtxtDataGridViewTextBoxColumn19"
        Me.SSIMUtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn19
        '
        Me.SITTtxtDataGridViewTextBoxColumn19.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn19, "SITTtxtDataGridViewTextBoxColumn19")
        Me.SITTtxtDataGridViewTextBoxColumn19.Name = "SITTtxtDataGridViewTextBoxColumn19"
        Me.SITTtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn20
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn20.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn20, "SATTERROtxtDataGridViewTextBoxColumn20")
        Me.SATTERROtxtDataGridViewTextBoxColumn20.Name = "SATTERROtxtDataGridViewTextBoxColumn20"
        Me.SATTERROtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn19
        '
        Me.SIFRtxtDataGridViewTextBoxColumn19.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn19, "SIFRtxtDataGridViewTextBoxColumn19")
        Me.SIFRtxtDataGridViewTextBoxColumn19.Name = "SIFRtxtDataGridViewTextBoxColumn19"
        Me.SIFRtxtDataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridView52
        '
        Me.DataGridView52.AllowUserToAddRows = False
        Me.DataGridView52.AllowUserToDeleteRows = False
        Me.DataGridView52.AllowUserToResizeColumns = False
        Me.DataGridView52.AllowUserToResizeRows = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView52.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView52.AutoGenerateColumns = False
        Me.DataGridView52.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView52.CausesValidation = False
        Me.DataGridView52.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView52.ColumnHeadersVisible = False
        Me.DataGridView52.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.SEQJtxtDataGridViewTextBoxColumn20, Me.SEQNtxtDataGridViewTextBoxColumn20, Me.SJDCtxtDataGridViewTextBoxColumn21, Me.SJSOLOtxtDataGridViewTextBoxColumn21, Me.SNDCtxtDataGridViewTextBoxColumn21, Me.SNSOLOtxtDataGridViewTextBoxColumn22, Me.SMJDCtxtDataGridViewTextBoxColumn22, Me.SMJCBtxtDataGridViewTextBoxColumn20, Me.SMJCPtxtDataGridViewTextBoxColumn20, Me.SMNDCtxtDataGridViewTextBoxColumn20, Me.SMNCBtxtDataGridViewTextBoxColumn20, Me.SMNCPtxtDataGridViewTextBoxColumn20, Me.SINSDCtxtDataGridViewTextBoxColumn20, Me.SINSSOLOtxtDataGridViewTextBoxColumn21, Me.SSIMUtxtDataGridViewTextBoxColumn20, Me.SITTtxtDataGridViewTextBoxColumn20, Me.SATTERROtxtDataGridViewTextBoxColumn21, Me.SIFRtxtDataGridViewTextBoxColumn20})
        Me.DataGridView52.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView52.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.DataGridView52, "DataGridView52")
        Me.DataGridView52.Name = "DataGridView52"
        Me.DataGridView52.ReadOnly = True
        Me.DataGridView52.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView52, 2)
        Me.DataGridView52.RowTemplate.Height = 44
        Me.DataGridView52.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "SMNDCtxt"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn41.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.DataGridViewTextBoxColumn41, "DataGridViewTextBoxColumn41")
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn20
        '
        Me.SEQJtxtDataGridViewTextBoxColumn20.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn20, "SEQJtxtDataGridViewTextBoxColumn20")
        Me.SEQJtxtDataGridViewTextBoxColumn20.Name = "SEQJtxtDataGridViewTextBoxColumn20"
        Me.SEQJtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn20
        '
        Me.SEQNtxtDataGridViewTextBoxColumn20.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn20, "SEQNtxtDataGridViewTextBoxColumn20")
        Me.SEQNtxtDataGridViewTextBoxColumn20.Name = "SEQNtxtDataGridViewTextBoxColumn20"
        Me.SEQNtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn21
        '
        Me.SJDCtxtDataGridViewTextBoxColumn21.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn21, "SJDCtxtDataGridViewTextBoxColumn21")
        Me.SJDCtxtDataGridViewTextBoxColumn21.Name = "SJDCtxtDataGridViewTextBoxColumn21"
        Me.SJDCtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn21
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn21.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn21, "SJSOLOtxtDataGridViewTextBoxColumn21")
        Me.SJSOLOtxtDataGridViewTextBoxColumn21.Name = "SJSOLOtxtDataGridViewTextBoxColumn21"
        Me.SJSOLOtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn21
        '
        Me.SNDCtxtDataGridViewTextBoxColumn21.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn21, "SNDCtxtDataGridViewTextBoxColumn21")
        Me.SNDCtxtDataGridViewTextBoxColumn21.Name = "SNDCtxtDataGridViewTextBoxColumn21"
        Me.SNDCtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn22
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn22.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn22, "SNSOLOtxtDataGridViewTextBoxColumn22")
        Me.SNSOLOtxtDataGridViewTextBoxColumn22.Name = "SNSOLOtxtDataGridViewTextBoxColumn22"
        Me.SNSOLOtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn22
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn22, "SMJDCtxtDataGridViewTextBoxColumn22")
        Me.SMJDCtxtDataGridViewTextBoxColumn22.Name = "SMJDCtxtDataGridViewTextBoxColumn22"
        Me.SMJDCtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn20
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn20, "SMJCBtxtDataGridViewTextBoxColumn20")
        Me.SMJCBtxtDataGridViewTextBoxColumn20.Name = "SMJCBtxtDataGridViewTextBoxColumn20"
        Me.SMJCBtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn20
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn20, "SMJCPtxtDataGridViewTextBoxColumn20")
        Me.SMJCPtxtDataGridViewTextBoxColumn20.Name = "SMJCPtxtDataGridViewTextBoxColumn20"
        Me.SMJCPtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn20
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn20, "SMNDCtxtDataGridViewTextBoxColumn20")
        Me.SMNDCtxtDataGridViewTextBoxColumn20.Name = "SMNDCtxtDataGridViewTextBoxColumn20"
        Me.SMNDCtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn20
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn20, "SMNCBtxtDataGridViewTextBoxColumn20")
        Me.SMNCBtxtDataGridViewTextBoxColumn20.Name = "SMNCBtxtDataGridViewTextBoxColumn20"
        Me.SMNCBtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn20
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn20.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn20, "SMNCPtxtDataGridViewTextBoxColumn20")
        Me.SMNCPtxtDataGridViewTextBoxColumn20.Name = "SMNCPtxtDataGridViewTextBoxColumn20"
        Me.SMNCPtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn20
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn20.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn20, "SINSDCtxtDataGridViewTextBoxColumn20")
        Me.SINSDCtxtDataGridViewTextBoxColumn20.Name = "SINSDCtxtDataGridViewTextBoxColumn20"
        Me.SINSDCtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn21
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn21.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn21, "SINSSOLOtxtDataGridViewTextBoxColumn21")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn21.Name = "SINSSOLOtxtDataGridViewTextBoxColumn21"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn20
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn20.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn20, "SSIMUtxtDataGridViewTextBoxColumn20")
        Me.SSIMUtxtDataGridViewTextBoxColumn20.Name = "SSIMUtxtDataGridViewTextBoxColumn20"
        Me.SSIMUtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn20
        '
        Me.SITTtxtDataGridViewTextBoxColumn20.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn20, "SITTtxtDataGridViewTextBoxColumn20")
        Me.SITTtxtDataGridViewTextBoxColumn20.Name = "SITTtxtDataGridViewTextBoxColumn20"
        Me.SITTtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn21
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn21.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn21, "SATTERROtxtDataGridViewTextBoxColumn21")
        Me.SATTERROtxtDataGridViewTextBoxColumn21.Name = "SATTERROtxtDataGridViewTextBoxColumn21"
        Me.SATTERROtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn20
        '
        Me.SIFRtxtDataGridViewTextBoxColumn20.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn20, "SIFRtxtDataGridViewTextBoxColumn20")
        Me.SIFRtxtDataGridViewTextBoxColumn20.Name = "SIFRtxtDataGridViewTextBoxColumn20"
        Me.SIFRtxtDataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridView51
        '
        Me.DataGridView51.AllowUserToAddRows = False
        Me.DataGridView51.AllowUserToDeleteRows = False
        Me.DataGridView51.AllowUserToResizeColumns = False
        Me.DataGridView51.AllowUserToResizeRows = False
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView51.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView51.AutoGenerateColumns = False
        Me.DataGridView51.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView51.CausesValidation = False
        Me.DataGridView51.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView51.ColumnHeadersVisible = False
        Me.DataGridView51.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.SEQJtxtDataGridViewTextBoxColumn21, Me.SEQNtxtDataGridViewTextBoxColumn21, Me.SJDCtxtDataGridViewTextBoxColumn22, Me.SJSOLOtxtDataGridViewTextBoxColumn22, Me.SNDCtxtDataGridViewTextBoxColumn22, Me.SNSOLOtxtDataGridViewTextBoxColumn23, Me.SMJDCtxtDataGridViewTextBoxColumn23, Me.SMJCBtxtDataGridViewTextBoxColumn21, Me.SMJCPtxtDataGridViewTextBoxColumn21, Me.SMNDCtxtDataGridViewTextBoxColumn21, Me.SMNCBtxtDataGridViewTextBoxColumn21, Me.SMNCPtxtDataGridViewTextBoxColumn21, Me.SINSDCtxtDataGridViewTextBoxColumn21, Me.SINSSOLOtxtDataGridViewTextBoxColumn22, Me.SSIMUtxtDataGridViewTextBoxColumn21, Me.SITTtxtDataGridViewTextBoxColumn21, Me.SATTERROtxtDataGridViewTextBoxColumn22, Me.SIFRtxtDataGridViewTextBoxColumn21})
        Me.DataGridView51.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView51.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.DataGridView51, "DataGridView51")
        Me.DataGridView51.Name = "DataGridView51"
        Me.DataGridView51.ReadOnly = True
        Me.DataGridView51.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView51, 2)
        Me.DataGridView51.RowTemplate.Height = 44
        Me.DataGridView51.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SMJCPtxt"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn21
        '
        Me.SEQJtxtDataGridViewTextBoxColumn21.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn21, "SEQJtxtDataGridViewTextBoxColumn21")
        Me.SEQJtxtDataGridViewTextBoxColumn21.Name = "SEQJtxtDataGridViewTextBoxColumn21"
        Me.SEQJtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn21
        '
        Me.SEQNtxtDataGridViewTextBoxColumn21.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn21, "SEQNtxtDataGridViewTextBoxColumn21")
        Me.SEQNtxtDataGridViewTextBoxColumn21.Name = "SEQNtxtDataGridViewTextBoxColumn21"
        Me.SEQNtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn22
        '
        Me.SJDCtxtDataGridViewTextBoxColumn22.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn22, "SJDCtxtDataGridViewTextBoxColumn22")
        Me.SJDCtxtDataGridViewTextBoxColumn22.Name = "SJDCtxtDataGridViewTextBoxColumn22"
        Me.SJDCtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn22
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn22.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn22, "SJSOLOtxtDataGridViewTextBoxColumn22")
        Me.SJSOLOtxtDataGridViewTextBoxColumn22.Name = "SJSOLOtxtDataGridViewTextBoxColumn22"
        Me.SJSOLOtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn22
        '
        Me.SNDCtxtDataGridViewTextBoxColumn22.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn22, "SNDCtxtDataGridViewTextBoxColumn22")
        Me.SNDCtxtDataGridViewTextBoxColumn22.Name = "SNDCtxtDataGridViewTextBoxColumn22"
        Me.SNDCtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn23
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn23.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn23, "SNSOLOtxtDataGridViewTextBoxColumn23")
        Me.SNSOLOtxtDataGridViewTextBoxColumn23.Name = "SNSOLOtxtDataGridViewTextBoxColumn23"
        Me.SNSOLOtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn23
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn23, "SMJDCtxtDataGridViewTextBoxColumn23")
        Me.SMJDCtxtDataGridViewTextBoxColumn23.Name = "SMJDCtxtDataGridViewTextBoxColumn23"
        Me.SMJDCtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn21
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn21, "SMJCBtxtDataGridViewTextBoxColumn21")
        Me.SMJCBtxtDataGridViewTextBoxColumn21.Name = "SMJCBtxtDataGridViewTextBoxColumn21"
        Me.SMJCBtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn21
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn21, "SMJCPtxtDataGridViewTextBoxColumn21")
        Me.SMJCPtxtDataGridViewTextBoxColumn21.Name = "SMJCPtxtDataGridViewTextBoxColumn21"
        Me.SMJCPtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn21
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn21, "SMNDCtxtDataGridViewTextBoxColumn21")
        Me.SMNDCtxtDataGridViewTextBoxColumn21.Name = "SMNDCtxtDataGridViewTextBoxColumn21"
        Me.SMNDCtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn21
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMNCBtxt"
    End Sub
End Class
