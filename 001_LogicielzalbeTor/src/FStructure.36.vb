' Validates the settings of each layer tab on the structure form and reports each problem by
' filling the next free error label in the information group box. VerifierParametreAutreCouche
' checks the "other" layer type on one tab and calls VerifierEpaisseurProtectionMethode1 when
' protection method 1 is chosen. VerifierEpaisseurLimiteCouche sets the thickness spinner's step
' and turns its value red and bold when it leaves the EpaisseurCoucheMini/EpaisseurCoucheMax range
' for that layer. Every error path shares the form-level counter NumeroLabelErreur, which cycles
' through labels LabelErreur1 to LabelErreur8. Option Compare Text makes the material-name
' comparisons below case-insensitive.
Option Compare Text

Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tab is the name of both the tab page and the suffix of its child controls, and Couche is the
    ''' layer caption placed at the start of each message. More than one error can be reported for
    ''' the same tab in one call, and each one uses a new label.
    ''' </summary>
    Private Sub VerifierParametreAutreCouche(ByVal Tab As String, ByVal Couche As String)
        Dim TabPage As TabPage
        Dim GroupBoxAutre As GroupBox
        Dim GroupBoxPropriétéAutre As GroupBox
        Dim GroupBoxTypeCouche As GroupBox
        Dim ComboBox As ComboBox
        Dim RadioButtonIsolante As RadioButton
        Dim RadioButtonDrainante As RadioButton
        Dim RadioButtonRenforcement As RadioButton
        Dim RadioButtonMethode1 As RadioButton
        Dim RadioButtonMethode2 As RadioButton
        Dim LabelErreur As Label

        ' The child controls are found by name built from Tab, so the designer names must follow
        ' the "<prefix><Tab>" pattern for these lookups to return controls.
        TabPage = TabCouche.Controls(Tab)

        GroupBoxAutre = TabPage.Controls.Item("GroupBoxTypeCoucheAutre" + Tab)
        RadioButtonIsolante = GroupBoxAutre.Controls.Item("RadioButtonCoucheIsolante" + Tab)

        'Si la couche isolante est choisie, on vérifie qu'il y a un matériau de sélectionner
        If RadioButtonIsolante.Checked = True Then
            ' These controls are only looked up when the insulating type is selected, because the
            ' material and protection methods only apply to that type.
            GroupBoxPropriétéAutre = TabPage.Controls.Item("GroupBoxProprieteCoucheAutre" + Tab)
            ComboBox = GroupBoxPropriétéAutre.Controls.Item("ComboBoxAutreMateriau" + Tab)
            RadioButtonMethode1 = GroupBoxPropriétéAutre.Controls.Item("RadioButtonMethode1" + Tab)
            RadioButtonMethode2 = GroupBoxPropriétéAutre.Controls.Item("RadioButtonMethode2" + Tab)

            ' SelectedIndex -1 means no material is picked. In that case the protection-method
            ' check is skipped, so the user only sees the material error first.
            If ComboBox.SelectedIndex = -1 Then
                ' The label is picked from NumeroLabelErreur, and the form's own LabelErreur
                ' control is also made visible.
                LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                Me.LabelErreur.Visible = True
                LabelErreur.Visible = True
                ' The text is only written when French or English is checked on the home form. If
                ' neither is checked, the label keeps whatever text it had before.
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelErreur.Text = "- " + Couche + "- Selectionner un matériau dans la liste disponible"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    LabelErreur.Text = "- " + Couche + "- Select a material from the available list"
                End If
                LabelErreur.ForeColor = Color.Red
                NumeroLabelErreur += 1
                ' The counter wraps from 9 back to 1, so only labels 1 to 8 are used. After eight
                ' errors, the ninth overwrites label 1.
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If
            Else
                ' At least one of the two protection methods must be selected once a material is
                ' chosen.
                If RadioButtonMethode1.Checked = False And RadioButtonMethode2.Checked = False Then
                    LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    Me.LabelErreur.Visible = True
                    LabelErreur.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelErreur.Text = "- " + Couche + "- Choisir au moins une méthode de protection"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreur.Text = "- " + Couche + "- Choose at least one method of protection"
                    End If
                    LabelErreur.ForeColor = Color.Red
                    NumeroLabelErreur += 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
                ' Method 1 also needs enough granular thickness at or above this layer, which the
                ' called routine checks.
                If RadioButtonMethode1.Checked = True Then
                    VerifierEpaisseurProtectionMethode1(Tab)
                End If
            End If
        End If

        GroupBoxAutre = TabPage.Controls.Item("GroupBoxTypeCoucheAutre" + Tab)
        RadioButtonDrainante = GroupBoxAutre.Controls.Item("RadioButtonCoucheDrainante" + Tab)
        RadioButtonRenforcement = GroupBoxAutre.Controls.Item("RadioButtonCoucheRenforcement" + Tab)

        ' The reinforcement type is refused outright with a "not yet available" message.
        If RadioButtonRenforcement.Checked = True Then
            LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                LabelErreur.Text = "- " + Couche + "- Cette option n'est pas encore disponible, selectionner un autre matériau"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelErreur.Text = "- " + Couche + "- This option is not yet available, select another material"
            End If
            LabelErreur.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If

        ' When none of the three type buttons is checked, a separate "select a type" error is
        ' raised. This can follow the errors above in the same call.
        If RadioButtonIsolante.Checked = False And RadioButtonDrainante.Checked = False And RadioButtonRenforcement.Checked = False Then
            LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                LabelErreur.Text = "- " + Couche + "- Selectionner un type de matériau"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelErreur.Text = "- " + Couche + "- Select a type of material"
            End If
            LabelErreur.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks one layer's thickness against its limits and changes how the spinner looks. It does
    ''' not add to the error labels.
    ''' </summary>
    Private Sub VerifierEpaisseurLimiteCouche(ByVal Tab As String)

        Dim NumericUpDownEpaisseur As NumericUpDown
        Dim GroupBoxPropriété As GroupBox
        Dim ComboBoxCouche As ComboBox
        Dim ComboBoxEnrobé As ComboBox
        Dim i As Integer
        Dim EpaisseurCouche(10) As Double

        ' The layer number is the text after the third character of the tab name, for example
        ' "Tab3" gives 3 and "Tab10" gives 10. The string is converted to Integer implicitly.
        i = Mid(Tab, 4)

        NumericUpDownEpaisseur = Me.GroupBoxMateriau.Controls.Item("NumericUpDownEpaisseur" & i)
        ' Only index i of the local array is filled. It holds the spinner value so it can be
        ' compared with the limit arrays at the same index.
        EpaisseurCouche(i) = NumericUpDownEpaisseur.Value

        GroupBoxPropriété = GroupBoxMateriau.Controls.Item("GroupBoxPropriété" & Tab)
        ComboBoxCouche = GroupBoxMateriau.Controls.Item("ComboBoxCouche" & i)
        If ComboBoxCouche.Text = "Enrobé bitumineux" Or ComboBoxCouche.Text = "Asphalt mixture" Then
            ' For asphalt mix, the mix-type combo on the layer's tab decides whether the limits
            ' are checked at all.
            ComboBoxEnrobé = CType(CType(Me.TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéTab" & i), GroupBox).Controls("ComboBoxEnrobéTab" & i)
            ' Asphalt thickness steps by 5, and every other material steps by 10.
            NumericUpDownEpaisseur.Increment = 5
            If ComboBoxEnrobé.Text <> "" Then
                ' The range is inclusive. With a minimum of 50 and a maximum of 100, a value of
                ' 100 stays black and 105 turns red and bold.
                If EpaisseurCouche(i) <= EpaisseurCoucheMax(i) And EpaisseurCouche(i) >= EpaisseurCoucheMini(i) Then
                    NumericUpDownEpaisseur.ForeColor = Color.Black
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
                Else
                    NumericUpDownEpaisseur.ForeColor = Color.Red
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point, 0)
                End If
            End If
        Else
            NumericUpDownEpaisseur.Increment = 10
        End If
        ' Granular material uses the same range check, gated on its own combo on the tab. If no
        ' check runs, the spinner keeps its previous colour and font.
        If ComboBoxCouche.Text = "Matériaux granulaire" Or ComboBoxCouche.Text = "Granular material" Then
            Dim GroupBox As GroupBox
            Dim ComboBoxGranulaire As ComboBox
            GroupBox = CType(CType(Me.TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox)
            ComboBoxGranulaire = GroupBox.Controls("ComboBoxGranulaire" & Tab)
            If ComboBoxGranulaire.Text <> "" Then
                If EpaisseurCouche(i) <= EpaisseurCoucheMax(i) And EpaisseurCouche(i) >= EpaisseurCoucheMini(i) Then
                    NumericUpDownEpaisseur.ForeColor = Color.Black
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, 0)
                Else
                    NumericUpDownEpaisseur.ForeColor = Color.Red
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point, 0)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reports an error when the granular layers from this layer up to layer 1 are thinner than 450
    ''' in total.
    ''' </summary>
    Private Sub VerifierEpaisseurProtectionMethode1(ByVal Tab As String)

        Dim NumericUpDownEpaisseur As NumericUpDown
        Dim ComboBox As ComboBox
        Dim i As Integer
        Dim j As Integer
        Dim EpaisseurCouche(10) As Double
        Dim EpaisseurGranulaire As Double = 0

        ' The layer number comes from the tab name the same way as in
        ' VerifierEpaisseurLimiteCouche.
        i = Mid(Tab, 4)

        ' All ten thickness spinners are read, so controls NumericUpDownEpaisseur1 to
        ' NumericUpDownEpaisseur10 must exist.
        For j = 1 To 10
            NumericUpDownEpaisseur = Me.GroupBoxMateriau.Controls.Item("NumericUpDownEpaisseur" & j)
            EpaisseurCouche(j) = NumericUpDownEpaisseur.Value
        Next

        ' The loop walks from layer i down to 1 and adds only the layers labelled as granular
        ' material. For example, with i = 3 and layers 1 and 2 granular at 200 each, the total is
        ' 400. Layer 3 is added only if it is granular too, so with layer 3 not granular the total
        ' of 400 triggers the error.
        For j = i To 1 Step -1
            ComboBox = GroupBoxMateriau.Controls.Item("ComboBoxCouche" & j)

            If ComboBox.Text = "Matériaux granulaire" Or ComboBox.Text = "Granular material" Then
                EpaisseurGranulaire += EpaisseurCouche(j)
            End If
        Next

        ' The limit is a strict less-than, so a total of exactly 450 passes.
        If EpaisseurGranulaire < 450 Then
            Dim GroupBoxTypeCoucheAutre As GroupBox
            Dim LabelErreur As Label
            GroupBoxTypeCoucheAutre = CType(TabCouche.Controls(Tab), TabPage).Controls("ThenGroupBoxTypeCoucheAutre" & Tab)

            ' The message names the layer by its number i rather than a caller-supplied caption,
            ' and it uses the same shared label counter.
            LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                LabelErreur.Text = "- Couche " + i.ToString + "- Epaisseur de protection granulaire insuffisante"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelErreur.Text = "- Couche " + i.ToString + "- Insufficient granular protection thickness"
            End If
            LabelErreur.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
    End Sub

End Class
