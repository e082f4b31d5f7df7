<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlSide = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.pnlCondition = New System.Windows.Forms.Panel()
        Me.pnlCalcul = New System.Windows.Forms.Panel()
        Me.btnConditions = New System.Windows.Forms.Button()
        Me.btnCalcul = New System.Windows.Forms.Button()
        Me.pnlLoad = New System.Windows.Forms.Panel()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.pnlPavement = New System.Windows.Forms.Panel()
        Me.btnPavement = New System.Windows.Forms.Button()
        Me.pnlButtomInfo = New System.Windows.Forms.Panel()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblReportId = New System.Windows.Forms.Label()
        Me.txtReportId = New System.Windows.Forms.TextBox()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.txtChargeProjet = New System.Windows.Forms.TextBox()
        Me.txtNomProjet = New System.Windows.Forms.TextBox()
        Me.LabelChargeProjet = New System.Windows.Forms.Label()
        Me.LabelNom = New System.Windows.Forms.Label()
        Me.pnl_Info = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.pnl_Load = New System.Windows.Forms.Panel()
        Me.LabelSpeed = New System.Windows.Forms.Label()
        Me.LabelGVW = New System.Windows.Forms.Label()
        Me.txtSpeed = New System.Windows.Forms.TextBox()
        Me.txtGVW = New System.Windows.Forms.TextBox()
        Me.tbl_Axles = New System.Windows.Forms.DataGridView()
        Me.N_Wheels = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.N_Axles = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvgLoad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LabelConfig = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.pnl_Structure = New System.Windows.Forms.Panel()
        Me.tablePavement = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Material = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Depth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Thickness = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Level = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LabelPavement = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.pnl_Conditions = New System.Windows.Forms.Panel()
        Me.lbAirTemp = New System.Windows.Forms.Label()
        Me.lbSeason = New System.Windows.Forms.Label()
        Me.txtTemperature = New System.Windows.Forms.TextBox()
        Me.txtSeason = New System.Windows.Forms.TextBox()
        Me.txtStation = New System.Windows.Forms.TextBox()
        Me.tblPerformance = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LabelParameters = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pnlSide.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Info.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnl_Load.SuspendLayout()
        CType(Me.tbl_Axles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.pnl_Structure.SuspendLayout()
        CType(Me.tablePavement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.pnl_Conditions.SuspendLayout()
        CType(Me.tblPerformance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlSide
        '
        Me.pnlSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.pnlSide.Controls.Add(Me.PictureBox4)
        Me.pnlSide.Controls.Add(Me.pnlCondition)
        Me.pnlSide.Controls.Add(Me.pnlCalcul)
        Me.pnlSide.Controls.Add(Me.btnConditions)
        Me.pnlSide.Controls.Add(Me.btnCalcul)
        Me.pnlSide.Controls.Add(Me.pnlLoad)
        Me.pnlSide.Controls.Add(Me.btnLoad)
        Me.pnlSide.Controls.Add(Me.pnlPavement)
        Me.pnlSide.Controls.Add(Me.btnPavement)
        Me.pnlSide.Controls.Add(Me.pnlButtomInfo)
        Me.pnlSide.Controls.Add(Me.btnInfo)
        Me.pnlSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlSide.Location = New System.Drawing.Point(0, 0)
        Me.pnlSide.Name = "pnlSide"
        Me.pnlSide.Size = New System.Drawing.Size(240, 703)
        Me.pnlSide.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.FondoHorizontal2
        Me.PictureBox4.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(351, 75)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'pnlCondition
        '
        Me.pnlCondition.BackColor = System.Drawing.Color.Red
        Me.pnlCondition.Location = New System.Drawing.Point(230, 247)
        Me.pnlCondition.Name = "pnlCondition"
        Me.pnlCondition.Size = New System.Drawing.Size(10, 37)
        Me.pnlCondition.TabIndex = 8
        '
        'pnlCalcul
        '
        Me.pnlCalcul.BackColor = System.Drawing.Color.Red
        Me.pnlCalcul.Location = New System.Drawing.Point(230, 297)
        Me.pnlCalcul.Name = "pnlCalcul"
        Me.pnlCalcul.Size = New System.Drawing.Size(10, 37)
        Me.pnlCalcul.TabIndex = 8
        '
        'btnConditions
        '
        Me.btnConditions.FlatAppearance.BorderSize = 0
        Me.btnConditions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConditions.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConditions.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnConditions.Image = My.Resources.Resources.logo_condiciones
        Me.btnConditions.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConditions.Location = New System.Drawing.Point(0, 247)
        Me.btnConditions.Name = "btnConditions"
        Me.btnConditions.Size = New System.Drawing.Size(240, 37)
        Me.btnConditions.TabIndex = 7
        Me.btnConditions.Text = "  Analysis parameters"
        Me.btnConditions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnConditions.UseVisualStyleBackColor = True
        '
        'btnCalcul
        '
        Me.btnCalcul.FlatAppearance.BorderSize = 0
        Me.btnCalcul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalcul.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcul.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnCalcul.Image = My.Resources.Resources.logo_calculo
        Me.btnCalcul.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalcul.Location = New System.Drawing.Point(0, 297)
        Me.btnCalcul.Name = "btnCalcul"
        Me.btnCalcul.Size = New System.Drawing.Size(240, 37)
        Me.btnCalcul.TabIndex = 7
        Me.btnCalcul.Text = "  Begin calculation"
        Me.btnCalcul.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCalcul.UseVisualStyleBackColor = True
        '
        'pnlLoad
        '
        Me.pnlLoad.BackColor = System.Drawing.Color.Red
        Me.pnlLoad.Location = New System.Drawing.Point(230, 147)
        Me.pnlLoad.Name = "pnlLoad"
        Me.pnlLoad.Size = New System.Drawing.Size(10, 37)
        Me.pnlLoad.TabIndex = 6
        '
        'btnLoad
        '
        Me.btnLoad.FlatAppearance.BorderSize = 0
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnLoad.Image = My.Resources.Resources.logo_camion3
        Me.btnLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoad.Location = New System.Drawing.Point(0, 147)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(240, 37)
        Me.btnLoad.TabIndex = 5
        Me.btnLoad.Text = "  Axle configuration"
        Me.btnLoad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'pnlPavement
        '
        Me.pnlPavement.BackColor = System.Drawing.Color.Red
        Me.pnlPavement.Location = New System.Drawing.Point(230, 197)
        Me.pnlPavement.Name = "pnlPavement"
        Me.pnlPavement.Size = New System.Drawing.Size(10, 37)
        Me.pnlPavement.TabIndex = 4
        '
        'btnPavement
        '
        Me.btnPavement.FlatAppearance.BorderSize = 0
        Me.btnPavement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPavement.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPavement.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnPavement.Image = My.Resources.Resources.logo_pav
        Me.btnPavement.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPavement.Location = New System.Drawing.Point(0, 197)
        Me.btnPavement.Name = "btnPavement"
        Me.btnPavement.Size = New System.Drawing.Size(240, 37)
        Me.btnPavement.TabIndex = 3
        Me.btnPavement.Text = "  Pavement and materials"
        Me.btnPavement.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPavement.UseVisualStyleBackColor = True
        '
        'pnlButtomInfo
        '
        Me.pnlButtomInfo.BackColor = System.Drawing.Color.Red
        Me.pnlButtomInfo.Location = New System.Drawing.Point(230, 97)
        Me.pnlButtomInfo.Name = "pnlButtomInfo"
        Me.pnlButtomInfo.Size = New System.Drawing.Size(10, 37)
        Me.pnlButtomInfo.TabIndex = 2
        '
        'btnInfo
        '
        Me.btnInfo.FlatAppearance.BorderSize = 0
        Me.btnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInfo.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btnInfo.Image = My.Resources.Resources.logo_manual
        Me.btnInfo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnInfo.Location = New System.Drawing.Point(0, 97)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(240, 37)
        Me.btnInfo.TabIndex = 0
        Me.btnInfo.Text = "  Information"
        Me.btnInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(240, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(742, 75)
        Me.Panel2.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ul_transparent
        Me.PictureBox2.Location = New System.Drawing.Point(418, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Zallafen_logo0
        Me.PictureBox1.Location = New System.Drawing.Point(584, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 75)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblReportId
        '
        Me.lblReportId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportId.Location = New System.Drawing.Point(21, 46)
        Me.lblReportId.Name = "lblReportId"
        Me.lblReportId.Size = New System.Drawing.Size(104, 13)
        Me.lblReportId.TabIndex = 22
        Me.lblReportId.Text = "Expertise report (Id) "
        Me.lblReportId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReportId
        '
        Me.txtReportId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportId.Location = New System.Drawing.Point(131, 42)
        Me.txtReportId.Name = "txtReportId"
        Me.txtReportId.ReadOnly = True
        Me.txtReportId.Size = New System.Drawing.Size(108, 20)
        Me.txtReportId.TabIndex = 15
        '
        'LabelDate
        '
        Me.LabelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(245, 44)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(115, 16)
        Me.LabelDate.TabIndex = 21
        Me.LabelDate.Text = "Project date"
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtChargeProjet
        '
        Me.txtChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeProjet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtChargeProjet.Location = New System.Drawing.Point(131, 100)
        Me.txtChargeProjet.Name = "txtChargeProjet"
        Me.txtChargeProjet.ReadOnly = True
        Me.txtChargeProjet.Size = New System.Drawing.Size(486, 23)
        Me.txtChargeProjet.TabIndex = 19
        '
        'txtNomProjet
        '
        Me.txtNomProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomProjet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNomProjet.Location = New System.Drawing.Point(131, 71)
        Me.txtNomProjet.Name = "txtNomProjet"
        Me.txtNomProjet.ReadOnly = True
        Me.txtNomProjet.Size = New System.Drawing.Size(486, 23)
        Me.txtNomProjet.TabIndex = 18
        '
        'LabelChargeProjet
        '
        Me.LabelChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChargeProjet.Location = New System.Drawing.Point(40, 104)
        Me.LabelChargeProjet.Name = "LabelChargeProjet"
        Me.LabelChargeProjet.Size = New System.Drawing.Size(85, 13)
        Me.LabelChargeProjet.TabIndex = 20
        Me.LabelChargeProjet.Text = "Project Manager"
        Me.LabelChargeProjet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNom
        '
        Me.LabelNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom.Location = New System.Drawing.Point(52, 75)
        Me.LabelNom.Name = "LabelNom"
        Me.LabelNom.Size = New System.Drawing.Size(73, 13)
        Me.LabelNom.TabIndex = 16
        Me.LabelNom.Text = "Project name"
        Me.LabelNom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_Info
        '
        Me.pnl_Info.BackColor = System.Drawing.SystemColors.Control
        Me.pnl_Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Info.Controls.Add(Me.Panel3)
        Me.pnl_Info.Controls.Add(Me.lblReportId)
        Me.pnl_Info.Controls.Add(Me.txtDate)
        Me.pnl_Info.Controls.Add(Me.txtReportId)
        Me.pnl_Info.Controls.Add(Me.LabelNom)
        Me.pnl_Info.Controls.Add(Me.LabelChargeProjet)
        Me.pnl_Info.Controls.Add(Me.LabelDate)
        Me.pnl_Info.Controls.Add(Me.txtNomProjet)
        Me.pnl_Info.Controls.Add(Me.txtChargeProjet)
        Me.pnl_Info.Location = New System.Drawing.Point(255, 85)
        Me.pnl_Info.Name = "pnl_Info"
        Me.pnl_Info.Size = New System.Drawing.Size(715, 145)
        Me.pnl_Info.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel3.Controls.Add(Me.LabelInfo)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(713, 20)
        Me.Panel3.TabIndex = 23
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Location = New System.Drawing.Point(10, 2)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(82, 18)
        Me.LabelInfo.TabIndex = 1
        Me.LabelInfo.Text = "Information"
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(688, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "|||"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtDate
        '
        Me.txtDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDate.Location = New System.Drawing.Point(366, 42)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.ReadOnly = True
        Me.txtDate.Size = New System.Drawing.Size(120, 20)
        Me.txtDate.TabIndex = 15
        '
        'pnl_Load
        '
        Me.pnl_Load.BackColor = System.Drawing.SystemColors.Control
        Me.pnl_Load.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Load.Controls.Add(Me.LabelSpeed)
        Me.pnl_Load.Controls.Add(Me.LabelGVW)
        Me.pnl_Load.Controls.Add(Me.txtSpeed)
        Me.pnl_Load.Controls.Add(Me.txtGVW)
        Me.pnl_Load.Controls.Add(Me.tbl_Axles)
        Me.pnl_Load.Controls.Add(Me.Panel4)
        Me.pnl_Load.Location = New System.Drawing.Point(255, 236)
        Me.pnl_Load.Name = "pnl_Load"
        Me.pnl_Load.Size = New System.Drawing.Size(715, 150)
        Me.pnl_Load.TabIndex = 11
        '
        'LabelSpeed
        '
        Me.LabelSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpeed.Location = New System.Drawing.Point(459, 59)
        Me.LabelSpeed.Name = "LabelSpeed"
        Me.LabelSpeed.Size = New System.Drawing.Size(152, 15)
        Me.LabelSpeed.TabIndex = 26
        Me.LabelSpeed.Text = "Speed (km/h) "
        Me.LabelSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelGVW
        '
        Me.LabelGVW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGVW.Location = New System.Drawing.Point(459, 33)
        Me.LabelGVW.Name = "LabelGVW"
        Me.LabelGVW.Size = New System.Drawing.Size(152, 15)
        Me.LabelGVW.TabIndex = 26
        Me.LabelGVW.Text = "Gross vehicle weight (kg)"
        Me.LabelGVW.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSpeed
        '
        Me.txtSpeed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSpeed.Location = New System.Drawing.Point(617, 56)
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.ReadOnly = True
        Me.txtSpeed.Size = New System.Drawing.Size(75, 20)
        Me.txtSpeed.TabIndex = 25
        Me.txtSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtGVW
        '
        Me.txtGVW.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGVW.Location = New System.Drawing.Point(617, 30)
        Me.txtGVW.Name = "txtGVW"
        Me.txtGVW.ReadOnly = True
        Me.txtGVW.Size = New System.Drawing.Size(75, 20)
        Me.txtGVW.TabIndex = 25
        Me.txtGVW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbl_Axles
        '
        Me.tbl_Axles.AllowUserToAddRows = False
        Me.tbl_Axles.AllowUserToDeleteRows = False
        Me.tbl_Axles.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.tbl_Axles.BackgroundColor = System.Drawing.SystemColors.Control
        Me.tbl_Axles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbl_Axles.CausesValidation = False
        Me.tbl_Axles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tbl_Axles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.N_Wheels, Me.N_Axles, Me.AvgLoad})
        Me.tbl_Axles.Location = New System.Drawing.Point(24, 33)
        Me.tbl_Axles.Name = "tbl_Axles"
        Me.tbl_Axles.ReadOnly = True
        Me.tbl_Axles.RowHeadersVisible = False
        Me.tbl_Axles.Size = New System.Drawing.Size(448, 100)
        Me.tbl_Axles.TabIndex = 24
        '
        'N_Wheels
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.N_Wheels.DefaultCellStyle = DataGridViewCellStyle10
        Me.N_Wheels.Frozen = True
        Me.N_Wheels.HeaderText = "Wheels per axle"
        Me.N_Wheels.Name = "N_Wheels"
        Me.N_Wheels.ReadOnly = True
        Me.N_Wheels.Width = 140
        '
        'N_Axles
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.N_Axles.DefaultCellStyle = DataGridViewCellStyle11
        Me.N_Axles.Frozen = True
        Me.N_Axles.HeaderText = "Equal axles"
        Me.N_Axles.Name = "N_Axles"
        Me.N_Axles.ReadOnly = True
        Me.N_Axles.Width = 140
        '
        'AvgLoad
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AvgLoad.DefaultCellStyle = DataGridViewCellStyle12
        Me.AvgLoad.Frozen = True
        Me.AvgLoad.HeaderText = "Avg. Axle Load (kg)"
        Me.AvgLoad.Name = "AvgLoad"
        Me.AvgLoad.ReadOnly = True
        Me.AvgLoad.Width = 140
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel4.Controls.Add(Me.LabelConfig)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(713, 20)
        Me.Panel4.TabIndex = 23
        '
        'LabelConfig
        '
        Me.LabelConfig.AutoSize = True
        Me.LabelConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelConfig.ForeColor = System.Drawing.Color.White
        Me.LabelConfig.Location = New System.Drawing.Point(10, 2)
        Me.LabelConfig.Name = "LabelConfig"
        Me.LabelConfig.Size = New System.Drawing.Size(124, 18)
        Me.LabelConfig.TabIndex = 2
        Me.LabelConfig.Text = "Axle configuration"
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(688, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 20)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "|||"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'pnl_Structure
        '
        Me.pnl_Structure.BackColor = System.Drawing.SystemColors.Control
        Me.pnl_Structure.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Structure.Controls.Add(Me.tablePavement)
        Me.pnl_Structure.Controls.Add(Me.Panel5)
        Me.pnl_Structure.Location = New System.Drawing.Point(255, 392)
        Me.pnl_Structure.Name = "pnl_Structure"
        Me.pnl_Structure.Size = New System.Drawing.Size(715, 150)
        Me.pnl_Structure.TabIndex = 12
        '
        'tablePavement
        '
        Me.tablePavement.AllowUserToAddRows = False
        Me.tablePavement.AllowUserToDeleteRows = False
        Me.tablePavement.AllowUserToResizeColumns = False
        Me.tablePavement.AllowUserToResizeRows = False
        Me.tablePavement.BackgroundColor = System.Drawing.SystemColors.Control
        Me.tablePavement.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tablePavement.CausesValidation = False
        Me.tablePavement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tablePavement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.Material, Me.Depth, Me.Thickness, Me.Level})
        Me.tablePavement.Location = New System.Drawing.Point(20, 26)
        Me.tablePavement.Name = "tablePavement"
        Me.tablePavement.ReadOnly = True
        Me.tablePavement.RowHeadersVisible = False
        Me.tablePavement.Size = New System.Drawing.Size(672, 115)
        Me.tablePavement.TabIndex = 24
        '
        'Id
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Id.DefaultCellStyle = DataGridViewCellStyle1
        Me.Id.HeaderText = "Id."
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Width = 65
        '
        'Material
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Material.DefaultCellStyle = DataGridViewCellStyle2
        Me.Material.HeaderText = "Material"
        Me.Material.Name = "Material"
        Me.Material.ReadOnly = True
        Me.Material.Width = 145
        '
        'Depth
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Depth.DefaultCellStyle = DataGridViewCellStyle3
        Me.Depth.HeaderText = "Depth (mm)"
        Me.Depth.Name = "Depth"
        Me.Depth.ReadOnly = True
        Me.Depth.Width = 145
        '
        'Thickness
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Thickness.DefaultCellStyle = DataGridViewCellStyle4
        Me.Thickness.HeaderText = "Thickness (mm)"
        Me.Thickness.Name = "Thickness"
        Me.Thickness.ReadOnly = True
        Me.Thickness.Width = 145
        '
        'Level
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Level.DefaultCellStyle = DataGridViewCellStyle5
        Me.Level.HeaderText = "Level of analysis"
        Me.Level.Name = "Level"
        Me.Level.ReadOnly = True
        Me.Level.Width = 145
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel5.Controls.Add(Me.LabelPavement)
        Me.Panel5.Controls.Add(Me.Button5)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(713, 20)
        Me.Panel5.TabIndex = 23
        '
        'LabelPavement
        '
        Me.LabelPavement.AutoSize = True
        Me.LabelPavement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPavement.ForeColor = System.Drawing.Color.White
        Me.LabelPavement.Location = New System.Drawing.Point(10, 2)
        Me.LabelPavement.Name = "LabelPavement"
        Me.LabelPavement.Size = New System.Drawing.Size(166, 18)
        Me.LabelPavement.TabIndex = 3
        Me.LabelPavement.Text = "Pavement and materials"
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(688, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 20)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "|||"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = True
        '
        'pnl_Conditions
        '
        Me.pnl_Conditions.BackColor = System.Drawing.SystemColors.Control
        Me.pnl_Conditions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_Conditions.Controls.Add(Me.lbAirTemp)
        Me.pnl_Conditions.Controls.Add(Me.lbSeason)
        Me.pnl_Conditions.Controls.Add(Me.txtTemperature)
        Me.pnl_Conditions.Controls.Add(Me.txtSeason)
        Me.pnl_Conditions.Controls.Add(Me.txtStation)
        Me.pnl_Conditions.Controls.Add(Me.tblPerformance)
        Me.pnl_Conditions.Controls.Add(Me.Panel7)
        Me.pnl_Conditions.Location = New System.Drawing.Point(255, 548)
        Me.pnl_Conditions.Name = "pnl_Conditions"
        Me.pnl_Conditions.Size = New System.Drawing.Size(715, 150)
        Me.pnl_Conditions.TabIndex = 13
        '
        'lbAirTemp
        '
        Me.lbAirTemp.Location = New System.Drawing.Point(505, 86)
        Me.lbAirTemp.Name = "lbAirTemp"
        Me.lbAirTemp.Size = New System.Drawing.Size(80, 13)
        Me.lbAirTemp.TabIndex = 115
        Me.lbAirTemp.Text = "Air Temp. (°C)"
        Me.lbAirTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSeason
        '
        Me.lbSeason.Location = New System.Drawing.Point(505, 60)
        Me.lbSeason.Name = "lbSeason"
        Me.lbSeason.Size = New System.Drawing.Size(80, 13)
        Me.lbSeason.TabIndex = 116
        Me.lbSeason.Text = "Season"
        Me.lbSeason.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTemperature
        '
        Me.txtTemperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTemperature.Location = New System.Drawing.Point(591, 82)
        Me.txtTemperature.Name = "txtTemperature"
        Me.txtTemperature.ReadOnly = True
        Me.txtTemperature.Size = New System.Drawing.Size(100, 20)
        Me.txtTemperature.TabIndex = 27
        Me.txtTemperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSeason
        '
        Me.txtSeason.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSeason.Location = New System.Drawing.Point(591, 56)
        Me.txtSeason.Name = "txtSeason"
        Me.txtSeason.ReadOnly = True
        Me.txtSeason.Size = New System.Drawing.Size(100, 20)
        Me.txtSeason.TabIndex = 27
        Me.txtSeason.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStation
        '
        Me.txtStation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStation.Location = New System.Drawing.Point(506, 30)
        Me.txtStation.Name = "txtStation"
        Me.txtStation.ReadOnly = True
        Me.txtStation.Size = New System.Drawing.Size(185, 20)
        Me.txtStation.TabIndex = 27
        Me.txtStation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tblPerformance
        '
        Me.tblPerformance.AllowUserToAddRows = False
        Me.tblPerformance.AllowUserToDeleteRows = False
        Me.tblPerformance.AllowUserToResizeColumns = False
        Me.tblPerformance.AllowUserToResizeRows = False
        Me.tblPerformance.BackgroundColor = System.Drawing.SystemColors.Control
        Me.tblPerformance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tblPerformance.CausesValidation = False
        Me.tblPerformance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tblPerformance.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.tblPerformance.Location = New System.Drawing.Point(20, 30)
        Me.tblPerformance.Name = "tblPerformance"
        Me.tblPerformance.ReadOnly = True
        Me.tblPerformance.RowHeadersVisible = False
        Me.tblPerformance.Size = New System.Drawing.Size(479, 110)
        Me.tblPerformance.TabIndex = 24
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn2.HeaderText = "Material"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn3.HeaderText = "Criterion"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 155
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn4.HeaderText = "Performance Model"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 155
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Panel7.Controls.Add(Me.LabelParameters)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(713, 20)
        Me.Panel7.TabIndex = 23
        '
        'LabelParameters
        '
        Me.LabelParameters.AutoSize = True
        Me.LabelParameters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelParameters.ForeColor = System.Drawing.Color.White
        Me.LabelParameters.Location = New System.Drawing.Point(10, 2)
        Me.LabelParameters.Name = "LabelParameters"
        Me.LabelParameters.Size = New System.Drawing.Size(141, 18)
        Me.LabelParameters.TabIndex = 4
        Me.LabelParameters.Text = "Analysis parameters"
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(688, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 20)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "|||"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.LightGray
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Image = My.Resources.Resources.Fondo1
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(982, 703)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(982, 703)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnl_Conditions)
        Me.Controls.Add(Me.pnl_Structure)
        Me.Controls.Add(Me.pnl_Load)
        Me.Controls.Add(Me.pnl_Info)
        Me.Controls.Add(Me.pnlSide)
        Me.Controls.Add(Me.PictureBox3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "zalbeTor-JALVETRA: Analysis tool to quantify the effect of superheavy vehicles on pavem" &
    "ents "
        Me.pnlSide.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Info.ResumeLayout(False)
        Me.pnl_Info.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnl_Load.ResumeLayout(False)
        Me.pnl_Load.PerformLayout()
        CType(Me.tbl_Axles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.pnl_Structure.ResumeLayout(False)
        CType(Me.tablePavement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnl_Conditions.ResumeLayout(False)
        Me.pnl_Conditions.PerformLayout()
        CType(Me.tblPerformance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlSide As Panel
    Friend WithEvents pnlButtomInfo As Panel
    Friend WithEvents btnInfo As Button
    Friend WithEvents pnlCalcul As Panel
    Friend WithEvents btnCalcul As Button
    Friend WithEvents pnlLoad As Panel
    Friend WithEvents btnLoad As Button
    Friend WithEvents pnlPavement As Panel
    Friend WithEvents btnPavement As Button
    Friend WithEvents pnlCondition As Panel
    Friend WithEvents btnConditions As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblReportId As Label
    Friend WithEvents txtReportId As TextBox
    Friend WithEvents LabelDate As Label
    Friend WithEvents txtChargeProjet As TextBox
    Public WithEvents txtNomProjet As TextBox
    Friend WithEvents LabelChargeProjet As Label
    Friend WithEvents LabelNom As Label
    Friend WithEvents pnl_Info As Panel
    Friend WithEvents txtDate As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents pnl_Load As Panel
    Friend WithEvents LabelGVW As Label
    Friend WithEvents txtGVW As TextBox
    Friend WithEvents tbl_Axles As DataGridView
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents pnl_Structure As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents tablePavement As DataGridView
    Friend WithEvents pnl_Conditions As Panel
    Friend WithEvents tblPerformance As DataGridView
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button6 As Button
    Friend WithEvents txtStation As TextBox
    Friend WithEvents lbAirTemp As Label
    Friend WithEvents lbSeason As Label
    Friend WithEvents txtTemperature As TextBox
    Friend WithEvents txtSeason As TextBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents LabelSpeed As Label
    Friend WithEvents txtSpeed As TextBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents LabelInfo As Label
    Friend WithEvents LabelConfig As Label
    Friend WithEvents LabelPavement As Label
    Friend WithEvents LabelParameters As Label
    Friend WithEvents N_Wheels As DataGridViewTextBoxColumn
    Friend WithEvents N_Axles As DataGridViewTextBoxColumn
    Friend WithEvents AvgLoad As DataGridViewTextBoxColumn
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents Material As DataGridViewTextBoxColumn
    Friend WithEvents Depth As DataGridViewTextBoxColumn
    Friend WithEvents Thickness As DataGridViewTextBoxColumn
    Friend WithEvents Level As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
End Class
