<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FCharge
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FCharge))
        Me.GroupBoxCharge = New System.Windows.Forms.GroupBox()
        Me.SurfacePneu = New System.Windows.Forms.Label()
        Me.LabelArea = New System.Windows.Forms.Label()
        Me.radioPneu = New System.Windows.Forms.Label()
        Me.LabelRadio = New System.Windows.Forms.Label()
        Me.LabelInflation = New System.Windows.Forms.Label()
        Me.LabelLoad = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LabelVitesseCharge = New System.Windows.Forms.Label()
        Me.NumericInflation = New System.Windows.Forms.NumericUpDown()
        Me.BoutonValiderCharge = New System.Windows.Forms.Button()
        Me.NumericLoad = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownVitesseCharge = New System.Windows.Forms.NumericUpDown()
        Me.LabelTypePneu = New System.Windows.Forms.Label()
        Me.CheckBoxPression = New System.Windows.Forms.CheckBox()
        Me.CheckBoxCharge = New System.Windows.Forms.CheckBox()
        Me.CheckBoxRayon = New System.Windows.Forms.CheckBox()
        Me.TextBoxPression = New System.Windows.Forms.TextBox()
        Me.TextBoxCharge = New System.Windows.Forms.TextBox()
        Me.TextBoxRayon = New System.Windows.Forms.TextBox()
        Me.TextBoxCoordonneeY = New System.Windows.Forms.TextBox()
        Me.TextBoxCoordonneeX = New System.Windows.Forms.TextBox()
        Me.LabelErreurNumerique = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStripCharge = New System.Windows.Forms.MenuStrip()
        Me.OutilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OutilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuideUtilisateurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelCocherCase = New System.Windows.Forms.Label()
        Me.LabelCoordonneeX = New System.Windows.Forms.Label()
        Me.LabelCoordonneeY = New System.Windows.Forms.Label()
        Me.LabelCalculCoordonneeZ = New System.Windows.Forms.Label()
        Me.LabelCalculCoordonneeY = New System.Windows.Forms.Label()
        Me.TextBoxCalculCoordonneeX = New System.Windows.Forms.TextBox()
        Me.TextBoxCalculCoordonneeY = New System.Windows.Forms.TextBox()
        Me.TextBoxCalculCoordonneeZ = New System.Windows.Forms.TextBox()
        Me.GroupBoxCalcul = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextDistAxle = New System.Windows.Forms.NumericUpDown()
        Me.TextDistTires2 = New System.Windows.Forms.NumericUpDown()
        Me.TextDistTires1 = New System.Windows.Forms.NumericUpDown()
        Me.LoadAxle = New System.Windows.Forms.Label()
        Me.LabelAxleLoad = New System.Windows.Forms.Label()
        Me.PneuDouble_FullAxle = New System.Windows.Forms.PictureBox()
        Me.CheckEssieuComplet = New System.Windows.Forms.CheckBox()
        Me.CheckDemiEssieu = New System.Windows.Forms.CheckBox()
        Me.CheckPneuDouble = New System.Windows.Forms.CheckBox()
        Me.CheckPneuSimple = New System.Windows.Forms.CheckBox()
        Me.PneuSimple_FullAxle = New System.Windows.Forms.PictureBox()
        Me.PneuDouble_DemiEssieu = New System.Windows.Forms.PictureBox()
        Me.PneuSimple_DemiEssieu = New System.Windows.Forms.PictureBox()
        Me.TextDistEssieux = New System.Windows.Forms.TextBox()
        Me.LabelConsec = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NumericAxleNumber = New System.Windows.Forms.NumericUpDown()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.LabelNote = New System.Windows.Forms.GroupBox()
        Me.LabelESAL = New System.Windows.Forms.Label()
        Me.GroupBoxCharge.SuspendLayout()
        CType(Me.NumericInflation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownVitesseCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStripCharge.SuspendLayout()
        Me.GroupBoxCalcul.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TextDistAxle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextDistTires2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextDistTires1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PneuDouble_FullAxle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PneuSimple_FullAxle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PneuDouble_DemiEssieu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PneuSimple_DemiEssieu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericAxleNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LabelNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxCharge
        '
        Me.GroupBoxCharge.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxCharge.Controls.Add(Me.LabelESAL)
        Me.GroupBoxCharge.Controls.Add(Me.SurfacePneu)
        Me.GroupBoxCharge.Controls.Add(Me.LabelArea)
        Me.GroupBoxCharge.Controls.Add(Me.radioPneu)
        Me.GroupBoxCharge.Controls.Add(Me.LabelRadio)
        Me.GroupBoxCharge.Controls.Add(Me.LabelInflation)
        Me.GroupBoxCharge.Controls.Add(Me.LabelLoad)
        Me.GroupBoxCharge.Controls.Add(Me.ComboBox1)
        Me.GroupBoxCharge.Controls.Add(Me.LabelVitesseCharge)
        Me.GroupBoxCharge.Controls.Add(Me.NumericInflation)
        Me.GroupBoxCharge.Controls.Add(Me.BoutonValiderCharge)
        Me.GroupBoxCharge.Controls.Add(Me.NumericLoad)
        Me.GroupBoxCharge.Controls.Add(Me.NumericUpDownVitesseCharge)
        Me.GroupBoxCharge.Controls.Add(Me.LabelTypePneu)
        Me.GroupBoxCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCharge.Location = New System.Drawing.Point(11, 35)
        Me.GroupBoxCharge.Name = "GroupBoxCharge"
        Me.GroupBoxCharge.Size = New System.Drawing.Size(356, 373)
        Me.GroupBoxCharge.TabIndex = 68
        Me.GroupBoxCharge.TabStop = False
        Me.GroupBoxCharge.Text = "Paramètres du pneu"
        '
        'SurfacePneu
        '
        Me.SurfacePneu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurfacePneu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurfacePneu.Location = New System.Drawing.Point(230, 235)
        Me.SurfacePneu.Name = "SurfacePneu"
        Me.SurfacePneu.Size = New System.Drawing.Size(70, 20)
        Me.SurfacePneu.TabIndex = 101
        Me.SurfacePneu.Text = "surf"
        Me.SurfacePneu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelArea
        '
        Me.LabelArea.AutoSize = True
        Me.LabelArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArea.Location = New System.Drawing.Point(59, 239)
        Me.LabelArea.Name = "LabelArea"
        Me.LabelArea.Size = New System.Drawing.Size(160, 13)
        Me.LabelArea.TabIndex = 100
        Me.LabelArea.Text = "Surface de contact brute (cm2) :"
        '
        'radioPneu
        '
        Me.radioPneu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.radioPneu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioPneu.Location = New System.Drawing.Point(230, 265)
        Me.radioPneu.Name = "radioPneu"
        Me.radioPneu.Size = New System.Drawing.Size(70, 20)
        Me.radioPneu.TabIndex = 101
        Me.radioPneu.Text = "rad"
        Me.radioPneu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRadio
        '
        Me.LabelRadio.AutoSize = True
        Me.LabelRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRadio.Location = New System.Drawing.Point(53, 269)
        Me.LabelRadio.Name = "LabelRadio"
        Me.LabelRadio.Size = New System.Drawing.Size(166, 13)
        Me.LabelRadio.TabIndex = 100
        Me.LabelRadio.Text = "Rayon de cercle équivalent (cm) :"
        '
        'LabelInflation
        '
        Me.LabelInflation.AutoSize = True
        Me.LabelInflation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInflation.Location = New System.Drawing.Point(47, 142)
        Me.LabelInflation.Name = "LabelInflation"
        Me.LabelInflation.Size = New System.Drawing.Size(172, 13)
        Me.LabelInflation.TabIndex = 99
        Me.LabelInflation.Text = "Pression de gonflage à froid (kPa) :"
        Me.LabelInflation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLoad
        '
        Me.LabelLoad.AutoSize = True
        Me.LabelLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoad.Location = New System.Drawing.Point(107, 168)
        Me.LabelLoad.Name = "LabelLoad"
        Me.LabelLoad.Size = New System.Drawing.Size(112, 13)
        Me.LabelLoad.TabIndex = 99
        Me.LabelLoad.Text = "Charge du pneu (kN) :"
        Me.LabelLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Plaque de charge", "11R22.5", "11R24.5", "385/65R22.5", "275/70R22.5"})
        Me.ComboBox1.Location = New System.Drawing.Point(180, 44)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1.TabIndex = 98
        '
        'LabelVitesseCharge
        '
        Me.LabelVitesseCharge.AutoSize = True
        Me.LabelVitesseCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVitesseCharge.Location = New System.Drawing.Point(76, 194)
        Me.LabelVitesseCharge.Name = "LabelVitesseCharge"
        Me.LabelVitesseCharge.Size = New System.Drawing.Size(143, 13)
        Me.LabelVitesseCharge.TabIndex = 72
        Me.LabelVitesseCharge.Text = "Vitesse de la charge (km/h) :"
        Me.LabelVitesseCharge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericInflation
        '
        Me.NumericInflation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericInflation.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericInflation.Location = New System.Drawing.Point(230, 140)
        Me.NumericInflation.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.NumericInflation.Minimum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.NumericInflation.Name = "NumericInflation"
        Me.NumericInflation.Size = New System.Drawing.Size(70, 20)
        Me.NumericInflation.TabIndex = 73
        Me.NumericInflation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericInflation.Value = New Decimal(New Integer() {560, 0, 0, 0})
        '
        'BoutonValiderCharge
        '
        Me.BoutonValiderCharge.BackgroundImage = Global.Logiciel_zalbeTor.My.Resources.Resources.Button
        Me.BoutonValiderCharge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValiderCharge.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValiderCharge.ForeColor = System.Drawing.Color.White
        Me.BoutonValiderCharge.Location = New System.Drawing.Point(102, 302)
        Me.BoutonValiderCharge.Name = "BoutonValiderCharge"
        Me.BoutonValiderCharge.Size = New System.Drawing.Size(161, 56)
        Me.BoutonValiderCharge.TabIndex = 92
        Me.BoutonValiderCharge.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValiderCharge.UseMnemonic = False
        Me.BoutonValiderCharge.UseVisualStyleBackColor = True
        '
        'NumericLoad
        '
        Me.NumericLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericLoad.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericLoad.Location = New System.Drawing.Point(230, 166)
        Me.NumericLoad.Maximum = New Decimal(New Integer() {140, 0, 0, 0})
        Me.NumericLoad.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericLoad.Name = "NumericLoad"
        Me.NumericLoad.Size = New System.Drawing.Size(70, 20)
        Me.NumericLoad.TabIndex = 73
        Me.NumericLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericLoad.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericUpDownVitesseCharge
        '
        Me.NumericUpDownVitesseCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVitesseCharge.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Location = New System.Drawing.Point(230, 192)
        Me.NumericUpDownVitesseCharge.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownVitesseCharge.Name = "NumericUpDownVitesseCharge"
        Me.NumericUpDownVitesseCharge.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownVitesseCharge.TabIndex = 73
        Me.NumericUpDownVitesseCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownVitesseCharge.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'LabelTypePneu
        '
        Me.LabelTypePneu.AutoSize = True
        Me.LabelTypePneu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTypePneu.Location = New System.Drawing.Point(45, 47)
        Me.LabelTypePneu.Name = "LabelTypePneu"
        Me.LabelTypePneu.Size = New System.Drawing.Size(120, 13)
        Me.LabelTypePneu.TabIndex = 72
        Me.LabelTypePneu.Text = "Choisir le type de pneu :"
        Me.LabelTypePneu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBoxPression
        '
        Me.CheckBoxPression.AutoSize = True
        Me.CheckBoxPression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPression.Location = New System.Drawing.Point(265, 168)
        Me.CheckBoxPression.Name = "CheckBoxPression"
        Me.CheckBoxPression.Size = New System.Drawing.Size(94, 17)
        Me.CheckBoxPression.TabIndex = 12
        Me.CheckBoxPression.Text = "Pression (kPa)"
        Me.CheckBoxPression.UseVisualStyleBackColor = True
        Me.CheckBoxPression.Visible = False
        '
        'CheckBoxCharge
        '
        Me.CheckBoxCharge.AutoSize = True
        Me.CheckBoxCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCharge.Location = New System.Drawing.Point(156, 167)
        Me.CheckBoxCharge.Name = "CheckBoxCharge"
        Me.CheckBoxCharge.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxCharge.TabIndex = 11
        Me.CheckBoxCharge.Text = "Charge (kN)"
        Me.CheckBoxCharge.UseVisualStyleBackColor = True
        Me.CheckBoxCharge.Visible = False
        '
        'CheckBoxRayon
        '
        Me.CheckBoxRayon.AutoSize = True
        Me.CheckBoxRayon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxRayon.Location = New System.Drawing.Point(379, 167)
        Me.CheckBoxRayon.Name = "CheckBoxRayon"
        Me.CheckBoxRayon.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxRayon.TabIndex = 10
        Me.CheckBoxRayon.Text = "Rayon (mm)"
        Me.CheckBoxRayon.UseVisualStyleBackColor = True
        Me.CheckBoxRayon.Visible = False
        '
        'TextBoxPression
        '
        Me.TextBoxPression.Enabled = False
        Me.TextBoxPression.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPression.Location = New System.Drawing.Point(280, 192)
        Me.TextBoxPression.Name = "TextBoxPression"
        Me.TextBoxPression.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxPression.TabIndex = 9
        Me.TextBoxPression.Text = "Pr"
        Me.TextBoxPression.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPression.Visible = False
        '
        'TextBoxCharge
        '
        Me.TextBoxCharge.Enabled = False
        Me.TextBoxCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCharge.Location = New System.Drawing.Point(165, 191)
        Me.TextBoxCharge.Name = "TextBoxCharge"
        Me.TextBoxCharge.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxCharge.TabIndex = 3
        Me.TextBoxCharge.Text = "kN"
        Me.TextBoxCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxCharge.Visible = False
        '
        'TextBoxRayon
        '
        Me.TextBoxRayon.Enabled = False
        Me.TextBoxRayon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRayon.Location = New System.Drawing.Point(388, 191)
        Me.TextBoxRayon.Name = "TextBoxRayon"
        Me.TextBoxRayon.Size = New System.Drawing.Size(66, 20)
        Me.TextBoxRayon.TabIndex = 1
        Me.TextBoxRayon.Text = "a"
        Me.TextBoxRayon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxRayon.Visible = False
        '
        'TextBoxCoordonneeY
        '
        Me.TextBoxCoordonneeY.Location = New System.Drawing.Point(57, 218)
        Me.TextBoxCoordonneeY.Name = "TextBoxCoordonneeY"
        Me.TextBoxCoordonneeY.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCoordonneeY.TabIndex = 7
        Me.TextBoxCoordonneeY.Text = "Y"
        Me.TextBoxCoordonneeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxCoordonneeY.Visible = False
        '
        'TextBoxCoordonneeX
        '
        Me.TextBoxCoordonneeX.Location = New System.Drawing.Point(57, 192)
        Me.TextBoxCoordonneeX.Name = "TextBoxCoordonneeX"
        Me.TextBoxCoordonneeX.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCoordonneeX.TabIndex = 6
        Me.TextBoxCoordonneeX.Text = "X"
        Me.TextBoxCoordonneeX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxCoordonneeX.Visible = False
        '
        'LabelErreurNumerique
        '
        Me.LabelErreurNumerique.AutoSize = True
        Me.LabelErreurNumerique.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelErreurNumerique.Location = New System.Drawing.Point(194, 209)
        Me.LabelErreurNumerique.Name = "LabelErreurNumerique"
        Me.LabelErreurNumerique.Size = New System.Drawing.Size(236, 13)
        Me.LabelErreurNumerique.TabIndex = 75
        Me.LabelErreurNumerique.Text = "Entrer une valeur numérique strictrement positive"
        Me.LabelErreurNumerique.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(60, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Entrer une valeur numérique"
        '
        'MenuStripCharge
        '
        Me.MenuStripCharge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutilsToolStripMenuItem, Me.AideToolStripMenuItem1})
        Me.MenuStripCharge.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripCharge.Name = "MenuStripCharge"
        Me.MenuStripCharge.Size = New System.Drawing.Size(759, 24)
        Me.MenuStripCharge.TabIndex = 76
        Me.MenuStripCharge.Text = "MenuStripCharge"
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
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.OptionsToolStripMenuItem.Text = "Modifier la fréquence de sollicitation"
        '
        'AideToolStripMenuItem1
        '
        Me.AideToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem})
        Me.AideToolStripMenuItem1.Name = "AideToolStripMenuItem1"
        Me.AideToolStripMenuItem1.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem1.Text = "&Aide"
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.SommaireToolStripMenuItem.Text = "Guide de l'utilisateur"
        '
        'OutilToolStripMenuItem
        '
        Me.OutilToolStripMenuItem.Name = "OutilToolStripMenuItem"
        Me.OutilToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.OutilToolStripMenuItem.Text = "Outil"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'GuideUtilisateurToolStripMenuItem
        '
        Me.GuideUtilisateurToolStripMenuItem.Name = "GuideUtilisateurToolStripMenuItem"
        Me.GuideUtilisateurToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.GuideUtilisateurToolStripMenuItem.Text = "Guide utilisateur"
        '
        'ModifierLaFréquenceDeSollicitationToolStripMenuItem
        '
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Name = "ModifierLaFréquenceDeSollicitationToolStripMenuItem"
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ModifierLaFréquenceDeSollicitationToolStripMenuItem.Text = "Modifier la fréquence de sollicitation"
        '
        'LabelCocherCase
        '
        Me.LabelCocherCase.AutoSize = True
        Me.LabelCocherCase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelCocherCase.Location = New System.Drawing.Point(156, 226)
        Me.LabelCocherCase.Name = "LabelCocherCase"
        Me.LabelCocherCase.Size = New System.Drawing.Size(324, 13)
        Me.LabelCocherCase.TabIndex = 77
        Me.LabelCocherCase.Text = "Selectionner deux paramètres afin de modifier les valeurs associées"
        Me.LabelCocherCase.Visible = False
        '
        'LabelCoordonneeX
        '
        Me.LabelCoordonneeX.AutoSize = True
        Me.LabelCoordonneeX.Location = New System.Drawing.Point(42, 43)
        Me.LabelCoordonneeX.Name = "LabelCoordonneeX"
        Me.LabelCoordonneeX.Size = New System.Drawing.Size(65, 26)
        Me.LabelCoordonneeX.TabIndex = 4
        Me.LabelCoordonneeX.Text = "Coordonnée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X en mm"
        Me.LabelCoordonneeX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCoordonneeX.Visible = False
        '
        'LabelCoordonneeY
        '
        Me.LabelCoordonneeY.AutoSize = True
        Me.LabelCoordonneeY.Location = New System.Drawing.Point(112, 43)
        Me.LabelCoordonneeY.Name = "LabelCoordonneeY"
        Me.LabelCoordonneeY.Size = New System.Drawing.Size(65, 26)
        Me.LabelCoordonneeY.TabIndex = 5
        Me.LabelCoordonneeY.Text = "Coordonnée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y en mm"
        Me.LabelCoordonneeY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelCoordonneeY.Visible = False
        '
        'LabelCalculCoordonneeZ
        '
        Me.LabelCalculCoordonneeZ.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCalculCoordonneeZ.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCalculCoordonneeZ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculCoordonneeZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCalculCoordonneeZ.Location = New System.Drawing.Point(140, 12)
        Me.LabelCalculCoordonneeZ.Name = "LabelCalculCoordonneeZ"
        Me.LabelCalculCoordonneeZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCalculCoordonneeZ.Size = New System.Drawing.Size(72, 32)
        Me.LabelCalculCoordonneeZ.TabIndex = 45
        Me.LabelCalculCoordonneeZ.Text = "Coordonnée " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Z en mm"
        Me.LabelCalculCoordonneeZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculCoordonneeY
        '
        Me.LabelCalculCoordonneeY.AutoSize = True
        Me.LabelCalculCoordonneeY.Location = New System.Drawing.Point(71, 16)
        Me.LabelCalculCoordonneeY.Name = "LabelCalculCoordonneeY"
        Me.LabelCalculCoordonneeY.Size = New System.Drawing.Size(65, 26)
        Me.LabelCalculCoordonneeY.TabIndex = 9
        Me.LabelCalculCoordonneeY.Text = "Coordonnée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y en mm"
        Me.LabelCalculCoordonneeY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCalculCoordonneeX
        '
        Me.TextBoxCalculCoordonneeX.Location = New System.Drawing.Point(11, 47)
        Me.TextBoxCalculCoordonneeX.Name = "TextBoxCalculCoordonneeX"
        Me.TextBoxCalculCoordonneeX.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCalculCoordonneeX.TabIndex = 10
        Me.TextBoxCalculCoordonneeX.Text = "X"
        Me.TextBoxCalculCoordonneeX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCalculCoordonneeY
        '
        Me.TextBoxCalculCoordonneeY.Location = New System.Drawing.Point(75, 47)
        Me.TextBoxCalculCoordonneeY.Name = "TextBoxCalculCoordonneeY"
        Me.TextBoxCalculCoordonneeY.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCalculCoordonneeY.TabIndex = 11
        Me.TextBoxCalculCoordonneeY.Text = "Y"
        Me.TextBoxCalculCoordonneeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCalculCoordonneeZ
        '
        Me.TextBoxCalculCoordonneeZ.AcceptsReturn = True
        Me.TextBoxCalculCoordonneeZ.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCalculCoordonneeZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCalculCoordonneeZ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCalculCoordonneeZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCalculCoordonneeZ.Location = New System.Drawing.Point(140, 45)
        Me.TextBoxCalculCoordonneeZ.MaxLength = 0
        Me.TextBoxCalculCoordonneeZ.Name = "TextBoxCalculCoordonneeZ"
        Me.TextBoxCalculCoordonneeZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCalculCoordonneeZ.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxCalculCoordonneeZ.TabIndex = 44
        Me.TextBoxCalculCoordonneeZ.Text = "Z"
        Me.TextBoxCalculCoordonneeZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxCalcul
        '
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeZ)
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeY)
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeX)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCalculCoordonneeY)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCalculCoordonneeZ)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCoordonneeY)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCoordonneeX)
        Me.GroupBoxCalcul.Location = New System.Drawing.Point(81, 166)
        Me.GroupBoxCalcul.Name = "GroupBoxCalcul"
        Me.GroupBoxCalcul.Size = New System.Drawing.Size(60, 18)
        Me.GroupBoxCalcul.TabIndex = 69
        Me.GroupBoxCalcul.TabStop = False
        Me.GroupBoxCalcul.Text = "Point de calcul de la réponse de la chaussée"
        Me.GroupBoxCalcul.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextDistAxle)
        Me.GroupBox1.Controls.Add(Me.TextDistTires2)
        Me.GroupBox1.Controls.Add(Me.TextDistTires1)
        Me.GroupBox1.Controls.Add(Me.LoadAxle)
        Me.GroupBox1.Controls.Add(Me.LabelAxleLoad)
        Me.GroupBox1.Controls.Add(Me.PneuDouble_FullAxle)
        Me.GroupBox1.Controls.Add(Me.CheckEssieuComplet)
        Me.GroupBox1.Controls.Add(Me.CheckDemiEssieu)
        Me.GroupBox1.Controls.Add(Me.CheckPneuDouble)
        Me.GroupBox1.Controls.Add(Me.CheckPneuSimple)
        Me.GroupBox1.Controls.Add(Me.PneuSimple_FullAxle)
        Me.GroupBox1.Controls.Add(Me.PneuDouble_DemiEssieu)
        Me.GroupBox1.Controls.Add(Me.PneuSimple_DemiEssieu)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(373, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 285)
        Me.GroupBox1.TabIndex = 97
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Caractéristique de l'essieu"
        '
        'TextDistAxle
        '
        Me.TextDistAxle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDistAxle.Location = New System.Drawing.Point(159, 226)
        Me.TextDistAxle.Maximum = New Decimal(New Integer() {290, 0, 0, 0})
        Me.TextDistAxle.Minimum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.TextDistAxle.Name = "TextDistAxle"
        Me.TextDistAxle.Size = New System.Drawing.Size(50, 20)
        Me.TextDistAxle.TabIndex = 106
        Me.TextDistAxle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextDistAxle.Value = New Decimal(New Integer() {260, 0, 0, 0})
        '
        'TextDistTires2
        '
        Me.TextDistTires2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDistTires2.Location = New System.Drawing.Point(275, 101)
        Me.TextDistTires2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.TextDistTires2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TextDistTires2.Name = "TextDistTires2"
        Me.TextDistTires2.Size = New System.Drawing.Size(42, 20)
        Me.TextDistTires2.TabIndex = 106
        Me.TextDistTires2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextDistTires2.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'TextDistTires1
        '
        Me.TextDistTires1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDistTires1.Location = New System.Drawing.Point(51, 101)
        Me.TextDistTires1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.TextDistTires1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TextDistTires1.Name = "TextDistTires1"
        Me.TextDistTires1.Size = New System.Drawing.Size(42, 20)
        Me.TextDistTires1.TabIndex = 106
        Me.TextDistTires1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextDistTires1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'LoadAxle
        '
        Me.LoadAxle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadAxle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadAxle.ForeColor = System.Drawing.Color.Red
        Me.LoadAxle.Location = New System.Drawing.Point(275, 43)
        Me.LoadAxle.Name = "LoadAxle"
        Me.LoadAxle.Size = New System.Drawing.Size(70, 20)
        Me.LoadAxle.TabIndex = 101
        Me.LoadAxle.Text = "load"
        Me.LoadAxle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAxleLoad
        '
        Me.LabelAxleLoad.AutoSize = True
        Me.LabelAxleLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAxleLoad.Location = New System.Drawing.Point(253, 25)
        Me.LabelAxleLoad.Name = "LabelAxleLoad"
        Me.LabelAxleLoad.Size = New System.Drawing.Size(113, 13)
        Me.LabelAxleLoad.TabIndex = 100
        Me.LabelAxleLoad.Text = "Charge à l'essieu (kN) "
        Me.LabelAxleLoad.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PneuDouble_FullAxle
        '
        Me.PneuDouble_FullAxle.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.PneuDouble_FullEssieu__borde_a_borde_
        Me.PneuDouble_FullAxle.Location = New System.Drawing.Point(7, 85)
        Me.PneuDouble_FullAxle.Name = "PneuDouble_FullAxle"
        Me.PneuDouble_FullAxle.Size = New System.Drawing.Size(356, 180)
        Me.PneuDouble_FullAxle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PneuDouble_FullAxle.TabIndex = 104
        Me.PneuDouble_FullAxle.TabStop = False
        Me.PneuDouble_FullAxle.Visible = False
        '
        'CheckEssieuComplet
        '
        Me.CheckEssieuComplet.AutoSize = True
        Me.CheckEssieuComplet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEssieuComplet.Location = New System.Drawing.Point(135, 55)
        Me.CheckEssieuComplet.Name = "CheckEssieuComplet"
        Me.CheckEssieuComplet.Size = New System.Drawing.Size(97, 17)
        Me.CheckEssieuComplet.TabIndex = 100
        Me.CheckEssieuComplet.Text = "Essieu-complet"
        Me.CheckEssieuComplet.UseVisualStyleBackColor = True
        '
        'CheckDemiEssieu
        '
        Me.CheckDemiEssieu.AutoSize = True
        Me.CheckDemiEssieu.Checked = True
        Me.CheckDemiEssieu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDemiEssieu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDemiEssieu.Location = New System.Drawing.Point(135, 25)
        Me.CheckDemiEssieu.Name = "CheckDemiEssieu"
        Me.CheckDemiEssieu.Size = New System.Drawing.Size(83, 17)
        Me.CheckDemiEssieu.TabIndex = 100
        Me.CheckDemiEssieu.Text = "Demi-essieu"
        Me.CheckDemiEssieu.UseVisualStyleBackColor = True
        '
        'CheckPneuDouble
        '
        Me.CheckPneuDouble.AutoSize = True
        Me.CheckPneuDouble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPneuDouble.Location = New System.Drawing.Point(20, 55)
        Me.CheckPneuDouble.Name = "CheckPneuDouble"
        Me.CheckPneuDouble.Size = New System.Drawing.Size(86, 17)
        Me.CheckPneuDouble.TabIndex = 99
        Me.CheckPneuDouble.Text = "Pneu double"
        Me.CheckPneuDouble.UseVisualStyleBackColor = True
        '
        'CheckPneuSimple
        '
        Me.CheckPneuSimple.AutoSize = True
        Me.CheckPneuSimple.Checked = True
        Me.CheckPneuSimple.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPneuSimple.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPneuSimple.Location = New System.Drawing.Point(20, 25)
        Me.CheckPneuSimple.Name = "CheckPneuSimple"
        Me.CheckPneuSimple.Size = New System.Drawing.Size(83, 17)
        Me.CheckPneuSimple.TabIndex = 99
        Me.CheckPneuSimple.Text = "Pneu simple"
        Me.CheckPneuSimple.UseVisualStyleBackColor = True
        '
        'PneuSimple_FullAxle
        '
        Me.PneuSimple_FullAxle.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.PneuSimple_FullEssieu__borde_a_borde_
        Me.PneuSimple_FullAxle.Location = New System.Drawing.Point(7, 85)
        Me.PneuSimple_FullAxle.Name = "PneuSimple_FullAxle"
        Me.PneuSimple_FullAxle.Size = New System.Drawing.Size(356, 180)
        Me.PneuSimple_FullAxle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PneuSimple_FullAxle.TabIndex = 103
        Me.PneuSimple_FullAxle.TabStop = False
        Me.PneuSimple_FullAxle.Visible = False
        '
        'PneuDouble_DemiEssieu
        '
        Me.PneuDouble_DemiEssieu.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.PneuDouble_DemiEssieu
        Me.PneuDouble_DemiEssieu.Location = New System.Drawing.Point(7, 85)
        Me.PneuDouble_DemiEssieu.Name = "PneuDouble_DemiEssieu"
        Me.PneuDouble_DemiEssieu.Size = New System.Drawing.Size(356, 180)
        Me.PneuDouble_DemiEssieu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PneuDouble_DemiEssieu.TabIndex = 102
        Me.PneuDouble_DemiEssieu.TabStop = False
        Me.PneuDouble_DemiEssieu.Visible = False
        '
        'PneuSimple_DemiEssieu
        '
        Me.PneuSimple_DemiEssieu.Cursor = System.Windows.Forms.Cursors.Default
        Me.PneuSimple_DemiEssieu.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.PneuSimple_DemiEssieu
        Me.PneuSimple_DemiEssieu.Location = New System.Drawing.Point(7, 85)
        Me.PneuSimple_DemiEssieu.Name = "PneuSimple_DemiEssieu"
        Me.PneuSimple_DemiEssieu.Size = New System.Drawing.Size(356, 180)
        Me.PneuSimple_DemiEssieu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PneuSimple_DemiEssieu.TabIndex = 0
        Me.PneuSimple_DemiEssieu.TabStop = False
        '
        'TextDistEssieux
        '
        Me.TextDistEssieux.Location = New System.Drawing.Point(329, 255)
        Me.TextDistEssieux.Name = "TextDistEssieux"
        Me.TextDistEssieux.Size = New System.Drawing.Size(100, 20)
        Me.TextDistEssieux.TabIndex = 98
        Me.TextDistEssieux.Visible = False
        '
        'LabelConsec
        '
        Me.LabelConsec.AutoSize = True
        Me.LabelConsec.Location = New System.Drawing.Point(172, 233)
        Me.LabelConsec.Name = "LabelConsec"
        Me.LabelConsec.Size = New System.Drawing.Size(151, 13)
        Me.LabelConsec.TabIndex = 99
        Me.LabelConsec.Text = "cantidad de ejes consecutivos"
        Me.LabelConsec.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(159, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 13)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "distancia entre ejes consecutivos"
        Me.Label6.Visible = False
        '
        'NumericAxleNumber
        '
        Me.NumericAxleNumber.Location = New System.Drawing.Point(330, 230)
        Me.NumericAxleNumber.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericAxleNumber.Name = "NumericAxleNumber"
        Me.NumericAxleNumber.Size = New System.Drawing.Size(120, 20)
        Me.NumericAxleNumber.TabIndex = 100
        Me.NumericAxleNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericAxleNumber.Visible = False
        '
        'LabelInfo
        '
        Me.LabelInfo.AutoSize = True
        Me.LabelInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInfo.ForeColor = System.Drawing.Color.Red
        Me.LabelInfo.Location = New System.Drawing.Point(17, 16)
        Me.LabelInfo.Name = "LabelInfo"
        Me.LabelInfo.Size = New System.Drawing.Size(32, 52)
        Me.LabelInfo.TabIndex = 13
        Me.LabelInfo.Text = "INFO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INFO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INFO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INFO"
        Me.LabelInfo.Visible = False
        '
        'LabelNote
        '
        Me.LabelNote.Controls.Add(Me.LabelInfo)
        Me.LabelNote.Location = New System.Drawing.Point(373, 323)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(376, 85)
        Me.LabelNote.TabIndex = 101
        Me.LabelNote.TabStop = False
        '
        'LabelESAL
        '
        Me.LabelESAL.AutoSize = True
        Me.LabelESAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelESAL.ForeColor = System.Drawing.Color.Red
        Me.LabelESAL.Location = New System.Drawing.Point(7, 84)
        Me.LabelESAL.Name = "LabelESAL"
        Me.LabelESAL.Size = New System.Drawing.Size(324, 39)
        Me.LabelESAL.TabIndex = 102
        Me.LabelESAL.Text = "Les conditions de chargement peuvent différer de celles de l'ECAS," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "par conséq" & _
    "uent, les modèles d'endommagement peuvent ne pas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "être valides"
        Me.LabelESAL.Visible = False
        '
        'FCharge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(759, 416)
        Me.Controls.Add(Me.LabelNote)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStripCharge)
        Me.Controls.Add(Me.GroupBoxCharge)
        Me.Controls.Add(Me.TextDistEssieux)
        Me.Controls.Add(Me.GroupBoxCalcul)
        Me.Controls.Add(Me.TextBoxRayon)
        Me.Controls.Add(Me.LabelErreurNumerique)
        Me.Controls.Add(Me.TextBoxCoordonneeX)
        Me.Controls.Add(Me.TextBoxCoordonneeY)
        Me.Controls.Add(Me.TextBoxCharge)
        Me.Controls.Add(Me.LabelCocherCase)
        Me.Controls.Add(Me.TextBoxPression)
        Me.Controls.Add(Me.NumericAxleNumber)
        Me.Controls.Add(Me.CheckBoxRayon)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CheckBoxCharge)
        Me.Controls.Add(Me.LabelConsec)
        Me.Controls.Add(Me.CheckBoxPression)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripCharge
        Me.Name = "FCharge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Paramètres de charge"
        Me.GroupBoxCharge.ResumeLayout(False)
        Me.GroupBoxCharge.PerformLayout()
        CType(Me.NumericInflation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVitesseCharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStripCharge.ResumeLayout(False)
        Me.MenuStripCharge.PerformLayout()
        Me.GroupBoxCalcul.ResumeLayout(False)
        Me.GroupBoxCalcul.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TextDistAxle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextDistTires2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextDistTires1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PneuDouble_FullAxle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PneuSimple_FullAxle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PneuDouble_DemiEssieu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PneuSimple_DemiEssieu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericAxleNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LabelNote.ResumeLayout(False)
        Me.LabelNote.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxCharge As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxPression As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCoordonneeY As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCoordonneeX As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCharge As System.Windows.Forms.TextBox
    Public WithEvents TextBoxRayon As System.Windows.Forms.TextBox
    Friend WithEvents LabelVitesseCharge As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownVitesseCharge As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelErreurNumerique As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStripCharge As System.Windows.Forms.MenuStrip
    Friend WithEvents OutilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifierLaFréquenceDeSollicitationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuideUtilisateurToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxPression As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCharge As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRayon As System.Windows.Forms.CheckBox
    Friend WithEvents LabelCocherCase As System.Windows.Forms.Label
    Friend WithEvents BoutonValiderCharge As System.Windows.Forms.Button
    Friend WithEvents LabelCoordonneeX As System.Windows.Forms.Label
    Friend WithEvents LabelCoordonneeY As System.Windows.Forms.Label
    Public WithEvents LabelCalculCoordonneeZ As System.Windows.Forms.Label
    Friend WithEvents LabelCalculCoordonneeY As System.Windows.Forms.Label
    Public WithEvents TextBoxCalculCoordonneeX As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCalculCoordonneeY As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCalculCoordonneeZ As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxCalcul As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckEssieuComplet As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDemiEssieu As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPneuDouble As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPneuSimple As System.Windows.Forms.CheckBox
    Friend WithEvents PneuSimple_FullAxle As System.Windows.Forms.PictureBox
    Friend WithEvents PneuDouble_DemiEssieu As System.Windows.Forms.PictureBox
    Friend WithEvents PneuSimple_DemiEssieu As System.Windows.Forms.PictureBox
    Friend WithEvents PneuDouble_FullAxle As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTypePneu As System.Windows.Forms.Label
    Friend WithEvents LabelInflation As System.Windows.Forms.Label
    Friend WithEvents LabelLoad As System.Windows.Forms.Label
    Friend WithEvents NumericInflation As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericLoad As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextDistEssieux As System.Windows.Forms.TextBox
    Friend WithEvents LabelConsec As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericAxleNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents SurfacePneu As Label
    Friend WithEvents LabelArea As Label
    Friend WithEvents radioPneu As Label
    Friend WithEvents LabelRadio As Label
    Friend WithEvents LoadAxle As Label
    Friend WithEvents LabelAxleLoad As Label
    Friend WithEvents TextDistAxle As NumericUpDown
    Friend WithEvents TextDistTires2 As NumericUpDown
    Friend WithEvents TextDistTires1 As NumericUpDown
    Friend WithEvents LabelInfo As Label
    Friend WithEvents LabelNote As GroupBox
    Friend WithEvents LabelESAL As Label
End Class
