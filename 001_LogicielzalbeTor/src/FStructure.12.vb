' Recomputes one layer tab's drainage figures from its form controls and writes the results back
' to the same controls. A base ratio is scaled by each season's rate, passed through a logistic
' curve in log10 space to get a percent gain, and then combined with a time percentage and a fixed
' seasonal factor. Each intermediate is written to a TextBox and read back, so later steps use the
' rounded value. The unscaled gains are stored in FAS_Drenaje for use by other members of the
' class.
Imports System.Windows.Forms.DataVisualization.Charting
Partial Class FStructure
    Private Sub actualizarDrenaje(NomTab As String)
        Dim TauxFP, TauxEte, TauxAut, sdefFP, sdefEte, sdefAut As Double
        Dim GroupBoxProprieteCoucheAutre As GroupBox
        ' Every control is found by its base name plus NomTab, so the tab and its child controls
        ' must follow that naming scheme.
        GroupBoxProprieteCoucheAutre = CType(TabCouche.Controls(NomTab).Controls("GroupBoxProprieteCoucheAutre" + NomTab), GroupBox)
        ' If any lookup or conversion throws, the update stops there with no message, and fields
        ' written before that point keep their new values.
        Try

            sdefFP = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("TextAvgSR_SRref" + NomTab), TextBox).Text)
            TauxFP = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_FP" + NomTab), NumericUpDown).Value)
            ' All three seasons scale the same averaged ratio sdefFP. For example, a rate of 0.5
            ' on an average of 1.2 writes 0.6.
            CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_FP" + NomTab), TextBox).Text = Math.Round(TauxFP * sdefFP, 3)
            TauxEte = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_Ete" + NomTab), NumericUpDown).Value)
            CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_Ete" + NomTab), TextBox).Text = Math.Round(TauxEte * sdefFP, 3)
            TauxAut = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_Aut" + NomTab), NumericUpDown).Value)
            CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_Aut" + NomTab), TextBox).Text = Math.Round(TauxAut * sdefFP, 3)

            Dim A = -0.3123
            Dim B = 0.3
            Dim C = -0.0401
            Dim D = 6.8157
            Dim SR_de_Rinaldi As Double

            sdefFP = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_FP" + NomTab), TextBox).Text)
            TauxFP = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_FP" + NomTab), NumericUpDown).Value)
            ' 10^(A+(B-A)/(1+e^(C+D·x))). When x = 0 this is about 10^0 = 1, giving a gain of
            ' about 0. A large positive x tends to 10^A ≈ 0.487, and a large negative x tends to
            ' 10^B ≈ 1.995. With x = 0.6 − 0.5 = 0.1 it gives about 0.792.
            SR_de_Rinaldi = 10 ^ (A + ((B - A) / (1 + Math.Exp(C + D * (sdefFP - TauxFP)))))
            Dim Text_Gain_FP = CType(GroupBoxProprieteCoucheAutre.Controls("Text_Gain_FP" + NomTab), TextBox)
            ' The ratio becomes a percent change rounded to one decimal, for example 0.792 →
            ' −20.8. GainFP is read back from this text, so it carries that rounding.
            Text_Gain_FP.Text = Math.Round(((SR_de_Rinaldi - 1) * 100), 1)
            Dim GainFP = CDbl(Text_Gain_FP.Text)

            sdefEte = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_Ete" + NomTab), TextBox).Text)
            TauxEte = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_Ete" + NomTab), NumericUpDown).Value)
            SR_de_Rinaldi = 10 ^ (A + ((B - A) / (1 + Math.Exp(C + D * (sdefEte - TauxEte)))))
            Dim Text_Gain_Ete = CType(GroupBoxProprieteCoucheAutre.Controls("Text_Gain_Ete" + NomTab), TextBox)
            Text_Gain_Ete.Text = Math.Round(((SR_de_Rinaldi - 1) * 100), 1)
            Dim GainEte = CDbl(Text_Gain_Ete.Text)

            sdefAut = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRdef_Aut" + NomTab), TextBox).Text)
            TauxAut = CDbl(CType(GroupBoxProprieteCoucheAutre.Controls("Text_SRref_Aut" + NomTab), NumericUpDown).Value)
            SR_de_Rinaldi = 10 ^ (A + ((B - A) / (1 + Math.Exp(C + D * (sdefAut - TauxAut)))))

            Dim Text_Gain_Aut = CType(GroupBoxProprieteCoucheAutre.Controls("Text_Gain_Aut" + NomTab), TextBox)
            Text_Gain_Aut.Text = Math.Round(((SR_de_Rinaldi - 1) * 100), 1)
            Dim GainAut = CDbl(Text_Gain_Aut.Text)
            Dim CoeffFPto0 As Double

            ' The seasonal base factors are fixed at 0.82, 1 and 1.17. They are written to the
            ' form and read back rather than taken from user input.
            Dim Text_FactorS_sdr_FP = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_sdr_FP" + NomTab), TextBox)
            Dim FS_Sdr_initial = 0.82
            Text_FactorS_sdr_FP.Text = Math.Round(FS_Sdr_initial, 2)
            CoeffFPto0 = CDbl(Text_FactorS_sdr_FP.Text)

            Dim Text_FactorS_sdr_Ete = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_sdr_Ete" + NomTab), TextBox)
            Text_FactorS_sdr_Ete.Text = Math.Round(1, 2)
            Dim CoeffEteto0 = CDbl(Text_FactorS_sdr_Ete.Text)

            Dim Text_FactorS_sdr_Aut = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_sdr_Aut" + NomTab), TextBox)
            Dim FS_Sdr_Aut As Double = 1.17
            Text_FactorS_sdr_Aut.Text = Math.Round(FS_Sdr_Aut, 2)
            Dim CoeffAutto0 = CDbl(Text_FactorS_sdr_Aut.Text)

            Dim Text_FactorS_dr_FP = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_dr_FP" + NomTab), TextBox)
            ' The displayed factor is base × (1 + gain% × time%). For example, 0.82 × (1 − 0.208 ×
            ' 0.5) = 0.735. CoeffFPGain repeats the expression without the base factor.
            Text_FactorS_dr_FP.Text = Math.Round(CoeffFPto0 * (1 + GainFP / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_FP" + NomTab), NumericUpDown).Value / 100)), 3)
            Dim CoeffFPGain = (1 + GainFP / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_FP" + NomTab), NumericUpDown).Value / 100))

            Dim Text_FactorS_dr_Ete = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_dr_Ete" + NomTab), TextBox)
            Text_FactorS_dr_Ete.Text = Math.Round(CoeffEteto0 * (1 + GainEte / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_Ete" + NomTab), NumericUpDown).Value / 100)), 3)
            Dim CoeffEteGain = (1 + GainEte / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_Ete" + NomTab), NumericUpDown).Value / 100))

            Dim Text_FactorS_dr_Aut = CType(GroupBoxProprieteCoucheAutre.Controls("Text_FactorS_dr_Aut" + NomTab), TextBox)
            Text_FactorS_dr_Aut.Text = Math.Round(CoeffAutto0 * (1 + GainAut / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_Aut" + NomTab), NumericUpDown).Value / 100)), 3)
            Dim CoeffAutGain = (1 + GainAut / 100 * (CType(GroupBoxProprieteCoucheAutre.Controls("Text_Temps_Aut" + NomTab), NumericUpDown).Value / 100))

            ' ReDim without Preserve replaces any earlier contents on every call. Only slots 1 to
            ' 3 are filled below.
            ReDim FAS_Drenaje(3)

            Dim NumTab = CInt(NomTab.Substring(3))

            ' These stored values leave out the 0.82/1/1.17 base factors that the displayed dr
            ' factors include.
            FAS_Drenaje(1) = CoeffFPGain
            FAS_Drenaje(2) = CoeffEteGain
            FAS_Drenaje(3) = CoeffAutGain

        Catch ex As Exception
        End Try


    End Sub


End Class
