Partial Class FGel
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownSS6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSS1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownTeneurEau1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumiqueS1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique4 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique5 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique6 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique7 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique8 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique9 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique10 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique2 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownVolumique1 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo3 As NumericUpDownNoArrow
    Friend WithEvents NumericUpDownSPo4 As NumericUpDownNoArrow
End Class
