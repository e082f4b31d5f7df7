<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBaseDonneeClimatModifier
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBaseDonneeClimatModifier))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ConditionClimatiqueBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.ConditionClimatiqueTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ConditionClimatiqueTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        Me.ConditionClimatiqueDataGridView = New System.Windows.Forms.DataGridView()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EcartTypeIG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperatureAutomneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DureeAutomneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperatureHiverDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DureeHiverDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DureeDebutPrintempsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DureeFinPrintempsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TemperatureEteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DureeEteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DonneeEnrobéDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.EcartTypeIGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LongDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ConditionClimatiqueBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConditionClimatiqueDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ConditionClimatiqueBindingSource
        '
        Me.ConditionClimatiqueBindingSource.DataMember = "ConditionClimatique"
        Me.ConditionClimatiqueBindingSource.DataSource = Me.Donnee_logicielDataSet
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ConditionClimatiqueTableAdapter
        '
        Me.ConditionClimatiqueTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatique1TableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Me.ConditionClimatiqueTableAdapter
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ConditionClimatiqueDataGridView
        '
        Me.ConditionClimatiqueDataGridView.AllowUserToAddRows = False
        Me.ConditionClimatiqueDataGridView.AllowUserToDeleteRows = False
        Me.ConditionClimatiqueDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ConditionClimatiqueDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ConditionClimatiqueDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ConditionClimatiqueDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CleDataGridViewTextBoxColumn, Me.TemperatureAutomneDataGridViewTextBoxColumn, Me.DureeAutomneDataGridViewTextBoxColumn, Me.TemperatureHiverDataGridViewTextBoxColumn, Me.DureeHiverDataGridViewTextBoxColumn, Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn, Me.DureeDebutPrintempsDataGridViewTextBoxColumn, Me.TemperatureFinPrintempsDataGridViewTextBoxColumn, Me.DureeFinPrintempsDataGridViewTextBoxColumn, Me.TemperatureEteDataGridViewTextBoxColumn, Me.DureeEteDataGridViewTextBoxColumn, Me.DonneeEnrobéDataGridViewCheckBoxColumn, Me.EcartTypeIGDataGridViewTextBoxColumn, Me.LatDataGridViewTextBoxColumn, Me.LongDataGridViewTextBoxColumn})
        Me.ConditionClimatiqueDataGridView.DataSource = Me.ConditionClimatiqueBindingSource
        Me.ConditionClimatiqueDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.ConditionClimatiqueDataGridView.MultiSelect = False
        Me.ConditionClimatiqueDataGridView.Name = "ConditionClimatiqueDataGridView"
        Me.ConditionClimatiqueDataGridView.RowHeadersVisible = False
        Me.ConditionClimatiqueDataGridView.Size = New System.Drawing.Size(1112, 502)
        Me.ConditionClimatiqueDataGridView.TabIndex = 3
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator.BindingSource = Me.ConditionClimatiqueBindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.EnregistrerToolStripButton})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(1134, 25)
        Me.BindingNavigator.TabIndex = 90
        Me.BindingNavigator.Text = "BindingNavigator"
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
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(509, 553)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 51)
        Me.BoutonValider.TabIndex = 94
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Cle"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nom"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TemperatureAutomne"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.HeaderText = "Température pour l'automne (°C)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 80
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DureeAutomne"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn3.HeaderText = "Duree de l'automne (jours)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TemperatureHiver"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn4.HeaderText = "Température pour l'hiver (°C)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DureeHiver"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn5.HeaderText = "Duree de l'hiver (jours)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 80
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TemperatureDebutPrintemps"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn6.HeaderText = "Température pour debut de printemps (°C)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 80
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DureeDebutPrintemps"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn7.HeaderText = "Duree du debut de printemps (jours)"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 80
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TemperatureFinPrintemps"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn8.HeaderText = "Température pour fin de printemps (°C)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DureeFinPrintemps"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn9.HeaderText = "Duree de la fin de printemps (jours)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "TemperatureEte"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn10.HeaderText = "Température pour l'été (°C)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DureeEte"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn11.HeaderText = "Dureede l'ete (jours)"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "DonneeEnrobé"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "A cocher si température d'enrobé."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 80
        '
        'EcartTypeIG
        '
        Me.EcartTypeIG.DataPropertyName = "EcartTypeIG"
        Me.EcartTypeIG.HeaderText = "Ecart Type IG "
        Me.EcartTypeIG.Name = "EcartTypeIG"
        '
        'Lat
        '
        Me.Lat.DataPropertyName = "Lat"
        Me.Lat.HeaderText = "Lat"
        Me.Lat.Name = "Lat"
        '
        'CleDataGridViewTextBoxColumn
        '
        Me.CleDataGridViewTextBoxColumn.DataPropertyName = "Cle"
        Me.CleDataGridViewTextBoxColumn.HeaderText = "Nom"
        Me.CleDataGridViewTextBoxColumn.Name = "CleDataGridViewTextBoxColumn"
        '
        'TemperatureAutomneDataGridViewTextBoxColumn
        '
        Me.TemperatureAutomneDataGridViewTextBoxColumn.DataPropertyName = "TemperatureAutomne"
        Me.TemperatureAutomneDataGridViewTextBoxColumn.HeaderText = "Température à l'automne (°C)"
        Me.TemperatureAutomneDataGridViewTextBoxColumn.Name = "TemperatureAutomneDataGridViewTextBoxColumn"
        Me.TemperatureAutomneDataGridViewTextBoxColumn.Width = 85
        '
        'DureeAutomneDataGridViewTextBoxColumn
        '
        Me.DureeAutomneDataGridViewTextBoxColumn.DataPropertyName = "DureeAutomne"
        Me.DureeAutomneDataGridViewTextBoxColumn.HeaderText = "Durée de l'automne (jours)"
        Me.DureeAutomneDataGridViewTextBoxColumn.Name = "DureeAutomneDataGridViewTextBoxColumn"
        Me.DureeAutomneDataGridViewTextBoxColumn.Width = 85
        '
        'TemperatureHiverDataGridViewTextBoxColumn
        '
        Me.TemperatureHiverDataGridViewTextBoxColumn.DataPropertyName = "TemperatureHiver"
        Me.TemperatureHiverDataGridViewTextBoxColumn.HeaderText = "Température en hiver (°C)"
        Me.TemperatureHiverDataGridViewTextBoxColumn.Name = "TemperatureHiverDataGridViewTextBoxColumn"
        Me.TemperatureHiverDataGridViewTextBoxColumn.Width = 85
        '
        'DureeHiverDataGridViewTextBoxColumn
        '
        Me.DureeHiverDataGridViewTextBoxColumn.DataPropertyName = "DureeHiver"
        Me.DureeHiverDataGridViewTextBoxColumn.HeaderText = "Durée de l'hiver (jours)"
        Me.DureeHiverDataGridViewTextBoxColumn.Name = "DureeHiverDataGridViewTextBoxColumn"
        Me.DureeHiverDataGridViewTextBoxColumn.Width = 85
        '
        'TemperatureDebutPrintempsDataGridViewTextBoxColumn
        '
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn.DataPropertyName = "TemperatureDebutPrintemps"
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn.HeaderText = "Température au début du printemps (°C)"
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn.Name = "TemperatureDebutPrintempsDataGridViewTextBoxColumn"
        Me.TemperatureDebutPrintempsDataGridViewTextBoxColumn.Width = 85
        '
        'DureeDebutPrintempsDataGridViewTextBoxColumn
        '
        Me.DureeDebutPrintempsDataGridViewTextBoxColumn.DataPropertyName = "DureeDebutPrintemps"
        Me.DureeDebutPrintempsDataGridViewTextBoxColumn.HeaderText = "Durée début printemps (jours)"
        Me.DureeDebutPrintempsDataGridViewTextBoxColumn.Name = "DureeDebutPrintempsDataGridViewTextBoxColumn"
        Me.DureeDebutPrintempsDataGridViewTextBoxColumn.Width = 85
        '
        'TemperatureFinPrintempsDataGridViewTextBoxColumn
        '
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn.DataPropertyName = "TemperatureFinPrintemps"
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn.HeaderText = "Température à la fin du printemps (°C)"
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn.Name = "TemperatureFinPrintempsDataGridViewTextBoxColumn"
        Me.TemperatureFinPrintempsDataGridViewTextBoxColumn.Width = 85
        '
        'DureeFinPrintempsDataGridViewTextBoxColumn
        '
        Me.DureeFinPrintempsDataGridViewTextBoxColumn.DataPropertyName = "DureeFinPrintemps"
        Me.DureeFinPrintempsDataGridViewTextBoxColumn.HeaderText = "Durée fin du printemps (jours)"
        Me.DureeFinPrintempsDataGridViewTextBoxColumn.Name = "DureeFinPrintempsDataGridViewTextBoxColumn"
        Me.DureeFinPrintempsDataGridViewTextBoxColumn.Width = 85
        '
        'TemperatureEteDataGridViewTextBoxColumn
        '
        Me.TemperatureEteDataGridViewTextBoxColumn.DataPropertyName = "TemperatureEte"
        Me.TemperatureEteDataGridViewTextBoxColumn.HeaderText = "Température d'été (°C)"
        Me.TemperatureEteDataGridViewTextBoxColumn.Name = "TemperatureEteDataGridViewTextBoxColumn"
        Me.TemperatureEteDataGridViewTextBoxColumn.Width = 85
        '
        'DureeEteDataGridViewTextBoxColumn
        '
        Me.DureeEteDataGridViewTextBoxColumn.DataPropertyName = "DureeEte"
        Me.DureeEteDataGridViewTextBoxColumn.HeaderText = "Durée de l'été (jours)"
        Me.DureeEteDataGridViewTextBoxColumn.Name = "DureeEteDataGridViewTextBoxColumn"
        Me.DureeEteDataGridViewTextBoxColumn.Width = 85
        '
        'DonneeEnrobéDataGridViewCheckBoxColumn
        '
        Me.DonneeEnrobéDataGridViewCheckBoxColumn.DataPropertyName = "DonneeEnrobé"
        Me.DonneeEnrobéDataGridViewCheckBoxColumn.HeaderText = "Température de l'enrobé"
        Me.DonneeEnrobéDataGridViewCheckBoxColumn.Name = "DonneeEnrobéDataGridViewCheckBoxColumn"
        Me.DonneeEnrobéDataGridViewCheckBoxColumn.Width = 80
        '
        'EcartTypeIGDataGridViewTextBoxColumn
        '
        Me.EcartTypeIGDataGridViewTextBoxColumn.DataPropertyName = "EcartTypeIG"
        Me.EcartTypeIGDataGridViewTextBoxColumn.HeaderText = "Écart-type IG"
        Me.EcartTypeIGDataGridViewTextBoxColumn.Name = "EcartTypeIGDataGridViewTextBoxColumn"
        Me.EcartTypeIGDataGridViewTextBoxColumn.Width = 80
        '
        'LatDataGridViewTextBoxColumn
        '
        Me.LatDataGridViewTextBoxColumn.DataPropertyName = "Lat"
        Me.LatDataGridViewTextBoxColumn.HeaderText = "Latitude (°)"
        Me.LatDataGridViewTextBoxColumn.Name = "LatDataGridViewTextBoxColumn"
        Me.LatDataGridViewTextBoxColumn.Width = 80
        '
        'LongDataGridViewTextBoxColumn
        '
        Me.LongDataGridViewTextBoxColumn.DataPropertyName = "Long"
        Me.LongDataGridViewTextBoxColumn.HeaderText = "Longitude (°)"
        Me.LongDataGridViewTextBoxColumn.Name = "LongDataGridViewTextBoxColumn"
        Me.LongDataGridViewTextBoxColumn.Width = 80
        '
        'FBaseDonneeClimatModifier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1134, 616)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Controls.Add(Me.ConditionClimatiqueDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FBaseDonneeClimatModifier"
        Me.Text = "Gestion de la base de données climat"
        CType(Me.ConditionClimatiqueBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConditionClimatiqueDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Donnee_logicielDataSet As donnee_logicielDataSet
    Friend WithEvents ConditionClimatiqueBindingSource As BindingSource
    Friend WithEvents ConditionClimatiqueTableAdapter As donnee_logicielDataSetTableAdapters.ConditionClimatiqueTableAdapter
    Friend WithEvents TableAdapterManager As donnee_logicielDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ConditionClimatiqueDataGridView As DataGridView
    Friend WithEvents BindingNavigator As BindingNavigator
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
    Friend WithEvents BoutonValider As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents EcartTypeIG As DataGridViewTextBoxColumn
    Friend WithEvents Lat As DataGridViewTextBoxColumn
    Friend WithEvents CleDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureAutomneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DureeAutomneDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureHiverDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DureeHiverDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureDebutPrintempsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DureeDebutPrintempsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureFinPrintempsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DureeFinPrintempsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureEteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DureeEteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DonneeEnrobéDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents EcartTypeIGDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LatDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LongDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
