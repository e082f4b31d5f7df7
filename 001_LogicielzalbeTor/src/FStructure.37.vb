Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the ten structure layers from the form into the temporary arrays, then derives the
    ''' structure values and the sub-layers from them. Every call rebuilds the arrays, so nothing
    ''' from an earlier save survives. Layer k always lands at index k, and index 0 keeps its ReDim
    ''' default.
    ''' </summary>
    Private Sub EnregistrerNiveauCouche()



        ' ReDim without Preserve drops the old arrays. With an upper bound of 10, each array has
        ' indices 0 to 10, which gives slots 1 to 10 for the layers. ParametreTemporaire and
        ' FASTemporaire are only reset here; this method never writes them itself, and the
        ' Enregistrer helpers below receive the layer index for their row.
        ReDim EpaisseurCoucheTemporaire(10)
        ' PoissonCoucheTemporaire is the only per-layer array here with a second dimension: 11
        ' rows (0 to 10) by 6 columns (0 to 5), 66 cells in all. Each layer block below fills
        ' columns 1 to 5 of its own row, so after a full pass 50 cells are written, as long as
        ' every combo index is between -1 and 3.
        ReDim PoissonCoucheTemporaire(10, 5)
        ' Thickness, Poisson and interface values come from NumericUpDown.Value, a Decimal that
        ' the control keeps between its Minimum and Maximum. The arrays receive that number
        ' converted to their own element type, and this method adds no further range check.
        ReDim InterfaceCoucheTemporaire(10)
        ' Material names come from three sources: the combo's displayed text, the bilingual
        ' literals chosen for the fourth list entry, and "Vide" for an empty layer. Unlike the
        ' other two, "Vide" is written the same way whichever language FHome has selected.
        ReDim MateriauCoucheTemporaire(10)
        ' None of the ten layer blocks below writes NiveauCoucheTemporaire or
        ' SousNiveauCoucheTemporaire, so when the blocks finish, both still hold only their ReDim
        ' defaults.
        ReDim NiveauCoucheTemporaire(10)
        ' SousNiveauCoucheTemporaire is cleared here at the start, while Subdivision_Zalreno is
        ' called only at the end, and none of the layer blocks writes it in between.
        ReDim SousNiveauCoucheTemporaire(10)
        ReDim ParametreTemporaire(10, 12)
        ' FASTemporaire has the same 11 by 6 shape as PoissonCoucheTemporaire, but no statement in
        ' this method writes any of its cells.
        ReDim FASTemporaire(10, 5)


        '-------------------------COUCHE 1------------------------------------------------------------------
        If ComboBoxCouche1.SelectedIndex = 0 Then
            ' The chain tests SelectedIndex 0 to 3 and -1 only, with no Else. If the list ever
            ' holds a fifth entry, choosing it leaves this layer at the ReDim defaults: Nothing
            ' for the material and zeros for thickness, Poisson and interface. The helper runs
            ' before any value for this layer is stored, and its "Tab1" string and index 1 must
            ' name the same layer.
            EnregistrerParametreEnrobe("Tab1", 1)
            ' ComboBox Text is the displayed entry, so the stored material name is in whatever
            ' language the list shows at save time.
            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            ' Thickness is read only in the four non-empty branches. The empty branch writes 0
            ' without reading NumericUpDownEpaisseur1, so a value left in that control while the
            ' combo has no selection is discarded.
            EpaisseurCoucheTemporaire(1) = NumericUpDownEpaisseur1.Value
            ' The form offers one Poisson value per layer, but the array keeps five columns per
            ' layer, and all five get that value. For example, 0.35 entered for layer 1 gives
            ' PoissonCoucheTemporaire(1, 1) through (1, 5) all equal to 0.35, while column 0 stays
            ' at its default.
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(1, j) = NumericUpDownPoisson1.Value
            Next
            ' Only the empty branch overrides the interface control, and it stores 1. For every
            ' chosen type the row takes whatever NumericUpDownInterface1 shows, which can be 0 if
            ' the control's range allows it.
            InterfaceCoucheTemporaire(1) = NumericUpDownInterface1.Value
        ElseIf ComboBoxCouche1.SelectedIndex = 1 Then
            ' The combo's index, not its text, picks the helper. Reordering or inserting list
            ' entries would therefore send a layer to a different helper, and change which branch
            ' stores its name, even though the displayed text looks the same.
            EnregistrerParametreGranulaire("Tab1", 1)
            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            EpaisseurCoucheTemporaire(1) = NumericUpDownEpaisseur1.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(1, j) = NumericUpDownPoisson1.Value
            Next
            InterfaceCoucheTemporaire(1) = NumericUpDownInterface1.Value
        ElseIf ComboBoxCouche1.SelectedIndex = 2 Then
            ' Each layer is one If/ElseIf chain on a single combo, so at most one Enregistrer
            ' helper runs per layer: exactly one for indices 0 to 3, and none for an empty layer.
            EnregistrerParametreSol("Tab1", 1)
            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            EpaisseurCoucheTemporaire(1) = NumericUpDownEpaisseur1.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(1, j) = NumericUpDownPoisson1.Value
            Next
            InterfaceCoucheTemporaire(1) = NumericUpDownInterface1.Value
        ElseIf ComboBoxCouche1.SelectedIndex = 3 Then
            ' The helper runs whichever radio button is checked; only the stored name below
            ' depends on that choice.
            EnregistrerParametreAutreCouche("Tab1", 1)
            ' Insulating is tested before draining, so if both were checked the layer would be
            ' named as insulating. If neither is checked, the combo text is kept, as for the other
            ' layer types.
            If RadioButtonCoucheIsolanteTab1.Checked = True Then
                ' The name is fixed as a literal in the language selected on FHome when this runs,
                ' so changing the language afterwards does not rename a saved layer. Code that
                ' matches material names has to accept both the French and the English text.
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(1) = "Couche isolante"
                Else
                    ' The English literals differ in capitalisation ("Insulating Layer" against
                    ' "Draining layer"), and the French pair differs from both. An exact string
                    ' comparison on saved names has to match each spelling and case as written
                    ' here.
                    MateriauCoucheTemporaire(1) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab1.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(1) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(1) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            End If
            ' Thickness, Poisson and interface are read the same way for every non-empty type;
            ' only the name and the helper differ between branches.
            EpaisseurCoucheTemporaire(1) = NumericUpDownEpaisseur1.Value
            ' Each For statement declares its own j, whose scope ends at Next. The many loops in
            ' this method therefore reuse the name without sharing a variable or carrying a value
            ' from one block to the next.
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(1, j) = NumericUpDownPoisson1.Value
            Next
            InterfaceCoucheTemporaire(1) = NumericUpDownInterface1.Value
        ElseIf ComboBoxCouche1.SelectedIndex = -1 Then
            ' An empty layer still gets a full row: material "Vide", thickness 0, Poisson 0.35 in
            ' all five columns and interface 1. Later code reading all ten rows therefore never
            ' meets an unset material, thickness, Poisson or interface value for an empty layer.
            MateriauCoucheTemporaire(1) = "Vide"
            ' ComboBoxCouche1.Text is not read in this branch. Anything typed into the combo
            ' without selecting a list entry is dropped, and the layer is saved as empty.
            EpaisseurCoucheTemporaire(1) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(1, j) = 0.35
            Next
            InterfaceCoucheTemporaire(1) = 1
        End If

        '-------------------------COUCHE 2------------------------------------------------------------------
        If ComboBoxCouche2.SelectedIndex = 0 Then
            ' Same layout as layer 1. Every control name, the "Tab2" string and the index 2 must
            ' refer to the same layer; a mismatched number writes this layer's data into another
            ' layer's slot without any error.
            EnregistrerParametreEnrobe("Tab2", 2)
            ' Rows are never compacted. If layer 1 is empty and layer 2 is the first list entry,
            ' row 1 is a "Vide" row and row 2 holds layer 2's data; nothing moves layer 2 up into
            ' row 1.
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            ' The thickness is a snapshot of NumericUpDownEpaisseur2 at the moment of saving. A
            ' change made to the control afterwards reaches the arrays only on the next call of
            ' this method.
            EpaisseurCoucheTemporaire(2) = NumericUpDownEpaisseur2.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(2, j) = NumericUpDownPoisson2.Value
            Next
            InterfaceCoucheTemporaire(2) = NumericUpDownInterface2.Value
        ElseIf ComboBoxCouche2.SelectedIndex = 1 Then
            ' No Try block surrounds the helper calls, so an exception from any of them stops the
            ' method at that point. The current layer and every later one keep their ReDim
            ' defaults, and calculo_Hbb and Subdivision_Zalreno are not called.
            EnregistrerParametreGranulaire("Tab2", 2)
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            EpaisseurCoucheTemporaire(2) = NumericUpDownEpaisseur2.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(2, j) = NumericUpDownPoisson2.Value
            Next
            InterfaceCoucheTemporaire(2) = NumericUpDownInterface2.Value
        ElseIf ComboBoxCouche2.SelectedIndex = 2 Then
            ' Layers are processed in increasing order. When this helper runs, row 1 is complete
            ' and rows 2 to 10 are still defaults, so anything it reads from these arrays reflects
            ' only the layer above.
            EnregistrerParametreSol("Tab2", 2)
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            EpaisseurCoucheTemporaire(2) = NumericUpDownEpaisseur2.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(2, j) = NumericUpDownPoisson2.Value
            Next
            InterfaceCoucheTemporaire(2) = NumericUpDownInterface2.Value
        ElseIf ComboBoxCouche2.SelectedIndex = 3 Then
            ' RadioButtonCoucheIsolanteTab2 and RadioButtonCoucheDrainanteTab2 belong to this
            ' layer's tab. Testing another tab's buttons here would name this layer from that
            ' other layer's choice.
            EnregistrerParametreAutreCouche("Tab2", 2)
            If RadioButtonCoucheIsolanteTab2.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    ' Example: layer 2 is the fourth list entry, the insulating button is checked
                    ' and French is selected, so the row reads "Couche isolante". The same choices
                    ' with English selected give "Insulating Layer".
                    ' EnregistrerParametreAutreCouche("Tab2", 2) runs in both cases.
                    MateriauCoucheTemporaire(2) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(2) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab2.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(2) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(2) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            End If
            EpaisseurCoucheTemporaire(2) = NumericUpDownEpaisseur2.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(2, j) = NumericUpDownPoisson2.Value
            Next
            InterfaceCoucheTemporaire(2) = NumericUpDownInterface2.Value
        ElseIf ComboBoxCouche2.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(2) = "Vide"
            ' A zero thickness lets an empty row drop out of any sum over the thicknesses. With
            ' layers 1 and 3 at 0.10 and 0.30 and layer 2 empty, rows 1 to 3 add to 0.10 + 0 +
            ' 0.30 = 0.40, the same total as without row 2.
            EpaisseurCoucheTemporaire(2) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(2, j) = 0.35
            Next
            InterfaceCoucheTemporaire(2) = 1
        End If

        '-------------------------COUCHE 3------------------------------------------------------------------
        If ComboBoxCouche3.SelectedIndex = 0 Then
            EnregistrerParametreEnrobe("Tab3", 3)
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            EpaisseurCoucheTemporaire(3) = NumericUpDownEpaisseur3.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(3, j) = NumericUpDownPoisson3.Value
            Next
            InterfaceCoucheTemporaire(3) = NumericUpDownInterface3.Value
        ElseIf ComboBoxCouche3.SelectedIndex = 1 Then
            ' Example: layer 3 is the second list entry, with thickness 0.25, Poisson 0.30 and
            ' interface 0. EnregistrerParametreGranulaire("Tab3", 3) runs first. Row 3 then gets
            ' the combo text, thickness 0.25, cells (3, 1) to (3, 5) all at 0.30, and interface 0.
            EnregistrerParametreGranulaire("Tab3", 3)
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            EpaisseurCoucheTemporaire(3) = NumericUpDownEpaisseur3.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(3, j) = NumericUpDownPoisson3.Value
            Next
            InterfaceCoucheTemporaire(3) = NumericUpDownInterface3.Value
        ElseIf ComboBoxCouche3.SelectedIndex = 2 Then
            ' EnregistrerParametreSol gets the same ("Tab3", 3) pair that the other helpers would
            ' get. Only the list index decides which of the four helpers receives it.
            EnregistrerParametreSol("Tab3", 3)
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            EpaisseurCoucheTemporaire(3) = NumericUpDownEpaisseur3.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(3, j) = NumericUpDownPoisson3.Value
            Next
            InterfaceCoucheTemporaire(3) = NumericUpDownInterface3.Value
        ElseIf ComboBoxCouche3.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab3", 3)
            ' FHome.ChangeToFrancais is read again in each block at the moment the name is
            ' assigned, not once at the top of the method.
            If RadioButtonCoucheIsolanteTab3.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(3) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(3) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab3.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(3) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(3) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            End If
            EpaisseurCoucheTemporaire(3) = NumericUpDownEpaisseur3.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(3, j) = NumericUpDownPoisson3.Value
            Next
            InterfaceCoucheTemporaire(3) = NumericUpDownInterface3.Value
        ElseIf ComboBoxCouche3.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(3) = "Vide"
            EpaisseurCoucheTemporaire(3) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(3, j) = 0.35
            Next
            InterfaceCoucheTemporaire(3) = 1
        End If

        '-------------------------COUCHE 4------------------------------------------------------------------
        If ComboBoxCouche4.SelectedIndex = 0 Then
            ' Each helper's first argument is "Tab" followed by the layer number, written as a
            ' fixed literal rather than built from the index. Renumbering a layer therefore means
            ' editing the string and the integer separately.
            EnregistrerParametreEnrobe("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            EpaisseurCoucheTemporaire(4) = NumericUpDownEpaisseur4.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(4, j) = NumericUpDownPoisson4.Value
            Next
            InterfaceCoucheTemporaire(4) = NumericUpDownInterface4.Value
        ElseIf ComboBoxCouche4.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            EpaisseurCoucheTemporaire(4) = NumericUpDownEpaisseur4.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(4, j) = NumericUpDownPoisson4.Value
            Next
            InterfaceCoucheTemporaire(4) = NumericUpDownInterface4.Value
        ElseIf ComboBoxCouche4.SelectedIndex = 2 Then
            ' The third list entry leads to EnregistrerParametreSol whichever row the layer sits
            ' in. No block limits which types may occupy which row.
            EnregistrerParametreSol("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            EpaisseurCoucheTemporaire(4) = NumericUpDownEpaisseur4.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(4, j) = NumericUpDownPoisson4.Value
            Next
            InterfaceCoucheTemporaire(4) = NumericUpDownInterface4.Value
        ElseIf ComboBoxCouche4.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab4", 4)
            ' With neither Tab4 radio button checked, the row keeps ComboBoxCouche4.Text, the
            ' fourth entry's display text. The same layer type can therefore be saved under three
            ' different names, depending on the buttons.
            If RadioButtonCoucheIsolanteTab4.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(4) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(4) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab4.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(4) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(4) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            End If
            EpaisseurCoucheTemporaire(4) = NumericUpDownEpaisseur4.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(4, j) = NumericUpDownPoisson4.Value
            Next
            InterfaceCoucheTemporaire(4) = NumericUpDownInterface4.Value
        ElseIf ComboBoxCouche4.SelectedIndex = -1 Then
            ' If only layers 1 to 3 are chosen, rows 4 to 10 each receive this same empty row.
            ' Seven of the ten rows then carry thickness 0, Poisson 0.35 and interface 1.
            MateriauCoucheTemporaire(4) = "Vide"
            EpaisseurCoucheTemporaire(4) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(4, j) = 0.35
            Next
            InterfaceCoucheTemporaire(4) = 1
        End If

        '-------------------------COUCHE 5------------------------------------------------------------------
        If ComboBoxCouche5.SelectedIndex = 0 Then
            ' No block compares one layer with another. Two adjacent layers may both be the first
            ' list entry, and each gets its own helper call and its own row.
            EnregistrerParametreEnrobe("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            EpaisseurCoucheTemporaire(5) = NumericUpDownEpaisseur5.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(5, j) = NumericUpDownPoisson5.Value
            Next
            InterfaceCoucheTemporaire(5) = NumericUpDownInterface5.Value
        ElseIf ComboBoxCouche5.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            EpaisseurCoucheTemporaire(5) = NumericUpDownEpaisseur5.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(5, j) = NumericUpDownPoisson5.Value
            Next
            InterfaceCoucheTemporaire(5) = NumericUpDownInterface5.Value
        ElseIf ComboBoxCouche5.SelectedIndex = 2 Then
            EnregistrerParametreSol("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            EpaisseurCoucheTemporaire(5) = NumericUpDownEpaisseur5.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(5, j) = NumericUpDownPoisson5.Value
            Next
            InterfaceCoucheTemporaire(5) = NumericUpDownInterface5.Value
        ElseIf ComboBoxCouche5.SelectedIndex = 3 Then
            ' The helper receives only the tab string and the index. The insulating or draining
            ' choice reaches the saved material name through the branch below, not through the
            ' helper's arguments.
            EnregistrerParametreAutreCouche("Tab5", 5)
            If RadioButtonCoucheIsolanteTab5.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(5) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(5) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab5.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(5) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(5) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            End If
            EpaisseurCoucheTemporaire(5) = NumericUpDownEpaisseur5.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(5, j) = NumericUpDownPoisson5.Value
            Next
            InterfaceCoucheTemporaire(5) = NumericUpDownInterface5.Value
        ElseIf ComboBoxCouche5.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(5) = "Vide"
            EpaisseurCoucheTemporaire(5) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(5, j) = 0.35
            Next
            InterfaceCoucheTemporaire(5) = 1
        End If

        '-------------------------COUCHE 6------------------------------------------------------------------
        If ComboBoxCouche6.SelectedIndex = 0 Then
            EnregistrerParametreEnrobe("Tab6", 6)
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = NumericUpDownEpaisseur6.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(6, j) = NumericUpDownPoisson6.Value
            Next
            InterfaceCoucheTemporaire(6) = NumericUpDownInterface6.Value
        ElseIf ComboBoxCouche6.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab6", 6)
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = NumericUpDownEpaisseur6.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(6, j) = NumericUpDownPoisson6.Value
            Next
            InterfaceCoucheTemporaire(6) = NumericUpDownInterface6.Value
        ElseIf ComboBoxCouche6.SelectedIndex = 2 Then
            ' SelectedIndex and Text are both read from ComboBoxCouche6 at save time. If the list
            ' text is shown in another language, the index still picks the helper, while the
            ' stored name takes the new display text.
            EnregistrerParametreSol("Tab6", 6)
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = NumericUpDownEpaisseur6.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(6, j) = NumericUpDownPoisson6.Value
            Next
            InterfaceCoucheTemporaire(6) = NumericUpDownInterface6.Value
        ElseIf ComboBoxCouche6.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab6", 6)
            If RadioButtonCoucheIsolanteTab6.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(6) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(6) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab6.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(6) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(6) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            End If
            EpaisseurCoucheTemporaire(6) = NumericUpDownEpaisseur6.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(6, j) = NumericUpDownPoisson6.Value
            Next
            InterfaceCoucheTemporaire(6) = NumericUpDownInterface6.Value
        ElseIf ComboBoxCouche6.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(6) = "Vide"
            EpaisseurCoucheTemporaire(6) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(6, j) = 0.35
            Next
            InterfaceCoucheTemporaire(6) = 1
        End If

        '-------------------------COUCHE 7------------------------------------------------------------------
        If ComboBoxCouche7.SelectedIndex = 0 Then
            EnregistrerParametreEnrobe("Tab7", 7)
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = NumericUpDownEpaisseur7.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(7, j) = NumericUpDownPoisson7.Value
            Next
            InterfaceCoucheTemporaire(7) = NumericUpDownInterface7.Value
        ElseIf ComboBoxCouche7.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab7", 7)
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = NumericUpDownEpaisseur7.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(7, j) = NumericUpDownPoisson7.Value
            Next
            InterfaceCoucheTemporaire(7) = NumericUpDownInterface7.Value
        ElseIf ComboBoxCouche7.SelectedIndex = 2 Then
            EnregistrerParametreSol("Tab7", 7)
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = NumericUpDownEpaisseur7.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(7, j) = NumericUpDownPoisson7.Value
            Next
            InterfaceCoucheTemporaire(7) = NumericUpDownInterface7.Value
        ElseIf ComboBoxCouche7.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab7", 7)
            ' If RadioButtonCoucheIsolanteTab7 is checked, the name ignores ComboBoxCouche7.Text
            ' entirely, so the fourth entry's own text is never saved for an insulating layer.
            If RadioButtonCoucheIsolanteTab7.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(7) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(7) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab7.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(7) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(7) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            End If
            EpaisseurCoucheTemporaire(7) = NumericUpDownEpaisseur7.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(7, j) = NumericUpDownPoisson7.Value
            Next
            InterfaceCoucheTemporaire(7) = NumericUpDownInterface7.Value
        ElseIf ComboBoxCouche7.SelectedIndex = -1 Then
            ' An empty layer 7 gets the same row as any other empty layer: "Vide", 0, five cells
            ' of 0.35, and 1. Empty rows can only be told apart by their index, not by their
            ' content.
            MateriauCoucheTemporaire(7) = "Vide"
            EpaisseurCoucheTemporaire(7) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(7, j) = 0.35
            Next
            InterfaceCoucheTemporaire(7) = 1
        End If

        '-------------------------COUCHE 8------------------------------------------------------------------
        If ComboBoxCouche8.SelectedIndex = 0 Then
            EnregistrerParametreEnrobe("Tab8", 8)
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = NumericUpDownEpaisseur8.Value
            For j As Integer = 1 To 5
                ' In row 8 of PoissonCoucheTemporaire, column 0 stays at its default and columns 1
                ' to 5 are equal. Code reading column 1 and code reading column 5 get the same
                ' value for any layer saved here.
                PoissonCoucheTemporaire(8, j) = NumericUpDownPoisson8.Value
            Next
            InterfaceCoucheTemporaire(8) = NumericUpDownInterface8.Value
        ElseIf ComboBoxCouche8.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab8", 8)
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = NumericUpDownEpaisseur8.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(8, j) = NumericUpDownPoisson8.Value
            Next
            InterfaceCoucheTemporaire(8) = NumericUpDownInterface8.Value
        ElseIf ComboBoxCouche8.SelectedIndex = 2 Then
            EnregistrerParametreSol("Tab8", 8)
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = NumericUpDownEpaisseur8.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(8, j) = NumericUpDownPoisson8.Value
            Next
            InterfaceCoucheTemporaire(8) = NumericUpDownInterface8.Value
        ElseIf ComboBoxCouche8.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab8", 8)
            If RadioButtonCoucheIsolanteTab8.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(8) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(8) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab8.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(8) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(8) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            End If
            EpaisseurCoucheTemporaire(8) = NumericUpDownEpaisseur8.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(8, j) = NumericUpDownPoisson8.Value
            Next
            InterfaceCoucheTemporaire(8) = NumericUpDownInterface8.Value
        ElseIf ComboBoxCouche8.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(8) = "Vide"
            EpaisseurCoucheTemporaire(8) = 0
            For j As Integer = 1 To 5
                ' The 0.35 for an empty layer is a literal written directly, not read from
                ' NumericUpDownPoisson8, so that control's value has no effect on an empty row.
                PoissonCoucheTemporaire(8, j) = 0.35
            Next
            InterfaceCoucheTemporaire(8) = 1
        End If

        '-------------------------COUCHE 9------------------------------------------------------------------
        If ComboBoxCouche9.SelectedIndex = 0 Then
            EnregistrerParametreEnrobe("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = NumericUpDownEpaisseur9.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(9, j) = NumericUpDownPoisson9.Value
            Next
            InterfaceCoucheTemporaire(9) = NumericUpDownInterface9.Value
        ElseIf ComboBoxCouche9.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = NumericUpDownEpaisseur9.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(9, j) = NumericUpDownPoisson9.Value
            Next
            InterfaceCoucheTemporaire(9) = NumericUpDownInterface9.Value
        ElseIf ComboBoxCouche9.SelectedIndex = 2 Then
            EnregistrerParametreSol("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = NumericUpDownEpaisseur9.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(9, j) = NumericUpDownPoisson9.Value
            Next
            InterfaceCoucheTemporaire(9) = NumericUpDownInterface9.Value
        ElseIf ComboBoxCouche9.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab9", 9)
            If RadioButtonCoucheIsolanteTab9.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(9) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(9) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab9.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(9) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(9) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            End If
            ' For the fourth entry, the numeric controls are read after the name is settled, so
            ' the values in row 9 are the same whichever radio button is checked.
            EpaisseurCoucheTemporaire(9) = NumericUpDownEpaisseur9.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(9, j) = NumericUpDownPoisson9.Value
            Next
            InterfaceCoucheTemporaire(9) = NumericUpDownInterface9.Value
        ElseIf ComboBoxCouche9.SelectedIndex = -1 Then
            MateriauCoucheTemporaire(9) = "Vide"
            EpaisseurCoucheTemporaire(9) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(9, j) = 0.35
            Next
            InterfaceCoucheTemporaire(9) = 1
        End If

        '-------------------------COUCHE 10------------------------------------------------------------------
        If ComboBoxCouche10.SelectedIndex = 0 Then
            ' Index 10 is the upper bound of every ReDim above. An eleventh layer would need
            ' larger arrays before a slot could be written for it.
            EnregistrerParametreEnrobe("Tab10", 10)
            ' The combo, the controls and "Tab10" all carry the two-digit number. A text search
            ' for "Tab1" also matches "Tab10", so edits made by searching must check which layer
            ' they hit.
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            EpaisseurCoucheTemporaire(10) = NumericUpDownEpaisseur10.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(10, j) = NumericUpDownPoisson10.Value
            Next
            ' Layer 10 is stored in row 10 exactly like the others; no case treats the last layer
            ' differently from layers 1 to 9. With all ten combos set, this completes 10
            ' materials, 10 thicknesses, 50 Poisson cells and 10 interface values.
            InterfaceCoucheTemporaire(10) = NumericUpDownInterface10.Value
        ElseIf ComboBoxCouche10.SelectedIndex = 1 Then
            EnregistrerParametreGranulaire("Tab10", 10)
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            EpaisseurCoucheTemporaire(10) = NumericUpDownEpaisseur10.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(10, j) = NumericUpDownPoisson10.Value
            Next
            InterfaceCoucheTemporaire(10) = NumericUpDownInterface10.Value
        ElseIf ComboBoxCouche10.SelectedIndex = 2 Then
            EnregistrerParametreSol("Tab10", 10)
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            EpaisseurCoucheTemporaire(10) = NumericUpDownEpaisseur10.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(10, j) = NumericUpDownPoisson10.Value
            Next
            InterfaceCoucheTemporaire(10) = NumericUpDownInterface10.Value
        ElseIf ComboBoxCouche10.SelectedIndex = 3 Then
            EnregistrerParametreAutreCouche("Tab10", 10)
            If RadioButtonCoucheIsolanteTab10.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(10) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(10) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab10.Checked = True Then
                If FHome.ChangeToFrancais.Checked = True Then
                    MateriauCoucheTemporaire(10) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(10) = "Draining layer"
                End If
            Else : MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            End If
            EpaisseurCoucheTemporaire(10) = NumericUpDownEpaisseur10.Value
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(10, j) = NumericUpDownPoisson10.Value
            Next
            InterfaceCoucheTemporaire(10) = NumericUpDownInterface10.Value
        ElseIf ComboBoxCouche10.SelectedIndex = -1 Then
            ' Same empty-layer defaults as the other nine blocks, so all ten rows are filled
            ' before the calculations below run.
            MateriauCoucheTemporaire(10) = "Vide"
            EpaisseurCoucheTemporaire(10) = 0
            For j As Integer = 1 To 5
                PoissonCoucheTemporaire(10, j) = 0.35
            Next
            InterfaceCoucheTemporaire(10) = 1
        End If

        'FIN DES NIVEAUX DE COUCHE
        '--------------------------CALCUL DEHBB SUR LA STRUCTURE EN COURS---------------------------------
        calculo_Hbb()
        ' These copies take DrainingLayer and InsulationLayer as they stand after calculo_Hbb and
        ' before Subdivision_Zalreno. Moving them below that call would record whatever it leaves
        ' in those fields instead.
        ModuleZalreno.DrainingLayer0 = ModuleZalreno.DrainingLayer
        ' DrainingLayer0 and InsulationLayer0 are written one after the other, after the same call
        ' of calculo_Hbb, so the two saved values always come from the same pass over the current
        ' structure.
        ModuleZalreno.InsulationLayer0 = ModuleZalreno.InsulationLayer

        'SUBDIVISION EN SOUS COUCHE
        Subdivision_Zalreno()


    End Sub
End Class
