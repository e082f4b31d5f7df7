' Checks the soil inputs of one layer tab and reports each problem as a red line in a rotation of
' numbered error labels inside GroupBoxInformation. VerifierParametreSol finds each input control
' from a base name plus the tab key. It then checks, in order, level 1 (K-Theta lab values or the
' portable deflectometer), level 2 (Rahim and George, Soto et al., or CBR), the choice of
' precision level, the comment warning and the soil classification. It shares the form members
' NumeroLabelErreur, LabelErreur, French, English and TabCouche with the rest of the class:
' NumeroLabelErreur selects the next free slot, and every failed check moves it on by one. Nothing
' is returned, so callers see the result only in the labels that become visible and in where the
' counter is left.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tab has two roles: it is the key of the page inside TabCouche and the suffix added to every
    ''' control name. For Tab = "X" the mechanical group box is GroupBoxProprieteMecaniqueSolX and
    ''' its level 1 box is CheckBoxNiveau1SolX. Couche is only placed after "- " at the start of
    ''' each message. The checks are independent, so a layer with an empty K1 and no classification
    ''' gets two messages. The method never hides labels or resets the counter, so its messages
    ''' follow on from wherever earlier calls stopped.
    ''' </summary>
    Private Sub VerifierParametreSol(ByVal Tab As String, ByVal Couche As String)
        Dim GroupBoxProprieteMecaniqueSol As GroupBox
        Dim LabelErreurCouche As Label
        Dim TextBoxErreur As TextBox
        Dim CheckBoxNiveau1 As CheckBox
        Dim RadioButtonLab As RadioButton
        Dim RadioButtonTerrain As RadioButton
        Dim CheckBoxNiveau2 As CheckBox
        Dim RadioButtonGeorge As RadioButton
        Dim RadioButtonSoto As RadioButton
        Dim RadioButtonCBR As RadioButton
        Dim CheckBoxNiveau3 As CheckBox
        Dim NumericUpDownErreur As NumericUpDown
        ' Used only in the Rahim and George branch, where it is read by the Cu check. As a Double
        ' local it starts at 0. Empty %Fine sets it to 0 explicitly, and non-numeric %Fine never
        ' assigns it. In both cases it is below the threshold used later, so Cu becomes required.
        Dim PourcentageFine As Double

        'Vérifier si le niveau 1 est sélectionné
        GroupBoxProprieteMecaniqueSol = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        ' The control is looked up by name in the group box's ControlCollection and assigned to a
        ' CheckBox without CType, which relies on implicit narrowing. If no control has this name,
        ' the lookup gives Nothing and reading Checked on the next line fails. The controls must
        ' therefore exist under exactly these composed names.
        CheckBoxNiveau1 = GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab)
        ' Level 1 fields are examined only when this box is ticked. An unticked level 1 adds no
        ' message here. The case where no level at all is chosen is handled later by the
        ' precision-level block.
        If CheckBoxNiveau1.Checked = True Then
            'Vérifier si le modèle K-Théta est sélectionner
            RadioButtonLab = GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab)
            ' The lab (K-Theta) option is tested first. When it is checked, the deflectometer
            ' radio is never looked up, so at most one level 1 model is validated per call.
            If RadioButtonLab.Checked = True Then
                'Vérifier si le K1 est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab)
                ' IsNumeric is False both for empty text and for text that cannot be read as a
                ' number. The nested test splits these into a "missing" message and an "enter a
                ' numeric value" message. Text made only of a space is not numeric and does not
                ' equal "", so it gets the numeric-value message, not the missing one.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        ' The target label's name is built from the counter. With
                        ' NumeroLabelErreur = 3 this resolves LabelErreur3 inside
                        ' GroupBoxInformation. The slot's earlier text, if any, is replaced below.
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        ' LabelErreur is made visible together with the numbered slot on every
                        ' error path. This method only ever sets it to True, so one failed check
                        ' anywhere leaves it shown.
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        ' French is tested before English. If neither flag is True, the slot's
                        ' Text is not assigned, yet the slot is still made visible and coloured
                        ' red and the counter still moves on.
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme K1 est manquant (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term K1 is missing (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        ' Moves to the next slot. The test below wraps it, so the sequence is 1,
                        ' 2, … 8 and then back to 1, and only LabelErreur1 to LabelErreur8 are
                        ' written. A ninth error in the same run replaces the text that the first
                        ' one put in LabelErreur1.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Reached for non-empty text that IsNumeric rejects, for example "12a".
                        ' The same slot handling follows: show, set text by language, colour red,
                        ' advance and wrap.
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme K1 (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term K1 (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le K2 est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab)
                ' K2 is checked whether or not K1 passed, so a lab entry with all three terms
                ' empty uses three consecutive slots.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme K2 est manquant (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term K2 is missing (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme K2 (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term K2 (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le K3 est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab)
                ' K3 is the last lab term. With K1, K2 and K3 all invalid and the counter starting
                ' at 7, the messages land in slots 7, 8 and 1.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme K3 est manquant (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term K3 is missing (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme K3 (modèle de K-Théta)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value at the term K3 (K-Theta model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
            Else
                ' Looked up only when the lab radio is not checked. A checked terrain option then
                ' replaces the three K terms with a single deflectometer field.
                RadioButtonTerrain = GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab)
                'Vérifier si la mesure au déflectomètre portable est rempli
                If RadioButtonTerrain.Checked = True Then
                    ' The deflectometer value goes through the same empty versus non-numeric split
                    ' as the K terms. Only the wording of the message differs.
                    TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab)
                    If Not IsNumeric(TextBoxErreur.Text) Then
                        If TextBoxErreur.Text = "" Then
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- La mesure au déflectomètre portable est manquante"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- The portable deflectometer measurement is missing"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique à la mesure au déflectomètre portable"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the measurement using a portable deflectometer"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If
                Else
                    ' Level 1 is ticked but neither of its models is selected. One message asks
                    ' for a model, and no level 1 field is examined in this case.
                    LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelErreurCouche.Visible = True
                    If French = True Then
                        LabelErreurCouche.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 1"
                    ElseIf English = True Then
                        LabelErreurCouche.Text = "- " & Couche & "-Select at least one model for level 1"
                    End If
                    LabelErreurCouche.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
            End If
        End If

        'Vérifier si le niveau 2 est sélectionné
        GroupBoxProprieteMecaniqueSol = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        CheckBoxNiveau2 = GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab)
        ' Level 2 is gated by its own box and is independent of level 1, so a tab with both levels
        ' ticked can report errors from both sections.
        If CheckBoxNiveau2.Checked = True Then
            'Vérifier si le modèle Rahim et George est sélectionner
            RadioButtonGeorge = GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab)
            ' The three level 2 models are tried in a fixed order: George, then Soto, then CBR.
            ' The first checked radio decides which fields are validated, and the later radios are
            ' not looked up.
            If RadioButtonGeorge.Checked = True Then

                'Vérifier si le %Fine est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & Tab)
                ' %Fine is both validated and kept. Its numeric value controls whether Cu is
                ' required further down.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        ' An empty %Fine is set to 0 explicitly. A non-numeric one falls into the
                        ' Else below, which leaves the variable at its initial 0. Either way the
                        ' Cu check that follows applies.
                        PourcentageFine = 0
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme %Fine est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term %Fine is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme %Fine (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term %Fine (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                Else
                    ' Text that IsNumeric accepted is converted implicitly from String to Double.
                    ' For example "42" becomes 42, which is at or above the Cu threshold, so Cu is
                    ' then skipped.
                    PourcentageFine = TextBoxErreur.Text
                End If

                'Vérifier si le Wopt est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & Tab)
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme Wopt est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term Wopt is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme Wopt (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term Wopt (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le W est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & Tab)
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme W est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term W is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme W (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term W (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le Cu est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab)
                ' Cu is required only when PourcentageFine is below 35. With %Fine "20", an empty
                ' Cu is reported. With "35" or "60", Cu is not examined at all. With %Fine empty
                ' or non-numeric, PourcentageFine is 0, so both the %Fine message and any Cu
                ' message can appear.
                If PourcentageFine < 35 Then
                    If Not IsNumeric(TextBoxErreur.Text) Then
                        If TextBoxErreur.Text = "" Then
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- Le terme Cu est manquant (modèle de Rahim et George)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- The term Cu is missing (Rahim & George model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme Cu (modèle de Rahim et George)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term Cu (Rahim & George model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If
                End If

                'Vérifier si le Rhodmax est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & Tab)
                ' The maximum dry density term is checked whatever the Cu outcome was.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme de densité sèche maximale est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term maximum dry density is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme de densité sèche maximale (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the maximum dry density (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le Rhod est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & Tab)
                ' The dry density term has its own field and messages, separate from the maximum
                ' dry density term above.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme de densité sèche est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term dry density is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme de densité sèche (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the dry density (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                'Vérifier si le IL est rempli
                TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & Tab)
                ' The French messages call this term IL and the English ones call it LI. Both
                ' refer to the same TextBoxNiveau2SolILGeorge field.
                If Not IsNumeric(TextBoxErreur.Text) Then
                    If TextBoxErreur.Text = "" Then
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- Le terme IL est manquant (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "- The term LI is missing (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme IL (modèle de Rahim et George)"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term LI (Rahim & George model)"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
            Else
                ' Looked up only when the George radio is not checked.
                RadioButtonSoto = GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab)
                'Vérifier si le modèle Soto et al. est sélectionner
                If RadioButtonSoto.Checked = True Then
                    'Vérifier si le %Fine est rempli
                    TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineSoto" & Tab)
                    ' For the Soto model %Fine is only validated. It is not stored in
                    ' PourcentageFine, and no threshold depends on it.
                    If Not IsNumeric(TextBoxErreur.Text) Then
                        If TextBoxErreur.Text = "" Then
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- Le terme %Fine est manquant (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- The term %Fine is missing (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme %Fine (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value at the term %Fine (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If

                    'Vérifier si le Saturation est rempli
                    TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolSatSoto" & Tab)
                    ' The saturation term is checked independently of %Fine, so both can add
                    ' messages.
                    If Not IsNumeric(TextBoxErreur.Text) Then
                        If TextBoxErreur.Text = "" Then
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- Le terme Sat est manquant (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- The term Sat is missing (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme Sat (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value for the term Sat (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If

                    'Vérifier si le Module est rempli
                    TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolModuleSoto" & Tab)
                    ' The back-calculated module is the third and last Soto term. Soto validation
                    ' then ends without checking any further field.
                    If Not IsNumeric(TextBoxErreur.Text) Then
                        If TextBoxErreur.Text = "" Then
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- Le terme Module rétrocalculé est manquant (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "- The Back-calculated Module is missing (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            LabelErreurCouche.Visible = True
                            If French = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme de module rétrocalculé (modèle de Soto et al.)"
                            ElseIf English = True Then
                                LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value at the term of the back-calculated module (Soto et al. model)"
                            End If
                            LabelErreurCouche.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If NumeroLabelErreur = 9 Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If

                Else
                    ' Checked only when neither George nor Soto is selected. It is the last model
                    ' tried before the "select a model" message.
                    RadioButtonCBR = GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab)
                    'Vérifier si le modèle CBR est sélectionner
                    If RadioButtonCBR.Checked = True Then
                        'Vérifier si le CBR est rempli
                        TextBoxErreur = GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCBR" & Tab)
                        ' CBR is a single field with the usual empty versus non-numeric split. Its
                        ' messages carry no model name in brackets.
                        If Not IsNumeric(TextBoxErreur.Text) Then
                            If TextBoxErreur.Text = "" Then
                                LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                                LabelErreur.Visible = True
                                LabelErreurCouche.Visible = True
                                If French = True Then
                                    LabelErreurCouche.Text = "- " & Couche & "- Le terme CBR est manquant"
                                ElseIf English = True Then
                                    LabelErreurCouche.Text = "- " & Couche & "- The term CBR is missing"
                                End If
                                LabelErreurCouche.ForeColor = Color.Red
                                NumeroLabelErreur = NumeroLabelErreur + 1
                                If NumeroLabelErreur = 9 Then
                                    NumeroLabelErreur = 1
                                End If
                            Else
                                LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                                LabelErreur.Visible = True
                                LabelErreurCouche.Visible = True
                                If French = True Then
                                    LabelErreurCouche.Text = "- " & Couche & "-Entrer une valeur numérique au terme CBR"
                                ElseIf English = True Then
                                    LabelErreurCouche.Text = "- " & Couche & "-Enter a numerical value at the term CBR"
                                End If
                                LabelErreurCouche.ForeColor = Color.Red
                                NumeroLabelErreur = NumeroLabelErreur + 1
                                If NumeroLabelErreur = 9 Then
                                    NumeroLabelErreur = 1
                                End If
                            End If
                        End If
                    Else
                        ' Level 2 is ticked but none of its three radios is checked. One message
                        ' is added and no level 2 field is examined.
                        LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurCouche.Visible = True
                        If French = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 2"
                        ElseIf English = True Then
                            LabelErreurCouche.Text = "- " & Couche & "-Select at least one model for level 2"
                        End If
                        LabelErreurCouche.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
            End If
        End If

        'Vérifier que le niveau de précision est sélectionné
        GroupBoxProprieteMecaniqueSol = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        ' The three precision boxes are taken again from the same group box, this time with
        ' explicit CType. They refer to the same controls used in the sections above.
        CheckBoxNiveau1 = CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), CheckBox)
        CheckBoxNiveau2 = CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), CheckBox)
        CheckBoxNiveau3 = CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), CheckBox)
        ' A message appears only when all three levels are unticked. For example, level 1
        ' unticked, level 2 unticked and level 3 ticked goes to the module check instead. Level 1
        ' ticked with the others unticked skips this block entirely.
        If CheckBoxNiveau1.Checked = False AndAlso CheckBoxNiveau2.Checked = False Then
            If CheckBoxNiveau3.Checked = False Then
                LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                LabelErreur.Visible = True
                LabelErreurCouche.Visible = True
                If French = True Then
                    LabelErreurCouche.Text = "- " & Couche & "- Sélectionner au moins un niveau de précision"
                ElseIf English = True Then
                    LabelErreurCouche.Text = "- " & Couche & "- Select at least one level of accuracy"
                End If
                LabelErreurCouche.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If
            Else
                ' The level 3 module is examined only when levels 1 and 2 are both unticked and
                ' level 3 is ticked. When level 1 or 2 is also ticked, this value is not read
                ' here.
                NumericUpDownErreur = CType(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown)
                ' Only exactly 0 is rejected. Any other value the NumericUpDown allows passes,
                ' because no range is enforced in this method.
                If NumericUpDownErreur.Value = 0 Then
                    LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelErreurCouche.Visible = True
                    If French = True Then
                        LabelErreurCouche.Text = "- " & Couche & "- Une valeur de 0 pour le module n'est pas permise"
                    ElseIf English = True Then
                        LabelErreurCouche.Text = "- " & Couche & "- A value of 0 for the module is not allowed"
                    End If
                    LabelErreurCouche.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
            End If
        End If

        'Vérifier Commentaire
        Dim GroupBoxCommentaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxCommentaire" & Tab), GroupBox)
        ' The comment text itself is not re-validated here. The check relies only on whether
        ' LabelWarningNumeric is shown, as its Tag records even while the tab is not selected, so
        ' that label's state must be up to date before this method runs. The message sends the
        ' user to that warning rather than repeating it.
        If CType(GroupBoxCommentaire.Controls("LabelWarningNumeric" & Tab), Label).Tag = True Then
            ' One slot is used for this case no matter how many problems the comment warning
            ' itself describes.
            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelErreurCouche.Visible = True
            If French = True Then
                LabelErreurCouche.Text = "- " & Couche & "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf English = True Then
                LabelErreurCouche.Text = "- " & Couche & "- Correct the errors listed at the bottom of the tab"
            End If
            LabelErreurCouche.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If

        'Vérifier si la classification a ete choisie
        GroupBoxProprieteMecaniqueSol = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéSol" & Tab), GroupBox)
        ' SelectedIndex is -1 when no item of the soil list is selected, and that triggers the
        ' classification message. Any selected item passes, and its value is not checked here.
        If CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxSol" & Tab), ComboBox).SelectedIndex = -1 Then
            ' The classification message is the last check, so when several checks fail it is
            ' written into the last slot used in this call.
            LabelErreurCouche = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelErreurCouche.Visible = True
            If French = True Then
                LabelErreurCouche.Text = "- " & Couche & "-Sélectionner une classification pour le sol "
            ElseIf English = True Then
                LabelErreurCouche.Text = "- " & Couche & "-Select a soil classification"
            End If
            LabelErreurCouche.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            ' After this final wrap, the counter holds the slot for the next message, whichever
            ' code writes it.
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
    End Sub

End Class
