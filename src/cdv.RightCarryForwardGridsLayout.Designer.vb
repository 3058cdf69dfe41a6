Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn21, "SMNCBtxtDataGridViewTextBoxColumn21")
        Me.SMNCBtxtDataGridViewTextBoxColumn21.Name = "SMNCBtxtDataGridViewTextBoxColumn21"
        Me.SMNCBtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn21
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn21.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn21, "SMNCPtxtDataGridViewTextBoxColumn21")
        Me.SMNCPtxtDataGridViewTextBoxColumn21.Name = "SMNCPtxtDataGridViewTextBoxColumn21"
        Me.SMNCPtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn21
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn21.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn21, "SINSDCtxtDataGridViewTextBoxColumn21")
        Me.SINSDCtxtDataGridViewTextBoxColumn21.Name = "SINSDCtxtDataGridViewTextBoxColumn21"
        Me.SINSDCtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn22
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn22.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn22, "SINSSOLOtxtDataGridViewTextBoxColumn22")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn22.Name = "SINSSOLOtxtDataGridViewTextBoxColumn22"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn21
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn21.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn21, "SSIMUtxtDataGridViewTextBoxColumn21")
        Me.SSIMUtxtDataGridViewTextBoxColumn21.Name = "SSIMUtxtDataGridViewTextBoxColumn21"
        Me.SSIMUtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn21
        '
        Me.SITTtxtDataGridViewTextBoxColumn21.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn21, "SITTtxtDataGridViewTextBoxColumn21")
        Me.SITTtxtDataGridViewTextBoxColumn21.Name = "SITTtxtDataGridViewTextBoxColumn21"
        Me.SITTtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn22
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn22.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn22, "SATTERROtxtDataGridViewTextBoxColumn22")
        Me.SATTERROtxtDataGridViewTextBoxColumn22.Name = "SATTERROtxtDataGridViewTextBoxColumn22"
        Me.SATTERROtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn21
        '
        Me.SIFRtxtDataGridViewTextBoxColumn21.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn21, "SIFRtxtDataGridViewTextBoxColumn21")
        Me.SIFRtxtDataGridViewTextBoxColumn21.Name = "SIFRtxtDataGridViewTextBoxColumn21"
        Me.SIFRtxtDataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridView50
        '
        Me.DataGridView50.AllowUserToAddRows = False
        Me.DataGridView50.AllowUserToDeleteRows = False
        Me.DataGridView50.AllowUserToResizeColumns = False
        Me.DataGridView50.AllowUserToResizeRows = False
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView50.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle50
        Me.DataGridView50.AutoGenerateColumns = False
        Me.DataGridView50.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView50.CausesValidation = False
        Me.DataGridView50.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView50.ColumnHeadersVisible = False
        Me.DataGridView50.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.SEQJtxtDataGridViewTextBoxColumn22, Me.SEQNtxtDataGridViewTextBoxColumn22, Me.SJDCtxtDataGridViewTextBoxColumn23, Me.SJSOLOtxtDataGridViewTextBoxColumn23, Me.SNDCtxtDataGridViewTextBoxColumn23, Me.SNSOLOtxtDataGridViewTextBoxColumn24, Me.SMJDCtxtDataGridViewTextBoxColumn24, Me.SMJCBtxtDataGridViewTextBoxColumn22, Me.SMJCPtxtDataGridViewTextBoxColumn22, Me.SMNDCtxtDataGridViewTextBoxColumn22, Me.SMNCBtxtDataGridViewTextBoxColumn22, Me.SMNCPtxtDataGridViewTextBoxColumn22, Me.SINSDCtxtDataGridViewTextBoxColumn22, Me.SINSSOLOtxtDataGridViewTextBoxColumn23, Me.SSIMUtxtDataGridViewTextBoxColumn22, Me.SITTtxtDataGridViewTextBoxColumn22, Me.SATTERROtxtDataGridViewTextBoxColumn23, Me.SIFRtxtDataGridViewTextBoxColumn22})
        Me.DataGridView50.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView50.DefaultCellStyle = DataGridViewCellStyle51
        resources.ApplyResources(Me.DataGridView50, "DataGridView50")
        Me.DataGridView50.Name = "DataGridView50"
        Me.DataGridView50.ReadOnly = True
        Me.DataGridView50.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridView50, 2)
        Me.DataGridView50.RowTemplate.Height = 44
        Me.DataGridView50.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SMJCBtxt"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle56
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn22
        '
        Me.SEQJtxtDataGridViewTextBoxColumn22.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn22, "SEQJtxtDataGridViewTextBoxColumn22")
        Me.SEQJtxtDataGridViewTextBoxColumn22.Name = "SEQJtxtDataGridViewTextBoxColumn22"
        Me.SEQJtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn22
        '
        Me.SEQNtxtDataGridViewTextBoxColumn22.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn22, "SEQNtxtDataGridViewTextBoxColumn22")
        Me.SEQNtxtDataGridViewTextBoxColumn22.Name = "SEQNtxtDataGridViewTextBoxColumn22"
        Me.SEQNtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn23
        '
        Me.SJDCtxtDataGridViewTextBoxColumn23.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn23, "SJDCtxtDataGridViewTextBoxColumn23")
        Me.SJDCtxtDataGridViewTextBoxColumn23.Name = "SJDCtxtDataGridViewTextBoxColumn23"
        Me.SJDCtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn23
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn23.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn23, "SJSOLOtxtDataGridViewTextBoxColumn23")
        Me.SJSOLOtxtDataGridViewTextBoxColumn23.Name = "SJSOLOtxtDataGridViewTextBoxColumn23"
        Me.SJSOLOtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn23
        '
        Me.SNDCtxtDataGridViewTextBoxColumn23.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn23, "SNDCtxtDataGridViewTextBoxColumn23")
        Me.SNDCtxtDataGridViewTextBoxColumn23.Name = "SNDCtxtDataGridViewTextBoxColumn23"
        Me.SNDCtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn24
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn24.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn24, "SNSOLOtxtDataGridViewTextBoxColumn24")
        Me.SNSOLOtxtDataGridViewTextBoxColumn24.Name = "SNSOLOtxtDataGridViewTextBoxColumn24"
        Me.SNSOLOtxtDataGridViewTextBoxColumn24.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn24
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn24.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn24, "SMJDCtxtDataGridViewTextBoxColumn24")
        Me.SMJDCtxtDataGridViewTextBoxColumn24.Name = "SMJDCtxtDataGridViewTextBoxColumn24"
        Me.SMJDCtxtDataGridViewTextBoxColumn24.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn22
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn22, "SMJCBtxtDataGridViewTextBoxColumn22")
        Me.SMJCBtxtDataGridViewTextBoxColumn22.Name = "SMJCBtxtDataGridViewTextBoxColumn22"
        Me.SMJCBtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn22
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn22, "SMJCPtxtDataGridViewTextBoxColumn22")
        Me.SMJCPtxtDataGridViewTextBoxColumn22.Name = "SMJCPtxtDataGridViewTextBoxColumn22"
        Me.SMJCPtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn22
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn22, "SMNDCtxtDataGridViewTextBoxColumn22")
        Me.SMNDCtxtDataGridViewTextBoxColumn22.Name = "SMNDCtxtDataGridViewTextBoxColumn22"
        Me.SMNDCtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn22
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn22, "SMNCBtxtDataGridViewTextBoxColumn22")
        Me.SMNCBtxtDataGridViewTextBoxColumn22.Name = "SMNCBtxtDataGridViewTextBoxColumn22"
        Me.SMNCBtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn22
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn22.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn22, "SMNCPtxtDataGridViewTextBoxColumn22")
        Me.SMNCPtxtDataGridViewTextBoxColumn22.Name = "SMNCPtxtDataGridViewTextBoxColumn22"
        Me.SMNCPtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn22
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn22.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn22, "SINSDCtxtDataGridViewTextBoxColumn22")
        Me.SINSDCtxtDataGridViewTextBoxColumn22.Name = "SINSDCtxtDataGridViewTextBoxColumn22"
        Me.SINSDCtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn23
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn23.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn23, "SINSSOLOtxtDataGridViewTextBoxColumn23")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn23.Name = "SINSSOLOtxtDataGridViewTextBoxColumn23"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn22
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn22.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn22, "SSIMUtxtDataGridViewTextBoxColumn22")
        Me.SSIMUtxtDataGridViewTextBoxColumn22.Name = "SSIMUtxtDataGridViewTextBoxColumn22"
        Me.SSIMUtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn22
        '
        Me.SITTtxtDataGridViewTextBoxColumn22.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn22, "SITTtxtDataGridViewTextBoxColumn22")
        Me.SITTtxtDataGridViewTextBoxColumn22.Name = "SITTtxtDataGridViewTextBoxColumn22"
        Me.SITTtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn23
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn23.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn23, "SATTERROtxtDataGridViewTextBoxColumn23")
        Me.SATTERROtxtDataGridViewTextBoxColumn23.Name = "SATTERROtxtDataGridViewTextBoxColumn23"
        Me.SATTERROtxtDataGridViewTextBoxColumn23.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn22
        '
        Me.SIFRtxtDataGridViewTextBoxColumn22.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn22, "SIFRtxtDataGridViewTextBoxColumn22")
        Me.SIFRtxtDataGridViewTextBoxColumn22.Name = "SIFRtxtDataGridViewTextBoxColumn22"
        Me.SIFRtxtDataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridView42
        '
        Me.DataGridView42.AllowUserToAddRows = False
        Me.DataGridView42.AllowUserToDeleteRows = False
        Me.DataGridView42.AllowUserToResizeColumns = False
        Me.DataGridView42.AllowUserToResizeRows = False
        Me.DataGridView42.AutoGenerateColumns = False
        Me.DataGridView42.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView42.CausesValidation = False
        Me.DataGridView42.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView42.ColumnHeadersVisible = False
        Me.DataGridView42.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SIFRtxt, Me.SEQJtxtDataGridViewTextBoxColumn11, Me.SEQNtxtDataGridViewTextBoxColumn11, Me.SJDCtxtDataGridViewTextBoxColumn12, Me.SJSOLOtxtDataGridViewTextBoxColumn11, Me.SNDCtxtDataGridViewTextBoxColumn11, Me.SNSOLOtxtDataGridViewTextBoxColumn12, Me.SMJDCtxtDataGridViewTextBoxColumn12, Me.SMJCBtxtDataGridViewTextBoxColumn11, Me.SMJCPtxtDataGridViewTextBoxColumn11, Me.SMNDCtxtDataGridViewTextBoxColumn11, Me.SMNCBtxtDataGridViewTextBoxColumn11, Me.SMNCPtxtDataGridViewTextBoxColumn11, Me.SINSDCtxtDataGridViewTextBoxColumn11, Me.SINSSOLOtxtDataGridViewTextBoxColumn12, Me.SSIMUtxtDataGridViewTextBoxColumn11, Me.SITTtxtDataGridViewTextBoxColumn4, Me.SATTERROtxtDataGridViewTextBoxColumn11, Me.SIFRtxtDataGridViewTextBoxColumn11})
        Me.DataGridView42.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView42.DefaultCellStyle = DataGridViewCellStyle57
        resources.ApplyResources(Me.DataGridView42, "DataGridView42")
        Me.DataGridView42.Name = "DataGridView42"
        Me.DataGridView42.ReadOnly = True
        Me.DataGridView42.RowHeadersVisible = False
        Me.DataGridView42.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView42.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView42.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SIFRtxt
        '
        Me.SIFRtxt.DataPropertyName = "SIFRtxt"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SIFRtxt.DefaultCellStyle = DataGridViewCellStyle52
        resources.ApplyResources(Me.SIFRtxt, "SIFRtxt")
        Me.SIFRtxt.Name = "SIFRtxt"
        Me.SIFRtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn11
        '
        Me.SEQJtxtDataGridViewTextBoxColumn11.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn11, "SEQJtxtDataGridViewTextBoxColumn11")
        Me.SEQJtxtDataGridViewTextBoxColumn11.Name = "SEQJtxtDataGridViewTextBoxColumn11"
        Me.SEQJtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn11
        '
        Me.SEQNtxtDataGridViewTextBoxColumn11.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn11, "SEQNtxtDataGridViewTextBoxColumn11")
        Me.SEQNtxtDataGridViewTextBoxColumn11.Name = "SEQNtxtDataGridViewTextBoxColumn11"
        Me.SEQNtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn12
        '
        Me.SJDCtxtDataGridViewTextBoxColumn12.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn12, "SJDCtxtDataGridViewTextBoxColumn12")
        Me.SJDCtxtDataGridViewTextBoxColumn12.Name = "SJDCtxtDataGridViewTextBoxColumn12"
        Me.SJDCtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn11
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn11.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn11, "SJSOLOtxtDataGridViewTextBoxColumn11")
        Me.SJSOLOtxtDataGridViewTextBoxColumn11.Name = "SJSOLOtxtDataGridViewTextBoxColumn11"
        Me.SJSOLOtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn11
        '
        Me.SNDCtxtDataGridViewTextBoxColumn11.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn11, "SNDCtxtDataGridViewTextBoxColumn11")
        Me.SNDCtxtDataGridViewTextBoxColumn11.Name = "SNDCtxtDataGridViewTextBoxColumn11"
        Me.SNDCtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn12
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn12.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn12, "SNSOLOtxtDataGridViewTextBoxColumn12")
        Me.SNSOLOtxtDataGridViewTextBoxColumn12.Name = "SNSOLOtxtDataGridViewTextBoxColumn12"
        Me.SNSOLOtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn12
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn12.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn12, "SMJDCtxtDataGridViewTextBoxColumn12")
        Me.SMJDCtxtDataGridViewTextBoxColumn12.Name = "SMJDCtxtDataGridViewTextBoxColumn12"
        Me.SMJDCtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn11
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn11, "SMJCBtxtDataGridViewTextBoxColumn11")
        Me.SMJCBtxtDataGridViewTextBoxColumn11.Name = "SMJCBtxtDataGridViewTextBoxColumn11"
        Me.SMJCBtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn11
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn11, "SMJCPtxtDataGridViewTextBoxColumn11")
        Me.SMJCPtxtDataGridViewTextBoxColumn11.Name = "SMJCPtxtDataGridViewTextBoxColumn11"
        Me.SMJCPtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn11
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn11, "SMNDCtxtDataGridViewTextBoxColumn11")
        Me.SMNDCtxtDataGridViewTextBoxColumn11.Name = "SMNDCtxtDataGridViewTextBoxColumn11"
        Me.SMNDCtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn11
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn11, "SMNCBtxtDataGridViewTextBoxColumn11")
        Me.SMNCBtxtDataGridViewTextBoxColumn11.Name = "SMNCBtxtDataGridViewTextBoxColumn11"
        Me.SMNCBtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn11
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn11.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn11, "SMNCPtxtDataGridViewTextBoxColumn11")
        Me.SMNCPtxtDataGridViewTextBoxColumn11.Name = "SMNCPtxtDataGridViewTextBoxColumn11"
        Me.SMNCPtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn11
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn11.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn11, "SINSDCtxtDataGridViewTextBoxColumn11")
        Me.SINSDCtxtDataGridViewTextBoxColumn11.Name = "SINSDCtxtDataGridViewTextBoxColumn11"
        Me.SINSDCtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn12
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn12.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn12, "SINSSOLOtxtDataGridViewTextBoxColumn12")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn12.Name = "SINSSOLOtxtDataGridViewTextBoxColumn12"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn12.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn11
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn11.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn11, "SSIMUtxtDataGridViewTextBoxColumn11")
        Me.SSIMUtxtDataGridViewTextBoxColumn11.Name = "SSIMUtxtDataGridViewTextBoxColumn11"
        Me.SSIMUtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn4
        '
        Me.SITTtxtDataGridViewTextBoxColumn4.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn4, "SITTtxtDataGridViewTextBoxColumn4")
        Me.SITTtxtDataGridViewTextBoxColumn4.Name = "SITTtxtDataGridViewTextBoxColumn4"
        Me.SITTtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn11
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn11.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn11, "SATTERROtxtDataGridViewTextBoxColumn11")
        Me.SATTERROtxtDataGridViewTextBoxColumn11.Name = "SATTERROtxtDataGridViewTextBoxColumn11"
        Me.SATTERROtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn11
        '
        Me.SIFRtxtDataGridViewTextBoxColumn11.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn11, "SIFRtxtDataGridViewTextBoxColumn11")
        Me.SIFRtxtDataGridViewTextBoxColumn11.Name = "SIFRtxtDataGridViewTextBoxColumn11"
        Me.SIFRtxtDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'TotalreportBindingSource
        '
        Me.TotalreportBindingSource.DataMember = "Totalreport"
        Me.TotalreportBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'DataGridView41
        '
        Me.DataGridView41.AllowUserToAddRows = False
        Me.DataGridView41.AllowUserToDeleteRows = False
        Me.DataGridView41.AllowUserToResizeColumns = False
        Me.DataGridView41.AllowUserToResizeRows = False
        Me.DataGridView41.AutoGenerateColumns = False
        Me.DataGridView41.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView41.CausesValidation = False
        Me.DataGridView41.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView41.ColumnHeadersVisible = False
        Me.DataGridView41.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SSIMUtxt, Me.SEQJtxtDataGridViewTextBoxColumn4, Me.SEQNtxtDataGridViewTextBoxColumn4, Me.SJDCtxtDataGridViewTextBoxColumn5, Me.SJSOLOtxtDataGridViewTextBoxColumn4, Me.SNDCtxtDataGridViewTextBoxColumn4, Me.SNSOLOtxtDataGridViewTextBoxColumn5, Me.SMJDCtxtDataGridViewTextBoxColumn5, Me.SMJCBtxtDataGridViewTextBoxColumn4, Me.SMJCPtxtDataGridViewTextBoxColumn4, Me.SMNDCtxtDataGridViewTextBoxColumn4, Me.SMNCBtxtDataGridViewTextBoxColumn4, Me.SMNCPtxtDataGridViewTextBoxColumn4, Me.SINSDCtxtDataGridViewTextBoxColumn4, Me.SINSSOLOtxtDataGridViewTextBoxColumn5, Me.SSIMUtxtDataGridViewTextBoxColumn4, Me.SITTtxtDataGridViewTextBoxColumn5, Me.SATTERROtxtDataGridViewTextBoxColumn4, Me.SIFRtxtDataGridViewTextBoxColumn4})
        Me.DataGridView41.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle58.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView41.DefaultCellStyle = DataGridViewCellStyle58
        resources.ApplyResources(Me.DataGridView41, "DataGridView41")
        Me.DataGridView41.Name = "DataGridView41"
        Me.DataGridView41.ReadOnly = True
        Me.DataGridView41.RowHeadersVisible = False
        Me.DataGridView41.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView41.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView41.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SSIMUtxt
        '
        Me.SSIMUtxt.DataPropertyName = "SSIMUtxt"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SSIMUtxt.DefaultCellStyle = DataGridViewCellStyle53
        resources.ApplyResources(Me.SSIMUtxt, "SSIMUtxt")
        Me.SSIMUtxt.Name = "SSIMUtxt"
        Me.SSIMUtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn4
        '
        Me.SEQJtxtDataGridViewTextBoxColumn4.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn4, "SEQJtxtDataGridViewTextBoxColumn4")
        Me.SEQJtxtDataGridViewTextBoxColumn4.Name = "SEQJtxtDataGridViewTextBoxColumn4"
        Me.SEQJtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn4
        '
        Me.SEQNtxtDataGridViewTextBoxColumn4.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn4, "SEQNtxtDataGridViewTextBoxColumn4")
        Me.SEQNtxtDataGridViewTextBoxColumn4.Name = "SEQNtxtDataGridViewTextBoxColumn4"
        Me.SEQNtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn5
        '
        Me.SJDCtxtDataGridViewTextBoxColumn5.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn5, "SJDCtxtDataGridViewTextBoxColumn5")
        Me.SJDCtxtDataGridViewTextBoxColumn5.Name = "SJDCtxtDataGridViewTextBoxColumn5"
        Me.SJDCtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn4
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn4.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn4, "SJSOLOtxtDataGridViewTextBoxColumn4")
        Me.SJSOLOtxtDataGridViewTextBoxColumn4.Name = "SJSOLOtxtDataGridViewTextBoxColumn4"
        Me.SJSOLOtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn4
        '
        Me.SNDCtxtDataGridViewTextBoxColumn4.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn4, "SNDCtxtDataGridViewTextBoxColumn4")
        Me.SNDCtxtDataGridViewTextBoxColumn4.Name = "SNDCtxtDataGridViewTextBoxColumn4"
        Me.SNDCtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn5
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn5.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn5, "SNSOLOtxtDataGridViewTextBoxColumn5")
        Me.SNSOLOtxtDataGridViewTextBoxColumn5.Name = "SNSOLOtxtDataGridViewTextBoxColumn5"
        Me.SNSOLOtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn5
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn5, "SMJDCtxtDataGridViewTextBoxColumn5")
        Me.SMJDCtxtDataGridViewTextBoxColumn5.Name = "SMJDCtxtDataGridViewTextBoxColumn5"
        Me.SMJDCtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn4
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn4, "SMJCBtxtDataGridViewTextBoxColumn4")
        Me.SMJCBtxtDataGridViewTextBoxColumn4.Name = "SMJCBtxtDataGridViewTextBoxColumn4"
        Me.SMJCBtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn4
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn4, "SMJCPtxtDataGridViewTextBoxColumn4")
        Me.SMJCPtxtDataGridViewTextBoxColumn4.Name = "SMJCPtxtDataGridViewTextBoxColumn4"
        Me.SMJCPtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn4
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn4, "SMNDCtxtDataGridViewTextBoxColumn4")
        Me.SMNDCtxtDataGridViewTextBoxColumn4.Name = "SMNDCtxtDataGridViewTextBoxColumn4"
        Me.SMNDCtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn4
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn4, "SMNCBtxtDataGridViewTextBoxColumn4")
        Me.SMNCBtxtDataGridViewTextBoxColumn4.Name = "SMNCBtxtDataGridViewTextBoxColumn4"
        Me.SMNCBtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn4
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn4, "SMNCPtxtDataGridViewTextBoxColumn4")
        Me.SMNCPtxtDataGridViewTextBoxColumn4.Name = "SMNCPtxtDataGridViewTextBoxColumn4"
        Me.SMNCPtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn4
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn4.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn4, "SINSDCtxtDataGridViewTextBoxColumn4")
        Me.SINSDCtxtDataGridViewTextBoxColumn4.Name = "SINSDCtxtDataGridViewTextBoxColumn4"
        Me.SINSDCtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn5
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn5.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn5, "SINSSOLOtxtDataGridViewTextBoxColumn5")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn5.Name = "SINSSOLOtxtDataGridViewTextBoxColumn5"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn4
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn4.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn4, "SSIMUtxtDataGridViewTextBoxColumn4")
        Me.SSIMUtxtDataGridViewTextBoxColumn4.Name = "SSIMUtxtDataGridViewTextBoxColumn4"
        Me.SSIMUtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn5
        '
        Me.SITTtxtDataGridViewTextBoxColumn5.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn5, "SITTtxtDataGridViewTextBoxColumn5")
        Me.SITTtxtDataGridViewTextBoxColumn5.Name = "SITTtxtDataGridViewTextBoxColumn5"
        Me.SITTtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn4
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn4.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn4, "SATTERROtxtDataGridViewTextBoxColumn4")
        Me.SATTERROtxtDataGridViewTextBoxColumn4.Name = "SATTERROtxtDataGridViewTextBoxColumn4"
        Me.SATTERROtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn4
        '
        Me.SIFRtxtDataGridViewTextBoxColumn4.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn4, "SIFRtxtDataGridViewTextBoxColumn4")
        Me.SIFRtxtDataGridViewTextBoxColumn4.Name = "SIFRtxtDataGridViewTextBoxColumn4"
        Me.SIFRtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridView40
        '
        Me.DataGridView40.AllowUserToAddRows = False
        Me.DataGridView40.AllowUserToDeleteRows = False
        Me.DataGridView40.AllowUserToResizeColumns = False
        Me.DataGridView40.AllowUserToResizeRows = False
        Me.DataGridView40.AutoGenerateColumns = False
        Me.DataGridView40.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView40.CausesValidation = False
        Me.DataGridView40.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView40.ColumnHeadersVisible = False
        Me.DataGridView40.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SINSSOLOtxtDataGridViewTextBoxColumn4})
        Me.DataGridView40.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView40.DefaultCellStyle = DataGridViewCellStyle54
        resources.ApplyResources(Me.DataGridView40, "DataGridView40")
        Me.DataGridView40.Name = "DataGridView40"
        Me.DataGridView40.ReadOnly = True
        Me.DataGridView40.RowHeadersVisible = False
        Me.DataGridView40.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView40.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView40.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn4
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn4.DataPropertyName = "SINSSOLOtxt"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SINSSOLOtxtDataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle59
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn4, "SINSSOLOtxtDataGridViewTextBoxColumn4")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn4.Name = "SINSSOLOtxtDataGridViewTextBoxColumn4"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridView39
        '
        Me.DataGridView39.AllowUserToAddRows = False
        Me.DataGridView39.AllowUserToDeleteRows = False
        Me.DataGridView39.AllowUserToResizeColumns = False
        Me.DataGridView39.AllowUserToResizeRows = False
        Me.DataGridView39.AutoGenerateColumns = False
        Me.DataGridView39.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView39.CausesValidation = False
        Me.DataGridView39.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView39.ColumnHeadersVisible = False
        Me.DataGridView39.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SINSDCtxt, Me.SEQJtxtDataGridViewTextBoxColumn5, Me.SEQNtxtDataGridViewTextBoxColumn5, Me.SJDCtxtDataGridViewTextBoxColumn6, Me.SJSOLOtxtDataGridViewTextBoxColumn5, Me.SNDCtxtDataGridViewTextBoxColumn5, Me.SNSOLOtxtDataGridViewTextBoxColumn6, Me.SMJDCtxtDataGridViewTextBoxColumn6, Me.SMJCBtxtDataGridViewTextBoxColumn5, Me.SMJCPtxtDataGridViewTextBoxColumn5, Me.SMNDCtxtDataGridViewTextBoxColumn5, Me.SMNCBtxtDataGridViewTextBoxColumn5, Me.SMNCPtxtDataGridViewTextBoxColumn5, Me.SINSDCtxtDataGridViewTextBoxColumn5, Me.SINSSOLOtxtDataGridViewTextBoxColumn6, Me.SSIMUtxtDataGridViewTextBoxColumn5, Me.SITTtxtDataGridViewTextBoxColumn6, Me.SATTERROtxtDataGridViewTextBoxColumn5, Me.SIFRtxtDataGridViewTextBoxColumn5})
        Me.DataGridView39.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView39.DefaultCellStyle = DataGridViewCellStyle43
        resources.ApplyResources(Me.DataGridView39, "DataGridView39")
        Me.DataGridView39.Name = "DataGridView39"
        Me.DataGridView39.ReadOnly = True
        Me.DataGridView39.RowHeadersVisible = False
        Me.DataGridView39.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView39.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView39.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SINSDCtxt
        '
        Me.SINSDCtxt.DataPropertyName = "SINSDCtxt"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SINSDCtxt.DefaultCellStyle = DataGridViewCellStyle44
        resources.ApplyResources(Me.SINSDCtxt, "SINSDCtxt")
        Me.SINSDCtxt.Name = "SINSDCtxt"
        Me.SINSDCtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn5
        '
        Me.SEQJtxtDataGridViewTextBoxColumn5.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn5, "SEQJtxtDataGridViewTextBoxColumn5")
        Me.SEQJtxtDataGridViewTextBoxColumn5.Name = "SEQJtxtDataGridViewTextBoxColumn5"
        Me.SEQJtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn5
        '
        Me.SEQNtxtDataGridViewTextBoxColumn5.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn5, "SEQNtxtDataGridViewTextBoxColumn5")
        Me.SEQNtxtDataGridViewTextBoxColumn5.Name = "SEQNtxtDataGridViewTextBoxColumn5"
        Me.SEQNtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn6
        '
        Me.SJDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn6, "SJDCtxtDataGridViewTextBoxColumn6")
        Me.SJDCtxtDataGridViewTextBoxColumn6.Name = "SJDCtxtDataGridViewTextBoxColumn6"
        Me.SJDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn5
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn5.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn5, "SJSOLOtxtDataGridViewTextBoxColumn5")
        Me.SJSOLOtxtDataGridViewTextBoxColumn5.Name = "SJSOLOtxtDataGridViewTextBoxColumn5"
        Me.SJSOLOtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn5
        '
        Me.SNDCtxtDataGridViewTextBoxColumn5.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn5, "SNDCtxtDataGridViewTextBoxColumn5")
        Me.SNDCtxtDataGridViewTextBoxColumn5.Name = "SNDCtxtDataGridViewTextBoxColumn5"
        Me.SNDCtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn6
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn6.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn6, "SNSOLOtxtDataGridViewTextBoxColumn6")
        Me.SNSOLOtxtDataGridViewTextBoxColumn6.Name = "SNSOLOtxtDataGridViewTextBoxColumn6"
        Me.SNSOLOtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn6
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn6, "SMJDCtxtDataGridViewTextBoxColumn6")
        Me.SMJDCtxtDataGridViewTextBoxColumn6.Name = "SMJDCtxtDataGridViewTextBoxColumn6"
        Me.SMJDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn5
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn5, "SMJCBtxtDataGridViewTextBoxColumn5")
        Me.SMJCBtxtDataGridViewTextBoxColumn5.Name = "SMJCBtxtDataGridViewTextBoxColumn5"
        Me.SMJCBtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn5
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn5, "SMJCPtxtDataGridViewTextBoxColumn5")
        Me.SMJCPtxtDataGridViewTextBoxColumn5.Name = "SMJCPtxtDataGridViewTextBoxColumn5"
        Me.SMJCPtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn5
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn5, "SMNDCtxtDataGridViewTextBoxColumn5")
        Me.SMNDCtxtDataGridViewTextBoxColumn5.Name = "SMNDCtxtDataGridViewTextBoxColumn5"
        Me.SMNDCtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn5
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn5, "SMNCBtxtDataGridViewTextBoxColumn5")
        Me.SMNCBtxtDataGridViewTextBoxColumn5.Name = "SMNCBtxtDataGridViewTextBoxColumn5"
        Me.SMNCBtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn5
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn5.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn5, "SMNCPtxtDataGridViewTextBoxColumn5")
        Me.SMNCPtxtDataGridViewTextBoxColumn5.Name = "SMNCPtxtDataGridViewTextBoxColumn5"
        Me.SMNCPtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn5
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn5.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn5, "SINSDCtxtDataGridViewTextBoxColumn5")
        Me.SINSDCtxtDataGridViewTextBoxColumn5.Name = "SINSDCtxtDataGridViewTextBoxColumn5"
        Me.SINSDCtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn6
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn6.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn6, "SINSSOLOtxtDataGridViewTextBoxColumn6")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn6.Name = "SINSSOLOtxtDataGridViewTextBoxColumn6"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn5
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn5.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn5, "SSIMUtxtDataGridViewTextBoxColumn5")
        Me.SSIMUtxtDataGridViewTextBoxColumn5.Name = "SSIMUtxtDataGridViewTextBoxColumn5"
        Me.SSIMUtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn6
        '
        Me.SITTtxtDataGridViewTextBoxColumn6.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn6, "SITTtxtDataGridViewTextBoxColumn6")
        Me.SITTtxtDataGridViewTextBoxColumn6.Name = "SITTtxtDataGridViewTextBoxColumn6"
        Me.SITTtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn5
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn5.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn5, "SATTERROtxtDataGridViewTextBoxColumn5")
        Me.SATTERROtxtDataGridViewTextBoxColumn5.Name = "SATTERROtxtDataGridViewTextBoxColumn5"
        Me.SATTERROtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn5
        '
        Me.SIFRtxtDataGridViewTextBoxColumn5.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn5, "SIFRtxtDataGridViewTextBoxColumn5")
        Me.SIFRtxtDataGridViewTextBoxColumn5.Name = "SIFRtxtDataGridViewTextBoxColumn5"
        Me.SIFRtxtDataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridView38
        '
        Me.DataGridView38.AllowUserToAddRows = False
        Me.DataGridView38.AllowUserToDeleteRows = False
        Me.DataGridView38.AllowUserToResizeColumns = False
        Me.DataGridView38.AllowUserToResizeRows = False
        Me.DataGridView38.AutoGenerateColumns = False
        Me.DataGridView38.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView38.CausesValidation = False
        Me.DataGridView38.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView38.ColumnHeadersVisible = False
        Me.DataGridView38.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SMNCPtxt, Me.SEQJtxtDataGridViewTextBoxColumn6, Me.SEQNtxtDataGridViewTextBoxColumn6, Me.SJDCtxtDataGridViewTextBoxColumn7, Me.SJSOLOtxtDataGridViewTextBoxColumn6, Me.SNDCtxtDataGridViewTextBoxColumn6, Me.SNSOLOtxtDataGridViewTextBoxColumn7, Me.SMJDCtxtDataGridViewTextBoxColumn7, Me.SMJCBtxtDataGridViewTextBoxColumn6, Me.SMJCPtxtDataGridViewTextBoxColumn6, Me.SMNDCtxtDataGridViewTextBoxColumn6, Me.SMNCBtxtDataGridViewTextBoxColumn6, Me.SMNCPtxtDataGridViewTextBoxColumn6, Me.SINSDCtxtDataGridViewTextBoxColumn6, Me.SINSSOLOtxtDataGridViewTextBoxColumn7, Me.SSIMUtxtDataGridViewTextBoxColumn6, Me.SITTtxtDataGridViewTextBoxColumn7, Me.SATTERROtxtDataGridViewTextBoxColumn6, Me.SIFRtxtDataGridViewTextBoxColumn6})
        Me.DataGridView38.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView38.DefaultCellStyle = DataGridViewCellStyle55
        resources.ApplyResources(Me.DataGridView38, "DataGridView38")
        Me.DataGridView38.Name = "DataGridView38"
        Me.DataGridView38.ReadOnly = True
        Me.DataGridView38.RowHeadersVisible = False
        Me.DataGridView38.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.DataGridView38.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView38.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SMNCPtxt
        '
        Me.SMNCPtxt.DataPropertyName = "SMNCPtxt"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SMNCPtxt.DefaultCellStyle = DataGridViewCellStyle60
        resources.ApplyResources(Me.SMNCPtxt, "SMNCPtxt")
        Me.SMNCPtxt.Name = "SMNCPtxt"
        Me.SMNCPtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn6
        '
        Me.SEQJtxtDataGridViewTextBoxColumn6.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn6, "SEQJtxtDataGridViewTextBoxColumn6")
        Me.SEQJtxtDataGridViewTextBoxColumn6.Name = "SEQJtxtDataGridViewTextBoxColumn6"
        Me.SEQJtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn6
        '
        Me.SEQNtxtDataGridViewTextBoxColumn6.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn6, "SEQNtxtDataGridViewTextBoxColumn6")
        Me.SEQNtxtDataGridViewTextBoxColumn6.Name = "SEQNtxtDataGridViewTextBoxColumn6"
        Me.SEQNtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn7
        '
        Me.SJDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn7, "SJDCtxtDataGridViewTextBoxColumn7")
        Me.SJDCtxtDataGridViewTextBoxColumn7.Name = "SJDCtxtDataGridViewTextBoxColumn7"
        Me.SJDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn6
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn6.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn6, "SJSOLOtxtDataGridViewTextBoxColumn6")
        Me.SJSOLOtxtDataGridViewTextBoxColumn6.Name = "SJSOLOtxtDataGridViewTextBoxColumn6"
        Me.SJSOLOtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn6
        '
        Me.SNDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn6, "SNDCtxtDataGridViewTextBoxColumn6")
        Me.SNDCtxtDataGridViewTextBoxColumn6.Name = "SNDCtxtDataGridViewTextBoxColumn6"
        Me.SNDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn7
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn7.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn7, "SNSOLOtxtDataGridViewTextBoxColumn7")
        Me.SNSOLOtxtDataGridViewTextBoxColumn7.Name = "SNSOLOtxtDataGridViewTextBoxColumn7"
        Me.SNSOLOtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn7
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn7.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn7, "SMJDCtxtDataGridViewTextBoxColumn7")
        Me.SMJDCtxtDataGridViewTextBoxColumn7.Name = "SMJDCtxtDataGridViewTextBoxColumn7"
        Me.SMJDCtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn6
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn6, "SMJCBtxtDataGridViewTextBoxColumn6")
        Me.SMJCBtxtDataGridViewTextBoxColumn6.Name = "SMJCBtxtDataGridViewTextBoxColumn6"
        Me.SMJCBtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn6
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn6, "SMJCPtxtDataGridViewTextBoxColumn6")
        Me.SMJCPtxtDataGridViewTextBoxColumn6.Name = "SMJCPtxtDataGridViewTextBoxColumn6"
        Me.SMJCPtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn6
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn6, "SMNDCtxtDataGridViewTextBoxColumn6")
        Me.SMNDCtxtDataGridViewTextBoxColumn6.Name = "SMNDCtxtDataGridViewTextBoxColumn6"
        Me.SMNDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn6
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn6, "SMNCBtxtDataGridViewTextBoxColumn6")
        Me.SMNCBtxtDataGridViewTextBoxColumn6.Name = "SMNCBtxtDataGridViewTextBoxColumn6"
        Me.SMNCBtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn6
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn6.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn6, "SMNCPtxtDataGridViewTextBoxColumn6")
        Me.SMNCPtxtDataGridViewTextBoxColumn6.Name = "SMNCPtxtDataGridViewTextBoxColumn6"
        Me.SMNCPtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn6
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn6.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn6, "SINSDCtxtDataGridViewTextBoxColumn6")
        Me.SINSDCtxtDataGridViewTextBoxColumn6.Name = "SINSDCtxtDataGridViewTextBoxColumn6"
        Me.SINSDCtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn7
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn7.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn7, "SINSSOLOtxtDataGridViewTextBoxColumn7")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn7.Name = "SINSSOLOtxtDataGridViewTextBoxColumn7"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn6
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn6.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn6, "SSIMUtxtDataGridViewTextBoxColumn6")
        Me.SSIMUtxtDataGridViewTextBoxColumn6.Name = "SSIMUtxtDataGridViewTextBoxColumn6"
        Me.SSIMUtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn7
        '
        Me.SITTtxtDataGridViewTextBoxColumn7.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn7, "SITTtxtDataGridViewTextBoxColumn7")
        Me.SITTtxtDataGridViewTextBoxColumn7.Name = "SITTtxtDataGridViewTextBoxColumn7"
        Me.SITTtxtDataGridViewTextBoxColumn7.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn6
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn6.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn6, "SATTERROtxtDataGridViewTextBoxColumn6")
        Me.SATTERROtxtDataGridViewTextBoxColumn6.Name = "SATTERROtxtDataGridViewTextBoxColumn6"
        Me.SATTERROtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn6
        '
        Me.SIFRtxtDataGridViewTextBoxColumn6.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn6, "SIFRtxtDataGridViewTextBoxColumn6")
        Me.SIFRtxtDataGridViewTextBoxColumn6.Name = "SIFRtxtDataGridViewTextBoxColumn6"
        Me.SIFRtxtDataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridView37
        '
        Me.DataGridView37.AllowUserToAddRows = False
        Me.DataGridView37.AllowUserToDeleteRows = False
        Me.DataGridView37.AllowUserToResizeColumns = False
        Me.DataGridView37.AllowUserToResizeRows = False
        Me.DataGridView37.AutoGenerateColumns = False
    End Sub

End Class
