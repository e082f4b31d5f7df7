Partial Class FNbEcas
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FNbEcas))
        Me.GroupBoxNombreEcas = New System.Windows.Forms.GroupBox()
        Me.TextBoxFacAccr = New System.Windows.Forms.TextBox()
        Me.TextBoxTauxAccr = New System.Windows.Forms.TextBox()
        Me.TextBoxNbJourJ = New System.Windows.Forms.TextBox()
        Me.TextBoxProportionV = New System.Windows.Forms.TextBox()
        Me.TextBoxSaisieEcas = New System.Windows.Forms.TextBox()
        Me.LabelFacAccr = New System.Windows.Forms.Label()
        Me.LabelTauxAccr = New System.Windows.Forms.Label()
        Me.LabelNBJourJ = New System.Windows.Forms.Label()
        Me.TextBoxSaisieDirecte = New System.Windows.Forms.TextBox()
        Me.TextBoxValeurDefault = New System.Windows.Forms.TextBox()
        Me.RadioButtonOutilCalcul = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSaisieDirecte = New System.Windows.Forms.RadioButton()
        Me.RadioButtonValeurDefault = New System.Windows.Forms.RadioButton()
        Me.TextBoxProportionC = New System.Windows.Forms.TextBox()
        Me.LabelProportionC = New System.Windows.Forms.Label()
        Me.LabelProportionV = New System.Windows.Forms.Label()
        Me.GroupBoxCalculEcas = New System.Windows.Forms.GroupBox()
        Me.LabelCalculNEcas = New System.Windows.Forms.Label()
        Me.LabelCalculTotal = New System.Windows.Forms.Label()
        Me.LabelCalculDJMA = New System.Windows.Forms.Label()
        Me.LabelLabelCalculEgal = New System.Windows.Forms.Label()
        Me.LabelCalculX1 = New System.Windows.Forms.Label()
        Me.LabelCalculFA = New System.Windows.Forms.Label()
        Me.LabelCalculD = New System.Windows.Forms.Label()
        Me.LabelCalculX6 = New System.Windows.Forms.Label()
        Me.LabelCalculX2 = New System.Windows.Forms.Label()
        Me.LabelCalculJ = New System.Windows.Forms.Label()
        Me.LabelCalculV = New System.Windows.Forms.Label()
        Me.LabelCalculX5 = New System.Windows.Forms.Label()
        Me.LabelCalculX3 = New System.Windows.Forms.Label()
        Me.LabelCalculCA = New System.Windows.Forms.Label()
        Me.LabelCalculC = New System.Windows.Forms.Label()
        Me.LabelCalculX4 = New System.Windows.Forms.Label()
        Me.ComboBoxNbVoies = New System.Windows.Forms.ComboBox()
        Me.LabelNbVoies = New System.Windows.Forms.Label()
        Me.TextBoxProportionD2 = New System.Windows.Forms.TextBox()
        Me.LabelProportionD2 = New System.Windows.Forms.Label()
        Me.TextBoxDJMA = New System.Windows.Forms.TextBox()
        Me.LabelDJMA = New System.Windows.Forms.Label()
        Me.TextBoxProportionD = New System.Windows.Forms.TextBox()
        Me.LabelSaisieEcas = New System.Windows.Forms.Label()
        Me.LabelProportionD = New System.Windows.Forms.Label()
        Me.TextBoxOutilCalcul = New System.Windows.Forms.TextBox()
        Me.CheckBoxSaisieEcas = New System.Windows.Forms.CheckBox()
        Me.LabelCA = New System.Windows.Forms.Label()
        Me.CheckBoxCalculEcas = New System.Windows.Forms.CheckBox()
        Me.TextBoxDureeVie = New System.Windows.Forms.TextBox()
        Me.LabelDureeVie = New System.Windows.Forms.Label()
        Me.GroupBoxCaracteristiqueRoute = New System.Windows.Forms.GroupBox()
        Me.ComboBoxClasseRoute = New System.Windows.Forms.ComboBox()
        Me.LabelClasseRoute = New System.Windows.Forms.Label()
        Me.ComboBoxTypeRoute = New System.Windows.Forms.ComboBox()
        Me.LabelTypeRoute = New System.Windows.Forms.Label()
        Me.LabelAlerte = New System.Windows.Forms.Label()
        Me.MenuStripNbEcas = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrersousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripGuideUtilisateur = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoutonValiderNbEcas = New System.Windows.Forms.Button()
        Me.NumericUpDownR = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownS0 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBoxFiabilite = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBoxECASr = New System.Windows.Forms.TextBox()
        Me.LabelECASr = New System.Windows.Forms.Label()
        Me.LabelS0 = New System.Windows.Forms.Label()
        Me.LabelR = New System.Windows.Forms.Label()
        Me.GroupBoxNombreEcas.SuspendLayout()
        Me.GroupBoxCalculEcas.SuspendLayout()
        Me.GroupBoxCaracteristiqueRoute.SuspendLayout()
        Me.MenuStripNbEcas.SuspendLayout()
        CType(Me.NumericUpDownR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownS0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFiabilite.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxNombreEcas
        '
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxFacAccr)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxTauxAccr)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxNbJourJ)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxProportionV)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxSaisieEcas)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelFacAccr)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelTauxAccr)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelNBJourJ)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxSaisieDirecte)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxValeurDefault)
        Me.GroupBoxNombreEcas.Controls.Add(Me.RadioButtonOutilCalcul)
        Me.GroupBoxNombreEcas.Controls.Add(Me.RadioButtonSaisieDirecte)
        Me.GroupBoxNombreEcas.Controls.Add(Me.RadioButtonValeurDefault)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxProportionC)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelProportionC)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelProportionV)
        Me.GroupBoxNombreEcas.Controls.Add(Me.GroupBoxCalculEcas)
        Me.GroupBoxNombreEcas.Controls.Add(Me.ComboBoxNbVoies)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelNbVoies)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxProportionD2)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelProportionD2)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxDJMA)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelDJMA)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxProportionD)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelSaisieEcas)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelProportionD)
        Me.GroupBoxNombreEcas.Controls.Add(Me.TextBoxOutilCalcul)
        Me.GroupBoxNombreEcas.Controls.Add(Me.CheckBoxSaisieEcas)
        Me.GroupBoxNombreEcas.Controls.Add(Me.LabelCA)
        Me.GroupBoxNombreEcas.Controls.Add(Me.CheckBoxCalculEcas)
        Me.GroupBoxNombreEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNombreEcas.Location = New System.Drawing.Point(12, 115)
        Me.GroupBoxNombreEcas.Name = "GroupBoxNombreEcas"
        Me.GroupBoxNombreEcas.Size = New System.Drawing.Size(575, 536)
        Me.GroupBoxNombreEcas.TabIndex = 6
        Me.GroupBoxNombreEcas.TabStop = False
        Me.GroupBoxNombreEcas.Text = "Détermination du nombre d'écas admissible"
        '
        'TextBoxFacAccr
        '
        Me.TextBoxFacAccr.Enabled = False
        Me.TextBoxFacAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFacAccr.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFacAccr.Location = New System.Drawing.Point(453, 365)
        Me.TextBoxFacAccr.Name = "TextBoxFacAccr"
        Me.TextBoxFacAccr.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxFacAccr.TabIndex = 204
        Me.TextBoxFacAccr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxFacAccr.Visible = False
        '
        'TextBoxTauxAccr
        '
        Me.TextBoxTauxAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTauxAccr.Location = New System.Drawing.Point(186, 365)
        Me.TextBoxTauxAccr.Name = "TextBoxTauxAccr"
        Me.TextBoxTauxAccr.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxTauxAccr.TabIndex = 202
        Me.TextBoxTauxAccr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxTauxAccr.Visible = False
        '
        'TextBoxNbJourJ
        '
        Me.TextBoxNbJourJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNbJourJ.Location = New System.Drawing.Point(186, 327)
        Me.TextBoxNbJourJ.Name = "TextBoxNbJourJ"
        Me.TextBoxNbJourJ.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxNbJourJ.TabIndex = 198
        Me.TextBoxNbJourJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxNbJourJ.Visible = False
        '
        'TextBoxProportionV
        '
        Me.TextBoxProportionV.Enabled = False
        Me.TextBoxProportionV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProportionV.Location = New System.Drawing.Point(465, 143)
        Me.TextBoxProportionV.Name = "TextBoxProportionV"
        Me.TextBoxProportionV.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxProportionV.TabIndex = 189
        Me.TextBoxProportionV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxProportionV.Visible = False
        '
        'TextBoxSaisieEcas
        '
        Me.TextBoxSaisieEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSaisieEcas.Location = New System.Drawing.Point(337, 501)
        Me.TextBoxSaisieEcas.Name = "TextBoxSaisieEcas"
        Me.TextBoxSaisieEcas.Size = New System.Drawing.Size(90, 23)
        Me.TextBoxSaisieEcas.TabIndex = 157
        Me.TextBoxSaisieEcas.Visible = False
        '
        'LabelFacAccr
        '
        Me.LabelFacAccr.AutoSize = True
        Me.LabelFacAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFacAccr.Location = New System.Drawing.Point(270, 369)
        Me.LabelFacAccr.Name = "LabelFacAccr"
        Me.LabelFacAccr.Size = New System.Drawing.Size(233, 17)
        Me.LabelFacAccr.TabIndex = 203
        Me.LabelFacAccr.Text = "Facteur d'accroissement: FA (en %)"
        Me.LabelFacAccr.Visible = False
        '
        'LabelTauxAccr
        '
        Me.LabelTauxAccr.AutoSize = True
        Me.LabelTauxAccr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTauxAccr.Location = New System.Drawing.Point(26, 369)
        Me.LabelTauxAccr.Name = "LabelTauxAccr"
        Me.LabelTauxAccr.Size = New System.Drawing.Size(199, 17)
        Me.LabelTauxAccr.TabIndex = 201
        Me.LabelTauxAccr.Text = "Taux d'accroissement (en %) :"
        Me.LabelTauxAccr.Visible = False
        '
        'LabelNBJourJ
        '
        Me.LabelNBJourJ.AutoSize = True
        Me.LabelNBJourJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNBJourJ.Location = New System.Drawing.Point(26, 331)
        Me.LabelNBJourJ.Name = "LabelNBJourJ"
        Me.LabelNBJourJ.Size = New System.Drawing.Size(208, 17)
        Me.LabelNBJourJ.TabIndex = 197
        Me.LabelNBJourJ.Text = "Nombre de jours par années J :"
        Me.LabelNBJourJ.Visible = False
        '
        'TextBoxSaisieDirecte
        '
        Me.TextBoxSaisieDirecte.Enabled = False
        Me.TextBoxSaisieDirecte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSaisieDirecte.Location = New System.Drawing.Point(320, 284)
        Me.TextBoxSaisieDirecte.Name = "TextBoxSaisieDirecte"
        Me.TextBoxSaisieDirecte.Size = New System.Drawing.Size(87, 23)
        Me.TextBoxSaisieDirecte.TabIndex = 196
        Me.TextBoxSaisieDirecte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxSaisieDirecte.Visible = False
        '
        'TextBoxValeurDefault
        '
        Me.TextBoxValeurDefault.Enabled = False
        Me.TextBoxValeurDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxValeurDefault.Location = New System.Drawing.Point(320, 252)
        Me.TextBoxValeurDefault.Name = "TextBoxValeurDefault"
        Me.TextBoxValeurDefault.Size = New System.Drawing.Size(87, 23)
        Me.TextBoxValeurDefault.TabIndex = 195
        Me.TextBoxValeurDefault.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxValeurDefault.Visible = False
        '
        'RadioButtonOutilCalcul
        '
        Me.RadioButtonOutilCalcul.AutoSize = True
        Me.RadioButtonOutilCalcul.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.RadioButtonOutilCalcul.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.RadioButtonOutilCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonOutilCalcul.Location = New System.Drawing.Point(176, 222)
        Me.RadioButtonOutilCalcul.Name = "RadioButtonOutilCalcul"
        Me.RadioButtonOutilCalcul.Size = New System.Drawing.Size(168, 21)
        Me.RadioButtonOutilCalcul.TabIndex = 194
        Me.RadioButtonOutilCalcul.TabStop = True
        Me.RadioButtonOutilCalcul.Text = "Utiliser l'outil de calcul"
        Me.RadioButtonOutilCalcul.UseVisualStyleBackColor = True
        Me.RadioButtonOutilCalcul.Visible = False
        '
        'RadioButtonSaisieDirecte
        '
        Me.RadioButtonSaisieDirecte.AutoSize = True
        Me.RadioButtonSaisieDirecte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonSaisieDirecte.Location = New System.Drawing.Point(176, 286)
        Me.RadioButtonSaisieDirecte.Name = "RadioButtonSaisieDirecte"
        Me.RadioButtonSaisieDirecte.Size = New System.Drawing.Size(114, 21)
        Me.RadioButtonSaisieDirecte.TabIndex = 193
        Me.RadioButtonSaisieDirecte.TabStop = True
        Me.RadioButtonSaisieDirecte.Text = "Saisie directe"
        Me.RadioButtonSaisieDirecte.UseVisualStyleBackColor = True
        Me.RadioButtonSaisieDirecte.Visible = False
        '
        'RadioButtonValeurDefault
        '
        Me.RadioButtonValeurDefault.AutoSize = True
        Me.RadioButtonValeurDefault.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonValeurDefault.Location = New System.Drawing.Point(176, 254)
        Me.RadioButtonValeurDefault.Name = "RadioButtonValeurDefault"
        Me.RadioButtonValeurDefault.Size = New System.Drawing.Size(139, 21)
        Me.RadioButtonValeurDefault.TabIndex = 192
        Me.RadioButtonValeurDefault.TabStop = True
        Me.RadioButtonValeurDefault.Text = "Valeur par defaut"
        Me.RadioButtonValeurDefault.UseVisualStyleBackColor = True
        Me.RadioButtonValeurDefault.Visible = False
        '
        'TextBoxProportionC
        '
        Me.TextBoxProportionC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProportionC.Location = New System.Drawing.Point(287, 180)
        Me.TextBoxProportionC.Name = "TextBoxProportionC"
        Me.TextBoxProportionC.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxProportionC.TabIndex = 191
        Me.TextBoxProportionC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxProportionC.Visible = False
        '
        'LabelProportionC
        '
        Me.LabelProportionC.AutoSize = True
        Me.LabelProportionC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProportionC.Location = New System.Drawing.Point(26, 184)
        Me.LabelProportionC.Name = "LabelProportionC"
        Me.LabelProportionC.Size = New System.Drawing.Size(267, 17)
        Me.LabelProportionC.TabIndex = 190
        Me.LabelProportionC.Text = "Proportion de véhicules lourds : C (en %)"
        Me.LabelProportionC.Visible = False
        '
        'LabelProportionV
        '
        Me.LabelProportionV.AutoSize = True
        Me.LabelProportionV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProportionV.Location = New System.Drawing.Point(262, 147)
        Me.LabelProportionV.Name = "LabelProportionV"
        Me.LabelProportionV.Size = New System.Drawing.Size(275, 17)
        Me.LabelProportionV.TabIndex = 188
        Me.LabelProportionV.Text = "Proportion de véhicules par voie V (en %):"
        Me.LabelProportionV.Visible = False
        '
        'GroupBoxCalculEcas
        '
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculNEcas)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculTotal)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculDJMA)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelLabelCalculEgal)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX1)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculFA)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculD)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX6)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX2)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculJ)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculV)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX5)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX3)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculCA)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculC)
        Me.GroupBoxCalculEcas.Controls.Add(Me.LabelCalculX4)
        Me.GroupBoxCalculEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCalculEcas.Location = New System.Drawing.Point(23, 406)
        Me.GroupBoxCalculEcas.Name = "GroupBoxCalculEcas"
        Me.GroupBoxCalculEcas.Size = New System.Drawing.Size(525, 50)
        Me.GroupBoxCalculEcas.TabIndex = 187
        Me.GroupBoxCalculEcas.TabStop = False
        Me.GroupBoxCalculEcas.Text = "Calcul du nombre d'écas pour la voie la plus sollicitée"
        Me.GroupBoxCalculEcas.Visible = False
        '
        'LabelCalculNEcas
        '
        Me.LabelCalculNEcas.AutoSize = True
        Me.LabelCalculNEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculNEcas.Location = New System.Drawing.Point(13, 22)
        Me.LabelCalculNEcas.Name = "LabelCalculNEcas"
        Me.LabelCalculNEcas.Size = New System.Drawing.Size(84, 17)
        Me.LabelCalculNEcas.TabIndex = 171
        Me.LabelCalculNEcas.Text = "N (ÉCAS) = "
        '
        'LabelCalculTotal
        '
        Me.LabelCalculTotal.AutoSize = True
        Me.LabelCalculTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCalculTotal.Location = New System.Drawing.Point(410, 22)
        Me.LabelCalculTotal.Name = "LabelCalculTotal"
        Me.LabelCalculTotal.Size = New System.Drawing.Size(120, 17)
        Me.LabelCalculTotal.TabIndex = 186
        Me.LabelCalculTotal.Text = "______________"
        '
        'LabelCalculDJMA
        '
        Me.LabelCalculDJMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculDJMA.Location = New System.Drawing.Point(75, 22)
        Me.LabelCalculDJMA.Name = "LabelCalculDJMA"
        Me.LabelCalculDJMA.Size = New System.Drawing.Size(44, 13)
        Me.LabelCalculDJMA.TabIndex = 172
        Me.LabelCalculDJMA.Text = "DJMA "
        Me.LabelCalculDJMA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLabelCalculEgal
        '
        Me.LabelLabelCalculEgal.AutoSize = True
        Me.LabelLabelCalculEgal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLabelCalculEgal.Location = New System.Drawing.Point(395, 22)
        Me.LabelLabelCalculEgal.Name = "LabelLabelCalculEgal"
        Me.LabelLabelCalculEgal.Size = New System.Drawing.Size(16, 17)
        Me.LabelLabelCalculEgal.TabIndex = 185
        Me.LabelLabelCalculEgal.Text = "="
        '
        'LabelCalculX1
        '
        Me.LabelCalculX1.AutoSize = True
        Me.LabelCalculX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX1.Location = New System.Drawing.Point(121, 22)
        Me.LabelCalculX1.Name = "LabelCalculX1"
        Me.LabelCalculX1.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX1.TabIndex = 173
        Me.LabelCalculX1.Text = "x"
        '
        'LabelCalculFA
        '
        Me.LabelCalculFA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculFA.Location = New System.Drawing.Point(355, 22)
        Me.LabelCalculFA.Name = "LabelCalculFA"
        Me.LabelCalculFA.Size = New System.Drawing.Size(35, 13)
        Me.LabelCalculFA.TabIndex = 184
        Me.LabelCalculFA.Text = "37,54"
        Me.LabelCalculFA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculD
        '
        Me.LabelCalculD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculD.Location = New System.Drawing.Point(135, 22)
        Me.LabelCalculD.Name = "LabelCalculD"
        Me.LabelCalculD.Size = New System.Drawing.Size(28, 13)
        Me.LabelCalculD.TabIndex = 174
        Me.LabelCalculD.Text = "D"
        Me.LabelCalculD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculX6
        '
        Me.LabelCalculX6.AutoSize = True
        Me.LabelCalculX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX6.Location = New System.Drawing.Point(341, 22)
        Me.LabelCalculX6.Name = "LabelCalculX6"
        Me.LabelCalculX6.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX6.TabIndex = 183
        Me.LabelCalculX6.Text = "x"
        '
        'LabelCalculX2
        '
        Me.LabelCalculX2.AutoSize = True
        Me.LabelCalculX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX2.Location = New System.Drawing.Point(165, 22)
        Me.LabelCalculX2.Name = "LabelCalculX2"
        Me.LabelCalculX2.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX2.TabIndex = 175
        Me.LabelCalculX2.Text = "x"
        '
        'LabelCalculJ
        '
        Me.LabelCalculJ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculJ.Location = New System.Drawing.Point(311, 22)
        Me.LabelCalculJ.Name = "LabelCalculJ"
        Me.LabelCalculJ.Size = New System.Drawing.Size(28, 13)
        Me.LabelCalculJ.TabIndex = 182
        Me.LabelCalculJ.Text = "J"
        Me.LabelCalculJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculV
        '
        Me.LabelCalculV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculV.Location = New System.Drawing.Point(179, 22)
        Me.LabelCalculV.Name = "LabelCalculV"
        Me.LabelCalculV.Size = New System.Drawing.Size(28, 13)
        Me.LabelCalculV.TabIndex = 176
        Me.LabelCalculV.Text = "V"
        Me.LabelCalculV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculX5
        '
        Me.LabelCalculX5.AutoSize = True
        Me.LabelCalculX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX5.Location = New System.Drawing.Point(297, 22)
        Me.LabelCalculX5.Name = "LabelCalculX5"
        Me.LabelCalculX5.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX5.TabIndex = 181
        Me.LabelCalculX5.Text = "x"
        '
        'LabelCalculX3
        '
        Me.LabelCalculX3.AutoSize = True
        Me.LabelCalculX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX3.Location = New System.Drawing.Point(209, 22)
        Me.LabelCalculX3.Name = "LabelCalculX3"
        Me.LabelCalculX3.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX3.TabIndex = 177
        Me.LabelCalculX3.Text = "x"
        '
        'LabelCalculCA
        '
        Me.LabelCalculCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculCA.Location = New System.Drawing.Point(267, 22)
        Me.LabelCalculCA.Name = "LabelCalculCA"
        Me.LabelCalculCA.Size = New System.Drawing.Size(28, 13)
        Me.LabelCalculCA.TabIndex = 180
        Me.LabelCalculCA.Text = "CA"
        Me.LabelCalculCA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculC
        '
        Me.LabelCalculC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculC.Location = New System.Drawing.Point(223, 22)
        Me.LabelCalculC.Name = "LabelCalculC"
        Me.LabelCalculC.Size = New System.Drawing.Size(28, 13)
        Me.LabelCalculC.TabIndex = 178
        Me.LabelCalculC.Text = "C"
        Me.LabelCalculC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculX4
        '
        Me.LabelCalculX4.AutoSize = True
        Me.LabelCalculX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculX4.Location = New System.Drawing.Point(253, 22)
        Me.LabelCalculX4.Name = "LabelCalculX4"
        Me.LabelCalculX4.Size = New System.Drawing.Size(14, 17)
        Me.LabelCalculX4.TabIndex = 179
        Me.LabelCalculX4.Text = "x"
        '
        'ComboBoxNbVoies
        '
        Me.ComboBoxNbVoies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNbVoies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxNbVoies.Items.AddRange(New Object() {"1", "2", "3 et +"})
        Me.ComboBoxNbVoies.Location = New System.Drawing.Point(189, 143)
        Me.ComboBoxNbVoies.Name = "ComboBoxNbVoies"
        Me.ComboBoxNbVoies.Size = New System.Drawing.Size(52, 25)
        Me.ComboBoxNbVoies.TabIndex = 169
        Me.ComboBoxNbVoies.Visible = False
        '
        'LabelNbVoies
        '
        Me.LabelNbVoies.AutoSize = True
        Me.LabelNbVoies.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNbVoies.Location = New System.Drawing.Point(26, 147)
        Me.LabelNbVoies.Name = "LabelNbVoies"
        Me.LabelNbVoies.Size = New System.Drawing.Size(202, 17)
        Me.LabelNbVoies.TabIndex = 170
        Me.LabelNbVoies.Text = "Nombre de voies par direction:"
        Me.LabelNbVoies.Visible = False
        '
        'TextBoxProportionD2
        '
        Me.TextBoxProportionD2.Enabled = False
        Me.TextBoxProportionD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProportionD2.Location = New System.Drawing.Point(465, 102)
        Me.TextBoxProportionD2.Name = "TextBoxProportionD2"
        Me.TextBoxProportionD2.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxProportionD2.TabIndex = 168
        Me.TextBoxProportionD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxProportionD2.Visible = False
        '
        'LabelProportionD2
        '
        Me.LabelProportionD2.AutoSize = True
        Me.LabelProportionD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProportionD2.Location = New System.Drawing.Point(369, 106)
        Me.LabelProportionD2.Name = "LabelProportionD2"
        Me.LabelProportionD2.Size = New System.Drawing.Size(122, 17)
        Me.LabelProportionD2.TabIndex = 167
        Me.LabelProportionD2.Text = "Direction 2 (en %)"
        Me.LabelProportionD2.Visible = False
        '
        'TextBoxDJMA
        '
        Me.TextBoxDJMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDJMA.Location = New System.Drawing.Point(254, 63)
        Me.TextBoxDJMA.Name = "TextBoxDJMA"
        Me.TextBoxDJMA.Size = New System.Drawing.Size(87, 23)
        Me.TextBoxDJMA.TabIndex = 166
        Me.TextBoxDJMA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxDJMA.Visible = False
        '
        'LabelDJMA
        '
        Me.LabelDJMA.AutoSize = True
        Me.LabelDJMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDJMA.Location = New System.Drawing.Point(26, 67)
        Me.LabelDJMA.Name = "LabelDJMA"
        Me.LabelDJMA.Size = New System.Drawing.Size(257, 17)
        Me.LabelDJMA.TabIndex = 165
        Me.LabelDJMA.Text = "Débit Journalier Moyen Annuel (DJMA):"
        Me.LabelDJMA.Visible = False
        '
        'TextBoxProportionD
        '
        Me.TextBoxProportionD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxProportionD.Location = New System.Drawing.Point(287, 102)
        Me.TextBoxProportionD.Name = "TextBoxProportionD"
        Me.TextBoxProportionD.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxProportionD.TabIndex = 164
        Me.TextBoxProportionD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxProportionD.Visible = False
        '
        'LabelSaisieEcas
        '
        Me.LabelSaisieEcas.AutoSize = True
        Me.LabelSaisieEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSaisieEcas.Location = New System.Drawing.Point(237, 505)
        Me.LabelSaisieEcas.Name = "LabelSaisieEcas"
        Me.LabelSaisieEcas.Size = New System.Drawing.Size(127, 17)
        Me.LabelSaisieEcas.TabIndex = 158
        Me.LabelSaisieEcas.Text = "Écas (en millions) :"
        Me.LabelSaisieEcas.Visible = False
        '
        'LabelProportionD
        '
        Me.LabelProportionD.AutoSize = True
        Me.LabelProportionD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProportionD.Location = New System.Drawing.Point(26, 106)
        Me.LabelProportionD.Name = "LabelProportionD"
        Me.LabelProportionD.Size = New System.Drawing.Size(348, 17)
        Me.LabelProportionD.TabIndex = 163
        Me.LabelProportionD.Text = "Proportion des véhicules dans la direction 1: D (en %)"
        Me.LabelProportionD.Visible = False
        '
        'TextBoxOutilCalcul
        '
        Me.TextBoxOutilCalcul.Enabled = False
        Me.TextBoxOutilCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOutilCalcul.Location = New System.Drawing.Point(320, 220)
        Me.TextBoxOutilCalcul.Name = "TextBoxOutilCalcul"
        Me.TextBoxOutilCalcul.Size = New System.Drawing.Size(87, 23)
        Me.TextBoxOutilCalcul.TabIndex = 162
        Me.TextBoxOutilCalcul.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxOutilCalcul.Visible = False
        '
        'CheckBoxSaisieEcas
        '
        Me.CheckBoxSaisieEcas.AutoSize = True
        Me.CheckBoxSaisieEcas.Checked = True
        Me.CheckBoxSaisieEcas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSaisieEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSaisieEcas.Location = New System.Drawing.Point(5, 475)
        Me.CheckBoxSaisieEcas.Name = "CheckBoxSaisieEcas"
        Me.CheckBoxSaisieEcas.Size = New System.Drawing.Size(721, 21)
        Me.CheckBoxSaisieEcas.TabIndex = 2
        Me.CheckBoxSaisieEcas.Text = "Saisie directe du nombre d'Écas_____________________________________________________________"
        Me.CheckBoxSaisieEcas.UseVisualStyleBackColor = True
        '
        'LabelCA
        '
        Me.LabelCA.AutoSize = True
        Me.LabelCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCA.Location = New System.Drawing.Point(26, 224)
        Me.LabelCA.Name = "LabelCA"
        Me.LabelCA.Size = New System.Drawing.Size(183, 17)
        Me.LabelCA.TabIndex = 161
        Me.LabelCA.Text = "Coefficient d'agressivité CA:"
        Me.LabelCA.Visible = False
        '
        'CheckBoxCalculEcas
        '
        Me.CheckBoxCalculEcas.AutoSize = True
        Me.CheckBoxCalculEcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCalculEcas.Location = New System.Drawing.Point(6, 28)
        Me.CheckBoxCalculEcas.Name = "CheckBoxCalculEcas"
        Me.CheckBoxCalculEcas.Size = New System.Drawing.Size(674, 21)
        Me.CheckBoxCalculEcas.TabIndex = 0
        Me.CheckBoxCalculEcas.Text = "Calcul du nombre d'Écas_____________________________________________________________"
        Me.CheckBoxCalculEcas.UseVisualStyleBackColor = True
        '
        'TextBoxDureeVie
        '
        Me.TextBoxDureeVie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDureeVie.Location = New System.Drawing.Point(461, 23)
        Me.TextBoxDureeVie.Name = "TextBoxDureeVie"
        Me.TextBoxDureeVie.Size = New System.Drawing.Size(54, 23)
        Me.TextBoxDureeVie.TabIndex = 200
        Me.TextBoxDureeVie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelDureeVie
        '
        Me.LabelDureeVie.AutoSize = True
        Me.LabelDureeVie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDureeVie.Location = New System.Drawing.Point(322, 27)
        Me.LabelDureeVie.Name = "LabelDureeVie"
        Me.LabelDureeVie.Size = New System.Drawing.Size(178, 17)
        Me.LabelDureeVie.TabIndex = 199
        Me.LabelDureeVie.Text = "Durée de vie (en années) :"
        '
        'GroupBoxCaracteristiqueRoute
        '
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.ComboBoxClasseRoute)
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.LabelClasseRoute)
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.TextBoxDureeVie)
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.ComboBoxTypeRoute)
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.LabelTypeRoute)
        Me.GroupBoxCaracteristiqueRoute.Controls.Add(Me.LabelDureeVie)
        Me.GroupBoxCaracteristiqueRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCaracteristiqueRoute.Location = New System.Drawing.Point(12, 27)
        Me.GroupBoxCaracteristiqueRoute.Name = "GroupBoxCaracteristiqueRoute"
        Me.GroupBoxCaracteristiqueRoute.Size = New System.Drawing.Size(575, 82)
        Me.GroupBoxCaracteristiqueRoute.TabIndex = 7
        Me.GroupBoxCaracteristiqueRoute.TabStop = False
        Me.GroupBoxCaracteristiqueRoute.Text = "Caractéristique de la route"
        '
        'ComboBoxClasseRoute
        '
        Me.ComboBoxClasseRoute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxClasseRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxClasseRoute.Location = New System.Drawing.Point(115, 50)
        Me.ComboBoxClasseRoute.Name = "ComboBoxClasseRoute"
        Me.ComboBoxClasseRoute.Size = New System.Drawing.Size(134, 25)
        Me.ComboBoxClasseRoute.TabIndex = 162
        Me.ComboBoxClasseRoute.Visible = False
        '
        'LabelClasseRoute
        '
        Me.LabelClasseRoute.AutoSize = True
        Me.LabelClasseRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelClasseRoute.Location = New System.Drawing.Point(12, 53)
        Me.LabelClasseRoute.Name = "LabelClasseRoute"
        Me.LabelClasseRoute.Size = New System.Drawing.Size(130, 17)
        Me.LabelClasseRoute.TabIndex = 161
        Me.LabelClasseRoute.Text = "Classe de la route :"
        Me.LabelClasseRoute.Visible = False
        '
        'ComboBoxTypeRoute
        '
        Me.ComboBoxTypeRoute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTypeRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTypeRoute.Items.AddRange(New Object() {"Autoroute", "Nationale", "Régionale", "Collectrice", "Locale"})
        Me.ComboBoxTypeRoute.Location = New System.Drawing.Point(115, 23)
        Me.ComboBoxTypeRoute.Name = "ComboBoxTypeRoute"
        Me.ComboBoxTypeRoute.Size = New System.Drawing.Size(134, 25)
        Me.ComboBoxTypeRoute.TabIndex = 160
        '
        'LabelTypeRoute
        '
        Me.LabelTypeRoute.AutoSize = True
        Me.LabelTypeRoute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTypeRoute.Location = New System.Drawing.Point(30, 26)
        Me.LabelTypeRoute.Name = "LabelTypeRoute"
        Me.LabelTypeRoute.Size = New System.Drawing.Size(105, 17)
        Me.LabelTypeRoute.TabIndex = 159
        Me.LabelTypeRoute.Text = "Type de route :"
        '
        'LabelAlerte
        '
        Me.LabelAlerte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAlerte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAlerte.Location = New System.Drawing.Point(12, 717)
        Me.LabelAlerte.Name = "LabelAlerte"
        Me.LabelAlerte.Size = New System.Drawing.Size(575, 23)
        Me.LabelAlerte.TabIndex = 83
        Me.LabelAlerte.Text = "Label1"
        Me.LabelAlerte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAlerte.Visible = False
        '
        'MenuStripNbEcas
        '
        Me.MenuStripNbEcas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStripNbEcas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.AideToolStripMenuItem})
        Me.MenuStripNbEcas.Location = New System.Drawing.Point(0, 0)
        Me.MenuStripNbEcas.Name = "MenuStripNbEcas"
        Me.MenuStripNbEcas.Size = New System.Drawing.Size(599, 28)
        Me.MenuStripNbEcas.TabIndex = 84
        Me.MenuStripNbEcas.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.toolStripSeparator, Me.EnregistrerToolStripMenuItem, Me.EnregistrersousToolStripMenuItem, Me.toolStripSeparator1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(64, 24)
        Me.FichierToolStripMenuItem1.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Image = CType(resources.GetObject("NouveauToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NouveauToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau M2"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Image = CType(resources.GetObject("OuvrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OuvrirToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir M2"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(210, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Image = CType(resources.GetObject("EnregistrerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer M2"
        '
        'EnregistrersousToolStripMenuItem
        '
        Me.EnregistrersousToolStripMenuItem.Name = "EnregistrersousToolStripMenuItem"
        Me.EnregistrersousToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous M2"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripGuideUtilisateur})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(52, 24)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'ToolStripGuideUtilisateur
        '
        Me.ToolStripGuideUtilisateur.Name = "ToolStripGuideUtilisateur"
        Me.ToolStripGuideUtilisateur.Size = New System.Drawing.Size(192, 26)
        Me.ToolStripGuideUtilisateur.Text = "Guide utilisateur"
        '
        'BoutonValiderNbEcas
        '
        Me.BoutonValiderNbEcas.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValiderNbEcas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValiderNbEcas.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValiderNbEcas.ForeColor = System.Drawing.Color.White
        Me.BoutonValiderNbEcas.Location = New System.Drawing.Point(219, 743)
        Me.BoutonValiderNbEcas.Name = "BoutonValiderNbEcas"
        Me.BoutonValiderNbEcas.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValiderNbEcas.TabIndex = 91
        Me.BoutonValiderNbEcas.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValiderNbEcas.UseMnemonic = False
        Me.BoutonValiderNbEcas.UseVisualStyleBackColor = True
        '
        'NumericUpDownR
        '
        Me.NumericUpDownR.DecimalPlaces = 1
        Me.NumericUpDownR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownR.Location = New System.Drawing.Point(91, 24)
        Me.NumericUpDownR.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDownR.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDownR.Name = "NumericUpDownR"
        Me.NumericUpDownR.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownR.TabIndex = 206
        Me.NumericUpDownR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownR.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'NumericUpDownS0
        '
        Me.NumericUpDownS0.DecimalPlaces = 2
        Me.NumericUpDownS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownS0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownS0.Location = New System.Drawing.Point(262, 24)
        Me.NumericUpDownS0.Maximum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownS0.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericUpDownS0.Name = "NumericUpDownS0"
        Me.NumericUpDownS0.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownS0.TabIndex = 206
        Me.NumericUpDownS0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownS0.Value = New Decimal(New Integer() {45, 0, 0, 131072})
        '
        'GroupBoxFiabilite
        '
        Me.GroupBoxFiabilite.Controls.Add(Me.CheckBox1)
        Me.GroupBoxFiabilite.Controls.Add(Me.NumericUpDownS0)
        Me.GroupBoxFiabilite.Controls.Add(Me.NumericUpDownR)
        Me.GroupBoxFiabilite.Controls.Add(Me.TextBoxECASr)
        Me.GroupBoxFiabilite.Controls.Add(Me.LabelECASr)
        Me.GroupBoxFiabilite.Controls.Add(Me.LabelS0)
        Me.GroupBoxFiabilite.Controls.Add(Me.LabelR)
        Me.GroupBoxFiabilite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxFiabilite.Location = New System.Drawing.Point(12, 657)
        Me.GroupBoxFiabilite.Name = "GroupBoxFiabilite"
        Me.GroupBoxFiabilite.Size = New System.Drawing.Size(575, 57)
        Me.GroupBoxFiabilite.TabIndex = 92
        Me.GroupBoxFiabilite.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(5, 1)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 21)
        Me.CheckBox1.TabIndex = 211
        Me.CheckBox1.Text = "Analyse de fiabilité"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBoxECASr
        '
        Me.TextBoxECASr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxECASr.Location = New System.Drawing.Point(475, 24)
        Me.TextBoxECASr.Name = "TextBoxECASr"
        Me.TextBoxECASr.Size = New System.Drawing.Size(90, 23)
        Me.TextBoxECASr.TabIndex = 210
        Me.TextBoxECASr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelECASr
        '
        Me.LabelECASr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelECASr.Location = New System.Drawing.Point(338, 28)
        Me.LabelECASr.Name = "LabelECASr"
        Me.LabelECASr.Size = New System.Drawing.Size(135, 13)
        Me.LabelECASr.TabIndex = 209
        Me.LabelECASr.Text = "Écas [Z=-0.000,So=0.00] :"
        Me.LabelECASr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelS0
        '
        Me.LabelS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelS0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelS0.Location = New System.Drawing.Point(162, 28)
        Me.LabelS0.Name = "LabelS0"
        Me.LabelS0.Size = New System.Drawing.Size(100, 13)
        Me.LabelS0.TabIndex = 207
        Me.LabelS0.Text = "Écart-type (S0) :"
        Me.LabelS0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelR
        '
        Me.LabelR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelR.Location = New System.Drawing.Point(9, 28)
        Me.LabelR.Name = "LabelR"
        Me.LabelR.Size = New System.Drawing.Size(80, 13)
        Me.LabelR.TabIndex = 207
        Me.LabelR.Text = "Fiabilité (R) :"
        Me.LabelR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FNbEcas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(599, 804)
        Me.Controls.Add(Me.GroupBoxFiabilite)
        Me.Controls.Add(Me.BoutonValiderNbEcas)
        Me.Controls.Add(Me.LabelAlerte)
        Me.Controls.Add(Me.GroupBoxCaracteristiqueRoute)
        Me.Controls.Add(Me.GroupBoxNombreEcas)
        Me.Controls.Add(Me.MenuStripNbEcas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStripNbEcas
        Me.Name = "FNbEcas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détermination du nombre d'Équivalent Charge Axiale Simple (ÉCAS)"
        Me.GroupBoxNombreEcas.ResumeLayout(False)
        Me.GroupBoxNombreEcas.PerformLayout()
        Me.GroupBoxCalculEcas.ResumeLayout(False)
        Me.GroupBoxCalculEcas.PerformLayout()
        Me.GroupBoxCaracteristiqueRoute.ResumeLayout(False)
        Me.GroupBoxCaracteristiqueRoute.PerformLayout()
        Me.MenuStripNbEcas.ResumeLayout(False)
        Me.MenuStripNbEcas.PerformLayout()
        CType(Me.NumericUpDownR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownS0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFiabilite.ResumeLayout(False)
        Me.GroupBoxFiabilite.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
