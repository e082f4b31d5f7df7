' Handles the per-layer material options of the structure form and checks the layer stack before
' it is used. For tabs 2 to 10, the insulating, draining and reinforcement radio buttons choose
' which parameter box or "à venir" notice is visible. The insulation thickness is copied into the
' matching layer thickness control, and the other-material combo reloads parameters from that
' tab's own dataset. VerifierEpaisseurCouche counts the filled layers into NBCouche, sets the
' thickness of empty layers to zero and reports gaps through a rotating set of error labels.
' VerifierCouche clears the insulation flags and then sends each of the ten layer combos to the
' check for its material type.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number of layers in use, counted from layer 1 down to the first layer whose combo has no
    ''' selection. VerifierEpaisseurCouche sets it to a value from 0 to 10 and then uses it to find
    ''' filled layers that sit below a gap.
    ''' </summary>
    Private NBCouche As Integer

#Region "Modification Du Type De Matériau"

#Region "Couche 1 DataGridView"

#End Region

#Region "Couche 2 DataGridView"

    ''' <summary>
    ''' Tab1 has only the material combo handled here. Changing it refreshes the other-material
    ''' parameters from BD_renriLioDataSet1.
    ''' </summary>
    Private Sub ComboBoxAutreMateriauTab1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab1.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab1", BD_renriLioDataSet1)
    End Sub

#End Region

#Region "Couche 3 DataGridView"

    ''' <summary>
    ''' Tab2 controls belong to layer 2, as the thickness copy into NumericUpDownEpaisseur2 and the
    ''' "Tab2" / "Couche 2" pair in VerifierCouche show. Each TabN goes with BD_renriLioDataSetN.
    ''' Choosing insulation hides the "à venir" notice and shows the insulation box; unchecking only
    ''' hides the box again.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab2.CheckedChanged
        ' Acts only when the button becomes checked. The else branch runs when the button loses
        ' its check; it hides the insulation box but leaves the "à venir" notice as it is.
        If RadioButtonCoucheIsolanteTab2.Checked = True Then 'case isolant
            LabelAVenirTab2.Visible = False
            PictureBoxAVenirTab2.Visible = False
            FaireApparaitreCaseIsolant("Tab2")
            ' Parameters are read again from BD_renriLioDataSet2 each time insulation becomes
            ' checked, not only the first time it is chosen.
            DeterminerParametreAutreMateriau("Tab2", BD_renriLioDataSet2)
        Else
            FaireDisparaitreCaseIsolant("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the insulation handler, but for the draining box, and it reads
    ''' no dataset. Unchecking hides the draining box only.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab2.CheckedChanged
        If RadioButtonCoucheDrainanteTab2.Checked = True Then 'case drainante
            LabelAVenirTab2.Visible = False
            PictureBoxAVenirTab2.Visible = False
            FaireApparaitreCaseDrainante("Tab2")
        Else
            FaireDisparaitreCaseDrainante("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Reinforcement has no parameter box, so checking it only brings back the "à venir" notice.
    ''' Unchecking it changes nothing, and the notice stays until the insulating or draining handler
    ''' hides it when one of them becomes checked.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab2.CheckedChanged
        If RadioButtonCoucheRenforcementTab2.Checked = True Then
            LabelAVenirTab2.Visible = True
            PictureBoxAVenirTab2.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab2.ValueChanged
        ' Copies in one direction only, from the insulation thickness into the layer 2 thickness,
        ' and no handler here copies the value back. Setting NumericUpDown.Value outside the
        ' target's Minimum to Maximum range throws ArgumentOutOfRangeException, so
        ' NumericUpDownEpaisseur2 must accept every value the insulation control allows.
        NumericUpDownEpaisseur2.Value = NumericUpDownEpaisseurIsolantTab2.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab2.SelectedIndexChanged
        ' The tab name and the dataset must stay paired as Tab2 with BD_renriLioDataSet2, the same
        ' pairing the insulation handler of this tab uses.
        ActualiserParametreAutreMateriau("Tab2", BD_renriLioDataSet2)
    End Sub

#End Region

#Region "Couche 4 DataGridView"

    ''' <summary>
    ''' Layer 3 version of the Tab2 insulation handler. When checked, it hides the notice, shows the
    ''' insulation box and reads BD_renriLioDataSet3; when unchecked, it only hides the box.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab3.CheckedChanged
        If RadioButtonCoucheIsolanteTab3.Checked = True Then 'case isolant
            LabelAVenirTab3.Visible = False
            PictureBoxAVenirTab3.Visible = False
            FaireApparaitreCaseIsolant("Tab3")
            DeterminerParametreAutreMateriau("Tab3", BD_renriLioDataSet3)
        Else
            FaireDisparaitreCaseIsolant("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Draining box for Tab3. The notice is hidden when the button is checked but is not shown
    ''' again when it is unchecked.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab3.CheckedChanged
        If RadioButtonCoucheDrainanteTab3.Checked = True Then 'case drainante
            LabelAVenirTab3.Visible = False
            PictureBoxAVenirTab3.Visible = False
            FaireApparaitreCaseDrainante("Tab3")
        Else
            FaireDisparaitreCaseDrainante("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Only shows the notice, and nothing happens when reinforcement is unchecked.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab3.CheckedChanged
        If RadioButtonCoucheRenforcementTab3.Checked = True Then
            LabelAVenirTab3.Visible = True
            PictureBoxAVenirTab3.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab3.ValueChanged
        ' One-way copy into layer 3's thickness. NumericUpDownEpaisseur3 must have a range wide
        ' enough for the insulation value, or the assignment throws.
        NumericUpDownEpaisseur3.Value = NumericUpDownEpaisseurIsolantTab3.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab3.SelectedIndexChanged
        ' Tab3 is paired with BD_renriLioDataSet3, matching the insulation handler above.
        ActualiserParametreAutreMateriau("Tab3", BD_renriLioDataSet3)
    End Sub

#End Region

#Region "Couche 5 DataGridView"

    ''' <summary>
    ''' Layer 4 insulation. The parameter lookup runs after the box is shown and uses
    ''' BD_renriLioDataSet4.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab4.CheckedChanged
        If RadioButtonCoucheIsolanteTab4.Checked = True Then 'case isolant
            LabelAVenirTab4.Visible = False
            PictureBoxAVenirTab4.Visible = False
            FaireApparaitreCaseIsolant("Tab4")
            DeterminerParametreAutreMateriau("Tab4", BD_renriLioDataSet4)
        Else
            FaireDisparaitreCaseIsolant("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the Tab4 draining box as the button's checked state changes.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab4.CheckedChanged
        If RadioButtonCoucheDrainanteTab4.Checked = True Then 'case drainante
            LabelAVenirTab4.Visible = False
            PictureBoxAVenirTab4.Visible = False
            FaireApparaitreCaseDrainante("Tab4")
        Else
            FaireDisparaitreCaseDrainante("Tab4")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Tab4 notice. The insulating or draining handlers are the only ones that hide it
    ''' again.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab4.CheckedChanged
        If RadioButtonCoucheRenforcementTab4.Checked = True Then
            LabelAVenirTab4.Visible = True
            PictureBoxAVenirTab4.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab4.ValueChanged
        ' Example: entering 12 in the Tab4 insulation thickness sets NumericUpDownEpaisseur4 to
        ' 12. VerifierEpaisseurCouche later resets that value to 0 if ComboBoxCouche4 has no
        ' selection.
        NumericUpDownEpaisseur4.Value = NumericUpDownEpaisseurIsolantTab4.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab4.SelectedIndexChanged
        ' Refreshes Tab4's other-material parameters from BD_renriLioDataSet4 whenever the combo's
        ' selected index changes, including when the selection is cleared.
        ActualiserParametreAutreMateriau("Tab4", BD_renriLioDataSet4)
    End Sub

#End Region

#Region "Couche 6 DataGridView"

    ''' <summary>
    ''' Layer 5 insulation. Because it runs only on the checked transition, each re-selection
    ''' reloads the parameters from BD_renriLioDataSet5.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab5.CheckedChanged
        If RadioButtonCoucheIsolanteTab5.Checked = True Then 'case isolant
            LabelAVenirTab5.Visible = False
            PictureBoxAVenirTab5.Visible = False
            FaireApparaitreCaseIsolant("Tab5")
            DeterminerParametreAutreMateriau("Tab5", BD_renriLioDataSet5)
        Else
            FaireDisparaitreCaseIsolant("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Tab5 draining box. Unchecking it leaves the notice hidden.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab5.CheckedChanged
        If RadioButtonCoucheDrainanteTab5.Checked = True Then 'case drainante
            LabelAVenirTab5.Visible = False
            PictureBoxAVenirTab5.Visible = False
            FaireApparaitreCaseDrainante("Tab5")
        Else
            FaireDisparaitreCaseDrainante("Tab5")
        End If
    End Sub

    ''' <summary>
    ''' Brings back the Tab5 notice and never hides it.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab5.CheckedChanged
        If RadioButtonCoucheRenforcementTab5.Checked = True Then
            LabelAVenirTab5.Visible = True
            PictureBoxAVenirTab5.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab5.ValueChanged
        ' Keeps NumericUpDownEpaisseur5 equal to the insulation thickness, with the same range
        ' rule as the other layers.
        NumericUpDownEpaisseur5.Value = NumericUpDownEpaisseurIsolantTab5.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab5.SelectedIndexChanged
        ' Tab5 is paired with BD_renriLioDataSet5.
        ActualiserParametreAutreMateriau("Tab5", BD_renriLioDataSet5)
    End Sub

#End Region

#Region "Couche 7 DataGridView"

    ''' <summary>
    ''' Layer 6 insulation, using BD_renriLioDataSet6 for the parameter lookup.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab6.CheckedChanged
        If RadioButtonCoucheIsolanteTab6.Checked = True Then 'case isolant
            LabelAVenirTab6.Visible = False
            PictureBoxAVenirTab6.Visible = False
            FaireApparaitreCaseIsolant("Tab6")
            DeterminerParametreAutreMateriau("Tab6", BD_renriLioDataSet6)
        Else
            FaireDisparaitreCaseIsolant("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Tab6 draining box, following the same show and hide pattern as the other tabs.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab6.CheckedChanged
        If RadioButtonCoucheDrainanteTab6.Checked = True Then 'case drainante
            LabelAVenirTab6.Visible = False
            PictureBoxAVenirTab6.Visible = False
            FaireApparaitreCaseDrainante("Tab6")
        Else
            FaireDisparaitreCaseDrainante("Tab6")
        End If
    End Sub

    ''' <summary>
    ''' Tab6 notice. Checking this button shows it, and unchecking leaves it visible.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab6.CheckedChanged
        If RadioButtonCoucheRenforcementTab6.Checked = True Then
            LabelAVenirTab6.Visible = True
            PictureBoxAVenirTab6.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab6.ValueChanged
        ' One-way copy into NumericUpDownEpaisseur6.
        NumericUpDownEpaisseur6.Value = NumericUpDownEpaisseurIsolantTab6.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab6.SelectedIndexChanged
        ' Tab6 is paired with BD_renriLioDataSet6.
        ActualiserParametreAutreMateriau("Tab6", BD_renriLioDataSet6)
    End Sub

#End Region

#Region "Couche 8 DataGridView"

    ''' <summary>
    ''' Layer 7 insulation, reading BD_renriLioDataSet7 after the box is shown.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab7.CheckedChanged
        If RadioButtonCoucheIsolanteTab7.Checked = True Then 'case isolant
            LabelAVenirTab7.Visible = False
            PictureBoxAVenirTab7.Visible = False
            FaireApparaitreCaseIsolant("Tab7")
            DeterminerParametreAutreMateriau("Tab7", BD_renriLioDataSet7)
        Else
            FaireDisparaitreCaseIsolant("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Tab7 draining box, with no dataset read.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab7.CheckedChanged
        If RadioButtonCoucheDrainanteTab7.Checked = True Then 'case drainante
            LabelAVenirTab7.Visible = False
            PictureBoxAVenirTab7.Visible = False
            FaireApparaitreCaseDrainante("Tab7")
        Else
            FaireDisparaitreCaseDrainante("Tab7")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Tab7 notice only.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab7.CheckedChanged
        If RadioButtonCoucheRenforcementTab7.Checked = True Then
            LabelAVenirTab7.Visible = True
            PictureBoxAVenirTab7.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab7.ValueChanged
        ' Copies the insulation thickness into NumericUpDownEpaisseur7. Its range must cover the
        ' insulation control's range.
        NumericUpDownEpaisseur7.Value = NumericUpDownEpaisseurIsolantTab7.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab7.SelectedIndexChanged
        ' Tab7 is paired with BD_renriLioDataSet7.
        ActualiserParametreAutreMateriau("Tab7", BD_renriLioDataSet7)
    End Sub

#End Region

#Region "Couche 9 DataGridView"

    ''' <summary>
    ''' Layer 8 insulation, reading BD_renriLioDataSet8.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab8.CheckedChanged
        If RadioButtonCoucheIsolanteTab8.Checked = True Then 'case isolant
            LabelAVenirTab8.Visible = False
            PictureBoxAVenirTab8.Visible = False
            FaireApparaitreCaseIsolant("Tab8")
            DeterminerParametreAutreMateriau("Tab8", BD_renriLioDataSet8)
        Else
            FaireDisparaitreCaseIsolant("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' Tab8 draining box. The same tab key is passed to both the show and the hide helpers.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab8.CheckedChanged
        If RadioButtonCoucheDrainanteTab8.Checked = True Then 'case drainante
            LabelAVenirTab8.Visible = False
            PictureBoxAVenirTab8.Visible = False
            FaireApparaitreCaseDrainante("tab8")
        Else
            FaireDisparaitreCaseDrainante("tab8")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Tab8 notice. Unchecking it leaves the notice unchanged.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab8.CheckedChanged
        If RadioButtonCoucheRenforcementTab8.Checked = True Then
            LabelAVenirTab8.Visible = True
            PictureBoxAVenirTab8.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab8.ValueChanged
        ' One-way copy into NumericUpDownEpaisseur8.
        NumericUpDownEpaisseur8.Value = NumericUpDownEpaisseurIsolantTab8.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab8.SelectedIndexChanged
        ' Tab8 is paired with BD_renriLioDataSet8.
        ActualiserParametreAutreMateriau("Tab8", BD_renriLioDataSet8)
    End Sub

#End Region

#Region "Couche 10 DataGridView"

    ''' <summary>
    ''' Layer 9 insulation, reading BD_renriLioDataSet9.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab9.CheckedChanged
        If RadioButtonCoucheIsolanteTab9.Checked = True Then 'case isolant
            LabelAVenirTab9.Visible = False
            PictureBoxAVenirTab9.Visible = False
            FaireApparaitreCaseIsolant("Tab9")
            DeterminerParametreAutreMateriau("Tab9", BD_renriLioDataSet9)
        Else
            FaireDisparaitreCaseIsolant("Tab9")
        End If
    End Sub

    ''' <summary>
    ''' Tab9 draining box.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab9.CheckedChanged
        If RadioButtonCoucheDrainanteTab9.Checked = True Then 'case drainante
            LabelAVenirTab9.Visible = False
            PictureBoxAVenirTab9.Visible = False
            FaireApparaitreCaseDrainante("Tab9")
        Else
            FaireDisparaitreCaseDrainante("Tab9")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Tab9 notice only.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab9.CheckedChanged
        If RadioButtonCoucheRenforcementTab9.Checked = True Then
            LabelAVenirTab9.Visible = True
            PictureBoxAVenirTab9.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab9.ValueChanged
        ' One-way copy into NumericUpDownEpaisseur9, with the same range rule as the other layers.
        NumericUpDownEpaisseur9.Value = NumericUpDownEpaisseurIsolantTab9.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab9.SelectedIndexChanged
        ' Tab9 is paired with BD_renriLioDataSet9.
        ActualiserParametreAutreMateriau("Tab9", BD_renriLioDataSet9)
    End Sub

#End Region

#Region "Couche 11 DataGridView"

    ''' <summary>
    ''' Layer 10 insulation, the last tab, reading BD_renriLioDataSet10.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheIsolanteTab10.CheckedChanged
        If RadioButtonCoucheIsolanteTab10.Checked = True Then 'case isolant
            LabelAVenirTab10.Visible = False
            PictureBoxAVenirTab10.Visible = False
            FaireApparaitreCaseIsolant("Tab10")
            DeterminerParametreAutreMateriau("Tab10", BD_renriLioDataSet10)
        Else
            FaireDisparaitreCaseIsolant("Tab10")
        End If
    End Sub

    ''' <summary>
    ''' Tab10 draining box.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheDrainanteTab10.CheckedChanged
        If RadioButtonCoucheDrainanteTab10.Checked = True Then 'case drainante
            LabelAVenirTab10.Visible = False
            PictureBoxAVenirTab10.Visible = False
            FaireApparaitreCaseDrainante("Tab10")
        Else
            FaireDisparaitreCaseDrainante("Tab10")
        End If
    End Sub

    ''' <summary>
    ''' Shows the Tab10 notice and never hides it.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCoucheRenforcementTab10.CheckedChanged
        If RadioButtonCoucheRenforcementTab10.Checked = True Then
            LabelAVenirTab10.Visible = True
            PictureBoxAVenirTab10.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseurIsolantTab10.ValueChanged
        ' One-way copy into NumericUpDownEpaisseur10, the highest layer that
        ' VerifierEpaisseurCouche examines.
        NumericUpDownEpaisseur10.Value = NumericUpDownEpaisseurIsolantTab10.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutreMateriauTab10.SelectedIndexChanged
        ' Tab10 is paired with BD_renriLioDataSet10.
        ActualiserParametreAutreMateriau("Tab10", BD_renriLioDataSet10)
    End Sub

#End Region

#End Region

#Region "Verification des Couches"

    ''' <summary>
    ''' Finds how many layers form an unbroken stack from layer 1 and reports each filled layer
    ''' found below an empty one. Example: combos 1 to 3 and 5 are selected while 4 and 6 to 10 are
    ''' empty. The first loop sets NBCouche to 9, 8, 7, 6 and 5 for i = 10 down to 6, keeps 5 at the
    ''' filled i = 5, then sets 3 at i = 4. The second loop checks layers 4 to 10 and reports layer
    ''' 5.
    ''' </summary>
    Private Sub VerifierEpaisseurCouche()
        ' Looked up by name among the form's direct child controls. The layer combos and thickness
        ' controls must be direct children of this group box; otherwise a lookup below returns
        ' Nothing and reading its properties throws NullReferenceException.
        Dim GroupBox As GroupBox = Controls("GroupBoxMateriau")
        Dim LabelErreur As Label

        ' Starts at the full count, so when no combo is empty the result stays 10 and the gap loop
        ' below runs zero times, because it runs from 11 To 10.
        NBCouche = 10

        ' The descending order is what makes the count correct. Each empty layer overwrites
        ' NBCouche with i - 1, so the last write comes from the lowest empty layer. If layer 1 is
        ' empty, the result is 0.
        For i = 10 To 1 Step -1 'On Boucle afin de déterminer le nombre de couches utilisées
            If CType(GroupBox.Controls("ComboBoxCouche" & i), ComboBox).SelectedIndex = -1 Then
                ' The thickness of each empty layer is set to 0, including empty layers that sit
                ' between filled ones.
                CType(GroupBox.Controls("NumericUpDownEpaisseur" & i), NumericUpDown).Value = 0
                NBCouche = i - 1
            End If
        Next

        ' Starts just after the first gap. Any selected combo from here on means a filled layer
        ' sits below an empty one, and each such layer gets its own message.
        For i = NBCouche + 1 To 10 'Boucle afin de déterminer si la structure n'a pas d'espace vide
            If CType(GroupBox.Controls("ComboBoxCouche" & i), ComboBox).SelectedIndex <> -1 Then
                ' Picks the error label by its number inside GroupBoxInformation, so several
                ' errors in one pass land on consecutive labels.
                LabelErreur = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' Me.LabelErreur is the form's own member, not the local variable of the same name
                ' declared above. Both are made visible.
                Me.LabelErreur.Visible = True
                LabelErreur.Visible = True
                ' If neither French nor English is True, the label is still shown in red but keeps
                ' whatever text it already had.
                If French = True Then
                    LabelErreur.Text = "- Couche" & i & "- Veuillez remplir la Structure de la couches N°1 à 10 sans laisser d'espace vide"
                ElseIf English = True Then
                    LabelErreur.Text = "- Layer" & i & "- Please fill in the Structure of Layers 1 to 10 without leaving any empty space"
                End If
                LabelErreur.ForeColor = Color.Red
                ' Label numbers cycle through 1 to 8. After label 8 is used the counter reaches 9
                ' and is reset to 1, so a ninth error reuses label 1 and overwrites its text.
                NumeroLabelErreur += 1
                If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks each layer's parameters according to the material chosen in its combo. It passes the
    ''' tab that holds the parameters and the layer name used in messages. Index 0 means enrobé, 1
    ''' granulaire, 2 sol and 3 autre materiau. An index of -1 (no selection) or any higher index
    ''' skips the layer without a message.
    ''' </summary>
    Private Sub VerifierCouche()
        ' Both insulation flags are cleared before any layer is checked, so values left from an
        ' earlier verification do not carry into this one.
        StructureIsolant.PresenceIsolantMethode1 = False
        StructureIsolant.PresenceIsolantMethode2 = False

#Region "Couche 1"
        ' Layer 1 is checked exactly like the others, using Tab1 and the label Couche 1. Its tab
        ' has no radio-button handlers here, only the material combo.
        If ComboBoxCouche1.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab1", "Couche 1")
        End If
#End Region

#Region "Couche 2"
        ' The tab number is one lower than the region title number in the handlers above, but here
        ' it always matches the combo number: ComboBoxCouche2 uses Tab2 and Couche 2.
        If ComboBoxCouche2.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab2", "Couche 2")
        End If
#End Region

#Region "Couche 3"
        ' The layers are checked in order from 1 to 10, so messages from the parameter checks
        ' appear in layer order.
        If ComboBoxCouche3.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab3", "Couche 3")
        End If
#End Region

#Region "Couche 4"
        ' Each If chain tests the same combo up to four times and stops at the first match, so
        ' exactly one check runs for each index from 0 to 3.
        If ComboBoxCouche4.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab4", "Couche 4")
        End If
#End Region

#Region "Couche 5"
        ' Layer 5 follows the same mapping. Adding a fifth material to the combos would need a new
        ' branch in all ten blocks.
        If ComboBoxCouche5.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab5", "Couche 5")
        End If
#End Region

#Region "Couche 6"
        ' Layer 6. An empty combo here gets no message from this method; gaps are reported only by
        ' VerifierEpaisseurCouche.
        If ComboBoxCouche6.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab6", "Couche 6")
        End If
#End Region

#Region "Couche 7"
        ' Layer 7, using Tab7 and Couche 7.
        If ComboBoxCouche7.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab7", "Couche 7")
        End If
#End Region

#Region "Couche 8"
        ' Layer 8, using the same "Tab8" key that the insulation and combo handlers use.
        If ComboBoxCouche8.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab8", "Couche 8")
        End If
#End Region

#Region "Couche 9"
        ' Layer 9, using Tab9 and Couche 9.
        If ComboBoxCouche9.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab9", "Couche 9")
        End If
#End Region

#Region "Couche 10"
        ' Layer 10, the last layer. It is the same limit of 10 used by the loops in
        ' VerifierEpaisseurCouche.
        If ComboBoxCouche10.SelectedIndex = 0 Then 'case enrobé
            VerifierParametreEnrobe("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 1 Then 'case granulaire
            VerifierParametreGranulaire("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 2 Then 'case sol
            VerifierParametreSol("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 3 Then 'case autre materiau
            VerifierParametreAutreCouche("Tab10", "Couche 10")
        End If
#End Region

    End Sub

#End Region

End Class
