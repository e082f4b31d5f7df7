' Fills in the drainage fields of one layer tab and stores three per-season drainage factors in
' FAS_Drenaje. For each season (FP, Ete, Aut), a reference SR is scaled by an average ratio,
' turned into a percentage gain through a logistic curve in log space, and combined with a time
' percentage into a factor. Intermediate values are written to TextBoxes and read back, so later
' steps use the displayed, rounded numbers.
Imports OxyPlot
Imports OxyPlot.Series
Imports OxyPlot.WindowsForms
Imports OxyPlot.Axes


Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ' ##############################################################################################################################
#Region "Zone Drainage"

    Private Sub actualizarDrenaje(NomTab As String)

        Dim Gain, Flux, Avg, SRref, SRdef As Double

        ' This lookup runs before the Try, so a missing tab or group box throws to the caller,
        ' while a missing control inside the group box is caught silently and stops the update
        ' partway.
        Dim gr As GroupBox = CType(CType(TabCouche.Controls(NomTab), TabPage).Controls.Item("GroupBoxProprieteCoucheAutre" & NomTab), GroupBox)

        Try
            ' CDbl reads the text in the culture it was written in.
            Avg = CDbl(CType(gr.Controls.Item("TextAvgSR_SRref" & NomTab), TextBox).Text)

            ' ----------------------------
            SRref = Val(CType(gr.Controls.Item("Text_SRref_FP" & NomTab), NumericUpDown).Value)
            ' SRdef is SRref scaled by Avg and rounded to three decimals; for example, SRref 0.5
            ' with Avg 0.8 gives 0.4. These writes must come before the gain block, which reads
            ' SRdef back from these TextBoxes.
            SRdef = Math.Round(SRref * Avg, 3)
            CType(gr.Controls.Item("Text_SRdef_FP" & NomTab), TextBox).Text = SRdef
            ' ----------------------------
            SRref = Val(CType(gr.Controls.Item("Text_SRref_Ete" & NomTab), NumericUpDown).Value)
            SRdef = Math.Round(SRref * Avg, 3)
            CType(gr.Controls.Item("Text_SRdef_Ete" & NomTab), TextBox).Text = SRdef
            ' ----------------------------
            SRref = Val(CType(gr.Controls.Item("Text_SRref_Aut" & NomTab), NumericUpDown).Value)
            SRdef = Math.Round(SRref * Avg, 3)
            CType(gr.Controls.Item("Text_SRdef_Aut" & NomTab), TextBox).Text = SRdef
            ' ---------------------------------------------------------------------------------------------------------------------------------------
            Dim c As Double = -0.3123
            ' c and d bound the exponent of Flux, so the gain stays between about -51% and +99.5%.
            ' With Beta and Gamma as set, equal SRdef and SRref give a gain of 0.0.
            Dim d As Double = 0.3
            Dim Beta As Double = -0.0401
            Dim Gamma As Double = 6.8157
            SRdef = CDbl(CType(gr.Controls.Item("Text_SRdef_FP" & NomTab), TextBox).Text)
            SRref = Val(CType(gr.Controls.Item("Text_SRref_FP" & NomTab), NumericUpDown).Value)
            ' For example, SRref 0.5 and SRdef 0.4 give Beta + Gamma × (-0.1) = -0.7217 and an
            ' exponent of -0.3123 + 0.6123 / 1.4859 = 0.0998. So Flux is about 1.258 and the gain
            ' shown is 25.8.
            Flux = 10 ^ (c + (d - c) / (1 + Math.Exp(Beta + Gamma * (SRdef - SRref))))
            Dim TxtGain As TextBox = CType(gr.Controls.Item("Text_Gain_FP" & NomTab), TextBox) : TxtGain.Text = Math.Round((Flux - 1) * 100, 1)
            ' Gain is read back from the TextBox, so the factor below uses the one-decimal value.
            Gain = CDbl(TxtGain.Text)
            ' ----------------------------
            SRdef = CDbl(CType(gr.Controls.Item("Text_SRdef_Ete" & NomTab), TextBox).Text)
            SRref = Val(CType(gr.Controls.Item("Text_SRref_Ete" & NomTab), NumericUpDown).Value)
            Flux = 10 ^ (c + (d - c) / (1 + Math.Exp(Beta + Gamma * (SRdef - SRref))))
            Dim TxtGaine As TextBox = CType(gr.Controls.Item("Text_Gain_Ete" & NomTab), TextBox) : TxtGaine.Text = Math.Round((Flux - 1) * 100, 1)
            Dim Ggain As Double = CDbl(TxtGaine.Text)
            ' ----------------------------
            SRdef = CDbl(CType(gr.Controls.Item("Text_SRdef_Aut" & NomTab), TextBox).Text)
            SRref = Val(CType(gr.Controls.Item("Text_SRref_Aut" & NomTab), NumericUpDown).Value)
            Flux = 10 ^ (c + (d - c) / (1 + Math.Exp(Beta + Gamma * (SRdef - SRref))))
            Dim TxtGaina As TextBox = CType(gr.Controls.Item("Text_Gain_Aut" & NomTab), TextBox) : TxtGaina.Text = Math.Round((Flux - 1) * 100, 1)
            Dim Ggaina As Double = CDbl(TxtGaina.Text)

            ' ---------------------------------------------------------------------------------------------------------------------------------------
            ' ----------------------------
            Dim TxtFactorSFP As TextBox = CType(gr.Controls.Item("Text_FactorS_sdr_FP" & NomTab), TextBox) : TxtFactorSFP.Text = Format(0.82, "0.00")
            Dim FactorSFP As Double = CDbl(TxtFactorSFP.Text)
            Dim TxtFactorSete As TextBox = CType(gr.Controls.Item("Text_FactorS_sdr_Ete" & NomTab), TextBox) : TxtFactorSete.Text = Format(1, "0.00")
            Dim FactorSEte As Double = CDbl(TxtFactorSete.Text)
            Dim TxtFactorSaut As TextBox = CType(gr.Controls.Item("Text_FactorS_sdr_Aut" & NomTab), TextBox) : TxtFactorSaut.Text = Format(1.17, "0.00")
            Dim FactorSAut As Double = CDbl(TxtFactorSaut.Text)
            ' ----------------------------
            Dim TxtFactorFP As TextBox = CType(gr.Controls.Item("Text_FactorS_dr_FP" & NomTab), TextBox)
            ' The displayed factor is the seasonal constant times (1 + gain% × time%). For
            ' example, gain 25.8 with time 50 gives 1.129, shown for FP as 0.82 × 1.129 = 0.926.
            TxtFactorFP.Text = Math.Round(FactorSFP * (1 + (Gain / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_FP" & NomTab), NumericUpDown).Value / 100))), 3)
            ' FactorFP has neither the seasonal constant nor the rounding, and this value is the
            ' one stored in FAS_Drenaje.
            Dim FactorFP As Double = 1 + (Gain / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_FP" & NomTab), NumericUpDown).Value / 100))
            ' -------------------------
            Dim TxtFactorEte As TextBox = CType(gr.Controls.Item("Text_FactorS_dr_Ete" & NomTab), TextBox)
            TxtFactorEte.Text = Math.Round(FactorSEte * (1 + (Ggain / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_Ete" & NomTab), NumericUpDown).Value / 100))), 3)
            Dim FactorEte As Double = 1 + (Ggain / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_Ete" & NomTab), NumericUpDown).Value / 100))
            ' ---------------------------
            Dim TxtFactorAut As TextBox = CType(gr.Controls.Item("Text_FactorS_dr_Aut" & NomTab), TextBox)
            TxtFactorAut.Text = Math.Round(FactorSAut * (1 + (Ggaina / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_Aut" & NomTab), NumericUpDown).Value / 100))), 3)
            Dim FactorAut As Double = 1 + (Ggaina / 100 * Convert.ToDouble(CType(gr.Controls.Item("Text_Temps_Aut" & NomTab), NumericUpDown).Value / 100))

            ' The array is resized only after every value is computed, so an earlier exception
            ' leaves its previous contents intact. Index 0 is never set.
            ReDim FAS_Drenaje(3)
            Dim Rg As Integer = CInt(Val(NomTab.Substring(3)))

            FAS_Drenaje(1) = FactorFP
            FAS_Drenaje(2) = FactorEte
            FAS_Drenaje(3) = FactorAut

        Catch ex As Exception
        End Try
    End Sub

#End Region  ' Zone Drainage
    ' ##############################################################################################################################

End Class
