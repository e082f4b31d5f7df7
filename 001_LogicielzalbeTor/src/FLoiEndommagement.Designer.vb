<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FLoiEndommagement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FLoiEndommagement))
        Me.GroupBoxFatigue = New System.Windows.Forms.GroupBox()
        Me.TextBoxVolumeAsphalt = New System.Windows.Forms.TextBox()
        Me.TextBoxVolumeVide = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueKF3 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueKF2 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueKF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueC = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelVolumeAsphalt = New System.Windows.Forms.Label()
        Me.LabelVolumeVide = New System.Windows.Forms.Label()
        Me.LabelDonneCalcul = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxFatigue = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LoiEndommagementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DonneelogicielDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSetOrniere = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.Donnee_logicielDataSetFatigue = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.LabelSelection = New System.Windows.Forms.Label()
        Me.GroupBoxOrniere = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBoxOrniereKR2 = New System.Windows.Forms.TextBox()
        Me.TextBoxOrniereKR1 = New System.Windows.Forms.TextBox()
        Me.TextBoxOrniereCR = New System.Windows.Forms.TextBox()
        Me.LabelUnpaved = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBoxOrniere = New System.Windows.Forms.ComboBox()
        Me.LabelWarning = New System.Windows.Forms.Label()
        Me.LoiEndommagementTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.DeformPerm = New System.Windows.Forms.TabPage()
        Me.Fatigue = New System.Windows.Forms.TabPage()
        Me.IRI = New System.Windows.Forms.TabPage()
        Me.GroupBoxIRI = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_ClassRoute = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.classRoad = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label_Variab = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_IRImax = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ECASa = New System.Windows.Forms.TextBox()
        Me.h = New System.Windows.Forms.TextBox()
        Me.Hbb = New System.Windows.Forms.TextBox()
        Me.IRI0 = New System.Windows.Forms.TextBox()
        Me.CVg = New System.Windows.Forms.TextBox()
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.GroupBoxFatigue.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoiEndommagementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonneelogicielDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSetOrniere, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSetFatigue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxOrniere.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.DeformPerm.SuspendLayout()
        Me.Fatigue.SuspendLayout()
        Me.IRI.SuspendLayout()
        Me.GroupBoxIRI.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxFatigue
        '
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxVolumeAsphalt)
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxVolumeVide)
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxFatigueKF3)
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxFatigueKF2)
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxFatigueKF1)
        Me.GroupBoxFatigue.Controls.Add(Me.TextBoxFatigueC)
        Me.GroupBoxFatigue.Controls.Add(Me.Label18)
        Me.GroupBoxFatigue.Controls.Add(Me.Label17)
        Me.GroupBoxFatigue.Controls.Add(Me.LabelVolumeAsphalt)
        Me.GroupBoxFatigue.Controls.Add(Me.LabelVolumeVide)
        Me.GroupBoxFatigue.Controls.Add(Me.LabelDonneCalcul)
        Me.GroupBoxFatigue.Controls.Add(Me.Label8)
        Me.GroupBoxFatigue.Controls.Add(Me.Label6)
        Me.GroupBoxFatigue.Controls.Add(Me.Label7)
        Me.GroupBoxFatigue.Controls.Add(Me.Label4)
        Me.GroupBoxFatigue.Controls.Add(Me.Label5)
        Me.GroupBoxFatigue.Controls.Add(Me.Label3)
        Me.GroupBoxFatigue.Controls.Add(Me.Label2)
        Me.GroupBoxFatigue.Controls.Add(Me.Label1)
        Me.GroupBoxFatigue.Controls.Add(Me.ComboBoxFatigue)
        Me.GroupBoxFatigue.Controls.Add(Me.PictureBox1)
        Me.GroupBoxFatigue.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxFatigue.Name = "GroupBoxFatigue"
        Me.GroupBoxFatigue.Size = New System.Drawing.Size(655, 295)
        Me.GroupBoxFatigue.TabIndex = 0
        Me.GroupBoxFatigue.TabStop = False
        Me.GroupBoxFatigue.Text = "Modèle de fatigue"
        '
        'TextBoxVolumeAsphalt
        '
        Me.TextBoxVolumeAsphalt.Enabled = False
        Me.TextBoxVolumeAsphalt.Location = New System.Drawing.Point(497, 236)
        Me.TextBoxVolumeAsphalt.Name = "TextBoxVolumeAsphalt"
        Me.TextBoxVolumeAsphalt.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxVolumeAsphalt.TabIndex = 118
        '
        'TextBoxVolumeVide
        '
        Me.TextBoxVolumeVide.Enabled = False
        Me.TextBoxVolumeVide.Location = New System.Drawing.Point(294, 236)
        Me.TextBoxVolumeVide.Name = "TextBoxVolumeVide"
        Me.TextBoxVolumeVide.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxVolumeVide.TabIndex = 116
        '
        'TextBoxFatigueKF3
        '
        Me.TextBoxFatigueKF3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF3.Enabled = False
        Me.TextBoxFatigueKF3.Location = New System.Drawing.Point(497, 190)
        Me.TextBoxFatigueKF3.Name = "TextBoxFatigueKF3"
        Me.TextBoxFatigueKF3.ReadOnly = True
        Me.TextBoxFatigueKF3.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxFatigueKF3.TabIndex = 106
        '
        'TextBoxFatigueKF2
        '
        Me.TextBoxFatigueKF2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF2.Enabled = False
        Me.TextBoxFatigueKF2.Location = New System.Drawing.Point(351, 190)
        Me.TextBoxFatigueKF2.Name = "TextBoxFatigueKF2"
        Me.TextBoxFatigueKF2.ReadOnly = True
        Me.TextBoxFatigueKF2.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxFatigueKF2.TabIndex = 105
        '
        'TextBoxFatigueKF1
        '
        Me.TextBoxFatigueKF1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF1.Enabled = False
        Me.TextBoxFatigueKF1.Location = New System.Drawing.Point(200, 190)
        Me.TextBoxFatigueKF1.Name = "TextBoxFatigueKF1"
        Me.TextBoxFatigueKF1.ReadOnly = True
        Me.TextBoxFatigueKF1.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxFatigueKF1.TabIndex = 104
        '
        'TextBoxFatigueC
        '
        Me.TextBoxFatigueC.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueC.Enabled = False
        Me.TextBoxFatigueC.Location = New System.Drawing.Point(54, 190)
        Me.TextBoxFatigueC.Name = "TextBoxFatigueC"
        Me.TextBoxFatigueC.ReadOnly = True
        Me.TextBoxFatigueC.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxFatigueC.TabIndex = 103
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(540, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 13)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Déformation en m/m"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(540, 30)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 120
        Me.Label17.Text = "Module E en MPa"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVolumeAsphalt
        '
        Me.LabelVolumeAsphalt.AutoSize = True
        Me.LabelVolumeAsphalt.Location = New System.Drawing.Point(386, 240)
        Me.LabelVolumeAsphalt.Name = "LabelVolumeAsphalt"
        Me.LabelVolumeAsphalt.Size = New System.Drawing.Size(107, 13)
        Me.LabelVolumeAsphalt.TabIndex = 119
        Me.LabelVolumeAsphalt.Text = "Teneur en bitume (%)"
        '
        'LabelVolumeVide
        '
        Me.LabelVolumeVide.AutoSize = True
        Me.LabelVolumeVide.Location = New System.Drawing.Point(193, 240)
        Me.LabelVolumeVide.Name = "LabelVolumeVide"
        Me.LabelVolumeVide.Size = New System.Drawing.Size(96, 13)
        Me.LabelVolumeVide.TabIndex = 117
        Me.LabelVolumeVide.Text = "Teneur en vide (%)"
        '
        'LabelDonneCalcul
        '
        Me.LabelDonneCalcul.AutoSize = True
        Me.LabelDonneCalcul.Location = New System.Drawing.Point(30, 240)
        Me.LabelDonneCalcul.Name = "LabelDonneCalcul"
        Me.LabelDonneCalcul.Size = New System.Drawing.Size(156, 13)
        Me.LabelDonneCalcul.TabIndex = 115
        Me.LabelDonneCalcul.Text = "Données pour le calcul de KF1:"
        Me.LabelDonneCalcul.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(63, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(151, 13)
        Me.Label8.TabIndex = 114
        Me.Label8.Text = "Modèle de la base de donnée:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(472, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "F3"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(463, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "K"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(326, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "F2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(317, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "K"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(182, 197)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "F1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(173, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "K"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "C"
        '
        'ComboBoxFatigue
        '
        Me.ComboBoxFatigue.DisplayMember = " "
        Me.ComboBoxFatigue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxFatigue.Location = New System.Drawing.Point(223, 143)
        Me.ComboBoxFatigue.Name = "ComboBoxFatigue"
        Me.ComboBoxFatigue.Size = New System.Drawing.Size(231, 21)
        Me.ComboBoxFatigue.TabIndex = 97
        Me.ComboBoxFatigue.ValueMember = " "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.eqNf
        Me.PictureBox1.Location = New System.Drawing.Point(48, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(495, 110)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'LoiEndommagementBindingSource
        '
        Me.LoiEndommagementBindingSource.DataMember = "LoiEndommagement"
        Me.LoiEndommagementBindingSource.DataSource = Me.DonneelogicielDataSetBindingSource
        '
        'DonneelogicielDataSetBindingSource
        '
        Me.DonneelogicielDataSetBindingSource.DataSource = Me.Donnee_logicielDataSetOrniere
        Me.DonneelogicielDataSetBindingSource.Position = 0
        '
        'Donnee_logicielDataSetOrniere
        '
        Me.Donnee_logicielDataSetOrniere.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSetOrniere.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Donnee_logicielDataSetFatigue
        '
        Me.Donnee_logicielDataSetFatigue.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSetFatigue.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LabelSelection
        '
        Me.LabelSelection.AutoSize = True
        Me.LabelSelection.Location = New System.Drawing.Point(12, 35)
        Me.LabelSelection.Name = "LabelSelection"
        Me.LabelSelection.Size = New System.Drawing.Size(368, 13)
        Me.LabelSelection.TabIndex = 98
        Me.LabelSelection.Text = "Selectionner un modèle d'endommagement présent dans la base de donnée:"
        Me.LabelSelection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxOrniere
        '
        Me.GroupBoxOrniere.Controls.Add(Me.PictureBox2)
        Me.GroupBoxOrniere.Controls.Add(Me.TextBoxOrniereKR2)
        Me.GroupBoxOrniere.Controls.Add(Me.TextBoxOrniereKR1)
        Me.GroupBoxOrniere.Controls.Add(Me.TextBoxOrniereCR)
        Me.GroupBoxOrniere.Controls.Add(Me.LabelUnpaved)
        Me.GroupBoxOrniere.Controls.Add(Me.Label11)
        Me.GroupBoxOrniere.Controls.Add(Me.Label10)
        Me.GroupBoxOrniere.Controls.Add(Me.Label9)
        Me.GroupBoxOrniere.Controls.Add(Me.Label12)
        Me.GroupBoxOrniere.Controls.Add(Me.Label13)
        Me.GroupBoxOrniere.Controls.Add(Me.Label14)
        Me.GroupBoxOrniere.Controls.Add(Me.Label15)
        Me.GroupBoxOrniere.Controls.Add(Me.Label16)
        Me.GroupBoxOrniere.Controls.Add(Me.ComboBoxOrniere)
        Me.GroupBoxOrniere.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxOrniere.Name = "GroupBoxOrniere"
        Me.GroupBoxOrniere.Size = New System.Drawing.Size(655, 295)
        Me.GroupBoxOrniere.TabIndex = 1
        Me.GroupBoxOrniere.TabStop = False
        Me.GroupBoxOrniere.Text = "Modèle de déformation permanente"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.eqNr
        Me.PictureBox2.Location = New System.Drawing.Point(61, 51)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(462, 71)
        Me.PictureBox2.TabIndex = 130
        Me.PictureBox2.TabStop = False
        '
        'TextBoxOrniereKR2
        '
        Me.TextBoxOrniereKR2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxOrniereKR2.Enabled = False
        Me.TextBoxOrniereKR2.Location = New System.Drawing.Point(429, 190)
        Me.TextBoxOrniereKR2.Name = "TextBoxOrniereKR2"
        Me.TextBoxOrniereKR2.ReadOnly = True
        Me.TextBoxOrniereKR2.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxOrniereKR2.TabIndex = 118
        '
        'TextBoxOrniereKR1
        '
        Me.TextBoxOrniereKR1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxOrniereKR1.Enabled = False
        Me.TextBoxOrniereKR1.Location = New System.Drawing.Point(280, 190)
        Me.TextBoxOrniereKR1.Name = "TextBoxOrniereKR1"
        Me.TextBoxOrniereKR1.ReadOnly = True
        Me.TextBoxOrniereKR1.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxOrniereKR1.TabIndex = 117
        '
        'TextBoxOrniereCR
        '
        Me.TextBoxOrniereCR.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxOrniereCR.Enabled = False
        Me.TextBoxOrniereCR.Location = New System.Drawing.Point(132, 190)
        Me.TextBoxOrniereCR.Name = "TextBoxOrniereCR"
        Me.TextBoxOrniereCR.ReadOnly = True
        Me.TextBoxOrniereCR.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxOrniereCR.TabIndex = 116
        '
        'LabelUnpaved
        '
        Me.LabelUnpaved.AutoSize = True
        Me.LabelUnpaved.ForeColor = System.Drawing.Color.Red
        Me.LabelUnpaved.Location = New System.Drawing.Point(10, 30)
        Me.LabelUnpaved.Name = "LabelUnpaved"
        Me.LabelUnpaved.Size = New System.Drawing.Size(316, 13)
        Me.LabelUnpaved.TabIndex = 129
        Me.LabelUnpaved.Text = "Modèles de déformation permanente pour les routes non revêtues"
        Me.LabelUnpaved.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelUnpaved.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(540, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 129
        Me.Label11.Text = "Déformation en m/m"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(114, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 13)
        Me.Label10.TabIndex = 128
        Me.Label10.Text = "R"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 13)
        Me.Label9.TabIndex = 127
        Me.Label9.Text = "Modèle de la base de donnée:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(405, 197)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "R2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(393, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "K"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(256, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 13)
        Me.Label14.TabIndex = 122
        Me.Label14.Text = "R1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(247, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "K"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(106, 191)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 13)
        Me.Label16.TabIndex = 120
        Me.Label16.Text = "C"
        '
        'ComboBoxOrniere
        '
        Me.ComboBoxOrniere.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxOrniere.Location = New System.Drawing.Point(223, 143)
        Me.ComboBoxOrniere.Name = "ComboBoxOrniere"
        Me.ComboBoxOrniere.Size = New System.Drawing.Size(231, 21)
        Me.ComboBoxOrniere.TabIndex = 115
        '
        'LabelWarning
        '
        Me.LabelWarning.AutoSize = True
        Me.LabelWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelWarning.Location = New System.Drawing.Point(19, 395)
        Me.LabelWarning.Name = "LabelWarning"
        Me.LabelWarning.Size = New System.Drawing.Size(234, 13)
        Me.LabelWarning.TabIndex = 100
        Me.LabelWarning.Text = "Label11..............................................................."
        Me.LabelWarning.Visible = False
        '
        'LoiEndommagementTableAdapter
        '
        Me.LoiEndommagementTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutilsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(699, 24)
        Me.MenuStrip1.TabIndex = 101
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.OptionsToolStripMenuItem.Text = "Modifier la base de données"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.DeformPerm)
        Me.TabControl1.Controls.Add(Me.Fatigue)
        Me.TabControl1.Controls.Add(Me.IRI)
        Me.TabControl1.ItemSize = New System.Drawing.Size(62, 18)
        Me.TabControl1.Location = New System.Drawing.Point(12, 51)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(680, 340)
        Me.TabControl1.TabIndex = 104
        '
        'DeformPerm
        '
        Me.DeformPerm.Controls.Add(Me.GroupBoxOrniere)
        Me.DeformPerm.Location = New System.Drawing.Point(4, 22)
        Me.DeformPerm.Name = "DeformPerm"
        Me.DeformPerm.Padding = New System.Windows.Forms.Padding(3)
        Me.DeformPerm.Size = New System.Drawing.Size(672, 314)
        Me.DeformPerm.TabIndex = 1
        Me.DeformPerm.Text = "Déformation permanente"
        Me.DeformPerm.UseVisualStyleBackColor = True
        '
        'Fatigue
        '
        Me.Fatigue.Controls.Add(Me.GroupBoxFatigue)
        Me.Fatigue.Location = New System.Drawing.Point(4, 22)
        Me.Fatigue.Name = "Fatigue"
        Me.Fatigue.Padding = New System.Windows.Forms.Padding(3)
        Me.Fatigue.Size = New System.Drawing.Size(672, 314)
        Me.Fatigue.TabIndex = 0
        Me.Fatigue.Text = "Modèle de fatigue"
        Me.Fatigue.UseVisualStyleBackColor = True
        '
        'IRI
        '
        Me.IRI.Controls.Add(Me.GroupBoxIRI)
        Me.IRI.Location = New System.Drawing.Point(4, 22)
        Me.IRI.Name = "IRI"
        Me.IRI.Size = New System.Drawing.Size(672, 314)
        Me.IRI.TabIndex = 2
        Me.IRI.Text = "IRI"
        Me.IRI.UseVisualStyleBackColor = True
        '
        'GroupBoxIRI
        '
        Me.GroupBoxIRI.Controls.Add(Me.Label27)
        Me.GroupBoxIRI.Controls.Add(Me.Label23)
        Me.GroupBoxIRI.Controls.Add(Me.Label19)
        Me.GroupBoxIRI.Controls.Add(Me.Label21)
        Me.GroupBoxIRI.Controls.Add(Me.Label_ClassRoute)
        Me.GroupBoxIRI.Controls.Add(Me.PictureBox3)
        Me.GroupBoxIRI.Controls.Add(Me.classRoad)
        Me.GroupBoxIRI.Controls.Add(Me.Label24)
        Me.GroupBoxIRI.Controls.Add(Me.Label_Variab)
        Me.GroupBoxIRI.Controls.Add(Me.Label26)
        Me.GroupBoxIRI.Controls.Add(Me.Label22)
        Me.GroupBoxIRI.Controls.Add(Me.Label_IRImax)
        Me.GroupBoxIRI.Controls.Add(Me.ComboBox2)
        Me.GroupBoxIRI.Controls.Add(Me.ComboBox1)
        Me.GroupBoxIRI.Controls.Add(Me.Label20)
        Me.GroupBoxIRI.Controls.Add(Me.Label25)
        Me.GroupBoxIRI.Controls.Add(Me.ECASa)
        Me.GroupBoxIRI.Controls.Add(Me.h)
        Me.GroupBoxIRI.Controls.Add(Me.Hbb)
        Me.GroupBoxIRI.Controls.Add(Me.IRI0)
        Me.GroupBoxIRI.Controls.Add(Me.CVg)
        Me.GroupBoxIRI.Location = New System.Drawing.Point(6, 6)
        Me.GroupBoxIRI.Name = "GroupBoxIRI"
        Me.GroupBoxIRI.Size = New System.Drawing.Size(655, 295)
        Me.GroupBoxIRI.TabIndex = 150
        Me.GroupBoxIRI.TabStop = False
        Me.GroupBoxIRI.Text = "Indice international de régularité"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(340, 210)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 138
        Me.Label27.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(294, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 145
        Me.Label23.Text = "A"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(152, 161)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 13)
        Me.Label19.TabIndex = 142
        Me.Label19.Text = "BB"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(479, 209)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 140
        Me.Label21.Text = "G"
        '
        'Label_ClassRoute
        '
        Me.Label_ClassRoute.AutoSize = True
        Me.Label_ClassRoute.Location = New System.Drawing.Point(387, 158)
        Me.Label_ClassRoute.Name = "Label_ClassRoute"
        Me.Label_ClassRoute.Size = New System.Drawing.Size(94, 13)
        Me.Label_ClassRoute.TabIndex = 149
        Me.Label_ClassRoute.Text = "Classe de la route:"
        Me.Label_ClassRoute.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.eqIRI
        Me.PictureBox3.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(643, 117)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 131
        Me.PictureBox3.TabStop = False
        '
        'classRoad
        '
        Me.classRoad.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.classRoad.Enabled = False
        Me.classRoad.Location = New System.Drawing.Point(486, 154)
        Me.classRoad.Name = "classRoad"
        Me.classRoad.ReadOnly = True
        Me.classRoad.Size = New System.Drawing.Size(130, 20)
        Me.classRoad.TabIndex = 148
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(31, 156)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 137
        Me.Label24.Text = "h"
        '
        'Label_Variab
        '
        Me.Label_Variab.AutoSize = True
        Me.Label_Variab.Location = New System.Drawing.Point(121, 254)
        Me.Label_Variab.Name = "Label_Variab"
        Me.Label_Variab.Size = New System.Drawing.Size(55, 13)
        Me.Label_Variab.TabIndex = 147
        Me.Label_Variab.Text = "Variabilité:"
        Me.Label_Variab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(323, 205)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(21, 13)
        Me.Label26.TabIndex = 137
        Me.Label26.Text = "IRI"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(463, 205)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(21, 13)
        Me.Label22.TabIndex = 139
        Me.Label22.Text = "CV"
        '
        'Label_IRImax
        '
        Me.Label_IRImax.AutoSize = True
        Me.Label_IRImax.Location = New System.Drawing.Point(67, 206)
        Me.Label_IRImax.Name = "Label_IRImax"
        Me.Label_IRImax.Size = New System.Drawing.Size(102, 13)
        Me.Label_IRImax.TabIndex = 147
        Me.Label_IRImax.Text = "% avec IRI maximal:"
        Me.Label_IRImax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox2
        '
        Me.ComboBox2.DisplayMember = " "
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"Uniform (Alluvial terrace, Delta deposit, Marine or Lacustrine Flood Plain)", "Moderate (Deposition basin border, Alluvial deposit, Fluvio-glacial deposit)", "High (Glacial till, Varved clay, Soil with silt layers, Soil/Rock contact)"})
        Me.ComboBox2.Location = New System.Drawing.Point(179, 250)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(377, 21)
        Me.ComboBox2.TabIndex = 146
        Me.ComboBox2.ValueMember = " "
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = " "
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"  70%", "  90%", "100%"})
        Me.ComboBox1.Location = New System.Drawing.Point(179, 202)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(98, 21)
        Me.ComboBox1.TabIndex = 146
        Me.ComboBox1.ValueMember = " "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(142, 156)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 141
        Me.Label20.Text = "H"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(263, 156)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 13)
        Me.Label25.TabIndex = 144
        Me.Label25.Text = "ECAS"
        '
        'ECASa
        '
        Me.ECASa.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ECASa.Enabled = False
        Me.ECASa.Location = New System.Drawing.Point(311, 154)
        Me.ECASa.Name = "ECASa"
        Me.ECASa.ReadOnly = True
        Me.ECASa.Size = New System.Drawing.Size(60, 20)
        Me.ECASa.TabIndex = 143
        '
        'h
        '
        Me.h.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.h.Enabled = False
        Me.h.Location = New System.Drawing.Point(50, 154)
        Me.h.Name = "h"
        Me.h.ReadOnly = True
        Me.h.Size = New System.Drawing.Size(60, 20)
        Me.h.TabIndex = 133
        '
        'Hbb
        '
        Me.Hbb.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Hbb.Enabled = False
        Me.Hbb.Location = New System.Drawing.Point(179, 154)
        Me.Hbb.Name = "Hbb"
        Me.Hbb.ReadOnly = True
        Me.Hbb.Size = New System.Drawing.Size(60, 20)
        Me.Hbb.TabIndex = 135
        '
        'IRI0
        '
        Me.IRI0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IRI0.Location = New System.Drawing.Point(358, 203)
        Me.IRI0.Name = "IRI0"
        Me.IRI0.Size = New System.Drawing.Size(60, 20)
        Me.IRI0.TabIndex = 133
        '
        'CVg
        '
        Me.CVg.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.CVg.Enabled = False
        Me.CVg.Location = New System.Drawing.Point(496, 203)
        Me.CVg.Name = "CVg"
        Me.CVg.ReadOnly = True
        Me.CVg.Size = New System.Drawing.Size(60, 20)
        Me.CVg.TabIndex = 134
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.[Button]
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(266, 418)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValider.TabIndex = 103
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'FLoiEndommagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(699, 481)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LabelWarning)
        Me.Controls.Add(Me.LabelSelection)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FLoiEndommagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sélection des paramètres des lois d'endommagement"
        Me.GroupBoxFatigue.ResumeLayout(False)
        Me.GroupBoxFatigue.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoiEndommagementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonneelogicielDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSetOrniere, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSetFatigue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxOrniere.ResumeLayout(False)
        Me.GroupBoxOrniere.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.DeformPerm.ResumeLayout(False)
        Me.Fatigue.ResumeLayout(False)
        Me.IRI.ResumeLayout(False)
        Me.GroupBoxIRI.ResumeLayout(False)
        Me.GroupBoxIRI.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBoxFatigue As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxOrniere As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSelection As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFatigue As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxFatigueC As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueKF3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueKF2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueKF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxOrniereKR2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOrniereKR1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOrniereCR As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxOrniere As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LabelWarning As System.Windows.Forms.Label
    Friend WithEvents DonneelogicielDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Donnee_logicielDataSetFatigue As Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents Donnee_logicielDataSetOrniere As Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents LoiEndommagementBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LoiEndommagementTableAdapter As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter
    Friend WithEvents LabelVolumeAsphalt As System.Windows.Forms.Label
    Friend WithEvents TextBoxVolumeAsphalt As System.Windows.Forms.TextBox
    Friend WithEvents LabelVolumeVide As System.Windows.Forms.Label
    Friend WithEvents TextBoxVolumeVide As System.Windows.Forms.TextBox
    Friend WithEvents LabelDonneCalcul As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoutonValider As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Fatigue As System.Windows.Forms.TabPage
    Friend WithEvents DeformPerm As System.Windows.Forms.TabPage
    Friend WithEvents IRI As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Variab As Label
    Friend WithEvents Label_IRImax As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label25 As Label
    Friend WithEvents ECASa As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Hbb As TextBox
    Friend WithEvents CVg As TextBox
    Friend WithEvents IRI0 As TextBox
    Friend WithEvents h As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label_ClassRoute As Label
    Friend WithEvents classRoad As TextBox
    Friend WithEvents LabelUnpaved As Label
    Friend WithEvents GroupBoxIRI As GroupBox
End Class
