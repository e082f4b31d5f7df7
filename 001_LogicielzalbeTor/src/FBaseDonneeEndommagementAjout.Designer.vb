<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FBaseDonneeEndommagementAjout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FBaseDonneeEndommagementAjout))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxMecanisme = New System.Windows.Forms.ComboBox()
        Me.LabelF3 = New System.Windows.Forms.Label()
        Me.LabelK3 = New System.Windows.Forms.Label()
        Me.LabelF2 = New System.Windows.Forms.Label()
        Me.LabelK2 = New System.Windows.Forms.Label()
        Me.LabelF1 = New System.Windows.Forms.Label()
        Me.LabelK1 = New System.Windows.Forms.Label()
        Me.LabelFatigueC = New System.Windows.Forms.Label()
        Me.TextBoxFatigueKF3 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueKF2 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueKF1 = New System.Windows.Forms.TextBox()
        Me.TextBoxFatigueC = New System.Windows.Forms.TextBox()
        Me.LabelEntreeValeurFatigue = New System.Windows.Forms.Label()
        Me.LabelEntrerNomLoi = New System.Windows.Forms.Label()
        Me.LabelNomLoi = New System.Windows.Forms.Label()
        Me.TextBoxNomLoi = New System.Windows.Forms.TextBox()
        Me.ButtonValider = New System.Windows.Forms.Button()
        Me.LabelAttention = New System.Windows.Forms.Label()
        Me.LabelR = New System.Windows.Forms.Label()
        Me.Donnee_logicielDataSet = New Logiciel_zalbeTor.donnee_logicielDataSet()
        Me.LoiEndommagementTableAdapter = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter()
        Me.TableAdapterManager = New Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager()
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Selectionner le mécanisme de rupture:"
        '
        'ComboBoxMecanisme
        '
        Me.ComboBoxMecanisme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMecanisme.FormattingEnabled = True
        Me.ComboBoxMecanisme.Items.AddRange(New Object() {"Fatigue", "Déformation permanente"})
        Me.ComboBoxMecanisme.Location = New System.Drawing.Point(213, 25)
        Me.ComboBoxMecanisme.Name = "ComboBoxMecanisme"
        Me.ComboBoxMecanisme.Size = New System.Drawing.Size(198, 21)
        Me.ComboBoxMecanisme.TabIndex = 1
        '
        'LabelF3
        '
        Me.LabelF3.AutoSize = True
        Me.LabelF3.Location = New System.Drawing.Point(460, 111)
        Me.LabelF3.Name = "LabelF3"
        Me.LabelF3.Size = New System.Drawing.Size(19, 13)
        Me.LabelF3.TabIndex = 124
        Me.LabelF3.Text = "F3"
        Me.LabelF3.Visible = False
        '
        'LabelK3
        '
        Me.LabelK3.AutoSize = True
        Me.LabelK3.Location = New System.Drawing.Point(445, 106)
        Me.LabelK3.Name = "LabelK3"
        Me.LabelK3.Size = New System.Drawing.Size(14, 13)
        Me.LabelK3.TabIndex = 123
        Me.LabelK3.Text = "K"
        Me.LabelK3.Visible = False
        '
        'LabelF2
        '
        Me.LabelF2.AutoSize = True
        Me.LabelF2.Location = New System.Drawing.Point(309, 111)
        Me.LabelF2.Name = "LabelF2"
        Me.LabelF2.Size = New System.Drawing.Size(19, 13)
        Me.LabelF2.TabIndex = 122
        Me.LabelF2.Text = "F2"
        Me.LabelF2.Visible = False
        '
        'LabelK2
        '
        Me.LabelK2.AutoSize = True
        Me.LabelK2.Location = New System.Drawing.Point(296, 106)
        Me.LabelK2.Name = "LabelK2"
        Me.LabelK2.Size = New System.Drawing.Size(14, 13)
        Me.LabelK2.TabIndex = 121
        Me.LabelK2.Text = "K"
        Me.LabelK2.Visible = False
        '
        'LabelF1
        '
        Me.LabelF1.AutoSize = True
        Me.LabelF1.Location = New System.Drawing.Point(165, 111)
        Me.LabelF1.Name = "LabelF1"
        Me.LabelF1.Size = New System.Drawing.Size(19, 13)
        Me.LabelF1.TabIndex = 120
        Me.LabelF1.Text = "F1"
        Me.LabelF1.Visible = False
        '
        'LabelK1
        '
        Me.LabelK1.AutoSize = True
        Me.LabelK1.Location = New System.Drawing.Point(152, 106)
        Me.LabelK1.Name = "LabelK1"
        Me.LabelK1.Size = New System.Drawing.Size(14, 13)
        Me.LabelK1.TabIndex = 119
        Me.LabelK1.Text = "K"
        Me.LabelK1.Visible = False
        '
        'LabelFatigueC
        '
        Me.LabelFatigueC.AutoSize = True
        Me.LabelFatigueC.Location = New System.Drawing.Point(11, 108)
        Me.LabelFatigueC.Name = "LabelFatigueC"
        Me.LabelFatigueC.Size = New System.Drawing.Size(14, 13)
        Me.LabelFatigueC.TabIndex = 118
        Me.LabelFatigueC.Text = "C"
        Me.LabelFatigueC.Visible = False
        '
        'TextBoxFatigueKF3
        '
        Me.TextBoxFatigueKF3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF3.Location = New System.Drawing.Point(483, 104)
        Me.TextBoxFatigueKF3.Name = "TextBoxFatigueKF3"
        Me.TextBoxFatigueKF3.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxFatigueKF3.TabIndex = 117
        Me.TextBoxFatigueKF3.Visible = False
        '
        'TextBoxFatigueKF2
        '
        Me.TextBoxFatigueKF2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF2.Location = New System.Drawing.Point(331, 104)
        Me.TextBoxFatigueKF2.Name = "TextBoxFatigueKF2"
        Me.TextBoxFatigueKF2.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxFatigueKF2.TabIndex = 116
        Me.TextBoxFatigueKF2.Visible = False
        '
        'TextBoxFatigueKF1
        '
        Me.TextBoxFatigueKF1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueKF1.Location = New System.Drawing.Point(186, 104)
        Me.TextBoxFatigueKF1.Name = "TextBoxFatigueKF1"
        Me.TextBoxFatigueKF1.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxFatigueKF1.TabIndex = 115
        Me.TextBoxFatigueKF1.Visible = False
        '
        'TextBoxFatigueC
        '
        Me.TextBoxFatigueC.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxFatigueC.Location = New System.Drawing.Point(38, 104)
        Me.TextBoxFatigueC.Name = "TextBoxFatigueC"
        Me.TextBoxFatigueC.Size = New System.Drawing.Size(110, 20)
        Me.TextBoxFatigueC.TabIndex = 114
        Me.TextBoxFatigueC.Visible = False
        '
        'LabelEntreeValeurFatigue
        '
        Me.LabelEntreeValeurFatigue.AutoSize = True
        Me.LabelEntreeValeurFatigue.Location = New System.Drawing.Point(17, 75)
        Me.LabelEntreeValeurFatigue.Name = "LabelEntreeValeurFatigue"
        Me.LabelEntreeValeurFatigue.Size = New System.Drawing.Size(292, 13)
        Me.LabelEntreeValeurFatigue.TabIndex = 125
        Me.LabelEntreeValeurFatigue.Text = "Veuillez compléter les paramètres associées a la nouvelle loi:"
        Me.LabelEntreeValeurFatigue.Visible = False
        '
        'LabelEntrerNomLoi
        '
        Me.LabelEntrerNomLoi.AutoSize = True
        Me.LabelEntrerNomLoi.Location = New System.Drawing.Point(18, 162)
        Me.LabelEntrerNomLoi.Name = "LabelEntrerNomLoi"
        Me.LabelEntrerNomLoi.Size = New System.Drawing.Size(193, 13)
        Me.LabelEntrerNomLoi.TabIndex = 126
        Me.LabelEntrerNomLoi.Text = "Veuillez entrer un nom pour définir la loi:"
        Me.LabelEntrerNomLoi.Visible = False
        '
        'LabelNomLoi
        '
        Me.LabelNomLoi.AutoSize = True
        Me.LabelNomLoi.Location = New System.Drawing.Point(20, 198)
        Me.LabelNomLoi.Name = "LabelNomLoi"
        Me.LabelNomLoi.Size = New System.Drawing.Size(71, 13)
        Me.LabelNomLoi.TabIndex = 128
        Me.LabelNomLoi.Text = "Nom de la loi:"
        Me.LabelNomLoi.Visible = False
        '
        'TextBoxNomLoi
        '
        Me.TextBoxNomLoi.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxNomLoi.Location = New System.Drawing.Point(134, 195)
        Me.TextBoxNomLoi.Name = "TextBoxNomLoi"
        Me.TextBoxNomLoi.Size = New System.Drawing.Size(162, 20)
        Me.TextBoxNomLoi.TabIndex = 127
        Me.TextBoxNomLoi.Visible = False
        '
        'ButtonValider
        '
        Me.ButtonValider.Location = New System.Drawing.Point(221, 257)
        Me.ButtonValider.Name = "ButtonValider"
        Me.ButtonValider.Size = New System.Drawing.Size(162, 60)
        Me.ButtonValider.TabIndex = 129
        Me.ButtonValider.Text = "Valider l'enregistrement"
        Me.ButtonValider.UseVisualStyleBackColor = True
        '
        'LabelAttention
        '
        Me.LabelAttention.AutoSize = True
        Me.LabelAttention.ForeColor = System.Drawing.Color.Red
        Me.LabelAttention.Location = New System.Drawing.Point(210, 235)
        Me.LabelAttention.Name = "LabelAttention"
        Me.LabelAttention.Size = New System.Drawing.Size(191, 13)
        Me.LabelAttention.TabIndex = 130
        Me.LabelAttention.Text = "Attention: Entrer une valeur numérique."
        Me.LabelAttention.Visible = False
        '
        'LabelR
        '
        Me.LabelR.AutoSize = True
        Me.LabelR.Location = New System.Drawing.Point(22, 113)
        Me.LabelR.Name = "LabelR"
        Me.LabelR.Size = New System.Drawing.Size(15, 13)
        Me.LabelR.TabIndex = 131
        Me.LabelR.Text = "R"
        Me.LabelR.Visible = False
        '
        'Donnee_logicielDataSet
        '
        Me.Donnee_logicielDataSet.DataSetName = "donnee_logicielDataSet"
        Me.Donnee_logicielDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LoiEndommagementTableAdapter
        '
        Me.LoiEndommagementTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AutreMateriauTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClassesVehiculeTableAdapter = Nothing
        Me.TableAdapterManager.ConditionClimatiqueTableAdapter = Nothing
        Me.TableAdapterManager.EnrobeTableAdapter = Nothing
        Me.TableAdapterManager.FacteurSaisonnierTableAdapter = Nothing
        Me.TableAdapterManager.LoiEndommagementTableAdapter = Me.LoiEndommagementTableAdapter
        Me.TableAdapterManager.MateriauxGranulaireTableAdapter = Nothing
        Me.TableAdapterManager.MateriauxSolTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FBaseDonneeEndommagementAjout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(605, 329)
        Me.Controls.Add(Me.ButtonValider)
        Me.Controls.Add(Me.TextBoxNomLoi)
        Me.Controls.Add(Me.TextBoxFatigueKF3)
        Me.Controls.Add(Me.TextBoxFatigueKF2)
        Me.Controls.Add(Me.TextBoxFatigueKF1)
        Me.Controls.Add(Me.TextBoxFatigueC)
        Me.Controls.Add(Me.LabelR)
        Me.Controls.Add(Me.LabelAttention)
        Me.Controls.Add(Me.LabelNomLoi)
        Me.Controls.Add(Me.LabelEntrerNomLoi)
        Me.Controls.Add(Me.LabelEntreeValeurFatigue)
        Me.Controls.Add(Me.LabelF3)
        Me.Controls.Add(Me.LabelK3)
        Me.Controls.Add(Me.LabelF2)
        Me.Controls.Add(Me.LabelK2)
        Me.Controls.Add(Me.LabelF1)
        Me.Controls.Add(Me.LabelK1)
        Me.Controls.Add(Me.LabelFatigueC)
        Me.Controls.Add(Me.ComboBoxMecanisme)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FBaseDonneeEndommagementAjout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ajouter une nouvelle loi d'endommagement"
        CType(Me.Donnee_logicielDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxMecanisme As System.Windows.Forms.ComboBox
    Friend WithEvents LabelF3 As System.Windows.Forms.Label
    Friend WithEvents LabelK3 As System.Windows.Forms.Label
    Friend WithEvents LabelF2 As System.Windows.Forms.Label
    Friend WithEvents LabelK2 As System.Windows.Forms.Label
    Friend WithEvents LabelF1 As System.Windows.Forms.Label
    Friend WithEvents LabelK1 As System.Windows.Forms.Label
    Friend WithEvents LabelFatigueC As System.Windows.Forms.Label
    Friend WithEvents TextBoxFatigueKF3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueKF2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueKF1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFatigueC As System.Windows.Forms.TextBox
    Friend WithEvents LabelEntreeValeurFatigue As System.Windows.Forms.Label
    Friend WithEvents LabelEntrerNomLoi As System.Windows.Forms.Label
    Friend WithEvents LabelNomLoi As System.Windows.Forms.Label
    Friend WithEvents TextBoxNomLoi As System.Windows.Forms.TextBox
    Friend WithEvents ButtonValider As System.Windows.Forms.Button
    Friend WithEvents LabelAttention As System.Windows.Forms.Label
    Friend WithEvents LabelR As System.Windows.Forms.Label
    Friend WithEvents Donnee_logicielDataSet As Logiciel_zalbeTor.donnee_logicielDataSet
    Friend WithEvents LoiEndommagementTableAdapter As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.LoiEndommagementTableAdapter
    Friend WithEvents TableAdapterManager As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.TableAdapterManager
End Class
