Partial Class FHome
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FHome))
        Me.TableLayoutPanelAccueil = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBoxFeuxInformation = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoInformation = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxObjectifs = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxCharge = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxClimat = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoObjectifs = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoCharge = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoClimat = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoStructure = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoEndommagement = New System.Windows.Forms.PictureBox()
        Me.PictureBoxInfoGel = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxStructure = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxEndommagement = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxGel = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleInformation = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleObjectifs = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleCharge = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleClimat = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleStructure = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleEndommagement = New System.Windows.Forms.PictureBox()
        Me.PictureBoxModuleGel = New System.Windows.Forms.PictureBox()
        Me.PictureBoxFeuxCalcul = New System.Windows.Forms.PictureBox()
        Me.LabelInfo = New System.Windows.Forms.Label()
        Me.LabelObj = New System.Windows.Forms.Label()
        Me.LabelLoad = New System.Windows.Forms.Label()
        Me.LabelClima = New System.Windows.Forms.Label()
        Me.LabelPavem = New System.Windows.Forms.Label()
        Me.LabelDamage = New System.Windows.Forms.Label()
        Me.LabelGel = New System.Windows.Forms.Label()
        Me.PictureBoxLancerCalcul = New System.Windows.Forms.PictureBox()
        Me.LabelCalcul = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrersousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModuleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.InformationGénéraleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObjectifsDeConceptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DéfinitionDeLaChargeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DonnéesClimatiquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StructureDeLaChausséeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModèlesDendommagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VérificationAuGelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LangageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToFrancais = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToAnglais = New System.Windows.Forms.ToolStripMenuItem()
        Me.Labelecranaffichage = New System.Windows.Forms.Label()
        Me.Labelaffichage2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanelAccueil.SuspendLayout()
        CType(Me.PictureBoxFeuxInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxObjectifs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxClimat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoObjectifs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoClimat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoStructure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoEndommagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInfoGel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxStructure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxEndommagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxGel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleInformation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleObjectifs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleClimat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleStructure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleEndommagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxModuleGel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxFeuxCalcul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLancerCalcul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanelAccueil
        '
        resources.ApplyResources(Me.TableLayoutPanelAccueil, "TableLayoutPanelAccueil")
        Me.TableLayoutPanelAccueil.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelAccueil.BackgroundImage = My.Resources.Resources.FondoAccueilLimpio
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxInformation, 2, 1)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoInformation, 2, 2)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxObjectifs, 4, 1)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxCharge, 6, 1)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxClimat, 8, 1)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoObjectifs, 4, 2)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoCharge, 6, 2)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoClimat, 8, 2)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoStructure, 2, 6)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoEndommagement, 4, 6)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxInfoGel, 6, 6)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxStructure, 2, 5)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxEndommagement, 4, 5)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxGel, 6, 5)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleInformation, 2, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleObjectifs, 4, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleCharge, 6, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleClimat, 8, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleStructure, 2, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleEndommagement, 4, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxModuleGel, 6, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxFeuxCalcul, 8, 5)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelInfo, 1, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelObj, 3, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelLoad, 5, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelClima, 7, 3)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelPavem, 1, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelDamage, 3, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelGel, 5, 7)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.PictureBoxLancerCalcul, 7, 4)
        Me.TableLayoutPanelAccueil.Controls.Add(Me.LabelCalcul, 7, 7)
        Me.TableLayoutPanelAccueil.Name = "TableLayoutPanelAccueil"
        '
        'PictureBoxFeuxInformation
        '
        resources.ApplyResources(Me.PictureBoxFeuxInformation, "PictureBoxFeuxInformation")
        Me.PictureBoxFeuxInformation.Name = "PictureBoxFeuxInformation"
        Me.PictureBoxFeuxInformation.TabStop = False
        '
        'PictureBoxInfoInformation
        '
        Me.PictureBoxInfoInformation.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoInformation, "PictureBoxInfoInformation")
        Me.PictureBoxInfoInformation.Name = "PictureBoxInfoInformation"
        Me.PictureBoxInfoInformation.TabStop = False
        '
        'PictureBoxFeuxObjectifs
        '
        resources.ApplyResources(Me.PictureBoxFeuxObjectifs, "PictureBoxFeuxObjectifs")
        Me.PictureBoxFeuxObjectifs.Name = "PictureBoxFeuxObjectifs"
        Me.PictureBoxFeuxObjectifs.TabStop = False
        '
        'PictureBoxFeuxCharge
        '
        resources.ApplyResources(Me.PictureBoxFeuxCharge, "PictureBoxFeuxCharge")
        Me.PictureBoxFeuxCharge.Name = "PictureBoxFeuxCharge"
        Me.PictureBoxFeuxCharge.TabStop = False
        '
        'PictureBoxFeuxClimat
        '
        resources.ApplyResources(Me.PictureBoxFeuxClimat, "PictureBoxFeuxClimat")
        Me.PictureBoxFeuxClimat.Name = "PictureBoxFeuxClimat"
        Me.PictureBoxFeuxClimat.TabStop = False
        '
        'PictureBoxInfoObjectifs
        '
        Me.PictureBoxInfoObjectifs.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoObjectifs, "PictureBoxInfoObjectifs")
        Me.PictureBoxInfoObjectifs.Name = "PictureBoxInfoObjectifs"
        Me.PictureBoxInfoObjectifs.TabStop = False
        '
        'PictureBoxInfoCharge
        '
        Me.PictureBoxInfoCharge.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoCharge, "PictureBoxInfoCharge")
        Me.PictureBoxInfoCharge.Name = "PictureBoxInfoCharge"
        Me.PictureBoxInfoCharge.TabStop = False
        '
        'PictureBoxInfoClimat
        '
        Me.PictureBoxInfoClimat.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoClimat, "PictureBoxInfoClimat")
        Me.PictureBoxInfoClimat.Name = "PictureBoxInfoClimat"
        Me.PictureBoxInfoClimat.TabStop = False
        '
        'PictureBoxInfoStructure
        '
        Me.PictureBoxInfoStructure.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoStructure, "PictureBoxInfoStructure")
        Me.PictureBoxInfoStructure.Name = "PictureBoxInfoStructure"
        Me.PictureBoxInfoStructure.TabStop = False
        '
        'PictureBoxInfoEndommagement
        '
        Me.PictureBoxInfoEndommagement.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoEndommagement, "PictureBoxInfoEndommagement")
        Me.PictureBoxInfoEndommagement.Name = "PictureBoxInfoEndommagement"
        Me.PictureBoxInfoEndommagement.TabStop = False
        '
        'PictureBoxInfoGel
        '
        Me.PictureBoxInfoGel.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxInfoGel, "PictureBoxInfoGel")
        Me.PictureBoxInfoGel.Name = "PictureBoxInfoGel"
        Me.PictureBoxInfoGel.TabStop = False
        '
        'PictureBoxFeuxStructure
        '
        resources.ApplyResources(Me.PictureBoxFeuxStructure, "PictureBoxFeuxStructure")
        Me.PictureBoxFeuxStructure.Name = "PictureBoxFeuxStructure"
        Me.PictureBoxFeuxStructure.TabStop = False
        '
        'PictureBoxFeuxEndommagement
        '
        resources.ApplyResources(Me.PictureBoxFeuxEndommagement, "PictureBoxFeuxEndommagement")
        Me.PictureBoxFeuxEndommagement.Name = "PictureBoxFeuxEndommagement"
        Me.PictureBoxFeuxEndommagement.TabStop = False
        '
        'PictureBoxFeuxGel
        '
        resources.ApplyResources(Me.PictureBoxFeuxGel, "PictureBoxFeuxGel")
        Me.PictureBoxFeuxGel.Name = "PictureBoxFeuxGel"
        Me.PictureBoxFeuxGel.TabStop = False
        '
        'PictureBoxModuleInformation
        '
        Me.PictureBoxModuleInformation.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleInformation, "PictureBoxModuleInformation")
        Me.PictureBoxModuleInformation.Name = "PictureBoxModuleInformation"
        Me.PictureBoxModuleInformation.TabStop = False
        '
        'PictureBoxModuleObjectifs
        '
        Me.PictureBoxModuleObjectifs.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleObjectifs, "PictureBoxModuleObjectifs")
        Me.PictureBoxModuleObjectifs.Name = "PictureBoxModuleObjectifs"
        Me.PictureBoxModuleObjectifs.TabStop = False
        '
        'PictureBoxModuleCharge
        '
        Me.PictureBoxModuleCharge.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleCharge, "PictureBoxModuleCharge")
        Me.PictureBoxModuleCharge.Name = "PictureBoxModuleCharge"
        Me.PictureBoxModuleCharge.TabStop = False
        '
        'PictureBoxModuleClimat
        '
        Me.PictureBoxModuleClimat.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleClimat, "PictureBoxModuleClimat")
        Me.PictureBoxModuleClimat.Name = "PictureBoxModuleClimat"
        Me.PictureBoxModuleClimat.TabStop = False
        '
        'PictureBoxModuleStructure
        '
        Me.PictureBoxModuleStructure.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleStructure, "PictureBoxModuleStructure")
        Me.PictureBoxModuleStructure.Name = "PictureBoxModuleStructure"
        Me.PictureBoxModuleStructure.TabStop = False
        '
        'PictureBoxModuleEndommagement
        '
        Me.PictureBoxModuleEndommagement.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleEndommagement, "PictureBoxModuleEndommagement")
        Me.PictureBoxModuleEndommagement.Name = "PictureBoxModuleEndommagement"
        Me.PictureBoxModuleEndommagement.TabStop = False
        '
        'PictureBoxModuleGel
        '
        Me.PictureBoxModuleGel.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBoxModuleGel, "PictureBoxModuleGel")
        Me.PictureBoxModuleGel.Name = "PictureBoxModuleGel"
        Me.PictureBoxModuleGel.TabStop = False
        '
        'PictureBoxFeuxCalcul
        '
        resources.ApplyResources(Me.PictureBoxFeuxCalcul, "PictureBoxFeuxCalcul")
        Me.PictureBoxFeuxCalcul.BackgroundImage = My.Resources.Resources.FeuxRouge
        Me.PictureBoxFeuxCalcul.Name = "PictureBoxFeuxCalcul"
        Me.PictureBoxFeuxCalcul.TabStop = False
        '
        'LabelInfo
        '
        resources.ApplyResources(Me.LabelInfo, "LabelInfo")
        Me.LabelInfo.ForeColor = System.Drawing.Color.White
        Me.LabelInfo.Name = "LabelInfo"
        '
        'LabelObj
        '
        resources.ApplyResources(Me.LabelObj, "LabelObj")
        Me.LabelObj.ForeColor = System.Drawing.Color.White
        Me.LabelObj.Name = "LabelObj"
        '
        'LabelLoad
        '
        resources.ApplyResources(Me.LabelLoad, "LabelLoad")
        Me.LabelLoad.ForeColor = System.Drawing.Color.White
        Me.LabelLoad.Name = "LabelLoad"
        '
        'LabelClima
        '
        resources.ApplyResources(Me.LabelClima, "LabelClima")
        Me.LabelClima.ForeColor = System.Drawing.Color.White
        Me.LabelClima.Name = "LabelClima"
        '
        'LabelPavem
        '
        resources.ApplyResources(Me.LabelPavem, "LabelPavem")
        Me.LabelPavem.ForeColor = System.Drawing.Color.White
        Me.LabelPavem.Name = "LabelPavem"
        '
        'LabelDamage
        '
        resources.ApplyResources(Me.LabelDamage, "LabelDamage")
        Me.LabelDamage.ForeColor = System.Drawing.Color.White
        Me.LabelDamage.Name = "LabelDamage"
        '
        'LabelGel
        '
        resources.ApplyResources(Me.LabelGel, "LabelGel")
        Me.LabelGel.ForeColor = System.Drawing.Color.White
        Me.LabelGel.Name = "LabelGel"
        '
        'PictureBoxLancerCalcul
        '
        resources.ApplyResources(Me.PictureBoxLancerCalcul, "PictureBoxLancerCalcul")
        Me.PictureBoxLancerCalcul.Name = "PictureBoxLancerCalcul"
        Me.TableLayoutPanelAccueil.SetRowSpan(Me.PictureBoxLancerCalcul, 3)
        Me.PictureBoxLancerCalcul.TabStop = False
        '
        'LabelCalcul
        '
        resources.ApplyResources(Me.LabelCalcul, "LabelCalcul")
        Me.LabelCalcul.ForeColor = System.Drawing.Color.White
        Me.LabelCalcul.Name = "LabelCalcul"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.ModuleToolStripMenuItem, Me.AideToolStripMenuItem, Me.LangageToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.toolStripSeparator, Me.EnregistrerToolStripMenuItem, Me.EnregistrersousToolStripMenuItem, Me.toolStripSeparator1, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        resources.ApplyResources(Me.FichierToolStripMenuItem, "FichierToolStripMenuItem")
        '
        'NouveauToolStripMenuItem
        '
        resources.ApplyResources(Me.NouveauToolStripMenuItem, "NouveauToolStripMenuItem")
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        '
        'OuvrirToolStripMenuItem
        '
        resources.ApplyResources(Me.OuvrirToolStripMenuItem, "OuvrirToolStripMenuItem")
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        resources.ApplyResources(Me.toolStripSeparator, "toolStripSeparator")
        '
        'EnregistrerToolStripMenuItem
        '
        resources.ApplyResources(Me.EnregistrerToolStripMenuItem, "EnregistrerToolStripMenuItem")
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        '
        'EnregistrersousToolStripMenuItem
        '
        Me.EnregistrersousToolStripMenuItem.Name = "EnregistrersousToolStripMenuItem"
        resources.ApplyResources(Me.EnregistrersousToolStripMenuItem, "EnregistrersousToolStripMenuItem")
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        resources.ApplyResources(Me.toolStripSeparator1, "toolStripSeparator1")
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        resources.ApplyResources(Me.QuitterToolStripMenuItem, "QuitterToolStripMenuItem")
        '
        'ModuleToolStripMenuItem
        '
        Me.ModuleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem, Me.ToolStripMenuItem2, Me.InformationGénéraleToolStripMenuItem, Me.ObjectifsDeConceptionToolStripMenuItem, Me.DéfinitionDeLaChargeToolStripMenuItem, Me.DonnéesClimatiquesToolStripMenuItem, Me.StructureDeLaChausséeToolStripMenuItem, Me.ModèlesDendommagementToolStripMenuItem, Me.VérificationAuGelToolStripMenuItem})
        Me.ModuleToolStripMenuItem.Name = "ModuleToolStripMenuItem"
        resources.ApplyResources(Me.ModuleToolStripMenuItem, "ModuleToolStripMenuItem")
        '
        'OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem
        '
        Me.OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem.Name = "OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem"
        resources.ApplyResources(Me.OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem, "OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'InformationGénéraleToolStripMenuItem
        '
        Me.InformationGénéraleToolStripMenuItem.Name = "InformationGénéraleToolStripMenuItem"
        resources.ApplyResources(Me.InformationGénéraleToolStripMenuItem, "InformationGénéraleToolStripMenuItem")
        '
        'ObjectifsDeConceptionToolStripMenuItem
        '
        Me.ObjectifsDeConceptionToolStripMenuItem.Name = "ObjectifsDeConceptionToolStripMenuItem"
        resources.ApplyResources(Me.ObjectifsDeConceptionToolStripMenuItem, "ObjectifsDeConceptionToolStripMenuItem")
        '
        'DéfinitionDeLaChargeToolStripMenuItem
        '
        Me.DéfinitionDeLaChargeToolStripMenuItem.Name = "DéfinitionDeLaChargeToolStripMenuItem"
        resources.ApplyResources(Me.DéfinitionDeLaChargeToolStripMenuItem, "DéfinitionDeLaChargeToolStripMenuItem")
        '
        'DonnéesClimatiquesToolStripMenuItem
        '
        Me.DonnéesClimatiquesToolStripMenuItem.Name = "DonnéesClimatiquesToolStripMenuItem"
        resources.ApplyResources(Me.DonnéesClimatiquesToolStripMenuItem, "DonnéesClimatiquesToolStripMenuItem")
        '
        'StructureDeLaChausséeToolStripMenuItem
        '
        Me.StructureDeLaChausséeToolStripMenuItem.Name = "StructureDeLaChausséeToolStripMenuItem"
        resources.ApplyResources(Me.StructureDeLaChausséeToolStripMenuItem, "StructureDeLaChausséeToolStripMenuItem")
        '
        'ModèlesDendommagementToolStripMenuItem
        '
        resources.ApplyResources(Me.ModèlesDendommagementToolStripMenuItem, "ModèlesDendommagementToolStripMenuItem")
        Me.ModèlesDendommagementToolStripMenuItem.Name = "ModèlesDendommagementToolStripMenuItem"
        '
        'VérificationAuGelToolStripMenuItem
        '
        resources.ApplyResources(Me.VérificationAuGelToolStripMenuItem, "VérificationAuGelToolStripMenuItem")
        Me.VérificationAuGelToolStripMenuItem.Name = "VérificationAuGelToolStripMenuItem"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem, Me.toolStripSeparator5, Me.ÀproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        resources.ApplyResources(Me.AideToolStripMenuItem, "AideToolStripMenuItem")
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        resources.ApplyResources(Me.SommaireToolStripMenuItem, "SommaireToolStripMenuItem")
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        resources.ApplyResources(Me.toolStripSeparator5, "toolStripSeparator5")
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        resources.ApplyResources(Me.ÀproposdeToolStripMenuItem, "ÀproposdeToolStripMenuItem")
        '
        'LangageToolStripMenuItem
        '
        Me.LangageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToFrancais, Me.ChangeToAnglais})
        Me.LangageToolStripMenuItem.Name = "LangageToolStripMenuItem"
        resources.ApplyResources(Me.LangageToolStripMenuItem, "LangageToolStripMenuItem")
        '
        'ChangeToFrancais
        '
        Me.ChangeToFrancais.Checked = True
        Me.ChangeToFrancais.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChangeToFrancais.Name = "ChangeToFrancais"
        resources.ApplyResources(Me.ChangeToFrancais, "ChangeToFrancais")
        '
        'ChangeToAnglais
        '
        Me.ChangeToAnglais.Name = "ChangeToAnglais"
        resources.ApplyResources(Me.ChangeToAnglais, "ChangeToAnglais")
        '
        'Labelecranaffichage
        '
        resources.ApplyResources(Me.Labelecranaffichage, "Labelecranaffichage")
        Me.Labelecranaffichage.BackColor = System.Drawing.Color.Transparent
        Me.Labelecranaffichage.ForeColor = System.Drawing.Color.Transparent
        Me.Labelecranaffichage.Name = "Labelecranaffichage"
        '
        'Labelaffichage2
        '
        resources.ApplyResources(Me.Labelaffichage2, "Labelaffichage2")
        Me.Labelaffichage2.BackColor = System.Drawing.Color.Transparent
        Me.Labelaffichage2.ForeColor = System.Drawing.Color.Transparent
        Me.Labelaffichage2.Name = "Labelaffichage2"
        '
        'FHome
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Labelaffichage2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TableLayoutPanelAccueil)
        Me.Controls.Add(Me.Labelecranaffichage)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FHome"
        Me.TableLayoutPanelAccueil.ResumeLayout(False)
        CType(Me.PictureBoxFeuxInformation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoInformation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxObjectifs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxClimat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoObjectifs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoClimat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoStructure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoEndommagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInfoGel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxStructure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxEndommagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxGel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleInformation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleObjectifs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleClimat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleStructure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleEndommagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxModuleGel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxFeuxCalcul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLancerCalcul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanelAccueil As TableLayoutPanel
End Class
