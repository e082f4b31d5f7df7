<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accueil
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBoxCalcul As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxCalculCoordonneeZ As System.Windows.Forms.TextBox
    Public WithEvents LabelCalculCoordonneeZ As System.Windows.Forms.Label
    Public WithEvents TextBoxCalculCoordonneeY As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCalculCoordonneeX As System.Windows.Forms.TextBox
    Friend WithEvents LabelCalculCoordonneeY As System.Windows.Forms.Label
    Friend WithEvents LabelCalculCoordonneeX As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCharge As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxPression As System.Windows.Forms.TextBox
    Friend WithEvents LabelPression As System.Windows.Forms.Label
    Public WithEvents TextBoxCoordonneeY As System.Windows.Forms.TextBox
    Public WithEvents TextBoxCoordonneeX As System.Windows.Forms.TextBox
    Friend WithEvents LabelCoordonneeY As System.Windows.Forms.Label
    Friend WithEvents LabelCoordonneeX As System.Windows.Forms.Label
    Public WithEvents TextBoxCharge As System.Windows.Forms.TextBox
    Friend WithEvents LabelPoids As System.Windows.Forms.Label
    Public WithEvents TextBoxRayon As System.Windows.Forms.TextBox
    Friend WithEvents LabelRayon As System.Windows.Forms.Label
    Public WithEvents cmdCalcul As System.Windows.Forms.Button
    Friend WithEvents GroupBoxMateriau As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCouche1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCouche10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche3 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCouche10 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche9 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche8 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche7 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche6 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche5 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche4 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche3 As System.Windows.Forms.Label
    Friend WithEvents LabelCouche2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEpaisseur9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEpaisseur8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMateriau As System.Windows.Forms.Label
    Friend WithEvents LabelPoisson As System.Windows.Forms.Label
    Friend WithEvents LabelModule As System.Windows.Forms.Label
    Friend WithEvents TextBoxModule9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxModule1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPoisson10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPoisson1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInterface1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelInterface As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCouche1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxCouche2 As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accueil))
        Me.GroupBoxCalcul = New System.Windows.Forms.GroupBox()
        Me.TextBoxCalculCoordonneeZ = New System.Windows.Forms.TextBox()
        Me.LabelCalculCoordonneeZ = New System.Windows.Forms.Label()
        Me.TextBoxCalculCoordonneeY = New System.Windows.Forms.TextBox()
        Me.TextBoxCalculCoordonneeX = New System.Windows.Forms.TextBox()
        Me.LabelCalculCoordonneeY = New System.Windows.Forms.Label()
        Me.LabelCalculCoordonneeX = New System.Windows.Forms.Label()
        Me.GroupBoxCharge = New System.Windows.Forms.GroupBox()
        Me.TextBoxPression = New System.Windows.Forms.TextBox()
        Me.LabelPression = New System.Windows.Forms.Label()
        Me.TextBoxCoordonneeY = New System.Windows.Forms.TextBox()
        Me.TextBoxCoordonneeX = New System.Windows.Forms.TextBox()
        Me.LabelCoordonneeY = New System.Windows.Forms.Label()
        Me.LabelCoordonneeX = New System.Windows.Forms.Label()
        Me.TextBoxCharge = New System.Windows.Forms.TextBox()
        Me.LabelPoids = New System.Windows.Forms.Label()
        Me.TextBoxRayon = New System.Windows.Forms.TextBox()
        Me.LabelRayon = New System.Windows.Forms.Label()
        Me.cmdCalcul = New System.Windows.Forms.Button()
        Me.GroupBoxMateriau = New System.Windows.Forms.GroupBox()
        Me.LabelInterface = New System.Windows.Forms.Label()
        Me.TextBoxInterface10 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface2 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface3 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface4 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface5 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface6 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface7 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface8 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface9 = New System.Windows.Forms.TextBox()
        Me.TextBoxInterface1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxPoisson10 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson9 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson8 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson7 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson5 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson4 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson3 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson6 = New System.Windows.Forms.TextBox()
        Me.TextBoxPoisson1 = New System.Windows.Forms.TextBox()
        Me.LabelPoisson = New System.Windows.Forms.Label()
        Me.LabelModule = New System.Windows.Forms.Label()
        Me.TextBoxModule9 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule8 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule7 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule6 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule5 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule4 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule3 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule2 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule10 = New System.Windows.Forms.TextBox()
        Me.TextBoxModule1 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur9 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur10 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur1 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur3 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur4 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur5 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur6 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur7 = New System.Windows.Forms.TextBox()
        Me.TextBoxEpaisseur8 = New System.Windows.Forms.TextBox()
        Me.LabelMateriau = New System.Windows.Forms.Label()
        Me.LabelCouche10 = New System.Windows.Forms.Label()
        Me.LabelCouche9 = New System.Windows.Forms.Label()
        Me.LabelCouche1 = New System.Windows.Forms.Label()
        Me.LabelCouche8 = New System.Windows.Forms.Label()
        Me.LabelCouche7 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche10 = New System.Windows.Forms.ComboBox()
        Me.LabelCouche6 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche9 = New System.Windows.Forms.ComboBox()
        Me.LabelCouche5 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche8 = New System.Windows.Forms.ComboBox()
        Me.LabelCouche4 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche6 = New System.Windows.Forms.ComboBox()
        Me.LabelCouche3 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche5 = New System.Windows.Forms.ComboBox()
        Me.LabelCouche2 = New System.Windows.Forms.Label()
        Me.ComboBoxCouche4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxCouche1 = New System.Windows.Forms.ComboBox()
        Me.GroupBoxCalcul.SuspendLayout()
        Me.GroupBoxCharge.SuspendLayout()
        Me.GroupBoxMateriau.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxCalcul
        '
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeZ)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCalculCoordonneeZ)
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeY)
        Me.GroupBoxCalcul.Controls.Add(Me.TextBoxCalculCoordonneeX)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCalculCoordonneeY)
        Me.GroupBoxCalcul.Controls.Add(Me.LabelCalculCoordonneeX)
        Me.GroupBoxCalcul.Location = New System.Drawing.Point(29, 521)
        Me.GroupBoxCalcul.Name = "GroupBoxCalcul"
        Me.GroupBoxCalcul.Size = New System.Drawing.Size(316, 71)
        Me.GroupBoxCalcul.TabIndex = 69
        Me.GroupBoxCalcul.TabStop = False
        Me.GroupBoxCalcul.Text = "Point de calcul de la réponse de la chaussée"
        '
        'TextBoxCalculCoordonneeZ
        '
        Me.TextBoxCalculCoordonneeZ.AcceptsReturn = True
        Me.TextBoxCalculCoordonneeZ.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxCalculCoordonneeZ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxCalculCoordonneeZ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCalculCoordonneeZ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxCalculCoordonneeZ.Location = New System.Drawing.Point(140, 45)
        Me.TextBoxCalculCoordonneeZ.MaxLength = 0
        Me.TextBoxCalculCoordonneeZ.Name = "TextBoxCalculCoordonneeZ"
        Me.TextBoxCalculCoordonneeZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxCalculCoordonneeZ.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxCalculCoordonneeZ.TabIndex = 44
        Me.TextBoxCalculCoordonneeZ.Text = "Z"
        Me.TextBoxCalculCoordonneeZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCalculCoordonneeZ
        '
        Me.LabelCalculCoordonneeZ.BackColor = System.Drawing.SystemColors.Control
        Me.LabelCalculCoordonneeZ.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelCalculCoordonneeZ.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCalculCoordonneeZ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelCalculCoordonneeZ.Location = New System.Drawing.Point(140, 12)
        Me.LabelCalculCoordonneeZ.Name = "LabelCalculCoordonneeZ"
        Me.LabelCalculCoordonneeZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelCalculCoordonneeZ.Size = New System.Drawing.Size(72, 32)
        Me.LabelCalculCoordonneeZ.TabIndex = 45
        Me.LabelCalculCoordonneeZ.Text = "Coordonnée " & vbCrLf & "Z en mm"
        Me.LabelCalculCoordonneeZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCalculCoordonneeY
        '
        Me.TextBoxCalculCoordonneeY.Location = New System.Drawing.Point(75, 47)
        Me.TextBoxCalculCoordonneeY.Name = "TextBoxCalculCoordonneeY"
        Me.TextBoxCalculCoordonneeY.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCalculCoordonneeY.TabIndex = 11
        Me.TextBoxCalculCoordonneeY.Text = "Y"
        Me.TextBoxCalculCoordonneeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCalculCoordonneeX
        '
        Me.TextBoxCalculCoordonneeX.Location = New System.Drawing.Point(11, 47)
        Me.TextBoxCalculCoordonneeX.Name = "TextBoxCalculCoordonneeX"
        Me.TextBoxCalculCoordonneeX.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCalculCoordonneeX.TabIndex = 10
        Me.TextBoxCalculCoordonneeX.Text = "X"
        Me.TextBoxCalculCoordonneeX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCalculCoordonneeY
        '
        Me.LabelCalculCoordonneeY.AutoSize = True
        Me.LabelCalculCoordonneeY.Location = New System.Drawing.Point(71, 16)
        Me.LabelCalculCoordonneeY.Name = "LabelCalculCoordonneeY"
        Me.LabelCalculCoordonneeY.Size = New System.Drawing.Size(65, 26)
        Me.LabelCalculCoordonneeY.TabIndex = 9
        Me.LabelCalculCoordonneeY.Text = "Coordonnée" & vbCrLf & "Y en mm"
        Me.LabelCalculCoordonneeY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCalculCoordonneeX
        '
        Me.LabelCalculCoordonneeX.AutoSize = True
        Me.LabelCalculCoordonneeX.Location = New System.Drawing.Point(6, 16)
        Me.LabelCalculCoordonneeX.Name = "LabelCalculCoordonneeX"
        Me.LabelCalculCoordonneeX.Size = New System.Drawing.Size(65, 26)
        Me.LabelCalculCoordonneeX.TabIndex = 8
        Me.LabelCalculCoordonneeX.Text = "Coordonnée" & vbCrLf & "X en mm"
        Me.LabelCalculCoordonneeX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxCharge
        '
        Me.GroupBoxCharge.Controls.Add(Me.TextBoxPression)
        Me.GroupBoxCharge.Controls.Add(Me.LabelPression)
        Me.GroupBoxCharge.Controls.Add(Me.TextBoxCoordonneeY)
        Me.GroupBoxCharge.Controls.Add(Me.TextBoxCoordonneeX)
        Me.GroupBoxCharge.Controls.Add(Me.LabelCoordonneeY)
        Me.GroupBoxCharge.Controls.Add(Me.LabelCoordonneeX)
        Me.GroupBoxCharge.Controls.Add(Me.TextBoxCharge)
        Me.GroupBoxCharge.Controls.Add(Me.LabelPoids)
        Me.GroupBoxCharge.Controls.Add(Me.TextBoxRayon)
        Me.GroupBoxCharge.Controls.Add(Me.LabelRayon)
        Me.GroupBoxCharge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxCharge.Location = New System.Drawing.Point(25, 425)
        Me.GroupBoxCharge.Name = "GroupBoxCharge"
        Me.GroupBoxCharge.Size = New System.Drawing.Size(320, 81)
        Me.GroupBoxCharge.TabIndex = 68
        Me.GroupBoxCharge.TabStop = False
        Me.GroupBoxCharge.Text = "Paramètre de charge"
        '
        'TextBoxPression
        '
        Me.TextBoxPression.Location = New System.Drawing.Point(121, 47)
        Me.TextBoxPression.Name = "TextBoxPression"
        Me.TextBoxPression.Size = New System.Drawing.Size(46, 20)
        Me.TextBoxPression.TabIndex = 9
        Me.TextBoxPression.Text = "Pr"
        Me.TextBoxPression.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPression
        '
        Me.LabelPression.AutoSize = True
        Me.LabelPression.Location = New System.Drawing.Point(122, 16)
        Me.LabelPression.Name = "LabelPression"
        Me.LabelPression.Size = New System.Drawing.Size(52, 28)
        Me.LabelPression.TabIndex = 8
        Me.LabelPression.Text = "Pression " & vbCrLf & "kPa"
        Me.LabelPression.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCoordonneeY
        '
        Me.TextBoxCoordonneeY.Location = New System.Drawing.Point(253, 47)
        Me.TextBoxCoordonneeY.Name = "TextBoxCoordonneeY"
        Me.TextBoxCoordonneeY.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCoordonneeY.TabIndex = 7
        Me.TextBoxCoordonneeY.Text = "Y"
        Me.TextBoxCoordonneeY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxCoordonneeX
        '
        Me.TextBoxCoordonneeX.Location = New System.Drawing.Point(183, 47)
        Me.TextBoxCoordonneeX.Name = "TextBoxCoordonneeX"
        Me.TextBoxCoordonneeX.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxCoordonneeX.TabIndex = 6
        Me.TextBoxCoordonneeX.Text = "X"
        Me.TextBoxCoordonneeX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelCoordonneeY
        '
        Me.LabelCoordonneeY.AutoSize = True
        Me.LabelCoordonneeY.Location = New System.Drawing.Point(250, 16)
        Me.LabelCoordonneeY.Name = "LabelCoordonneeY"
        Me.LabelCoordonneeY.Size = New System.Drawing.Size(66, 28)
        Me.LabelCoordonneeY.TabIndex = 5
        Me.LabelCoordonneeY.Text = "Coordonnée" & vbCrLf & "Y en mm"
        Me.LabelCoordonneeY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCoordonneeX
        '
        Me.LabelCoordonneeX.AutoSize = True
        Me.LabelCoordonneeX.Location = New System.Drawing.Point(178, 16)
        Me.LabelCoordonneeX.Name = "LabelCoordonneeX"
        Me.LabelCoordonneeX.Size = New System.Drawing.Size(66, 28)
        Me.LabelCoordonneeX.TabIndex = 4
        Me.LabelCoordonneeX.Text = "Coordonnée" & vbCrLf & "X en mm"
        Me.LabelCoordonneeX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxCharge
        '
        Me.TextBoxCharge.Location = New System.Drawing.Point(64, 47)
        Me.TextBoxCharge.Name = "TextBoxCharge"
        Me.TextBoxCharge.Size = New System.Drawing.Size(46, 20)
        Me.TextBoxCharge.TabIndex = 3
        Me.TextBoxCharge.Text = "kN"
        Me.TextBoxCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPoids
        '
        Me.LabelPoids.AutoSize = True
        Me.LabelPoids.Location = New System.Drawing.Point(65, 16)
        Me.LabelPoids.Name = "LabelPoids"
        Me.LabelPoids.Size = New System.Drawing.Size(45, 28)
        Me.LabelPoids.TabIndex = 2
        Me.LabelPoids.Text = "Charge " & vbCrLf & "kN"
        Me.LabelPoids.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxRayon
        '
        Me.TextBoxRayon.Location = New System.Drawing.Point(9, 47)
        Me.TextBoxRayon.Name = "TextBoxRayon"
        Me.TextBoxRayon.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxRayon.TabIndex = 1
        Me.TextBoxRayon.Text = "a"
        Me.TextBoxRayon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRayon
        '
        Me.LabelRayon.AutoSize = True
        Me.LabelRayon.Location = New System.Drawing.Point(6, 16)
        Me.LabelRayon.Name = "LabelRayon"
        Me.LabelRayon.Size = New System.Drawing.Size(38, 28)
        Me.LabelRayon.TabIndex = 0
        Me.LabelRayon.Text = "Rayon" & vbCrLf & "mm"
        Me.LabelRayon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCalcul
        '
        Me.cmdCalcul.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCalcul.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcul.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcul.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcul.Location = New System.Drawing.Point(879, 537)
        Me.cmdCalcul.Name = "cmdCalcul"
        Me.cmdCalcul.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcul.Size = New System.Drawing.Size(108, 36)
        Me.cmdCalcul.TabIndex = 66
        Me.cmdCalcul.Text = "Calculer"
        Me.cmdCalcul.UseVisualStyleBackColor = False
        '
        'GroupBoxMateriau
        '
        Me.GroupBoxMateriau.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxMateriau.Controls.Add(Me.LabelInterface)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface10)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface2)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface3)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface4)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface5)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface6)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface7)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface8)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface9)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxInterface1)
        Me.GroupBoxMateriau.Controls.Add(Me.Label3)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson10)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson9)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson8)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson7)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson5)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson4)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson3)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson2)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson6)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxPoisson1)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelPoisson)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelModule)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule9)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule8)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule7)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule6)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule5)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule4)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule3)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule2)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule10)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxModule1)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur9)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur10)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur2)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur1)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur3)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur4)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur5)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur6)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur7)
        Me.GroupBoxMateriau.Controls.Add(Me.TextBoxEpaisseur8)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelMateriau)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche10)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche9)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche1)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche8)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche7)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche10)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche6)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche9)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche5)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche8)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche4)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche7)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche6)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche3)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche5)
        Me.GroupBoxMateriau.Controls.Add(Me.LabelCouche2)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche4)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche3)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche2)
        Me.GroupBoxMateriau.Controls.Add(Me.ComboBoxCouche1)
        Me.GroupBoxMateriau.Location = New System.Drawing.Point(25, 12)
        Me.GroupBoxMateriau.Name = "GroupBoxMateriau"
        Me.GroupBoxMateriau.Size = New System.Drawing.Size(503, 330)
        Me.GroupBoxMateriau.TabIndex = 80
        Me.GroupBoxMateriau.TabStop = False
        Me.GroupBoxMateriau.Text = "Structure de chaussée"
        '
        'LabelInterface
        '
        Me.LabelInterface.AutoSize = True
        Me.LabelInterface.Location = New System.Drawing.Point(406, 23)
        Me.LabelInterface.Name = "LabelInterface"
        Me.LabelInterface.Size = New System.Drawing.Size(49, 13)
        Me.LabelInterface.TabIndex = 124
        Me.LabelInterface.Text = "Interface"
        '
        'TextBoxInterface10
        '
        Me.TextBoxInterface10.Location = New System.Drawing.Point(416, 291)
        Me.TextBoxInterface10.Name = "TextBoxInterface10"
        Me.TextBoxInterface10.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface10.TabIndex = 115
        '
        'TextBoxInterface2
        '
        Me.TextBoxInterface2.Location = New System.Drawing.Point(416, 75)
        Me.TextBoxInterface2.Name = "TextBoxInterface2"
        Me.TextBoxInterface2.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface2.TabIndex = 116
        '
        'TextBoxInterface3
        '
        Me.TextBoxInterface3.Location = New System.Drawing.Point(416, 102)
        Me.TextBoxInterface3.Name = "TextBoxInterface3"
        Me.TextBoxInterface3.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface3.TabIndex = 117
        '
        'TextBoxInterface4
        '
        Me.TextBoxInterface4.Location = New System.Drawing.Point(416, 129)
        Me.TextBoxInterface4.Name = "TextBoxInterface4"
        Me.TextBoxInterface4.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface4.TabIndex = 118
        '
        'TextBoxInterface5
        '
        Me.TextBoxInterface5.Location = New System.Drawing.Point(416, 156)
        Me.TextBoxInterface5.Name = "TextBoxInterface5"
        Me.TextBoxInterface5.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface5.TabIndex = 119
        '
        'TextBoxInterface6
        '
        Me.TextBoxInterface6.Location = New System.Drawing.Point(416, 183)
        Me.TextBoxInterface6.Name = "TextBoxInterface6"
        Me.TextBoxInterface6.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface6.TabIndex = 120
        '
        'TextBoxInterface7
        '
        Me.TextBoxInterface7.Location = New System.Drawing.Point(416, 210)
        Me.TextBoxInterface7.Name = "TextBoxInterface7"
        Me.TextBoxInterface7.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface7.TabIndex = 121
        '
        'TextBoxInterface8
        '
        Me.TextBoxInterface8.Location = New System.Drawing.Point(416, 237)
        Me.TextBoxInterface8.Name = "TextBoxInterface8"
        Me.TextBoxInterface8.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface8.TabIndex = 122
        '
        'TextBoxInterface9
        '
        Me.TextBoxInterface9.Location = New System.Drawing.Point(416, 264)
        Me.TextBoxInterface9.Name = "TextBoxInterface9"
        Me.TextBoxInterface9.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface9.TabIndex = 123
        '
        'TextBoxInterface1
        '
        Me.TextBoxInterface1.Location = New System.Drawing.Point(416, 48)
        Me.TextBoxInterface1.Name = "TextBoxInterface1"
        Me.TextBoxInterface1.Size = New System.Drawing.Size(28, 20)
        Me.TextBoxInterface1.TabIndex = 114
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(191, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 26)
        Me.Label3.TabIndex = 113
        Me.Label3.Text = "Epaisseur" & vbCrLf & "(mm)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxPoisson10
        '
        Me.TextBoxPoisson10.Location = New System.Drawing.Point(351, 291)
        Me.TextBoxPoisson10.Name = "TextBoxPoisson10"
        Me.TextBoxPoisson10.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson10.TabIndex = 112
        Me.TextBoxPoisson10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson9
        '
        Me.TextBoxPoisson9.Location = New System.Drawing.Point(351, 264)
        Me.TextBoxPoisson9.Name = "TextBoxPoisson9"
        Me.TextBoxPoisson9.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson9.TabIndex = 111
        Me.TextBoxPoisson9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson8
        '
        Me.TextBoxPoisson8.Location = New System.Drawing.Point(351, 237)
        Me.TextBoxPoisson8.Name = "TextBoxPoisson8"
        Me.TextBoxPoisson8.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson8.TabIndex = 110
        Me.TextBoxPoisson8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson7
        '
        Me.TextBoxPoisson7.Location = New System.Drawing.Point(351, 210)
        Me.TextBoxPoisson7.Name = "TextBoxPoisson7"
        Me.TextBoxPoisson7.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson7.TabIndex = 109
        Me.TextBoxPoisson7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson5
        '
        Me.TextBoxPoisson5.Location = New System.Drawing.Point(351, 156)
        Me.TextBoxPoisson5.Name = "TextBoxPoisson5"
        Me.TextBoxPoisson5.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson5.TabIndex = 108
        Me.TextBoxPoisson5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson4
        '
        Me.TextBoxPoisson4.Location = New System.Drawing.Point(351, 129)
        Me.TextBoxPoisson4.Name = "TextBoxPoisson4"
        Me.TextBoxPoisson4.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson4.TabIndex = 107
        Me.TextBoxPoisson4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson3
        '
        Me.TextBoxPoisson3.Location = New System.Drawing.Point(351, 102)
        Me.TextBoxPoisson3.Name = "TextBoxPoisson3"
        Me.TextBoxPoisson3.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson3.TabIndex = 106
        Me.TextBoxPoisson3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson2
        '
        Me.TextBoxPoisson2.Location = New System.Drawing.Point(351, 75)
        Me.TextBoxPoisson2.Name = "TextBoxPoisson2"
        Me.TextBoxPoisson2.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson2.TabIndex = 105
        Me.TextBoxPoisson2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson6
        '
        Me.TextBoxPoisson6.Location = New System.Drawing.Point(351, 183)
        Me.TextBoxPoisson6.Name = "TextBoxPoisson6"
        Me.TextBoxPoisson6.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson6.TabIndex = 104
        Me.TextBoxPoisson6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxPoisson1
        '
        Me.TextBoxPoisson1.Location = New System.Drawing.Point(351, 48)
        Me.TextBoxPoisson1.Name = "TextBoxPoisson1"
        Me.TextBoxPoisson1.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxPoisson1.TabIndex = 103
        Me.TextBoxPoisson1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelPoisson
        '
        Me.LabelPoisson.AutoSize = True
        Me.LabelPoisson.Location = New System.Drawing.Point(340, 16)
        Me.LabelPoisson.Name = "LabelPoisson"
        Me.LabelPoisson.Size = New System.Drawing.Size(60, 26)
        Me.LabelPoisson.TabIndex = 102
        Me.LabelPoisson.Text = "Coefficient " & vbCrLf & "de poisson"
        Me.LabelPoisson.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelModule
        '
        Me.LabelModule.AutoSize = True
        Me.LabelModule.Location = New System.Drawing.Point(253, 16)
        Me.LabelModule.Name = "LabelModule"
        Me.LabelModule.Size = New System.Drawing.Size(84, 26)
        Me.LabelModule.TabIndex = 101
        Me.LabelModule.Text = "Module d'Young" & vbCrLf & "(MPa)"
        Me.LabelModule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBoxModule9
        '
        Me.TextBoxModule9.Location = New System.Drawing.Point(256, 265)
        Me.TextBoxModule9.Name = "TextBoxModule9"
        Me.TextBoxModule9.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule9.TabIndex = 100
        '
        'TextBoxModule8
        '
        Me.TextBoxModule8.Location = New System.Drawing.Point(256, 238)
        Me.TextBoxModule8.Name = "TextBoxModule8"
        Me.TextBoxModule8.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule8.TabIndex = 99
        '
        'TextBoxModule7
        '
        Me.TextBoxModule7.Location = New System.Drawing.Point(256, 211)
        Me.TextBoxModule7.Name = "TextBoxModule7"
        Me.TextBoxModule7.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule7.TabIndex = 98
        '
        'TextBoxModule6
        '
        Me.TextBoxModule6.Location = New System.Drawing.Point(256, 184)
        Me.TextBoxModule6.Name = "TextBoxModule6"
        Me.TextBoxModule6.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule6.TabIndex = 97
        '
        'TextBoxModule5
        '
        Me.TextBoxModule5.Location = New System.Drawing.Point(256, 157)
        Me.TextBoxModule5.Name = "TextBoxModule5"
        Me.TextBoxModule5.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule5.TabIndex = 96
        '
        'TextBoxModule4
        '
        Me.TextBoxModule4.Location = New System.Drawing.Point(256, 130)
        Me.TextBoxModule4.Name = "TextBoxModule4"
        Me.TextBoxModule4.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule4.TabIndex = 95
        '
        'TextBoxModule3
        '
        Me.TextBoxModule3.Location = New System.Drawing.Point(256, 103)
        Me.TextBoxModule3.Name = "TextBoxModule3"
        Me.TextBoxModule3.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule3.TabIndex = 94
        '
        'TextBoxModule2
        '
        Me.TextBoxModule2.Location = New System.Drawing.Point(256, 76)
        Me.TextBoxModule2.Name = "TextBoxModule2"
        Me.TextBoxModule2.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule2.TabIndex = 93
        '
        'TextBoxModule10
        '
        Me.TextBoxModule10.Location = New System.Drawing.Point(256, 292)
        Me.TextBoxModule10.Name = "TextBoxModule10"
        Me.TextBoxModule10.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule10.TabIndex = 92
        '
        'TextBoxModule1
        '
        Me.TextBoxModule1.Location = New System.Drawing.Point(256, 49)
        Me.TextBoxModule1.Name = "TextBoxModule1"
        Me.TextBoxModule1.Size = New System.Drawing.Size(79, 20)
        Me.TextBoxModule1.TabIndex = 91
        '
        'TextBoxEpaisseur9
        '
        Me.TextBoxEpaisseur9.Location = New System.Drawing.Point(189, 264)
        Me.TextBoxEpaisseur9.Name = "TextBoxEpaisseur9"
        Me.TextBoxEpaisseur9.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur9.TabIndex = 90
        '
        'TextBoxEpaisseur10
        '
        Me.TextBoxEpaisseur10.Location = New System.Drawing.Point(189, 291)
        Me.TextBoxEpaisseur10.Name = "TextBoxEpaisseur10"
        Me.TextBoxEpaisseur10.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur10.TabIndex = 82
        '
        'TextBoxEpaisseur2
        '
        Me.TextBoxEpaisseur2.Location = New System.Drawing.Point(189, 75)
        Me.TextBoxEpaisseur2.Name = "TextBoxEpaisseur2"
        Me.TextBoxEpaisseur2.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur2.TabIndex = 83
        '
        'TextBoxEpaisseur1
        '
        Me.TextBoxEpaisseur1.Location = New System.Drawing.Point(189, 48)
        Me.TextBoxEpaisseur1.Name = "TextBoxEpaisseur1"
        Me.TextBoxEpaisseur1.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur1.TabIndex = 81
        '
        'TextBoxEpaisseur3
        '
        Me.TextBoxEpaisseur3.Location = New System.Drawing.Point(189, 102)
        Me.TextBoxEpaisseur3.Name = "TextBoxEpaisseur3"
        Me.TextBoxEpaisseur3.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur3.TabIndex = 84
        '
        'TextBoxEpaisseur4
        '
        Me.TextBoxEpaisseur4.Location = New System.Drawing.Point(189, 129)
        Me.TextBoxEpaisseur4.Name = "TextBoxEpaisseur4"
        Me.TextBoxEpaisseur4.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur4.TabIndex = 85
        '
        'TextBoxEpaisseur5
        '
        Me.TextBoxEpaisseur5.Location = New System.Drawing.Point(189, 156)
        Me.TextBoxEpaisseur5.Name = "TextBoxEpaisseur5"
        Me.TextBoxEpaisseur5.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur5.TabIndex = 86
        '
        'TextBoxEpaisseur6
        '
        Me.TextBoxEpaisseur6.Location = New System.Drawing.Point(189, 183)
        Me.TextBoxEpaisseur6.Name = "TextBoxEpaisseur6"
        Me.TextBoxEpaisseur6.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur6.TabIndex = 87
        '
        'TextBoxEpaisseur7
        '
        Me.TextBoxEpaisseur7.Location = New System.Drawing.Point(189, 210)
        Me.TextBoxEpaisseur7.Name = "TextBoxEpaisseur7"
        Me.TextBoxEpaisseur7.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur7.TabIndex = 88
        '
        'TextBoxEpaisseur8
        '
        Me.TextBoxEpaisseur8.Location = New System.Drawing.Point(189, 237)
        Me.TextBoxEpaisseur8.Name = "TextBoxEpaisseur8"
        Me.TextBoxEpaisseur8.Size = New System.Drawing.Size(55, 20)
        Me.TextBoxEpaisseur8.TabIndex = 89
        '
        'LabelMateriau
        '
        Me.LabelMateriau.AutoSize = True
        Me.LabelMateriau.Location = New System.Drawing.Point(70, 23)
        Me.LabelMateriau.Name = "LabelMateriau"
        Me.LabelMateriau.Size = New System.Drawing.Size(48, 13)
        Me.LabelMateriau.TabIndex = 89
        Me.LabelMateriau.Text = "Matériau"
        '
        'LabelCouche10
        '
        Me.LabelCouche10.AutoSize = True
        Me.LabelCouche10.Location = New System.Drawing.Point(2, 300)
        Me.LabelCouche10.Name = "LabelCouche10"
        Me.LabelCouche10.Size = New System.Drawing.Size(19, 13)
        Me.LabelCouche10.TabIndex = 82
        Me.LabelCouche10.Text = "10"
        '
        'LabelCouche9
        '
        Me.LabelCouche9.AutoSize = True
        Me.LabelCouche9.Location = New System.Drawing.Point(8, 271)
        Me.LabelCouche9.Name = "LabelCouche9"
        Me.LabelCouche9.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche9.TabIndex = 88
        Me.LabelCouche9.Text = "9"
        '
        'LabelCouche1
        '
        Me.LabelCouche1.AutoSize = True
        Me.LabelCouche1.Location = New System.Drawing.Point(8, 54)
        Me.LabelCouche1.Name = "LabelCouche1"
        Me.LabelCouche1.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche1.TabIndex = 11
        Me.LabelCouche1.Text = "1"
        '
        'LabelCouche8
        '
        Me.LabelCouche8.AutoSize = True
        Me.LabelCouche8.Location = New System.Drawing.Point(8, 243)
        Me.LabelCouche8.Name = "LabelCouche8"
        Me.LabelCouche8.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche8.TabIndex = 87
        Me.LabelCouche8.Text = "8"
        '
        'LabelCouche7
        '
        Me.LabelCouche7.AutoSize = True
        Me.LabelCouche7.Location = New System.Drawing.Point(8, 215)
        Me.LabelCouche7.Name = "LabelCouche7"
        Me.LabelCouche7.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche7.TabIndex = 86
        Me.LabelCouche7.Text = "7"
        '
        'ComboBoxCouche10
        '
        Me.ComboBoxCouche10.FormattingEnabled = True
        Me.ComboBoxCouche10.Location = New System.Drawing.Point(27, 291)
        Me.ComboBoxCouche10.Name = "ComboBoxCouche10"
        Me.ComboBoxCouche10.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche10.TabIndex = 9
        '
        'LabelCouche6
        '
        Me.LabelCouche6.AutoSize = True
        Me.LabelCouche6.Location = New System.Drawing.Point(8, 188)
        Me.LabelCouche6.Name = "LabelCouche6"
        Me.LabelCouche6.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche6.TabIndex = 85
        Me.LabelCouche6.Text = "6"
        '
        'ComboBoxCouche9
        '
        Me.ComboBoxCouche9.FormattingEnabled = True
        Me.ComboBoxCouche9.Location = New System.Drawing.Point(27, 264)
        Me.ComboBoxCouche9.Name = "ComboBoxCouche9"
        Me.ComboBoxCouche9.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche9.TabIndex = 8
        '
        'LabelCouche5
        '
        Me.LabelCouche5.AutoSize = True
        Me.LabelCouche5.Location = New System.Drawing.Point(8, 162)
        Me.LabelCouche5.Name = "LabelCouche5"
        Me.LabelCouche5.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche5.TabIndex = 84
        Me.LabelCouche5.Text = "5"
        '
        'ComboBoxCouche8
        '
        Me.ComboBoxCouche8.FormattingEnabled = True
        Me.ComboBoxCouche8.Location = New System.Drawing.Point(27, 237)
        Me.ComboBoxCouche8.Name = "ComboBoxCouche8"
        Me.ComboBoxCouche8.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche8.TabIndex = 7
        '
        'LabelCouche4
        '
        Me.LabelCouche4.AutoSize = True
        Me.LabelCouche4.Location = New System.Drawing.Point(8, 135)
        Me.LabelCouche4.Name = "LabelCouche4"
        Me.LabelCouche4.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche4.TabIndex = 83
        Me.LabelCouche4.Text = "4"
        '
        'ComboBoxCouche7
        '
        Me.ComboBoxCouche7.FormattingEnabled = True
        Me.ComboBoxCouche7.Location = New System.Drawing.Point(27, 210)
        Me.ComboBoxCouche7.Name = "ComboBoxCouche7"
        Me.ComboBoxCouche7.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche7.TabIndex = 6
        '
        'ComboBoxCouche6
        '
        Me.ComboBoxCouche6.FormattingEnabled = True
        Me.ComboBoxCouche6.Location = New System.Drawing.Point(27, 183)
        Me.ComboBoxCouche6.Name = "ComboBoxCouche6"
        Me.ComboBoxCouche6.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche6.TabIndex = 5
        '
        'LabelCouche3
        '
        Me.LabelCouche3.AutoSize = True
        Me.LabelCouche3.Location = New System.Drawing.Point(8, 110)
        Me.LabelCouche3.Name = "LabelCouche3"
        Me.LabelCouche3.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche3.TabIndex = 81
        Me.LabelCouche3.Text = "3"
        '
        'ComboBoxCouche5
        '
        Me.ComboBoxCouche5.FormattingEnabled = True
        Me.ComboBoxCouche5.Location = New System.Drawing.Point(27, 156)
        Me.ComboBoxCouche5.Name = "ComboBoxCouche5"
        Me.ComboBoxCouche5.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche5.TabIndex = 4
        '
        'LabelCouche2
        '
        Me.LabelCouche2.AutoSize = True
        Me.LabelCouche2.Location = New System.Drawing.Point(8, 81)
        Me.LabelCouche2.Name = "LabelCouche2"
        Me.LabelCouche2.Size = New System.Drawing.Size(13, 13)
        Me.LabelCouche2.TabIndex = 12
        Me.LabelCouche2.Text = "2"
        '
        'ComboBoxCouche4
        '
        Me.ComboBoxCouche4.FormattingEnabled = True
        Me.ComboBoxCouche4.Location = New System.Drawing.Point(27, 129)
        Me.ComboBoxCouche4.Name = "ComboBoxCouche4"
        Me.ComboBoxCouche4.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche4.TabIndex = 3
        '
        'ComboBoxCouche3
        '
        Me.ComboBoxCouche3.FormattingEnabled = True
        Me.ComboBoxCouche3.Location = New System.Drawing.Point(27, 102)
        Me.ComboBoxCouche3.Name = "ComboBoxCouche3"
        Me.ComboBoxCouche3.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche3.TabIndex = 2
        '
        'ComboBoxCouche2
        '
        Me.ComboBoxCouche2.FormattingEnabled = True
        Me.ComboBoxCouche2.Location = New System.Drawing.Point(27, 75)
        Me.ComboBoxCouche2.Name = "ComboBoxCouche2"
        Me.ComboBoxCouche2.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche2.TabIndex = 1
        '
        'ComboBoxCouche1
        '
        Me.ComboBoxCouche1.FormattingEnabled = True
        Me.ComboBoxCouche1.Location = New System.Drawing.Point(27, 50)
        Me.ComboBoxCouche1.Name = "ComboBoxCouche1"
        Me.ComboBoxCouche1.Size = New System.Drawing.Size(156, 21)
        Me.ComboBoxCouche1.TabIndex = 1
        '
        'Accueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(992, 604)
        Me.Controls.Add(Me.GroupBoxMateriau)
        Me.Controls.Add(Me.GroupBoxCalcul)
        Me.Controls.Add(Me.GroupBoxCharge)
        Me.Controls.Add(Me.cmdCalcul)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Accueil"
        Me.Text = "Logiciel de conception de chaussée"
        Me.GroupBoxCalcul.ResumeLayout(False)
        Me.GroupBoxCalcul.PerformLayout()
        Me.GroupBoxCharge.ResumeLayout(False)
        Me.GroupBoxCharge.PerformLayout()
        Me.GroupBoxMateriau.ResumeLayout(False)
        Me.GroupBoxMateriau.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
