Option Compare Text

Partial Friend Class FStructure
    Inherits Form

    ''' <summary>
    ''' Appends one red line per problem found in the granular properties of the layer on tab page
    ''' Tab, and prefixes each line with Couche. Checks run in a fixed order: level 1, level 2,
    ''' level 3, pending numeric warning, then classification, and the lines appear in that order.
    ''' Nothing here clears earlier lines, resets the counter or returns a result, so the caller
    ''' learns of failures only through the labels.
    ''' </summary>
    Private Sub VerifierParametreGranulaire(ByVal Tab As String, ByVal Couche As String)


        ' TextBoxTest receives the result of Controls(name), which is typed as Control, with no
        ' CType. The implicit conversion throws an InvalidCastException if the named control
        ' exists but is not a TextBox. Only its Text is ever read.
        Dim TextBoxTest As TextBox
        ' GroupBoxTest is reused for three different containers. It holds the
        ' mechanical-properties group box for levels 1 to 3, then the comment group box for the
        ' numeric warning, then the granular-properties group box for the classification.
        Dim GroupBoxTest As GroupBox
        ' LabelErreurTest is looked up afresh before every message. It always points at the slot
        ' named by the counter at that moment, never at a fixed label.
        Dim LabelErreurTest As Label
        ' Controls(name) searches only direct children and ignores case. Each named control must
        ' sit directly inside this group box and carry the Tab suffix. A missing name gives
        ' Nothing, and the following cast or property access throws.
        GroupBoxTest = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab)
        'Niveau 1
        If CType(GroupBoxTest.Controls("CheckBoxNiveau1Granulaire" & Tab), CheckBox).Checked Then
            'K1
            TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau1GranulaireK1Lab" & Tab)
            ' IsNumeric returns False for an empty string. The empty case is split off inside this
            ' branch so it gets a "missing" message rather than "enter a numerical value". Parsing
            ' follows the current culture, so the accepted decimal separator depends on system
            ' settings.
            If Not IsNumeric(TextBoxTest.Text) Then
                ' Only a truly empty box counts as missing. Blanks or any other text fall through
                ' to the non-numeric message.
                If TextBoxTest.Text = "" Then
                    ' The label is found by name from the shared counter, so on entry
                    ' NumeroLabelErreur must name an existing LabelErreur control that is a direct
                    ' child of GroupBoxInformation. A name with no match yields Nothing, and the
                    ' next line throws a NullReferenceException.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    ' LabelErreur is made visible together with each numbered line, so it shows
                    ' whenever at least one problem was found.
                    LabelErreur.Visible = True
                    ' Making the slot label visible only matters if GroupBoxInformation itself is
                    ' shown. A child control is not drawn while its parent is hidden, and this
                    ' method never touches that group box's own visibility.
                    LabelErreurTest.Visible = True
                    ' When neither language option is checked, the label keeps whatever text it
                    ' held before. It is still shown in red and the slot is still consumed. The
                    ' same holds for every bilingual message below.
                    If FHome.ChangeToFrancais.Checked = True Then
                        ' With Couche = "Couche 2" the line reads "- Couche 2- Le terme K1 est
                        ' manquant (modèle de K-Théta)". The layer name sits between the leading
                        ' dash and the message's own dash, so the caller controls how layers are
                        ' labelled.
                        LabelErreurTest.Text = "- " & Couche & "- Le terme K1 est manquant (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        ' French is tested first, so if both language options were checked at once
                        ' the French text would win.
                        LabelErreurTest.Text = "- " & Couche & "- The term K1 is missing (K-Theta model)"
                    End If
                    ' The colour is set on every write rather than once at design time. Whatever
                    ' colour other code gave this slot earlier, a line produced here is always
                    ' red.
                    LabelErreurTest.ForeColor = Color.Red
                    ' NumeroLabelErreur is not declared in this method, so its value survives
                    ' between calls. Checking several layers in a row fills consecutive slots, and
                    ' each call starts where the previous one stopped.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    ' The counter cycles through 1 to 8 only. Starting at 7, one error fills
                    ' LabelErreur7 and leaves 8; the next fills LabelErreur8 and wraps to 1; a
                    ' third overwrites LabelErreur1. With more than eight problems the earliest
                    ' lines are lost. The wrap tests for equality, so a counter already above 9 on
                    ' entry never wraps.
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' This branch covers text that is present but not a number, such as "abc". It
                    ' uses the same slot lookup, visibility, colour and counter steps as the
                    ' missing-value branch, so both cases consume exactly one slot.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        ' The non-numeric messages have no space after the second dash while the
                        ' missing messages do. For example, "- Couche 2-Entrer une valeur…" versus
                        ' "- Couche 2- Le terme…". Any code that parses these lines must allow for
                        ' both.
                        LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme K1 (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term K1 (K-Theta model)"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    ' The counter is advanced only after the slot has been filled. The next
                    ' message therefore lands in the following slot, and the counter always names
                    ' the slot the next problem will use.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If

            'K2
            TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau1GranulaireK2Lab" & Tab)
            ' K2 and K3 are checked independently of K1, so the K-Theta block alone can write up
            ' to three lines.
            If Not IsNumeric(TextBoxTest.Text) Then
                ' The same empty-versus-non-numeric split as for K1 is applied to K2. A K2 box
                ' holding "abc" gets the "enter a numerical value" line, not the "missing" one.
                If TextBoxTest.Text = "" Then
                    ' Each K-Theta term that fails takes its own slot. With K1, K2 and K3 all
                    ' empty and the counter at 1, slots 1, 2 and 3 are filled and the counter ends
                    ' at 4.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "- Le terme K2 est manquant (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "- The term K2 is missing (K-Theta model)"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' Reached for K2 text that is non-empty and fails IsNumeric.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme K2 (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term K2 (K-Theta model)"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If

            'K3
            TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau1GranulaireK3Lab" & Tab)
            ' K3 closes the K-Theta block. All three terms must pass IsNumeric for level 1 to add
            ' nothing, and their values are never compared with any range.
            If Not IsNumeric(TextBoxTest.Text) Then
                If TextBoxTest.Text = "" Then
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "- Le terme K3 est manquant (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "- The term K3 is missing (K-Theta model)"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' Same non-numeric handling as for K1 and K2, here for the K3 box.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme K3 (modèle de K-Théta)"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term K3 (K-Theta model)"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    ' After the K3 check, the level 1 block has advanced the counter by zero to
                    ' three steps, one per failing term.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If
        End If


        'Niveau 2
        GroupBoxTest = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab)
        ' Levels 1 and 2 are not exclusive. When both are checked, both sets of inputs are
        ' examined and their errors accumulate.
        If CType(GroupBoxTest.Controls("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked Then
            ' The radio buttons are tested in this order, and the first checked one decides which
            ' inputs are examined. Only one branch runs.
            If CType(GroupBoxTest.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton).Checked Then
                ' SelectedIndex is -1 when no list item is chosen, including when typed text
                ' matches no item.
                If CType(GroupBoxTest.Controls("ComboBoxNiveau1Granulaire" & Tab), ComboBox).SelectedIndex = -1 Then
                    ' An empty selection is the only failure for this option. Once any item is
                    ' chosen, this branch writes nothing, and which item was chosen is not
                    ' examined.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        ' The message refers to level 2 because this option sits under the level 2
                        ' checkbox, whatever the radio button's name suggests.
                        LabelErreurTest.Text = "- " & Couche & "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "-Select an item from the list (level 2) or change level"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    ' At most one line comes from this option, compared with up to eight for the
                    ' Mellizo option below.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            ElseIf CType(GroupBoxTest.Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), RadioButton).Checked Then
                'Wopt
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireWopt" & Tab)
                ' All eight Mellizo inputs are checked one after another with no early exit. A
                ' blank form yields eight lines, and because the counter wraps after 8, those
                ' lines can overwrite the ones written just before.
                If Not IsNumeric(TextBoxTest.Text) Then
                    ' Wopt is the first of the eight Mellizo inputs and follows the same
                    ' missing-versus-non-numeric split as the K-Theta terms.
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' Mellizo messages end with "(modèle de Mellizo et al.)" or "(Mellizo
                            ' et al. model)", so the reader can tell which level 2 option raised
                            ' them.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Wopt est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Wopt is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Wopt text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Wopt (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Wopt (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'Cu
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireCu" & Tab)
                ' Cu is checked whether or not Wopt passed, since each input has its own
                ' independent If.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' Same message layout as Wopt, with the term name Cu.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Cu est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Cu is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Cu text that is present but not numeric takes one slot here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Cu (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value at the term Cu (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'Sat
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireSat" & Tab)
                ' Sat is the third Mellizo input and is checked independently of the previous two.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Sat est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Sat is missing (Mellizo et al. model)"
                        End If
                        ' Each failing Mellizo input advances the counter by exactly one,
                        ' whichever branch it takes.
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Sat text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Sat (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Sat (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                '%Fine
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireFine" & Tab)
                ' The percent sign is part of the displayed term name only. It is not part of the
                ' control's name, which ends in "Fine" plus the tab suffix.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' Same message layout, with the term %Fine in both languages.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme %Fine est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term %Fine is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' %Fine text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme %Fine (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term %Fine (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'W
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireW" & Tab)
                ' W is the fifth Mellizo input. Its box name is a prefix of no other name used
                ' here, and the lookup matches whole names only.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' Same message layout, with the term name W.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme W est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term W is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' W text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme W (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term W (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'Densité
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireDensite" & Tab)
                ' The density box is checked like the others. Its English messages call the term
                ' Density, while the French ones keep Densité.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' Missing-value message for the density box in both languages.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Densité est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Density is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Density text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Densité (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Density (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'Densite seche
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab)
                ' The dry density box follows the same two-way check. Its control name ends in
                ' DensiteSeche plus the tab suffix.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' The French message reads Densité sèche and the English one Dry
                            ' Density.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Densité sèche est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Dry Density is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Densité sèche (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Dry Density (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'SoilDensity
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab)
                ' The comment above says SoilDensity, but the control looked up is named
                ' DensiteGrain plus the tab suffix. That is the name the designer control must
                ' carry.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' The French and English wordings differ in name: Densité des grains
                            ' versus soil density.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Densité des grains est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term soil density is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Grain density text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Densité des grains (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Soil Density (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


                'Abs
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireAbs" & Tab)
                ' Abs is the eighth and last Mellizo input, so a fully blank Mellizo form stops
                ' adding lines after this check.
                If Not IsNumeric(TextBoxTest.Text) Then
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- Le terme Abs est manquant (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term Abs is missing (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' Abs text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme Abs (modèle de Mellizo et al.)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value for the term Abs (Mellizo et al. model)"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        ' Eight failing Mellizo inputs advance the counter through a full cycle
                        ' and leave it where it began. Starting at 3, it runs 4, 5, 6, 7, 8, then
                        ' 9 wraps to 1, then 2, and ends at 3, having overwritten slots 3 through
                        ' 8 and 1 and 2.
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If


            ElseIf CType(GroupBoxTest.Controls("RadioButtonNiveau2CBRGranulaire" & Tab), RadioButton).Checked Then
                'CBR
                TextBoxTest = GroupBoxTest.Controls("TextBoxNiveau2GranulaireCBR" & Tab)
                ' Only the CBR value itself is required for this option.
                If Not IsNumeric(TextBoxTest.Text) Then
                    ' The CBR box uses the same missing-versus-non-numeric split as every other
                    ' text input.
                    If TextBoxTest.Text = "" Then
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' CBR messages carry no model suffix, unlike the K-Theta and Mellizo
                            ' messages.
                            LabelErreurTest.Text = "- " & Couche & "- Le terme CBR est manquant"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "- The term CBR is missing"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' CBR text that is present but not numeric lands here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Entrer une valeur numérique au terme CBR"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelErreurTest.Text = "- " & Couche & "-Enter a numerical value at the term CBR"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            Else
                ' Reached when level 2 is checked but none of its three radio buttons is selected.
                LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                ' This branch writes exactly one line and examines no text box, so none of the
                ' level 2 inputs are checked until a model is chosen.
                LabelErreur.Visible = True
                LabelErreurTest.Visible = True
                If FHome.ChangeToFrancais.Checked = True Then
                    ' The French and English texts both ask for a level 2 model choice rather than
                    ' naming a specific input.
                    LabelErreurTest.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 2"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    LabelErreurTest.Text = "- " & Couche & "-Select at least one model for level 2"
                End If
                LabelErreurTest.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
            End If
        End If


        'Niveau 3
        GroupBoxTest = TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab)
        ' The level 3 modulus is looked at only when neither level 1 nor level 2 is checked. With
        ' either of those checked, its value is not tested here even if level 3 is checked too.
        If Not CType(GroupBoxTest.Controls("CheckBoxNiveau1Granulaire" & Tab), CheckBox).Checked Then
            ' Both level checkboxes are read from the same group box used by the blocks above.
            ' Because nothing in between changes them, this test agrees with whether those blocks
            ' ran.
            If Not CType(GroupBoxTest.Controls("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked Then
                ' With no level checked at all, the layer has no mechanical input, and this is
                ' reported once.
                If Not CType(GroupBoxTest.Controls("CheckBoxNiveau3Granulaire" & Tab), CheckBox).Checked Then
                    ' When no level is checked, this single line is the only mechanical-property
                    ' message for the layer, since the level 1 and 2 blocks were skipped.
                    LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    LabelErreurTest.Visible = True
                    ' This message follows the language option, like the others.
                    If FHome.ChangeToFrancais.Checked = True Then
                        ' The text is built from three pieces, giving for Couche = "Couche 1" the
                        ' line "- Couche 1- Sélectionner au moins un niveau de précision".
                        LabelErreurTest.Text = "- " & Couche & "- " & "Sélectionner au moins un niveau de précision"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelErreurTest.Text = "- " & Couche & "- " & "Select at least one level of accuracy"
                    End If
                    LabelErreurTest.ForeColor = Color.Red
                    ' Like every other message, this one advances the counter by one, whichever
                    ' language text was set.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' Value is a Decimal, and only exactly zero is rejected here. Any other value
                    ' the control's Minimum and Maximum allow passes.
                    If CType(GroupBoxTest.Controls("NumericUpDownNiveau3Granulaire" & Tab), NumericUpDown).Value = 0 Then
                        ' If the designer keeps the NumericUpDown defaults of Minimum 0 and
                        ' initial Value 0, an untouched level 3 control is reported here.
                        LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        LabelErreurTest.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' The message names the module value, not a text box, since level 3
                            ' takes its input from a NumericUpDown.
                            LabelErreurTest.Text = "- " & Couche & "- Une valeur de 0 pour le module n'est pas permise"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            ' Only the text differs from the French branch. Colour and counter
                            ' handling are the same.
                            LabelErreurTest.Text = "- " & Couche & "-  A value of 0 for the module is not allowed"
                        End If
                        LabelErreurTest.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            End If
        End If

        'Warning numerique
        GroupBoxTest = TabCouche.Controls(Tab).Controls("GroupBoxCommentaire" & Tab)
        ' Control.Visible reads False while any parent is hidden, so the label's Tag, which the
        ' numeric check keeps beside Visible, is read instead: a pending numeric warning is
        ' reported whichever tab is selected. Only the warning label is tested here, not the
        ' values that raised it.
        If CType(GroupBoxTest.Controls("LabelWarningNumeric" & Tab), Label).Tag = True Then
            ' The line points the user to the tab's own warning area rather than copying its text,
            ' so one line stands for however many numeric warnings that area lists.
            LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
            LabelErreur.Visible = True
            LabelErreurTest.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                ' Both language versions direct the user to the bottom of the layer's tab, where
                ' the comment group box holds the warning label.
                LabelErreurTest.Text = "- " & Couche & "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelErreurTest.Text = "- " & Couche & "- Correct the errors listed at the bottom of the tab"
            End If
            LabelErreurTest.ForeColor = Color.Red
            ' At most one slot is used for the numeric warning per call.
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If


        ' The classification lives in a different group box from the mechanical properties. The
        ' accented letters in its name must match the designer name exactly, since the lookup
        ' ignores case but not accents.
        GroupBoxTest = TabCouche.Controls(Tab).Controls("GroupBoxPropriétéGranulaire" & Tab)

        'classification granulaire
        If CType(GroupBoxTest.Controls("ComboBoxGranulaire" & Tab), ComboBox).SelectedIndex = -1 Then
            ' A classification is required whatever precision level is chosen.
            LabelErreurTest = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur)
            ' The classification check runs whatever happened above. A layer with level 1 checked,
            ' all three K terms empty and no classification gets four lines: three for K1, K2 and
            ' K3 in that order, then this one.
            LabelErreur.Visible = True
            LabelErreurTest.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                ' The French and English classification messages both end with a trailing space,
                ' which becomes part of the label text.
                LabelErreurTest.Text = "- " & Couche & "-Sélectionner une classification pour le materiau granulaire "
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelErreurTest.Text = "- " & Couche & "-Select a classification for the granular material "
            End If
            LabelErreurTest.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            ' After this last check the counter names the slot for the next message, so a
            ' following call for another layer continues from here, or wraps to 1 if this step
            ' reached 9.
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If
    End Sub

End Class
