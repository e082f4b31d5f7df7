Partial Class FGel
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownSPo5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownA1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaF1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKappaU1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu4 As NumericUpDownNoArrow
End Class
