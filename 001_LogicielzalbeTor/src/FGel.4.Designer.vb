Partial Class FGel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.NumericUpDownKappaU2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU2.Location = New System.Drawing.Point(197, 75)
        Me.NumericUpDownKappaU2.Name = "NumericUpDownKappaU2"
        Me.NumericUpDownKappaU2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU2.TabIndex = 11
        Me.NumericUpDownKappaU2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKappaU1
        '
        Me.NumericUpDownKappaU1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKappaU1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKappaU1.Location = New System.Drawing.Point(197, 48)
        Me.NumericUpDownKappaU1.Name = "NumericUpDownKappaU1"
        Me.NumericUpDownKappaU1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKappaU1.TabIndex = 4
        Me.NumericUpDownKappaU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu3
        '
        Me.NumericUpDownNu3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu3.Location = New System.Drawing.Point(133, 102)
        Me.NumericUpDownNu3.Name = "NumericUpDownNu3"
        Me.NumericUpDownNu3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu3.TabIndex = 17
        Me.NumericUpDownNu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu4
        '
        Me.NumericUpDownNu4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu4.Location = New System.Drawing.Point(133, 129)
        Me.NumericUpDownNu4.Name = "NumericUpDownNu4"
        Me.NumericUpDownNu4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu4.TabIndex = 24
        Me.NumericUpDownNu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu5
        '
        Me.NumericUpDownNu5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu5.Location = New System.Drawing.Point(133, 156)
        Me.NumericUpDownNu5.Name = "NumericUpDownNu5"
        Me.NumericUpDownNu5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu5.TabIndex = 31
        Me.NumericUpDownNu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu6
        '
        Me.NumericUpDownNu6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu6.Location = New System.Drawing.Point(133, 183)
        Me.NumericUpDownNu6.Name = "NumericUpDownNu6"
        Me.NumericUpDownNu6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu6.TabIndex = 38
        Me.NumericUpDownNu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu7
        '
        Me.NumericUpDownNu7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu7.Location = New System.Drawing.Point(133, 210)
        Me.NumericUpDownNu7.Name = "NumericUpDownNu7"
        Me.NumericUpDownNu7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu7.TabIndex = 45
        Me.NumericUpDownNu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu8
        '
        Me.NumericUpDownNu8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu8.Location = New System.Drawing.Point(133, 237)
        Me.NumericUpDownNu8.Name = "NumericUpDownNu8"
        Me.NumericUpDownNu8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu8.TabIndex = 52
        Me.NumericUpDownNu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu9
        '
        Me.NumericUpDownNu9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu9.Location = New System.Drawing.Point(133, 264)
        Me.NumericUpDownNu9.Name = "NumericUpDownNu9"
        Me.NumericUpDownNu9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu9.TabIndex = 59
        Me.NumericUpDownNu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu10
        '
        Me.NumericUpDownNu10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu10.Location = New System.Drawing.Point(133, 291)
        Me.NumericUpDownNu10.Name = "NumericUpDownNu10"
        Me.NumericUpDownNu10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu10.TabIndex = 66
        Me.NumericUpDownNu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu2
        '
        Me.NumericUpDownNu2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu2.Location = New System.Drawing.Point(133, 75)
        Me.NumericUpDownNu2.Name = "NumericUpDownNu2"
        Me.NumericUpDownNu2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu2.TabIndex = 10
        Me.NumericUpDownNu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNu1
        '
        Me.NumericUpDownNu1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownNu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownNu1.Location = New System.Drawing.Point(133, 48)
        Me.NumericUpDownNu1.Name = "NumericUpDownNu1"
        Me.NumericUpDownNu1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownNu1.TabIndex = 3
        Me.NumericUpDownNu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi3
        '
        Me.NumericUpDownChi3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi3.Location = New System.Drawing.Point(69, 102)
        Me.NumericUpDownChi3.Name = "NumericUpDownChi3"
        Me.NumericUpDownChi3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi3.TabIndex = 16
        Me.NumericUpDownChi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi4
        '
        Me.NumericUpDownChi4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi4.Location = New System.Drawing.Point(69, 129)
        Me.NumericUpDownChi4.Name = "NumericUpDownChi4"
        Me.NumericUpDownChi4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi4.TabIndex = 23
        Me.NumericUpDownChi4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi5
        '
        Me.NumericUpDownChi5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi5.Location = New System.Drawing.Point(69, 156)
        Me.NumericUpDownChi5.Name = "NumericUpDownChi5"
        Me.NumericUpDownChi5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi5.TabIndex = 30
        Me.NumericUpDownChi5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi6
        '
        Me.NumericUpDownChi6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi6.Location = New System.Drawing.Point(69, 183)
        Me.NumericUpDownChi6.Name = "NumericUpDownChi6"
        Me.NumericUpDownChi6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi6.TabIndex = 37
        Me.NumericUpDownChi6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi7
        '
        Me.NumericUpDownChi7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi7.Location = New System.Drawing.Point(69, 210)
        Me.NumericUpDownChi7.Name = "NumericUpDownChi7"
        Me.NumericUpDownChi7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi7.TabIndex = 44
        Me.NumericUpDownChi7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi8
        '
        Me.NumericUpDownChi8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi8.Location = New System.Drawing.Point(69, 237)
        Me.NumericUpDownChi8.Name = "NumericUpDownChi8"
        Me.NumericUpDownChi8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi8.TabIndex = 51
        Me.NumericUpDownChi8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi9
        '
        Me.NumericUpDownChi9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi9.Location = New System.Drawing.Point(69, 264)
        Me.NumericUpDownChi9.Name = "NumericUpDownChi9"
        Me.NumericUpDownChi9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi9.TabIndex = 58
        Me.NumericUpDownChi9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi10
        '
        Me.NumericUpDownChi10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi10.Location = New System.Drawing.Point(69, 291)
        Me.NumericUpDownChi10.Name = "NumericUpDownChi10"
        Me.NumericUpDownChi10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi10.TabIndex = 65
        Me.NumericUpDownChi10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi2
        '
        Me.NumericUpDownChi2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi2.Location = New System.Drawing.Point(69, 75)
        Me.NumericUpDownChi2.Name = "NumericUpDownChi2"
        Me.NumericUpDownChi2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi2.TabIndex = 9
        Me.NumericUpDownChi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownChi1
        '
        Me.NumericUpDownChi1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownChi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownChi1.Location = New System.Drawing.Point(69, 48)
        Me.NumericUpDownChi1.Name = "NumericUpDownChi1"
        Me.NumericUpDownChi1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownChi1.TabIndex = 2
        Me.NumericUpDownChi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs3
        '
        Me.NumericUpDownKs3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs3.Location = New System.Drawing.Point(6, 102)
        Me.NumericUpDownKs3.Name = "NumericUpDownKs3"
        Me.NumericUpDownKs3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs3.TabIndex = 15
        Me.NumericUpDownKs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs4
        '
        Me.NumericUpDownKs4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs4.Location = New System.Drawing.Point(6, 129)
        Me.NumericUpDownKs4.Name = "NumericUpDownKs4"
        Me.NumericUpDownKs4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs4.TabIndex = 22
        Me.NumericUpDownKs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs5
        '
        Me.NumericUpDownKs5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs5.Location = New System.Drawing.Point(6, 156)
        Me.NumericUpDownKs5.Name = "NumericUpDownKs5"
        Me.NumericUpDownKs5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs5.TabIndex = 29
        Me.NumericUpDownKs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs6
        '
        Me.NumericUpDownKs6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs6.Location = New System.Drawing.Point(6, 183)
        Me.NumericUpDownKs6.Name = "NumericUpDownKs6"
        Me.NumericUpDownKs6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs6.TabIndex = 36
        Me.NumericUpDownKs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs7
        '
        Me.NumericUpDownKs7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs7.Location = New System.Drawing.Point(6, 210)
        Me.NumericUpDownKs7.Name = "NumericUpDownKs7"
        Me.NumericUpDownKs7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs7.TabIndex = 43
        Me.NumericUpDownKs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs8
        '
        Me.NumericUpDownKs8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs8.Location = New System.Drawing.Point(6, 237)
        Me.NumericUpDownKs8.Name = "NumericUpDownKs8"
        Me.NumericUpDownKs8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs8.TabIndex = 50
        Me.NumericUpDownKs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs9
        '
        Me.NumericUpDownKs9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs9.Location = New System.Drawing.Point(6, 264)
        Me.NumericUpDownKs9.Name = "NumericUpDownKs9"
        Me.NumericUpDownKs9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs9.TabIndex = 57
        Me.NumericUpDownKs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs10
        '
        Me.NumericUpDownKs10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs10.Location = New System.Drawing.Point(6, 291)
        Me.NumericUpDownKs10.Name = "NumericUpDownKs10"
        Me.NumericUpDownKs10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs10.TabIndex = 64
        Me.NumericUpDownKs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs2
        '
        Me.NumericUpDownKs2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs2.Location = New System.Drawing.Point(6, 75)
        Me.NumericUpDownKs2.Name = "NumericUpDownKs2"
        Me.NumericUpDownKs2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs2.TabIndex = 8
        Me.NumericUpDownKs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKs1
        '
        Me.NumericUpDownKs1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocusOuQuandSouris
        Me.NumericUpDownKs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKs1.Location = New System.Drawing.Point(6, 48)
        Me.NumericUpDownKs1.Name = "NumericUpDownKs1"
        Me.NumericUpDownKs1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKs1.TabIndex = 1
        Me.NumericUpDownKs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(265, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 398
        Me.Label7.Text = "Kappa f"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(202, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 17)
        Me.Label6.TabIndex = 387
        Me.Label6.Text = "Kappa u"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(149, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 17)
        Me.Label5.TabIndex = 376
        Me.Label5.Text = "η"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(71, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 34)
        Me.Label4.TabIndex = 365
        Me.Label4.Text = "χ " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(W/m.K)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxParametreCalculé
        '
        Me.GroupBoxParametreCalculé.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf3)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf4)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf5)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf6)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf7)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf8)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf9)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf10)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf2)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKf1)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu3)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu4)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu5)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu6)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu7)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu8)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu9)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu10)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu2)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownKu1)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf3)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf4)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf5)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf6)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf7)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf8)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf9)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf10)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf2)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownLf1)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr3)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr4)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr5)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr6)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr7)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr8)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr9)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr10)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr2)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.NumericUpDownSr1)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.LabelSr)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel10)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel9)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel8)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel7)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel6)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel5)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel4)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel3)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel2)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.CheckBoxManuel1)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.LabelKf)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.LabelLf)
        Me.GroupBoxParametreCalculé.Controls.Add(Me.LabelKu)
        Me.GroupBoxParametreCalculé.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxParametreCalculé.Location = New System.Drawing.Point(994, 33)
        Me.GroupBoxParametreCalculé.Name = "GroupBoxParametreCalculé"
        Me.GroupBoxParametreCalculé.Size = New System.Drawing.Size(305, 323)
        Me.GroupBoxParametreCalculé.TabIndex = 4
        Me.GroupBoxParametreCalculé.TabStop = False
        Me.GroupBoxParametreCalculé.Text = "Paramètres d'entrée calculés"
        '
        'NumericUpDownKf3
        '
        Me.NumericUpDownKf3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf3.Location = New System.Drawing.Point(202, 102)
        Me.NumericUpDownKf3.Name = "NumericUpDownKf3"
        Me.NumericUpDownKf3.ReadOnly = True
        Me.NumericUpDownKf3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf3.TabIndex = 528
        Me.NumericUpDownKf3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf4
        '
        Me.NumericUpDownKf4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf4.Location = New System.Drawing.Point(202, 129)
        Me.NumericUpDownKf4.Name = "NumericUpDownKf4"
        Me.NumericUpDownKf4.ReadOnly = True
        Me.NumericUpDownKf4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf4.TabIndex = 527
        Me.NumericUpDownKf4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf5
        '
        Me.NumericUpDownKf5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf5.Location = New System.Drawing.Point(202, 156)
        Me.NumericUpDownKf5.Name = "NumericUpDownKf5"
        Me.NumericUpDownKf5.ReadOnly = True
        Me.NumericUpDownKf5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf5.TabIndex = 526
        Me.NumericUpDownKf5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf6
        '
        Me.NumericUpDownKf6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf6.Location = New System.Drawing.Point(202, 183)
        Me.NumericUpDownKf6.Name = "NumericUpDownKf6"
        Me.NumericUpDownKf6.ReadOnly = True
        Me.NumericUpDownKf6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf6.TabIndex = 525
        Me.NumericUpDownKf6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf7
        '
        Me.NumericUpDownKf7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf7.Location = New System.Drawing.Point(202, 210)
        Me.NumericUpDownKf7.Name = "NumericUpDownKf7"
        Me.NumericUpDownKf7.ReadOnly = True
        Me.NumericUpDownKf7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf7.TabIndex = 524
        Me.NumericUpDownKf7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf8
        '
        Me.NumericUpDownKf8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf8.Location = New System.Drawing.Point(202, 237)
        Me.NumericUpDownKf8.Name = "NumericUpDownKf8"
        Me.NumericUpDownKf8.ReadOnly = True
        Me.NumericUpDownKf8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf8.TabIndex = 523
        Me.NumericUpDownKf8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf9
        '
        Me.NumericUpDownKf9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf9.Location = New System.Drawing.Point(202, 264)
        Me.NumericUpDownKf9.Name = "NumericUpDownKf9"
        Me.NumericUpDownKf9.ReadOnly = True
        Me.NumericUpDownKf9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf9.TabIndex = 522
        Me.NumericUpDownKf9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf10
        '
        Me.NumericUpDownKf10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf10.Location = New System.Drawing.Point(202, 291)
        Me.NumericUpDownKf10.Name = "NumericUpDownKf10"
        Me.NumericUpDownKf10.ReadOnly = True
        Me.NumericUpDownKf10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf10.TabIndex = 521
        Me.NumericUpDownKf10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf2
        '
        Me.NumericUpDownKf2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf2.Location = New System.Drawing.Point(202, 75)
        Me.NumericUpDownKf2.Name = "NumericUpDownKf2"
        Me.NumericUpDownKf2.ReadOnly = True
        Me.NumericUpDownKf2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf2.TabIndex = 520
        Me.NumericUpDownKf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKf1
        '
        Me.NumericUpDownKf1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKf1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKf1.Location = New System.Drawing.Point(202, 48)
        Me.NumericUpDownKf1.Name = "NumericUpDownKf1"
        Me.NumericUpDownKf1.ReadOnly = True
        Me.NumericUpDownKf1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKf1.TabIndex = 519
        Me.NumericUpDownKf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu3
        '
        Me.NumericUpDownKu3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu3.Location = New System.Drawing.Point(137, 102)
        Me.NumericUpDownKu3.Name = "NumericUpDownKu3"
        Me.NumericUpDownKu3.ReadOnly = True
        Me.NumericUpDownKu3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu3.TabIndex = 518
        Me.NumericUpDownKu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu4
        '
        Me.NumericUpDownKu4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu4.Location = New System.Drawing.Point(137, 129)
        Me.NumericUpDownKu4.Name = "NumericUpDownKu4"
        Me.NumericUpDownKu4.ReadOnly = True
        Me.NumericUpDownKu4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu4.TabIndex = 517
        Me.NumericUpDownKu4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu5
        '
        Me.NumericUpDownKu5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu5.Location = New System.Drawing.Point(137, 156)
        Me.NumericUpDownKu5.Name = "NumericUpDownKu5"
        Me.NumericUpDownKu5.ReadOnly = True
        Me.NumericUpDownKu5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu5.TabIndex = 516
        Me.NumericUpDownKu5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu6
        '
        Me.NumericUpDownKu6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu6.Location = New System.Drawing.Point(137, 183)
        Me.NumericUpDownKu6.Name = "NumericUpDownKu6"
        Me.NumericUpDownKu6.ReadOnly = True
        Me.NumericUpDownKu6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu6.TabIndex = 515
        Me.NumericUpDownKu6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu7
        '
        Me.NumericUpDownKu7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu7.Location = New System.Drawing.Point(137, 210)
        Me.NumericUpDownKu7.Name = "NumericUpDownKu7"
        Me.NumericUpDownKu7.ReadOnly = True
        Me.NumericUpDownKu7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu7.TabIndex = 514
        Me.NumericUpDownKu7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu8
        '
        Me.NumericUpDownKu8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu8.Location = New System.Drawing.Point(137, 237)
        Me.NumericUpDownKu8.Name = "NumericUpDownKu8"
        Me.NumericUpDownKu8.ReadOnly = True
        Me.NumericUpDownKu8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu8.TabIndex = 513
        Me.NumericUpDownKu8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu9
        '
        Me.NumericUpDownKu9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu9.Location = New System.Drawing.Point(137, 264)
        Me.NumericUpDownKu9.Name = "NumericUpDownKu9"
        Me.NumericUpDownKu9.ReadOnly = True
        Me.NumericUpDownKu9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu9.TabIndex = 512
        Me.NumericUpDownKu9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu10
        '
        Me.NumericUpDownKu10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu10.Location = New System.Drawing.Point(137, 291)
        Me.NumericUpDownKu10.Name = "NumericUpDownKu10"
        Me.NumericUpDownKu10.ReadOnly = True
        Me.NumericUpDownKu10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu10.TabIndex = 511
        Me.NumericUpDownKu10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu2
        '
        Me.NumericUpDownKu2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu2.Location = New System.Drawing.Point(137, 75)
        Me.NumericUpDownKu2.Name = "NumericUpDownKu2"
        Me.NumericUpDownKu2.ReadOnly = True
        Me.NumericUpDownKu2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu2.TabIndex = 510
        Me.NumericUpDownKu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownKu1
        '
        Me.NumericUpDownKu1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownKu1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownKu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownKu1.Location = New System.Drawing.Point(137, 48)
        Me.NumericUpDownKu1.Name = "NumericUpDownKu1"
        Me.NumericUpDownKu1.ReadOnly = True
        Me.NumericUpDownKu1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownKu1.TabIndex = 509
        Me.NumericUpDownKu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf3
        '
        Me.NumericUpDownLf3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf3.Location = New System.Drawing.Point(71, 102)
        Me.NumericUpDownLf3.Name = "NumericUpDownLf3"
        Me.NumericUpDownLf3.ReadOnly = True
        Me.NumericUpDownLf3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf3.TabIndex = 508
        Me.NumericUpDownLf3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf4
        '
        Me.NumericUpDownLf4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf4.Location = New System.Drawing.Point(71, 129)
        Me.NumericUpDownLf4.Name = "NumericUpDownLf4"
        Me.NumericUpDownLf4.ReadOnly = True
        Me.NumericUpDownLf4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf4.TabIndex = 507
        Me.NumericUpDownLf4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf5
        '
        Me.NumericUpDownLf5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf5.Location = New System.Drawing.Point(71, 156)
        Me.NumericUpDownLf5.Name = "NumericUpDownLf5"
        Me.NumericUpDownLf5.ReadOnly = True
        Me.NumericUpDownLf5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf5.TabIndex = 506
        Me.NumericUpDownLf5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf6
        '
        Me.NumericUpDownLf6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf6.Location = New System.Drawing.Point(71, 183)
        Me.NumericUpDownLf6.Name = "NumericUpDownLf6"
        Me.NumericUpDownLf6.ReadOnly = True
        Me.NumericUpDownLf6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf6.TabIndex = 505
        Me.NumericUpDownLf6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf7
        '
        Me.NumericUpDownLf7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf7.Location = New System.Drawing.Point(71, 210)
        Me.NumericUpDownLf7.Name = "NumericUpDownLf7"
        Me.NumericUpDownLf7.ReadOnly = True
        Me.NumericUpDownLf7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf7.TabIndex = 504
        Me.NumericUpDownLf7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf8
        '
        Me.NumericUpDownLf8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf8.Location = New System.Drawing.Point(71, 237)
        Me.NumericUpDownLf8.Name = "NumericUpDownLf8"
        Me.NumericUpDownLf8.ReadOnly = True
        Me.NumericUpDownLf8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf8.TabIndex = 503
        Me.NumericUpDownLf8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf9
        '
        Me.NumericUpDownLf9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf9.Location = New System.Drawing.Point(71, 264)
        Me.NumericUpDownLf9.Name = "NumericUpDownLf9"
        Me.NumericUpDownLf9.ReadOnly = True
        Me.NumericUpDownLf9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf9.TabIndex = 502
        Me.NumericUpDownLf9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf10
        '
        Me.NumericUpDownLf10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf10.Location = New System.Drawing.Point(71, 291)
        Me.NumericUpDownLf10.Name = "NumericUpDownLf10"
        Me.NumericUpDownLf10.ReadOnly = True
        Me.NumericUpDownLf10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf10.TabIndex = 501
        Me.NumericUpDownLf10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf2
        '
        Me.NumericUpDownLf2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf2.Location = New System.Drawing.Point(71, 75)
        Me.NumericUpDownLf2.Name = "NumericUpDownLf2"
        Me.NumericUpDownLf2.ReadOnly = True
        Me.NumericUpDownLf2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf2.TabIndex = 500
        Me.NumericUpDownLf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownLf1
        '
        Me.NumericUpDownLf1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownLf1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownLf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownLf1.Location = New System.Drawing.Point(71, 48)
        Me.NumericUpDownLf1.Name = "NumericUpDownLf1"
        Me.NumericUpDownLf1.ReadOnly = True
        Me.NumericUpDownLf1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownLf1.TabIndex = 499
        Me.NumericUpDownLf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr3
        '
        Me.NumericUpDownSr3.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr3.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr3.Location = New System.Drawing.Point(6, 102)
        Me.NumericUpDownSr3.Name = "NumericUpDownSr3"
        Me.NumericUpDownSr3.ReadOnly = True
        Me.NumericUpDownSr3.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr3.TabIndex = 498
        Me.NumericUpDownSr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr4
        '
        Me.NumericUpDownSr4.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr4.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr4.Location = New System.Drawing.Point(6, 129)
        Me.NumericUpDownSr4.Name = "NumericUpDownSr4"
        Me.NumericUpDownSr4.ReadOnly = True
        Me.NumericUpDownSr4.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr4.TabIndex = 497
        Me.NumericUpDownSr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr5
        '
        Me.NumericUpDownSr5.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr5.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr5.Location = New System.Drawing.Point(6, 156)
        Me.NumericUpDownSr5.Name = "NumericUpDownSr5"
        Me.NumericUpDownSr5.ReadOnly = True
        Me.NumericUpDownSr5.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr5.TabIndex = 496
        Me.NumericUpDownSr5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr6
        '
        Me.NumericUpDownSr6.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr6.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr6.Location = New System.Drawing.Point(6, 183)
        Me.NumericUpDownSr6.Name = "NumericUpDownSr6"
        Me.NumericUpDownSr6.ReadOnly = True
        Me.NumericUpDownSr6.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr6.TabIndex = 495
        Me.NumericUpDownSr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr7
        '
        Me.NumericUpDownSr7.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr7.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr7.Location = New System.Drawing.Point(6, 210)
        Me.NumericUpDownSr7.Name = "NumericUpDownSr7"
        Me.NumericUpDownSr7.ReadOnly = True
        Me.NumericUpDownSr7.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr7.TabIndex = 494
        Me.NumericUpDownSr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr8
        '
        Me.NumericUpDownSr8.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr8.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr8.Location = New System.Drawing.Point(6, 237)
        Me.NumericUpDownSr8.Name = "NumericUpDownSr8"
        Me.NumericUpDownSr8.ReadOnly = True
        Me.NumericUpDownSr8.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr8.TabIndex = 493
        Me.NumericUpDownSr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr9
        '
        Me.NumericUpDownSr9.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr9.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr9.Location = New System.Drawing.Point(6, 264)
        Me.NumericUpDownSr9.Name = "NumericUpDownSr9"
        Me.NumericUpDownSr9.ReadOnly = True
        Me.NumericUpDownSr9.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr9.TabIndex = 492
        Me.NumericUpDownSr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr10
        '
        Me.NumericUpDownSr10.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr10.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr10.Location = New System.Drawing.Point(6, 291)
        Me.NumericUpDownSr10.Name = "NumericUpDownSr10"
        Me.NumericUpDownSr10.ReadOnly = True
        Me.NumericUpDownSr10.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr10.TabIndex = 491
        Me.NumericUpDownSr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr2
        '
        Me.NumericUpDownSr2.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr2.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr2.Location = New System.Drawing.Point(6, 75)
        Me.NumericUpDownSr2.Name = "NumericUpDownSr2"
        Me.NumericUpDownSr2.ReadOnly = True
        Me.NumericUpDownSr2.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr2.TabIndex = 490
        Me.NumericUpDownSr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownSr1
        '
        Me.NumericUpDownSr1.AffichageFleches = NumericUpDownNoArrow.ModeAffichageFleche.QuandFocus
        Me.NumericUpDownSr1.BackColor = System.Drawing.SystemColors.Control
        Me.NumericUpDownSr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownSr1.Location = New System.Drawing.Point(6, 48)
        Me.NumericUpDownSr1.Name = "NumericUpDownSr1"
        Me.NumericUpDownSr1.ReadOnly = True
        Me.NumericUpDownSr1.Size = New System.Drawing.Size(55, 23)
        Me.NumericUpDownSr1.TabIndex = 489
        Me.NumericUpDownSr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutilsToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1354, 28)
        Me.MenuStrip1.TabIndex = 398
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OutilsToolStripMenuItem
        '
        Me.OutilsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem})
        Me.OutilsToolStripMenuItem.Name = "OutilsToolStripMenuItem"
        Me.OutilsToolStripMenuItem.Size = New System.Drawing.Size(59, 24)
        Me.OutilsToolStripMenuItem.Text = "&Outils"
        '
        'ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem
        '
        Me.ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MéthodeDeCotéKonrad2009ToolStripMenuItem, Me.MéthodeDeKerstenToolStripMenuItem})
        Me.ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.Name = "ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem"
        Me.ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.Size = New System.Drawing.Size(270, 26)
        Me.ChoixDeLaMéthodeDeCalculDeKuKfToolStripMenuItem.Text = "Méthode de calcul de Ku, Kf"
        '
        'MéthodeDeCotéKonrad2009ToolStripMenuItem
        '
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.Checked = True
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.CheckOnClick = True
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.Name = "MéthodeDeCotéKonrad2009ToolStripMenuItem"
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.Size = New System.Drawing.Size(295, 26)
        Me.MéthodeDeCotéKonrad2009ToolStripMenuItem.Text = "Méthode de Coté & Konrad, 2009"
        '
        'MéthodeDeKerstenToolStripMenuItem
        '
        Me.MéthodeDeKerstenToolStripMenuItem.CheckOnClick = True
        Me.MéthodeDeKerstenToolStripMenuItem.Name = "MéthodeDeKerstenToolStripMenuItem"
        Me.MéthodeDeKerstenToolStripMenuItem.Size = New System.Drawing.Size(295, 26)
        Me.MéthodeDeKerstenToolStripMenuItem.Text = "Méthode de Kersten, 1949"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuideUtilisateurToolStripMenuItem})
    End Sub

End Class
