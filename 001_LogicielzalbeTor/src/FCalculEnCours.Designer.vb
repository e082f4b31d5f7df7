<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FCalculEnCours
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FCalculEnCours))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelSaison1 = New System.Windows.Forms.Label()
        Me.LabelSaison2 = New System.Windows.Forms.Label()
        Me.LabelSaison3 = New System.Windows.Forms.Label()
        Me.LabelSaison4 = New System.Windows.Forms.Label()
        Me.LabelSaison5 = New System.Windows.Forms.Label()
        Me.LabelCompleteeSaison1 = New System.Windows.Forms.Label()
        Me.LabelCompleteeSaison2 = New System.Windows.Forms.Label()
        Me.LabelCompleteeSaison3 = New System.Windows.Forms.Label()
        Me.LabelCompleteeSaison4 = New System.Windows.Forms.Label()
        Me.LabelCompleteeSaison5 = New System.Windows.Forms.Label()
        Me.NumericUpDownCompteurSaison = New System.Windows.Forms.NumericUpDown()
        Me.LabelInitialisationcompletée = New System.Windows.Forms.Label()
        Me.LabelInitialisation = New System.Windows.Forms.Label()
        Me.ButtonAfficherResultats = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LabelProg = New System.Windows.Forms.Label()
        CType(Me.NumericUpDownCompteurSaison, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(51, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Analyse structurelle de la chaussée:"
        '
        'LabelSaison1
        '
        Me.LabelSaison1.AutoSize = True
        Me.LabelSaison1.Location = New System.Drawing.Point(119, 66)
        Me.LabelSaison1.Name = "LabelSaison1"
        Me.LabelSaison1.Size = New System.Drawing.Size(54, 13)
        Me.LabelSaison1.TabIndex = 1
        Me.LabelSaison1.Text = "Saison 1: "
        Me.LabelSaison1.Visible = False
        '
        'LabelSaison2
        '
        Me.LabelSaison2.AutoSize = True
        Me.LabelSaison2.Location = New System.Drawing.Point(119, 83)
        Me.LabelSaison2.Name = "LabelSaison2"
        Me.LabelSaison2.Size = New System.Drawing.Size(54, 13)
        Me.LabelSaison2.TabIndex = 2
        Me.LabelSaison2.Text = "Saison 2: "
        Me.LabelSaison2.Visible = False
        '
        'LabelSaison3
        '
        Me.LabelSaison3.AutoSize = True
        Me.LabelSaison3.Location = New System.Drawing.Point(119, 100)
        Me.LabelSaison3.Name = "LabelSaison3"
        Me.LabelSaison3.Size = New System.Drawing.Size(54, 13)
        Me.LabelSaison3.TabIndex = 3
        Me.LabelSaison3.Text = "Saison 3: "
        Me.LabelSaison3.Visible = False
        '
        'LabelSaison4
        '
        Me.LabelSaison4.AutoSize = True
        Me.LabelSaison4.Location = New System.Drawing.Point(119, 117)
        Me.LabelSaison4.Name = "LabelSaison4"
        Me.LabelSaison4.Size = New System.Drawing.Size(54, 13)
        Me.LabelSaison4.TabIndex = 4
        Me.LabelSaison4.Text = "Saison 4: "
        Me.LabelSaison4.Visible = False
        '
        'LabelSaison5
        '
        Me.LabelSaison5.AutoSize = True
        Me.LabelSaison5.Location = New System.Drawing.Point(119, 134)
        Me.LabelSaison5.Name = "LabelSaison5"
        Me.LabelSaison5.Size = New System.Drawing.Size(54, 13)
        Me.LabelSaison5.TabIndex = 5
        Me.LabelSaison5.Text = "Saison 5: "
        Me.LabelSaison5.Visible = False
        '
        'LabelCompleteeSaison1
        '
        Me.LabelCompleteeSaison1.AutoSize = True
        Me.LabelCompleteeSaison1.ForeColor = System.Drawing.Color.Green
        Me.LabelCompleteeSaison1.Location = New System.Drawing.Point(175, 66)
        Me.LabelCompleteeSaison1.Name = "LabelCompleteeSaison1"
        Me.LabelCompleteeSaison1.Size = New System.Drawing.Size(57, 13)
        Me.LabelCompleteeSaison1.TabIndex = 6
        Me.LabelCompleteeSaison1.Text = "Complétée"
        Me.LabelCompleteeSaison1.Visible = False
        '
        'LabelCompleteeSaison2
        '
        Me.LabelCompleteeSaison2.AutoSize = True
        Me.LabelCompleteeSaison2.ForeColor = System.Drawing.Color.Green
        Me.LabelCompleteeSaison2.Location = New System.Drawing.Point(175, 83)
        Me.LabelCompleteeSaison2.Name = "LabelCompleteeSaison2"
        Me.LabelCompleteeSaison2.Size = New System.Drawing.Size(57, 13)
        Me.LabelCompleteeSaison2.TabIndex = 7
        Me.LabelCompleteeSaison2.Text = "Complétée"
        Me.LabelCompleteeSaison2.Visible = False
        '
        'LabelCompleteeSaison3
        '
        Me.LabelCompleteeSaison3.AutoSize = True
        Me.LabelCompleteeSaison3.ForeColor = System.Drawing.Color.Green
        Me.LabelCompleteeSaison3.Location = New System.Drawing.Point(175, 100)
        Me.LabelCompleteeSaison3.Name = "LabelCompleteeSaison3"
        Me.LabelCompleteeSaison3.Size = New System.Drawing.Size(57, 13)
        Me.LabelCompleteeSaison3.TabIndex = 8
        Me.LabelCompleteeSaison3.Text = "Complétée"
        Me.LabelCompleteeSaison3.Visible = False
        '
        'LabelCompleteeSaison4
        '
        Me.LabelCompleteeSaison4.AutoSize = True
        Me.LabelCompleteeSaison4.ForeColor = System.Drawing.Color.Green
        Me.LabelCompleteeSaison4.Location = New System.Drawing.Point(175, 117)
        Me.LabelCompleteeSaison4.Name = "LabelCompleteeSaison4"
        Me.LabelCompleteeSaison4.Size = New System.Drawing.Size(57, 13)
        Me.LabelCompleteeSaison4.TabIndex = 9
        Me.LabelCompleteeSaison4.Text = "Complétée"
        Me.LabelCompleteeSaison4.Visible = False
        '
        'LabelCompleteeSaison5
        '
        Me.LabelCompleteeSaison5.AutoSize = True
        Me.LabelCompleteeSaison5.ForeColor = System.Drawing.Color.Green
        Me.LabelCompleteeSaison5.Location = New System.Drawing.Point(175, 134)
        Me.LabelCompleteeSaison5.Name = "LabelCompleteeSaison5"
        Me.LabelCompleteeSaison5.Size = New System.Drawing.Size(57, 13)
        Me.LabelCompleteeSaison5.TabIndex = 10
        Me.LabelCompleteeSaison5.Text = "Complétée"
        Me.LabelCompleteeSaison5.Visible = False
        '
        'NumericUpDownCompteurSaison
        '
        Me.NumericUpDownCompteurSaison.Location = New System.Drawing.Point(1, -3)
        Me.NumericUpDownCompteurSaison.Name = "NumericUpDownCompteurSaison"
        Me.NumericUpDownCompteurSaison.ReadOnly = True
        Me.NumericUpDownCompteurSaison.Size = New System.Drawing.Size(52, 20)
        Me.NumericUpDownCompteurSaison.TabIndex = 12
        Me.NumericUpDownCompteurSaison.Visible = False
        '
        'LabelInitialisationcompletée
        '
        Me.LabelInitialisationcompletée.AutoSize = True
        Me.LabelInitialisationcompletée.ForeColor = System.Drawing.Color.Green
        Me.LabelInitialisationcompletée.Location = New System.Drawing.Point(175, 49)
        Me.LabelInitialisationcompletée.Name = "LabelInitialisationcompletée"
        Me.LabelInitialisationcompletée.Size = New System.Drawing.Size(57, 13)
        Me.LabelInitialisationcompletée.TabIndex = 14
        Me.LabelInitialisationcompletée.Text = "Complétée"
        Me.LabelInitialisationcompletée.Visible = False
        '
        'LabelInitialisation
        '
        Me.LabelInitialisation.AutoSize = True
        Me.LabelInitialisation.Location = New System.Drawing.Point(106, 49)
        Me.LabelInitialisation.Name = "LabelInitialisation"
        Me.LabelInitialisation.Size = New System.Drawing.Size(67, 13)
        Me.LabelInitialisation.TabIndex = 13
        Me.LabelInitialisation.Text = "Initialisation: "
        '
        'ButtonAfficherResultats
        '
        Me.ButtonAfficherResultats.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonAfficherResultats.Location = New System.Drawing.Point(181, 161)
        Me.ButtonAfficherResultats.Name = "ButtonAfficherResultats"
        Me.ButtonAfficherResultats.Size = New System.Drawing.Size(141, 37)
        Me.ButtonAfficherResultats.TabIndex = 15
        Me.ButtonAfficherResultats.Text = "Affichage des résultats"
        Me.ButtonAfficherResultats.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 204)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(310, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 16
        '
        'LabelProg
        '
        Me.LabelProg.AutoSize = True
        Me.LabelProg.Location = New System.Drawing.Point(13, 184)
        Me.LabelProg.Name = "LabelProg"
        Me.LabelProg.Size = New System.Drawing.Size(16, 13)
        Me.LabelProg.TabIndex = 17
        Me.LabelProg.Text = "..."
        '
        'FCalculEnCours
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(334, 237)
        Me.Controls.Add(Me.LabelProg)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ButtonAfficherResultats)
        Me.Controls.Add(Me.LabelInitialisationcompletée)
        Me.Controls.Add(Me.LabelInitialisation)
        Me.Controls.Add(Me.NumericUpDownCompteurSaison)
        Me.Controls.Add(Me.LabelCompleteeSaison5)
        Me.Controls.Add(Me.LabelCompleteeSaison4)
        Me.Controls.Add(Me.LabelCompleteeSaison3)
        Me.Controls.Add(Me.LabelCompleteeSaison2)
        Me.Controls.Add(Me.LabelCompleteeSaison1)
        Me.Controls.Add(Me.LabelSaison5)
        Me.Controls.Add(Me.LabelSaison4)
        Me.Controls.Add(Me.LabelSaison3)
        Me.Controls.Add(Me.LabelSaison2)
        Me.Controls.Add(Me.LabelSaison1)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FCalculEnCours"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Veuillez patienter, les calculs sont en cours..."
        CType(Me.NumericUpDownCompteurSaison, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents LabelSaison1 As Label
    Friend WithEvents LabelSaison2 As Label
    Friend WithEvents LabelSaison3 As Label
    Friend WithEvents LabelSaison4 As Label
    Friend WithEvents LabelSaison5 As Label
    Friend WithEvents LabelCompleteeSaison1 As Label
    Friend WithEvents LabelCompleteeSaison2 As Label
    Friend WithEvents LabelCompleteeSaison3 As Label
    Friend WithEvents LabelCompleteeSaison4 As Label
    Friend WithEvents LabelCompleteeSaison5 As Label
    Friend WithEvents NumericUpDownCompteurSaison As NumericUpDown
    Friend WithEvents LabelInitialisationcompletée As Label
    Friend WithEvents LabelInitialisation As Label
    Friend WithEvents ButtonAfficherResultats As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents LabelProg As Label
End Class
