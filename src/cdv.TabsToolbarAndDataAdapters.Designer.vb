Partial Class cdv
    Inherits System.Windows.Forms.Form


    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cdv))
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label32.Name = "Label32"
        resources.ApplyResources(Label33, "Label33")
        Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label33.Name = "Label33"
        '
        'DataGridView26
        '
        DataGridView26.AllowUserToAddRows = False
        DataGridView26.AllowUserToDeleteRows = False
        DataGridView26.AutoGenerateColumns = False
        DataGridView26.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridView26.CausesValidation = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        DataGridView26.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        DataGridView26.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView26.ColumnHeadersVisible = False
        Me.DataGridView26.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SEQJtxt, Me.SEQJtxtDataGridViewTextBoxColumn3, Me.SEQNtxtDataGridViewTextBoxColumn3, Me.SJDCtxtDataGridViewTextBoxColumn4, Me.SJSOLOtxtDataGridViewTextBoxColumn3, Me.SNDCtxtDataGridViewTextBoxColumn3, Me.SNSOLOtxtDataGridViewTextBoxColumn4, Me.SMJDCtxtDataGridViewTextBoxColumn4, Me.SMJCBtxtDataGridViewTextBoxColumn3, Me.SMJCPtxtDataGridViewTextBoxColumn3, Me.SMNDCtxtDataGridViewTextBoxColumn3, Me.SMNCBtxtDataGridViewTextBoxColumn3, Me.SMNCPtxtDataGridViewTextBoxColumn3, Me.SINSDCtxtDataGridViewTextBoxColumn3, Me.SINSSOLOtxtDataGridViewTextBoxColumn3, Me.SSIMUtxtDataGridViewTextBoxColumn3, Me.SITTtxtDataGridViewTextBoxColumn3, Me.SATTERROtxtDataGridViewTextBoxColumn3, Me.SIFRtxtDataGridViewTextBoxColumn3})
        Me.DataGridView26.DataSource = Me.TotalreportBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        DataGridView26.DefaultCellStyle = DataGridViewCellStyle29
        resources.ApplyResources(Me.DataGridView26, "DataGridView26")
        Me.DataGridView26.Name = "DataGridView26"
        Me.DataGridView26.ReadOnly = True
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView26.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView26.RowHeadersVisible = False
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView26.RowsDefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView26.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'SEQJtxt
        '
        Me.SEQJtxt.DataPropertyName = "SEQJtxt"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SEQJtxt.DefaultCellStyle = DataGridViewCellStyle32
        resources.ApplyResources(Me.SEQJtxt, "SEQJtxt")
        Me.SEQJtxt.Name = "SEQJtxt"
        Me.SEQJtxt.ReadOnly = True
        '
        'SEQJtxtDataGridViewTextBoxColumn3
        '
        Me.SEQJtxtDataGridViewTextBoxColumn3.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.SEQJtxtDataGridViewTextBoxColumn3, "SEQJtxtDataGridViewTextBoxColumn3")
        Me.SEQJtxtDataGridViewTextBoxColumn3.Name = "SEQJtxtDataGridViewTextBoxColumn3"
        Me.SEQJtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SEQNtxtDataGridViewTextBoxColumn3
        '
        Me.SEQNtxtDataGridViewTextBoxColumn3.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.SEQNtxtDataGridViewTextBoxColumn3, "SEQNtxtDataGridViewTextBoxColumn3")
        Me.SEQNtxtDataGridViewTextBoxColumn3.Name = "SEQNtxtDataGridViewTextBoxColumn3"
        Me.SEQNtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SJDCtxtDataGridViewTextBoxColumn4
        '
        Me.SJDCtxtDataGridViewTextBoxColumn4.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.SJDCtxtDataGridViewTextBoxColumn4, "SJDCtxtDataGridViewTextBoxColumn4")
        Me.SJDCtxtDataGridViewTextBoxColumn4.Name = "SJDCtxtDataGridViewTextBoxColumn4"
        Me.SJDCtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SJSOLOtxtDataGridViewTextBoxColumn3
        '
        Me.SJSOLOtxtDataGridViewTextBoxColumn3.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.SJSOLOtxtDataGridViewTextBoxColumn3, "SJSOLOtxtDataGridViewTextBoxColumn3")
        Me.SJSOLOtxtDataGridViewTextBoxColumn3.Name = "SJSOLOtxtDataGridViewTextBoxColumn3"
        Me.SJSOLOtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SNDCtxtDataGridViewTextBoxColumn3
        '
        Me.SNDCtxtDataGridViewTextBoxColumn3.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.SNDCtxtDataGridViewTextBoxColumn3, "SNDCtxtDataGridViewTextBoxColumn3")
        Me.SNDCtxtDataGridViewTextBoxColumn3.Name = "SNDCtxtDataGridViewTextBoxColumn3"
        Me.SNDCtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SNSOLOtxtDataGridViewTextBoxColumn4
        '
        Me.SNSOLOtxtDataGridViewTextBoxColumn4.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.SNSOLOtxtDataGridViewTextBoxColumn4, "SNSOLOtxtDataGridViewTextBoxColumn4")
        Me.SNSOLOtxtDataGridViewTextBoxColumn4.Name = "SNSOLOtxtDataGridViewTextBoxColumn4"
        Me.SNSOLOtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMJDCtxtDataGridViewTextBoxColumn4
        '
        Me.SMJDCtxtDataGridViewTextBoxColumn4.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.SMJDCtxtDataGridViewTextBoxColumn4, "SMJDCtxtDataGridViewTextBoxColumn4")
        Me.SMJDCtxtDataGridViewTextBoxColumn4.Name = "SMJDCtxtDataGridViewTextBoxColumn4"
        Me.SMJDCtxtDataGridViewTextBoxColumn4.ReadOnly = True
        '
        'SMJCBtxtDataGridViewTextBoxColumn3
        '
        Me.SMJCBtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.SMJCBtxtDataGridViewTextBoxColumn3, "SMJCBtxtDataGridViewTextBoxColumn3")
        Me.SMJCBtxtDataGridViewTextBoxColumn3.Name = "SMJCBtxtDataGridViewTextBoxColumn3"
        Me.SMJCBtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SMJCPtxtDataGridViewTextBoxColumn3
        '
        Me.SMJCPtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.SMJCPtxtDataGridViewTextBoxColumn3, "SMJCPtxtDataGridViewTextBoxColumn3")
        Me.SMJCPtxtDataGridViewTextBoxColumn3.Name = "SMJCPtxtDataGridViewTextBoxColumn3"
        Me.SMJCPtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SMNDCtxtDataGridViewTextBoxColumn3
        '
        Me.SMNDCtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.SMNDCtxtDataGridViewTextBoxColumn3, "SMNDCtxtDataGridViewTextBoxColumn3")
        Me.SMNDCtxtDataGridViewTextBoxColumn3.Name = "SMNDCtxtDataGridViewTextBoxColumn3"
        Me.SMNDCtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SMNCBtxtDataGridViewTextBoxColumn3
        '
        Me.SMNCBtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.SMNCBtxtDataGridViewTextBoxColumn3, "SMNCBtxtDataGridViewTextBoxColumn3")
        Me.SMNCBtxtDataGridViewTextBoxColumn3.Name = "SMNCBtxtDataGridViewTextBoxColumn3"
        Me.SMNCBtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SMNCPtxtDataGridViewTextBoxColumn3
        '
        Me.SMNCPtxtDataGridViewTextBoxColumn3.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.SMNCPtxtDataGridViewTextBoxColumn3, "SMNCPtxtDataGridViewTextBoxColumn3")
        Me.SMNCPtxtDataGridViewTextBoxColumn3.Name = "SMNCPtxtDataGridViewTextBoxColumn3"
        Me.SMNCPtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SINSDCtxtDataGridViewTextBoxColumn3
        '
        Me.SINSDCtxtDataGridViewTextBoxColumn3.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.SINSDCtxtDataGridViewTextBoxColumn3, "SINSDCtxtDataGridViewTextBoxColumn3")
        Me.SINSDCtxtDataGridViewTextBoxColumn3.Name = "SINSDCtxtDataGridViewTextBoxColumn3"
        Me.SINSDCtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SINSSOLOtxtDataGridViewTextBoxColumn3
        '
        Me.SINSSOLOtxtDataGridViewTextBoxColumn3.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.SINSSOLOtxtDataGridViewTextBoxColumn3, "SINSSOLOtxtDataGridViewTextBoxColumn3")
        Me.SINSSOLOtxtDataGridViewTextBoxColumn3.Name = "SINSSOLOtxtDataGridViewTextBoxColumn3"
        Me.SINSSOLOtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SSIMUtxtDataGridViewTextBoxColumn3
        '
        Me.SSIMUtxtDataGridViewTextBoxColumn3.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.SSIMUtxtDataGridViewTextBoxColumn3, "SSIMUtxtDataGridViewTextBoxColumn3")
        Me.SSIMUtxtDataGridViewTextBoxColumn3.Name = "SSIMUtxtDataGridViewTextBoxColumn3"
        Me.SSIMUtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SITTtxtDataGridViewTextBoxColumn3
        '
        Me.SITTtxtDataGridViewTextBoxColumn3.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.SITTtxtDataGridViewTextBoxColumn3, "SITTtxtDataGridViewTextBoxColumn3")
        Me.SITTtxtDataGridViewTextBoxColumn3.Name = "SITTtxtDataGridViewTextBoxColumn3"
        Me.SITTtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SATTERROtxtDataGridViewTextBoxColumn3
        '
        Me.SATTERROtxtDataGridViewTextBoxColumn3.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.SATTERROtxtDataGridViewTextBoxColumn3, "SATTERROtxtDataGridViewTextBoxColumn3")
        Me.SATTERROtxtDataGridViewTextBoxColumn3.Name = "SATTERROtxtDataGridViewTextBoxColumn3"
        Me.SATTERROtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'SIFRtxtDataGridViewTextBoxColumn3
        '
        Me.SIFRtxtDataGridViewTextBoxColumn3.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.SIFRtxtDataGridViewTextBoxColumn3, "SIFRtxtDataGridViewTextBoxColumn3")
        Me.SIFRtxtDataGridViewTextBoxColumn3.Name = "SIFRtxtDataGridViewTextBoxColumn3"
        Me.SIFRtxtDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label37, 2)
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label38, 4)
        Me.Label38.Name = "Label38"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label38, 2)
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.small_up19
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.HotTrack = True
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.DataGridView60)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'DataGridView60
        '
        Me.DataGridView60.AllowUserToAddRows = False
        Me.DataGridView60.AllowUserToDeleteRows = False
        Me.DataGridView60.AutoGenerateColumns = False
        Me.DataGridView60.BackgroundColor = System.Drawing.SystemColors.Window
        Me.DataGridView60.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView60.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48, Me.nbh, Me.mn, Me.Tot_H, Me.TYPEDataGridViewTextBoxColumn11})
        Me.DataGridView60.DataSource = Me.NbhVolBindingSource
        resources.ApplyResources(Me.DataGridView60, "DataGridView60")
        Me.DataGridView60.MultiSelect = False
        Me.DataGridView60.Name = "DataGridView60"
        Me.DataGridView60.ReadOnly = True
        Me.DataGridView60.RowHeadersVisible = False
        Me.DataGridView60.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView60.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "T_YPE"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn48, "DataGridViewTextBoxColumn48")
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'nbh
        '
        Me.nbh.DataPropertyName = "nbh"
        resources.ApplyResources(Me.nbh, "nbh")
        Me.nbh.Name = "nbh"
        Me.nbh.ReadOnly = True
        '
        'mn
        '
        Me.mn.DataPropertyName = "mn"
        resources.ApplyResources(Me.mn, "mn")
        Me.mn.Name = "mn"
        Me.mn.ReadOnly = True
        '
        'Tot_H
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Tot_H.DefaultCellStyle = DataGridViewCellStyle33
        resources.ApplyResources(Me.Tot_H, "Tot_H")
        Me.Tot_H.Name = "Tot_H"
        Me.Tot_H.ReadOnly = True
        '
        'TYPEDataGridViewTextBoxColumn11
        '
        Me.TYPEDataGridViewTextBoxColumn11.DataPropertyName = "T_YPE"
        resources.ApplyResources(Me.TYPEDataGridViewTextBoxColumn11, "TYPEDataGridViewTextBoxColumn11")
        Me.TYPEDataGridViewTextBoxColumn11.Name = "TYPEDataGridViewTextBoxColumn11"
        Me.TYPEDataGridViewTextBoxColumn11.ReadOnly = True
        '
        'NbhVolBindingSource
        '
        Me.NbhVolBindingSource.DataMember = "NbhVol"
        Me.NbhVolBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SEQJtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SEQNtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SJDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "SJSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SNDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SNSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SMJDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SMJCBtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SMJCPtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SMNDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SMNCBtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "SMNCPtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "SINSDCtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SINSSOLOtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "SSIMUtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "SITTtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "SATTERROtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "SIFRtxt"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'CBPage
        '
        Me.CBPage.DataSource = Me.ListePageBindingSource
        Me.CBPage.DisplayMember = "P_AGE"
        Me.CBPage.FormattingEnabled = True
        resources.ApplyResources(Me.CBPage, "CBPage")
        Me.CBPage.Name = "CBPage"
        '
        'ListePageBindingSource
        '
        Me.ListePageBindingSource.DataMember = "PageListe"
        Me.ListePageBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripSeparator1, Me.NouveauVol, Me.EditVol, Me.SuppVol, Me.toolStripSeparator, Me.ToolStripButton11, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripButton7, Me.ToolStripSeparator3, Me.ToolStripButton1, Me.ToolStripButton6, Me.ToolStripSeparator2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator5, Me.ToolStripButton10, Me.ToolStripSeparator7, Me.ToolStripButton8, Me.ToolStripSeparator6, Me.ToolStripButton9, Me.ToolStripButtonAPropos, Me.ToolStripButtonHelp})
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'NouveauVol
        '
        Me.NouveauVol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NouveauVol.Image = My.Resources.Resources.comp_file_48x48
        resources.ApplyResources(Me.NouveauVol, "NouveauVol")
        Me.NouveauVol.Name = "NouveauVol"
        '
        'EditVol
        '
        Me.EditVol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EditVol.Image = My.Resources.Resources.edit_32x32
        resources.ApplyResources(Me.EditVol, "EditVol")
        Me.EditVol.Name = "EditVol"
        '
        'SuppVol
        '
        Me.SuppVol.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SuppVol.Image = My.Resources.Resources.edit_delete_48x48
        resources.ApplyResources(Me.SuppVol, "SuppVol")
        Me.SuppVol.Name = "SuppVol"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.toolStripSeparator.Name = "toolStripSeparator"
        resources.ApplyResources(Me.toolStripSeparator, "toolStripSeparator")
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton11, "ToolStripButton11")
        Me.ToolStripButton11.Name = "ToolStripButton11"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.date_32x32
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.Airport
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton10, "ToolStripButton10")
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.print_48x48
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Margin = New System.Windows.Forms.Padding(10, 0, 150, 0)
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'ToolStripButtonAPropos
        '
        Me.ToolStripButtonAPropos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonAPropos, "ToolStripButtonAPropos")
        Me.ToolStripButtonAPropos.Margin = New System.Windows.Forms.Padding(40, 1, 0, 2)
        Me.ToolStripButtonAPropos.Name = "ToolStripButtonAPropos"
        '
        'ToolStripButtonHelp
        '
        Me.ToolStripButtonHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButtonHelp, "ToolStripButtonHelp")
        Me.ToolStripButtonHelp.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.ToolStripButtonHelp.Name = "ToolStripButtonHelp"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "bak"
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LivreBindingSource
        '
        Me.LivreBindingSource.DataSource = Me.CarnetdevolDataSetBindingSource
        '
        'CarnetdevolDataSetBindingSource
        '
        Me.CarnetdevolDataSetBindingSource.DataSource = Me.Carnet_de_volDataSet
        Me.CarnetdevolDataSetBindingSource.Position = 0
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "txt"
        Me.SaveFileDialog2.FileName = "MaPage.txt"
        resources.ApplyResources(Me.SaveFileDialog2, "SaveFileDialog2")
        Me.SaveFileDialog2.InitialDirectory = "Edition\"
        Me.SaveFileDialog2.RestoreDirectory = True
        Me.SaveFileDialog2.ShowHelp = True
        Me.SaveFileDialog2.SupportMultiDottedExtensions = True
        '
        'CBCarnet
        '
        Me.CBCarnet.DataSource = Me.CarnetListeBindingSource
        Me.CBCarnet.DisplayMember = "nmrcarnet"
        Me.CBCarnet.FormattingEnabled = True
        resources.ApplyResources(Me.CBCarnet, "CBCarnet")
        Me.CBCarnet.Name = "CBCarnet"
        '
        'CarnetListeBindingSource
        '
        Me.CarnetListeBindingSource.DataMember = "CarnetListe"
        Me.CarnetListeBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'LbCarnet
        '
        resources.ApplyResources(Me.LbCarnet, "LbCarnet")
        Me.LbCarnet.Name = "LbCarnet"
        '
        'Lbpage
        '
        resources.ApplyResources(Me.Lbpage, "Lbpage")
        Me.Lbpage.Name = "Lbpage"
        '
        'TempoSplash
        '
        Me.TempoSplash.Interval = 3000
        '
        'InformationsBindingSource
        '
        Me.InformationsBindingSource.DataMember = "Informations"
        Me.InformationsBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'AvionBindingSource
        '
        Me.AvionBindingSource.DataMember = "avion"
        Me.AvionBindingSource.DataSource = Me.Carnet_de_volDataSet
        '
        'PagecdvTableAdapter
        '
        Me.PagecdvTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Airport1TableAdapter = Nothing
        Me.TableAdapterManager.Airport2TableAdapter = Nothing
        Me.TableAdapterManager.Airport3TableAdapter = Nothing
        Me.TableAdapterManager.Airport4TableAdapter = Nothing
        Me.TableAdapterManager.AirportTableAdapter = Nothing
        Me.TableAdapterManager.avionTableAdapter = Me.AvionTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.LivreTableAdapter = Me.LivreTableAdapter1
        Me.TableAdapterManager.Pagecdv1TableAdapter = Nothing
        Me.TableAdapterManager.PagecdvTableAdapter = Me.PagecdvTableAdapter
        Me.TableAdapterManager.PaysTableAdapter = Nothing
        Me.TableAdapterManager.PiloteTableAdapter = Nothing
        Me.TableAdapterManager.TypeVolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AvionTableAdapter
        '
        Me.AvionTableAdapter.ClearBeforeFill = True
        '
        'LivreTableAdapter1
        '
        Me.LivreTableAdapter1.ClearBeforeFill = True
        '
        'TotalcdvTableAdapter
        '
        Me.TotalcdvTableAdapter.ClearBeforeFill = True
        '
        'TotalreportTableAdapter
        '
        Me.TotalreportTableAdapter.ClearBeforeFill = True
        '
        'PageListeTableAdapter
        '
        Me.PageListeTableAdapter.ClearBeforeFill = True
        '
        'InformationsTableAdapter
        '
        Me.InformationsTableAdapter.ClearBeforeFill = True
        '
        'NbhVolTableAdapter
        '
        Me.NbhVolTableAdapter.ClearBeforeFill = True
        '
        'CarnetListeTableAdapter
        '
        Me.CarnetListeTableAdapter.ClearBeforeFill = True
        '
        'Att_JourTableAdapter1
        '
        Me.Att_JourTableAdapter1.ClearBeforeFill = True
        '
        'Att_NuitTableAdapter1
        '
        Me.Att_NuitTableAdapter1.ClearBeforeFill = True
        '
        'cdv
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Lbpage)
        Me.Controls.Add(Me.LbCarnet)
        Me.Controls.Add(Me.CBCarnet)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CBPage)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "cdv"
        Me.TabPage2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalcdvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Carnet_de_volDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalreportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagecdvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.DataGridView48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Suppression.ResumeLayout(False)
        CType(Me.DataGridView26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NbhVolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListePageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.LivreBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarnetdevolDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Named once its source holds the DataSet's tables: Mono drops a DataMember that the source
        ' lacks when it is given (.NET waits for EndInit).
        Me.LivreBindingSource.DataMember = "Livre"
        CType(Me.CarnetListeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InformationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
