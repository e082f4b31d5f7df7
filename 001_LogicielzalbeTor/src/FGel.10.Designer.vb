Partial Class FGel
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownNu5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownNu1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownChi1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKs1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKf1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKu3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKu4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownKu5 As NumericUpDownNoArrow
End Class
