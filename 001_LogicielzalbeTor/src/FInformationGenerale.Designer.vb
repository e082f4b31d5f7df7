<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FInformationGenerale
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FInformationGenerale))
        Me.GroupBoxLocalisationProjet = New System.Windows.Forms.GroupBox()
        Me.TextBoxAutreRepere = New System.Windows.Forms.TextBox()
        Me.TextBoxChainage = New System.Windows.Forms.TextBox()
        Me.TextBoxNomRue = New System.Windows.Forms.TextBox()
        Me.TextBoxDT = New System.Windows.Forms.TextBox()
        Me.TextBoxSecteur = New System.Windows.Forms.TextBox()
        Me.TextBoxVille = New System.Windows.Forms.TextBox()
        Me.LabelAutreRepere = New System.Windows.Forms.Label()
        Me.LabelSecteur = New System.Windows.Forms.Label()
        Me.LabelChaînage = New System.Windows.Forms.Label()
        Me.LabelNomRue = New System.Windows.Forms.Label()
        Me.LabelDivisionTerritoriale = New System.Windows.Forms.Label()
        Me.LabelVille = New System.Windows.Forms.Label()
        Me.GroupBoxCaracteristique = New System.Windows.Forms.GroupBox()
        Me.DateTimePickerProjet = New System.Windows.Forms.DateTimePicker()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.TextBoxDossier = New System.Windows.Forms.TextBox()
        Me.ButtonModifierDossier = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxChargeProjet = New System.Windows.Forms.TextBox()
        Me.TextBoxNomProjet = New System.Windows.Forms.TextBox()
        Me.LabelChargeProjet = New System.Windows.Forms.Label()
        Me.LabelNom = New System.Windows.Forms.Label()
        Me.GroupBoxNote = New System.Windows.Forms.GroupBox()
        Me.TextBoxNote = New System.Windows.Forms.TextBox()
        Me.LabelRemarque = New System.Windows.Forms.Label()
        Me.BoutonValiderInformation = New System.Windows.Forms.Button()
        Me.CheckBoxResearch = New System.Windows.Forms.CheckBox()
        Me.GroupBoxLocalisationProjet.SuspendLayout()
        Me.GroupBoxCaracteristique.SuspendLayout()
        Me.GroupBoxNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLocalisationProjet
        '
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxAutreRepere)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxChainage)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxNomRue)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxDT)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxSecteur)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.TextBoxVille)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelAutreRepere)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelSecteur)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelChaînage)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelNomRue)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelDivisionTerritoriale)
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.LabelVille)
        Me.GroupBoxLocalisationProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLocalisationProjet.Location = New System.Drawing.Point(12, 114)
        Me.GroupBoxLocalisationProjet.Name = "GroupBoxLocalisationProjet"
        Me.GroupBoxLocalisationProjet.Size = New System.Drawing.Size(644, 131)
        Me.GroupBoxLocalisationProjet.TabIndex = 2
        Me.GroupBoxLocalisationProjet.TabStop = False
        Me.GroupBoxLocalisationProjet.Text = "Localisation du projet"
        '
        'TextBoxAutreRepere
        '
        Me.TextBoxAutreRepere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAutreRepere.Location = New System.Drawing.Point(461, 85)
        Me.TextBoxAutreRepere.Name = "TextBoxAutreRepere"
        Me.TextBoxAutreRepere.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxAutreRepere.TabIndex = 10
        '
        'TextBoxChainage
        '
        Me.TextBoxChainage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChainage.Location = New System.Drawing.Point(147, 85)
        Me.TextBoxChainage.Name = "TextBoxChainage"
        Me.TextBoxChainage.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxChainage.TabIndex = 9
        '
        'TextBoxNomRue
        '
        Me.TextBoxNomRue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNomRue.Location = New System.Drawing.Point(147, 54)
        Me.TextBoxNomRue.Name = "TextBoxNomRue"
        Me.TextBoxNomRue.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxNomRue.TabIndex = 7
        '
        'TextBoxDT
        '
        Me.TextBoxDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDT.Location = New System.Drawing.Point(461, 54)
        Me.TextBoxDT.Name = "TextBoxDT"
        Me.TextBoxDT.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxDT.TabIndex = 8
        '
        'TextBoxSecteur
        '
        Me.TextBoxSecteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSecteur.Location = New System.Drawing.Point(461, 25)
        Me.TextBoxSecteur.Name = "TextBoxSecteur"
        Me.TextBoxSecteur.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxSecteur.TabIndex = 6
        '
        'TextBoxVille
        '
        Me.TextBoxVille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVille.Location = New System.Drawing.Point(147, 25)
        Me.TextBoxVille.Name = "TextBoxVille"
        Me.TextBoxVille.Size = New System.Drawing.Size(166, 20)
        Me.TextBoxVille.TabIndex = 5
        '
        'LabelAutreRepere
        '
        Me.LabelAutreRepere.AutoSize = True
        Me.LabelAutreRepere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAutreRepere.Location = New System.Drawing.Point(336, 89)
        Me.LabelAutreRepere.Name = "LabelAutreRepere"
        Me.LabelAutreRepere.Size = New System.Drawing.Size(109, 13)
        Me.LabelAutreRepere.TabIndex = 5
        Me.LabelAutreRepere.Text = "Autre repère au projet"
        '
        'LabelSecteur
        '
        Me.LabelSecteur.AutoSize = True
        Me.LabelSecteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSecteur.Location = New System.Drawing.Point(336, 29)
        Me.LabelSecteur.Name = "LabelSecteur"
        Me.LabelSecteur.Size = New System.Drawing.Size(44, 13)
        Me.LabelSecteur.TabIndex = 4
        Me.LabelSecteur.Text = "Secteur"
        '
        'LabelChaînage
        '
        Me.LabelChaînage.AutoSize = True
        Me.LabelChaînage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChaînage.Location = New System.Drawing.Point(22, 89)
        Me.LabelChaînage.Name = "LabelChaînage"
        Me.LabelChaînage.Size = New System.Drawing.Size(52, 13)
        Me.LabelChaînage.TabIndex = 3
        Me.LabelChaînage.Text = "Chainage"
        '
        'LabelNomRue
        '
        Me.LabelNomRue.AutoSize = True
        Me.LabelNomRue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomRue.Location = New System.Drawing.Point(22, 58)
        Me.LabelNomRue.Name = "LabelNomRue"
        Me.LabelNomRue.Size = New System.Drawing.Size(110, 13)
        Me.LabelNomRue.TabIndex = 2
        Me.LabelNomRue.Text = "Nom ou n° de la route"
        '
        'LabelDivisionTerritoriale
        '
        Me.LabelDivisionTerritoriale.AutoSize = True
        Me.LabelDivisionTerritoriale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDivisionTerritoriale.Location = New System.Drawing.Point(336, 58)
        Me.LabelDivisionTerritoriale.Name = "LabelDivisionTerritoriale"
        Me.LabelDivisionTerritoriale.Size = New System.Drawing.Size(92, 13)
        Me.LabelDivisionTerritoriale.TabIndex = 1
        Me.LabelDivisionTerritoriale.Text = "Division territoriale"
        '
        'LabelVille
        '
        Me.LabelVille.AutoSize = True
        Me.LabelVille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVille.Location = New System.Drawing.Point(22, 29)
        Me.LabelVille.Name = "LabelVille"
        Me.LabelVille.Size = New System.Drawing.Size(26, 13)
        Me.LabelVille.TabIndex = 0
        Me.LabelVille.Text = "Ville"
        '
        'GroupBoxCaracteristique
        '
        Me.GroupBoxCaracteristique.Controls.Add(Me.DateTimePickerProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelDate)
        Me.GroupBoxCaracteristique.Controls.Add(Me.TextBoxDossier)
        Me.GroupBoxCaracteristique.Controls.Add(Me.ButtonModifierDossier)
        Me.GroupBoxCaracteristique.Controls.Add(Me.Label1)
        Me.GroupBoxCaracteristique.Controls.Add(Me.TextBoxChargeProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.TextBoxNomProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelChargeProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelNom)
        Me.GroupBoxCaracteristique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCaracteristique.Location = New System.Drawing.Point(12, 13)
        Me.GroupBoxCaracteristique.Name = "GroupBoxCaracteristique"
        Me.GroupBoxCaracteristique.Size = New System.Drawing.Size(644, 95)
        Me.GroupBoxCaracteristique.TabIndex = 1
        Me.GroupBoxCaracteristique.TabStop = False
        Me.GroupBoxCaracteristique.Text = "Caractéristique du projet"
        '
        'DateTimePickerProjet
        '
        Me.DateTimePickerProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerProjet.Location = New System.Drawing.Point(493, 25)
        Me.DateTimePickerProjet.Name = "DateTimePickerProjet"
        Me.DateTimePickerProjet.Size = New System.Drawing.Size(133, 20)
        Me.DateTimePickerProjet.TabIndex = 2
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(409, 29)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(74, 13)
        Me.LabelDate.TabIndex = 12
        Me.LabelDate.Text = "Date du projet"
        '
        'TextBoxDossier
        '
        Me.TextBoxDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDossier.Location = New System.Drawing.Point(519, 64)
        Me.TextBoxDossier.Name = "TextBoxDossier"
        Me.TextBoxDossier.ReadOnly = True
        Me.TextBoxDossier.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxDossier.TabIndex = 11
        Me.TextBoxDossier.TabStop = False
        Me.TextBoxDossier.Visible = False
        '
        'ButtonModifierDossier
        '
        Me.ButtonModifierDossier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModifierDossier.Location = New System.Drawing.Point(573, 57)
        Me.ButtonModifierDossier.Name = "ButtonModifierDossier"
        Me.ButtonModifierDossier.Size = New System.Drawing.Size(53, 29)
        Me.ButtonModifierDossier.TabIndex = 4
        Me.ButtonModifierDossier.Text = "Modifier"
        Me.ButtonModifierDossier.UseVisualStyleBackColor = True
        Me.ButtonModifierDossier.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(397, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Dossier de sauvegarde du projet"
        Me.Label1.Visible = False
        '
        'TextBoxChargeProjet
        '
        Me.TextBoxChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChargeProjet.Location = New System.Drawing.Point(108, 57)
        Me.TextBoxChargeProjet.Name = "TextBoxChargeProjet"
        Me.TextBoxChargeProjet.Size = New System.Drawing.Size(283, 20)
        Me.TextBoxChargeProjet.TabIndex = 3
        '
        'TextBoxNomProjet
        '
        Me.TextBoxNomProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNomProjet.Location = New System.Drawing.Point(108, 25)
        Me.TextBoxNomProjet.Name = "TextBoxNomProjet"
        Me.TextBoxNomProjet.Size = New System.Drawing.Size(283, 20)
        Me.TextBoxNomProjet.TabIndex = 1
        '
        'LabelChargeProjet
        '
        Me.LabelChargeProjet.AutoSize = True
        Me.LabelChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChargeProjet.Location = New System.Drawing.Point(14, 61)
        Me.LabelChargeProjet.Name = "LabelChargeProjet"
        Me.LabelChargeProjet.Size = New System.Drawing.Size(85, 13)
        Me.LabelChargeProjet.TabIndex = 4
        Me.LabelChargeProjet.Text = "Chargé de projet"
        '
        'LabelNom
        '
        Me.LabelNom.AutoSize = True
        Me.LabelNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom.Location = New System.Drawing.Point(14, 29)
        Me.LabelNom.Name = "LabelNom"
        Me.LabelNom.Size = New System.Drawing.Size(73, 13)
        Me.LabelNom.TabIndex = 0
        Me.LabelNom.Text = "Nom du projet"
        '
        'GroupBoxNote
        '
        Me.GroupBoxNote.Controls.Add(Me.TextBoxNote)
        Me.GroupBoxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNote.Location = New System.Drawing.Point(12, 251)
        Me.GroupBoxNote.Name = "GroupBoxNote"
        Me.GroupBoxNote.Size = New System.Drawing.Size(644, 95)
        Me.GroupBoxNote.TabIndex = 3
        Me.GroupBoxNote.TabStop = False
        Me.GroupBoxNote.Text = "Notes"
        '
        'TextBoxNote
        '
        Me.TextBoxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNote.Location = New System.Drawing.Point(17, 19)
        Me.TextBoxNote.Multiline = True
        Me.TextBoxNote.Name = "TextBoxNote"
        Me.TextBoxNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxNote.Size = New System.Drawing.Size(614, 59)
        Me.TextBoxNote.TabIndex = 11
        '
        'LabelRemarque
        '
        Me.LabelRemarque.AutoSize = True
        Me.LabelRemarque.ForeColor = System.Drawing.Color.Black
        Me.LabelRemarque.Location = New System.Drawing.Point(12, 395)
        Me.LabelRemarque.Name = "LabelRemarque"
        Me.LabelRemarque.Size = New System.Drawing.Size(96, 13)
        Me.LabelRemarque.TabIndex = 13
        Me.LabelRemarque.Text = "Remarque : Aucun"
        '
        'BoutonValiderInformation
        '
        Me.BoutonValiderInformation.BackgroundImage = My.Resources.Button
        Me.BoutonValiderInformation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValiderInformation.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValiderInformation.ForeColor = System.Drawing.Color.White
        Me.BoutonValiderInformation.Location = New System.Drawing.Point(487, 352)
        Me.BoutonValiderInformation.Name = "BoutonValiderInformation"
        Me.BoutonValiderInformation.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValiderInformation.TabIndex = 90
        Me.BoutonValiderInformation.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValiderInformation.UseMnemonic = False
        Me.BoutonValiderInformation.UseVisualStyleBackColor = True
        '
        'CheckBoxResearch
        '
        Me.CheckBoxResearch.AutoSize = True
        Me.CheckBoxResearch.Location = New System.Drawing.Point(12, 352)
        Me.CheckBoxResearch.Name = "CheckBoxResearch"
        Me.CheckBoxResearch.Size = New System.Drawing.Size(231, 17)
        Me.CheckBoxResearch.TabIndex = 91
        Me.CheckBoxResearch.Text = "Utiliser des logiciels à des fins de recherche"
        Me.CheckBoxResearch.UseVisualStyleBackColor = True
        Me.CheckBoxResearch.Visible = False
        '
        'FInformationGenerale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(671, 414)
        Me.Controls.Add(Me.CheckBoxResearch)
        Me.Controls.Add(Me.BoutonValiderInformation)
        Me.Controls.Add(Me.LabelRemarque)
        Me.Controls.Add(Me.GroupBoxNote)
        Me.Controls.Add(Me.GroupBoxCaracteristique)
        Me.Controls.Add(Me.GroupBoxLocalisationProjet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FInformationGenerale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information générale du projet"
        Me.GroupBoxLocalisationProjet.ResumeLayout(False)
        Me.GroupBoxLocalisationProjet.PerformLayout()
        Me.GroupBoxCaracteristique.ResumeLayout(False)
        Me.GroupBoxCaracteristique.PerformLayout()
        Me.GroupBoxNote.ResumeLayout(False)
        Me.GroupBoxNote.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBoxLocalisationProjet As GroupBox
    Friend WithEvents TextBoxAutreRepere As TextBox
    Friend WithEvents TextBoxChainage As TextBox
    Friend WithEvents TextBoxNomRue As TextBox
    Friend WithEvents TextBoxDT As TextBox
    Friend WithEvents TextBoxSecteur As TextBox
    Friend WithEvents TextBoxVille As TextBox
    Friend WithEvents LabelAutreRepere As Label
    Friend WithEvents LabelSecteur As Label
    Friend WithEvents LabelChaînage As Label
    Friend WithEvents LabelNomRue As Label
    Friend WithEvents LabelDivisionTerritoriale As Label
    Friend WithEvents LabelVille As Label
    Friend WithEvents GroupBoxCaracteristique As GroupBox
    Friend WithEvents TextBoxChargeProjet As TextBox
    Friend WithEvents LabelChargeProjet As Label
    Friend WithEvents LabelNom As Label
    Friend WithEvents TextBoxDossier As TextBox
    Friend WithEvents ButtonModifierDossier As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBoxNote As GroupBox
    Friend WithEvents DateTimePickerProjet As DateTimePicker
    Friend WithEvents LabelDate As Label
    Friend WithEvents TextBoxNote As TextBox
    Friend WithEvents LabelRemarque As Label
    Friend WithEvents BoutonValiderInformation As Button
    Public WithEvents TextBoxNomProjet As TextBox
    Friend WithEvents CheckBoxResearch As CheckBox
End Class
