Imports System.Data.SqlTypes
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series
Imports OxyPlot.WindowsForms

Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the ten layer rows of the form into the temporary arrays, row n into slot n, then
    ''' runs calculo_Hbb and Subdivision_Erdrick on them. Each row goes through the same choice on
    ''' its combo box index: 0 for asphalt mix, 1 for granular material, 2 for soil, 3 for another
    ''' layer, and -1 when nothing is selected. Any other index matches no branch. That slot then
    ''' keeps the defaults left by the ReDim: no material name, thickness 0, Poisson 0 and interface
    ''' 0.
    ''' </summary>
    Private Sub EnregistrerNiveauCouche()
        'Couche temporaire pour la subdivision
        ReDim EpaisseurCoucheTemporaire(10)
        ' The second dimension runs 0 to 5. Column 0 is never written here and stays 0 for every
        ' layer.
        ReDim PoissonCoucheTemporaire(10, 5)
        ' ReDim without Preserve builds a fresh array on every call, so a row left untouched this
        ' time cannot keep a value stored by an earlier call. Index 0 exists in each array, but no
        ' branch below writes it; rows are numbered from 1.
        ReDim InterfaceCoucheTemporaire(10)
        ' Every one of the five branches of a row writes a material name. After the ten blocks, a
        ' name is missing only for a row whose combo box index lies outside -1 to 3.
        ReDim MateriauCoucheTemporaire(10)
        ' NiveauCoucheTemporaire and SousNiveauCoucheTemporaire are emptied here but assigned
        ' nowhere in this method's own body. Anything they hold afterwards was put there by the
        ' helpers, calculo_Hbb or Subdivision_Erdrick, all of which run after this reset.
        ReDim NiveauCoucheTemporaire(10)
        ReDim SousNiveauCoucheTemporaire(10)
        ' ParametreTemporaire and FASTemporaire are only reset in this method and are not written
        ' directly by it.
        ReDim ParametreTemporaire(10, 12)
        ' FASTemporaire has the same shape as PoissonCoucheTemporaire, rows 0 to 10 and columns 0
        ' to 5. ParametreTemporaire has thirteen columns per row, 0 to 12.
        ReDim FASTemporaire(10, 5)
        ' Only rows whose material is granular get a type. For asphalt mix, soil, other layers and
        ' empty rows the slot stays Nothing.
        ReDim TypecoucheTemporaire(10)

        'On enregistre les niveaux des couches initiales

        If ComboBoxCouche1.SelectedIndex = 0 Then
            ' The tab name and the layer number are passed as a pair and must match, Tab1 with 1
            ' up to Tab10 with 10. The helper runs after the ReDim, so whatever it stores in the
            ' temporary arrays survives this call.
            EnregistrerParametreEnrobe("Tab1", 1)
            'Enrobés bitumineux (module)

            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            EpaisseurCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownEpaisseur1.Value)

            ' The single Poisson value on the form is copied into columns 1 to 5. When a layer is
            ' read from the form, its five entries are always equal.
            For Nu As Integer = 1 To 5
                ' The control is read and converted again on each of the five passes. Nothing
                ' changes it between passes, so all five results are identical.
                PoissonCoucheTemporaire(1, Nu) = System.Convert.ToDouble(NumericUpDownPoisson1.Value)
            Next Nu

            ' The interface value is stored as the control shows it. The only fixed interface code
            ' in this method is the 1 given to empty rows.
            InterfaceCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownInterface1.Value)

        ElseIf ComboBoxCouche1.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab1", 1)
            ' A granular row stores two texts: the layer combo box text as its material name here,
            ' and the granular type text two lines below.
            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            ' The parameter helper has already returned by this point. While it ran, slot 1 of the
            ' thickness, Poisson and interface arrays still held the zeros from the ReDim.
            EpaisseurCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownEpaisseur1.Value)
            ' The displayed text of the granular type combo box is stored, not its index.
            TypecoucheTemporaire(1) = ComboBoxGranulaireTab1.Text

            ' For example, a Poisson control showing 0.3 leaves PoissonCoucheTemporaire(1, 1) to
            ' (1, 5) at 0.3 and PoissonCoucheTemporaire(1, 0) at 0.
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(1, Nu) = System.Convert.ToDouble(NumericUpDownPoisson1.Value)
            Next Nu

            ' The granular type set above does not change how the interface is read; it comes from
            ' the same control as in the other branches.
            InterfaceCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownInterface1.Value)

        ElseIf ComboBoxCouche1.SelectedIndex = 2 Then

            ' The soil branch writes no granular type, so TypecoucheTemporaire(1) stays Nothing
            ' for a soil layer.
            EnregistrerParametreSol("Tab1", 1)
            ' The soil name is whatever ComboBoxCouche1 displays. No fixed string is substituted,
            ' unlike the insulating and draining names chosen in the next branch.
            MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            EpaisseurCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownEpaisseur1.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(1, Nu) = System.Convert.ToDouble(NumericUpDownPoisson1.Value)
            Next Nu

            ' Apart from the helper, this branch fills exactly the same slots as the asphalt
            ' branch. A soil row and an asphalt row therefore differ here only in their text and
            ' in what their helpers store.
            InterfaceCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownInterface1.Value)

        ElseIf ComboBoxCouche1.SelectedIndex = 3 Then

            ' The parameter helper runs before the radio buttons are examined. It receives the
            ' same tab and layer number whether the layer ends up named insulating, draining or by
            ' its combo box text.
            EnregistrerParametreAutreCouche("Tab1", 1)

            ' The insulating button is tested first, so if both buttons report checked the layer
            ' is named insulating. The stored name follows the French flag: the same layer gives
            ' "Couche isolante" in French and "Insulating Layer" otherwise. A comparison against
            ' one spelling only will miss the other language.
            If RadioButtonCoucheIsolanteTab1.Checked = True Then
                ' French is read when this method runs. Switching the flag later leaves names
                ' already stored unchanged until the method is called again.
                If French = True Then
                    ' The strings are fixed literals, so the stored name does not depend on what
                    ' ComboBoxCouche1 shows for this row.
                    MateriauCoucheTemporaire(1) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(1) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab1.Checked = True Then
                ' The draining name is reached only when the insulating button is unchecked. For
                ' example, with the draining button checked and French False, the slot gets
                ' "Draining layer".
                If French = True Then
                    ' The French strings and "Draining layer" keep lowercase after the first word,
                    ' while "Insulating Layer" capitalises Layer. An exact, case-sensitive
                    ' comparison must use these spellings.
                    MateriauCoucheTemporaire(1) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(1) = "Draining layer"
                End If
            Else
                ' With neither radio button checked, the combo box text is kept, as for the other
                ' materials.
                MateriauCoucheTemporaire(1) = ComboBoxCouche1.Text
            End If

            ' The radio buttons decide the name only. Thickness, Poisson and interface are read
            ' from the row's controls whichever button is checked.
            EpaisseurCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownEpaisseur1.Value)
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(1, Nu) = System.Convert.ToDouble(NumericUpDownPoisson1.Value)
            Next Nu
            InterfaceCoucheTemporaire(1) = System.Convert.ToDouble(NumericUpDownInterface1.Value)

        ElseIf ComboBoxCouche1.SelectedIndex = -1 Then

            ' With no material selected, the slot gets the literal "Vide" in both languages,
            ' thickness 0, a fixed Poisson of 0.35 in all five columns and an interface of 1. None
            ' of the thickness, Poisson or interface controls of that row are read in this case.
            MateriauCoucheTemporaire(1) = "Vide"
            ' A zero thickness keeps the empty row as a slot with no depth instead of removing it,
            ' so every later row keeps its own index.
            EpaisseurCoucheTemporaire(1) = 0
            For Nu As Integer = 1 To 5
                ' With ComboBoxCouche1 unset, row 1 of PoissonCoucheTemporaire ends as 0, 0.35,
                ' 0.35, 0.35, 0.35, 0.35 for columns 0 to 5.
                PoissonCoucheTemporaire(1, Nu) = 0.35
            Next Nu
            ' An empty row and a row whose index matches no branch are told apart here: the empty
            ' row gets interface 1, while the unmatched one keeps 0.
            InterfaceCoucheTemporaire(1) = 1 'ATTENTION code d'interface

        End If

        'Couche 2 ****************************

        If ComboBoxCouche2.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab2", 2)
            ' Rows 2 to 10 repeat the layer 1 pattern, each with its own combo box, numeric
            ' controls, tab name and radio buttons. A change to how one row is stored has to be
            ' made in all ten blocks, or rows will disagree.
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            ' Each block tests only its own combo box, so row 2 is stored the same way whether row
            ' 1 was filled, empty or unmatched.
            EpaisseurCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownEpaisseur2.Value)

            For Nu As Integer = 1 To 5
                ' For example, NumericUpDownPoisson2 at 0.4 sets PoissonCoucheTemporaire(2, 1)
                ' through (2, 5) to 0.4. Row 1's entries are not touched by this loop.
                PoissonCoucheTemporaire(2, Nu) = System.Convert.ToDouble(NumericUpDownPoisson2.Value)
            Next Nu

            InterfaceCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownInterface2.Value)

        ElseIf ComboBoxCouche2.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab2", 2)
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            EpaisseurCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownEpaisseur2.Value)
            ' Only this row's own granular combo box is read, so the type stored for row 2 never
            ' depends on ComboBoxGranulaireTab1 or any other tab.
            TypecoucheTemporaire(2) = ComboBoxGranulaireTab2.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(2, Nu) = System.Convert.ToDouble(NumericUpDownPoisson2.Value)
            Next Nu

            InterfaceCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownInterface2.Value)

        ElseIf ComboBoxCouche2.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab2", 2)
            ' SelectedIndex is read again by each ElseIf. For index 2 the property is evaluated
            ' three times before this branch runs, and for -1 five times, all giving the same
            ' value.
            MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            ' Trace: ComboBoxCouche2 at index 2 with thickness 300, Poisson 0.45 and interface 1
            ' stores 300 in EpaisseurCoucheTemporaire(2), 0.45 in five Poisson entries and 1 in
            ' InterfaceCoucheTemporaire(2). TypecoucheTemporaire(2) is left Nothing.
            EpaisseurCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownEpaisseur2.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(2, Nu) = System.Convert.ToDouble(NumericUpDownPoisson2.Value)
            Next Nu

            InterfaceCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownInterface2.Value)

        ElseIf ComboBoxCouche2.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab2", 2)
            ' Row 2 has its own pair of radio buttons, so a button checked on another tab has no
            ' effect on this row's name.
            If RadioButtonCoucheIsolanteTab2.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(2) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(2) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab2.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(2) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(2) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(2) = ComboBoxCouche2.Text
            End If
            EpaisseurCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownEpaisseur2.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(2, Nu) = System.Convert.ToDouble(NumericUpDownPoisson2.Value)
            Next Nu

            InterfaceCoucheTemporaire(2) = System.Convert.ToDouble(NumericUpDownInterface2.Value)

        ElseIf ComboBoxCouche2.SelectedIndex = -1 Then

            ' An empty row 2 stays between rows 1 and 3 as a "Vide" slot. Rows 3 to 10 are still
            ' read, so gaps inside the stack are kept rather than closed up.
            MateriauCoucheTemporaire(2) = "Vide"
            EpaisseurCoucheTemporaire(2) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(2, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(2) = 1 'ATTENTION code d'interface

        End If

        'Couche 3 ****************************

        If ComboBoxCouche3.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab3", 3)
            ' The asphalt name is the combo text of row 3. The parameter helper called just above
            ' receives only "Tab3" and 3, not this text.
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            ' For example, NumericUpDownEpaisseur3 showing 150 gives EpaisseurCoucheTemporaire(3)
            ' = 150.0, with no rounding or scaling on the way.
            EpaisseurCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownEpaisseur3.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(3, Nu) = System.Convert.ToDouble(NumericUpDownPoisson3.Value)
            Next Nu

            InterfaceCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownInterface3.Value)

        ElseIf ComboBoxCouche3.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab3", 3)
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            EpaisseurCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownEpaisseur3.Value)
            ' The granular type is written between the thickness and the Poisson loop. These
            ' writes touch different arrays, so their order among themselves does not matter.
            TypecoucheTemporaire(3) = ComboBoxGranulaireTab3.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(3, Nu) = System.Convert.ToDouble(NumericUpDownPoisson3.Value)
            Next Nu

            InterfaceCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownInterface3.Value)

        ElseIf ComboBoxCouche3.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab3", 3)
            MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            EpaisseurCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownEpaisseur3.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(3, Nu) = System.Convert.ToDouble(NumericUpDownPoisson3.Value)
            Next Nu

            InterfaceCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownInterface3.Value)

        ElseIf ComboBoxCouche3.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab3", 3)
            ' If the insulating button of Tab3 is checked and French is True, slot 3 gets "Couche
            ' isolante" whatever ComboBoxCouche3 shows.
            If RadioButtonCoucheIsolanteTab3.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(3) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(3) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab3.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(3) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(3) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(3) = ComboBoxCouche3.Text
            End If
            EpaisseurCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownEpaisseur3.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(3, Nu) = System.Convert.ToDouble(NumericUpDownPoisson3.Value)
            Next Nu

            InterfaceCoucheTemporaire(3) = System.Convert.ToDouble(NumericUpDownInterface3.Value)

        ElseIf ComboBoxCouche3.SelectedIndex = -1 Then

            MateriauCoucheTemporaire(3) = "Vide"
            EpaisseurCoucheTemporaire(3) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(3, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(3) = 1 'ATTENTION code d'interface
        End If

        'Couche 4 ****************************

        If ComboBoxCouche4.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            ' A thickness of 0 read here gives the same value as an empty row, yet the material
            ' name still sets this row apart from a "Vide" slot.
            EpaisseurCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownEpaisseur4.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(4, Nu) = System.Convert.ToDouble(NumericUpDownPoisson4.Value)
            Next Nu

            InterfaceCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownInterface4.Value)

        ElseIf ComboBoxCouche4.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            EpaisseurCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownEpaisseur4.Value)
            TypecoucheTemporaire(4) = ComboBoxGranulaireTab4.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(4, Nu) = System.Convert.ToDouble(NumericUpDownPoisson4.Value)
            Next Nu

            InterfaceCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownInterface4.Value)

        ElseIf ComboBoxCouche4.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab4", 4)
            MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            EpaisseurCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownEpaisseur4.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(4, Nu) = System.Convert.ToDouble(NumericUpDownPoisson4.Value)
            Next Nu

            InterfaceCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownInterface4.Value)

        ElseIf ComboBoxCouche4.SelectedIndex = 3 Then

            ' If this or any other helper call throws, the exception leaves this method at once.
            ' The rest of this row is not stored, later rows are not read, and neither calculo_Hbb
            ' nor Subdivision_Erdrick runs.
            EnregistrerParametreAutreCouche("Tab4", 4)
            If RadioButtonCoucheIsolanteTab4.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(4) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(4) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab4.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(4) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(4) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(4) = ComboBoxCouche4.Text
            End If
            EpaisseurCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownEpaisseur4.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(4, Nu) = System.Convert.ToDouble(NumericUpDownPoisson4.Value)
            Next Nu

            InterfaceCoucheTemporaire(4) = System.Convert.ToDouble(NumericUpDownInterface4.Value)

        ElseIf ComboBoxCouche4.SelectedIndex = -1 Then

            ' Empty rows add thickness 0, so a sum over EpaisseurCoucheTemporaire(1) to (10)
            ' counts only rows that were read from their controls.
            MateriauCoucheTemporaire(4) = "Vide"
            EpaisseurCoucheTemporaire(4) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(4, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(4) = 1 'ATTENTION code d'interface
        End If
        'Couche 5 ****************************
        If ComboBoxCouche5.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            ' With rows 1 to 5 given thicknesses 40, 60, 200, 300 and 500, slots 1 to 5 hold
            ' exactly those numbers. No cumulative depth such as 1100 is formed in this method.
            EpaisseurCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownEpaisseur5.Value)
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(5, Nu) = System.Convert.ToDouble(NumericUpDownPoisson5.Value)
            Next Nu
            InterfaceCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownInterface5.Value)

        ElseIf ComboBoxCouche5.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            EpaisseurCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownEpaisseur5.Value)
            TypecoucheTemporaire(5) = ComboBoxGranulaireTab5.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(5, Nu) = System.Convert.ToDouble(NumericUpDownPoisson5.Value)
            Next Nu

            InterfaceCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownInterface5.Value)

        ElseIf ComboBoxCouche5.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab5", 5)
            MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            EpaisseurCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownEpaisseur5.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(5, Nu) = System.Convert.ToDouble(NumericUpDownPoisson5.Value)
            Next Nu

            InterfaceCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownInterface5.Value)

        ElseIf ComboBoxCouche5.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab5", 5)
            If RadioButtonCoucheIsolanteTab5.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(5) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(5) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab5.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(5) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(5) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(5) = ComboBoxCouche5.Text
            End If
            EpaisseurCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownEpaisseur5.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(5, Nu) = System.Convert.ToDouble(NumericUpDownPoisson5.Value)
            Next Nu

            InterfaceCoucheTemporaire(5) = System.Convert.ToDouble(NumericUpDownInterface5.Value)

        ElseIf ComboBoxCouche5.SelectedIndex = -1 Then

            ' Setting ComboBoxCouche5 back to no selection and calling again turns slot 5 into a
            ' "Vide" slot. Nothing from the earlier material survives, because of the ReDim at the
            ' top.
            MateriauCoucheTemporaire(5) = "Vide"
            EpaisseurCoucheTemporaire(5) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(5, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(5) = 1 'ATTENTION code d'interface

        End If

        'Couche 6 ****************************

        If ComboBoxCouche6.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab6", 6)
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownEpaisseur6.Value)

            For Nu As Integer = 1 To 5
                ' No range check is made on the Poisson value in this method. The control's own
                ' Minimum and Maximum are the only limits on the five copies.
                PoissonCoucheTemporaire(6, Nu) = System.Convert.ToDouble(NumericUpDownPoisson6.Value)
            Next Nu

            ' The same holds for the interface: whatever NumericUpDownInterface6 allows reaches
            ' InterfaceCoucheTemporaire(6) unchanged.
            InterfaceCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownInterface6.Value)

        ElseIf ComboBoxCouche6.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab6", 6)
            ' Trace: ComboBoxCouche6 at index 1, thickness 250 and Poisson 0.35 store the combo
            ' text in MateriauCoucheTemporaire(6), 250 in EpaisseurCoucheTemporaire(6), the
            ' granular text in TypecoucheTemporaire(6) and 0.35 in PoissonCoucheTemporaire(6, 1)
            ' to (6, 5).
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownEpaisseur6.Value)
            TypecoucheTemporaire(6) = ComboBoxGranulaireTab6.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(6, Nu) = System.Convert.ToDouble(NumericUpDownPoisson6.Value)
            Next Nu

            InterfaceCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownInterface6.Value)

        ElseIf ComboBoxCouche6.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab6", 6)
            MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            EpaisseurCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownEpaisseur6.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(6, Nu) = System.Convert.ToDouble(NumericUpDownPoisson6.Value)
            Next Nu

            InterfaceCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownInterface6.Value)

        ElseIf ComboBoxCouche6.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab6", 6)
            If RadioButtonCoucheIsolanteTab6.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(6) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(6) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab6.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(6) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(6) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(6) = ComboBoxCouche6.Text
            End If
            EpaisseurCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownEpaisseur6.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(6, Nu) = System.Convert.ToDouble(NumericUpDownPoisson6.Value)
            Next Nu

            InterfaceCoucheTemporaire(6) = System.Convert.ToDouble(NumericUpDownInterface6.Value)

        ElseIf ComboBoxCouche6.SelectedIndex = -1 Then

            ' An empty row 6 and a soil row 6 with Poisson 0.35 end with identical Poisson
            ' entries. The name "Vide", the zero thickness and interface 1 are what set the empty
            ' row apart.
            MateriauCoucheTemporaire(6) = "Vide"
            EpaisseurCoucheTemporaire(6) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(6, Nu) = 0.35
            Next Nu
            ' The same code 1 is written for every empty row in all ten blocks, so changing it
            ' means editing ten lines.
            InterfaceCoucheTemporaire(6) = 1 'ATTENTION code d'interface

        End If
        'Couche 7 ****************************

        If ComboBoxCouche7.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab7", 7)
            ' Index 0 selects the asphalt helper for every row, so the order of items in all ten
            ' layer lists must agree with this mapping for the right helper to run.
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownEpaisseur7.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(7, Nu) = System.Convert.ToDouble(NumericUpDownPoisson7.Value)
            Next Nu

            InterfaceCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownInterface7.Value)

        ElseIf ComboBoxCouche7.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab7", 7)
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownEpaisseur7.Value)
            ' Within this method, only this line writes TypecoucheTemporaire(7). A later call with
            ' row 7 set to soil leaves the slot at Nothing through the ReDim.
            TypecoucheTemporaire(7) = ComboBoxGranulaireTab7.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(7, Nu) = System.Convert.ToDouble(NumericUpDownPoisson7.Value)
            Next Nu

            InterfaceCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownInterface7.Value)

        ElseIf ComboBoxCouche7.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab7", 7)
            MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            EpaisseurCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownEpaisseur7.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(7, Nu) = System.Convert.ToDouble(NumericUpDownPoisson7.Value)
            Next Nu

            InterfaceCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownInterface7.Value)

        ElseIf ComboBoxCouche7.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab7", 7)
            ' The Tab7 buttons are read only when ComboBoxCouche7 is at index 3. For any other
            ' index their state has no effect on what row 7 stores.
            If RadioButtonCoucheIsolanteTab7.Checked = True Then
                If French = True Then
                    ' With French True and the insulating button of Tab7 checked,
                    ' MateriauCoucheTemporaire(7) becomes "Couche isolante", and ComboBoxCouche7's
                    ' own text is not stored anywhere by this method.
                    MateriauCoucheTemporaire(7) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(7) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab7.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(7) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(7) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(7) = ComboBoxCouche7.Text
            End If
            EpaisseurCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownEpaisseur7.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(7, Nu) = System.Convert.ToDouble(NumericUpDownPoisson7.Value)
            Next Nu

            InterfaceCoucheTemporaire(7) = System.Convert.ToDouble(NumericUpDownInterface7.Value)

        ElseIf ComboBoxCouche7.SelectedIndex = -1 Then

            ' Any of the ten rows can be empty. With rows 7 to 10 all unset, slots 7 to 10 hold
            ' "Vide", 0, 0.35 and 1, and the method still goes on to calculo_Hbb.
            MateriauCoucheTemporaire(7) = "Vide"
            EpaisseurCoucheTemporaire(7) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(7, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(7) = 1 'ATTENTION code d'interface

        End If
        'Couche 8 ****************************

        If ComboBoxCouche8.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab8", 8)
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownEpaisseur8.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(8, Nu) = System.Convert.ToDouble(NumericUpDownPoisson8.Value)
            Next Nu

            InterfaceCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownInterface8.Value)

        ElseIf ComboBoxCouche8.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab8", 8)
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownEpaisseur8.Value)
            TypecoucheTemporaire(8) = ComboBoxGranulaireTab8.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(8, Nu) = System.Convert.ToDouble(NumericUpDownPoisson8.Value)
            Next Nu

            InterfaceCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownInterface8.Value)

        ElseIf ComboBoxCouche8.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab8", 8)
            ' A soil choice is not limited to the bottom of the stack. At row 8 it is stored in
            ' slot 8 even if rows 9 and 10 hold other materials.
            MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            EpaisseurCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownEpaisseur8.Value)

            For Nu As Integer = 1 To 5
                ' The loop fixes the row index at 8 and varies only the column, so it fills row 8
                ' and no other.
                PoissonCoucheTemporaire(8, Nu) = System.Convert.ToDouble(NumericUpDownPoisson8.Value)
            Next Nu

            InterfaceCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownInterface8.Value)

        ElseIf ComboBoxCouche8.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab8", 8)
            If RadioButtonCoucheIsolanteTab8.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(8) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(8) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab8.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(8) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(8) = "Draining layer"
                End If
            Else
                ' This fallback exists only at index 3. Rows at indices 0 to 2 always take the
                ' combo text, with no radio button involved.
                MateriauCoucheTemporaire(8) = ComboBoxCouche8.Text
            End If
            EpaisseurCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownEpaisseur8.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(8, Nu) = System.Convert.ToDouble(NumericUpDownPoisson8.Value)
            Next Nu

            InterfaceCoucheTemporaire(8) = System.Convert.ToDouble(NumericUpDownInterface8.Value)

        ElseIf ComboBoxCouche8.SelectedIndex = -1 Then

            MateriauCoucheTemporaire(8) = "Vide"
            EpaisseurCoucheTemporaire(8) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(8, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(8) = 1 'ATTENTION code d'interface

        End If
        'Couche 9 ****************************

        If ComboBoxCouche9.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownEpaisseur9.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(9, Nu) = System.Convert.ToDouble(NumericUpDownPoisson9.Value)
            Next Nu

            InterfaceCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownInterface9.Value)

        ElseIf ComboBoxCouche9.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownEpaisseur9.Value)
            ' Between the ReDim and this line TypecoucheTemporaire(9) is Nothing, and this is the
            ' only line in this method's body that writes it.
            TypecoucheTemporaire(9) = ComboBoxGranulaireTab9.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(9, Nu) = System.Convert.ToDouble(NumericUpDownPoisson9.Value)
            Next Nu

            InterfaceCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownInterface9.Value)

        ElseIf ComboBoxCouche9.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab9", 9)
            MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            EpaisseurCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownEpaisseur9.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(9, Nu) = System.Convert.ToDouble(NumericUpDownPoisson9.Value)
            Next Nu

            ' Interfaces are stored per row without comparing neighbours, so row 9's value does
            ' not depend on what row 10 holds.
            InterfaceCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownInterface9.Value)

        ElseIf ComboBoxCouche9.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab9", 9)
            If RadioButtonCoucheIsolanteTab9.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(9) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(9) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab9.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(9) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(9) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(9) = ComboBoxCouche9.Text
            End If
            EpaisseurCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownEpaisseur9.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(9, Nu) = System.Convert.ToDouble(NumericUpDownPoisson9.Value)
            Next Nu

            InterfaceCoucheTemporaire(9) = System.Convert.ToDouble(NumericUpDownInterface9.Value)

        ElseIf ComboBoxCouche9.SelectedIndex = -1 Then

            MateriauCoucheTemporaire(9) = "Vide"
            EpaisseurCoucheTemporaire(9) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(9, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(9) = 1 'ATTENTION code d'interface

        End If
        'Couche 10 ****************************

        If ComboBoxCouche10.SelectedIndex = 0 Then

            'Enrobés bitumineux (module)
            EnregistrerParametreEnrobe("Tab10", 10)
            ' Row 10 uses the highest index the ReDim bounds allow. An eleventh row would need
            ' every bound above raised first.
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            ' For a full stack of ten asphalt rows, this is the last thickness written before
            ' calculo_Hbb. EpaisseurCoucheTemporaire(1) to (10) each hold their own row's control
            ' value.
            EpaisseurCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownEpaisseur10.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(10, Nu) = System.Convert.ToDouble(NumericUpDownPoisson10.Value)
            Next Nu

            InterfaceCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownInterface10.Value)

        ElseIf ComboBoxCouche10.SelectedIndex = 1 Then

            'Matériau granulaire
            EnregistrerParametreGranulaire("Tab10", 10)
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            EpaisseurCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownEpaisseur10.Value)
            ' ComboBoxGranulaireTab10 is read only when row 10 is granular. With row 10 at any
            ' other index, its selection is ignored.
            TypecoucheTemporaire(10) = ComboBoxGranulaireTab10.Text

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(10, Nu) = System.Convert.ToDouble(NumericUpDownPoisson10.Value)
            Next Nu

            InterfaceCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownInterface10.Value)

        ElseIf ComboBoxCouche10.SelectedIndex = 2 Then

            'Sol
            EnregistrerParametreSol("Tab10", 10)
            MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            EpaisseurCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownEpaisseur10.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(10, Nu) = System.Convert.ToDouble(NumericUpDownPoisson10.Value)
            Next Nu

            InterfaceCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownInterface10.Value)

        ElseIf ComboBoxCouche10.SelectedIndex = 3 Then

            EnregistrerParametreAutreCouche("Tab10", 10)
            If RadioButtonCoucheIsolanteTab10.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(10) = "Couche isolante"
                Else
                    MateriauCoucheTemporaire(10) = "Insulating Layer"
                End If
            ElseIf RadioButtonCoucheDrainanteTab10.Checked = True Then
                If French = True Then
                    MateriauCoucheTemporaire(10) = "Couche drainante"
                Else
                    MateriauCoucheTemporaire(10) = "Draining layer"
                End If
            Else
                MateriauCoucheTemporaire(10) = ComboBoxCouche10.Text
            End If
            EpaisseurCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownEpaisseur10.Value)

            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(10, Nu) = System.Convert.ToDouble(NumericUpDownPoisson10.Value)
            Next Nu

            InterfaceCoucheTemporaire(10) = System.Convert.ToDouble(NumericUpDownInterface10.Value)

        ElseIf ComboBoxCouche10.SelectedIndex = -1 Then

            ' After this block all ten slots have been decided. Slot 0 of every array is still at
            ' its ReDim default when calculo_Hbb starts.
            MateriauCoucheTemporaire(10) = "Vide"
            EpaisseurCoucheTemporaire(10) = 0
            For Nu As Integer = 1 To 5
                PoissonCoucheTemporaire(10, Nu) = 0.35
            Next Nu
            InterfaceCoucheTemporaire(10) = 1 'ATTENTION code d'interface

        End If

        ' Called only after all ten slots have been written, so it sees the complete set of rows
        ' from this call.
        calculo_Hbb()

        ' These copies are taken after calculo_Hbb returns and before Subdivision_Erdrick starts.
        ' They keep DrainingLayer and InsulationLayer as they stand between the two calls, so
        ' moving these lines changes which values are kept.
        DrainingLayer0 = DrainingLayer
        ' Both copies read fields that this method never writes directly. Only the calculo_Hbb
        ' call stands between the ten row blocks and these assignments.
        InsulationLayer0 = InsulationLayer

        ' Runs last, after the layer arrays are filled and the two layer flags have been copied.
        Subdivision_Erdrick()

    End Sub

End Class
