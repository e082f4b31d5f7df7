Partial Class frmResults
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResults))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage0 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PlotDeformTransv_Total = New OxyPlot.WindowsForms.PlotView()
        Me.cb_CrossSection = New System.Windows.Forms.ComboBox()
        Me.LabelCrossSection = New System.Windows.Forms.Label()
        Me.PlotDeformTransv_Suelo = New OxyPlot.WindowsForms.PlotView()
        Me.PlotDeformTransv_Granular = New OxyPlot.WindowsForms.PlotView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelEqDamage = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Damage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JALVETRA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Equivalent_Damage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tablePavement = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CriticalStrain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelResponse = New System.Windows.Forms.Label()
        Me.LabelDepth = New System.Windows.Forms.Label()
        Me.ComboBoxStressType = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDepth = New System.Windows.Forms.ComboBox()
        Me.LabelStressType = New System.Windows.Forms.Label()
        Me.ck_reference = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridXYZ_Suelo = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridXYZ_Granular = New System.Windows.Forms.DataGridView()
        Me.X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Z = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlotView1 = New OxyPlot.WindowsForms.PlotView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBoxReferenceDamage = New System.Windows.Forms.CheckBox()
        Me.lblDepthDamage = New System.Windows.Forms.Label()
        Me.LabelTypeDamage = New System.Windows.Forms.Label()
        Me.ComboBoxTypeDamage = New System.Windows.Forms.ComboBox()
        Me.ComboBoxDepthDamageGranular = New System.Windows.Forms.ComboBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Plot_Performance = New OxyPlot.WindowsForms.PlotView()
        Me.pnlDeformGranulares = New System.Windows.Forms.Panel()
        Me.Plot_ep_t = New OxyPlot.WindowsForms.PlotView()
        Me.LabelPBD = New System.Windows.Forms.Label()
        Me.PlotLimitState = New OxyPlot.WindowsForms.PlotView()
        Me.Plot_s3_t = New OxyPlot.WindowsForms.PlotView()
        Me.Plot_q_t = New OxyPlot.WindowsForms.PlotView()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PlotViewDP_Prob = New OxyPlot.WindowsForms.PlotView()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TextBoxL = New System.Windows.Forms.TextBox()
        Me.TextBoxNess = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.LabelDureeVie = New System.Windows.Forms.Label()
        Me.TextBoxTauxAccr = New System.Windows.Forms.TextBox()
        Me.Label_pss = New System.Windows.Forms.Label()
        Me.LabelTauxAccr = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxDureeVie = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnneeConstr = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxECASconcep = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxDPcrit = New System.Windows.Forms.TextBox()
        Me.TextBoxDL = New System.Windows.Forms.TextBox()
        Me.TextBoxECASconsom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDownR = New System.Windows.Forms.NumericUpDown()
        Me.LabelS0 = New System.Windows.Forms.Label()
        Me.DPadm = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownS0 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnneePass = New System.Windows.Forms.NumericUpDown()
        Me.LabelECASr = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1.SuspendLayout()
        Me.TabPage0.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tablePavement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridXYZ_Suelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridXYZ_Granular, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlDeformGranulares.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.TextBoxDureeVie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnneeConstr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DPadm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownS0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnneePass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage0)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(5, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1180, 700)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage0
        '
        Me.TabPage0.Controls.Add(Me.Panel4)
        Me.TabPage0.Controls.Add(Me.Panel3)
        Me.TabPage0.Controls.Add(Me.Panel1)
        Me.TabPage0.Controls.Add(Me.Panel2)
        Me.TabPage0.Location = New System.Drawing.Point(4, 22)
        Me.TabPage0.Name = "TabPage0"
        Me.TabPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage0.Size = New System.Drawing.Size(1172, 674)
        Me.TabPage0.TabIndex = 2
        Me.TabPage0.Text = "JALVETRA vehicle impact"
        Me.TabPage0.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.PlotDeformTransv_Total)
        Me.Panel4.Controls.Add(Me.cb_CrossSection)
        Me.Panel4.Controls.Add(Me.LabelCrossSection)
        Me.Panel4.Controls.Add(Me.PlotDeformTransv_Suelo)
        Me.Panel4.Controls.Add(Me.PlotDeformTransv_Granular)
        Me.Panel4.Location = New System.Drawing.Point(6, 365)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(690, 305)
        Me.Panel4.TabIndex = 16
        '
        'PlotDeformTransv_Total
        '
        Me.PlotDeformTransv_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotDeformTransv_Total.Location = New System.Drawing.Point(13, 33)
        Me.PlotDeformTransv_Total.Name = "PlotDeformTransv_Total"
        Me.PlotDeformTransv_Total.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotDeformTransv_Total.Size = New System.Drawing.Size(645, 250)
        Me.PlotDeformTransv_Total.TabIndex = 17
        Me.PlotDeformTransv_Total.Text = "PlotView2"
        Me.PlotDeformTransv_Total.Visible = False
        Me.PlotDeformTransv_Total.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotDeformTransv_Total.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotDeformTransv_Total.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'cb_CrossSection
        '
        Me.cb_CrossSection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_CrossSection.FormattingEnabled = True
        Me.cb_CrossSection.Items.AddRange(New Object() {"Total", "Granulares", "Suelo"})
        Me.cb_CrossSection.Location = New System.Drawing.Point(487, 6)
        Me.cb_CrossSection.Name = "cb_CrossSection"
        Me.cb_CrossSection.Size = New System.Drawing.Size(171, 21)
        Me.cb_CrossSection.TabIndex = 16
        '
        'LabelCrossSection
        '
        Me.LabelCrossSection.AutoSize = True
        Me.LabelCrossSection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCrossSection.Location = New System.Drawing.Point(10, 5)
        Me.LabelCrossSection.Name = "LabelCrossSection"
        Me.LabelCrossSection.Size = New System.Drawing.Size(219, 15)
        Me.LabelCrossSection.TabIndex = 14
        Me.LabelCrossSection.Text = "Permanent deformation (cross section)"
        '
        'PlotDeformTransv_Suelo
        '
        Me.PlotDeformTransv_Suelo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotDeformTransv_Suelo.Location = New System.Drawing.Point(13, 40)
        Me.PlotDeformTransv_Suelo.Name = "PlotDeformTransv_Suelo"
        Me.PlotDeformTransv_Suelo.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotDeformTransv_Suelo.Size = New System.Drawing.Size(645, 250)
        Me.PlotDeformTransv_Suelo.TabIndex = 15
        Me.PlotDeformTransv_Suelo.Text = "PlotView2"
        Me.PlotDeformTransv_Suelo.Visible = False
        Me.PlotDeformTransv_Suelo.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotDeformTransv_Suelo.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotDeformTransv_Suelo.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'PlotDeformTransv_Granular
        '
        Me.PlotDeformTransv_Granular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotDeformTransv_Granular.Location = New System.Drawing.Point(13, 40)
        Me.PlotDeformTransv_Granular.Name = "PlotDeformTransv_Granular"
        Me.PlotDeformTransv_Granular.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotDeformTransv_Granular.Size = New System.Drawing.Size(645, 250)
        Me.PlotDeformTransv_Granular.TabIndex = 8
        Me.PlotDeformTransv_Granular.Text = "PlotView2"
        Me.PlotDeformTransv_Granular.Visible = False
        Me.PlotDeformTransv_Granular.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotDeformTransv_Granular.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotDeformTransv_Granular.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelEqDamage)
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Controls.Add(Me.tablePavement)
        Me.Panel3.Location = New System.Drawing.Point(6, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(690, 353)
        Me.Panel3.TabIndex = 15
        '
        'LabelEqDamage
        '
        Me.LabelEqDamage.AutoSize = True
        Me.LabelEqDamage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEqDamage.Location = New System.Drawing.Point(10, 5)
        Me.LabelEqDamage.Name = "LabelEqDamage"
        Me.LabelEqDamage.Size = New System.Drawing.Size(203, 15)
        Me.LabelEqDamage.TabIndex = 13
        Me.LabelEqDamage.Text = "Equivalent damage to the pavement"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Damage, Me.JALVETRA, Me.Reference, Me.Equivalent_Damage})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 29)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(670, 140)
        Me.DataGridView1.TabIndex = 0
        '
        'Damage
        '
        Me.Damage.HeaderText = "Damage"
        Me.Damage.Name = "Damage"
        Me.Damage.ReadOnly = True
        Me.Damage.Width = 280
        '
        'JALVETRA
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.JALVETRA.DefaultCellStyle = DataGridViewCellStyle1
        Me.JALVETRA.HeaderText = "JALVETRA Vehicle"
        Me.JALVETRA.Name = "JALVETRA"
        Me.JALVETRA.ReadOnly = True
        Me.JALVETRA.Width = 120
        '
        'Reference
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Reference.DefaultCellStyle = DataGridViewCellStyle2
        Me.Reference.HeaderText = "Reference Veh. "
        Me.Reference.Name = "Reference"
        Me.Reference.ReadOnly = True
        Me.Reference.Width = 120
        '
        'Equivalent_Damage
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Equivalent_Damage.DefaultCellStyle = DataGridViewCellStyle3
        Me.Equivalent_Damage.HeaderText = "Equivalent damage "
        Me.Equivalent_Damage.Name = "Equivalent_Damage"
        Me.Equivalent_Damage.ReadOnly = True
        Me.Equivalent_Damage.Width = 130
        '
        'tablePavement
        '
        Me.tablePavement.AllowUserToAddRows = False
        Me.tablePavement.AllowUserToDeleteRows = False
        Me.tablePavement.AllowUserToResizeColumns = False
        Me.tablePavement.AllowUserToResizeRows = False
        Me.tablePavement.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tablePavement.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tablePavement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tablePavement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.CriticalStrain, Me.DataGridViewTextBoxColumn7})
        Me.tablePavement.Location = New System.Drawing.Point(13, 175)
        Me.tablePavement.Name = "tablePavement"
        Me.tablePavement.ReadOnly = True
        Me.tablePavement.RowHeadersVisible = False
        Me.tablePavement.Size = New System.Drawing.Size(670, 165)
        Me.tablePavement.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn1.HeaderText = "Id."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn2.HeaderText = "Material"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn3.HeaderText = "Depth (mm)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 85
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn4.HeaderText = "Thickness (mm)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 85
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn5.HeaderText = "Modulus (MPa)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 85
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn6.HeaderText = "μ"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 85
        '
        'CriticalStrain
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.CriticalStrain.DefaultCellStyle = DataGridViewCellStyle4
        Me.CriticalStrain.HeaderText = "Critical strain (με)"
        Me.CriticalStrain.Name = "CriticalStrain"
        Me.CriticalStrain.ReadOnly = True
        Me.CriticalStrain.Width = 85
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn7.HeaderText = "Interface"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 85
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LabelResponse)
        Me.Panel1.Controls.Add(Me.LabelDepth)
        Me.Panel1.Controls.Add(Me.ComboBoxStressType)
        Me.Panel1.Controls.Add(Me.ComboBoxDepth)
        Me.Panel1.Controls.Add(Me.LabelStressType)
        Me.Panel1.Controls.Add(Me.ck_reference)
        Me.Panel1.Location = New System.Drawing.Point(706, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(460, 80)
        Me.Panel1.TabIndex = 14
        '
        'LabelResponse
        '
        Me.LabelResponse.AutoSize = True
        Me.LabelResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResponse.Location = New System.Drawing.Point(10, 5)
        Me.LabelResponse.Name = "LabelResponse"
        Me.LabelResponse.Size = New System.Drawing.Size(182, 15)
        Me.LabelResponse.TabIndex = 12
        Me.LabelResponse.Text = "Structural response assessment"
        '
        'LabelDepth
        '
        Me.LabelDepth.AutoSize = True
        Me.LabelDepth.Location = New System.Drawing.Point(206, 26)
        Me.LabelDepth.Name = "LabelDepth"
        Me.LabelDepth.Size = New System.Drawing.Size(61, 13)
        Me.LabelDepth.TabIndex = 13
        Me.LabelDepth.Text = "Depth (mm)"
        '
        'ComboBoxStressType
        '
        Me.ComboBoxStressType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStressType.FormattingEnabled = True
        Me.ComboBoxStressType.Items.AddRange(New Object() {"Stress X", "Stress Y", "Stress Z", "Strain X", "Strain Y", "Strain Z", "Principal Stress 1", "Principal Stress 3"})
        Me.ComboBoxStressType.Location = New System.Drawing.Point(27, 44)
        Me.ComboBoxStressType.Name = "ComboBoxStressType"
        Me.ComboBoxStressType.Size = New System.Drawing.Size(140, 21)
        Me.ComboBoxStressType.TabIndex = 10
        '
        'ComboBoxDepth
        '
        Me.ComboBoxDepth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDepth.FormattingEnabled = True
        Me.ComboBoxDepth.Location = New System.Drawing.Point(206, 44)
        Me.ComboBoxDepth.Name = "ComboBoxDepth"
        Me.ComboBoxDepth.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxDepth.TabIndex = 9
        '
        'LabelStressType
        '
        Me.LabelStressType.AutoSize = True
        Me.LabelStressType.Location = New System.Drawing.Point(27, 26)
        Me.LabelStressType.Name = "LabelStressType"
        Me.LabelStressType.Size = New System.Drawing.Size(59, 13)
        Me.LabelStressType.TabIndex = 12
        Me.LabelStressType.Text = "Stress type"
        '
        'ck_reference
        '
        Me.ck_reference.AutoSize = True
        Me.ck_reference.Location = New System.Drawing.Point(335, 46)
        Me.ck_reference.Name = "ck_reference"
        Me.ck_reference.Size = New System.Drawing.Size(103, 17)
        Me.ck_reference.TabIndex = 11
        Me.ck_reference.Text = "Reference truck"
        Me.ck_reference.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DataGridXYZ_Suelo)
        Me.Panel2.Controls.Add(Me.DataGridXYZ_Granular)
        Me.Panel2.Controls.Add(Me.PlotView1)
        Me.Panel2.Location = New System.Drawing.Point(706, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(460, 578)
        Me.Panel2.TabIndex = 10
        '
        'DataGridXYZ_Suelo
        '
        Me.DataGridXYZ_Suelo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridXYZ_Suelo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridXYZ_Suelo.Location = New System.Drawing.Point(13, 135)
        Me.DataGridXYZ_Suelo.Name = "DataGridXYZ_Suelo"
        Me.DataGridXYZ_Suelo.Size = New System.Drawing.Size(359, 82)
        Me.DataGridXYZ_Suelo.TabIndex = 12
        Me.DataGridXYZ_Suelo.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "X"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Y"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Z"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridXYZ_Granular
        '
        Me.DataGridXYZ_Granular.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridXYZ_Granular.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.X, Me.Y, Me.Z})
        Me.DataGridXYZ_Granular.Location = New System.Drawing.Point(13, 29)
        Me.DataGridXYZ_Granular.Name = "DataGridXYZ_Granular"
        Me.DataGridXYZ_Granular.Size = New System.Drawing.Size(359, 82)
        Me.DataGridXYZ_Granular.TabIndex = 11
        Me.DataGridXYZ_Granular.Visible = False
        '
        'X
        '
        Me.X.HeaderText = "X"
        Me.X.Name = "X"
        '
        'Y
        '
        Me.Y.HeaderText = "Y"
        Me.Y.Name = "Y"
        '
        'Z
        '
        Me.Z.HeaderText = "Z"
        Me.Z.Name = "Z"
        '
        'PlotView1
        '
        Me.PlotView1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PlotView1.Location = New System.Drawing.Point(23, 3)
        Me.PlotView1.Name = "PlotView1"
        Me.PlotView1.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotView1.Size = New System.Drawing.Size(415, 570)
        Me.PlotView1.TabIndex = 5
        Me.PlotView1.Text = "PlotView1"
        Me.PlotView1.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotView1.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotView1.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.pnlDeformGranulares)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1172, 674)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Performance assesment"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.CheckBoxReferenceDamage)
        Me.Panel5.Controls.Add(Me.lblDepthDamage)
        Me.Panel5.Controls.Add(Me.LabelTypeDamage)
        Me.Panel5.Controls.Add(Me.ComboBoxTypeDamage)
        Me.Panel5.Controls.Add(Me.ComboBoxDepthDamageGranular)
        Me.Panel5.Location = New System.Drawing.Point(6, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(435, 85)
        Me.Panel5.TabIndex = 11
        '
        'CheckBoxReferenceDamage
        '
        Me.CheckBoxReferenceDamage.AutoSize = True
        Me.CheckBoxReferenceDamage.Location = New System.Drawing.Point(21, 8)
        Me.CheckBoxReferenceDamage.Name = "CheckBoxReferenceDamage"
        Me.CheckBoxReferenceDamage.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxReferenceDamage.TabIndex = 17
        Me.CheckBoxReferenceDamage.Text = "Reference truck"
        Me.CheckBoxReferenceDamage.UseVisualStyleBackColor = True
        '
        'lblDepthDamage
        '
        Me.lblDepthDamage.AutoSize = True
        Me.lblDepthDamage.Location = New System.Drawing.Point(311, 31)
        Me.lblDepthDamage.Name = "lblDepthDamage"
        Me.lblDepthDamage.Size = New System.Drawing.Size(61, 13)
        Me.lblDepthDamage.TabIndex = 16
        Me.lblDepthDamage.Text = "Depth (mm)"
        Me.lblDepthDamage.Visible = False
        '
        'LabelTypeDamage
        '
        Me.LabelTypeDamage.AutoSize = True
        Me.LabelTypeDamage.Location = New System.Drawing.Point(21, 31)
        Me.LabelTypeDamage.Name = "LabelTypeDamage"
        Me.LabelTypeDamage.Size = New System.Drawing.Size(84, 13)
        Me.LabelTypeDamage.TabIndex = 15
        Me.LabelTypeDamage.Text = "Type of damage"
        '
        'ComboBoxTypeDamage
        '
        Me.ComboBoxTypeDamage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTypeDamage.FormattingEnabled = True
        Me.ComboBoxTypeDamage.Items.AddRange(New Object() {"Asphalt concrete (fatigue)", "Asphalt concrete (permanent deformation)", "Granular materials (permanent deformation)", "Subgrade soil (permanent deformation)"})
        Me.ComboBoxTypeDamage.Location = New System.Drawing.Point(21, 47)
        Me.ComboBoxTypeDamage.Name = "ComboBoxTypeDamage"
        Me.ComboBoxTypeDamage.Size = New System.Drawing.Size(260, 21)
        Me.ComboBoxTypeDamage.TabIndex = 7
        '
        'ComboBoxDepthDamageGranular
        '
        Me.ComboBoxDepthDamageGranular.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDepthDamageGranular.FormattingEnabled = True
        Me.ComboBoxDepthDamageGranular.Location = New System.Drawing.Point(311, 47)
        Me.ComboBoxDepthDamageGranular.Name = "ComboBoxDepthDamageGranular"
        Me.ComboBoxDepthDamageGranular.Size = New System.Drawing.Size(90, 21)
        Me.ComboBoxDepthDamageGranular.TabIndex = 6
        Me.ComboBoxDepthDamageGranular.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Plot_Performance)
        Me.Panel6.Location = New System.Drawing.Point(6, 97)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(435, 569)
        Me.Panel6.TabIndex = 12
        '
        'Plot_Performance
        '
        Me.Plot_Performance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Plot_Performance.Location = New System.Drawing.Point(0, 0)
        Me.Plot_Performance.Name = "Plot_Performance"
        Me.Plot_Performance.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.Plot_Performance.Size = New System.Drawing.Size(433, 567)
        Me.Plot_Performance.TabIndex = 9
        Me.Plot_Performance.Text = "PlotView2"
        Me.Plot_Performance.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.Plot_Performance.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Plot_Performance.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'pnlDeformGranulares
        '
        Me.pnlDeformGranulares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDeformGranulares.Controls.Add(Me.Plot_ep_t)
        Me.pnlDeformGranulares.Controls.Add(Me.LabelPBD)
        Me.pnlDeformGranulares.Controls.Add(Me.PlotLimitState)
        Me.pnlDeformGranulares.Controls.Add(Me.Plot_s3_t)
        Me.pnlDeformGranulares.Controls.Add(Me.Plot_q_t)
        Me.pnlDeformGranulares.Location = New System.Drawing.Point(447, 6)
        Me.pnlDeformGranulares.Name = "pnlDeformGranulares"
        Me.pnlDeformGranulares.Size = New System.Drawing.Size(720, 660)
        Me.pnlDeformGranulares.TabIndex = 13
        Me.pnlDeformGranulares.Visible = False
        '
        'Plot_ep_t
        '
        Me.Plot_ep_t.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Plot_ep_t.Location = New System.Drawing.Point(11, 345)
        Me.Plot_ep_t.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.Plot_ep_t.Name = "Plot_ep_t"
        Me.Plot_ep_t.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.Plot_ep_t.Size = New System.Drawing.Size(350, 305)
        Me.Plot_ep_t.TabIndex = 19
        Me.Plot_ep_t.Text = "PlotView4"
        Me.Plot_ep_t.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.Plot_ep_t.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Plot_ep_t.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'LabelPBD
        '
        Me.LabelPBD.AutoSize = True
        Me.LabelPBD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPBD.Location = New System.Drawing.Point(10, 5)
        Me.LabelPBD.Name = "LabelPBD"
        Me.LabelPBD.Size = New System.Drawing.Size(234, 15)
        Me.LabelPBD.TabIndex = 15
        Me.LabelPBD.Text = "Permanent deformation in granular layers"
        '
        'PlotLimitState
        '
        Me.PlotLimitState.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PlotLimitState.Location = New System.Drawing.Point(11, 34)
        Me.PlotLimitState.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.PlotLimitState.Name = "PlotLimitState"
        Me.PlotLimitState.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotLimitState.Size = New System.Drawing.Size(350, 305)
        Me.PlotLimitState.TabIndex = 18
        Me.PlotLimitState.Text = "PlotView3"
        Me.PlotLimitState.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotLimitState.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotLimitState.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'Plot_s3_t
        '
        Me.Plot_s3_t.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Plot_s3_t.Location = New System.Drawing.Point(368, 345)
        Me.Plot_s3_t.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.Plot_s3_t.Name = "Plot_s3_t"
        Me.Plot_s3_t.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.Plot_s3_t.Size = New System.Drawing.Size(340, 280)
        Me.Plot_s3_t.TabIndex = 20
        Me.Plot_s3_t.Text = "PlotView4"
        Me.Plot_s3_t.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.Plot_s3_t.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Plot_s3_t.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'Plot_q_t
        '
        Me.Plot_q_t.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Plot_q_t.Location = New System.Drawing.Point(368, 59)
        Me.Plot_q_t.Margin = New System.Windows.Forms.Padding(3, 3, 50, 3)
        Me.Plot_q_t.Name = "Plot_q_t"
        Me.Plot_q_t.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.Plot_q_t.Size = New System.Drawing.Size(340, 280)
        Me.Plot_q_t.TabIndex = 16
        Me.Plot_q_t.Text = "PlotView3"
        Me.Plot_q_t.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.Plot_q_t.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.Plot_q_t.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.TabControl2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1172, 674)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Résultats"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.PlotViewDP_Prob)
        Me.Panel7.Controls.Add(Me.Chart1)
        Me.Panel7.Controls.Add(Me.TextBoxL)
        Me.Panel7.Controls.Add(Me.TextBoxNess)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Location = New System.Drawing.Point(7, 240)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1148, 377)
        Me.Panel7.TabIndex = 228
        '
        'PlotViewDP_Prob
        '
        Me.PlotViewDP_Prob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlotViewDP_Prob.Location = New System.Drawing.Point(569, 3)
        Me.PlotViewDP_Prob.Name = "PlotViewDP_Prob"
        Me.PlotViewDP_Prob.PanCursor = System.Windows.Forms.Cursors.Hand
        Me.PlotViewDP_Prob.Size = New System.Drawing.Size(570, 421)
        Me.PlotViewDP_Prob.TabIndex = 18
        Me.PlotViewDP_Prob.Text = "PlotView2"
        Me.PlotViewDP_Prob.ZoomHorizontalCursor = System.Windows.Forms.Cursors.SizeWE
        Me.PlotViewDP_Prob.ZoomRectangleCursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.PlotViewDP_Prob.ZoomVerticalCursor = System.Windows.Forms.Cursors.SizeNS
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(9, 3)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "DP"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.Name = "DP+Z*S0"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Legend = "Legend1"
        Series3.Name = "DP-Z*S0"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series4.Legend = "Legend1"
        Series4.Name = "DP (véhicule hors normes)"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(570, 417)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'TextBoxL
        '
        Me.TextBoxL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxL.Location = New System.Drawing.Point(317, 90)
        Me.TextBoxL.Name = "TextBoxL"
        Me.TextBoxL.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxL.TabIndex = 210
        Me.TextBoxL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxNess
        '
        Me.TextBoxNess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNess.Location = New System.Drawing.Point(425, 90)
        Me.TextBoxNess.Name = "TextBoxNess"
        Me.TextBoxNess.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxNess.TabIndex = 210
        Me.TextBoxNess.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(221, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 31)
        Me.Label8.TabIndex = 209
        Me.Label8.Text = "L (en kN) :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(349, 86)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 31)
        Me.Label9.TabIndex = 209
        Me.Label9.Text = "Ness :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(3, 16)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1156, 222)
        Me.TabControl2.TabIndex = 227
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.LabelDureeVie)
        Me.TabPage3.Controls.Add(Me.TextBoxTauxAccr)
        Me.TabPage3.Controls.Add(Me.Label_pss)
        Me.TabPage3.Controls.Add(Me.LabelTauxAccr)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.TextBoxDureeVie)
        Me.TabPage3.Controls.Add(Me.NumericUpDownAnneeConstr)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.TextBoxECASconcep)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TextBoxDPcrit)
        Me.TabPage3.Controls.Add(Me.TextBoxDL)
        Me.TabPage3.Controls.Add(Me.TextBoxECASconsom)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.NumericUpDownR)
        Me.TabPage3.Controls.Add(Me.LabelS0)
        Me.TabPage3.Controls.Add(Me.DPadm)
        Me.TabPage3.Controls.Add(Me.NumericUpDownS0)
        Me.TabPage3.Controls.Add(Me.NumericUpDownAnneePass)
        Me.TabPage3.Controls.Add(Me.LabelECASr)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1148, 196)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Considérations pour l'analyse"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'LabelDureeVie
        '
        Me.LabelDureeVie.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDureeVie.Location = New System.Drawing.Point(461, 90)
        Me.LabelDureeVie.Name = "LabelDureeVie"
        Me.LabelDureeVie.Size = New System.Drawing.Size(178, 17)
        Me.LabelDureeVie.TabIndex = 225
        Me.LabelDureeVie.Text = "Durée de vie (en années) :"
        '
        'TextBoxTauxAccr
        '
        Me.TextBoxTauxAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTauxAccr.Location = New System.Drawing.Point(645, 53)
        Me.TextBoxTauxAccr.Name = "TextBoxTauxAccr"
        Me.TextBoxTauxAccr.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxTauxAccr.TabIndex = 224
        Me.TextBoxTauxAccr.Text = "2"
        Me.TextBoxTauxAccr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_pss
        '
        Me.Label_pss.AutoSize = True
        Me.Label_pss.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pss.Location = New System.Drawing.Point(642, 125)
        Me.Label_pss.Name = "Label_pss"
        Me.Label_pss.Size = New System.Drawing.Size(13, 13)
        Me.Label_pss.TabIndex = 209
        Me.Label_pss.Text = "0"
        Me.Label_pss.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTauxAccr
        '
        Me.LabelTauxAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTauxAccr.Location = New System.Drawing.Point(440, 56)
        Me.LabelTauxAccr.Name = "LabelTauxAccr"
        Me.LabelTauxAccr.Size = New System.Drawing.Size(199, 17)
        Me.LabelTauxAccr.TabIndex = 223
        Me.LabelTauxAccr.Text = "Taux d'accroissement (en %) :"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 31)
        Me.Label4.TabIndex = 209
        Me.Label4.Text = "Déformation permanente admissible (en mm) :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxDureeVie
        '
        Me.TextBoxDureeVie.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDureeVie.Location = New System.Drawing.Point(645, 87)
        Me.TextBoxDureeVie.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.TextBoxDureeVie.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TextBoxDureeVie.Name = "TextBoxDureeVie"
        Me.TextBoxDureeVie.Size = New System.Drawing.Size(90, 19)
        Me.TextBoxDureeVie.TabIndex = 20
        Me.TextBoxDureeVie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxDureeVie.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDownAnneeConstr
        '
        Me.NumericUpDownAnneeConstr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAnneeConstr.Location = New System.Drawing.Point(310, 19)
        Me.NumericUpDownAnneeConstr.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownAnneeConstr.Name = "NumericUpDownAnneeConstr"
        Me.NumericUpDownAnneeConstr.Size = New System.Drawing.Size(90, 19)
        Me.NumericUpDownAnneeConstr.TabIndex = 20
        Me.NumericUpDownAnneeConstr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownAnneeConstr.Value = New Decimal(New Integer() {2015, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(297, 31)
        Me.Label6.TabIndex = 209
        Me.Label6.Text = "Déform perm. critique plus probable (en mm):"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(84, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(220, 31)
        Me.Label7.TabIndex = 209
        Me.Label7.Text = "ΔL (en kN) :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(764, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 31)
        Me.Label3.TabIndex = 209
        Me.Label3.Text = "ÉCAS - consommés (en millions) :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxECASconcep
        '
        Me.TextBoxECASconcep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxECASconcep.Location = New System.Drawing.Point(645, 19)
        Me.TextBoxECASconcep.Name = "TextBoxECASconcep"
        Me.TextBoxECASconcep.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxECASconcep.TabIndex = 210
        Me.TextBoxECASconcep.Text = "5"
        Me.TextBoxECASconcep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(46, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 17)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Année de construction de la chaussée :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxDPcrit
        '
        Me.TextBoxDPcrit.Enabled = False
        Me.TextBoxDPcrit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDPcrit.Location = New System.Drawing.Point(310, 156)
        Me.TextBoxDPcrit.Name = "TextBoxDPcrit"
        Me.TextBoxDPcrit.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxDPcrit.TabIndex = 210
        Me.TextBoxDPcrit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDL
        '
        Me.TextBoxDL.Enabled = False
        Me.TextBoxDL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDL.Location = New System.Drawing.Point(310, 121)
        Me.TextBoxDL.Name = "TextBoxDL"
        Me.TextBoxDL.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxDL.TabIndex = 210
        Me.TextBoxDL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxECASconsom
        '
        Me.TextBoxECASconsom.Enabled = False
        Me.TextBoxECASconsom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxECASconsom.Location = New System.Drawing.Point(990, 19)
        Me.TextBoxECASconsom.Name = "TextBoxECASconsom"
        Me.TextBoxECASconsom.Size = New System.Drawing.Size(90, 20)
        Me.TextBoxECASconsom.TabIndex = 210
        Me.TextBoxECASconsom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(294, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Année de passage du véhicule hors normes :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDownR
        '
        Me.NumericUpDownR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownR.Location = New System.Drawing.Point(990, 53)
        Me.NumericUpDownR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDownR.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownR.Name = "NumericUpDownR"
        Me.NumericUpDownR.Size = New System.Drawing.Size(90, 19)
        Me.NumericUpDownR.TabIndex = 206
        Me.NumericUpDownR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownR.Value = New Decimal(New Integer() {95, 0, 0, 0})
        '
        'LabelS0
        '
        Me.LabelS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelS0.Location = New System.Drawing.Point(840, 88)
        Me.LabelS0.Name = "LabelS0"
        Me.LabelS0.Size = New System.Drawing.Size(144, 20)
        Me.LabelS0.TabIndex = 207
        Me.LabelS0.Text = "Écart-type (S0) :"
        Me.LabelS0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DPadm
        '
        Me.DPadm.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DPadm.Location = New System.Drawing.Point(310, 87)
        Me.DPadm.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.DPadm.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.DPadm.Name = "DPadm"
        Me.DPadm.Size = New System.Drawing.Size(90, 19)
        Me.DPadm.TabIndex = 206
        Me.DPadm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DPadm.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownS0
        '
        Me.NumericUpDownS0.DecimalPlaces = 2
        Me.NumericUpDownS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownS0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownS0.Location = New System.Drawing.Point(990, 87)
        Me.NumericUpDownS0.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownS0.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericUpDownS0.Name = "NumericUpDownS0"
        Me.NumericUpDownS0.Size = New System.Drawing.Size(90, 19)
        Me.NumericUpDownS0.TabIndex = 206
        Me.NumericUpDownS0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownS0.Value = New Decimal(New Integer() {45, 0, 0, 131072})
        '
        'NumericUpDownAnneePass
        '
        Me.NumericUpDownAnneePass.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownAnneePass.Location = New System.Drawing.Point(310, 53)
        Me.NumericUpDownAnneePass.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownAnneePass.Name = "NumericUpDownAnneePass"
        Me.NumericUpDownAnneePass.Size = New System.Drawing.Size(90, 19)
        Me.NumericUpDownAnneePass.TabIndex = 20
        Me.NumericUpDownAnneePass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownAnneePass.Value = New Decimal(New Integer() {2022, 0, 0, 0})
        '
        'LabelECASr
        '
        Me.LabelECASr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECASr.Location = New System.Drawing.Point(419, 15)
        Me.LabelECASr.Name = "LabelECASr"
        Me.LabelECASr.Size = New System.Drawing.Size(220, 31)
        Me.LabelECASr.TabIndex = 209
        Me.LabelECASr.Text = "ÉCAS - conception (en millions) :"
        Me.LabelECASr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(774, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(210, 17)
        Me.Label5.TabIndex = 207
        Me.Label5.Text = "Fiabilité (R) (en %) :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1185, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "PrintPDF"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(117, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'frmResults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 733)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResults"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Results of the analysis"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage0.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tablePavement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridXYZ_Suelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridXYZ_Granular, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.pnlDeformGranulares.ResumeLayout(False)
        Me.pnlDeformGranulares.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.TextBoxDureeVie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnneeConstr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DPadm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownS0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnneePass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
