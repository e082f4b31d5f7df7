Partial Class frmConditions
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConditions))
        Me.btnValidate = New System.Windows.Forms.Button()
        Me.climaBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.climaDS = New renriLio.BD_renriLioDataSet()
        Me.cbSeason = New System.Windows.Forms.ComboBox()
        Me.climaTA = New renriLio.BD_renriLioDataSetTableAdapters.ConditionClimatiqueTableAdapter()
        Me.AirTemp = New System.Windows.Forms.NumericUpDown()
        Me.cbStation = New System.Windows.Forms.ComboBox()
        Me.ckDataBase = New System.Windows.Forms.CheckBox()
        Me.ckUserValue = New System.Windows.Forms.CheckBox()
        Me.lbStation = New System.Windows.Forms.Label()
        Me.lbSeason = New System.Windows.Forms.Label()
        Me.lbAirTemp = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlGranular = New System.Windows.Forms.Panel()
        Me.pnlTablaGranular = New System.Windows.Forms.Panel()
        Me.Sw_10 = New System.Windows.Forms.TextBox()
        Me.Sw_9 = New System.Windows.Forms.TextBox()
        Me.Sw_8 = New System.Windows.Forms.TextBox()
        Me.Sw_7 = New System.Windows.Forms.TextBox()
        Me.Sw_6 = New System.Windows.Forms.TextBox()
        Me.Sw_5 = New System.Windows.Forms.TextBox()
        Me.Sw_4 = New System.Windows.Forms.TextBox()
        Me.Sw_3 = New System.Windows.Forms.TextBox()
        Me.Sw_2 = New System.Windows.Forms.TextBox()
        Me.Sw_1 = New System.Windows.Forms.TextBox()
        Me.gd_10 = New System.Windows.Forms.TextBox()
        Me.gd_9 = New System.Windows.Forms.TextBox()
        Me.gd_8 = New System.Windows.Forms.TextBox()
        Me.gd_7 = New System.Windows.Forms.TextBox()
        Me.gd_6 = New System.Windows.Forms.TextBox()
        Me.gd_5 = New System.Windows.Forms.TextBox()
        Me.gd_4 = New System.Windows.Forms.TextBox()
        Me.gd_3 = New System.Windows.Forms.TextBox()
        Me.gd_2 = New System.Windows.Forms.TextBox()
        Me.gd_1 = New System.Windows.Forms.TextBox()
        Me.cbMaterial10 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_10 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial9 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_9 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial8 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_8 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial7 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_7 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial6 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_6 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial5 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_5 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial4 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_4 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial3 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_3 = New renriLio.BD_renriLioDataSet()
        Me.cbMaterial2 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_2 = New renriLio.BD_renriLioDataSet()
        Me.ckLimitState10 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState9 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState8 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState7 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState6 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState5 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState4 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState3 = New System.Windows.Forms.CheckBox()
        Me.ckLimitState2 = New System.Windows.Forms.CheckBox()
        Me.layer10 = New System.Windows.Forms.Label()
        Me.layer9 = New System.Windows.Forms.Label()
        Me.layer8 = New System.Windows.Forms.Label()
        Me.layer7 = New System.Windows.Forms.Label()
        Me.layer6 = New System.Windows.Forms.Label()
        Me.layer5 = New System.Windows.Forms.Label()
        Me.layer4 = New System.Windows.Forms.Label()
        Me.layer3 = New System.Windows.Forms.Label()
        Me.layer2 = New System.Windows.Forms.Label()
        Me.b2_10 = New System.Windows.Forms.Label()
        Me.b2_9 = New System.Windows.Forms.Label()
        Me.b2_8 = New System.Windows.Forms.Label()
        Me.b2_7 = New System.Windows.Forms.Label()
        Me.b2_6 = New System.Windows.Forms.Label()
        Me.b2_5 = New System.Windows.Forms.Label()
        Me.b2_4 = New System.Windows.Forms.Label()
        Me.b2_3 = New System.Windows.Forms.Label()
        Me.b2_2 = New System.Windows.Forms.Label()
        Me.material10 = New System.Windows.Forms.Label()
        Me.c1_10 = New System.Windows.Forms.Label()
        Me.material9 = New System.Windows.Forms.Label()
        Me.c1_9 = New System.Windows.Forms.Label()
        Me.material8 = New System.Windows.Forms.Label()
        Me.c1_8 = New System.Windows.Forms.Label()
        Me.material7 = New System.Windows.Forms.Label()
        Me.c1_7 = New System.Windows.Forms.Label()
        Me.material6 = New System.Windows.Forms.Label()
        Me.c1_6 = New System.Windows.Forms.Label()
        Me.b1_10 = New System.Windows.Forms.Label()
        Me.material5 = New System.Windows.Forms.Label()
        Me.b1_9 = New System.Windows.Forms.Label()
        Me.c1_5 = New System.Windows.Forms.Label()
        Me.b1_8 = New System.Windows.Forms.Label()
        Me.material4 = New System.Windows.Forms.Label()
        Me.b1_7 = New System.Windows.Forms.Label()
        Me.c1_4 = New System.Windows.Forms.Label()
        Me.b1_6 = New System.Windows.Forms.Label()
        Me.material3 = New System.Windows.Forms.Label()
        Me.b1_5 = New System.Windows.Forms.Label()
        Me.c1_3 = New System.Windows.Forms.Label()
        Me.b1_4 = New System.Windows.Forms.Label()
        Me.material2 = New System.Windows.Forms.Label()
        Me.b1_3 = New System.Windows.Forms.Label()
        Me.c1_2 = New System.Windows.Forms.Label()
        Me.b1_2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbMaterial1 = New System.Windows.Forms.ComboBox()
        Me.Perezmodelo_BS_1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_DS_1 = New renriLio.BD_renriLioDataSet()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ckLimitState1 = New System.Windows.Forms.CheckBox()
        Me.layer1 = New System.Windows.Forms.Label()
        Me.b2_1 = New System.Windows.Forms.Label()
        Me.material1 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.c1_1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.b1_1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ckGranular_PD = New System.Windows.Forms.CheckBox()
        Me.cbGranular_PD = New System.Windows.Forms.ComboBox()
        Me.ckGranular = New System.Windows.Forms.CheckBox()
        Me.cbSoil_PD = New System.Windows.Forms.ComboBox()
        Me.Soil_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Soil_DS = New renriLio.BD_renriLioDataSet()
        Me.ckSoil = New System.Windows.Forms.CheckBox()
        Me.ckSoil_PD = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbl_Subgrade = New System.Windows.Forms.Label()
        Me.lbl_Granular = New System.Windows.Forms.Label()
        Me.lbl_AC = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.pnlAC_conditions = New System.Windows.Forms.Panel()
        Me.pnlDefPerm_AC = New System.Windows.Forms.Panel()
        Me.cbAC_PD = New System.Windows.Forms.ComboBox()
        Me.PermDefAC_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.PermDefAC_DS = New renriLio.BD_renriLioDataSet()
        Me.AC_br3 = New System.Windows.Forms.Label()
        Me.AC_Kr3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AC_br2 = New System.Windows.Forms.Label()
        Me.AC_Kr2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AC_br1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AC_Kr1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ckAC_PD = New System.Windows.Forms.CheckBox()
        Me.pnlFatigue = New System.Windows.Forms.Panel()
        Me.LabelWarning = New System.Windows.Forms.Label()
        Me.pnlKF1 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBoxVolumeVide = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBoxVolumeAsphalt = New System.Windows.Forms.TextBox()
        Me.Kf3 = New System.Windows.Forms.Label()
        Me.FatigueAC_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Kf2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Kf1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cf = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ckAC_Fatigue = New System.Windows.Forms.CheckBox()
        Me.cbAC_Fatigue = New System.Windows.Forms.ComboBox()
        Me.pnlHomsi = New System.Windows.Forms.Panel()
        Me.Homsi_e = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Homsi_d = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Homsi_c = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Homsi_b = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Homsi_a = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.ckAC = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.loiEndomagement_TA = New renriLio.BD_renriLioDataSetTableAdapters.LoiEndommagementTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.pnlSoil = New System.Windows.Forms.Panel()
        Me.pnlSoil_PerezModel = New System.Windows.Forms.Panel()
        Me.Sw_Soil = New System.Windows.Forms.TextBox()
        Me.gd_Soil = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PerezModel_Soil_BS = New System.Windows.Forms.BindingSource(Me.components)
        Me.PerezModel_SoilDS = New renriLio.BD_renriLioDataSet()
        Me.b2_Soil = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.c1_Soil = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.b1_soil = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.LimitState_Soil = New System.Windows.Forms.CheckBox()
        Me.Kr2 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Kr1 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Cr = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PerezBilodeauDoreTableAdapter = New renriLio.BD_renriLioDataSetTableAdapters.PerezBilodeauDoreTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.climaBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.climaDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlGranular.SuspendLayout()
        Me.pnlTablaGranular.SuspendLayout()
        CType(Me.Perezmodelo_BS_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perezmodelo_BS_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_DS_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soil_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soil_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.pnlAC_conditions.SuspendLayout()
        Me.pnlDefPerm_AC.SuspendLayout()
        CType(Me.PermDefAC_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PermDefAC_DS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFatigue.SuspendLayout()
        Me.pnlKF1.SuspendLayout()
        CType(Me.FatigueAC_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHomsi.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.pnlSoil.SuspendLayout()
        Me.pnlSoil_PerezModel.SuspendLayout()
        CType(Me.PerezModel_Soil_BS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PerezModel_SoilDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValidate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.ForeColor = System.Drawing.Color.White
        Me.btnValidate.Location = New System.Drawing.Point(782, 116)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(97, 25)
        Me.btnValidate.TabIndex = 29
        Me.btnValidate.Text = "Validate"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'climaBS
        '
        Me.climaBS.DataMember = "ConditionClimatique"
        Me.climaBS.DataSource = Me.climaDS
        '
        'climaDS
        '
        Me.climaDS.DataSetName = "BD_renriLioDataSet"
        Me.climaDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbSeason
        '
        Me.cbSeason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSeason.FormattingEnabled = True
        Me.cbSeason.Items.AddRange(New Object() {"Summer", "Fall", "Winter", "Spring (start)", "Sping (end)"})
        Me.cbSeason.Location = New System.Drawing.Point(217, 61)
        Me.cbSeason.Name = "cbSeason"
        Me.cbSeason.Size = New System.Drawing.Size(121, 21)
        Me.cbSeason.TabIndex = 4
        '
        'climaTA
        '
        Me.climaTA.ClearBeforeFill = True
        '
        'AirTemp
        '
        Me.AirTemp.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.climaBS, "TemperatureEte", True))
        Me.AirTemp.DecimalPlaces = 2
        Me.AirTemp.Enabled = False
        Me.AirTemp.Location = New System.Drawing.Point(353, 61)
        Me.AirTemp.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.AirTemp.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.AirTemp.Name = "AirTemp"
        Me.AirTemp.Size = New System.Drawing.Size(90, 20)
        Me.AirTemp.TabIndex = 5
        Me.AirTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbStation
        '
        Me.cbStation.DataSource = Me.climaBS
        Me.cbStation.DisplayMember = "Cle"
        Me.cbStation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStation.FormattingEnabled = True
        Me.cbStation.Location = New System.Drawing.Point(15, 61)
        Me.cbStation.Name = "cbStation"
        Me.cbStation.Size = New System.Drawing.Size(187, 21)
        Me.cbStation.TabIndex = 3
        Me.cbStation.ValueMember = "Cle"
        '
        'ckDataBase
        '
        Me.ckDataBase.AutoSize = True
        Me.ckDataBase.Checked = True
        Me.ckDataBase.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckDataBase.Location = New System.Drawing.Point(3, 3)
        Me.ckDataBase.Name = "ckDataBase"
        Me.ckDataBase.Size = New System.Drawing.Size(156, 17)
        Me.ckDataBase.TabIndex = 1
        Me.ckDataBase.Text = "Temperature from database"
        Me.ckDataBase.UseVisualStyleBackColor = True
        '
        'ckUserValue
        '
        Me.ckUserValue.AutoSize = True
        Me.ckUserValue.Location = New System.Drawing.Point(221, 3)
        Me.ckUserValue.Name = "ckUserValue"
        Me.ckUserValue.Size = New System.Drawing.Size(145, 17)
        Me.ckUserValue.TabIndex = 2
        Me.ckUserValue.Text = "User-defined temperature"
        Me.ckUserValue.UseVisualStyleBackColor = True
        '
        'lbStation
        '
        Me.lbStation.AutoSize = True
        Me.lbStation.Location = New System.Drawing.Point(15, 39)
        Me.lbStation.Name = "lbStation"
        Me.lbStation.Size = New System.Drawing.Size(132, 13)
        Me.lbStation.TabIndex = 113
        Me.lbStation.Text = "Reference weather station"
        '
        'lbSeason
        '
        Me.lbSeason.AutoSize = True
        Me.lbSeason.Location = New System.Drawing.Point(217, 39)
        Me.lbSeason.Name = "lbSeason"
        Me.lbSeason.Size = New System.Drawing.Size(43, 13)
        Me.lbSeason.TabIndex = 113
        Me.lbSeason.Text = "Season"
        '
        'lbAirTemp
        '
        Me.lbAirTemp.AutoSize = True
        Me.lbAirTemp.Location = New System.Drawing.Point(353, 39)
        Me.lbAirTemp.Name = "lbAirTemp"
        Me.lbAirTemp.Size = New System.Drawing.Size(72, 13)
        Me.lbAirTemp.TabIndex = 113
        Me.lbAirTemp.Text = "Air Temp. (°C)"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pnlGranular)
        Me.Panel1.Controls.Add(Me.ckGranular)
        Me.Panel1.Location = New System.Drawing.Point(16, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(850, 320)
        Me.Panel1.TabIndex = 2
        '
        'pnlGranular
        '
        Me.pnlGranular.Controls.Add(Me.pnlTablaGranular)
        Me.pnlGranular.Controls.Add(Me.PictureBox3)
        Me.pnlGranular.Controls.Add(Me.ckGranular_PD)
        Me.pnlGranular.Controls.Add(Me.cbGranular_PD)
        Me.pnlGranular.Location = New System.Drawing.Point(18, 28)
        Me.pnlGranular.Name = "pnlGranular"
        Me.pnlGranular.Size = New System.Drawing.Size(820, 290)
        Me.pnlGranular.TabIndex = 18
        '
        'pnlTablaGranular
        '
        Me.pnlTablaGranular.AutoScroll = True
        Me.pnlTablaGranular.Controls.Add(Me.Sw_10)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_9)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_8)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_7)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_6)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_5)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_4)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_3)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_2)
        Me.pnlTablaGranular.Controls.Add(Me.Sw_1)
        Me.pnlTablaGranular.Controls.Add(Me.gd_10)
        Me.pnlTablaGranular.Controls.Add(Me.gd_9)
        Me.pnlTablaGranular.Controls.Add(Me.gd_8)
        Me.pnlTablaGranular.Controls.Add(Me.gd_7)
        Me.pnlTablaGranular.Controls.Add(Me.gd_6)
        Me.pnlTablaGranular.Controls.Add(Me.gd_5)
        Me.pnlTablaGranular.Controls.Add(Me.gd_4)
        Me.pnlTablaGranular.Controls.Add(Me.gd_3)
        Me.pnlTablaGranular.Controls.Add(Me.gd_2)
        Me.pnlTablaGranular.Controls.Add(Me.gd_1)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial10)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial9)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial8)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial7)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial6)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial5)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial4)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial3)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial2)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState10)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState9)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState8)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState7)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState6)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState5)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState4)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState3)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState2)
        Me.pnlTablaGranular.Controls.Add(Me.layer10)
        Me.pnlTablaGranular.Controls.Add(Me.layer9)
        Me.pnlTablaGranular.Controls.Add(Me.layer8)
        Me.pnlTablaGranular.Controls.Add(Me.layer7)
        Me.pnlTablaGranular.Controls.Add(Me.layer6)
        Me.pnlTablaGranular.Controls.Add(Me.layer5)
        Me.pnlTablaGranular.Controls.Add(Me.layer4)
        Me.pnlTablaGranular.Controls.Add(Me.layer3)
        Me.pnlTablaGranular.Controls.Add(Me.layer2)
        Me.pnlTablaGranular.Controls.Add(Me.b2_10)
        Me.pnlTablaGranular.Controls.Add(Me.b2_9)
        Me.pnlTablaGranular.Controls.Add(Me.b2_8)
        Me.pnlTablaGranular.Controls.Add(Me.b2_7)
        Me.pnlTablaGranular.Controls.Add(Me.b2_6)
        Me.pnlTablaGranular.Controls.Add(Me.b2_5)
        Me.pnlTablaGranular.Controls.Add(Me.b2_4)
        Me.pnlTablaGranular.Controls.Add(Me.b2_3)
        Me.pnlTablaGranular.Controls.Add(Me.b2_2)
        Me.pnlTablaGranular.Controls.Add(Me.material10)
        Me.pnlTablaGranular.Controls.Add(Me.c1_10)
        Me.pnlTablaGranular.Controls.Add(Me.material9)
        Me.pnlTablaGranular.Controls.Add(Me.c1_9)
        Me.pnlTablaGranular.Controls.Add(Me.material8)
        Me.pnlTablaGranular.Controls.Add(Me.c1_8)
        Me.pnlTablaGranular.Controls.Add(Me.material7)
        Me.pnlTablaGranular.Controls.Add(Me.c1_7)
        Me.pnlTablaGranular.Controls.Add(Me.material6)
        Me.pnlTablaGranular.Controls.Add(Me.c1_6)
        Me.pnlTablaGranular.Controls.Add(Me.b1_10)
        Me.pnlTablaGranular.Controls.Add(Me.material5)
        Me.pnlTablaGranular.Controls.Add(Me.b1_9)
        Me.pnlTablaGranular.Controls.Add(Me.c1_5)
        Me.pnlTablaGranular.Controls.Add(Me.b1_8)
        Me.pnlTablaGranular.Controls.Add(Me.material4)
        Me.pnlTablaGranular.Controls.Add(Me.b1_7)
        Me.pnlTablaGranular.Controls.Add(Me.c1_4)
        Me.pnlTablaGranular.Controls.Add(Me.b1_6)
        Me.pnlTablaGranular.Controls.Add(Me.material3)
        Me.pnlTablaGranular.Controls.Add(Me.b1_5)
        Me.pnlTablaGranular.Controls.Add(Me.c1_3)
        Me.pnlTablaGranular.Controls.Add(Me.b1_4)
        Me.pnlTablaGranular.Controls.Add(Me.material2)
        Me.pnlTablaGranular.Controls.Add(Me.b1_3)
        Me.pnlTablaGranular.Controls.Add(Me.c1_2)
        Me.pnlTablaGranular.Controls.Add(Me.b1_2)
        Me.pnlTablaGranular.Controls.Add(Me.Label17)
        Me.pnlTablaGranular.Controls.Add(Me.cbMaterial1)
        Me.pnlTablaGranular.Controls.Add(Me.Label18)
        Me.pnlTablaGranular.Controls.Add(Me.ckLimitState1)
        Me.pnlTablaGranular.Controls.Add(Me.layer1)
        Me.pnlTablaGranular.Controls.Add(Me.b2_1)
        Me.pnlTablaGranular.Controls.Add(Me.material1)
        Me.pnlTablaGranular.Controls.Add(Me.Label38)
        Me.pnlTablaGranular.Controls.Add(Me.Label27)
        Me.pnlTablaGranular.Controls.Add(Me.Label29)
        Me.pnlTablaGranular.Controls.Add(Me.Label19)
        Me.pnlTablaGranular.Controls.Add(Me.c1_1)
        Me.pnlTablaGranular.Controls.Add(Me.Label20)
        Me.pnlTablaGranular.Controls.Add(Me.Label22)
        Me.pnlTablaGranular.Controls.Add(Me.Label21)
        Me.pnlTablaGranular.Controls.Add(Me.b1_1)
        Me.pnlTablaGranular.Location = New System.Drawing.Point(3, 114)
        Me.pnlTablaGranular.Name = "pnlTablaGranular"
        Me.pnlTablaGranular.Size = New System.Drawing.Size(811, 175)
        Me.pnlTablaGranular.TabIndex = 28
        '
        'Sw_10
        '
        Me.Sw_10.Location = New System.Drawing.Point(697, 336)
        Me.Sw_10.Name = "Sw_10"
        Me.Sw_10.Size = New System.Drawing.Size(80, 20)
        Me.Sw_10.TabIndex = 29
        Me.Sw_10.Text = "50"
        Me.Sw_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_10.Visible = False
        '
        'Sw_9
        '
        Me.Sw_9.Location = New System.Drawing.Point(697, 305)
        Me.Sw_9.Name = "Sw_9"
        Me.Sw_9.Size = New System.Drawing.Size(80, 20)
        Me.Sw_9.TabIndex = 27
        Me.Sw_9.Text = "50"
        Me.Sw_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_9.Visible = False
        '
        'Sw_8
        '
        Me.Sw_8.Location = New System.Drawing.Point(697, 274)
        Me.Sw_8.Name = "Sw_8"
        Me.Sw_8.Size = New System.Drawing.Size(80, 20)
        Me.Sw_8.TabIndex = 24
        Me.Sw_8.Text = "50"
        Me.Sw_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_8.Visible = False
        '
        'Sw_7
        '
        Me.Sw_7.Location = New System.Drawing.Point(697, 243)
        Me.Sw_7.Name = "Sw_7"
        Me.Sw_7.Size = New System.Drawing.Size(80, 20)
        Me.Sw_7.TabIndex = 21
        Me.Sw_7.Text = "50"
        Me.Sw_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_7.Visible = False
        '
        'Sw_6
        '
        Me.Sw_6.Location = New System.Drawing.Point(697, 212)
        Me.Sw_6.Name = "Sw_6"
        Me.Sw_6.Size = New System.Drawing.Size(80, 20)
        Me.Sw_6.TabIndex = 18
        Me.Sw_6.Text = "50"
        Me.Sw_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_6.Visible = False
        '
        'Sw_5
        '
        Me.Sw_5.Location = New System.Drawing.Point(697, 181)
        Me.Sw_5.Name = "Sw_5"
        Me.Sw_5.Size = New System.Drawing.Size(80, 20)
        Me.Sw_5.TabIndex = 15
        Me.Sw_5.Text = "50"
        Me.Sw_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_5.Visible = False
        '
        'Sw_4
        '
        Me.Sw_4.Location = New System.Drawing.Point(697, 150)
        Me.Sw_4.Name = "Sw_4"
        Me.Sw_4.Size = New System.Drawing.Size(80, 20)
        Me.Sw_4.TabIndex = 12
        Me.Sw_4.Text = "50"
        Me.Sw_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_4.Visible = False
        '
        'Sw_3
        '
        Me.Sw_3.Location = New System.Drawing.Point(697, 119)
        Me.Sw_3.Name = "Sw_3"
        Me.Sw_3.Size = New System.Drawing.Size(80, 20)
        Me.Sw_3.TabIndex = 9
        Me.Sw_3.Text = "50"
        Me.Sw_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_3.Visible = False
        '
        'Sw_2
        '
        Me.Sw_2.Location = New System.Drawing.Point(697, 88)
        Me.Sw_2.Name = "Sw_2"
        Me.Sw_2.Size = New System.Drawing.Size(80, 20)
        Me.Sw_2.TabIndex = 6
        Me.Sw_2.Text = "50"
        Me.Sw_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_2.Visible = False
        '
        'Sw_1
        '
        Me.Sw_1.Location = New System.Drawing.Point(697, 57)
        Me.Sw_1.Name = "Sw_1"
        Me.Sw_1.Size = New System.Drawing.Size(80, 20)
        Me.Sw_1.TabIndex = 3
        Me.Sw_1.Text = "50"
        Me.Sw_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Sw_1.Visible = False
        '
        'gd_10
        '
        Me.gd_10.Location = New System.Drawing.Point(611, 336)
        Me.gd_10.Name = "gd_10"
        Me.gd_10.Size = New System.Drawing.Size(80, 20)
        Me.gd_10.TabIndex = 35
        Me.gd_10.Text = "2200"
        Me.gd_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_10.Visible = False
        '
        'gd_9
        '
        Me.gd_9.Location = New System.Drawing.Point(611, 305)
        Me.gd_9.Name = "gd_9"
        Me.gd_9.Size = New System.Drawing.Size(80, 20)
        Me.gd_9.TabIndex = 26
        Me.gd_9.Text = "2200"
        Me.gd_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_9.Visible = False
        '
        'gd_8
        '
        Me.gd_8.Location = New System.Drawing.Point(611, 274)
        Me.gd_8.Name = "gd_8"
        Me.gd_8.Size = New System.Drawing.Size(80, 20)
        Me.gd_8.TabIndex = 23
        Me.gd_8.Text = "2200"
        Me.gd_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_8.Visible = False
        '
        'gd_7
        '
        Me.gd_7.Location = New System.Drawing.Point(611, 243)
        Me.gd_7.Name = "gd_7"
        Me.gd_7.Size = New System.Drawing.Size(80, 20)
        Me.gd_7.TabIndex = 20
        Me.gd_7.Text = "2200"
        Me.gd_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_7.Visible = False
        '
        'gd_6
        '
        Me.gd_6.Location = New System.Drawing.Point(611, 212)
        Me.gd_6.Name = "gd_6"
        Me.gd_6.Size = New System.Drawing.Size(80, 20)
        Me.gd_6.TabIndex = 17
        Me.gd_6.Text = "2200"
        Me.gd_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_6.Visible = False
        '
        'gd_5
        '
        Me.gd_5.Location = New System.Drawing.Point(611, 181)
        Me.gd_5.Name = "gd_5"
        Me.gd_5.Size = New System.Drawing.Size(80, 20)
        Me.gd_5.TabIndex = 14
        Me.gd_5.Text = "2200"
        Me.gd_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_5.Visible = False
        '
        'gd_4
        '
        Me.gd_4.Location = New System.Drawing.Point(611, 150)
        Me.gd_4.Name = "gd_4"
        Me.gd_4.Size = New System.Drawing.Size(80, 20)
        Me.gd_4.TabIndex = 11
        Me.gd_4.Text = "2200"
        Me.gd_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_4.Visible = False
        '
        'gd_3
        '
        Me.gd_3.Location = New System.Drawing.Point(611, 119)
        Me.gd_3.Name = "gd_3"
        Me.gd_3.Size = New System.Drawing.Size(80, 20)
        Me.gd_3.TabIndex = 8
        Me.gd_3.Text = "2200"
        Me.gd_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_3.Visible = False
        '
        'gd_2
        '
        Me.gd_2.Location = New System.Drawing.Point(611, 88)
        Me.gd_2.Name = "gd_2"
        Me.gd_2.Size = New System.Drawing.Size(80, 20)
        Me.gd_2.TabIndex = 5
        Me.gd_2.Text = "2200"
        Me.gd_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_2.Visible = False
        '
        'gd_1
        '
        Me.gd_1.Location = New System.Drawing.Point(611, 57)
        Me.gd_1.Name = "gd_1"
        Me.gd_1.Size = New System.Drawing.Size(80, 20)
        Me.gd_1.TabIndex = 2
        Me.gd_1.Text = "2200"
        Me.gd_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.gd_1.Visible = False
        '
        'cbMaterial10
        '
        Me.cbMaterial10.DataSource = Me.Perezmodelo_BS_10
        Me.cbMaterial10.DisplayMember = "Material"
        Me.cbMaterial10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial10.FormattingEnabled = True
        Me.cbMaterial10.Location = New System.Drawing.Point(181, 336)
        Me.cbMaterial10.Name = "cbMaterial10"
        Me.cbMaterial10.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial10.TabIndex = 28
        Me.cbMaterial10.Visible = False
        '
        'Perezmodelo_BS_10
        '
        Me.Perezmodelo_BS_10.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_10.DataSource = Me.PerezModel_DS_10
        '
        'PerezModel_DS_10
        '
        Me.PerezModel_DS_10.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial9
        '
        Me.cbMaterial9.DataSource = Me.Perezmodelo_BS_9
        Me.cbMaterial9.DisplayMember = "Material"
        Me.cbMaterial9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial9.FormattingEnabled = True
        Me.cbMaterial9.Location = New System.Drawing.Point(181, 305)
        Me.cbMaterial9.Name = "cbMaterial9"
        Me.cbMaterial9.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial9.TabIndex = 25
        Me.cbMaterial9.Visible = False
        '
        'Perezmodelo_BS_9
        '
        Me.Perezmodelo_BS_9.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_9.DataSource = Me.PerezModel_DS_9
        '
        'PerezModel_DS_9
        '
        Me.PerezModel_DS_9.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial8
        '
        Me.cbMaterial8.DataSource = Me.Perezmodelo_BS_8
        Me.cbMaterial8.DisplayMember = "Material"
        Me.cbMaterial8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial8.FormattingEnabled = True
        Me.cbMaterial8.Location = New System.Drawing.Point(181, 274)
        Me.cbMaterial8.Name = "cbMaterial8"
        Me.cbMaterial8.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial8.TabIndex = 22
        Me.cbMaterial8.Visible = False
        '
        'Perezmodelo_BS_8
        '
        Me.Perezmodelo_BS_8.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_8.DataSource = Me.PerezModel_DS_8
        '
        'PerezModel_DS_8
        '
        Me.PerezModel_DS_8.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial7
        '
        Me.cbMaterial7.DataSource = Me.Perezmodelo_BS_7
        Me.cbMaterial7.DisplayMember = "Material"
        Me.cbMaterial7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial7.FormattingEnabled = True
        Me.cbMaterial7.Location = New System.Drawing.Point(181, 243)
        Me.cbMaterial7.Name = "cbMaterial7"
        Me.cbMaterial7.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial7.TabIndex = 19
        Me.cbMaterial7.Visible = False
        '
        'Perezmodelo_BS_7
        '
        Me.Perezmodelo_BS_7.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_7.DataSource = Me.PerezModel_DS_7
        '
        'PerezModel_DS_7
        '
        Me.PerezModel_DS_7.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial6
        '
        Me.cbMaterial6.DataSource = Me.Perezmodelo_BS_6
        Me.cbMaterial6.DisplayMember = "Material"
        Me.cbMaterial6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial6.FormattingEnabled = True
        Me.cbMaterial6.Location = New System.Drawing.Point(181, 212)
        Me.cbMaterial6.Name = "cbMaterial6"
        Me.cbMaterial6.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial6.TabIndex = 16
        Me.cbMaterial6.Visible = False
        '
        'Perezmodelo_BS_6
        '
        Me.Perezmodelo_BS_6.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_6.DataSource = Me.PerezModel_DS_6
        '
        'PerezModel_DS_6
        '
        Me.PerezModel_DS_6.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial5
        '
        Me.cbMaterial5.DataSource = Me.Perezmodelo_BS_5
        Me.cbMaterial5.DisplayMember = "Material"
        Me.cbMaterial5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial5.FormattingEnabled = True
        Me.cbMaterial5.Location = New System.Drawing.Point(181, 181)
        Me.cbMaterial5.Name = "cbMaterial5"
        Me.cbMaterial5.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial5.TabIndex = 13
        Me.cbMaterial5.Visible = False
        '
        'Perezmodelo_BS_5
        '
        Me.Perezmodelo_BS_5.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_5.DataSource = Me.PerezModel_DS_5
        '
        'PerezModel_DS_5
        '
        Me.PerezModel_DS_5.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial4
        '
        Me.cbMaterial4.DataSource = Me.Perezmodelo_BS_4
        Me.cbMaterial4.DisplayMember = "Material"
        Me.cbMaterial4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial4.FormattingEnabled = True
        Me.cbMaterial4.Location = New System.Drawing.Point(181, 150)
        Me.cbMaterial4.Name = "cbMaterial4"
        Me.cbMaterial4.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial4.TabIndex = 10
        Me.cbMaterial4.Visible = False
        '
        'Perezmodelo_BS_4
        '
        Me.Perezmodelo_BS_4.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_4.DataSource = Me.PerezModel_DS_4
        '
        'PerezModel_DS_4
        '
        Me.PerezModel_DS_4.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial3
        '
        Me.cbMaterial3.DataSource = Me.Perezmodelo_BS_3
        Me.cbMaterial3.DisplayMember = "Material"
        Me.cbMaterial3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial3.FormattingEnabled = True
        Me.cbMaterial3.Location = New System.Drawing.Point(181, 119)
        Me.cbMaterial3.Name = "cbMaterial3"
        Me.cbMaterial3.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial3.TabIndex = 7
        Me.cbMaterial3.Visible = False
        '
        'Perezmodelo_BS_3
        '
        Me.Perezmodelo_BS_3.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_3.DataSource = Me.PerezModel_DS_3
        '
        'PerezModel_DS_3
        '
        Me.PerezModel_DS_3.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbMaterial2
        '
        Me.cbMaterial2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_2, "Material", True))
        Me.cbMaterial2.DataSource = Me.Perezmodelo_BS_2
        Me.cbMaterial2.DisplayMember = "Material"
        Me.cbMaterial2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial2.FormattingEnabled = True
        Me.cbMaterial2.Location = New System.Drawing.Point(181, 88)
        Me.cbMaterial2.Name = "cbMaterial2"
        Me.cbMaterial2.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial2.TabIndex = 4
        Me.cbMaterial2.ValueMember = "NomLoi"
        Me.cbMaterial2.Visible = False
        '
        'Perezmodelo_BS_2
        '
        Me.Perezmodelo_BS_2.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_2.DataSource = Me.PerezModel_DS_2
        '
        'PerezModel_DS_2
        '
        Me.PerezModel_DS_2.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ckLimitState10
        '
        Me.ckLimitState10.AutoSize = True
        Me.ckLimitState10.Checked = True
        Me.ckLimitState10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState10.Location = New System.Drawing.Point(308, 338)
        Me.ckLimitState10.Name = "ckLimitState10"
        Me.ckLimitState10.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState10.TabIndex = 33
        Me.ckLimitState10.UseVisualStyleBackColor = True
        Me.ckLimitState10.Visible = False
        '
        'ckLimitState9
        '
        Me.ckLimitState9.AutoSize = True
        Me.ckLimitState9.Checked = True
        Me.ckLimitState9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState9.Location = New System.Drawing.Point(308, 307)
        Me.ckLimitState9.Name = "ckLimitState9"
        Me.ckLimitState9.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState9.TabIndex = 33
        Me.ckLimitState9.UseVisualStyleBackColor = True
        Me.ckLimitState9.Visible = False
        '
        'ckLimitState8
        '
        Me.ckLimitState8.AutoSize = True
        Me.ckLimitState8.Checked = True
        Me.ckLimitState8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState8.Location = New System.Drawing.Point(308, 276)
        Me.ckLimitState8.Name = "ckLimitState8"
        Me.ckLimitState8.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState8.TabIndex = 33
        Me.ckLimitState8.UseVisualStyleBackColor = True
        Me.ckLimitState8.Visible = False
        '
        'ckLimitState7
        '
        Me.ckLimitState7.AutoSize = True
        Me.ckLimitState7.Checked = True
        Me.ckLimitState7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState7.Location = New System.Drawing.Point(308, 245)
        Me.ckLimitState7.Name = "ckLimitState7"
        Me.ckLimitState7.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState7.TabIndex = 33
        Me.ckLimitState7.UseVisualStyleBackColor = True
        Me.ckLimitState7.Visible = False
        '
        'ckLimitState6
        '
        Me.ckLimitState6.AutoSize = True
        Me.ckLimitState6.Checked = True
        Me.ckLimitState6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState6.Location = New System.Drawing.Point(308, 214)
        Me.ckLimitState6.Name = "ckLimitState6"
        Me.ckLimitState6.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState6.TabIndex = 33
        Me.ckLimitState6.UseVisualStyleBackColor = True
        Me.ckLimitState6.Visible = False
        '
        'ckLimitState5
        '
        Me.ckLimitState5.AutoSize = True
        Me.ckLimitState5.Checked = True
        Me.ckLimitState5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState5.Location = New System.Drawing.Point(308, 183)
        Me.ckLimitState5.Name = "ckLimitState5"
        Me.ckLimitState5.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState5.TabIndex = 33
        Me.ckLimitState5.UseVisualStyleBackColor = True
        Me.ckLimitState5.Visible = False
        '
        'ckLimitState4
        '
        Me.ckLimitState4.AutoSize = True
        Me.ckLimitState4.Checked = True
        Me.ckLimitState4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState4.Location = New System.Drawing.Point(308, 152)
        Me.ckLimitState4.Name = "ckLimitState4"
        Me.ckLimitState4.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState4.TabIndex = 33
        Me.ckLimitState4.UseVisualStyleBackColor = True
        Me.ckLimitState4.Visible = False
        '
        'ckLimitState3
        '
        Me.ckLimitState3.AutoSize = True
        Me.ckLimitState3.Checked = True
        Me.ckLimitState3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState3.Location = New System.Drawing.Point(308, 121)
        Me.ckLimitState3.Name = "ckLimitState3"
        Me.ckLimitState3.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState3.TabIndex = 33
        Me.ckLimitState3.UseVisualStyleBackColor = True
        Me.ckLimitState3.Visible = False
        '
        'ckLimitState2
        '
        Me.ckLimitState2.AutoSize = True
        Me.ckLimitState2.Checked = True
        Me.ckLimitState2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState2.Location = New System.Drawing.Point(308, 90)
        Me.ckLimitState2.Name = "ckLimitState2"
        Me.ckLimitState2.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState2.TabIndex = 33
        Me.ckLimitState2.UseVisualStyleBackColor = True
        Me.ckLimitState2.Visible = False
        '
        'layer10
        '
        Me.layer10.Location = New System.Drawing.Point(9, 331)
        Me.layer10.Name = "layer10"
        Me.layer10.Size = New System.Drawing.Size(60, 30)
        Me.layer10.TabIndex = 28
        Me.layer10.Text = "Layer"
        Me.layer10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer10.Visible = False
        '
        'layer9
        '
        Me.layer9.Location = New System.Drawing.Point(9, 300)
        Me.layer9.Name = "layer9"
        Me.layer9.Size = New System.Drawing.Size(60, 30)
        Me.layer9.TabIndex = 28
        Me.layer9.Text = "Layer"
        Me.layer9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer9.Visible = False
        '
        'layer8
        '
        Me.layer8.Location = New System.Drawing.Point(9, 269)
        Me.layer8.Name = "layer8"
        Me.layer8.Size = New System.Drawing.Size(60, 30)
        Me.layer8.TabIndex = 28
        Me.layer8.Text = "Layer"
        Me.layer8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer8.Visible = False
        '
        'layer7
        '
        Me.layer7.Location = New System.Drawing.Point(9, 238)
        Me.layer7.Name = "layer7"
        Me.layer7.Size = New System.Drawing.Size(60, 30)
        Me.layer7.TabIndex = 28
        Me.layer7.Text = "Layer"
        Me.layer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer7.Visible = False
        '
        'layer6
        '
        Me.layer6.Location = New System.Drawing.Point(9, 207)
        Me.layer6.Name = "layer6"
        Me.layer6.Size = New System.Drawing.Size(60, 30)
        Me.layer6.TabIndex = 28
        Me.layer6.Text = "Layer"
        Me.layer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer6.Visible = False
        '
        'layer5
        '
        Me.layer5.Location = New System.Drawing.Point(9, 176)
        Me.layer5.Name = "layer5"
        Me.layer5.Size = New System.Drawing.Size(60, 30)
        Me.layer5.TabIndex = 28
        Me.layer5.Text = "Layer"
        Me.layer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer5.Visible = False
        '
        'layer4
        '
        Me.layer4.Location = New System.Drawing.Point(9, 145)
        Me.layer4.Name = "layer4"
        Me.layer4.Size = New System.Drawing.Size(60, 30)
        Me.layer4.TabIndex = 28
        Me.layer4.Text = "Layer"
        Me.layer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer4.Visible = False
        '
        'layer3
        '
        Me.layer3.Location = New System.Drawing.Point(9, 114)
        Me.layer3.Name = "layer3"
        Me.layer3.Size = New System.Drawing.Size(60, 30)
        Me.layer3.TabIndex = 28
        Me.layer3.Text = "Layer"
        Me.layer3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer3.Visible = False
        '
        'layer2
        '
        Me.layer2.Location = New System.Drawing.Point(9, 83)
        Me.layer2.Name = "layer2"
        Me.layer2.Size = New System.Drawing.Size(60, 30)
        Me.layer2.TabIndex = 28
        Me.layer2.Text = "Layer"
        Me.layer2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer2.Visible = False
        '
        'b2_10
        '
        Me.b2_10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_10, "b2_PC", True))
        Me.b2_10.Location = New System.Drawing.Point(525, 331)
        Me.b2_10.Name = "b2_10"
        Me.b2_10.Size = New System.Drawing.Size(80, 30)
        Me.b2_10.TabIndex = 32
        Me.b2_10.Text = "β2"
        Me.b2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_10.Visible = False
        '
        'b2_9
        '
        Me.b2_9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_9, "b2_PC", True))
        Me.b2_9.Location = New System.Drawing.Point(525, 300)
        Me.b2_9.Name = "b2_9"
        Me.b2_9.Size = New System.Drawing.Size(80, 30)
        Me.b2_9.TabIndex = 32
        Me.b2_9.Text = "β2"
        Me.b2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_9.Visible = False
        '
        'b2_8
        '
        Me.b2_8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_8, "b2_PC", True))
        Me.b2_8.Location = New System.Drawing.Point(525, 269)
        Me.b2_8.Name = "b2_8"
        Me.b2_8.Size = New System.Drawing.Size(80, 30)
        Me.b2_8.TabIndex = 32
        Me.b2_8.Text = "β2"
        Me.b2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_8.Visible = False
        '
        'b2_7
        '
        Me.b2_7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_7, "b2_PC", True))
        Me.b2_7.Location = New System.Drawing.Point(525, 238)
        Me.b2_7.Name = "b2_7"
        Me.b2_7.Size = New System.Drawing.Size(80, 30)
        Me.b2_7.TabIndex = 32
        Me.b2_7.Text = "β2"
        Me.b2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_7.Visible = False
        '
        'b2_6
        '
        Me.b2_6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_6, "b2_PC", True))
        Me.b2_6.Location = New System.Drawing.Point(525, 207)
        Me.b2_6.Name = "b2_6"
        Me.b2_6.Size = New System.Drawing.Size(80, 30)
        Me.b2_6.TabIndex = 32
        Me.b2_6.Text = "β2"
        Me.b2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_6.Visible = False
        '
        'b2_5
        '
        Me.b2_5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_5, "b2_PC", True))
        Me.b2_5.Location = New System.Drawing.Point(525, 176)
        Me.b2_5.Name = "b2_5"
        Me.b2_5.Size = New System.Drawing.Size(80, 30)
        Me.b2_5.TabIndex = 32
        Me.b2_5.Text = "β2"
        Me.b2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_5.Visible = False
        '
        'b2_4
        '
        Me.b2_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_4, "b2_PC", True))
        Me.b2_4.Location = New System.Drawing.Point(525, 145)
        Me.b2_4.Name = "b2_4"
        Me.b2_4.Size = New System.Drawing.Size(80, 30)
        Me.b2_4.TabIndex = 32
        Me.b2_4.Text = "β2"
        Me.b2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_4.Visible = False
        '
        'b2_3
        '
        Me.b2_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_3, "b2_PC", True))
        Me.b2_3.Location = New System.Drawing.Point(525, 114)
        Me.b2_3.Name = "b2_3"
        Me.b2_3.Size = New System.Drawing.Size(80, 30)
        Me.b2_3.TabIndex = 32
        Me.b2_3.Text = "β2"
        Me.b2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_3.Visible = False
        '
        'b2_2
        '
        Me.b2_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_2, "b2_PC", True))
        Me.b2_2.Location = New System.Drawing.Point(525, 83)
        Me.b2_2.Name = "b2_2"
        Me.b2_2.Size = New System.Drawing.Size(80, 30)
        Me.b2_2.TabIndex = 32
        Me.b2_2.Text = "β2"
        Me.b2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_2.Visible = False
        '
        'material10
        '
        Me.material10.Location = New System.Drawing.Point(75, 331)
        Me.material10.Name = "material10"
        Me.material10.Size = New System.Drawing.Size(100, 30)
        Me.material10.TabIndex = 29
        Me.material10.Text = "Material"
        Me.material10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material10.Visible = False
        '
        'c1_10
        '
        Me.c1_10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_10, "c1_PC", True))
        Me.c1_10.Location = New System.Drawing.Point(439, 331)
        Me.c1_10.Name = "c1_10"
        Me.c1_10.Size = New System.Drawing.Size(80, 30)
        Me.c1_10.TabIndex = 31
        Me.c1_10.Text = "c1 (kPa)"
        Me.c1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_10.Visible = False
        '
        'material9
        '
        Me.material9.Location = New System.Drawing.Point(75, 300)
        Me.material9.Name = "material9"
        Me.material9.Size = New System.Drawing.Size(100, 30)
        Me.material9.TabIndex = 29
        Me.material9.Text = "Material"
        Me.material9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material9.Visible = False
        '
        'c1_9
        '
        Me.c1_9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_9, "c1_PC", True))
        Me.c1_9.Location = New System.Drawing.Point(439, 300)
        Me.c1_9.Name = "c1_9"
        Me.c1_9.Size = New System.Drawing.Size(80, 30)
        Me.c1_9.TabIndex = 31
        Me.c1_9.Text = "c1 (kPa)"
        Me.c1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_9.Visible = False
        '
        'material8
        '
        Me.material8.Location = New System.Drawing.Point(75, 269)
        Me.material8.Name = "material8"
        Me.material8.Size = New System.Drawing.Size(100, 30)
        Me.material8.TabIndex = 29
        Me.material8.Text = "Material"
        Me.material8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material8.Visible = False
        '
        'c1_8
        '
        Me.c1_8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_8, "c1_PC", True))
        Me.c1_8.Location = New System.Drawing.Point(439, 269)
        Me.c1_8.Name = "c1_8"
        Me.c1_8.Size = New System.Drawing.Size(80, 30)
        Me.c1_8.TabIndex = 31
        Me.c1_8.Text = "c1 (kPa)"
        Me.c1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_8.Visible = False
        '
        'material7
        '
        Me.material7.Location = New System.Drawing.Point(75, 238)
        Me.material7.Name = "material7"
        Me.material7.Size = New System.Drawing.Size(100, 30)
        Me.material7.TabIndex = 29
        Me.material7.Text = "Material"
        Me.material7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material7.Visible = False
        '
        'c1_7
        '
        Me.c1_7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_7, "c1_PC", True))
        Me.c1_7.Location = New System.Drawing.Point(439, 238)
        Me.c1_7.Name = "c1_7"
        Me.c1_7.Size = New System.Drawing.Size(80, 30)
        Me.c1_7.TabIndex = 31
        Me.c1_7.Text = "c1 (kPa)"
        Me.c1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_7.Visible = False
        '
        'material6
        '
        Me.material6.Location = New System.Drawing.Point(75, 207)
        Me.material6.Name = "material6"
        Me.material6.Size = New System.Drawing.Size(100, 30)
        Me.material6.TabIndex = 29
        Me.material6.Text = "Material"
        Me.material6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material6.Visible = False
        '
        'c1_6
        '
        Me.c1_6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_6, "c1_PC", True))
        Me.c1_6.Location = New System.Drawing.Point(439, 207)
        Me.c1_6.Name = "c1_6"
        Me.c1_6.Size = New System.Drawing.Size(80, 30)
        Me.c1_6.TabIndex = 31
        Me.c1_6.Text = "c1 (kPa)"
        Me.c1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_6.Visible = False
        '
        'b1_10
        '
        Me.b1_10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_10, "b1_PC", True))
        Me.b1_10.Location = New System.Drawing.Point(353, 331)
        Me.b1_10.Name = "b1_10"
        Me.b1_10.Size = New System.Drawing.Size(80, 30)
        Me.b1_10.TabIndex = 30
        Me.b1_10.Text = "β1"
        Me.b1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_10.Visible = False
        '
        'material5
        '
        Me.material5.Location = New System.Drawing.Point(75, 176)
        Me.material5.Name = "material5"
        Me.material5.Size = New System.Drawing.Size(100, 30)
        Me.material5.TabIndex = 29
        Me.material5.Text = "Material"
        Me.material5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material5.Visible = False
        '
        'b1_9
        '
        Me.b1_9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_9, "b1_PC", True))
        Me.b1_9.Location = New System.Drawing.Point(353, 300)
        Me.b1_9.Name = "b1_9"
        Me.b1_9.Size = New System.Drawing.Size(80, 30)
        Me.b1_9.TabIndex = 30
        Me.b1_9.Text = "β1"
        Me.b1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_9.Visible = False
        '
        'c1_5
        '
        Me.c1_5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_5, "c1_PC", True))
        Me.c1_5.Location = New System.Drawing.Point(439, 176)
        Me.c1_5.Name = "c1_5"
        Me.c1_5.Size = New System.Drawing.Size(80, 30)
        Me.c1_5.TabIndex = 31
        Me.c1_5.Text = "c1 (kPa)"
        Me.c1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_5.Visible = False
        '
        'b1_8
        '
        Me.b1_8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_8, "b1_PC", True))
        Me.b1_8.Location = New System.Drawing.Point(353, 269)
        Me.b1_8.Name = "b1_8"
        Me.b1_8.Size = New System.Drawing.Size(80, 30)
        Me.b1_8.TabIndex = 30
        Me.b1_8.Text = "β1"
        Me.b1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_8.Visible = False
        '
        'material4
        '
        Me.material4.Location = New System.Drawing.Point(75, 145)
        Me.material4.Name = "material4"
        Me.material4.Size = New System.Drawing.Size(100, 30)
        Me.material4.TabIndex = 29
        Me.material4.Text = "Material"
        Me.material4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material4.Visible = False
        '
        'b1_7
        '
        Me.b1_7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_7, "b1_PC", True))
        Me.b1_7.Location = New System.Drawing.Point(353, 238)
        Me.b1_7.Name = "b1_7"
        Me.b1_7.Size = New System.Drawing.Size(80, 30)
        Me.b1_7.TabIndex = 30
        Me.b1_7.Text = "β1"
        Me.b1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_7.Visible = False
        '
        'c1_4
        '
        Me.c1_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_4, "c1_PC", True))
        Me.c1_4.Location = New System.Drawing.Point(439, 145)
        Me.c1_4.Name = "c1_4"
        Me.c1_4.Size = New System.Drawing.Size(80, 30)
        Me.c1_4.TabIndex = 31
        Me.c1_4.Text = "c1 (kPa)"
        Me.c1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_4.Visible = False
        '
        'b1_6
        '
        Me.b1_6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_6, "b1_PC", True))
        Me.b1_6.Location = New System.Drawing.Point(353, 207)
        Me.b1_6.Name = "b1_6"
        Me.b1_6.Size = New System.Drawing.Size(80, 30)
        Me.b1_6.TabIndex = 30
        Me.b1_6.Text = "β1"
        Me.b1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_6.Visible = False
        '
        'material3
        '
        Me.material3.Location = New System.Drawing.Point(75, 114)
        Me.material3.Name = "material3"
        Me.material3.Size = New System.Drawing.Size(100, 30)
        Me.material3.TabIndex = 29
        Me.material3.Text = "Material"
        Me.material3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material3.Visible = False
        '
        'b1_5
        '
        Me.b1_5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_5, "b1_PC", True))
        Me.b1_5.Location = New System.Drawing.Point(353, 176)
        Me.b1_5.Name = "b1_5"
        Me.b1_5.Size = New System.Drawing.Size(80, 30)
        Me.b1_5.TabIndex = 30
        Me.b1_5.Text = "β1"
        Me.b1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_5.Visible = False
        '
        'c1_3
        '
        Me.c1_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_3, "c1_PC", True))
        Me.c1_3.Location = New System.Drawing.Point(439, 114)
        Me.c1_3.Name = "c1_3"
        Me.c1_3.Size = New System.Drawing.Size(80, 30)
        Me.c1_3.TabIndex = 31
        Me.c1_3.Text = "c1 (kPa)"
        Me.c1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_3.Visible = False
        '
        'b1_4
        '
        Me.b1_4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_4, "b1_PC", True))
        Me.b1_4.Location = New System.Drawing.Point(353, 145)
        Me.b1_4.Name = "b1_4"
        Me.b1_4.Size = New System.Drawing.Size(80, 30)
        Me.b1_4.TabIndex = 30
        Me.b1_4.Text = "β1"
        Me.b1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_4.Visible = False
        '
        'material2
        '
        Me.material2.Location = New System.Drawing.Point(75, 83)
        Me.material2.Name = "material2"
        Me.material2.Size = New System.Drawing.Size(100, 30)
        Me.material2.TabIndex = 29
        Me.material2.Text = "Material"
        Me.material2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material2.Visible = False
        '
        'b1_3
        '
        Me.b1_3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_3, "b1_PC", True))
        Me.b1_3.Location = New System.Drawing.Point(353, 114)
        Me.b1_3.Name = "b1_3"
        Me.b1_3.Size = New System.Drawing.Size(80, 30)
        Me.b1_3.TabIndex = 30
        Me.b1_3.Text = "β1"
        Me.b1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_3.Visible = False
        '
        'c1_2
        '
        Me.c1_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_2, "c1_PC", True))
        Me.c1_2.Location = New System.Drawing.Point(439, 83)
        Me.c1_2.Name = "c1_2"
        Me.c1_2.Size = New System.Drawing.Size(80, 30)
        Me.c1_2.TabIndex = 31
        Me.c1_2.Text = "c1 (kPa)"
        Me.c1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_2.Visible = False
        '
        'b1_2
        '
        Me.b1_2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_2, "b1_PC", True))
        Me.b1_2.Location = New System.Drawing.Point(353, 83)
        Me.b1_2.Name = "b1_2"
        Me.b1_2.Size = New System.Drawing.Size(80, 30)
        Me.b1_2.TabIndex = 30
        Me.b1_2.Text = "β1"
        Me.b1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_2.Visible = False
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(9, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 40)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Layer"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbMaterial1
        '
        Me.cbMaterial1.DataSource = Me.Perezmodelo_BS_1
        Me.cbMaterial1.DisplayMember = "Material"
        Me.cbMaterial1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMaterial1.FormattingEnabled = True
        Me.cbMaterial1.Location = New System.Drawing.Point(181, 57)
        Me.cbMaterial1.Name = "cbMaterial1"
        Me.cbMaterial1.Size = New System.Drawing.Size(100, 21)
        Me.cbMaterial1.TabIndex = 0
        Me.cbMaterial1.ValueMember = "Material"
        Me.cbMaterial1.Visible = False
        '
        'Perezmodelo_BS_1
        '
        Me.Perezmodelo_BS_1.DataMember = "PerezBilodeauDore"
        Me.Perezmodelo_BS_1.DataSource = Me.PerezModel_DS_1
        '
        'PerezModel_DS_1
        '
        Me.PerezModel_DS_1.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_DS_1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(75, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 40)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Material"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ckLimitState1
        '
        Me.ckLimitState1.AutoSize = True
        Me.ckLimitState1.Checked = True
        Me.ckLimitState1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckLimitState1.Location = New System.Drawing.Point(308, 59)
        Me.ckLimitState1.Name = "ckLimitState1"
        Me.ckLimitState1.Size = New System.Drawing.Size(15, 14)
        Me.ckLimitState1.TabIndex = 1
        Me.ckLimitState1.UseVisualStyleBackColor = True
        Me.ckLimitState1.Visible = False
        '
        'layer1
        '
        Me.layer1.Location = New System.Drawing.Point(9, 52)
        Me.layer1.Name = "layer1"
        Me.layer1.Size = New System.Drawing.Size(60, 30)
        Me.layer1.TabIndex = 19
        Me.layer1.Text = "Layer"
        Me.layer1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.layer1.Visible = False
        '
        'b2_1
        '
        Me.b2_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_1, "b2_PC", True))
        Me.b2_1.Location = New System.Drawing.Point(525, 52)
        Me.b2_1.Name = "b2_1"
        Me.b2_1.Size = New System.Drawing.Size(80, 30)
        Me.b2_1.TabIndex = 25
        Me.b2_1.Text = "β2"
        Me.b2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b2_1.Visible = False
        '
        'material1
        '
        Me.material1.Location = New System.Drawing.Point(75, 52)
        Me.material1.Name = "material1"
        Me.material1.Size = New System.Drawing.Size(100, 30)
        Me.material1.TabIndex = 20
        Me.material1.Text = "Material"
        Me.material1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.material1.Visible = False
        '
        'Label38
        '
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(697, 11)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(80, 40)
        Me.Label38.TabIndex = 25
        Me.Label38.Text = "Sw (%)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(611, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 40)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "ρd (kg/m3)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(525, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 40)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "β2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(181, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 40)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Parameters"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'c1_1
        '
        Me.c1_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_1, "c1_PC", True))
        Me.c1_1.Location = New System.Drawing.Point(439, 52)
        Me.c1_1.Name = "c1_1"
        Me.c1_1.Size = New System.Drawing.Size(80, 30)
        Me.c1_1.TabIndex = 24
        Me.c1_1.Text = "c1 (kPa)"
        Me.c1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.c1_1.Visible = False
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(287, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 40)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Limit state"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(439, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 40)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "c1 (kPa)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(353, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(80, 40)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "β1 (1E-3)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'b1_1
        '
        Me.b1_1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Perezmodelo_BS_1, "b1_PC", True))
        Me.b1_1.Location = New System.Drawing.Point(353, 52)
        Me.b1_1.Name = "b1_1"
        Me.b1_1.Size = New System.Drawing.Size(80, 30)
        Me.b1_1.TabIndex = 23
        Me.b1_1.Text = "β1"
        Me.b1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.b1_1.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.modelo_Perez_et_al
        Me.PictureBox3.Location = New System.Drawing.Point(50, 35)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 18
        Me.PictureBox3.TabStop = False
        '
        'ckGranular_PD
        '
        Me.ckGranular_PD.AutoCheck = False
        Me.ckGranular_PD.AutoSize = True
        Me.ckGranular_PD.Checked = True
        Me.ckGranular_PD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckGranular_PD.Enabled = False
        Me.ckGranular_PD.Location = New System.Drawing.Point(3, 3)
        Me.ckGranular_PD.Name = "ckGranular_PD"
        Me.ckGranular_PD.Size = New System.Drawing.Size(137, 17)
        Me.ckGranular_PD.TabIndex = 16
        Me.ckGranular_PD.Text = "Permanent Deformation"
        Me.ckGranular_PD.UseVisualStyleBackColor = True
        '
        'cbGranular_PD
        '
        Me.cbGranular_PD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGranular_PD.FormattingEnabled = True
        Me.cbGranular_PD.Items.AddRange(New Object() {"Pérez-Bilodeau-Doré model"})
        Me.cbGranular_PD.Location = New System.Drawing.Point(170, 3)
        Me.cbGranular_PD.Name = "cbGranular_PD"
        Me.cbGranular_PD.Size = New System.Drawing.Size(206, 21)
        Me.cbGranular_PD.TabIndex = 17
        '
        'ckGranular
        '
        Me.ckGranular.AutoCheck = False
        Me.ckGranular.AutoSize = True
        Me.ckGranular.Checked = True
        Me.ckGranular.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckGranular.Enabled = False
        Me.ckGranular.Location = New System.Drawing.Point(3, 3)
        Me.ckGranular.Name = "ckGranular"
        Me.ckGranular.Size = New System.Drawing.Size(96, 17)
        Me.ckGranular.TabIndex = 13
        Me.ckGranular.Text = "Granular layers"
        Me.ckGranular.UseVisualStyleBackColor = True
        '
        'cbSoil_PD
        '
        Me.cbSoil_PD.DataSource = Me.Soil_BS
        Me.cbSoil_PD.DisplayMember = "NomLoi"
        Me.cbSoil_PD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSoil_PD.FormattingEnabled = True
        Me.cbSoil_PD.Location = New System.Drawing.Point(170, 3)
        Me.cbSoil_PD.Name = "cbSoil_PD"
        Me.cbSoil_PD.Size = New System.Drawing.Size(206, 21)
        Me.cbSoil_PD.TabIndex = 20
        Me.cbSoil_PD.ValueMember = "NomLoi"
        '
        'Soil_BS
        '
        Me.Soil_BS.DataMember = "LoiEndommagement"
        Me.Soil_BS.DataSource = Me.Soil_DS
        '
        'Soil_DS
        '
        Me.Soil_DS.DataSetName = "BD_renriLioDataSet"
        Me.Soil_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ckSoil
        '
        Me.ckSoil.AutoSize = True
        Me.ckSoil.Checked = True
        Me.ckSoil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSoil.Location = New System.Drawing.Point(3, 3)
        Me.ckSoil.Name = "ckSoil"
        Me.ckSoil.Size = New System.Drawing.Size(90, 17)
        Me.ckSoil.TabIndex = 18
        Me.ckSoil.Text = "Subgrade soil"
        Me.ckSoil.UseVisualStyleBackColor = True
        '
        'ckSoil_PD
        '
        Me.ckSoil_PD.AutoSize = True
        Me.ckSoil_PD.Checked = True
        Me.ckSoil_PD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSoil_PD.Location = New System.Drawing.Point(3, 3)
        Me.ckSoil_PD.Name = "ckSoil_PD"
        Me.ckSoil_PD.Size = New System.Drawing.Size(137, 17)
        Me.ckSoil_PD.TabIndex = 19
        Me.ckSoil_PD.Text = "Permanent Deformation"
        Me.ckSoil_PD.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lbl_Subgrade)
        Me.Panel3.Controls.Add(Me.lbl_Granular)
        Me.Panel3.Controls.Add(Me.lbl_AC)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Location = New System.Drawing.Point(479, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(189, 105)
        Me.Panel3.TabIndex = 3
        '
        'lbl_Subgrade
        '
        Me.lbl_Subgrade.AutoSize = True
        Me.lbl_Subgrade.ForeColor = System.Drawing.Color.Red
        Me.lbl_Subgrade.Location = New System.Drawing.Point(41, 74)
        Me.lbl_Subgrade.Name = "lbl_Subgrade"
        Me.lbl_Subgrade.Size = New System.Drawing.Size(59, 13)
        Me.lbl_Subgrade.TabIndex = 30
        Me.lbl_Subgrade.Text = "- Subgrade"
        '
        'lbl_Granular
        '
        Me.lbl_Granular.AutoSize = True
        Me.lbl_Granular.ForeColor = System.Drawing.Color.Red
        Me.lbl_Granular.Location = New System.Drawing.Point(41, 52)
        Me.lbl_Granular.Name = "lbl_Granular"
        Me.lbl_Granular.Size = New System.Drawing.Size(92, 13)
        Me.lbl_Granular.TabIndex = 30
        Me.lbl_Granular.Text = "- Granular material"
        '
        'lbl_AC
        '
        Me.lbl_AC.AutoSize = True
        Me.lbl_AC.ForeColor = System.Drawing.Color.Red
        Me.lbl_AC.Location = New System.Drawing.Point(41, 30)
        Me.lbl_AC.Name = "lbl_AC"
        Me.lbl_AC.Size = New System.Drawing.Size(93, 13)
        Me.lbl_AC.TabIndex = 30
        Me.lbl_AC.Text = "- Asphalt concrete"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(4, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Review parameters"
        '
        'pnlAC_conditions
        '
        Me.pnlAC_conditions.Controls.Add(Me.pnlDefPerm_AC)
        Me.pnlAC_conditions.Controls.Add(Me.pnlFatigue)
        Me.pnlAC_conditions.Controls.Add(Me.ckAC)
        Me.pnlAC_conditions.Location = New System.Drawing.Point(16, 16)
        Me.pnlAC_conditions.Name = "pnlAC_conditions"
        Me.pnlAC_conditions.Size = New System.Drawing.Size(848, 320)
        Me.pnlAC_conditions.TabIndex = 2
        '
        'pnlDefPerm_AC
        '
        Me.pnlDefPerm_AC.Controls.Add(Me.cbAC_PD)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_br3)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_Kr3)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label15)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label4)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_br2)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_Kr2)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label13)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label8)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_br1)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label11)
        Me.pnlDefPerm_AC.Controls.Add(Me.AC_Kr1)
        Me.pnlDefPerm_AC.Controls.Add(Me.Label10)
        Me.pnlDefPerm_AC.Controls.Add(Me.PictureBox2)
        Me.pnlDefPerm_AC.Controls.Add(Me.ckAC_PD)
        Me.pnlDefPerm_AC.Location = New System.Drawing.Point(18, 179)
        Me.pnlDefPerm_AC.Name = "pnlDefPerm_AC"
        Me.pnlDefPerm_AC.Size = New System.Drawing.Size(800, 130)
        Me.pnlDefPerm_AC.TabIndex = 14
        '
        'cbAC_PD
        '
        Me.cbAC_PD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "NomLoi", True))
        Me.cbAC_PD.DataSource = Me.PermDefAC_BS
        Me.cbAC_PD.DisplayMember = "NomLoi"
        Me.cbAC_PD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAC_PD.FormattingEnabled = True
        Me.cbAC_PD.Location = New System.Drawing.Point(170, 3)
        Me.cbAC_PD.Name = "cbAC_PD"
        Me.cbAC_PD.Size = New System.Drawing.Size(206, 21)
        Me.cbAC_PD.TabIndex = 18
        Me.cbAC_PD.ValueMember = "NomLoi"
        '
        'PermDefAC_BS
        '
        Me.PermDefAC_BS.DataMember = "LoiEndommagement"
        Me.PermDefAC_BS.DataSource = Me.PermDefAC_DS
        '
        'PermDefAC_DS
        '
        Me.PermDefAC_DS.DataSetName = "BD_renriLioDataSet"
        Me.PermDefAC_DS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AC_br3
        '
        Me.AC_br3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_br3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "KR2", True))
        Me.AC_br3.Location = New System.Drawing.Point(574, 106)
        Me.AC_br3.Name = "AC_br3"
        Me.AC_br3.Size = New System.Drawing.Size(80, 20)
        Me.AC_br3.TabIndex = 12
        Me.AC_br3.Text = "0.000E-00"
        Me.AC_br3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AC_Kr3
        '
        Me.AC_Kr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_Kr3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "KF3", True))
        Me.AC_Kr3.Location = New System.Drawing.Point(455, 106)
        Me.AC_Kr3.Name = "AC_Kr3"
        Me.AC_Kr3.Size = New System.Drawing.Size(80, 20)
        Me.AC_Kr3.TabIndex = 12
        Me.AC_Kr3.Text = "0.000E-00"
        Me.AC_Kr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(548, 109)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "β3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(429, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "k3"
        '
        'AC_br2
        '
        Me.AC_br2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_br2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "KR1", True))
        Me.AC_br2.Location = New System.Drawing.Point(574, 67)
        Me.AC_br2.Name = "AC_br2"
        Me.AC_br2.Size = New System.Drawing.Size(80, 20)
        Me.AC_br2.TabIndex = 14
        Me.AC_br2.Text = "0.000E-00"
        Me.AC_br2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AC_Kr2
        '
        Me.AC_Kr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_Kr2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "KF2", True))
        Me.AC_Kr2.Location = New System.Drawing.Point(455, 67)
        Me.AC_Kr2.Name = "AC_Kr2"
        Me.AC_Kr2.Size = New System.Drawing.Size(80, 20)
        Me.AC_Kr2.TabIndex = 14
        Me.AC_Kr2.Text = "0.000E-00"
        Me.AC_Kr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(548, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "β2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(429, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "k2"
        '
        'AC_br1
        '
        Me.AC_br1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_br1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "CR", True))
        Me.AC_br1.Location = New System.Drawing.Point(574, 28)
        Me.AC_br1.Name = "AC_br1"
        Me.AC_br1.Size = New System.Drawing.Size(80, 20)
        Me.AC_br1.TabIndex = 16
        Me.AC_br1.Text = "0.000E-00"
        Me.AC_br1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(548, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "β1"
        '
        'AC_Kr1
        '
        Me.AC_Kr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AC_Kr1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermDefAC_BS, "KF1", True))
        Me.AC_Kr1.Location = New System.Drawing.Point(455, 28)
        Me.AC_Kr1.Name = "AC_Kr1"
        Me.AC_Kr1.Size = New System.Drawing.Size(80, 20)
        Me.AC_Kr1.TabIndex = 16
        Me.AC_Kr1.Text = "0.000E-00"
        Me.AC_Kr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(429, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "k1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.AC_modelo_DefPerm2
        Me.PictureBox2.Location = New System.Drawing.Point(50, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(250, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'ckAC_PD
        '
        Me.ckAC_PD.AutoCheck = False
        Me.ckAC_PD.AutoSize = True
        Me.ckAC_PD.Checked = True
        Me.ckAC_PD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAC_PD.Enabled = False
        Me.ckAC_PD.Location = New System.Drawing.Point(3, 3)
        Me.ckAC_PD.Name = "ckAC_PD"
        Me.ckAC_PD.Size = New System.Drawing.Size(137, 17)
        Me.ckAC_PD.TabIndex = 9
        Me.ckAC_PD.Text = "Permanent Deformation"
        Me.ckAC_PD.UseVisualStyleBackColor = True
        '
        'pnlFatigue
        '
        Me.pnlFatigue.Controls.Add(Me.LabelWarning)
        Me.pnlFatigue.Controls.Add(Me.pnlKF1)
        Me.pnlFatigue.Controls.Add(Me.Kf3)
        Me.pnlFatigue.Controls.Add(Me.Label7)
        Me.pnlFatigue.Controls.Add(Me.Kf2)
        Me.pnlFatigue.Controls.Add(Me.Label5)
        Me.pnlFatigue.Controls.Add(Me.Kf1)
        Me.pnlFatigue.Controls.Add(Me.Label3)
        Me.pnlFatigue.Controls.Add(Me.Cf)
        Me.pnlFatigue.Controls.Add(Me.Label1)
        Me.pnlFatigue.Controls.Add(Me.PictureBox1)
        Me.pnlFatigue.Controls.Add(Me.ckAC_Fatigue)
        Me.pnlFatigue.Controls.Add(Me.cbAC_Fatigue)
        Me.pnlFatigue.Controls.Add(Me.pnlHomsi)
        Me.pnlFatigue.Location = New System.Drawing.Point(18, 28)
        Me.pnlFatigue.Name = "pnlFatigue"
        Me.pnlFatigue.Size = New System.Drawing.Size(800, 145)
        Me.pnlFatigue.TabIndex = 13
        '
        'LabelWarning
        '
        Me.LabelWarning.AutoSize = True
        Me.LabelWarning.ForeColor = System.Drawing.Color.Red
        Me.LabelWarning.Location = New System.Drawing.Point(51, 127)
        Me.LabelWarning.Name = "LabelWarning"
        Me.LabelWarning.Size = New System.Drawing.Size(73, 13)
        Me.LabelWarning.TabIndex = 15
        Me.LabelWarning.Text = "LabelWarning"
        Me.LabelWarning.Visible = False
        '
        'pnlKF1
        '
        Me.pnlKF1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKF1.Controls.Add(Me.Label53)
        Me.pnlKF1.Controls.Add(Me.Label51)
        Me.pnlKF1.Controls.Add(Me.TextBoxVolumeVide)
        Me.pnlKF1.Controls.Add(Me.Label52)
        Me.pnlKF1.Controls.Add(Me.TextBoxVolumeAsphalt)
        Me.pnlKF1.Location = New System.Drawing.Point(575, 51)
        Me.pnlKF1.Name = "pnlKF1"
        Me.pnlKF1.Size = New System.Drawing.Size(200, 76)
        Me.pnlKF1.TabIndex = 14
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(8, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(121, 13)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Data for Kf1 calculation:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(8, 30)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(98, 13)
        Me.Label51.TabIndex = 11
        Me.Label51.Text = "Asphalt content (%)"
        '
        'TextBoxVolumeVide
        '
        Me.TextBoxVolumeVide.ForeColor = System.Drawing.Color.Red
        Me.TextBoxVolumeVide.Location = New System.Drawing.Point(126, 49)
        Me.TextBoxVolumeVide.Name = "TextBoxVolumeVide"
        Me.TextBoxVolumeVide.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxVolumeVide.TabIndex = 13
        Me.TextBoxVolumeVide.Text = "4"
        Me.TextBoxVolumeVide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(18, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(89, 13)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "Voids content (%)"
        '
        'TextBoxVolumeAsphalt
        '
        Me.TextBoxVolumeAsphalt.ForeColor = System.Drawing.Color.Red
        Me.TextBoxVolumeAsphalt.Location = New System.Drawing.Point(126, 27)
        Me.TextBoxVolumeAsphalt.Name = "TextBoxVolumeAsphalt"
        Me.TextBoxVolumeAsphalt.Size = New System.Drawing.Size(60, 20)
        Me.TextBoxVolumeAsphalt.TabIndex = 12
        Me.TextBoxVolumeAsphalt.Text = "11"
        Me.TextBoxVolumeAsphalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Kf3
        '
        Me.Kf3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kf3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF3", True))
        Me.Kf3.Location = New System.Drawing.Point(455, 106)
        Me.Kf3.Name = "Kf3"
        Me.Kf3.Size = New System.Drawing.Size(80, 20)
        Me.Kf3.TabIndex = 10
        Me.Kf3.Text = "0.000E-00"
        Me.Kf3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FatigueAC_BS
        '
        Me.FatigueAC_BS.DataMember = "LoiEndommagement"
        Me.FatigueAC_BS.DataSource = Me.climaDS
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(429, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Kf3"
        '
        'Kf2
        '
        Me.Kf2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kf2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF2", True))
        Me.Kf2.Location = New System.Drawing.Point(455, 67)
        Me.Kf2.Name = "Kf2"
        Me.Kf2.Size = New System.Drawing.Size(80, 20)
        Me.Kf2.TabIndex = 10
        Me.Kf2.Text = "0.000E-00"
        Me.Kf2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(429, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Kf2"
        '
        'Kf1
        '
        Me.Kf1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF1", True))
        Me.Kf1.Location = New System.Drawing.Point(455, 28)
        Me.Kf1.Name = "Kf1"
        Me.Kf1.Size = New System.Drawing.Size(80, 20)
        Me.Kf1.TabIndex = 10
        Me.Kf1.Text = "0.000E-00"
        Me.Kf1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(429, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Kf1"
        '
        'Cf
        '
        Me.Cf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cf.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "C", True))
        Me.Cf.Location = New System.Drawing.Point(574, 28)
        Me.Cf.Name = "Cf"
        Me.Cf.Size = New System.Drawing.Size(80, 20)
        Me.Cf.TabIndex = 10
        Me.Cf.Text = "0.000E-00"
        Me.Cf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(548, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "C"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Modelo_Fatiga
        Me.PictureBox1.Location = New System.Drawing.Point(50, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'ckAC_Fatigue
        '
        Me.ckAC_Fatigue.AutoCheck = False
        Me.ckAC_Fatigue.AutoSize = True
        Me.ckAC_Fatigue.Checked = True
        Me.ckAC_Fatigue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAC_Fatigue.Enabled = False
        Me.ckAC_Fatigue.Location = New System.Drawing.Point(3, 3)
        Me.ckAC_Fatigue.Name = "ckAC_Fatigue"
        Me.ckAC_Fatigue.Size = New System.Drawing.Size(61, 17)
        Me.ckAC_Fatigue.TabIndex = 7
        Me.ckAC_Fatigue.Text = "Fatigue"
        Me.ckAC_Fatigue.UseVisualStyleBackColor = True
        '
        'cbAC_Fatigue
        '
        Me.cbAC_Fatigue.DataSource = Me.FatigueAC_BS
        Me.cbAC_Fatigue.DisplayMember = "NomLoi"
        Me.cbAC_Fatigue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAC_Fatigue.FormattingEnabled = True
        Me.cbAC_Fatigue.Location = New System.Drawing.Point(170, 3)
        Me.cbAC_Fatigue.Name = "cbAC_Fatigue"
        Me.cbAC_Fatigue.Size = New System.Drawing.Size(206, 21)
        Me.cbAC_Fatigue.TabIndex = 8
        Me.cbAC_Fatigue.ValueMember = "NomLoi"
        '
        'pnlHomsi
        '
        Me.pnlHomsi.Controls.Add(Me.Homsi_e)
        Me.pnlHomsi.Controls.Add(Me.Label50)
        Me.pnlHomsi.Controls.Add(Me.Homsi_d)
        Me.pnlHomsi.Controls.Add(Me.Label42)
        Me.pnlHomsi.Controls.Add(Me.Homsi_c)
        Me.pnlHomsi.Controls.Add(Me.Label44)
        Me.pnlHomsi.Controls.Add(Me.Homsi_b)
        Me.pnlHomsi.Controls.Add(Me.Label46)
        Me.pnlHomsi.Controls.Add(Me.Homsi_a)
        Me.pnlHomsi.Controls.Add(Me.Label48)
        Me.pnlHomsi.Controls.Add(Me.PictureBox6)
        Me.pnlHomsi.Location = New System.Drawing.Point(3, 28)
        Me.pnlHomsi.Name = "pnlHomsi"
        Me.pnlHomsi.Size = New System.Drawing.Size(794, 100)
        Me.pnlHomsi.TabIndex = 119
        Me.pnlHomsi.Visible = False
        '
        'Homsi_e
        '
        Me.Homsi_e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Homsi_e.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "CR", True))
        Me.Homsi_e.Location = New System.Drawing.Point(572, 39)
        Me.Homsi_e.Name = "Homsi_e"
        Me.Homsi_e.Size = New System.Drawing.Size(80, 20)
        Me.Homsi_e.TabIndex = 19
        Me.Homsi_e.Text = "0.000E-00"
        Me.Homsi_e.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(551, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 20
        Me.Label50.Text = "e"
        '
        'Homsi_d
        '
        Me.Homsi_d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Homsi_d.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF3", True))
        Me.Homsi_d.Location = New System.Drawing.Point(572, 0)
        Me.Homsi_d.Name = "Homsi_d"
        Me.Homsi_d.Size = New System.Drawing.Size(80, 20)
        Me.Homsi_d.TabIndex = 11
        Me.Homsi_d.Text = "0.000E-00"
        Me.Homsi_d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(551, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(13, 13)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "d"
        '
        'Homsi_c
        '
        Me.Homsi_c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Homsi_c.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF2", True))
        Me.Homsi_c.Location = New System.Drawing.Point(452, 78)
        Me.Homsi_c.Name = "Homsi_c"
        Me.Homsi_c.Size = New System.Drawing.Size(80, 20)
        Me.Homsi_c.TabIndex = 13
        Me.Homsi_c.Text = "0.000E-00"
        Me.Homsi_c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(431, 81)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(13, 13)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "c"
        '
        'Homsi_b
        '
        Me.Homsi_b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Homsi_b.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "KF1", True))
        Me.Homsi_b.Location = New System.Drawing.Point(452, 39)
        Me.Homsi_b.Name = "Homsi_b"
        Me.Homsi_b.Size = New System.Drawing.Size(80, 20)
        Me.Homsi_b.TabIndex = 15
        Me.Homsi_b.Text = "0.000E-00"
        Me.Homsi_b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(431, 42)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(13, 13)
        Me.Label46.TabIndex = 16
        Me.Label46.Text = "b"
        '
        'Homsi_a
        '
        Me.Homsi_a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Homsi_a.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FatigueAC_BS, "C", True))
        Me.Homsi_a.Location = New System.Drawing.Point(452, 0)
        Me.Homsi_a.Name = "Homsi_a"
        Me.Homsi_a.Size = New System.Drawing.Size(80, 20)
        Me.Homsi_a.TabIndex = 17
        Me.Homsi_a.Text = "0.000E-00"
        Me.Homsi_a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(431, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "a"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.AC_Homsi_fatigue_
        Me.PictureBox6.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(382, 99)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'ckAC
        '
        Me.ckAC.AutoCheck = False
        Me.ckAC.AutoSize = True
        Me.ckAC.Checked = True
        Me.ckAC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAC.Enabled = False
        Me.ckAC.Location = New System.Drawing.Point(3, 3)
        Me.ckAC.Name = "ckAC"
        Me.ckAC.Size = New System.Drawing.Size(131, 17)
        Me.ckAC.TabIndex = 6
        Me.ckAC.Text = "Asphalt concrete layer"
        Me.ckAC.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.ckUserValue)
        Me.Panel4.Controls.Add(Me.cbStation)
        Me.Panel4.Controls.Add(Me.ckDataBase)
        Me.Panel4.Controls.Add(Me.lbStation)
        Me.Panel4.Controls.Add(Me.lbAirTemp)
        Me.Panel4.Controls.Add(Me.AirTemp)
        Me.Panel4.Controls.Add(Me.lbSeason)
        Me.Panel4.Controls.Add(Me.cbSeason)
        Me.Panel4.Location = New System.Drawing.Point(12, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(461, 105)
        Me.Panel4.TabIndex = 116
        '
        'loiEndomagement_TA
        '
        Me.loiEndomagement_TA.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(11, 147)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(888, 387)
        Me.TabControl1.TabIndex = 118
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlAC_conditions)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(880, 361)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Asphalt concrete"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(880, 361)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Granular materials"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(880, 361)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Subgrade soil"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.pnlSoil)
        Me.Panel6.Controls.Add(Me.ckSoil)
        Me.Panel6.Location = New System.Drawing.Point(16, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(820, 290)
        Me.Panel6.TabIndex = 3
        '
        'pnlSoil
        '
        Me.pnlSoil.Controls.Add(Me.pnlSoil_PerezModel)
        Me.pnlSoil.Controls.Add(Me.Kr2)
        Me.pnlSoil.Controls.Add(Me.Label31)
        Me.pnlSoil.Controls.Add(Me.Kr1)
        Me.pnlSoil.Controls.Add(Me.Label33)
        Me.pnlSoil.Controls.Add(Me.Cr)
        Me.pnlSoil.Controls.Add(Me.Label35)
        Me.pnlSoil.Controls.Add(Me.PictureBox5)
        Me.pnlSoil.Controls.Add(Me.cbSoil_PD)
        Me.pnlSoil.Controls.Add(Me.ckSoil_PD)
        Me.pnlSoil.Location = New System.Drawing.Point(18, 28)
        Me.pnlSoil.Name = "pnlSoil"
        Me.pnlSoil.Size = New System.Drawing.Size(766, 250)
        Me.pnlSoil.TabIndex = 18
        '
        'pnlSoil_PerezModel
        '
        Me.pnlSoil_PerezModel.Controls.Add(Me.Sw_Soil)
        Me.pnlSoil_PerezModel.Controls.Add(Me.gd_Soil)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label37)
        Me.pnlSoil_PerezModel.Controls.Add(Me.ComboBox1)
        Me.pnlSoil_PerezModel.Controls.Add(Me.b2_Soil)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label24)
        Me.pnlSoil_PerezModel.Controls.Add(Me.c1_Soil)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label40)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label26)
        Me.pnlSoil_PerezModel.Controls.Add(Me.b1_soil)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label39)
        Me.pnlSoil_PerezModel.Controls.Add(Me.Label28)
        Me.pnlSoil_PerezModel.Controls.Add(Me.PictureBox4)
        Me.pnlSoil_PerezModel.Controls.Add(Me.LimitState_Soil)
        Me.pnlSoil_PerezModel.Location = New System.Drawing.Point(50, 28)
        Me.pnlSoil_PerezModel.Name = "pnlSoil_PerezModel"
        Me.pnlSoil_PerezModel.Size = New System.Drawing.Size(674, 147)
        Me.pnlSoil_PerezModel.TabIndex = 34
        Me.pnlSoil_PerezModel.Visible = False
        '
        'Sw_Soil
        '
        Me.Sw_Soil.Location = New System.Drawing.Point(569, 80)
        Me.Sw_Soil.Name = "Sw_Soil"
        Me.Sw_Soil.Size = New System.Drawing.Size(80, 20)
        Me.Sw_Soil.TabIndex = 44
        Me.Sw_Soil.Text = "65"
        Me.Sw_Soil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gd_Soil
        '
        Me.gd_Soil.Location = New System.Drawing.Point(570, 46)
        Me.gd_Soil.Name = "gd_Soil"
        Me.gd_Soil.Size = New System.Drawing.Size(80, 20)
        Me.gd_Soil.TabIndex = 44
        Me.gd_Soil.Text = "2000"
        Me.gd_Soil.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(27, 15)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 13)
        Me.Label37.TabIndex = 43
        Me.Label37.Text = "Parameters"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PerezModel_Soil_BS, "Material", True))
        Me.ComboBox1.DataSource = Me.PerezModel_Soil_BS
        Me.ComboBox1.DisplayMember = "Material"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(122, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(161, 21)
        Me.ComboBox1.TabIndex = 42
        Me.ComboBox1.ValueMember = "Material"
        '
        'PerezModel_Soil_BS
        '
        Me.PerezModel_Soil_BS.DataMember = "PerezBilodeauDore"
        Me.PerezModel_Soil_BS.DataSource = Me.PerezModel_SoilDS
        '
        'PerezModel_SoilDS
        '
        Me.PerezModel_SoilDS.DataSetName = "BD_renriLioDataSet"
        Me.PerezModel_SoilDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'b2_Soil
        '
        Me.b2_Soil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b2_Soil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PerezModel_Soil_BS, "b2_PC", True))
        Me.b2_Soil.Location = New System.Drawing.Point(407, 114)
        Me.b2_Soil.Name = "b2_Soil"
        Me.b2_Soil.Size = New System.Drawing.Size(80, 20)
        Me.b2_Soil.TabIndex = 36
        Me.b2_Soil.Text = "0.000E-00"
        Me.b2_Soil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(379, 117)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "β2"
        '
        'c1_Soil
        '
        Me.c1_Soil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.c1_Soil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PerezModel_Soil_BS, "c1_PC", True))
        Me.c1_Soil.Location = New System.Drawing.Point(407, 80)
        Me.c1_Soil.Name = "c1_Soil"
        Me.c1_Soil.Size = New System.Drawing.Size(80, 20)
        Me.c1_Soil.TabIndex = 38
        Me.c1_Soil.Text = "0.000E-00"
        Me.c1_Soil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(518, 83)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 13)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "Sw (%)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(380, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "c1"
        '
        'b1_soil
        '
        Me.b1_soil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.b1_soil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PerezModel_Soil_BS, "b1_PC", True))
        Me.b1_soil.Location = New System.Drawing.Point(407, 46)
        Me.b1_soil.Name = "b1_soil"
        Me.b1_soil.Size = New System.Drawing.Size(80, 20)
        Me.b1_soil.TabIndex = 40
        Me.b1_soil.Text = "0.000E-00"
        Me.b1_soil.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(498, 49)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(59, 13)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "ρd (kg/m3)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(380, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 41
        Me.Label28.Text = "β1"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.modelo_Perez_et_al
        Me.PictureBox4.Location = New System.Drawing.Point(0, 49)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 70)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 35
        Me.PictureBox4.TabStop = False
        '
        'LimitState_Soil
        '
        Me.LimitState_Soil.AutoSize = True
        Me.LimitState_Soil.Checked = True
        Me.LimitState_Soil.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LimitState_Soil.Location = New System.Drawing.Point(380, 13)
        Me.LimitState_Soil.Name = "LimitState_Soil"
        Me.LimitState_Soil.Size = New System.Drawing.Size(147, 17)
        Me.LimitState_Soil.TabIndex = 34
        Me.LimitState_Soil.Text = "Include limit state analysis"
        Me.LimitState_Soil.UseVisualStyleBackColor = True
        '
        'Kr2
        '
        Me.Kr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kr2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Soil_BS, "KR2", True))
        Me.Kr2.Location = New System.Drawing.Point(457, 93)
        Me.Kr2.Name = "Kr2"
        Me.Kr2.Size = New System.Drawing.Size(80, 20)
        Me.Kr2.TabIndex = 26
        Me.Kr2.Text = "0.000E-00"
        Me.Kr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(431, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 13)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "Kr2"
        '
        'Kr1
        '
        Me.Kr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Kr1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Soil_BS, "KR1", True))
        Me.Kr1.Location = New System.Drawing.Point(457, 54)
        Me.Kr1.Name = "Kr1"
        Me.Kr1.Size = New System.Drawing.Size(80, 20)
        Me.Kr1.TabIndex = 28
        Me.Kr1.Text = "0.000E-00"
        Me.Kr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(431, 57)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(23, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "Kr1"
        '
        'Cr
        '
        Me.Cr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Soil_BS, "CR", True))
        Me.Cr.Location = New System.Drawing.Point(576, 54)
        Me.Cr.Name = "Cr"
        Me.Cr.Size = New System.Drawing.Size(80, 20)
        Me.Cr.TabIndex = 30
        Me.Cr.Text = "0.000E-00"
        Me.Cr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(550, 57)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "C"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Soil_modelo_DefPerm
        Me.PictureBox5.Location = New System.Drawing.Point(50, 57)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(189, 43)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'PerezBilodeauDoreTableAdapter
        '
        Me.PerezBilodeauDoreTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(908, 24)
        Me.MenuStrip1.TabIndex = 119
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContentToolStripMenuItem
        '
        Me.ContentToolStripMenuItem.Name = "ContentToolStripMenuItem"
        Me.ContentToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ContentToolStripMenuItem.Text = "Content"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'frmConditions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 571)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btnValidate)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmConditions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Analysis parameters"
        CType(Me.climaBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.climaDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlGranular.ResumeLayout(False)
        Me.pnlGranular.PerformLayout()
        Me.pnlTablaGranular.ResumeLayout(False)
        Me.pnlTablaGranular.PerformLayout()
        CType(Me.Perezmodelo_BS_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perezmodelo_BS_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_DS_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soil_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soil_DS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlAC_conditions.ResumeLayout(False)
        Me.pnlAC_conditions.PerformLayout()
        Me.pnlDefPerm_AC.ResumeLayout(False)
        Me.pnlDefPerm_AC.PerformLayout()
        CType(Me.PermDefAC_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PermDefAC_DS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFatigue.ResumeLayout(False)
        Me.pnlFatigue.PerformLayout()
        Me.pnlKF1.ResumeLayout(False)
        Me.pnlKF1.PerformLayout()
        CType(Me.FatigueAC_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHomsi.ResumeLayout(False)
        Me.pnlHomsi.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.pnlSoil.ResumeLayout(False)
        Me.pnlSoil.PerformLayout()
        Me.pnlSoil_PerezModel.ResumeLayout(False)
        Me.pnlSoil_PerezModel.PerformLayout()
        CType(Me.PerezModel_Soil_BS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PerezModel_SoilDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
