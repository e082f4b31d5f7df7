' Prepares the results form when it loads: it clears earlier results, applies the interface
' language, defaults both year pickers to the current year and fills the depth lists from
' FinalResp.Zeval. Every evaluation depth goes into the depth list, but the granular-damage list
' gets only depths whose layer material is granular, matched by its French or English name.
Imports renriLio.Functions
Imports renriLio.General
Imports renriLio.MatlabOctaveLink

Partial Public Class frmResults
    Inherits System.Windows.Forms.Form

    Private Sub frmResults_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Clearing runs first so values from a previous run do not remain before the lists are
        ' refilled below.
        limpiarResultados()
        limpiarResultados_Reference()

        'call language.vb
        language_Load()

        'Show Value by default of NumericUpDownAnneeConstr
        NumericUpDownAnneeConstr.Value = Today.Year
        NumericUpDownAnneePass.Value = Today.Year

        'Adding FinalResp.Zeval on ComboBoxDepthDamageGranular and ComboBoxDepth
        For d = 0 To FinalResp.Zeval.Length - 1
            ComboBoxDepth.Items.Add(FinalResp.Zeval(d))

            'PADAM 41 01252023
            'Just a granular layer can be considered in the SMR method
            If Unpaved = True Then

                ' In the unpaved case, depth d is checked against layer d directly.
                If CalculSetup.StrChaussee.MateriauCouche(d) = "Matériaux granulaire" Or CalculSetup.StrChaussee.MateriauCouche(d) = "Granular material" Then
                    ComboBoxDepthDamageGranular.Items.Add(FinalResp.Zeval(d))
                End If

                'PADAM 211 10222021
                Panel4.Visible = False
                Panel5.Visible = False
                Panel6.Visible = False

                TabControl2.Visible = False
                TabPage3.Visible = False
                Chart1.Visible = False
                PlotViewDP_Prob.Visible = False
                Panel7.Visible = False

            Else
                ' In the paved case the layer index is shifted by i_AC - 1, so with i_AC = 3,
                ' depth 0 is checked against layer 2.
                If CalculSetup.StrChaussee.MateriauCouche(d + i_AC - 1) = "Matériaux granulaire" Or CalculSetup.StrChaussee.MateriauCouche(d + i_AC - 1) = "Granular material" Then
                    ComboBoxDepthDamageGranular.Items.Add(FinalResp.Zeval(d))
                End If

                'PADAM 211 10222021
                Panel4.Visible = True
                Panel5.Visible = True
                Panel6.Visible = True

                TabControl2.Visible = True
                TabPage3.Visible = True
                Chart1.Visible = True
                PlotViewDP_Prob.Visible = True
                Panel7.Visible = True

            End If
        Next

        ' Selections are set after the loop so each list starts on its first entry.
        ComboBoxDepth.SelectedIndex = 0

        ComboBoxStressType.SelectedIndex = 0

        ComboBoxTypeDamage.SelectedIndex = 0


        'PADAM 56 10092023
        'Select the first granular depth only if there is one
        If ComboBoxDepthDamageGranular.Items.Count <> 0 Then
            ' The granular list may stay empty, so an index is set only when it has items.
            ComboBoxDepthDamageGranular.SelectedIndex = 0
        End If

    End Sub


End Class
