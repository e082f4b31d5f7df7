Partial Class FGel
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.NumericUpDownSS9.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS9.Name = "NumericUpDownSS9"
        Me.NumericUpDownSS9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS9.TabIndex = 36
        Me.NumericUpDownSS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSS2
        Me.NumericUpDownSS2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS2.Location = New System.Drawing.Point(199, 75)
        Me.NumericUpDownSS2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS2.Name = "NumericUpDownSS2"
        Me.NumericUpDownSS2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS2.TabIndex = 8
        Me.NumericUpDownSS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSS10
        Me.NumericUpDownSS10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS10.Location = New System.Drawing.Point(199, 291)
        Me.NumericUpDownSS10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS10.Name = "NumericUpDownSS10"
        Me.NumericUpDownSS10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS10.TabIndex = 40
        Me.NumericUpDownSS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSS1
        Me.NumericUpDownSS1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSS1.Location = New System.Drawing.Point(199, 48)
        Me.NumericUpDownSS1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownSS1.Name = "NumericUpDownSS1"
        Me.NumericUpDownSS1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSS1.TabIndex = 4
        Me.NumericUpDownSS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau3
        Me.NumericUpDownTeneurEau3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau3.Location = New System.Drawing.Point(134, 102)
        Me.NumericUpDownTeneurEau3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau3.Name = "NumericUpDownTeneurEau3"
        Me.NumericUpDownTeneurEau3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau3.TabIndex = 11
        Me.NumericUpDownTeneurEau3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau4
        Me.NumericUpDownTeneurEau4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau4.Location = New System.Drawing.Point(134, 129)
        Me.NumericUpDownTeneurEau4.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau4.Name = "NumericUpDownTeneurEau4"
        Me.NumericUpDownTeneurEau4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau4.TabIndex = 15
        Me.NumericUpDownTeneurEau4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau5
        Me.NumericUpDownTeneurEau5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau5.Location = New System.Drawing.Point(134, 156)
        Me.NumericUpDownTeneurEau5.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau5.Name = "NumericUpDownTeneurEau5"
        Me.NumericUpDownTeneurEau5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau5.TabIndex = 19
        Me.NumericUpDownTeneurEau5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau6
        Me.NumericUpDownTeneurEau6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau6.Location = New System.Drawing.Point(134, 183)
        Me.NumericUpDownTeneurEau6.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau6.Name = "NumericUpDownTeneurEau6"
        Me.NumericUpDownTeneurEau6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau6.TabIndex = 23
        Me.NumericUpDownTeneurEau6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau7
        Me.NumericUpDownTeneurEau7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau7.Location = New System.Drawing.Point(134, 210)
        Me.NumericUpDownTeneurEau7.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau7.Name = "NumericUpDownTeneurEau7"
        Me.NumericUpDownTeneurEau7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau7.TabIndex = 27
        Me.NumericUpDownTeneurEau7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau8
        Me.NumericUpDownTeneurEau8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau8.Location = New System.Drawing.Point(134, 237)
        Me.NumericUpDownTeneurEau8.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau8.Name = "NumericUpDownTeneurEau8"
        Me.NumericUpDownTeneurEau8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau8.TabIndex = 31
        Me.NumericUpDownTeneurEau8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau9
        Me.NumericUpDownTeneurEau9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau9.Location = New System.Drawing.Point(134, 264)
        Me.NumericUpDownTeneurEau9.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau9.Name = "NumericUpDownTeneurEau9"
        Me.NumericUpDownTeneurEau9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau9.TabIndex = 35
        Me.NumericUpDownTeneurEau9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau10
        Me.NumericUpDownTeneurEau10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau10.Location = New System.Drawing.Point(134, 291)
        Me.NumericUpDownTeneurEau10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau10.Name = "NumericUpDownTeneurEau10"
        Me.NumericUpDownTeneurEau10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau10.TabIndex = 39
        Me.NumericUpDownTeneurEau10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau2
        Me.NumericUpDownTeneurEau2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau2.Location = New System.Drawing.Point(134, 75)
        Me.NumericUpDownTeneurEau2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau2.Name = "NumericUpDownTeneurEau2"
        Me.NumericUpDownTeneurEau2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau2.TabIndex = 7
        Me.NumericUpDownTeneurEau2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownTeneurEau1
        Me.NumericUpDownTeneurEau1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownTeneurEau1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownTeneurEau1.Location = New System.Drawing.Point(134, 48)
        Me.NumericUpDownTeneurEau1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownTeneurEau1.Name = "NumericUpDownTeneurEau1"
        Me.NumericUpDownTeneurEau1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownTeneurEau1.TabIndex = 3
        Me.NumericUpDownTeneurEau1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS3
        Me.NumericUpDownVolumiqueS3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS3.Location = New System.Drawing.Point(69, 102)
        Me.NumericUpDownVolumiqueS3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS3.Name = "NumericUpDownVolumiqueS3"
        Me.NumericUpDownVolumiqueS3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS3.TabIndex = 10
        Me.NumericUpDownVolumiqueS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS4
        Me.NumericUpDownVolumiqueS4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS4.Location = New System.Drawing.Point(69, 129)
        Me.NumericUpDownVolumiqueS4.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS4.Name = "NumericUpDownVolumiqueS4"
        Me.NumericUpDownVolumiqueS4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS4.TabIndex = 14
        Me.NumericUpDownVolumiqueS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS5
        Me.NumericUpDownVolumiqueS5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS5.Location = New System.Drawing.Point(69, 156)
        Me.NumericUpDownVolumiqueS5.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS5.Name = "NumericUpDownVolumiqueS5"
        Me.NumericUpDownVolumiqueS5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS5.TabIndex = 18
        Me.NumericUpDownVolumiqueS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS6
        Me.NumericUpDownVolumiqueS6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS6.Location = New System.Drawing.Point(69, 183)
        Me.NumericUpDownVolumiqueS6.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS6.Name = "NumericUpDownVolumiqueS6"
        Me.NumericUpDownVolumiqueS6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS6.TabIndex = 22
        Me.NumericUpDownVolumiqueS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS7
        Me.NumericUpDownVolumiqueS7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS7.Location = New System.Drawing.Point(69, 210)
        Me.NumericUpDownVolumiqueS7.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS7.Name = "NumericUpDownVolumiqueS7"
        Me.NumericUpDownVolumiqueS7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS7.TabIndex = 26
        Me.NumericUpDownVolumiqueS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS8
        Me.NumericUpDownVolumiqueS8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS8.Location = New System.Drawing.Point(69, 237)
        Me.NumericUpDownVolumiqueS8.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS8.Name = "NumericUpDownVolumiqueS8"
        Me.NumericUpDownVolumiqueS8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS8.TabIndex = 30
        Me.NumericUpDownVolumiqueS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS9
        Me.NumericUpDownVolumiqueS9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS9.Location = New System.Drawing.Point(69, 264)
        Me.NumericUpDownVolumiqueS9.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS9.Name = "NumericUpDownVolumiqueS9"
        Me.NumericUpDownVolumiqueS9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS9.TabIndex = 34
        Me.NumericUpDownVolumiqueS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS10
        Me.NumericUpDownVolumiqueS10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS10.Location = New System.Drawing.Point(69, 291)
        Me.NumericUpDownVolumiqueS10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS10.Name = "NumericUpDownVolumiqueS10"
        Me.NumericUpDownVolumiqueS10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS10.TabIndex = 38
        Me.NumericUpDownVolumiqueS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS2
        Me.NumericUpDownVolumiqueS2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS2.Location = New System.Drawing.Point(69, 75)
        Me.NumericUpDownVolumiqueS2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS2.Name = "NumericUpDownVolumiqueS2"
        Me.NumericUpDownVolumiqueS2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS2.TabIndex = 6
        Me.NumericUpDownVolumiqueS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumiqueS1
        Me.NumericUpDownVolumiqueS1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumiqueS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumiqueS1.Location = New System.Drawing.Point(69, 48)
        Me.NumericUpDownVolumiqueS1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumiqueS1.Name = "NumericUpDownVolumiqueS1"
        Me.NumericUpDownVolumiqueS1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumiqueS1.TabIndex = 2
        Me.NumericUpDownVolumiqueS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique3
        Me.NumericUpDownVolumique3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique3.Location = New System.Drawing.Point(4, 102)
        Me.NumericUpDownVolumique3.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique3.Name = "NumericUpDownVolumique3"
        Me.NumericUpDownVolumique3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique3.TabIndex = 9
        Me.NumericUpDownVolumique3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique4
        Me.NumericUpDownVolumique4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique4.Location = New System.Drawing.Point(4, 129)
        Me.NumericUpDownVolumique4.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique4.Name = "NumericUpDownVolumique4"
        Me.NumericUpDownVolumique4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique4.TabIndex = 13
        Me.NumericUpDownVolumique4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique5
        Me.NumericUpDownVolumique5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique5.Location = New System.Drawing.Point(4, 156)
        Me.NumericUpDownVolumique5.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique5.Name = "NumericUpDownVolumique5"
        Me.NumericUpDownVolumique5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique5.TabIndex = 17
        Me.NumericUpDownVolumique5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique6
        Me.NumericUpDownVolumique6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique6.Location = New System.Drawing.Point(4, 183)
        Me.NumericUpDownVolumique6.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique6.Name = "NumericUpDownVolumique6"
        Me.NumericUpDownVolumique6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique6.TabIndex = 21
        Me.NumericUpDownVolumique6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique7
        Me.NumericUpDownVolumique7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique7.Location = New System.Drawing.Point(4, 210)
        Me.NumericUpDownVolumique7.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique7.Name = "NumericUpDownVolumique7"
        Me.NumericUpDownVolumique7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique7.TabIndex = 25
        Me.NumericUpDownVolumique7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique8
        Me.NumericUpDownVolumique8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique8.Location = New System.Drawing.Point(4, 237)
        Me.NumericUpDownVolumique8.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique8.Name = "NumericUpDownVolumique8"
        Me.NumericUpDownVolumique8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique8.TabIndex = 29
        Me.NumericUpDownVolumique8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique9
        Me.NumericUpDownVolumique9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique9.Location = New System.Drawing.Point(4, 264)
        Me.NumericUpDownVolumique9.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique9.Name = "NumericUpDownVolumique9"
        Me.NumericUpDownVolumique9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique9.TabIndex = 33
        Me.NumericUpDownVolumique9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique10
        Me.NumericUpDownVolumique10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique10.Location = New System.Drawing.Point(4, 291)
        Me.NumericUpDownVolumique10.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownVolumique10.Name = "NumericUpDownVolumique10"
        Me.NumericUpDownVolumique10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique10.TabIndex = 37
        Me.NumericUpDownVolumique10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique2
        Me.NumericUpDownVolumique2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique2.Location = New System.Drawing.Point(4, 76)
        Me.NumericUpDownVolumique2.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDownVolumique2.Name = "NumericUpDownVolumique2"
        Me.NumericUpDownVolumique2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique2.TabIndex = 5
        Me.NumericUpDownVolumique2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownVolumique1
        Me.NumericUpDownVolumique1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownVolumique1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownVolumique1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumericUpDownVolumique1.Location = New System.Drawing.Point(4, 48)
        Me.NumericUpDownVolumique1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.NumericUpDownVolumique1.Name = "NumericUpDownVolumique1"
        Me.NumericUpDownVolumique1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownVolumique1.TabIndex = 1
        Me.NumericUpDownVolumique1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'LabelSSSol
        Me.LabelSSSol.AutoSize = True
        Me.LabelSSSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSSSol.Location = New System.Drawing.Point(211, 19)
        Me.LabelSSSol.Name = "LabelSSSol"
        Me.LabelSSSol.Size = New System.Drawing.Size(48, 34)
        Me.LabelSSSol.TabIndex = 266
        Me.LabelSSSol.Text = "Ss Sol" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m²/g)"
        Me.LabelSSSol.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'LabelVolumiqueS
        Me.LabelVolumiqueS.AutoSize = True
        Me.LabelVolumiqueS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolumiqueS.Location = New System.Drawing.Point(79, 19)
        Me.LabelVolumiqueS.Name = "LabelVolumiqueS"
        Me.LabelVolumiqueS.Size = New System.Drawing.Size(55, 34)
        Me.LabelVolumiqueS.TabIndex = 245
        Me.LabelVolumiqueS.Text = "ρs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Kg/m³)"
        Me.LabelVolumiqueS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBoxParametreThermique
        Me.GroupBoxParametreThermique.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownSPo1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownA1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaF1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKappaU1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownNu1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownChi1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs3)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs8)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs9)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs10)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs2)
        Me.GroupBoxParametreThermique.Controls.Add(Me.NumericUpDownKs1)
        Me.GroupBoxParametreThermique.Controls.Add(Me.Label7)
        Me.GroupBoxParametreThermique.Controls.Add(Me.Label6)
        Me.GroupBoxParametreThermique.Controls.Add(Me.Label5)
        Me.GroupBoxParametreThermique.Controls.Add(Me.Label4)
        Me.GroupBoxParametreThermique.Controls.Add(Me.Labela)
        Me.GroupBoxParametreThermique.Controls.Add(Me.LabelKs)
        Me.GroupBoxParametreThermique.Controls.Add(Me.LabelSPo)
        Me.GroupBoxParametreThermique.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParametreThermique.Location = New System.Drawing.Point(534, 33)
        Me.GroupBoxParametreThermique.Name = "GroupBoxParametreThermique"
        Me.GroupBoxParametreThermique.Size = New System.Drawing.Size(456, 323)
        Me.GroupBoxParametreThermique.TabIndex = 3
        Me.GroupBoxParametreThermique.TabStop = False
        Me.GroupBoxParametreThermique.Text = "Paramètres thermiques d'entrée"
        'NumericUpDownSPo3
        Me.NumericUpDownSPo3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo3.Location = New System.Drawing.Point(390, 102)
        Me.NumericUpDownSPo3.Name = "NumericUpDownSPo3"
        Me.NumericUpDownSPo3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo3.TabIndex = 21
        Me.NumericUpDownSPo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo4
        Me.NumericUpDownSPo4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo4.Location = New System.Drawing.Point(390, 129)
        Me.NumericUpDownSPo4.Name = "NumericUpDownSPo4"
        Me.NumericUpDownSPo4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo4.TabIndex = 28
        Me.NumericUpDownSPo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo5
        Me.NumericUpDownSPo5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo5.Location = New System.Drawing.Point(390, 156)
        Me.NumericUpDownSPo5.Name = "NumericUpDownSPo5"
        Me.NumericUpDownSPo5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo5.TabIndex = 35
        Me.NumericUpDownSPo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo6
        Me.NumericUpDownSPo6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo6.Location = New System.Drawing.Point(390, 183)
        Me.NumericUpDownSPo6.Name = "NumericUpDownSPo6"
        Me.NumericUpDownSPo6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo6.TabIndex = 42
        Me.NumericUpDownSPo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo7
        Me.NumericUpDownSPo7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo7.Location = New System.Drawing.Point(390, 210)
        Me.NumericUpDownSPo7.Name = "NumericUpDownSPo7"
        Me.NumericUpDownSPo7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo7.TabIndex = 49
        Me.NumericUpDownSPo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo8
        Me.NumericUpDownSPo8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo8.Location = New System.Drawing.Point(390, 237)
        Me.NumericUpDownSPo8.Name = "NumericUpDownSPo8"
        Me.NumericUpDownSPo8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo8.TabIndex = 56
        Me.NumericUpDownSPo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo9
        Me.NumericUpDownSPo9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo9.Location = New System.Drawing.Point(390, 264)
        Me.NumericUpDownSPo9.Name = "NumericUpDownSPo9"
        Me.NumericUpDownSPo9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo9.TabIndex = 63
        Me.NumericUpDownSPo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo10
        Me.NumericUpDownSPo10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo10.Location = New System.Drawing.Point(390, 291)
        Me.NumericUpDownSPo10.Name = "NumericUpDownSPo10"
        Me.NumericUpDownSPo10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo10.TabIndex = 70
        Me.NumericUpDownSPo10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo2
        Me.NumericUpDownSPo2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo2.Location = New System.Drawing.Point(390, 75)
        Me.NumericUpDownSPo2.Name = "NumericUpDownSPo2"
        Me.NumericUpDownSPo2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo2.TabIndex = 14
        Me.NumericUpDownSPo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownSPo1
        Me.NumericUpDownSPo1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownSPo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSPo1.Location = New System.Drawing.Point(390, 48)
        Me.NumericUpDownSPo1.Name = "NumericUpDownSPo1"
        Me.NumericUpDownSPo1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSPo1.TabIndex = 7
        Me.NumericUpDownSPo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA3
        Me.NumericUpDownA3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA3.Location = New System.Drawing.Point(324, 102)
        Me.NumericUpDownA3.Name = "NumericUpDownA3"
        Me.NumericUpDownA3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA3.TabIndex = 20
        Me.NumericUpDownA3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA4
        Me.NumericUpDownA4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA4.Location = New System.Drawing.Point(324, 129)
        Me.NumericUpDownA4.Name = "NumericUpDownA4"
        Me.NumericUpDownA4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA4.TabIndex = 27
        Me.NumericUpDownA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA5
        Me.NumericUpDownA5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA5.Location = New System.Drawing.Point(324, 156)
        Me.NumericUpDownA5.Name = "NumericUpDownA5"
        Me.NumericUpDownA5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA5.TabIndex = 34
        Me.NumericUpDownA5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA6
        Me.NumericUpDownA6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA6.Location = New System.Drawing.Point(324, 183)
        Me.NumericUpDownA6.Name = "NumericUpDownA6"
        Me.NumericUpDownA6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA6.TabIndex = 41
        Me.NumericUpDownA6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA7
        Me.NumericUpDownA7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA7.Location = New System.Drawing.Point(324, 210)
        Me.NumericUpDownA7.Name = "NumericUpDownA7"
        Me.NumericUpDownA7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA7.TabIndex = 48
        Me.NumericUpDownA7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA8
        Me.NumericUpDownA8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA8.Location = New System.Drawing.Point(324, 237)
        Me.NumericUpDownA8.Name = "NumericUpDownA8"
        Me.NumericUpDownA8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA8.TabIndex = 55
        Me.NumericUpDownA8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA9
        Me.NumericUpDownA9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA9.Location = New System.Drawing.Point(324, 264)
        Me.NumericUpDownA9.Name = "NumericUpDownA9"
        Me.NumericUpDownA9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA9.TabIndex = 62
        Me.NumericUpDownA9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA10
        Me.NumericUpDownA10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA10.Location = New System.Drawing.Point(324, 291)
        Me.NumericUpDownA10.Name = "NumericUpDownA10"
        Me.NumericUpDownA10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA10.TabIndex = 69
        Me.NumericUpDownA10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA2
        Me.NumericUpDownA2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA2.Location = New System.Drawing.Point(324, 75)
        Me.NumericUpDownA2.Name = "NumericUpDownA2"
        Me.NumericUpDownA2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA2.TabIndex = 13
        Me.NumericUpDownA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownA1
        Me.NumericUpDownA1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownA1.Location = New System.Drawing.Point(324, 48)
        Me.NumericUpDownA1.Name = "NumericUpDownA1"
        Me.NumericUpDownA1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownA1.TabIndex = 6
        Me.NumericUpDownA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF3
        Me.NumericUpDownKappaF3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF3.Location = New System.Drawing.Point(260, 102)
        Me.NumericUpDownKappaF3.Name = "NumericUpDownKappaF3"
        Me.NumericUpDownKappaF3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF3.TabIndex = 19
        Me.NumericUpDownKappaF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF4
        Me.NumericUpDownKappaF4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF4.Location = New System.Drawing.Point(260, 129)
        Me.NumericUpDownKappaF4.Name = "NumericUpDownKappaF4"
        Me.NumericUpDownKappaF4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF4.TabIndex = 26
        Me.NumericUpDownKappaF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF5
        Me.NumericUpDownKappaF5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF5.Location = New System.Drawing.Point(260, 156)
        Me.NumericUpDownKappaF5.Name = "NumericUpDownKappaF5"
        Me.NumericUpDownKappaF5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF5.TabIndex = 33
        Me.NumericUpDownKappaF5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF6
        Me.NumericUpDownKappaF6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF6.Location = New System.Drawing.Point(260, 183)
        Me.NumericUpDownKappaF6.Name = "NumericUpDownKappaF6"
        Me.NumericUpDownKappaF6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF6.TabIndex = 40
        Me.NumericUpDownKappaF6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF7
        Me.NumericUpDownKappaF7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF7.Location = New System.Drawing.Point(260, 210)
        Me.NumericUpDownKappaF7.Name = "NumericUpDownKappaF7"
        Me.NumericUpDownKappaF7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF7.TabIndex = 47
        Me.NumericUpDownKappaF7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF8
        Me.NumericUpDownKappaF8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF8.Location = New System.Drawing.Point(260, 237)
        Me.NumericUpDownKappaF8.Name = "NumericUpDownKappaF8"
        Me.NumericUpDownKappaF8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF8.TabIndex = 54
        Me.NumericUpDownKappaF8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF9
        Me.NumericUpDownKappaF9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF9.Location = New System.Drawing.Point(260, 264)
        Me.NumericUpDownKappaF9.Name = "NumericUpDownKappaF9"
        Me.NumericUpDownKappaF9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF9.TabIndex = 61
        Me.NumericUpDownKappaF9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF10
        Me.NumericUpDownKappaF10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF10.Location = New System.Drawing.Point(260, 291)
        Me.NumericUpDownKappaF10.Name = "NumericUpDownKappaF10"
        Me.NumericUpDownKappaF10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF10.TabIndex = 68
        Me.NumericUpDownKappaF10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF2
        Me.NumericUpDownKappaF2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF2.Location = New System.Drawing.Point(260, 75)
        Me.NumericUpDownKappaF2.Name = "NumericUpDownKappaF2"
        Me.NumericUpDownKappaF2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF2.TabIndex = 12
        Me.NumericUpDownKappaF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaF1
        Me.NumericUpDownKappaF1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaF1.Location = New System.Drawing.Point(260, 48)
        Me.NumericUpDownKappaF1.Name = "NumericUpDownKappaF1"
        Me.NumericUpDownKappaF1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaF1.TabIndex = 5
        Me.NumericUpDownKappaF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU3
        Me.NumericUpDownKappaU3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU3.Location = New System.Drawing.Point(197, 102)
        Me.NumericUpDownKappaU3.Name = "NumericUpDownKappaU3"
        Me.NumericUpDownKappaU3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU3.TabIndex = 18
        Me.NumericUpDownKappaU3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU4
        Me.NumericUpDownKappaU4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU4.Location = New System.Drawing.Point(197, 129)
        Me.NumericUpDownKappaU4.Name = "NumericUpDownKappaU4"
        Me.NumericUpDownKappaU4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU4.TabIndex = 25
        Me.NumericUpDownKappaU4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU5
        Me.NumericUpDownKappaU5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU5.Location = New System.Drawing.Point(197, 156)
        Me.NumericUpDownKappaU5.Name = "NumericUpDownKappaU5"
        Me.NumericUpDownKappaU5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU5.TabIndex = 32
        Me.NumericUpDownKappaU5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU6
        Me.NumericUpDownKappaU6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU6.Location = New System.Drawing.Point(197, 183)
        Me.NumericUpDownKappaU6.Name = "NumericUpDownKappaU6"
        Me.NumericUpDownKappaU6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU6.TabIndex = 39
        Me.NumericUpDownKappaU6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU7
        Me.NumericUpDownKappaU7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU7.Location = New System.Drawing.Point(197, 210)
        Me.NumericUpDownKappaU7.Name = "NumericUpDownKappaU7"
        Me.NumericUpDownKappaU7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU7.TabIndex = 46
        Me.NumericUpDownKappaU7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU8
        Me.NumericUpDownKappaU8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU8.Location = New System.Drawing.Point(197, 237)
        Me.NumericUpDownKappaU8.Name = "NumericUpDownKappaU8"
        Me.NumericUpDownKappaU8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU8.TabIndex = 53
        Me.NumericUpDownKappaU8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU9
        Me.NumericUpDownKappaU9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU9.Location = New System.Drawing.Point(197, 264)
        Me.NumericUpDownKappaU9.Name = "NumericUpDownKappaU9"
        Me.NumericUpDownKappaU9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU9.TabIndex = 60
        Me.NumericUpDownKappaU9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU10
        Me.NumericUpDownKappaU10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU10.Location = New System.Drawing.Point(197, 291)
        Me.NumericUpDownKappaU10.Name = "NumericUpDownKappaU10"
        Me.NumericUpDownKappaU10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU10.TabIndex = 67
        Me.NumericUpDownKappaU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NumericUpDownKappaU2
        Me.NumericUpDownKappaU2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
    End Sub

End Class
