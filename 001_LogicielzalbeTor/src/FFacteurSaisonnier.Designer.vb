<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFacteurSaisonnier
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FFacteurSaisonnier))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBoxBaseDeDonnee = New System.Windows.Forms.GroupBox()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.FacteurSaisonnierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Global.Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewFAS = New System.Windows.Forms.DataGridView()
        Me.ClasseMateriauDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FASAutomneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FASHiverDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FASDebutDegelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FASFinDegelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FASEteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBoxRemarque = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FacteurSaisonnierTableAdapter = New Global.Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.FacteurSaisonnierTableAdapter()
        Me.TableAdapterManager = New Global.Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.GroupBoxBaseDeDonnee.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.FacteurSaisonnierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFAS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxRemarque.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxBaseDeDonnee
        '
        Me.GroupBoxBaseDeDonnee.Controls.Add(Me.BindingNavigator1)
        Me.GroupBoxBaseDeDonnee.Controls.Add(Me.DataGridViewFAS)
        Me.GroupBoxBaseDeDonnee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBaseDeDonnee.Location = New System.Drawing.Point(13, 8)
        Me.GroupBoxBaseDeDonnee.Name = "GroupBoxBaseDeDonnee"
        Me.GroupBoxBaseDeDonnee.Size = New System.Drawing.Size(774, 308)
        Me.GroupBoxBaseDeDonnee.TabIndex = 6
        Me.GroupBoxBaseDeDonnee.TabStop = False
        Me.GroupBoxBaseDeDonnee.Text = "Base de données des facteurs saisonniers"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.FacteurSaisonnierBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EnregistrerToolStripButton})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 16)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(768, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'FacteurSaisonnierBindingSource
        '
        Me.FacteurSaisonnierBindingSource.DataMember = "FacteurSaisonnier"
        Me.FacteurSaisonnierBindingSource.DataSource = Me.Donnee_logicielDataSet
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'EnregistrerToolStripButton
        '
        Me.EnregistrerToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EnregistrerToolStripButton.Image = CType(resources.GetObject("EnregistrerToolStripButton.Image"), System.Drawing.Image)
        Me.EnregistrerToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EnregistrerToolStripButton.Name = "EnregistrerToolStripButton"
        Me.EnregistrerToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EnregistrerToolStripButton.Text = "&Enregistrer"
        '
        'DataGridViewFAS
        '
        Me.DataGridViewFAS.AllowUserToAddRows = False
        Me.DataGridViewFAS.AllowUserToDeleteRows = False
        Me.DataGridViewFAS.AutoGenerateColumns = False
        Me.DataGridViewFAS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFAS.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ClasseMateriauDataGridViewTextBoxColumn, Me.FASAutomneDataGridViewTextBoxColumn, Me.FASHiverDataGridViewTextBoxColumn, Me.FASDebutDegelDataGridViewTextBoxColumn, Me.FASFinDegelDataGridViewTextBoxColumn, Me.FASEteDataGridViewTextBoxColumn})
        Me.DataGridViewFAS.DataSource = Me.FacteurSaisonnierBindingSource
        Me.DataGridViewFAS.Location = New System.Drawing.Point(6, 44)
        Me.DataGridViewFAS.Name = "DataGridViewFAS"
        Me.DataGridViewFAS.Size = New System.Drawing.Size(762, 258)
        Me.DataGridViewFAS.TabIndex = 0
        '
        'ClasseMateriauDataGridViewTextBoxColumn
        '
        Me.ClasseMateriauDataGridViewTextBoxColumn.DataPropertyName = "ClasseMateriau"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ClasseMateriauDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.ClasseMateriauDataGridViewTextBoxColumn.HeaderText = "Classe du matériau"
        Me.ClasseMateriauDataGridViewTextBoxColumn.Name = "ClasseMateriauDataGridViewTextBoxColumn"
        '
        'FASAutomneDataGridViewTextBoxColumn
        '
        Me.FASAutomneDataGridViewTextBoxColumn.DataPropertyName = "FASAutomne"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FASAutomneDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.FASAutomneDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Automne"
        Me.FASAutomneDataGridViewTextBoxColumn.Name = "FASAutomneDataGridViewTextBoxColumn"
        Me.FASAutomneDataGridViewTextBoxColumn.Width = 120
        '
        'FASHiverDataGridViewTextBoxColumn
        '
        Me.FASHiverDataGridViewTextBoxColumn.DataPropertyName = "FASHiver"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FASHiverDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FASHiverDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Hiver"
        Me.FASHiverDataGridViewTextBoxColumn.Name = "FASHiverDataGridViewTextBoxColumn"
        Me.FASHiverDataGridViewTextBoxColumn.Width = 120
        '
        'FASDebutDegelDataGridViewTextBoxColumn
        '
        Me.FASDebutDegelDataGridViewTextBoxColumn.DataPropertyName = "FASDebutDegel"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FASDebutDegelDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.FASDebutDegelDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Debut du dégel"
        Me.FASDebutDegelDataGridViewTextBoxColumn.Name = "FASDebutDegelDataGridViewTextBoxColumn"
        Me.FASDebutDegelDataGridViewTextBoxColumn.Width = 120
        '
        'FASFinDegelDataGridViewTextBoxColumn
        '
        Me.FASFinDegelDataGridViewTextBoxColumn.DataPropertyName = "FASFinDegel"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FASFinDegelDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.FASFinDegelDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Fin du dégel"
        Me.FASFinDegelDataGridViewTextBoxColumn.Name = "FASFinDegelDataGridViewTextBoxColumn"
        Me.FASFinDegelDataGridViewTextBoxColumn.Width = 120
        '
        'FASEteDataGridViewTextBoxColumn
        '
        Me.FASEteDataGridViewTextBoxColumn.DataPropertyName = "FASEte"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.FASEteDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.FASEteDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Été"
        Me.FASEteDataGridViewTextBoxColumn.Name = "FASEteDataGridViewTextBoxColumn"
        Me.FASEteDataGridViewTextBoxColumn.Width = 120
        '
        'GroupBoxRemarque
        '
        Me.GroupBoxRemarque.Controls.Add(Me.Label4)
        Me.GroupBoxRemarque.Controls.Add(Me.Label3)
        Me.GroupBoxRemarque.Controls.Add(Me.Label2)
        Me.GroupBoxRemarque.Controls.Add(Me.Label1)
        Me.GroupBoxRemarque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRemarque.Location = New System.Drawing.Point(16, 322)
        Me.GroupBoxRemarque.Name = "GroupBoxRemarque"
        Me.GroupBoxRemarque.Size = New System.Drawing.Size(760, 133)
        Me.GroupBoxRemarque.TabIndex = 5
        Me.GroupBoxRemarque.TabStop = False
        Me.GroupBoxRemarque.Text = "Commentaires"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(319, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "- A la fin du dégel, la fondation et les sols sont considérés dégelés."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(403, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "- Au début du dégel, la fondation n'est plus considérée gelée contrairement aux s" & _
    "ols."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(747, 26)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(657, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "- Les facteurs saisonniers sont calculés par rapport au module d'été du matériau." & _
    " Le facteur d'été est donc égal à 1 pour tous les matériaux"
        '
        'FacteurSaisonnierTableAdapter
        '
        Me.FacteurSaisonnierTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Nothing
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Me.FacteurSaisonnierTableAdapter
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Global.Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(613, 474)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(156, 56)
        Me.BoutonValider.TabIndex = 94
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'FFacteurSaisonnier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(807, 532)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.GroupBoxBaseDeDonnee)
        Me.Controls.Add(Me.GroupBoxRemarque)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FFacteurSaisonnier"
        Me.Text = "Facteurs saisonniers des matériaux de chaussée"
        Me.GroupBoxBaseDeDonnee.ResumeLayout(False)
        Me.GroupBoxBaseDeDonnee.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.FacteurSaisonnierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFAS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxRemarque.ResumeLayout(False)
        Me.GroupBoxRemarque.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxBaseDeDonnee As GroupBox
    Friend WithEvents GroupBoxRemarque As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridViewFAS As DataGridView
    Friend WithEvents Donnee_logicielDataSet As Global.Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents FacteurSaisonnierBindingSource As BindingSource
    Friend WithEvents FacteurSaisonnierTableAdapter As Global.Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.FacteurSaisonnierTableAdapter
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents EnregistrerToolStripButton As ToolStripButton
    Friend WithEvents ClasseMateriauDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FASAutomneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FASHiverDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FASDebutDegelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FASFinDegelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FASEteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TableAdapterManager As Global.Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BoutonValider As Button
End Class
