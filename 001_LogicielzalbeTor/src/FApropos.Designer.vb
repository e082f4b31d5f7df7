<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FApropos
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FApropos))
    Me.ButtonValider = New System.Windows.Forms.Button()
    Me.Labeltextei3cme = New System.Windows.Forms.Label()
    Me.LabelVersion = New System.Windows.Forms.Label()
    Me.Labeladressei3c = New System.Windows.Forms.Label()
    Me.GroupBoxi3cme = New System.Windows.Forms.GroupBox()
    Me.Label_zalbetorME = New System.Windows.Forms.Label()
    Me.PictureBoxLogoi3cme = New System.Windows.Forms.PictureBox()
    Me.GroupBoxContact = New System.Windows.Forms.GroupBox()
    Me.Label_zalbetor = New System.Windows.Forms.Label()
    Me.LinkLabelAdressemail = New System.Windows.Forms.LinkLabel()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.LabelequipeJP = New System.Windows.Forms.Label()
    Me.LabelequipeZalreno = New System.Windows.Forms.Label()
    Me.LabelequipeValbetix = New System.Windows.Forms.Label()
    Me.LabelequipeGuy = New System.Windows.Forms.Label()
    Me.Labelequipe = New System.Windows.Forms.Label()
    Me.LinkLabelsiteweb = New System.Windows.Forms.LinkLabel()
    Me.Labelinfocomplement = New System.Windows.Forms.Label()
    Me.PictureBoxlogoi3cChaire = New System.Windows.Forms.PictureBox()
    Me.GroupBoxi3cme.SuspendLayout()
    CType(Me.PictureBoxLogoi3cme, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBoxContact.SuspendLayout()
    CType(Me.PictureBoxlogoi3cChaire, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'ButtonValider
    '
    Me.ButtonValider.Location = New System.Drawing.Point(662, 484)
    Me.ButtonValider.Name = "ButtonValider"
    Me.ButtonValider.Size = New System.Drawing.Size(108, 30)
    Me.ButtonValider.TabIndex = 1
    Me.ButtonValider.Text = "OK"
    Me.ButtonValider.UseVisualStyleBackColor = True
    '
    'Labeltextei3cme
    '
    Me.Labeltextei3cme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Labeltextei3cme.Location = New System.Drawing.Point(3, 146)
    Me.Labeltextei3cme.Name = "Labeltextei3cme"
    Me.Labeltextei3cme.Size = New System.Drawing.Size(245, 32)
    Me.Labeltextei3cme.TabIndex = 2
    Me.Labeltextei3cme.Text = "zalbetor-me: logiciel mécaniste-empirique de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "conception de chaussées souples zalbetor"
    '
    'LabelVersion
    '
    Me.LabelVersion.AutoSize = True
    Me.LabelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelVersion.ForeColor = System.Drawing.Color.Red
    Me.LabelVersion.Location = New System.Drawing.Point(18, 491)
    Me.LabelVersion.Name = "LabelVersion"
    Me.LabelVersion.Size = New System.Drawing.Size(162, 18)
    Me.LabelVersion.TabIndex = 3
    Me.LabelVersion.Text = "Version du 01 mai 2019"
    '
    'Labeladressei3c
    '
    Me.Labeladressei3c.AutoSize = True
    Me.Labeladressei3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Labeladressei3c.Location = New System.Drawing.Point(6, 185)
    Me.Labeladressei3c.Name = "Labeladressei3c"
    Me.Labeladressei3c.Size = New System.Drawing.Size(271, 90)
    Me.Labeladressei3c.TabIndex = 5
    Me.Labeladressei3c.Text = "Université Exemple - Pavillon Principal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dépa" & _
    "rtement de génie civil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "100, rue de l'Exemple" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ville (Province) A1A 1A1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Canada"
    '
    'GroupBoxi3cme
    '
    Me.GroupBoxi3cme.Controls.Add(Me.Label_zalbetorME)
    Me.GroupBoxi3cme.Controls.Add(Me.PictureBoxLogoi3cme)
    Me.GroupBoxi3cme.Controls.Add(Me.Labeltextei3cme)
    Me.GroupBoxi3cme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxi3cme.Location = New System.Drawing.Point(10, 3)
    Me.GroupBoxi3cme.Name = "GroupBoxi3cme"
    Me.GroupBoxi3cme.Size = New System.Drawing.Size(758, 189)
    Me.GroupBoxi3cme.TabIndex = 6
    Me.GroupBoxi3cme.TabStop = False
    Me.GroupBoxi3cme.Text = "zalbetor-me"
    '
    'Label_zalbetorME
    '
    Me.Label_zalbetorME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_zalbetorME.ImageAlign = System.Drawing.ContentAlignment.TopLeft
    Me.Label_zalbetorME.Location = New System.Drawing.Point(262, 23)
    Me.Label_zalbetorME.Name = "Label_zalbetorME"
    Me.Label_zalbetorME.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label_zalbetorME.Size = New System.Drawing.Size(483, 120)
    Me.Label_zalbetorME.TabIndex = 4
    Me.Label_zalbetorME.Text = resources.GetString("Label_zalbetorME.Text")
    Me.Label_zalbetorME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'PictureBoxLogoi3cme
    '
    Me.PictureBoxLogoi3cme.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.zalbetor_me_Logo
    Me.PictureBoxLogoi3cme.Location = New System.Drawing.Point(8, 23)
    Me.PictureBoxLogoi3cme.Name = "PictureBoxLogoi3cme"
    Me.PictureBoxLogoi3cme.Size = New System.Drawing.Size(240, 120)
    Me.PictureBoxLogoi3cme.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBoxLogoi3cme.TabIndex = 0
    Me.PictureBoxLogoi3cme.TabStop = False
    '
    'GroupBoxContact
    '
    Me.GroupBoxContact.Controls.Add(Me.Label_zalbetor)
    Me.GroupBoxContact.Controls.Add(Me.LinkLabelAdressemail)
    Me.GroupBoxContact.Controls.Add(Me.Label2)
    Me.GroupBoxContact.Controls.Add(Me.LabelequipeJP)
    Me.GroupBoxContact.Controls.Add(Me.LabelequipeZalreno)
    Me.GroupBoxContact.Controls.Add(Me.LabelequipeValbetix)
    Me.GroupBoxContact.Controls.Add(Me.LabelequipeGuy)
    Me.GroupBoxContact.Controls.Add(Me.Labelequipe)
    Me.GroupBoxContact.Controls.Add(Me.LinkLabelsiteweb)
    Me.GroupBoxContact.Controls.Add(Me.Labelinfocomplement)
    Me.GroupBoxContact.Controls.Add(Me.PictureBoxlogoi3cChaire)
    Me.GroupBoxContact.Controls.Add(Me.Labeladressei3c)
    Me.GroupBoxContact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GroupBoxContact.Location = New System.Drawing.Point(12, 192)
    Me.GroupBoxContact.Name = "GroupBoxContact"
    Me.GroupBoxContact.Size = New System.Drawing.Size(757, 286)
    Me.GroupBoxContact.TabIndex = 7
    Me.GroupBoxContact.TabStop = False
    Me.GroupBoxContact.Text = "Informations et contacts"
    '
    'Label_zalbetor
    '
    Me.Label_zalbetor.Location = New System.Drawing.Point(261, 28)
    Me.Label_zalbetor.Name = "Label_zalbetor"
    Me.Label_zalbetor.Size = New System.Drawing.Size(483, 71)
    Me.Label_zalbetor.TabIndex = 16
    Me.Label_zalbetor.Text = resources.GetString("Label_zalbetor.Text")
    '
    'LinkLabelAdressemail
    '
    Me.LinkLabelAdressemail.AutoSize = True
    Me.LinkLabelAdressemail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabelAdressemail.Location = New System.Drawing.Point(441, 256)
    Me.LinkLabelAdressemail.Name = "LinkLabelAdressemail"
    Me.LinkLabelAdressemail.Size = New System.Drawing.Size(168, 20)
    Me.LinkLabelAdressemail.TabIndex = 15
    Me.LinkLabelAdressemail.TabStop = True
    Me.LinkLabelAdressemail.Text = "zalbetor-me@chaire.example"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(376, 256)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(77, 20)
    Me.Label2.TabIndex = 14
    Me.Label2.Text = "Contact :"
    '
    'LabelequipeJP
    '
    Me.LabelequipeJP.AutoSize = True
    Me.LabelequipeJP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelequipeJP.Location = New System.Drawing.Point(441, 209)
    Me.LabelequipeJP.Name = "LabelequipeJP"
    Me.LabelequipeJP.Size = New System.Drawing.Size(236, 18)
    Me.LabelequipeJP.TabIndex = 13
    Me.LabelequipeJP.Text = "- Paul Martin, ing., Ph.D."
    '
    'LabelequipeZalreno
    '
    Me.LabelequipeZalreno.AutoSize = True
    Me.LabelequipeZalreno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelequipeZalreno.Location = New System.Drawing.Point(441, 143)
    Me.LabelequipeZalreno.Name = "LabelequipeZalreno"
    Me.LabelequipeZalreno.Size = New System.Drawing.Size(152, 18)
    Me.LabelequipeZalreno.TabIndex = 12
    Me.LabelequipeZalreno.Text = "- Marc Tremblay, Ph.D."
    '
    'LabelequipeValbetix
    '
    Me.LabelequipeValbetix.AutoSize = True
    Me.LabelequipeValbetix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelequipeValbetix.Location = New System.Drawing.Point(441, 165)
    Me.LabelequipeValbetix.Name = "LabelequipeValbetix"
    Me.LabelequipeValbetix.Size = New System.Drawing.Size(160, 18)
    Me.LabelequipeValbetix.TabIndex = 12
    Me.LabelequipeValbetix.Text = "- Luc Gagnon, Ph.D."
    '
    'LabelequipeGuy
    '
    Me.LabelequipeGuy.AutoSize = True
    Me.LabelequipeGuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelequipeGuy.Location = New System.Drawing.Point(441, 187)
    Me.LabelequipeGuy.Name = "LabelequipeGuy"
    Me.LabelequipeGuy.Size = New System.Drawing.Size(228, 18)
    Me.LabelequipeGuy.TabIndex = 11
    Me.LabelequipeGuy.Text = "- Jean Roy, ing. PhD., professeur"
    '
    'Labelequipe
    '
    Me.Labelequipe.AutoSize = True
    Me.Labelequipe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Labelequipe.Location = New System.Drawing.Point(261, 143)
    Me.Labelequipe.Name = "Labelequipe"
    Me.Labelequipe.Size = New System.Drawing.Size(185, 18)
    Me.Labelequipe.TabIndex = 10
    Me.Labelequipe.Text = "Équipe de développement :"
    '
    'LinkLabelsiteweb
    '
    Me.LinkLabelsiteweb.AutoSize = True
    Me.LinkLabelsiteweb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LinkLabelsiteweb.Location = New System.Drawing.Point(461, 115)
    Me.LinkLabelsiteweb.Name = "LinkLabelsiteweb"
    Me.LinkLabelsiteweb.Size = New System.Drawing.Size(174, 20)
    Me.LinkLabelsiteweb.TabIndex = 9
    Me.LinkLabelsiteweb.TabStop = True
    Me.LinkLabelsiteweb.Text = "http://zalbetor.chaire.example/"
    '
    'Labelinfocomplement
    '
    Me.Labelinfocomplement.AutoSize = True
    Me.Labelinfocomplement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Labelinfocomplement.Location = New System.Drawing.Point(262, 115)
    Me.Labelinfocomplement.Name = "Labelinfocomplement"
    Me.Labelinfocomplement.Size = New System.Drawing.Size(216, 18)
    Me.Labelinfocomplement.TabIndex = 8
    Me.Labelinfocomplement.Text = "Informations complémentaires :"
    '
    'PictureBoxlogoi3cChaire
    '
    Me.PictureBoxlogoi3cChaire.Image = Global.Logiciel_zalbeTor.My.Resources.Resources.Chairei3c
    Me.PictureBoxlogoi3cChaire.Location = New System.Drawing.Point(8, 28)
    Me.PictureBoxlogoi3cChaire.Name = "PictureBoxlogoi3cChaire"
    Me.PictureBoxlogoi3cChaire.Size = New System.Drawing.Size(240, 124)
    Me.PictureBoxlogoi3cChaire.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBoxlogoi3cChaire.TabIndex = 4
    Me.PictureBoxlogoi3cChaire.TabStop = False
    '
    'FApropos
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.ClientSize = New System.Drawing.Size(778, 522)
    Me.Controls.Add(Me.GroupBoxContact)
    Me.Controls.Add(Me.GroupBoxi3cme)
    Me.Controls.Add(Me.ButtonValider)
    Me.Controls.Add(Me.LabelVersion)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "FApropos"
    Me.Text = "A propos de zalbetor-me"
    Me.GroupBoxi3cme.ResumeLayout(False)
    CType(Me.PictureBoxLogoi3cme, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBoxContact.ResumeLayout(False)
    Me.GroupBoxContact.PerformLayout()
    CType(Me.PictureBoxlogoi3cChaire, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents PictureBoxLogoi3cme As System.Windows.Forms.PictureBox
  Friend WithEvents ButtonValider As System.Windows.Forms.Button
  Friend WithEvents Labeltextei3cme As System.Windows.Forms.Label
  Friend WithEvents LabelVersion As System.Windows.Forms.Label
  Friend WithEvents PictureBoxlogoi3cChaire As System.Windows.Forms.PictureBox
  Friend WithEvents Labeladressei3c As System.Windows.Forms.Label
  Friend WithEvents GroupBoxi3cme As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBoxContact As System.Windows.Forms.GroupBox
  Friend WithEvents Labelinfocomplement As System.Windows.Forms.Label
  Friend WithEvents Labelequipe As System.Windows.Forms.Label
  Friend WithEvents LinkLabelsiteweb As System.Windows.Forms.LinkLabel
  Friend WithEvents LabelequipeJP As System.Windows.Forms.Label
  Friend WithEvents LabelequipeValbetix As System.Windows.Forms.Label
  Friend WithEvents LabelequipeGuy As System.Windows.Forms.Label
  Friend WithEvents LinkLabelAdressemail As System.Windows.Forms.LinkLabel
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label_zalbetorME As System.Windows.Forms.Label
  Friend WithEvents Label_zalbetor As System.Windows.Forms.Label
  Friend WithEvents LabelequipeZalreno As Label
End Class
