Partial Class cdv
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SINSDCtxtDataGridViewTextBoxColumn12.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn12, "SINSDCtxtDataGridViewTextBoxColumn12")
        Me.SINSDCtxtDataGridViewTextBoxColumn12.Name = "SINSDCtxtDataGridViewTextBoxColumn12"
        Me.SINSDCtxtDataGridViewTextBoxColumn12.ReadOnly = True
        Me.SINSSOLOtxtDataGridViewTextBoxColumn13.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn13, "SINSSOLOtxtDataGridViewTextBoxColumn13")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn13.Name = "SINSSOLOtxtDataGridViewTextBoxColumn13"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SSIMUtxtDataGridViewTextBoxColumn12.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn12, "SSIMUtxtDataGridViewTextBoxColumn12")
        Me.SSIMUtxtDataGridViewTextBoxColumn12.Name = "SSIMUtxtDataGridViewTextBoxColumn12"
        Me.SSIMUtxtDataGridViewTextBoxColumn12.ReadOnly = True
        Me.SITTtxtDataGridViewTextBoxColumn12.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn12, "SITTtxtDataGridViewTextBoxColumn12")
        Me.SITTtxtDataGridViewTextBoxColumn12.Name = "SITTtxtDataGridViewTextBoxColumn12"
        Me.SITTtxtDataGridViewTextBoxColumn12.ReadOnly = True
        Me.SATTERROtxtDataGridViewTextBoxColumn14.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn14, "SATTERROtxtDataGridViewTextBoxColumn14")
        Me.SATTERROtxtDataGridViewTextBoxColumn14.Name = "SATTERROtxtDataGridViewTextBoxColumn14"
        Me.SATTERROtxtDataGridViewTextBoxColumn14.ReadOnly = True
        Me.SIFRtxtDataGridViewTextBoxColumn12.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn12, "SIFRtxtDataGridViewTextBoxColumn12")
        Me.SIFRtxtDataGridViewTextBoxColumn12.Name = "SIFRtxtDataGridViewTextBoxColumn12"
        Me.SIFRtxtDataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridView43.AllowUserToAddRows = False
        Me.DataGridView43.AllowUserToDeleteRows = False
        Me.DataGridView43.AutoGenerateColumns = False
        Me.DataGridView43.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView43.CausesValidation = False
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView43.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView43.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView43.ColumnHeadersVisible = False
        Me.DataGridView43.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42})
        Me.DataGridView43.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView43.DefaultCellStyle = DataGridViewCellStyle45
        resources.ApplyResources(Me.DataGridView43, "DataGridView43")
        Me.DataGridView43.Name = "DataGridView43"
        Me.DataGridView43.ReadOnly = True
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView43.RowHeadersDefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridView43.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView43, 2)
        Me.DataGridView43.RowTemplate.Height = 44
        Me.DataGridView43.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "SEQNtxt"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn42.DefaultCellStyle = DataGridViewCellStyle41
        resources.ApplyResources(Me.DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridView24.AllowUserToAddRows = False
        Me.DataGridView24.AllowUserToDeleteRows = False
        Me.DataGridView24.AutoGenerateColumns = False
        Me.DataGridView24.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView24.CausesValidation = False
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView24.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView24.ColumnHeadersVisible = False
        Me.DataGridView24.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.SEQJtxtDataGridViewTextBoxColumn13, Me.SEQNtxtDataGridViewTextBoxColumn13, Me.SJDCtxtDataGridViewTextBoxColumn14, Me.SJSOLOtxtDataGridViewTextBoxColumn13, Me.SNDCtxtDataGridViewTextBoxColumn13, Me.SNSOLOtxtDataGridViewTextBoxColumn14, Me.SMJDCtxtDataGridViewTextBoxColumn14, Me.SMJCBtxtDataGridViewTextBoxColumn13, Me.SMJCPtxtDataGridViewTextBoxColumn13, Me.SMNDCtxtDataGridViewTextBoxColumn13, Me.SMNCBtxtDataGridViewTextBoxColumn13, Me.SMNCPtxtDataGridViewTextBoxColumn13, Me.SINSDCtxtDataGridViewTextBoxColumn13, Me.SINSSOLOtxtDataGridViewTextBoxColumn14, Me.SSIMUtxtDataGridViewTextBoxColumn13, Me.SITTtxtDataGridViewTextBoxColumn13, Me.SATTERROtxtDataGridViewTextBoxColumn13, Me.SIFRtxtDataGridViewTextBoxColumn13})
        Me.DataGridView24.DataSource = Me.TotalcdvBindingSource
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView24.DefaultCellStyle = DataGridViewCellStyle36
        resources.ApplyResources(Me.DataGridView24, "DataGridView24")
        Me.DataGridView24.Name = "DataGridView24"
        Me.DataGridView24.ReadOnly = True
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView24.RowHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView24.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.DataGridView24, 2)
        Me.DataGridView24.RowTemplate.Height = 44
        Me.DataGridView24.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SEQJtxt"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle38
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.SEQJtxtDataGridViewTextBoxColumn13.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn13, "SEQJtxtDataGridViewTextBoxColumn13")
        Me.SEQJtxtDataGridViewTextBoxColumn13.Name = "SEQJtxtDataGridViewTextBoxColumn13"
        Me.SEQJtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SEQNtxtDataGridViewTextBoxColumn13.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn13, "SEQNtxtDataGridViewTextBoxColumn13")
        Me.SEQNtxtDataGridViewTextBoxColumn13.Name = "SEQNtxtDataGridViewTextBoxColumn13"
        Me.SEQNtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SJDCtxtDataGridViewTextBoxColumn14.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn14, "SJDCtxtDataGridViewTextBoxColumn14")
        Me.SJDCtxtDataGridViewTextBoxColumn14.Name = "SJDCtxtDataGridViewTextBoxColumn14"
        Me.SJDCtxtDataGridViewTextBoxColumn14.ReadOnly = True
        Me.SJSOLOtxtDataGridViewTextBoxColumn13.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn13, "SJSOLOtxtDataGridViewTextBoxColumn13")
        Me.SJSOLOtxtDataGridViewTextBoxColumn13.Name = "SJSOLOtxtDataGridViewTextBoxColumn13"
        Me.SJSOLOtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SNDCtxtDataGridViewTextBoxColumn13.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn13, "SNDCtxtDataGridViewTextBoxColumn13")
        Me.SNDCtxtDataGridViewTextBoxColumn13.Name = "SNDCtxtDataGridViewTextBoxColumn13"
        Me.SNDCtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SNSOLOtxtDataGridViewTextBoxColumn14.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn14, "SNSOLOtxtDataGridViewTextBoxColumn14")
        Me.SNSOLOtxtDataGridViewTextBoxColumn14.Name = "SNSOLOtxtDataGridViewTextBoxColumn14"
        Me.SNSOLOtxtDataGridViewTextBoxColumn14.ReadOnly = True
        Me.SMJDCtxtDataGridViewTextBoxColumn14.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn14, "SMJDCtxtDataGridViewTextBoxColumn14")
        Me.SMJDCtxtDataGridViewTextBoxColumn14.Name = "SMJDCtxtDataGridViewTextBoxColumn14"
        Me.SMJDCtxtDataGridViewTextBoxColumn14.ReadOnly = True
        Me.SMJCBtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn13, "SMJCBtxtDataGridViewTextBoxColumn13")
        Me.SMJCBtxtDataGridViewTextBoxColumn13.Name = "SMJCBtxtDataGridViewTextBoxColumn13"
        Me.SMJCBtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SMJCPtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn13, "SMJCPtxtDataGridViewTextBoxColumn13")
        Me.SMJCPtxtDataGridViewTextBoxColumn13.Name = "SMJCPtxtDataGridViewTextBoxColumn13"
        Me.SMJCPtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SMNDCtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn13, "SMNDCtxtDataGridViewTextBoxColumn13")
        Me.SMNDCtxtDataGridViewTextBoxColumn13.Name = "SMNDCtxtDataGridViewTextBoxColumn13"
        Me.SMNDCtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SMNCBtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn13, "SMNCBtxtDataGridViewTextBoxColumn13")
        Me.SMNCBtxtDataGridViewTextBoxColumn13.Name = "SMNCBtxtDataGridViewTextBoxColumn13"
        Me.SMNCBtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SMNCPtxtDataGridViewTextBoxColumn13.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn13, "SMNCPtxtDataGridViewTextBoxColumn13")
        Me.SMNCPtxtDataGridViewTextBoxColumn13.Name = "SMNCPtxtDataGridViewTextBoxColumn13"
        Me.SMNCPtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SINSDCtxtDataGridViewTextBoxColumn13.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn13, "SINSDCtxtDataGridViewTextBoxColumn13")
        Me.SINSDCtxtDataGridViewTextBoxColumn13.Name = "SINSDCtxtDataGridViewTextBoxColumn13"
        Me.SINSDCtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SINSSOLOtxtDataGridViewTextBoxColumn14.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn14, "SINSSOLOtxtDataGridViewTextBoxColumn14")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn14.Name = "SINSSOLOtxtDataGridViewTextBoxColumn14"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn14.ReadOnly = True
        Me.SSIMUtxtDataGridViewTextBoxColumn13.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn13, "SSIMUtxtDataGridViewTextBoxColumn13")
        Me.SSIMUtxtDataGridViewTextBoxColumn13.Name = "SSIMUtxtDataGridViewTextBoxColumn13"
        Me.SSIMUtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SITTtxtDataGridViewTextBoxColumn13.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn13, "SITTtxtDataGridViewTextBoxColumn13")
        Me.SITTtxtDataGridViewTextBoxColumn13.Name = "SITTtxtDataGridViewTextBoxColumn13"
        Me.SITTtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SATTERROtxtDataGridViewTextBoxColumn13.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn13, "SATTERROtxtDataGridViewTextBoxColumn13")
        Me.SATTERROtxtDataGridViewTextBoxColumn13.Name = "SATTERROtxtDataGridViewTextBoxColumn13"
        Me.SATTERROtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.SIFRtxtDataGridViewTextBoxColumn13.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn13, "SIFRtxtDataGridViewTextBoxColumn13")
        Me.SIFRtxtDataGridViewTextBoxColumn13.Name = "SIFRtxtDataGridViewTextBoxColumn13"
        Me.SIFRtxtDataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridView33.AllowUserToAddRows = False
        Me.DataGridView33.AllowUserToDeleteRows = False
        Me.DataGridView33.AutoGenerateColumns = False
        Me.DataGridView33.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView33.CausesValidation = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView33.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView33.ColumnHeadersVisible = False
        Me.DataGridView33.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SATTERROtxt, Me.SEQJtxtDataGridViewTextBoxColumn, Me.SEQNtxtDataGridViewTextBoxColumn, Me.SJDCtxtDataGridViewTextBoxColumn1, Me.SJSOLOtxtDataGridViewTextBoxColumn, Me.SNDCtxtDataGridViewTextBoxColumn, Me.SNSOLOtxtDataGridViewTextBoxColumn, Me.SMJDCtxtDataGridViewTextBoxColumn, Me.SMJCBtxtDataGridViewTextBoxColumn, Me.SMJCPtxtDataGridViewTextBoxColumn, Me.SMNDCtxtDataGridViewTextBoxColumn, Me.SMNCBtxtDataGridViewTextBoxColumn, Me.SMNCPtxtDataGridViewTextBoxColumn, Me.SINSDCtxtDataGridViewTextBoxColumn, Me.SINSSOLOtxtDataGridViewTextBoxColumn, Me.SSIMUtxtDataGridViewTextBoxColumn, Me.SITTtxtDataGridViewTextBoxColumn, Me.SATTERROtxtDataGridViewTextBoxColumn, Me.SIFRtxtDataGridViewTextBoxColumn})
        Me.DataGridView33.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView33.DefaultCellStyle = DataGridViewCellStyle30
        resources.ApplyResources(Me.DataGridView33, "DataGridView33")
        Me.DataGridView33.Name = "DataGridView33"
        Me.DataGridView33.ReadOnly = True
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView33.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView33.RowHeadersVisible = False
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView33.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView33.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SATTERROtxt.DataPropertyName = "SATTERROtxt"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SATTERROtxt.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.SATTERROtxt, "SATTERROtxt")
        Me.SATTERROtxt.Name = "SATTERROtxt"
        Me.SATTERROtxt.ReadOnly = True
        Me.SEQJtxtDataGridViewTextBoxColumn.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn, "SEQJtxtDataGridViewTextBoxColumn")
        Me.SEQJtxtDataGridViewTextBoxColumn.Name = "SEQJtxtDataGridViewTextBoxColumn"
        Me.SEQJtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SEQNtxtDataGridViewTextBoxColumn.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn, "SEQNtxtDataGridViewTextBoxColumn")
        Me.SEQNtxtDataGridViewTextBoxColumn.Name = "SEQNtxtDataGridViewTextBoxColumn"
        Me.SEQNtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SJDCtxtDataGridViewTextBoxColumn1.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn1, "SJDCtxtDataGridViewTextBoxColumn1")
        Me.SJDCtxtDataGridViewTextBoxColumn1.Name = "SJDCtxtDataGridViewTextBoxColumn1"
        Me.SJDCtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SJSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn, "SJSOLOtxtDataGridViewTextBoxColumn")
        Me.SJSOLOtxtDataGridViewTextBoxColumn.Name = "SJSOLOtxtDataGridViewTextBoxColumn"
        Me.SJSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SNDCtxtDataGridViewTextBoxColumn.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn, "SNDCtxtDataGridViewTextBoxColumn")
        Me.SNDCtxtDataGridViewTextBoxColumn.Name = "SNDCtxtDataGridViewTextBoxColumn"
        Me.SNDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SNSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn, "SNSOLOtxtDataGridViewTextBoxColumn")
        Me.SNSOLOtxtDataGridViewTextBoxColumn.Name = "SNSOLOtxtDataGridViewTextBoxColumn"
        Me.SNSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMJDCtxtDataGridViewTextBoxColumn.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn, "SMJDCtxtDataGridViewTextBoxColumn")
        Me.SMJDCtxtDataGridViewTextBoxColumn.Name = "SMJDCtxtDataGridViewTextBoxColumn"
        Me.SMJDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMJCBtxtDataGridViewTextBoxColumn.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn, "SMJCBtxtDataGridViewTextBoxColumn")
        Me.SMJCBtxtDataGridViewTextBoxColumn.Name = "SMJCBtxtDataGridViewTextBoxColumn"
        Me.SMJCBtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMJCPtxtDataGridViewTextBoxColumn.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn, "SMJCPtxtDataGridViewTextBoxColumn")
        Me.SMJCPtxtDataGridViewTextBoxColumn.Name = "SMJCPtxtDataGridViewTextBoxColumn"
        Me.SMJCPtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMNDCtxtDataGridViewTextBoxColumn.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn, "SMNDCtxtDataGridViewTextBoxColumn")
        Me.SMNDCtxtDataGridViewTextBoxColumn.Name = "SMNDCtxtDataGridViewTextBoxColumn"
        Me.SMNDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMNCBtxtDataGridViewTextBoxColumn.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn, "SMNCBtxtDataGridViewTextBoxColumn")
        Me.SMNCBtxtDataGridViewTextBoxColumn.Name = "SMNCBtxtDataGridViewTextBoxColumn"
        Me.SMNCBtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SMNCPtxtDataGridViewTextBoxColumn.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn, "SMNCPtxtDataGridViewTextBoxColumn")
        Me.SMNCPtxtDataGridViewTextBoxColumn.Name = "SMNCPtxtDataGridViewTextBoxColumn"
        Me.SMNCPtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SINSDCtxtDataGridViewTextBoxColumn.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn, "SINSDCtxtDataGridViewTextBoxColumn")
        Me.SINSDCtxtDataGridViewTextBoxColumn.Name = "SINSDCtxtDataGridViewTextBoxColumn"
        Me.SINSDCtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SINSSOLOtxtDataGridViewTextBoxColumn.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn, "SINSSOLOtxtDataGridViewTextBoxColumn")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn.Name = "SINSSOLOtxtDataGridViewTextBoxColumn"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SSIMUtxtDataGridViewTextBoxColumn.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn, "SSIMUtxtDataGridViewTextBoxColumn")
        Me.SSIMUtxtDataGridViewTextBoxColumn.Name = "SSIMUtxtDataGridViewTextBoxColumn"
        Me.SSIMUtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SITTtxtDataGridViewTextBoxColumn.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn, "SITTtxtDataGridViewTextBoxColumn")
        Me.SITTtxtDataGridViewTextBoxColumn.Name = "SITTtxtDataGridViewTextBoxColumn"
        Me.SITTtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SATTERROtxtDataGridViewTextBoxColumn.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn, "SATTERROtxtDataGridViewTextBoxColumn")
        Me.SATTERROtxtDataGridViewTextBoxColumn.Name = "SATTERROtxtDataGridViewTextBoxColumn"
        Me.SATTERROtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.SIFRtxtDataGridViewTextBoxColumn.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn, "SIFRtxtDataGridViewTextBoxColumn")
        Me.SIFRtxtDataGridViewTextBoxColumn.Name = "SIFRtxtDataGridViewTextBoxColumn"
        Me.SIFRtxtDataGridViewTextBoxColumn.ReadOnly = True
        Me.DataGridView31.AllowUserToAddRows = False
        Me.DataGridView31.AllowUserToDeleteRows = False
        Me.DataGridView31.AutoGenerateColumns = False
        Me.DataGridView31.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView31.CausesValidation = False
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView31.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView31.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView31.ColumnHeadersVisible = False
        Me.DataGridView31.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.DataGridView31.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView31.DefaultCellStyle = DataGridViewCellStyle35
        resources.ApplyResources(Me.DataGridView31, "DataGridView31")
        Me.DataGridView31.Name = "DataGridView31"
        Me.DataGridView31.ReadOnly = True
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView31.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView31.RowHeadersVisible = False
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView31.RowsDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView31.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "SNSOLOtxt"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle40
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridView30.AllowUserToAddRows = False
        Me.DataGridView30.AllowUserToDeleteRows = False
        Me.DataGridView30.AutoGenerateColumns = False
        Me.DataGridView30.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView30.CausesValidation = False
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView30.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView30.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView30.ColumnHeadersVisible = False
        Me.DataGridView30.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SNDCtxt, Me.SEQJtxtDataGridViewTextBoxColumn23, Me.SEQNtxtDataGridViewTextBoxColumn23, Me.SJDCtxtDataGridViewTextBoxColumn24, Me.SJSOLOtxtDataGridViewTextBoxColumn24, Me.SNDCtxtDataGridViewTextBoxColumn24, Me.SNSOLOtxtDataGridViewTextBoxColumn3, Me.SMJDCtxtDataGridViewTextBoxColumn25, Me.SMJCBtxtDataGridViewTextBoxColumn23, Me.SMJCPtxtDataGridViewTextBoxColumn23, Me.SMNDCtxtDataGridViewTextBoxColumn23, Me.SMNCBtxtDataGridViewTextBoxColumn23, Me.SMNCPtxtDataGridViewTextBoxColumn23, Me.SINSDCtxtDataGridViewTextBoxColumn23, Me.SINSSOLOtxtDataGridViewTextBoxColumn24, Me.SSIMUtxtDataGridViewTextBoxColumn23, Me.SITTtxtDataGridViewTextBoxColumn23, Me.SATTERROtxtDataGridViewTextBoxColumn24, Me.SIFRtxtDataGridViewTextBoxColumn23})
        Me.DataGridView30.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView30.DefaultCellStyle = DataGridViewCellStyle25
        resources.ApplyResources(Me.DataGridView30, "DataGridView30")
        Me.DataGridView30.Name = "DataGridView30"
        Me.DataGridView30.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView30.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView30.RowHeadersVisible = False
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView30.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView30.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SNDCtxt.DataPropertyName = "SNDCtxt"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SNDCtxt.DefaultCellStyle = DataGridViewCellStyle24
        resources.ApplyResources(Me.SNDCtxt, "SNDCtxt")
        Me.SNDCtxt.Name = "SNDCtxt"
        Me.SNDCtxt.ReadOnly = True
        Me.SEQJtxtDataGridViewTextBoxColumn23.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn23, "SEQJtxtDataGridViewTextBoxColumn23")
        Me.SEQJtxtDataGridViewTextBoxColumn23.Name = "SEQJtxtDataGridViewTextBoxColumn23"
        Me.SEQJtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SEQNtxtDataGridViewTextBoxColumn23.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn23, "SEQNtxtDataGridViewTextBoxColumn23")
        Me.SEQNtxtDataGridViewTextBoxColumn23.Name = "SEQNtxtDataGridViewTextBoxColumn23"
        Me.SEQNtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SJDCtxtDataGridViewTextBoxColumn24.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn24, "SJDCtxtDataGridViewTextBoxColumn24")
        Me.SJDCtxtDataGridViewTextBoxColumn24.Name = "SJDCtxtDataGridViewTextBoxColumn24"
        Me.SJDCtxtDataGridViewTextBoxColumn24.ReadOnly = True
        Me.SJSOLOtxtDataGridViewTextBoxColumn24.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn24, "SJSOLOtxtDataGridViewTextBoxColumn24")
        Me.SJSOLOtxtDataGridViewTextBoxColumn24.Name = "SJSOLOtxtDataGridViewTextBoxColumn24"
        Me.SJSOLOtxtDataGridViewTextBoxColumn24.ReadOnly = True
        Me.SNDCtxtDataGridViewTextBoxColumn24.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn24, "SNDCtxtDataGridViewTextBoxColumn24")
        Me.SNDCtxtDataGridViewTextBoxColumn24.Name = "SNDCtxtDataGridViewTextBoxColumn24"
        Me.SNDCtxtDataGridViewTextBoxColumn24.ReadOnly = True
        Me.SNSOLOtxtDataGridViewTextBoxColumn3.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn3, "SNSOLOtxtDataGridViewTextBoxColumn3")
        Me.SNSOLOtxtDataGridViewTextBoxColumn3.Name = "SNSOLOtxtDataGridViewTextBoxColumn3"
        Me.SNSOLOtxtDataGridViewTextBoxColumn3.ReadOnly = True
        Me.SMJDCtxtDataGridViewTextBoxColumn25.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn25, "SMJDCtxtDataGridViewTextBoxColumn25")
        Me.SMJDCtxtDataGridViewTextBoxColumn25.Name = "SMJDCtxtDataGridViewTextBoxColumn25"
        Me.SMJDCtxtDataGridViewTextBoxColumn25.ReadOnly = True
        Me.SMJCBtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn23, "SMJCBtxtDataGridViewTextBoxColumn23")
        Me.SMJCBtxtDataGridViewTextBoxColumn23.Name = "SMJCBtxtDataGridViewTextBoxColumn23"
        Me.SMJCBtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SMJCPtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn23, "SMJCPtxtDataGridViewTextBoxColumn23")
        Me.SMJCPtxtDataGridViewTextBoxColumn23.Name = "SMJCPtxtDataGridViewTextBoxColumn23"
        Me.SMJCPtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SMNDCtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn23, "SMNDCtxtDataGridViewTextBoxColumn23")
        Me.SMNDCtxtDataGridViewTextBoxColumn23.Name = "SMNDCtxtDataGridViewTextBoxColumn23"
        Me.SMNDCtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SMNCBtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn23, "SMNCBtxtDataGridViewTextBoxColumn23")
        Me.SMNCBtxtDataGridViewTextBoxColumn23.Name = "SMNCBtxtDataGridViewTextBoxColumn23"
        Me.SMNCBtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SMNCPtxtDataGridViewTextBoxColumn23.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn23, "SMNCPtxtDataGridViewTextBoxColumn23")
        Me.SMNCPtxtDataGridViewTextBoxColumn23.Name = "SMNCPtxtDataGridViewTextBoxColumn23"
        Me.SMNCPtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SINSDCtxtDataGridViewTextBoxColumn23.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn23, "SINSDCtxtDataGridViewTextBoxColumn23")
        Me.SINSDCtxtDataGridViewTextBoxColumn23.Name = "SINSDCtxtDataGridViewTextBoxColumn23"
        Me.SINSDCtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SINSSOLOtxtDataGridViewTextBoxColumn24.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn24, "SINSSOLOtxtDataGridViewTextBoxColumn24")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn24.Name = "SINSSOLOtxtDataGridViewTextBoxColumn24"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn24.ReadOnly = True
        Me.SSIMUtxtDataGridViewTextBoxColumn23.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn23, "SSIMUtxtDataGridViewTextBoxColumn23")
        Me.SSIMUtxtDataGridViewTextBoxColumn23.Name = "SSIMUtxtDataGridViewTextBoxColumn23"
        Me.SSIMUtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SITTtxtDataGridViewTextBoxColumn23.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn23, "SITTtxtDataGridViewTextBoxColumn23")
        Me.SITTtxtDataGridViewTextBoxColumn23.Name = "SITTtxtDataGridViewTextBoxColumn23"
        Me.SITTtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.SATTERROtxtDataGridViewTextBoxColumn24.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn24, "SATTERROtxtDataGridViewTextBoxColumn24")
        Me.SATTERROtxtDataGridViewTextBoxColumn24.Name = "SATTERROtxtDataGridViewTextBoxColumn24"
        Me.SATTERROtxtDataGridViewTextBoxColumn24.ReadOnly = True
        Me.SIFRtxtDataGridViewTextBoxColumn23.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn23, "SIFRtxtDataGridViewTextBoxColumn23")
        Me.SIFRtxtDataGridViewTextBoxColumn23.Name = "SIFRtxtDataGridViewTextBoxColumn23"
        Me.SIFRtxtDataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridView29.AllowUserToAddRows = False
        Me.DataGridView29.AllowUserToDeleteRows = False
        Me.DataGridView29.AllowUserToResizeColumns = False
        Me.DataGridView29.AllowUserToResizeRows = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView29.AutoGenerateColumns = False
        Me.DataGridView29.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView29.CausesValidation = False
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView29.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView29.ColumnHeadersVisible = False
        Me.DataGridView29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SJSOLOtxt, Me.SEQJtxtDataGridViewTextBoxColumn1, Me.SEQNtxtDataGridViewTextBoxColumn1, Me.SJDCtxtDataGridViewTextBoxColumn2, Me.SJSOLOtxtDataGridViewTextBoxColumn1, Me.SNDCtxtDataGridViewTextBoxColumn1, Me.SNSOLOtxtDataGridViewTextBoxColumn1, Me.SMJDCtxtDataGridViewTextBoxColumn1, Me.SMJCBtxtDataGridViewTextBoxColumn1, Me.SMJCPtxtDataGridViewTextBoxColumn1, Me.SMNDCtxtDataGridViewTextBoxColumn1, Me.SMNCBtxtDataGridViewTextBoxColumn1, Me.SMNCPtxtDataGridViewTextBoxColumn1, Me.SINSDCtxtDataGridViewTextBoxColumn1, Me.SINSSOLOtxtDataGridViewTextBoxColumn1, Me.SSIMUtxtDataGridViewTextBoxColumn1, Me.SITTtxtDataGridViewTextBoxColumn1, Me.SATTERROtxtDataGridViewTextBoxColumn1, Me.SIFRtxtDataGridViewTextBoxColumn1})
        Me.DataGridView29.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView29.DefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.DataGridView29, "DataGridView29")
        Me.DataGridView29.EnableHeadersVisualStyles = False
        Me.DataGridView29.MultiSelect = False
        Me.DataGridView29.Name = "DataGridView29"
        Me.DataGridView29.ReadOnly = True
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView29.RowHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView29.RowHeadersVisible = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView29.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView29.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView29.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SJSOLOtxt.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxt, "SJSOLOtxt")
        Me.SJSOLOtxt.Name = "SJSOLOtxt"
        Me.SJSOLOtxt.ReadOnly = True
        Me.SEQJtxtDataGridViewTextBoxColumn1.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn1, "SEQJtxtDataGridViewTextBoxColumn1")
        Me.SEQJtxtDataGridViewTextBoxColumn1.Name = "SEQJtxtDataGridViewTextBoxColumn1"
        Me.SEQJtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SEQNtxtDataGridViewTextBoxColumn1.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn1, "SEQNtxtDataGridViewTextBoxColumn1")
        Me.SEQNtxtDataGridViewTextBoxColumn1.Name = "SEQNtxtDataGridViewTextBoxColumn1"
        Me.SEQNtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SJDCtxtDataGridViewTextBoxColumn2.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn2, "SJDCtxtDataGridViewTextBoxColumn2")
        Me.SJDCtxtDataGridViewTextBoxColumn2.Name = "SJDCtxtDataGridViewTextBoxColumn2"
        Me.SJDCtxtDataGridViewTextBoxColumn2.ReadOnly = True
        Me.SJSOLOtxtDataGridViewTextBoxColumn1.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn1, "SJSOLOtxtDataGridViewTextBoxColumn1")
        Me.SJSOLOtxtDataGridViewTextBoxColumn1.Name = "SJSOLOtxtDataGridViewTextBoxColumn1"
        Me.SJSOLOtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SNDCtxtDataGridViewTextBoxColumn1.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn1, "SNDCtxtDataGridViewTextBoxColumn1")
        Me.SNDCtxtDataGridViewTextBoxColumn1.Name = "SNDCtxtDataGridViewTextBoxColumn1"
        Me.SNDCtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SNSOLOtxtDataGridViewTextBoxColumn1.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn1, "SNSOLOtxtDataGridViewTextBoxColumn1")
        Me.SNSOLOtxtDataGridViewTextBoxColumn1.Name = "SNSOLOtxtDataGridViewTextBoxColumn1"
        Me.SNSOLOtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMJDCtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn1, "SMJDCtxtDataGridViewTextBoxColumn1")
        Me.SMJDCtxtDataGridViewTextBoxColumn1.Name = "SMJDCtxtDataGridViewTextBoxColumn1"
        Me.SMJDCtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMJCBtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn1, "SMJCBtxtDataGridViewTextBoxColumn1")
        Me.SMJCBtxtDataGridViewTextBoxColumn1.Name = "SMJCBtxtDataGridViewTextBoxColumn1"
        Me.SMJCBtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMJCPtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn1, "SMJCPtxtDataGridViewTextBoxColumn1")
        Me.SMJCPtxtDataGridViewTextBoxColumn1.Name = "SMJCPtxtDataGridViewTextBoxColumn1"
        Me.SMJCPtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMNDCtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn1, "SMNDCtxtDataGridViewTextBoxColumn1")
        Me.SMNDCtxtDataGridViewTextBoxColumn1.Name = "SMNDCtxtDataGridViewTextBoxColumn1"
        Me.SMNDCtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMNCBtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn1, "SMNCBtxtDataGridViewTextBoxColumn1")
        Me.SMNCBtxtDataGridViewTextBoxColumn1.Name = "SMNCBtxtDataGridViewTextBoxColumn1"
        Me.SMNCBtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SMNCPtxtDataGridViewTextBoxColumn1.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn1, "SMNCPtxtDataGridViewTextBoxColumn1")
        Me.SMNCPtxtDataGridViewTextBoxColumn1.Name = "SMNCPtxtDataGridViewTextBoxColumn1"
        Me.SMNCPtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SINSDCtxtDataGridViewTextBoxColumn1.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn1, "SINSDCtxtDataGridViewTextBoxColumn1")
        Me.SINSDCtxtDataGridViewTextBoxColumn1.Name = "SINSDCtxtDataGridViewTextBoxColumn1"
        Me.SINSDCtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SINSSOLOtxtDataGridViewTextBoxColumn1.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn1, "SINSSOLOtxtDataGridViewTextBoxColumn1")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn1.Name = "SINSSOLOtxtDataGridViewTextBoxColumn1"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SSIMUtxtDataGridViewTextBoxColumn1.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn1, "SSIMUtxtDataGridViewTextBoxColumn1")
        Me.SSIMUtxtDataGridViewTextBoxColumn1.Name = "SSIMUtxtDataGridViewTextBoxColumn1"
        Me.SSIMUtxtDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SITTtxtDataGridViewTextBoxColumn1.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn1, "SITTtxtDataGridViewTextBoxColumn1")
    End Sub

End Class
