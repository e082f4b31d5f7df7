<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.GroupBoxLocalisationProjet = New System.Windows.Forms.GroupBox()
        Me.btnValidate = New System.Windows.Forms.Button()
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
        Me.lblReportId = New System.Windows.Forms.Label()
        Me.txtReportID = New System.Windows.Forms.TextBox()
        Me.DateTimePickerProjet = New System.Windows.Forms.DateTimePicker()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.txtLicense = New System.Windows.Forms.TextBox()
        Me.TextBoxChargeProjet = New System.Windows.Forms.TextBox()
        Me.LabelLicence = New System.Windows.Forms.Label()
        Me.TextBoxNomProjet = New System.Windows.Forms.TextBox()
        Me.LabelChargeProjet = New System.Windows.Forms.Label()
        Me.LabelNom = New System.Windows.Forms.Label()
        Me.GroupBoxNote = New System.Windows.Forms.GroupBox()
        Me.TextBoxNote = New System.Windows.Forms.TextBox()
        Me.GroupBoxLocalisationProjet.SuspendLayout()
        Me.GroupBoxCaracteristique.SuspendLayout()
        Me.GroupBoxNote.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLocalisationProjet
        '
        Me.GroupBoxLocalisationProjet.Controls.Add(Me.btnValidate)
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
        Me.GroupBoxLocalisationProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLocalisationProjet.Location = New System.Drawing.Point(12, 176)
        Me.GroupBoxLocalisationProjet.Name = "GroupBoxLocalisationProjet"
        Me.GroupBoxLocalisationProjet.Size = New System.Drawing.Size(645, 145)
        Me.GroupBoxLocalisationProjet.TabIndex = 2
        Me.GroupBoxLocalisationProjet.TabStop = False
        Me.GroupBoxLocalisationProjet.Text = "Localisation du projet"
        '
        'btnValidate
        '
        Me.btnValidate.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(130, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnValidate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValidate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.ForeColor = System.Drawing.Color.White
        Me.btnValidate.Location = New System.Drawing.Point(530, 109)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(97, 25)
        Me.btnValidate.TabIndex = 6
        Me.btnValidate.Text = "Validate"
        Me.btnValidate.UseVisualStyleBackColor = False
        '
        'TextBoxAutreRepere
        '
        Me.TextBoxAutreRepere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAutreRepere.Location = New System.Drawing.Point(461, 81)
        Me.TextBoxAutreRepere.Name = "TextBoxAutreRepere"
        Me.TextBoxAutreRepere.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxAutreRepere.TabIndex = 5
        '
        'TextBoxChainage
        '
        Me.TextBoxChainage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChainage.Location = New System.Drawing.Point(147, 81)
        Me.TextBoxChainage.Name = "TextBoxChainage"
        Me.TextBoxChainage.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxChainage.TabIndex = 2
        '
        'TextBoxNomRue
        '
        Me.TextBoxNomRue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNomRue.Location = New System.Drawing.Point(147, 53)
        Me.TextBoxNomRue.Name = "TextBoxNomRue"
        Me.TextBoxNomRue.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxNomRue.TabIndex = 1
        '
        'TextBoxDT
        '
        Me.TextBoxDT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDT.Location = New System.Drawing.Point(461, 53)
        Me.TextBoxDT.Name = "TextBoxDT"
        Me.TextBoxDT.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxDT.TabIndex = 4
        '
        'TextBoxSecteur
        '
        Me.TextBoxSecteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSecteur.Location = New System.Drawing.Point(461, 25)
        Me.TextBoxSecteur.Name = "TextBoxSecteur"
        Me.TextBoxSecteur.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxSecteur.TabIndex = 3
        '
        'TextBoxVille
        '
        Me.TextBoxVille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVille.Location = New System.Drawing.Point(147, 25)
        Me.TextBoxVille.Name = "TextBoxVille"
        Me.TextBoxVille.Size = New System.Drawing.Size(166, 23)
        Me.TextBoxVille.TabIndex = 0
        '
        'LabelAutreRepere
        '
        Me.LabelAutreRepere.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAutreRepere.Location = New System.Drawing.Point(336, 85)
        Me.LabelAutreRepere.Name = "LabelAutreRepere"
        Me.LabelAutreRepere.Size = New System.Drawing.Size(119, 13)
        Me.LabelAutreRepere.TabIndex = 5
        Me.LabelAutreRepere.Text = "Autre repère au projet"
        Me.LabelAutreRepere.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelSecteur
        '
        Me.LabelSecteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSecteur.Location = New System.Drawing.Point(336, 29)
        Me.LabelSecteur.Name = "LabelSecteur"
        Me.LabelSecteur.Size = New System.Drawing.Size(119, 19)
        Me.LabelSecteur.TabIndex = 4
        Me.LabelSecteur.Text = "Secteur"
        Me.LabelSecteur.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelChaînage
        '
        Me.LabelChaînage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChaînage.Location = New System.Drawing.Point(22, 85)
        Me.LabelChaînage.Name = "LabelChaînage"
        Me.LabelChaînage.Size = New System.Drawing.Size(119, 13)
        Me.LabelChaînage.TabIndex = 3
        Me.LabelChaînage.Text = "Chainage"
        Me.LabelChaînage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelNomRue
        '
        Me.LabelNomRue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNomRue.Location = New System.Drawing.Point(22, 57)
        Me.LabelNomRue.Name = "LabelNomRue"
        Me.LabelNomRue.Size = New System.Drawing.Size(119, 19)
        Me.LabelNomRue.TabIndex = 2
        Me.LabelNomRue.Text = "Nom ou n° de la route"
        Me.LabelNomRue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelDivisionTerritoriale
        '
        Me.LabelDivisionTerritoriale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDivisionTerritoriale.Location = New System.Drawing.Point(336, 57)
        Me.LabelDivisionTerritoriale.Name = "LabelDivisionTerritoriale"
        Me.LabelDivisionTerritoriale.Size = New System.Drawing.Size(119, 13)
        Me.LabelDivisionTerritoriale.TabIndex = 1
        Me.LabelDivisionTerritoriale.Text = "Division territoriale"
        Me.LabelDivisionTerritoriale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVille
        '
        Me.LabelVille.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVille.Location = New System.Drawing.Point(22, 29)
        Me.LabelVille.Name = "LabelVille"
        Me.LabelVille.Size = New System.Drawing.Size(110, 19)
        Me.LabelVille.TabIndex = 0
        Me.LabelVille.Text = "Ville"
        Me.LabelVille.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxCaracteristique
        '
        Me.GroupBoxCaracteristique.Controls.Add(Me.lblReportId)
        Me.GroupBoxCaracteristique.Controls.Add(Me.txtReportID)
        Me.GroupBoxCaracteristique.Controls.Add(Me.DateTimePickerProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelDate)
        Me.GroupBoxCaracteristique.Controls.Add(Me.txtLicense)
        Me.GroupBoxCaracteristique.Controls.Add(Me.TextBoxChargeProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelLicence)
        Me.GroupBoxCaracteristique.Controls.Add(Me.TextBoxNomProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelChargeProjet)
        Me.GroupBoxCaracteristique.Controls.Add(Me.LabelNom)
        Me.GroupBoxCaracteristique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCaracteristique.Location = New System.Drawing.Point(12, 13)
        Me.GroupBoxCaracteristique.Name = "GroupBoxCaracteristique"
        Me.GroupBoxCaracteristique.Size = New System.Drawing.Size(645, 157)
        Me.GroupBoxCaracteristique.TabIndex = 1
        Me.GroupBoxCaracteristique.TabStop = False
        Me.GroupBoxCaracteristique.Text = "Caractéristique du projet"
        '
        'lblReportId
        '
        Me.lblReportId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportId.Location = New System.Drawing.Point(30, 37)
        Me.lblReportId.Name = "lblReportId"
        Me.lblReportId.Size = New System.Drawing.Size(104, 13)
        Me.lblReportId.TabIndex = 14
        Me.lblReportId.Text = "Expertise report (Id) "
        Me.lblReportId.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReportID
        '
        Me.txtReportID.Location = New System.Drawing.Point(140, 33)
        Me.txtReportID.Name = "txtReportID"
        Me.txtReportID.Size = New System.Drawing.Size(108, 23)
        Me.txtReportID.TabIndex = 0
        '
        'DateTimePickerProjet
        '
        Me.DateTimePickerProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePickerProjet.Location = New System.Drawing.Point(375, 33)
        Me.DateTimePickerProjet.Name = "DateTimePickerProjet"
        Me.DateTimePickerProjet.Size = New System.Drawing.Size(120, 23)
        Me.DateTimePickerProjet.TabIndex = 1
        '
        'LabelDate
        '
        Me.LabelDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDate.Location = New System.Drawing.Point(254, 37)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(115, 13)
        Me.LabelDate.TabIndex = 12
        Me.LabelDate.Text = "Date du projet"
        Me.LabelDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLicense
        '
        Me.txtLicense.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicense.Location = New System.Drawing.Point(140, 120)
        Me.txtLicense.Name = "txtLicense"
        Me.txtLicense.Size = New System.Drawing.Size(108, 23)
        Me.txtLicense.TabIndex = 4
        '
        'TextBoxChargeProjet
        '
        Me.TextBoxChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxChargeProjet.Location = New System.Drawing.Point(140, 91)
        Me.TextBoxChargeProjet.Name = "TextBoxChargeProjet"
        Me.TextBoxChargeProjet.Size = New System.Drawing.Size(486, 23)
        Me.TextBoxChargeProjet.TabIndex = 3
        '
        'LabelLicence
        '
        Me.LabelLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLicence.Location = New System.Drawing.Point(16, 124)
        Me.LabelLicence.Name = "LabelLicence"
        Me.LabelLicence.Size = New System.Drawing.Size(118, 13)
        Me.LabelLicence.TabIndex = 4
        Me.LabelLicence.Text = "Licence professionnelle"
        Me.LabelLicence.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxNomProjet
        '
        Me.TextBoxNomProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNomProjet.Location = New System.Drawing.Point(140, 62)
        Me.TextBoxNomProjet.Name = "TextBoxNomProjet"
        Me.TextBoxNomProjet.Size = New System.Drawing.Size(486, 23)
        Me.TextBoxNomProjet.TabIndex = 2
        '
        'LabelChargeProjet
        '
        Me.LabelChargeProjet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChargeProjet.Location = New System.Drawing.Point(49, 95)
        Me.LabelChargeProjet.Name = "LabelChargeProjet"
        Me.LabelChargeProjet.Size = New System.Drawing.Size(85, 13)
        Me.LabelChargeProjet.TabIndex = 4
        Me.LabelChargeProjet.Text = "Chargé de projet"
        Me.LabelChargeProjet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelNom
        '
        Me.LabelNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNom.Location = New System.Drawing.Point(61, 66)
        Me.LabelNom.Name = "LabelNom"
        Me.LabelNom.Size = New System.Drawing.Size(73, 13)
        Me.LabelNom.TabIndex = 0
        Me.LabelNom.Text = "Nom du projet"
        Me.LabelNom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxNote
        '
        Me.GroupBoxNote.Controls.Add(Me.TextBoxNote)
        Me.GroupBoxNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxNote.Location = New System.Drawing.Point(12, 327)
        Me.GroupBoxNote.Name = "GroupBoxNote"
        Me.GroupBoxNote.Size = New System.Drawing.Size(645, 130)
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
        Me.TextBoxNote.Size = New System.Drawing.Size(614, 95)
        Me.TextBoxNote.TabIndex = 0
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(669, 477)
        Me.Controls.Add(Me.GroupBoxNote)
        Me.Controls.Add(Me.GroupBoxCaracteristique)
        Me.Controls.Add(Me.GroupBoxLocalisationProjet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information générale du projet"
        Me.GroupBoxLocalisationProjet.ResumeLayout(False)
        Me.GroupBoxLocalisationProjet.PerformLayout()
        Me.GroupBoxCaracteristique.ResumeLayout(False)
        Me.GroupBoxCaracteristique.PerformLayout()
        Me.GroupBoxNote.ResumeLayout(False)
        Me.GroupBoxNote.PerformLayout()
        Me.ResumeLayout(False)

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
    Friend WithEvents GroupBoxNote As GroupBox
    Friend WithEvents DateTimePickerProjet As DateTimePicker
    Friend WithEvents LabelDate As Label
    Friend WithEvents TextBoxNote As TextBox
    Public WithEvents TextBoxNomProjet As TextBox
    Friend WithEvents btnValidate As Button
    Friend WithEvents txtLicense As TextBox
    Friend WithEvents LabelLicence As Label
    Friend WithEvents lblReportId As Label
    Friend WithEvents txtReportID As TextBox
End Class
