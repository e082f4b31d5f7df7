Partial Class FGel
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FGel))
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabMethode1.Controls.Add(Me.LabelMethodeDeterminationIG)
        Me.TabMethode1.Controls.Add(Me.RadioButtonIGEstimation)
        Me.TabMethode1.Controls.Add(Me.RadioButtonIGProbabiliste)
        Me.TabMethode1.Controls.Add(Me.NumericUpDownPeriodeRecurenceIG)
        Me.TabMethode1.Controls.Add(Me.LabelPeriodeRecurenceIG)
        Me.TabMethode1.Controls.Add(Me.NumericUpDownEcartTypeIG)
        Me.TabMethode1.Controls.Add(Me.LabelEcartTypeIG)
        Me.TabMethode1.Controls.Add(Me.NumericUpDownIGnMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelSimuleMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelThéoriqueMethode1)
        Me.TabMethode1.Controls.Add(Me.TextBoxIGSolMethode1Simule)
        Me.TabMethode1.Controls.Add(Me.TextWarningTemperature)
        Me.TabMethode1.Controls.Add(Me.LabelDetailMethode1)
        Me.TabMethode1.Controls.Add(Me.TextBoxDureeGelMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelDureeGelMethode1)
        Me.TabMethode1.Controls.Add(Me.TextBoxAmplitudeSinMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelAmplitudeSinMethode1)
        Me.TabMethode1.Controls.Add(Me.TextBoxIGSolMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelIGSolMethode1)
        Me.TabMethode1.Controls.Add(Me.LabelIGAirMethode1)
        Me.TabMethode1.Location = New System.Drawing.Point(4, 26)
        Me.TabMethode1.Name = "TabMethode1"
        Me.TabMethode1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMethode1.Size = New System.Drawing.Size(437, 291)
        Me.TabMethode1.TabIndex = 0
        Me.TabMethode1.Text = "Méthode 1: Simulation Sinus"
        '
        'LabelMethodeDeterminationIG
        '
        Me.LabelMethodeDeterminationIG.AutoSize = True
        Me.LabelMethodeDeterminationIG.Location = New System.Drawing.Point(6, 96)
        Me.LabelMethodeDeterminationIG.Name = "LabelMethodeDeterminationIG"
        Me.LabelMethodeDeterminationIG.Size = New System.Drawing.Size(277, 17)
        Me.LabelMethodeDeterminationIG.TabIndex = 158
        Me.LabelMethodeDeterminationIG.Text = "Détermination de l'indice de gel rigoureux :"
        '
        'RadioButtonIGEstimation
        '
        Me.RadioButtonIGEstimation.AutoSize = True
        Me.RadioButtonIGEstimation.Location = New System.Drawing.Point(348, 94)
        Me.RadioButtonIGEstimation.Name = "RadioButtonIGEstimation"
        Me.RadioButtonIGEstimation.Size = New System.Drawing.Size(94, 21)
        Me.RadioButtonIGEstimation.TabIndex = 157
        Me.RadioButtonIGEstimation.Text = "Estimation"
        Me.RadioButtonIGEstimation.UseVisualStyleBackColor = True
        '
        'RadioButtonIGProbabiliste
        '
        Me.RadioButtonIGProbabiliste.AutoSize = True
        Me.RadioButtonIGProbabiliste.Checked = True
        Me.RadioButtonIGProbabiliste.Location = New System.Drawing.Point(221, 94)
        Me.RadioButtonIGProbabiliste.Name = "RadioButtonIGProbabiliste"
        Me.RadioButtonIGProbabiliste.Size = New System.Drawing.Size(167, 21)
        Me.RadioButtonIGProbabiliste.TabIndex = 156
        Me.RadioButtonIGProbabiliste.TabStop = True
        Me.RadioButtonIGProbabiliste.Text = "Approche probabiliste"
        Me.RadioButtonIGProbabiliste.UseVisualStyleBackColor = True
        '
        'NumericUpDownPeriodeRecurenceIG
        '
        Me.NumericUpDownPeriodeRecurenceIG.Location = New System.Drawing.Point(355, 123)
        Me.NumericUpDownPeriodeRecurenceIG.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownPeriodeRecurenceIG.Name = "NumericUpDownPeriodeRecurenceIG"
        Me.NumericUpDownPeriodeRecurenceIG.Size = New System.Drawing.Size(54, 23)
        Me.NumericUpDownPeriodeRecurenceIG.TabIndex = 155
        Me.NumericUpDownPeriodeRecurenceIG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownPeriodeRecurenceIG.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'LabelPeriodeRecurenceIG
        '
        Me.LabelPeriodeRecurenceIG.AutoSize = True
        Me.LabelPeriodeRecurenceIG.Location = New System.Drawing.Point(240, 127)
        Me.LabelPeriodeRecurenceIG.Name = "LabelPeriodeRecurenceIG"
        Me.LabelPeriodeRecurenceIG.Size = New System.Drawing.Size(145, 17)
        Me.LabelPeriodeRecurenceIG.TabIndex = 154
        Me.LabelPeriodeRecurenceIG.Text = "Période de récurence"
        '
        'NumericUpDownEcartTypeIG
        '
        Me.NumericUpDownEcartTypeIG.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownEcartTypeIG.Location = New System.Drawing.Point(163, 123)
        Me.NumericUpDownEcartTypeIG.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDownEcartTypeIG.Name = "NumericUpDownEcartTypeIG"
        Me.NumericUpDownEcartTypeIG.Size = New System.Drawing.Size(71, 23)
        Me.NumericUpDownEcartTypeIG.TabIndex = 153
        Me.NumericUpDownEcartTypeIG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelEcartTypeIG
        '
        Me.LabelEcartTypeIG.AutoSize = True
        Me.LabelEcartTypeIG.Location = New System.Drawing.Point(10, 127)
        Me.LabelEcartTypeIG.Name = "LabelEcartTypeIG"
        Me.LabelEcartTypeIG.Size = New System.Drawing.Size(186, 17)
        Me.LabelEcartTypeIG.TabIndex = 152
        Me.LabelEcartTypeIG.Text = "Écart type de l'indice de gel:"
        '
        'NumericUpDownIGnMethode1
        '
        Me.NumericUpDownIGnMethode1.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownIGnMethode1.Location = New System.Drawing.Point(151, 61)
        Me.NumericUpDownIGnMethode1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownIGnMethode1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownIGnMethode1.Name = "NumericUpDownIGnMethode1"
        Me.NumericUpDownIGnMethode1.Size = New System.Drawing.Size(71, 23)
        Me.NumericUpDownIGnMethode1.TabIndex = 151
        Me.NumericUpDownIGnMethode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownIGnMethode1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelSimuleMethode1
        '
        Me.LabelSimuleMethode1.AutoSize = True
        Me.LabelSimuleMethode1.Location = New System.Drawing.Point(287, 154)
        Me.LabelSimuleMethode1.Name = "LabelSimuleMethode1"
        Me.LabelSimuleMethode1.Size = New System.Drawing.Size(60, 17)
        Me.LabelSimuleMethode1.TabIndex = 150
        Me.LabelSimuleMethode1.Text = "(Simulé)"
        '
        'LabelThéoriqueMethode1
        '
        Me.LabelThéoriqueMethode1.AutoSize = True
        Me.LabelThéoriqueMethode1.Location = New System.Drawing.Point(198, 154)
        Me.LabelThéoriqueMethode1.Name = "LabelThéoriqueMethode1"
        Me.LabelThéoriqueMethode1.Size = New System.Drawing.Size(83, 17)
        Me.LabelThéoriqueMethode1.TabIndex = 149
        Me.LabelThéoriqueMethode1.Text = "(Théorique)"
        '
        'TextBoxIGSolMethode1Simule
        '
        Me.TextBoxIGSolMethode1Simule.Location = New System.Drawing.Point(276, 167)
        Me.TextBoxIGSolMethode1Simule.Name = "TextBoxIGSolMethode1Simule"
        Me.TextBoxIGSolMethode1Simule.ReadOnly = True
        Me.TextBoxIGSolMethode1Simule.Size = New System.Drawing.Size(67, 23)
        Me.TextBoxIGSolMethode1Simule.TabIndex = 148
        Me.TextBoxIGSolMethode1Simule.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextWarningTemperature
        '
        Me.TextWarningTemperature.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextWarningTemperature.Location = New System.Drawing.Point(2, 268)
        Me.TextWarningTemperature.Name = "TextWarningTemperature"
        Me.TextWarningTemperature.Size = New System.Drawing.Size(424, 39)
        Me.TextWarningTemperature.TabIndex = 147
        Me.TextWarningTemperature.Text = "Attention: La température moyenne et l'indice de gel de surface ne sont pas compa" & _
    "tibles." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Veuillez verifier la valeur de ces paramètres"
        Me.TextWarningTemperature.Visible = False
        '
        'LabelDetailMethode1
        '
        Me.LabelDetailMethode1.AutoSize = True
        Me.LabelDetailMethode1.Location = New System.Drawing.Point(4, 12)
        Me.LabelDetailMethode1.Name = "LabelDetailMethode1"
        Me.LabelDetailMethode1.Size = New System.Drawing.Size(579, 51)
        Me.LabelDetailMethode1.TabIndex = 146
        Me.LabelDetailMethode1.Text = resources.GetString("LabelDetailMethode1.Text")
        '
        'TextBoxDureeGelMethode1
        '
        Me.TextBoxDureeGelMethode1.Location = New System.Drawing.Point(276, 237)
        Me.TextBoxDureeGelMethode1.Name = "TextBoxDureeGelMethode1"
        Me.TextBoxDureeGelMethode1.ReadOnly = True
        Me.TextBoxDureeGelMethode1.Size = New System.Drawing.Size(67, 23)
        Me.TextBoxDureeGelMethode1.TabIndex = 145
        Me.TextBoxDureeGelMethode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDureeGelMethode1
        '
        Me.LabelDureeGelMethode1.AutoSize = True
        Me.LabelDureeGelMethode1.Location = New System.Drawing.Point(11, 240)
        Me.LabelDureeGelMethode1.Name = "LabelDureeGelMethode1"
        Me.LabelDureeGelMethode1.Size = New System.Drawing.Size(254, 17)
        Me.LabelDureeGelMethode1.TabIndex = 144
        Me.LabelDureeGelMethode1.Text = "Durée de la période de gel ( en jours) :"
        '
        'TextBoxAmplitudeSinMethode1
        '
        Me.TextBoxAmplitudeSinMethode1.Location = New System.Drawing.Point(276, 201)
        Me.TextBoxAmplitudeSinMethode1.Name = "TextBoxAmplitudeSinMethode1"
        Me.TextBoxAmplitudeSinMethode1.ReadOnly = True
        Me.TextBoxAmplitudeSinMethode1.Size = New System.Drawing.Size(67, 23)
        Me.TextBoxAmplitudeSinMethode1.TabIndex = 143
        Me.TextBoxAmplitudeSinMethode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelAmplitudeSinMethode1
        '
        Me.LabelAmplitudeSinMethode1.AutoSize = True
        Me.LabelAmplitudeSinMethode1.Location = New System.Drawing.Point(11, 204)
        Me.LabelAmplitudeSinMethode1.Name = "LabelAmplitudeSinMethode1"
        Me.LabelAmplitudeSinMethode1.Size = New System.Drawing.Size(303, 17)
        Me.LabelAmplitudeSinMethode1.TabIndex = 142
        Me.LabelAmplitudeSinMethode1.Text = "Amplitude du sinus par rapport à sa moyenne :"
        '
        'TextBoxIGSolMethode1
        '
        Me.TextBoxIGSolMethode1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBoxIGSolMethode1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGSolMethode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIGSolMethode1.Location = New System.Drawing.Point(192, 167)
        Me.TextBoxIGSolMethode1.Name = "TextBoxIGSolMethode1"
        Me.TextBoxIGSolMethode1.ReadOnly = True
        Me.TextBoxIGSolMethode1.Size = New System.Drawing.Size(67, 23)
        Me.TextBoxIGSolMethode1.TabIndex = 141
        Me.TextBoxIGSolMethode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelIGSolMethode1
        '
        Me.LabelIGSolMethode1.AutoSize = True
        Me.LabelIGSolMethode1.Location = New System.Drawing.Point(11, 171)
        Me.LabelIGSolMethode1.Name = "LabelIGSolMethode1"
        Me.LabelIGSolMethode1.Size = New System.Drawing.Size(230, 17)
        Me.LabelIGSolMethode1.TabIndex = 140
        Me.LabelIGSolMethode1.Text = "Indice de gel rigoureux de surface :"
        '
        'LabelIGAirMethode1
        '
        Me.LabelIGAirMethode1.AutoSize = True
        Me.LabelIGAirMethode1.Location = New System.Drawing.Point(6, 65)
        Me.LabelIGAirMethode1.Name = "LabelIGAirMethode1"
        Me.LabelIGAirMethode1.Size = New System.Drawing.Size(185, 17)
        Me.LabelIGAirMethode1.TabIndex = 138
        Me.LabelIGAirMethode1.Text = "Indice de gel normal de l'air:"
        '
        'TabMethode2
        '
        Me.TabMethode2.BackColor = System.Drawing.SystemColors.Control
        Me.TabMethode2.Controls.Add(Me.TextWarningTemperatureMethode2)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeGelTotalMethode2)
        Me.TabMethode2.Controls.Add(Me.LabelDureeGelTotalMethode2)
        Me.TabMethode2.Controls.Add(Me.LabelDetailMethode2)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois6)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois6)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois6)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois6)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois5)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois5)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois5)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois5)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois4)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois4)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois4)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois4)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois3)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois3)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois3)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois3)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois2)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois2)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois2)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois2)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGair)
        Me.TabMethode2.Controls.Add(Me.TextBoxDuree)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperature)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois1)
        Me.TabMethode2.Controls.Add(Me.TextBoxIGairMois1)
        Me.TabMethode2.Controls.Add(Me.TextBoxDureeMois1)
        Me.TabMethode2.Controls.Add(Me.TextBoxTemperatureMois1)
        Me.TabMethode2.Controls.Add(Me.TextBoxMois)
        Me.TabMethode2.Controls.Add(Me.LabelMethode2)
        Me.TabMethode2.Location = New System.Drawing.Point(4, 26)
        Me.TabMethode2.Name = "TabMethode2"
        Me.TabMethode2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMethode2.Size = New System.Drawing.Size(437, 291)
        Me.TabMethode2.TabIndex = 1
        Me.TabMethode2.Text = "Méthode 2: Calcul mensuel"
        '
        'TextWarningTemperatureMethode2
        '
        Me.TextWarningTemperatureMethode2.AutoSize = True
        Me.TextWarningTemperatureMethode2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextWarningTemperatureMethode2.Location = New System.Drawing.Point(125, 227)
        Me.TextWarningTemperatureMethode2.Name = "TextWarningTemperatureMethode2"
        Me.TextWarningTemperatureMethode2.Size = New System.Drawing.Size(253, 17)
        Me.TextWarningTemperatureMethode2.TabIndex = 150
        Me.TextWarningTemperatureMethode2.Text = "Attention: Entrer une valeur numerique"
        Me.TextWarningTemperatureMethode2.Visible = False
        '
        'TextBoxDureeGelTotalMethode2
        '
        Me.TextBoxDureeGelTotalMethode2.Location = New System.Drawing.Point(209, 193)
        Me.TextBoxDureeGelTotalMethode2.Name = "TextBoxDureeGelTotalMethode2"
        Me.TextBoxDureeGelTotalMethode2.ReadOnly = True
        Me.TextBoxDureeGelTotalMethode2.Size = New System.Drawing.Size(67, 23)
        Me.TextBoxDureeGelTotalMethode2.TabIndex = 149
        Me.TextBoxDureeGelTotalMethode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelDureeGelTotalMethode2
        '
        Me.LabelDureeGelTotalMethode2.AutoSize = True
        Me.LabelDureeGelTotalMethode2.Location = New System.Drawing.Point(14, 196)
        Me.LabelDureeGelTotalMethode2.Name = "LabelDureeGelTotalMethode2"
        Me.LabelDureeGelTotalMethode2.Size = New System.Drawing.Size(254, 17)
        Me.LabelDureeGelTotalMethode2.TabIndex = 148
        Me.LabelDureeGelTotalMethode2.Text = "Durée de la période de gel ( en jours) :"
        '
        'LabelDetailMethode2
        '
        Me.LabelDetailMethode2.AutoSize = True
        Me.LabelDetailMethode2.Location = New System.Drawing.Point(4, 19)
        Me.LabelDetailMethode2.Name = "LabelDetailMethode2"
        Me.LabelDetailMethode2.Size = New System.Drawing.Size(575, 34)
        Me.LabelDetailMethode2.TabIndex = 147
        Me.LabelDetailMethode2.Text = "Méthode 2: Pour chaque période donnée, le calcul de gel sera fait en fonction de l" & _
    "a durée" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "et de l'indice de gel mensuel"
        '
        'TextBoxMois6
        '
        Me.TextBoxMois6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois6.Location = New System.Drawing.Point(368, 94)
        Me.TextBoxMois6.Name = "TextBoxMois6"
        Me.TextBoxMois6.ReadOnly = True
        Me.TextBoxMois6.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois6.TabIndex = 145
        Me.TextBoxMois6.Text = "Avril"
        Me.TextBoxMois6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois6
        '
        Me.TextBoxIGairMois6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois6.Location = New System.Drawing.Point(368, 114)
        Me.TextBoxIGairMois6.Name = "TextBoxIGairMois6"
        Me.TextBoxIGairMois6.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois6.TabIndex = 144
        '
        'TextBoxDureeMois6
        '
        Me.TextBoxDureeMois6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois6.Location = New System.Drawing.Point(368, 134)
        Me.TextBoxDureeMois6.Name = "TextBoxDureeMois6"
        Me.TextBoxDureeMois6.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois6.TabIndex = 143
        '
        'TextBoxTemperatureMois6
        '
        Me.TextBoxTemperatureMois6.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois6.Location = New System.Drawing.Point(368, 154)
        Me.TextBoxTemperatureMois6.Name = "TextBoxTemperatureMois6"
        Me.TextBoxTemperatureMois6.ReadOnly = True
        Me.TextBoxTemperatureMois6.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois6.TabIndex = 142
        '
        'TextBoxMois5
        '
        Me.TextBoxMois5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois5.Location = New System.Drawing.Point(313, 94)
        Me.TextBoxMois5.Name = "TextBoxMois5"
        Me.TextBoxMois5.ReadOnly = True
        Me.TextBoxMois5.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois5.TabIndex = 141
        Me.TextBoxMois5.Text = "Mars"
        Me.TextBoxMois5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois5
        '
        Me.TextBoxIGairMois5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois5.Location = New System.Drawing.Point(313, 114)
        Me.TextBoxIGairMois5.Name = "TextBoxIGairMois5"
        Me.TextBoxIGairMois5.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois5.TabIndex = 140
        '
        'TextBoxDureeMois5
        '
        Me.TextBoxDureeMois5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois5.Location = New System.Drawing.Point(313, 134)
        Me.TextBoxDureeMois5.Name = "TextBoxDureeMois5"
        Me.TextBoxDureeMois5.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois5.TabIndex = 139
        '
        'TextBoxTemperatureMois5
        '
        Me.TextBoxTemperatureMois5.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois5.Location = New System.Drawing.Point(313, 154)
        Me.TextBoxTemperatureMois5.Name = "TextBoxTemperatureMois5"
        Me.TextBoxTemperatureMois5.ReadOnly = True
        Me.TextBoxTemperatureMois5.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois5.TabIndex = 138
        '
        'TextBoxMois4
        '
        Me.TextBoxMois4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois4.Location = New System.Drawing.Point(258, 94)
        Me.TextBoxMois4.Name = "TextBoxMois4"
        Me.TextBoxMois4.ReadOnly = True
        Me.TextBoxMois4.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois4.TabIndex = 137
        Me.TextBoxMois4.Text = "Février"
        Me.TextBoxMois4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois4
        '
        Me.TextBoxIGairMois4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois4.Location = New System.Drawing.Point(258, 114)
        Me.TextBoxIGairMois4.Name = "TextBoxIGairMois4"
        Me.TextBoxIGairMois4.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois4.TabIndex = 136
        '
        'TextBoxDureeMois4
        '
        Me.TextBoxDureeMois4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois4.Location = New System.Drawing.Point(258, 134)
        Me.TextBoxDureeMois4.Name = "TextBoxDureeMois4"
        Me.TextBoxDureeMois4.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois4.TabIndex = 135
        '
        'TextBoxTemperatureMois4
        '
        Me.TextBoxTemperatureMois4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois4.Location = New System.Drawing.Point(258, 154)
        Me.TextBoxTemperatureMois4.Name = "TextBoxTemperatureMois4"
        Me.TextBoxTemperatureMois4.ReadOnly = True
        Me.TextBoxTemperatureMois4.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois4.TabIndex = 134
        '
        'TextBoxMois3
        '
        Me.TextBoxMois3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois3.Location = New System.Drawing.Point(203, 94)
        Me.TextBoxMois3.Name = "TextBoxMois3"
        Me.TextBoxMois3.ReadOnly = True
        Me.TextBoxMois3.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois3.TabIndex = 133
        Me.TextBoxMois3.Text = "Janvier"
        Me.TextBoxMois3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois3
        '
        Me.TextBoxIGairMois3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois3.Location = New System.Drawing.Point(203, 114)
        Me.TextBoxIGairMois3.Name = "TextBoxIGairMois3"
        Me.TextBoxIGairMois3.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois3.TabIndex = 132
        '
        'TextBoxDureeMois3
        '
        Me.TextBoxDureeMois3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois3.Location = New System.Drawing.Point(203, 134)
        Me.TextBoxDureeMois3.Name = "TextBoxDureeMois3"
        Me.TextBoxDureeMois3.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois3.TabIndex = 131
        '
        'TextBoxTemperatureMois3
        '
        Me.TextBoxTemperatureMois3.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois3.Location = New System.Drawing.Point(203, 154)
        Me.TextBoxTemperatureMois3.Name = "TextBoxTemperatureMois3"
        Me.TextBoxTemperatureMois3.ReadOnly = True
        Me.TextBoxTemperatureMois3.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois3.TabIndex = 130
        '
        'TextBoxMois2
        '
        Me.TextBoxMois2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois2.Location = New System.Drawing.Point(148, 94)
        Me.TextBoxMois2.Name = "TextBoxMois2"
        Me.TextBoxMois2.ReadOnly = True
        Me.TextBoxMois2.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois2.TabIndex = 129
        Me.TextBoxMois2.Text = "Décembre"
        Me.TextBoxMois2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois2
        '
        Me.TextBoxIGairMois2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois2.Location = New System.Drawing.Point(148, 114)
        Me.TextBoxIGairMois2.Name = "TextBoxIGairMois2"
        Me.TextBoxIGairMois2.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois2.TabIndex = 128
        '
        'TextBoxDureeMois2
        '
        Me.TextBoxDureeMois2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois2.Location = New System.Drawing.Point(148, 134)
        Me.TextBoxDureeMois2.Name = "TextBoxDureeMois2"
        Me.TextBoxDureeMois2.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois2.TabIndex = 127
        '
        'TextBoxTemperatureMois2
        '
        Me.TextBoxTemperatureMois2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois2.Location = New System.Drawing.Point(148, 154)
        Me.TextBoxTemperatureMois2.Name = "TextBoxTemperatureMois2"
        Me.TextBoxTemperatureMois2.ReadOnly = True
        Me.TextBoxTemperatureMois2.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois2.TabIndex = 126
        '
        'TextBoxIGair
        '
        Me.TextBoxIGair.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGair.Location = New System.Drawing.Point(8, 114)
        Me.TextBoxIGair.Name = "TextBoxIGair"
        Me.TextBoxIGair.ReadOnly = True
        Me.TextBoxIGair.Size = New System.Drawing.Size(85, 23)
        Me.TextBoxIGair.TabIndex = 125
        Me.TextBoxIGair.Text = "IGair (°C.jours)"
        Me.TextBoxIGair.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDuree
        '
        Me.TextBoxDuree.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDuree.Location = New System.Drawing.Point(8, 134)
        Me.TextBoxDuree.Name = "TextBoxDuree"
        Me.TextBoxDuree.ReadOnly = True
        Me.TextBoxDuree.Size = New System.Drawing.Size(85, 23)
        Me.TextBoxDuree.TabIndex = 124
        Me.TextBoxDuree.Text = "Durée (jours)"
        Me.TextBoxDuree.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxTemperature
        '
        Me.TextBoxTemperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperature.Location = New System.Drawing.Point(8, 154)
        Me.TextBoxTemperature.Name = "TextBoxTemperature"
        Me.TextBoxTemperature.ReadOnly = True
        Me.TextBoxTemperature.Size = New System.Drawing.Size(85, 23)
        Me.TextBoxTemperature.TabIndex = 123
        Me.TextBoxTemperature.Text = "T (°C)"
        Me.TextBoxTemperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMois1
        '
        Me.TextBoxMois1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois1.Location = New System.Drawing.Point(93, 94)
        Me.TextBoxMois1.Name = "TextBoxMois1"
        Me.TextBoxMois1.ReadOnly = True
        Me.TextBoxMois1.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxMois1.TabIndex = 122
        Me.TextBoxMois1.Text = "Novembre"
        Me.TextBoxMois1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxIGairMois1
        '
        Me.TextBoxIGairMois1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxIGairMois1.Location = New System.Drawing.Point(93, 114)
        Me.TextBoxIGairMois1.Name = "TextBoxIGairMois1"
        Me.TextBoxIGairMois1.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxIGairMois1.TabIndex = 121
        '
        'TextBoxDureeMois1
        '
        Me.TextBoxDureeMois1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDureeMois1.Location = New System.Drawing.Point(93, 134)
        Me.TextBoxDureeMois1.Name = "TextBoxDureeMois1"
        Me.TextBoxDureeMois1.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxDureeMois1.TabIndex = 120
        '
        'TextBoxTemperatureMois1
        '
        Me.TextBoxTemperatureMois1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBoxTemperatureMois1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTemperatureMois1.Location = New System.Drawing.Point(93, 154)
        Me.TextBoxTemperatureMois1.Name = "TextBoxTemperatureMois1"
        Me.TextBoxTemperatureMois1.ReadOnly = True
        Me.TextBoxTemperatureMois1.Size = New System.Drawing.Size(55, 23)
        Me.TextBoxTemperatureMois1.TabIndex = 119
        '
        'TextBoxMois
        '
        Me.TextBoxMois.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMois.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBoxMois.Location = New System.Drawing.Point(8, 94)
        Me.TextBoxMois.Name = "TextBoxMois"
        Me.TextBoxMois.ReadOnly = True
        Me.TextBoxMois.Size = New System.Drawing.Size(85, 23)
        Me.TextBoxMois.TabIndex = 115
        Me.TextBoxMois.Text = "Mois :"
        Me.TextBoxMois.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMethode2
        '
        Me.LabelMethode2.AutoSize = True
        Me.LabelMethode2.Location = New System.Drawing.Point(7, 74)
        Me.LabelMethode2.Name = "LabelMethode2"
        Me.LabelMethode2.Size = New System.Drawing.Size(506, 17)
        Me.LabelMethode2.TabIndex = 114
        Me.LabelMethode2.Text = "Entrer les indices de gel de l'air pour chaque mois ainsi que le nombre de jours"
        Me.LabelMethode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabMethode3
        '
        Me.TabMethode3.BackColor = System.Drawing.SystemColors.Control
        Me.TabMethode3.Controls.Add(Me.ButtonMeteo)
        Me.TabMethode3.Controls.Add(Me.LabelDetailMethode3)
        Me.TabMethode3.Controls.Add(Me.DataGridViewMethode3)
        Me.TabMethode3.Location = New System.Drawing.Point(4, 26)
        Me.TabMethode3.Name = "TabMethode3"
        Me.TabMethode3.Size = New System.Drawing.Size(437, 291)
        Me.TabMethode3.TabIndex = 2
        Me.TabMethode3.Text = "Méthode 3: Saisie journalière"
        '
        'ButtonMeteo
        '
        Me.ButtonMeteo.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMeteo.Location = New System.Drawing.Point(328, 42)
        Me.ButtonMeteo.Name = "ButtonMeteo"
        Me.ButtonMeteo.Size = New System.Drawing.Size(100, 25)
        Me.ButtonMeteo.TabIndex = 149
        Me.ButtonMeteo.Text = "Ouvrir Fichier Météo"
        Me.ButtonMeteo.UseVisualStyleBackColor = True
        '
        'LabelDetailMethode3
        '
        Me.LabelDetailMethode3.AutoSize = True
        Me.LabelDetailMethode3.Location = New System.Drawing.Point(4, 19)
        Me.LabelDetailMethode3.Name = "LabelDetailMethode3"
        Me.LabelDetailMethode3.Size = New System.Drawing.Size(580, 51)
        Me.LabelDetailMethode3.TabIndex = 148
        Me.LabelDetailMethode3.Text = resources.GetString("LabelDetailMethode3.Text")
        '
        'DataGridViewMethode3
        '
        Me.DataGridViewMethode3.AllowDrop = True
        Me.DataGridViewMethode3.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridViewMethode3.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.NullValue = Nothing
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewMethode3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.DataGridViewMethode3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMethode3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnJour, Me.ColonneDurée, Me.ColonneT, Me.ColonneTS})
        Me.DataGridViewMethode3.Location = New System.Drawing.Point(17, 73)
        Me.DataGridViewMethode3.Name = "DataGridViewMethode3"
        Me.DataGridViewMethode3.ReadOnly = True
        Me.DataGridViewMethode3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridViewMethode3.RowHeadersVisible = False
        Me.DataGridViewMethode3.RowTemplate.DefaultCellStyle.Format = "N2"
        Me.DataGridViewMethode3.RowTemplate.DefaultCellStyle.NullValue = Nothing
        Me.DataGridViewMethode3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewMethode3.Size = New System.Drawing.Size(357, 203)
        Me.DataGridViewMethode3.TabIndex = 0
        '
        'ColumnJour
        '
        DataGridViewCellStyle49.Format = "N2"
        Me.ColumnJour.DefaultCellStyle = DataGridViewCellStyle49
        Me.ColumnJour.HeaderText = "Periode N°"
        Me.ColumnJour.Name = "ColumnJour"
        Me.ColumnJour.ReadOnly = True
        Me.ColumnJour.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnJour.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnJour.Width = 85
        '
        'ColonneDurée
        '
        DataGridViewCellStyle50.Format = "N2"
        DataGridViewCellStyle50.NullValue = Nothing
        Me.ColonneDurée.DefaultCellStyle = DataGridViewCellStyle50
        Me.ColonneDurée.HeaderText = "Durée (Heure)"
        Me.ColonneDurée.Name = "ColonneDurée"
        Me.ColonneDurée.ReadOnly = True
        Me.ColonneDurée.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColonneDurée.Width = 85
        '
        'ColonneT
        '
        DataGridViewCellStyle51.Format = "N4"
        DataGridViewCellStyle51.NullValue = Nothing
        Me.ColonneT.DefaultCellStyle = DataGridViewCellStyle51
        Me.ColonneT.HeaderText = "T° (air)"
        Me.ColonneT.Name = "ColonneT"
        Me.ColonneT.ReadOnly = True
        Me.ColonneT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColonneT.Width = 85
        '
        'ColonneTS
        '
        DataGridViewCellStyle52.Format = "N2"
        DataGridViewCellStyle52.NullValue = Nothing
        Me.ColonneTS.DefaultCellStyle = DataGridViewCellStyle52
        Me.ColonneTS.HeaderText = "Ts"
        Me.ColonneTS.Name = "ColonneTS"
        Me.ColonneTS.ReadOnly = True
        Me.ColonneTS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColonneTS.Width = 85
        '
        'LabelCoefficientN
        '
        Me.LabelCoefficientN.AutoSize = True
        Me.LabelCoefficientN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCoefficientN.Location = New System.Drawing.Point(36, 56)
        Me.LabelCoefficientN.Name = "LabelCoefficientN"
        Me.LabelCoefficientN.Size = New System.Drawing.Size(245, 17)
        Me.LabelCoefficientN.TabIndex = 138
        Me.LabelCoefficientN.Text = "Coefficient de transfert air ->Surface :"
        '
        'LabelTma
        '
        Me.LabelTma.AutoSize = True
        Me.LabelTma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTma.Location = New System.Drawing.Point(5, 25)
        Me.LabelTma.Name = "LabelTma"
        Me.LabelTma.Size = New System.Drawing.Size(293, 17)
        Me.LabelTma.TabIndex = 136
        Me.LabelTma.Text = "Température moyenne annuelle de l'air (°C) :"
        '
        'LabelWarningNumeriqueStructure
        '
        Me.LabelWarningNumeriqueStructure.AutoSize = True
        Me.LabelWarningNumeriqueStructure.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelWarningNumeriqueStructure.Location = New System.Drawing.Point(501, 367)
        Me.LabelWarningNumeriqueStructure.Name = "LabelWarningNumeriqueStructure"
        Me.LabelWarningNumeriqueStructure.Size = New System.Drawing.Size(254, 15)
        Me.LabelWarningNumeriqueStructure.TabIndex = 148
        Me.LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge"
        Me.LabelWarningNumeriqueStructure.Visible = False
        '
        'LabelResultatSoulevement
        '
        Me.LabelResultatSoulevement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResultatSoulevement.Location = New System.Drawing.Point(1191, 710)
        Me.LabelResultatSoulevement.Name = "LabelResultatSoulevement"
        Me.LabelResultatSoulevement.Size = New System.Drawing.Size(110, 15)
        Me.LabelResultatSoulevement.TabIndex = 152
        Me.LabelResultatSoulevement.Text = "_"
        Me.LabelResultatSoulevement.Visible = False
        '
        'LabelResultatPenetration
        '
        Me.LabelResultatPenetration.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResultatPenetration.Location = New System.Drawing.Point(739, 710)
        Me.LabelResultatPenetration.Name = "LabelResultatPenetration"
        Me.LabelResultatPenetration.Size = New System.Drawing.Size(89, 15)
        Me.LabelResultatPenetration.TabIndex = 151
        Me.LabelResultatPenetration.Text = "_"
        Me.LabelResultatPenetration.Visible = False
        '
        'LabelSoulevementGel
        '
        Me.LabelSoulevementGel.AutoSize = True
        Me.LabelSoulevementGel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSoulevementGel.Location = New System.Drawing.Point(897, 710)
        Me.LabelSoulevementGel.Name = "LabelSoulevementGel"
        Me.LabelSoulevementGel.Size = New System.Drawing.Size(331, 18)
        Me.LabelSoulevementGel.TabIndex = 150
        Me.LabelSoulevementGel.Text = "Soulèvement engendré par le gel (en cm) : "
        '
        'LabelPenetrationGel
        '
        Me.LabelPenetrationGel.AutoSize = True
        Me.LabelPenetrationGel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPenetrationGel.Location = New System.Drawing.Point(548, 710)
        Me.LabelPenetrationGel.Name = "LabelPenetrationGel"
        Me.LabelPenetrationGel.Size = New System.Drawing.Size(213, 18)
        Me.LabelPenetrationGel.TabIndex = 149
        Me.LabelPenetrationGel.Text = "Penetration du gel (en m) : "
        '
        'LabelKs
        '
        Me.LabelKs.AutoSize = True
        Me.LabelKs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKs.Location = New System.Drawing.Point(12, 19)
        Me.LabelKs.Name = "LabelKs"
        Me.LabelKs.Size = New System.Drawing.Size(59, 34)
        Me.LabelKs.TabIndex = 354
        Me.LabelKs.Text = "Ks" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(W/m.K)"
        Me.LabelKs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxManuel10
        '
        Me.CheckBoxManuel10.AutoSize = True
        Me.CheckBoxManuel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel10.Location = New System.Drawing.Point(277, 294)
        Me.CheckBoxManuel10.Name = "CheckBoxManuel10"
        Me.CheckBoxManuel10.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel10.TabIndex = 10
        Me.CheckBoxManuel10.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel9
        '
        Me.CheckBoxManuel9.AutoSize = True
        Me.CheckBoxManuel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel9.Location = New System.Drawing.Point(277, 267)
        Me.CheckBoxManuel9.Name = "CheckBoxManuel9"
        Me.CheckBoxManuel9.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel9.TabIndex = 9
        Me.CheckBoxManuel9.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel8
        '
        Me.CheckBoxManuel8.AutoSize = True
        Me.CheckBoxManuel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel8.Location = New System.Drawing.Point(277, 240)
        Me.CheckBoxManuel8.Name = "CheckBoxManuel8"
        Me.CheckBoxManuel8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel8.TabIndex = 8
        Me.CheckBoxManuel8.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel7
        '
        Me.CheckBoxManuel7.AutoSize = True
        Me.CheckBoxManuel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel7.Location = New System.Drawing.Point(277, 213)
        Me.CheckBoxManuel7.Name = "CheckBoxManuel7"
        Me.CheckBoxManuel7.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel7.TabIndex = 7
        Me.CheckBoxManuel7.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel6
        '
        Me.CheckBoxManuel6.AutoSize = True
        Me.CheckBoxManuel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel6.Location = New System.Drawing.Point(277, 186)
        Me.CheckBoxManuel6.Name = "CheckBoxManuel6"
        Me.CheckBoxManuel6.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel6.TabIndex = 6
        Me.CheckBoxManuel6.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel5
        '
        Me.CheckBoxManuel5.AutoSize = True
        Me.CheckBoxManuel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel5.Location = New System.Drawing.Point(277, 159)
        Me.CheckBoxManuel5.Name = "CheckBoxManuel5"
        Me.CheckBoxManuel5.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel5.TabIndex = 5
        Me.CheckBoxManuel5.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel4
        '
        Me.CheckBoxManuel4.AutoSize = True
        Me.CheckBoxManuel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel4.Location = New System.Drawing.Point(277, 132)
        Me.CheckBoxManuel4.Name = "CheckBoxManuel4"
        Me.CheckBoxManuel4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel4.TabIndex = 4
        Me.CheckBoxManuel4.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel3
        '
        Me.CheckBoxManuel3.AutoSize = True
        Me.CheckBoxManuel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel3.Location = New System.Drawing.Point(277, 105)
        Me.CheckBoxManuel3.Name = "CheckBoxManuel3"
        Me.CheckBoxManuel3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel3.TabIndex = 3
        Me.CheckBoxManuel3.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel2
        '
        Me.CheckBoxManuel2.AutoSize = True
        Me.CheckBoxManuel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel2.Location = New System.Drawing.Point(277, 78)
        Me.CheckBoxManuel2.Name = "CheckBoxManuel2"
        Me.CheckBoxManuel2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel2.TabIndex = 2
        Me.CheckBoxManuel2.UseVisualStyleBackColor = True
        '
        'CheckBoxManuel1
        '
        Me.CheckBoxManuel1.AutoSize = True
        Me.CheckBoxManuel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxManuel1.Location = New System.Drawing.Point(277, 51)
        Me.CheckBoxManuel1.Name = "CheckBoxManuel1"
        Me.CheckBoxManuel1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBoxManuel1.TabIndex = 1
        Me.CheckBoxManuel1.UseVisualStyleBackColor = True
        '
        'LabelLf
        '
        Me.LabelLf.AutoSize = True
        Me.LabelLf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLf.Location = New System.Drawing.Point(76, 19)
        Me.LabelLf.Name = "LabelLf"
        Me.LabelLf.Size = New System.Drawing.Size(59, 34)
        Me.LabelLf.TabIndex = 332
        Me.LabelLf.Text = "Lf" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Wh/m³)"
        Me.LabelLf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKf
        '
        Me.LabelKf.AutoSize = True
        Me.LabelKf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKf.Location = New System.Drawing.Point(208, 19)
        Me.LabelKf.Name = "LabelKf"
        Me.LabelKf.Size = New System.Drawing.Size(55, 34)
        Me.LabelKf.TabIndex = 321
        Me.LabelKf.Text = "Kf" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(W/mK)"
        Me.LabelKf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelKu
        '
        Me.LabelKu.AutoSize = True
        Me.LabelKu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKu.Location = New System.Drawing.Point(143, 19)
        Me.LabelKu.Name = "LabelKu"
        Me.LabelKu.Size = New System.Drawing.Size(55, 34)
        Me.LabelKu.TabIndex = 310
        Me.LabelKu.Text = "Ku" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(W/mK)"
        Me.LabelKu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSr
        '
        Me.LabelSr.AutoSize = True
        Me.LabelSr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSr.Location = New System.Drawing.Point(23, 19)
        Me.LabelSr.Name = "LabelSr"
        Me.LabelSr.Size = New System.Drawing.Size(30, 34)
        Me.LabelSr.TabIndex = 299
        Me.LabelSr.Text = "Sr" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(%)"
        Me.LabelSr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labela
        '
        Me.Labela.AutoSize = True
        Me.Labela.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labela.Location = New System.Drawing.Point(327, 19)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(58, 34)
        Me.Labela.TabIndex = 288
        Me.Labela.Text = "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(1/MPa)"
        Me.Labela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSPo
        '
        Me.LabelSPo.AutoSize = True
        Me.LabelSPo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSPo.Location = New System.Drawing.Point(390, 19)
        Me.LabelSPo.Name = "LabelSPo"
        Me.LabelSPo.Size = New System.Drawing.Size(72, 34)
        Me.LabelSPo.TabIndex = 277
        Me.LabelSPo.Text = "SPo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( mm²/KH)"
        Me.LabelSPo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTeneurEau
        '
        Me.LabelTeneurEau.AutoSize = True
        Me.LabelTeneurEau.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeneurEau.Location = New System.Drawing.Point(137, 19)
        Me.LabelTeneurEau.Name = "LabelTeneurEau"
        Me.LabelTeneurEau.Size = New System.Drawing.Size(74, 34)
        Me.LabelTeneurEau.TabIndex = 255
        Me.LabelTeneurEau.Text = "Teneur en" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " eau (%)"
        Me.LabelTeneurEau.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelVolumique
        '
        Me.LabelVolumique.AutoSize = True
        Me.LabelVolumique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumique.Location = New System.Drawing.Point(14, 19)
        Me.LabelVolumique.Name = "LabelVolumique"
        Me.LabelVolumique.Size = New System.Drawing.Size(55, 34)
        Me.LabelVolumique.TabIndex = 234
        Me.LabelVolumique.Text = "ρd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Kg/m³)"
        Me.LabelVolumique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxParametreGeotechnique
        '
        Me.GroupBoxParametreGeotechnique.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS3)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS4)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS5)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS6)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS7)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS8)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS9)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS2)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS10)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownSS1)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau3)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau4)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau5)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau6)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau7)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau8)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau9)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau10)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau2)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownTeneurEau1)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS3)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS4)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS5)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS6)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS7)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS8)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS9)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS10)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS2)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumiqueS1)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique3)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique4)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique5)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique6)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique7)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique8)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique9)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique10)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique2)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.NumericUpDownVolumique1)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.LabelSSSol)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.LabelVolumiqueS)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.LabelVolumique)
        Me.GroupBoxParametreGeotechnique.Controls.Add(Me.LabelTeneurEau)
        Me.GroupBoxParametreGeotechnique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParametreGeotechnique.Location = New System.Drawing.Point(266, 33)
        Me.GroupBoxParametreGeotechnique.Name = "GroupBoxParametreGeotechnique"
        Me.GroupBoxParametreGeotechnique.Size = New System.Drawing.Size(264, 323)
        Me.GroupBoxParametreGeotechnique.TabIndex = 2
        Me.GroupBoxParametreGeotechnique.TabStop = False
        Me.GroupBoxParametreGeotechnique.Text = "Paramètres géotechniques d'entrée"
        '
        'NumericUpDownSS3
        '
        Me.NumericUpDownSS3.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS3.Location = New System.Drawing.Point(199, 102)
        Me.NumericUpDownSS3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS3.Name = "NumericUpDownSS3"
        Me.NumericUpDownSS3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS3.TabIndex = 12
        Me.NumericUpDownSS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS4
        '
        Me.NumericUpDownSS4.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS4.Location = New System.Drawing.Point(199, 129)
        Me.NumericUpDownSS4.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS4.Name = "NumericUpDownSS4"
        Me.NumericUpDownSS4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS4.TabIndex = 16
        Me.NumericUpDownSS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS5
        '
        Me.NumericUpDownSS5.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS5.Location = New System.Drawing.Point(199, 156)
        Me.NumericUpDownSS5.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS5.Name = "NumericUpDownSS5"
        Me.NumericUpDownSS5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS5.TabIndex = 20
        Me.NumericUpDownSS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS6
        '
        Me.NumericUpDownSS6.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS6.Location = New System.Drawing.Point(199, 183)
        Me.NumericUpDownSS6.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS6.Name = "NumericUpDownSS6"
        Me.NumericUpDownSS6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS6.TabIndex = 24
        Me.NumericUpDownSS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS7
        '
        Me.NumericUpDownSS7.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS7.Location = New System.Drawing.Point(199, 210)
        Me.NumericUpDownSS7.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS7.Name = "NumericUpDownSS7"
        Me.NumericUpDownSS7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS7.TabIndex = 28
        Me.NumericUpDownSS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS8
        '
        Me.NumericUpDownSS8.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS8.Location = New System.Drawing.Point(199, 237)
        Me.NumericUpDownSS8.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS8.Name = "NumericUpDownSS8"
        Me.NumericUpDownSS8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS8.TabIndex = 32
        Me.NumericUpDownSS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSS9
        '
        Me.NumericUpDownSS9.AffichageFleches = Logiciel_zalbeTor.NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS9.Location = New System.Drawing.Point(199, 264)
    End Sub

End Class
