<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FFrequenceSollicitation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FFrequenceSollicitation))
        Me.GroupBoxInformationFrequence = New System.Windows.Forms.GroupBox()
        Me.LabelFrequenceRelation2 = New System.Windows.Forms.Label()
        Me.LabelFrequenceRelation = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBoxChoixFrequence = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownFrequence = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonImposerFrequence = New System.Windows.Forms.RadioButton()
        Me.RadioButtonConserverRelation = New System.Windows.Forms.RadioButton()
        Me.BoutonValider = New System.Windows.Forms.Button()
        Me.GroupBoxInformationFrequence.SuspendLayout()
        Me.GroupBoxChoixFrequence.SuspendLayout()
        CType(Me.NumericUpDownFrequence, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBoxInformationFrequence
        '
        Me.GroupBoxInformationFrequence.Controls.Add(Me.LabelFrequenceRelation2)
        Me.GroupBoxInformationFrequence.Controls.Add(Me.LabelFrequenceRelation)
        Me.GroupBoxInformationFrequence.Controls.Add(Me.Label2)
        Me.GroupBoxInformationFrequence.Controls.Add(Me.Label1)
        Me.GroupBoxInformationFrequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInformationFrequence.Location = New System.Drawing.Point(28, 13)
        Me.GroupBoxInformationFrequence.Name = "GroupBoxInformationFrequence"
        Me.GroupBoxInformationFrequence.Size = New System.Drawing.Size(476, 140)
        Me.GroupBoxInformationFrequence.TabIndex = 2
        Me.GroupBoxInformationFrequence.TabStop = False
        Me.GroupBoxInformationFrequence.Text = "Information"
        '
        'LabelFrequenceRelation2
        '
        Me.LabelFrequenceRelation2.AutoSize = True
        Me.LabelFrequenceRelation2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFrequenceRelation2.Location = New System.Drawing.Point(208, 112)
        Me.LabelFrequenceRelation2.Name = "LabelFrequenceRelation2"
        Me.LabelFrequenceRelation2.Size = New System.Drawing.Size(193, 13)
        Me.LabelFrequenceRelation2.TabIndex = 4
        Me.LabelFrequenceRelation2.Text = "avec V = la vitesse de la charge (km/h)"
        '
        'LabelFrequenceRelation
        '
        Me.LabelFrequenceRelation.AutoSize = True
        Me.LabelFrequenceRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFrequenceRelation.Location = New System.Drawing.Point(208, 99)
        Me.LabelFrequenceRelation.Name = "LabelFrequenceRelation"
        Me.LabelFrequenceRelation.Size = New System.Drawing.Size(125, 13)
        Me.LabelFrequenceRelation.TabIndex = 3
        Me.LabelFrequenceRelation.Text = "Fréquence (Hz)=0,46 x V"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Le logiciel utilise la relation suivante: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(436, 39)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GroupBoxChoixFrequence
        '
        Me.GroupBoxChoixFrequence.Controls.Add(Me.NumericUpDownFrequence)
        Me.GroupBoxChoixFrequence.Controls.Add(Me.RadioButtonImposerFrequence)
        Me.GroupBoxChoixFrequence.Controls.Add(Me.RadioButtonConserverRelation)
        Me.GroupBoxChoixFrequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxChoixFrequence.Location = New System.Drawing.Point(28, 169)
        Me.GroupBoxChoixFrequence.Name = "GroupBoxChoixFrequence"
        Me.GroupBoxChoixFrequence.Size = New System.Drawing.Size(476, 94)
        Me.GroupBoxChoixFrequence.TabIndex = 3
        Me.GroupBoxChoixFrequence.TabStop = False
        Me.GroupBoxChoixFrequence.Text = "Fréquence de sollicitation"
        '
        'NumericUpDownFrequence
        '
        Me.NumericUpDownFrequence.DecimalPlaces = 2
        Me.NumericUpDownFrequence.Enabled = False
        Me.NumericUpDownFrequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownFrequence.Location = New System.Drawing.Point(281, 60)
        Me.NumericUpDownFrequence.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownFrequence.Name = "NumericUpDownFrequence"
        Me.NumericUpDownFrequence.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownFrequence.TabIndex = 2
        Me.NumericUpDownFrequence.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'RadioButtonImposerFrequence
        '
        Me.RadioButtonImposerFrequence.AutoSize = True
        Me.RadioButtonImposerFrequence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonImposerFrequence.Location = New System.Drawing.Point(39, 61)
        Me.RadioButtonImposerFrequence.Name = "RadioButtonImposerFrequence"
        Me.RadioButtonImposerFrequence.Size = New System.Drawing.Size(239, 17)
        Me.RadioButtonImposerFrequence.TabIndex = 1
        Me.RadioButtonImposerFrequence.TabStop = True
        Me.RadioButtonImposerFrequence.Text = "Imposer la fréquence de sollicitation (en Hz) : "
        Me.RadioButtonImposerFrequence.UseVisualStyleBackColor = True
        '
        'RadioButtonConserverRelation
        '
        Me.RadioButtonConserverRelation.AutoSize = True
        Me.RadioButtonConserverRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonConserverRelation.Location = New System.Drawing.Point(39, 29)
        Me.RadioButtonConserverRelation.Name = "RadioButtonConserverRelation"
        Me.RadioButtonConserverRelation.Size = New System.Drawing.Size(172, 17)
        Me.RadioButtonConserverRelation.TabIndex = 0
        Me.RadioButtonConserverRelation.TabStop = True
        Me.RadioButtonConserverRelation.Text = "Conserver la relation par défaut"
        Me.RadioButtonConserverRelation.UseVisualStyleBackColor = True
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(181, 274)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValider.TabIndex = 93
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'FFrequenceSollicitation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(529, 342)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.GroupBoxChoixFrequence)
        Me.Controls.Add(Me.GroupBoxInformationFrequence)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FFrequenceSollicitation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détermination de la fréquence de sollicitation"
        Me.GroupBoxInformationFrequence.ResumeLayout(False)
        Me.GroupBoxInformationFrequence.PerformLayout()
        Me.GroupBoxChoixFrequence.ResumeLayout(False)
        Me.GroupBoxChoixFrequence.PerformLayout()
        CType(Me.NumericUpDownFrequence, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxInformationFrequence As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBoxChoixFrequence As GroupBox
    Friend WithEvents RadioButtonImposerFrequence As RadioButton
    Friend WithEvents RadioButtonConserverRelation As RadioButton
    Friend WithEvents NumericUpDownFrequence As NumericUpDown
    Friend WithEvents LabelFrequenceRelation2 As Label
    Friend WithEvents LabelFrequenceRelation As Label
    Friend WithEvents BoutonValider As Button
End Class
