Partial Class FGel
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FGel))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title5 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesPenetration As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesSurface As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesFondation As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesSol As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesSol2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesSol3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim SeriesSol4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(52, 24)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'GuideUtilisateurToolStripMenuItem
        '
        Me.GuideUtilisateurToolStripMenuItem.Name = "GuideUtilisateurToolStripMenuItem"
        Me.GuideUtilisateurToolStripMenuItem.Size = New System.Drawing.Size(192, 26)
        Me.GuideUtilisateurToolStripMenuItem.Text = "Guide utilisateur"
        '
        'ChartSoulevement
        '
        Me.ChartSoulevement.BorderlineColor = System.Drawing.Color.Transparent
        Me.ChartSoulevement.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.ChartSoulevement.BorderlineWidth = 4
        Me.ChartSoulevement.BorderSkin.BackColor = System.Drawing.Color.Black
        Me.ChartSoulevement.BorderSkin.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.ChartSoulevement.BorderSkin.PageColor = System.Drawing.Color.Transparent
        ChartArea5.AxisX.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea5.AxisX.Minimum = 0R
        ChartArea5.AxisX.Title = "Durée du gel (jour)"
        ChartArea5.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        ChartArea5.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea5.AxisY.Title = "Soulèvement (cm)"
        ChartArea5.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea5.AxisY.TitleForeColor = System.Drawing.Color.Green
        ChartArea5.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea5.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea5.AxisY2.Title = "Élévation (m)"
        ChartArea5.AxisY2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea5.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea5.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea5.Name = "ChartArea1"
        ChartArea5.Position.Auto = False
        ChartArea5.Position.Height = 78.0!
        ChartArea5.Position.Width = 97.0!
        ChartArea5.Position.X = 1.0!
        ChartArea5.Position.Y = 10.0!
        Me.ChartSoulevement.ChartAreas.Add(ChartArea5)
        Legend5.Alignment = System.Drawing.StringAlignment.Center
        Legend5.AutoFitMinFontSize = 8
        Legend5.BorderColor = System.Drawing.Color.Black
        Legend5.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend5.Name = "Legend1"
        Legend5.Position.Auto = False
        Legend5.Position.Height = 8.0!
        Legend5.Position.Width = 62.0!
        Legend5.Position.X = 19.0!
        Legend5.Position.Y = 88.0!
        Me.ChartSoulevement.Legends.Add(Legend5)
        Me.ChartSoulevement.Location = New System.Drawing.Point(891, 385)
        Me.ChartSoulevement.Name = "ChartSoulevement"
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series7.Legend = "Legend1"
        Series7.LegendText = "Soulèvement"
        Series7.MarkerColor = System.Drawing.Color.Green
        Series7.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series7.Name = "Series1"
        Series7.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Soulèvement de #VAL{N2} cm)\n"
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series8.Legend = "Legend1"
        Series8.LegendText = "Pénétration du gel"
        Series8.MarkerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series8.MarkerColor = System.Drawing.Color.Navy
        Series8.MarkerSize = 4
        Series8.Name = "SeriesPenetration"
        Series8.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Pénétration: #VAL{N2} m)"
        Series8.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.ChartSoulevement.Series.Add(Series7)
        Me.ChartSoulevement.Series.Add(Series8)
        Me.ChartSoulevement.Size = New System.Drawing.Size(410, 320)
        Me.ChartSoulevement.TabIndex = 399
        Me.ChartSoulevement.Text = "ChartSoulevement"
        Title5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Title5.Name = "Title1"
        Title5.Text = "Évolution du soulèvement et de la profondeur de gel"
        Me.ChartSoulevement.Titles.Add(Title5)
        '
        'LabelResultatSoulevementAdmissible
        '
        Me.LabelResultatSoulevementAdmissible.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResultatSoulevementAdmissible.Location = New System.Drawing.Point(1191, 738)
        Me.LabelResultatSoulevementAdmissible.Name = "LabelResultatSoulevementAdmissible"
        Me.LabelResultatSoulevementAdmissible.Size = New System.Drawing.Size(110, 15)
        Me.LabelResultatSoulevementAdmissible.TabIndex = 401
        Me.LabelResultatSoulevementAdmissible.Text = "Non disponible"
        '
        'LabelSoulevementGelAdmissible
        '
        Me.LabelSoulevementGelAdmissible.AutoSize = True
        Me.LabelSoulevementGelAdmissible.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSoulevementGelAdmissible.Location = New System.Drawing.Point(953, 738)
        Me.LabelSoulevementGelAdmissible.Name = "LabelSoulevementGelAdmissible"
        Me.LabelSoulevementGelAdmissible.Size = New System.Drawing.Size(268, 18)
        Me.LabelSoulevementGelAdmissible.TabIndex = 400
        Me.LabelSoulevementGelAdmissible.Text = "Soulèvement admissible (en cm) : "
        '
        'BoutonEffectuerCalcul
        '
        Me.BoutonEffectuerCalcul.Enabled = False
        Me.BoutonEffectuerCalcul.Image = CType(resources.GetObject("BoutonEffectuerCalcul.Image"), System.Drawing.Image)
        Me.BoutonEffectuerCalcul.Location = New System.Drawing.Point(480, 712)
        Me.BoutonEffectuerCalcul.Name = "BoutonEffectuerCalcul"
        Me.BoutonEffectuerCalcul.Size = New System.Drawing.Size(10, 11)
        Me.BoutonEffectuerCalcul.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BoutonEffectuerCalcul.TabIndex = 155
        Me.BoutonEffectuerCalcul.TabStop = False
        Me.BoutonEffectuerCalcul.Visible = False
        '
        'ChartGraphique
        '
        Me.ChartGraphique.BorderlineColor = System.Drawing.Color.Transparent
        Me.ChartGraphique.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.ChartGraphique.BorderlineWidth = 4
        Me.ChartGraphique.BorderSkin.BackColor = System.Drawing.Color.Black
        Me.ChartGraphique.BorderSkin.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.ChartGraphique.BorderSkin.PageColor = System.Drawing.Color.Transparent
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisX.Minimum = 0R
        ChartArea1.AxisX.Title = "Durée du gel (jour)"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY.Title = "Température (°C)"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.Silver
        ChartArea1.AxisY2.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea1.AxisY2.Title = "Élévation (m)"
        ChartArea1.AxisY2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.Name = "ChartArea1"
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 78.0!
        ChartArea1.Position.Width = 97.0!
        ChartArea1.Position.X = 1.0!
        ChartArea1.Position.Y = 10.0!
        Me.ChartGraphique.ChartAreas.Add(ChartArea1)
        Me.ChartGraphique.Cursor = System.Windows.Forms.Cursors.Default
        Legend1.Alignment = System.Drawing.StringAlignment.Center
        Legend1.AutoFitMinFontSize = 8
        Legend1.BorderColor = System.Drawing.Color.Black
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Name = "Legend1"
        Legend1.Position.Auto = False
        Legend1.Position.Height = 8.0!
        Legend1.Position.Width = 75.18797!
        Legend1.Position.X = 12.40601!
        Legend1.Position.Y = 88.0!
        Me.ChartGraphique.Legends.Add(Legend1)
        Me.ChartGraphique.Location = New System.Drawing.Point(481, 385)
        Me.ChartGraphique.Name = "ChartGraphique"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series1.Legend = "Legend1"
        Series1.LegendText = "Température de surface"
        Series1.MarkerColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "Series1"
        Series1.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Température: #VAL{N2}°C)"
        SeriesPenetration.ChartArea = "ChartArea1"
        SeriesPenetration.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        SeriesPenetration.Legend = "Legend1"
        SeriesPenetration.LegendText = "Pénétration du gel"
        SeriesPenetration.MarkerBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        SeriesPenetration.MarkerColor = System.Drawing.Color.Navy
        SeriesPenetration.MarkerSize = 4
        SeriesPenetration.Name = "SeriesPenetration"
        SeriesPenetration.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Pénétration: #VAL{N2} m)"
        SeriesPenetration.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesSurface.BorderWidth = 2
        SeriesSurface.ChartArea = "ChartArea1"
        SeriesSurface.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeriesSurface.Color = System.Drawing.Color.Black
        SeriesSurface.IsVisibleInLegend = False
        SeriesSurface.Legend = "Legend1"
        SeriesSurface.LegendText = "Surface"
        SeriesSurface.Name = "SeriesSurface"
        SeriesSurface.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Surface située à #VAL{N2} m)"
        SeriesSurface.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesFondation.BorderWidth = 2
        SeriesFondation.ChartArea = "ChartArea1"
        SeriesFondation.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeriesFondation.Color = System.Drawing.Color.Gray
        SeriesFondation.IsVisibleInLegend = False
        SeriesFondation.Legend = "Legend1"
        SeriesFondation.LegendText = "Interface Enrobé bitumineux - Fondation"
        SeriesFondation.Name = "SeriesFondation"
        SeriesFondation.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Bas de la fondation située à #VAL{N2} m)\n"
        SeriesFondation.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesSol.BorderWidth = 2
        SeriesSol.ChartArea = "ChartArea1"
        SeriesSol.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        SeriesSol.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesSol.IsVisibleInLegend = False
        SeriesSol.Legend = "Legend1"
        SeriesSol.LegendText = "Interface Fondation- Sol d'infrastructure"
        SeriesSol.Name = "SeriesSol"
        SeriesSol.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Profondeur située à #VAL{N2} m)"
        SeriesSol.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesSol2.BorderWidth = 2
        SeriesSol2.ChartArea = "ChartArea1"
        SeriesSol2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeriesSol2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesSol2.IsVisibleInLegend = False
        SeriesSol2.Legend = "Legend1"
        SeriesSol2.LegendText = "Interface Sol 1 - Sol 2"
        SeriesSol2.Name = "SeriesSol2"
        SeriesSol2.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Interface située à #VAL{N2} m)"
        SeriesSol2.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesSol3.BorderWidth = 2
        SeriesSol3.ChartArea = "ChartArea1"
        SeriesSol3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeriesSol3.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesSol3.IsVisibleInLegend = False
        SeriesSol3.Legend = "Legend1"
        SeriesSol3.LegendText = "Interface Sol 2 - Sol 3"
        SeriesSol3.Name = "SeriesSol3"
        SeriesSol3.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Interface située à #VAL{N2} m)"
        SeriesSol3.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        SeriesSol4.BorderWidth = 2
        SeriesSol4.ChartArea = "ChartArea1"
        SeriesSol4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        SeriesSol4.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        SeriesSol4.IsVisibleInLegend = False
        SeriesSol4.Legend = "Legend1"
        SeriesSol4.LegendText = "Interface Sol 3 - Sol 4"
        SeriesSol4.Name = "SeriesSol4"
        SeriesSol4.ToolTip = "#LEGENDTEXT\n(#VALX{N0} jours de gel;Interface située à #VAL{N2} m)"
        SeriesSol4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.ChartGraphique.Series.Add(Series1)
        Me.ChartGraphique.Series.Add(SeriesPenetration)
        Me.ChartGraphique.Series.Add(SeriesSurface)
        Me.ChartGraphique.Series.Add(SeriesFondation)
        Me.ChartGraphique.Series.Add(SeriesSol)
        Me.ChartGraphique.Series.Add(SeriesSol2)
        Me.ChartGraphique.Series.Add(SeriesSol3)
        Me.ChartGraphique.Series.Add(SeriesSol4)
        Me.ChartGraphique.Size = New System.Drawing.Size(410, 320)
        Me.ChartGraphique.TabIndex = 6
        Me.ChartGraphique.Text = "Chart1"
        Title1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Title1.Name = "Title1"
        Title1.ShadowColor = System.Drawing.SystemColors.ActiveBorder
        Title1.Text = "Évolution de la température et de la profondeur de gel"
        Me.ChartGraphique.Titles.Add(Title1)
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(680, 733)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(169, 56)
        Me.BoutonValider.TabIndex = 402
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LE MODULE"
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'LabelCapaDrenante
        '
        Me.LabelCapaDrenante.AutoSize = True
        Me.LabelCapaDrenante.ForeColor = System.Drawing.Color.Red
        Me.LabelCapaDrenante.Location = New System.Drawing.Point(965, 765)
        Me.LabelCapaDrenante.Name = "LabelCapaDrenante"
        Me.LabelCapaDrenante.Size = New System.Drawing.Size(389, 30)
        Me.LabelCapaDrenante.TabIndex = 403
        Me.LabelCapaDrenante.Text = "Attention : la couche drainante n'est pas incluse dans l'analyse du gel. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           Son " &
    "influence est considérée comme négligeable dans ce cas."
        Me.LabelCapaDrenante.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column24, Me.Column23, Me.Column2, Me.Column3, Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(480, 385)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(405, 320)
        Me.DataGridView1.TabIndex = 404
        Me.DataGridView1.Visible = False
        '
        'Column24
        '
        Me.Column24.HeaderText = "Jour"
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column23
        '
        Me.Column23.HeaderText = "Tp"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Z"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "h"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "ThBal"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'ButtonExport
        '
        Me.ButtonExport.BackgroundImage = My.Resources.Resources.Button
        Me.ButtonExport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonExport.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExport.ForeColor = System.Drawing.Color.White
        Me.ButtonExport.Location = New System.Drawing.Point(495, 733)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(169, 56)
        Me.ButtonExport.TabIndex = 402
        Me.ButtonExport.Text = "Résultats du SSR"
        Me.ButtonExport.UseMnemonic = False
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'FGel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1317, 800)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LabelCapaDrenante)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.LabelResultatSoulevementAdmissible)
        Me.Controls.Add(Me.LabelSoulevementGelAdmissible)
        Me.Controls.Add(Me.ChartSoulevement)
        Me.Controls.Add(Me.GroupBoxParametreCalculé)
        Me.Controls.Add(Me.GroupBoxParametreThermique)
        Me.Controls.Add(Me.GroupBoxParametreGeotechnique)
        Me.Controls.Add(Me.BoutonEffectuerCalcul)
        Me.Controls.Add(Me.LabelResultatSoulevement)
        Me.Controls.Add(Me.LabelResultatPenetration)
        Me.Controls.Add(Me.LabelSoulevementGel)
        Me.Controls.Add(Me.LabelPenetrationGel)
        Me.Controls.Add(Me.LabelWarningNumeriqueStructure)
        Me.Controls.Add(Me.ChartGraphique)
        Me.Controls.Add(Me.GroupBoxDonneeBase)
        Me.Controls.Add(Me.GroupBoxStructure)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FGel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Détermination de la profondeur de gel et du soulevement associé"
        Me.GroupBoxStructure.ResumeLayout(False)
        Me.GroupBoxStructure.PerformLayout()
        CType(Me.TextBoxEpaisseur10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEpaisseur1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDonneeBase.ResumeLayout(False)
        Me.GroupBoxDonneeBase.PerformLayout()
        CType(Me.NumericUpDownCoefficientN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMethodeCalculGel.ResumeLayout(False)
        Me.TabMethode1.ResumeLayout(False)
        Me.TabMethode1.PerformLayout()
        CType(Me.NumericUpDownPeriodeRecurenceIG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownEcartTypeIG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownIGnMethode1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMethode2.ResumeLayout(False)
        Me.TabMethode2.PerformLayout()
        Me.TabMethode3.ResumeLayout(False)
        Me.TabMethode3.PerformLayout()
        CType(Me.DataGridViewMethode3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxParametreGeotechnique.ResumeLayout(False)
        Me.GroupBoxParametreGeotechnique.PerformLayout()
        CType(Me.NumericUpDownSS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTeneurEau1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumiqueS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownVolumique1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxParametreThermique.ResumeLayout(False)
        Me.GroupBoxParametreThermique.PerformLayout()
        CType(Me.NumericUpDownSPo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSPo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKappaU1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownChi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKs1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxParametreCalculé.ResumeLayout(False)
        Me.GroupBoxParametreCalculé.PerformLayout()
        CType(Me.NumericUpDownKf3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownKu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSr1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ChartSoulevement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoutonEffectuerCalcul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartGraphique, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
