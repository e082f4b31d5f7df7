<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FParametreb
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(50R, 50R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FParametreb))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GroupBoxDonnee = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxY10 = New System.Windows.Forms.TextBox()
        Me.TextBoxX10 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxY9 = New System.Windows.Forms.TextBox()
        Me.TextBoxX9 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxY8 = New System.Windows.Forms.TextBox()
        Me.TextBoxX8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxY7 = New System.Windows.Forms.TextBox()
        Me.TextBoxX7 = New System.Windows.Forms.TextBox()
        Me.TextBoxY6 = New System.Windows.Forms.TextBox()
        Me.TextBoxX6 = New System.Windows.Forms.TextBox()
        Me.TextBoxY5 = New System.Windows.Forms.TextBox()
        Me.TextBoxX5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxY4 = New System.Windows.Forms.TextBox()
        Me.TextBoxX4 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxY3 = New System.Windows.Forms.TextBox()
        Me.TextBoxX3 = New System.Windows.Forms.TextBox()
        Me.TextBoxY2 = New System.Windows.Forms.TextBox()
        Me.TextBoxX2 = New System.Windows.Forms.TextBox()
        Me.TextBoxY1 = New System.Windows.Forms.TextBox()
        Me.TextBoxX1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelCoefficientb = New System.Windows.Forms.Label()
        Me.LabelCoefficienta = New System.Windows.Forms.Label()
        Me.Labelb = New System.Windows.Forms.Label()
        Me.Labela = New System.Windows.Forms.Label()
        Me.LabelEquation = New System.Windows.Forms.Label()
        Me.LabelequationDroite = New System.Windows.Forms.Label()
        Me.LabelAlerte = New System.Windows.Forms.Label()
        Me.BoutonValider = New System.Windows.Forms.Button()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDonnee.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(323, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Entrez au minimum 3 points obtenus par l'essai Contrainte-Déflexion"
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        ChartArea1.AxisX.Minimum = 0R
        ChartArea1.AxisX.Title = "Contrainte verticale (kPa)"
        ChartArea1.AxisY.Title = "Déflexion (micromètres)"
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(225, 61)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series1.Legend = "Legend1"
        Series1.MarkerSize = 0
        Series1.Name = "Series0"
        Series1.Points.Add(DataPoint1)
        Series1.Points.Add(DataPoint2)
        Series2.BorderColor = System.Drawing.Color.Black
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series2.Color = System.Drawing.SystemColors.Highlight
        Series2.Legend = "Legend1"
        Series2.MarkerSize = 8
        Series2.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Diamond
        Series2.Name = "SeriesPoint"
        Series2.Points.Add(DataPoint3)
        Series2.Points.Add(DataPoint4)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Red
        Series3.Legend = "Legend1"
        Series3.Name = "SeriesInterpolation"
        Series3.Points.Add(DataPoint5)
        Series3.Points.Add(DataPoint6)
        Series3.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Size = New System.Drawing.Size(363, 376)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        Title1.Name = "Courbe Contrainte-Déflexion"
        Title1.Text = "Courbe Contrainte-Déflexion"
        Me.Chart1.Titles.Add(Title1)
        '
        'GroupBoxDonnee
        '
        Me.GroupBoxDonnee.Controls.Add(Me.Label12)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY10)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX10)
        Me.GroupBoxDonnee.Controls.Add(Me.Label13)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY9)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX9)
        Me.GroupBoxDonnee.Controls.Add(Me.Label8)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY8)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX8)
        Me.GroupBoxDonnee.Controls.Add(Me.Label9)
        Me.GroupBoxDonnee.Controls.Add(Me.Label10)
        Me.GroupBoxDonnee.Controls.Add(Me.Label11)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY7)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX7)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY6)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX6)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY5)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX5)
        Me.GroupBoxDonnee.Controls.Add(Me.Label7)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY4)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX4)
        Me.GroupBoxDonnee.Controls.Add(Me.Label6)
        Me.GroupBoxDonnee.Controls.Add(Me.Label5)
        Me.GroupBoxDonnee.Controls.Add(Me.Label4)
        Me.GroupBoxDonnee.Controls.Add(Me.Label3)
        Me.GroupBoxDonnee.Controls.Add(Me.Label2)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY3)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX3)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY2)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX2)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxY1)
        Me.GroupBoxDonnee.Controls.Add(Me.TextBoxX1)
        Me.GroupBoxDonnee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxDonnee.Location = New System.Drawing.Point(26, 68)
        Me.GroupBoxDonnee.Name = "GroupBoxDonnee"
        Me.GroupBoxDonnee.Size = New System.Drawing.Size(189, 331)
        Me.GroupBoxDonnee.TabIndex = 2
        Me.GroupBoxDonnee.TabStop = False
        Me.GroupBoxDonnee.Text = "Données expérimentales"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 294)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 13)
        Me.Label12.TabIndex = 31
        Me.Label12.Text = "10-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY10
        '
        Me.TextBoxY10.Enabled = False
        Me.TextBoxY10.Location = New System.Drawing.Point(106, 290)
        Me.TextBoxY10.Name = "TextBoxY10"
        Me.TextBoxY10.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY10.TabIndex = 30
        '
        'TextBoxX10
        '
        Me.TextBoxX10.Enabled = False
        Me.TextBoxX10.Location = New System.Drawing.Point(38, 290)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX10.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "9-"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY9
        '
        Me.TextBoxY9.Enabled = False
        Me.TextBoxY9.Location = New System.Drawing.Point(106, 263)
        Me.TextBoxY9.Name = "TextBoxY9"
        Me.TextBoxY9.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY9.TabIndex = 27
        '
        'TextBoxX9
        '
        Me.TextBoxX9.Enabled = False
        Me.TextBoxX9.Location = New System.Drawing.Point(38, 263)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX9.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 239)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "8-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY8
        '
        Me.TextBoxY8.Enabled = False
        Me.TextBoxY8.Location = New System.Drawing.Point(106, 235)
        Me.TextBoxY8.Name = "TextBoxY8"
        Me.TextBoxY8.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY8.TabIndex = 24
        '
        'TextBoxX8
        '
        Me.TextBoxX8.Enabled = False
        Me.TextBoxX8.Location = New System.Drawing.Point(38, 235)
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX8.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "7-"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "6-"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "5-"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY7
        '
        Me.TextBoxY7.Enabled = False
        Me.TextBoxY7.Location = New System.Drawing.Point(106, 208)
        Me.TextBoxY7.Name = "TextBoxY7"
        Me.TextBoxY7.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY7.TabIndex = 19
        '
        'TextBoxX7
        '
        Me.TextBoxX7.Enabled = False
        Me.TextBoxX7.Location = New System.Drawing.Point(38, 208)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX7.TabIndex = 18
        '
        'TextBoxY6
        '
        Me.TextBoxY6.Enabled = False
        Me.TextBoxY6.Location = New System.Drawing.Point(106, 182)
        Me.TextBoxY6.Name = "TextBoxY6"
        Me.TextBoxY6.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY6.TabIndex = 17
        '
        'TextBoxX6
        '
        Me.TextBoxX6.Enabled = False
        Me.TextBoxX6.Location = New System.Drawing.Point(38, 182)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX6.TabIndex = 16
        '
        'TextBoxY5
        '
        Me.TextBoxY5.Enabled = False
        Me.TextBoxY5.Location = New System.Drawing.Point(106, 156)
        Me.TextBoxY5.Name = "TextBoxY5"
        Me.TextBoxY5.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY5.TabIndex = 15
        '
        'TextBoxX5
        '
        Me.TextBoxX5.Enabled = False
        Me.TextBoxX5.Location = New System.Drawing.Point(38, 156)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX5.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "4-"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY4
        '
        Me.TextBoxY4.Enabled = False
        Me.TextBoxY4.Location = New System.Drawing.Point(106, 130)
        Me.TextBoxY4.Name = "TextBoxY4"
        Me.TextBoxY4.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY4.TabIndex = 12
        '
        'TextBoxX4
        '
        Me.TextBoxX4.Enabled = False
        Me.TextBoxX4.Location = New System.Drawing.Point(38, 130)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX4.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "3-"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "2-"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "1-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(109, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Déflexion"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 26)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Contrainte " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verticale"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxY3
        '
        Me.TextBoxY3.Enabled = False
        Me.TextBoxY3.Location = New System.Drawing.Point(106, 103)
        Me.TextBoxY3.Name = "TextBoxY3"
        Me.TextBoxY3.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY3.TabIndex = 5
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Enabled = False
        Me.TextBoxX3.Location = New System.Drawing.Point(38, 103)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX3.TabIndex = 4
        '
        'TextBoxY2
        '
        Me.TextBoxY2.Enabled = False
        Me.TextBoxY2.Location = New System.Drawing.Point(106, 77)
        Me.TextBoxY2.Name = "TextBoxY2"
        Me.TextBoxY2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY2.TabIndex = 3
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Enabled = False
        Me.TextBoxX2.Location = New System.Drawing.Point(38, 77)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX2.TabIndex = 2
        '
        'TextBoxY1
        '
        Me.TextBoxY1.Location = New System.Drawing.Point(106, 51)
        Me.TextBoxY1.Name = "TextBoxY1"
        Me.TextBoxY1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxY1.TabIndex = 1
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(38, 51)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxX1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelCoefficientb)
        Me.GroupBox1.Controls.Add(Me.LabelCoefficienta)
        Me.GroupBox1.Controls.Add(Me.Labelb)
        Me.GroupBox1.Controls.Add(Me.Labela)
        Me.GroupBox1.Controls.Add(Me.LabelEquation)
        Me.GroupBox1.Controls.Add(Me.LabelequationDroite)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(26, 409)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(189, 102)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Courbe d'interpolation linéaire"
        '
        'LabelCoefficientb
        '
        Me.LabelCoefficientb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCoefficientb.Location = New System.Drawing.Point(115, 78)
        Me.LabelCoefficientb.Name = "LabelCoefficientb"
        Me.LabelCoefficientb.Size = New System.Drawing.Size(45, 16)
        Me.LabelCoefficientb.TabIndex = 12
        Me.LabelCoefficientb.Text = " "
        Me.LabelCoefficientb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCoefficienta
        '
        Me.LabelCoefficienta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCoefficienta.Location = New System.Drawing.Point(115, 55)
        Me.LabelCoefficienta.Name = "LabelCoefficienta"
        Me.LabelCoefficienta.Size = New System.Drawing.Size(45, 16)
        Me.LabelCoefficienta.TabIndex = 11
        Me.LabelCoefficienta.Text = " "
        Me.LabelCoefficienta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labelb
        '
        Me.Labelb.AutoSize = True
        Me.Labelb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelb.Location = New System.Drawing.Point(90, 78)
        Me.Labelb.Name = "Labelb"
        Me.Labelb.Size = New System.Drawing.Size(23, 16)
        Me.Labelb.TabIndex = 10
        Me.Labelb.Text = "b="
        Me.Labelb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Labela
        '
        Me.Labela.AutoSize = True
        Me.Labela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labela.Location = New System.Drawing.Point(90, 55)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(23, 16)
        Me.Labela.TabIndex = 9
        Me.Labela.Text = "a="
        Me.Labela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquation
        '
        Me.LabelEquation.AutoSize = True
        Me.LabelEquation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEquation.Location = New System.Drawing.Point(13, 66)
        Me.LabelEquation.Name = "LabelEquation"
        Me.LabelEquation.Size = New System.Drawing.Size(66, 16)
        Me.LabelEquation.TabIndex = 7
        Me.LabelEquation.Text = "y = a x + b"
        Me.LabelEquation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelequationDroite
        '
        Me.LabelequationDroite.AutoSize = True
        Me.LabelequationDroite.Location = New System.Drawing.Point(6, 29)
        Me.LabelequationDroite.Name = "LabelequationDroite"
        Me.LabelequationDroite.Size = New System.Drawing.Size(107, 13)
        Me.LabelequationDroite.TabIndex = 6
        Me.LabelequationDroite.Text = "Équation de la droite:"
        Me.LabelequationDroite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAlerte
        '
        Me.LabelAlerte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelAlerte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelAlerte.Location = New System.Drawing.Point(225, 445)
        Me.LabelAlerte.Name = "LabelAlerte"
        Me.LabelAlerte.Size = New System.Drawing.Size(379, 23)
        Me.LabelAlerte.TabIndex = 84
        Me.LabelAlerte.Text = "Label1"
        Me.LabelAlerte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelAlerte.Visible = False
        '
        'BoutonValider
        '
        Me.BoutonValider.BackgroundImage = My.Resources.Resources.Button
        Me.BoutonValider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoutonValider.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoutonValider.ForeColor = System.Drawing.Color.White
        Me.BoutonValider.Location = New System.Drawing.Point(341, 491)
        Me.BoutonValider.Name = "BoutonValider"
        Me.BoutonValider.Size = New System.Drawing.Size(156, 56)
        Me.BoutonValider.TabIndex = 93
        Me.BoutonValider.Text = "VALIDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BoutonValider.UseMnemonic = False
        Me.BoutonValider.UseVisualStyleBackColor = True
        '
        'FParametreb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(634, 559)
        Me.Controls.Add(Me.BoutonValider)
        Me.Controls.Add(Me.LabelAlerte)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxDonnee)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FParametreb"
        Me.Text = "Détermination du paramètre b"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDonnee.ResumeLayout(False)
        Me.GroupBoxDonnee.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents GroupBoxDonnee As GroupBox
    Friend WithEvents TextBoxY3 As TextBox
    Friend WithEvents TextBoxX3 As TextBox
    Friend WithEvents TextBoxY2 As TextBox
    Friend WithEvents TextBoxX2 As TextBox
    Friend WithEvents TextBoxY1 As TextBox
    Friend WithEvents TextBoxX1 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBoxY10 As TextBox
    Friend WithEvents TextBoxX10 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxY9 As TextBox
    Friend WithEvents TextBoxX9 As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxY8 As TextBox
    Friend WithEvents TextBoxX8 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TextBoxY7 As TextBox
    Friend WithEvents TextBoxX7 As TextBox
    Friend WithEvents TextBoxY6 As TextBox
    Friend WithEvents TextBoxX6 As TextBox
    Friend WithEvents TextBoxY5 As TextBox
    Friend WithEvents TextBoxX5 As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TextBoxY4 As TextBox
    Friend WithEvents TextBoxX4 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelCoefficientb As Label
    Friend WithEvents LabelCoefficienta As Label
    Friend WithEvents Labelb As Label
    Friend WithEvents Labela As Label
    Friend WithEvents LabelEquation As Label
    Friend WithEvents LabelequationDroite As Label
    Friend WithEvents LabelAlerte As Label
    Friend WithEvents BoutonValider As Button
End Class
