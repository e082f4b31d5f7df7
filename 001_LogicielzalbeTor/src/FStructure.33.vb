Option Compare Text

Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the asphalt layer shown on tab page Tab and writes one red message, prefixed with
    ''' Couche, for each problem found. Every check runs, and nothing stops at the first failure.
    ''' The result is reported only through the error labels and the NumeroLabelErreur field, since
    ''' the method returns nothing. NumeroLabelErreur is never reset here, so numbering carries on
    ''' from whatever value the field already holds. Messages are written in this order: level 1
    ''' fields, level 2 selection, no level chosen, tab warnings, then mix and binder. When the
    ''' labels wrap, the later messages replace the earlier ones.
    ''' </summary>
    Private Sub VerifierParametreEnrobe(Tab As String, Couche As String)
        '-----------------------------------
        'Procédure de vérification des propriétés mécanique pour la couche d'enrobe
        '-----------------------------------
        Dim GroupBoxTemp As GroupBox
        ' TextBoxTemp is pointed at each numeric box in turn and only its Text is read. Any new
        ' field check must assign it before testing, or it will test the box looked up just
        ' before.
        Dim TextBoxTemp As TextBox
        ' LabelNomErreur2 carries nothing from one message to the next. It is looked up afresh in
        ' GroupBoxInformation with the current NumeroLabelErreur just before each write, so the
        ' label used always matches the index at that moment.
        Dim LabelNomErreur2 As Label

        ' Tab is both the key of the page in TabCouche and the suffix of every control name looked
        ' up below. Each name plus suffix must exist on that page. If it does not, the Controls
        ' indexer returns Nothing and the next member access throws.
        GroupBoxTemp = CType(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)

        '*************************************************
        '*Verification des proprietes de l'enrobe
        '*************************************************
        '-----------------
        If CType(GroupBoxTemp.Controls("CheckBoxNiveau1" & Tab), CheckBox).Checked = True Then
            ' Only the model whose radio button is checked is validated. The Witczak branch checks
            ' six boxes in turn (Alpha, Beta, a1, a2, Delta, Gamma) and reports each failing one
            ' separately.
            If CType(GroupBoxTemp.Controls("RadioButtonNiveau1Wit" & Tab), RadioButton).Checked = True Then 'modèle de Witczak dans la fenêtre Entrée des propriétés mécaniques

                'alpha
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Alpha" & Tab), TextBox)
                ' IsNumeric follows the current culture, so the decimal and thousands separators
                ' it accepts depend on the Windows regional settings. An empty box is not numeric
                ' and is reported as missing rather than as malformed.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    ' Only a truly empty string counts as missing. Text made only of spaces is not
                    ' empty, so it falls through to the "enter a numerical value" message.
                    If TextBoxTemp.Text = "" Then
                        ' Each problem follows the same steps: take the label at the current
                        ' index, show the shared LabelErreur heading and the label itself, set the
                        ' text in the active language, colour it red, then advance the index. Any
                        ' new check must keep all of these steps, or the next message will land on
                        ' the same label.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        ' LabelErreur is the shared heading of the error list. It is made visible
                        ' whenever at least one message is written.
                        LabelErreur.Visible = True
                        ' Nothing in this method hides a numbered label or clears its text. Labels
                        ' written in an earlier pass stay visible with their old messages, and
                        ' only the labels reached in this pass get new text.
                        LabelNomErreur2.Visible = True
                        ' French is tested first, so if both language options are checked, the
                        ' French text is used.
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' The message is a dash, the Couche argument, then the fixed text. For
                            ' example, with Couche set to "Couche 1", this writes "- Couche 1- Le
                            ' terme Alpha est manquant (modèle de Witczak)".
                            LabelNomErreur2.Text = "- " & Couche & "- Le terme Alpha est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            ' If neither language option is checked, no text is assigned here. The
                            ' label is still shown, coloured red and counted, so it displays
                            ' whatever text it already held.
                            LabelNomErreur2.Text = "- " & Couche & "- The term Alpha is missing (Witczak model)"
                        End If
                        ' The colour is set on every write rather than once, so each label that
                        ' receives a message is red whatever colour it had before.
                        LabelNomErreur2.ForeColor = Color.Red
                        ' The index moves on only after the label is filled, so it always names
                        ' the next label to write, not the one just written.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        ' The label index wraps from 8 back to 1, so only LabelErreur1 to
                        ' LabelErreur8 are ever used. A ninth message in the same pass reuses
                        ' LabelErreur1 and replaces its text. For example, a pass starting at 7
                        ' that reports three problems writes to labels 7, 8 and then 1.
                        If NumeroLabelErreur = 9 Then
                            ' The wrap relies on NumeroLabelErreur entering the method between 1
                            ' and 8. The test is for exactly 9, so a larger starting value would
                            ' never be brought back into that range.
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' This branch is reached when the box holds text that IsNumeric rejects,
                        ' for example "abc" or "12x". It reports a bad value instead of a missing
                        ' one.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            ' The French text is used when that option is on, otherwise the
                            ' English. This pair asks for a numerical value, while the pair in the
                            ' empty branch says the term is absent.
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Alpha (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value for the term Alpha (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        ' The index is advanced here as well as in the empty branch, so each
                        ' failing box takes exactly one label, whether it was empty or malformed.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If

                    End If

                End If
                'beta
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Beta" & Tab), TextBox)
                ' Beta is tested whatever happened to Alpha, since the checks are not chained. For
                ' example, with Alpha blank and Beta "x", starting at index 1, Alpha's message
                ' goes to LabelErreur1 and Beta's to LabelErreur2, leaving the index at 3.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    ' This is a string comparison under Option Compare Text. Letter case plays no
                    ' part against an empty string, so only a zero-length Text is treated as
                    ' missing.
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Beta est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Beta is missing (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Reached for Beta text that is present but not numeric. The steps are the
                        ' same as for Alpha, and only the term named in the message differs.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Beta (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term Beta (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'coeffa1
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Coeffa1" & Tab), TextBox)
                ' The control name is the fixed prefix joined to Tab with no separator. For a Tab
                ' of "TabPage2", for instance, this looks up TextBoxNiveau1Coeffa1TabPage2 inside
                ' the mechanical-properties group box of that page.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le coefficient a1 est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The coefficient a1 is missing (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Non-numeric a1 text lands here. Like every other failing-box branch in
                        ' this method, it writes one message and advances the index by one.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a1 (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value for the coefficient a1 (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'coeffa2
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Coeffa2" & Tab), TextBox)
                ' a2 is checked right after a1, using its own box, so a layer can report both
                ' coefficients in the same pass.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le coefficient a2 est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The coefficient a2 is missing (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' The malformed-a2 message names the Witczak model. That is what sets it
                        ' apart from the Huet-Sayegh a2 message, which reads a different box.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a2 (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the coefficient a2 (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'delta
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Delta" & Tab), TextBox)
                ' Delta is read here from TextBoxNiveau1Delta. The Huet-Sayegh Delta further down
                ' is the separate control TextBoxNiveau1DeltaHS, with its own messages naming that
                ' model.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Delta est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Delta is missing (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Delta (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term Delta (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'gamma
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Gamma" & Tab), TextBox)
                ' Gamma is the last Witczak check. If all six boxes are blank and the index starts
                ' at 1, this branch fills LabelErreur1 to LabelErreur6 and leaves the index at 7,
                ' so only two labels remain before later messages wrap.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Gamma est manquant (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Gamma is missing (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Whether Gamma fails or not, control next leaves the Witczak branch and
                        ' goes on to the level 2 checks. The Huet-Sayegh boxes are never read when
                        ' Witczak is chosen.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Gamma (modèle de Witczak)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term Gamma (Witczak model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If

                    End If

                End If


            ElseIf CType(GroupBoxTemp.Controls("RadioButtonNiveau1HS" & Tab), RadioButton).Checked = True Then  'modèle de Huet-Sayegh dans la fenêtre Entrée des propriétés mécaniques 

                'coeffa1
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Coeffa1HS" & Tab), TextBox)
                ' The Huet-Sayegh model has its own eight boxes, all suffixed HS: a1, a2, Delta,
                ' Einfini, Eo, h, k and Tau. They are separate from the Witczak boxes of the same
                ' name, so filling one model never satisfies the other. If all eight are blank,
                ' they alone use every one of the eight error labels. Any further problem in the
                ' same pass then wraps onto a label already written.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    ' Only an empty a1 box reaches this message. Each Huet-Sayegh check below has
                    ' the same empty-or-malformed pair as the Witczak ones, with the model named
                    ' in the text.
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le coefficient a1 est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The coefficient a1 is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Every message in this branch ends with the Huet-Sayegh model name. Since
                        ' a1, a2 and Delta exist in both sets, that name is what tells the user
                        ' which set of boxes to correct.
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a1 (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the coefficient a1 (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'coeffa2
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1Coeffa2HS" & Tab), TextBox)
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le coefficient a2 est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The coefficient a2 is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a2 (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the coefficient a2 (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'delta
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1DeltaHS" & Tab), TextBox)
                ' DeltaHS is checked on its own here. The Witczak Delta box is not read at all in
                ' this branch.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Delta est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Delta is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Delta (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term Delta (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'Einfini
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1EinfHS" & Tab), TextBox)
                ' The Einfini box is looked up under the shorter name EinfHS, while the messages
                ' spell out Einfini. A renamed control must keep the EinfHS form in this lookup.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Einfini est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Einfini is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Einfini (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value for the term Einfini (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'Eo
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1EoHS" & Tab), TextBox)
                ' Eo follows Einfini, so with both blank their messages take consecutive labels.
                ' For example, if a1, a2 and Delta were already reported from index 1, Einfini and
                ' Eo take labels 4 and 5.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Eo est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Eo is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Eo (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term Eo (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'h
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1hHS" & Tab), TextBox)
                ' Lookup by name in a control collection ignores letter case. A control whose name
                ' differs from this string only in the case of the h would still be found, and the
                ' same holds for k below.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme h est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term h is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme h (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value for the term h (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'k
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1kHS" & Tab), TextBox)
                ' k is checked the same way as h. The two are separate boxes, and each can add its
                ' own message.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme k est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term k is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme k (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value at the term k (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
                'tau
                TextBoxTemp = CType(GroupBoxTemp.Controls("TextBoxNiveau1TauHS" & Tab), TextBox)
                ' Tau is the eighth and last Huet-Sayegh check. For example, starting from index 5
                ' with only Tau failing, Tau's message goes to LabelErreur5 and the index becomes
                ' 6.
                If IsNumeric(TextBoxTemp.Text) = False Then
                    If TextBoxTemp.Text = "" Then
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Le terme Tau est manquant (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-The term Tau is missing (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelNomErreur2.Visible = True
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Entrer une valeur numérique au terme Tau (modèle de Huet-Sayegh)"
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            LabelNomErreur2.Text = "- " & Couche & "-Enter a numerical value for the term Tau (Huet-Sayegh model)"
                        End If
                        LabelNomErreur2.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
            Else
                ' Level 1 is checked but neither model is chosen. This gives one message and no
                ' field checks.
                LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' With level 1 ticked but no model chosen, this one message takes a single label.
                ' None of the fourteen model boxes is read, even if some of them hold bad text.
                LabelErreur.Visible = True
                LabelNomErreur2.Visible = True
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelNomErreur2.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 1"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    LabelNomErreur2.Text = "- " & Couche & "-Select at least one model for level 1"
                End If
                LabelNomErreur2.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If
            End If

        End If

        '-----------------
        GroupBoxTemp = CType(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)
        ' Each accuracy level is checked on its own. If both level 1 and level 2 are ticked, both
        ' sets of messages can appear. Level 2 has no numeric fields to check, only the choice
        ' from its list.
        If CType(GroupBoxTemp.Controls("CheckBoxNiveau2" & Tab), CheckBox).Checked = True Then
            ' SelectedIndex is -1 when no list item is chosen. This includes text typed into the
            ' box that does not match an item, so typed text alone does not pass.
            If CType(GroupBoxTemp.Controls("RadioButtonNiveau2Wit" & Tab), RadioButton).Checked = True Then 'modèle de Witczak dans la fenêtre Entrée des propriétés mécaniques


                '2008-02-04 erreur sur ComboBoxNiveau2NomEnrobe
                If CType(GroupBoxTemp.Controls("ComboBoxNiveau2NomEnrobe" & Tab), ComboBox).SelectedIndex = -1 Then
                    ' A chosen list item passes this check with no message. Nothing else under
                    ' level 2 is read, so the content of the chosen item is not examined here.
                    LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelNomErreur2.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau "
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "-Select an item from the list (level 2) or change level"
                    End If
                    LabelNomErreur2.ForeColor = Color.Red
                    ' The index advances here just as in level 1, so level 2 messages follow
                    ' directly after any level 1 messages of the same pass.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
            ElseIf CType(GroupBoxTemp.Controls("RadioButtonNiveau2HS" & Tab), RadioButton).Checked = True Then  'modèle de Huet-Sayegh dans la fenêtre Entrée des propriétés mécaniques
                ' The Huet-Sayegh branch checks the same ComboBoxNiveau2NomEnrobe list as the
                ' Witczak branch, so the message is the same for both models.
                If CType(GroupBoxTemp.Controls("ComboBoxNiveau2NomEnrobe" & Tab), ComboBox).SelectedIndex = -1 Then
                    ' Both model branches test the same list and write the same text, so the
                    ' message does not say which model was chosen.
                    LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelNomErreur2.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau "
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "-Select an item from the list (level 2) or change level"
                    End If
                    LabelNomErreur2.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
            Else
                ' Level 2 is checked but neither model is chosen. Only this message is shown, and
                ' the list is not checked.
                LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' If both levels are ticked and neither has a model chosen, this message and the
                ' level 1 one both appear, taking two consecutive labels.
                LabelErreur.Visible = True
                LabelNomErreur2.Visible = True
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelNomErreur2.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 2"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    LabelNomErreur2.Text = "- " & Couche & "-Select at least one model for level 2"
                End If
                LabelNomErreur2.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If
            End If
        End If

        'Erreur si aucun niveau de précision n'est sélectionné
        GroupBoxTemp = CType(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)

        ' Level 3 has no checks of its own in this method. It appears here only so that ticking it
        ' alone counts as having chosen a level. This message appears only when all three boxes
        ' are unchecked.
        If CType(GroupBoxTemp.Controls("CheckBoxNiveau1" & Tab), CheckBox).Checked = False Then
            ' The three tests are nested, so the message is written only when levels 1, 2 and 3
            ' are all unchecked. With any one of them ticked, control skips to the warning check.
            If CType(GroupBoxTemp.Controls("CheckBoxNiveau2" & Tab), CheckBox).Checked = False Then
                If CType(GroupBoxTemp.Controls("CheckBoxNiveau3" & Tab), CheckBox).Checked = False Then
                    ' When this message appears, neither level block above has written anything,
                    ' since each needs its own box ticked. It is then the only level-related
                    ' message of the pass.
                    LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelNomErreur2.Visible = True
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "- Sélectionner au moins un niveau de précision"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        LabelNomErreur2.Text = "- " & Couche & "- Select at least one level of accuracy"
                    End If
                    LabelNomErreur2.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
            End If
        End If

        ' GroupBoxTemp now points at the comments group of the same tab page. From here on, the
        ' mechanical-properties group box is no longer used.
        GroupBoxTemp = CType(TabCouche.Controls(Tab).Controls("GroupBoxCommentaire" & Tab), GroupBox)
        ' This check depends on LabelWarningNumeric having been shown by the tab's own input
        ' checks (its Tag, which holds even while the tab is not selected). Any warning there is
        ' reported as one general message, not repeated in detail.
        If CType(GroupBoxTemp.Controls("LabelWarningNumeric" & Tab), Label).Tag = True Then
            ' Tag is an Object, so its comparison with True is resolved at run time from whatever
            ' value the tab's own checks stored there.
            LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelNomErreur2.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                ' Like the other messages, this one names the layer through Couche, which tells
                ' the user which tab to open.
                LabelNomErreur2.Text = "- " & Couche & "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelNomErreur2.Text = "- " & Couche & "- Correct the errors listed at the bottom of the tab"
            End If
            LabelNomErreur2.ForeColor = Color.Red
            ' The warning takes one label however many warnings the tab lists, so a tab with
            ' several input errors uses only a single label here.
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If

        ' GroupBoxTemp now points at the properties group of the tab page, which holds both lists
        ' read below. Both lookups rely on this one assignment.
        GroupBoxTemp = CType(TabCouche.Controls(Tab).Controls("GroupBoxPropriété" & Tab), GroupBox)
        ' The mix and binder lists are checked whatever levels are chosen, so they can add
        ' messages even when the level checks all pass. The control names contain accented
        ' letters, which must match the designer names exactly.
        If CType(GroupBoxTemp.Controls("ComboBoxEnrobé" & Tab), ComboBox).SelectedIndex = -1 Then
            ' An empty selection in the mix list gives this message. A chosen item produces
            ' nothing, and the choice is not compared with the levels or models selected above.
            LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelNomErreur2.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                LabelNomErreur2.Text = "- " & Couche & "-Sélectionner un type d'enrobé "
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelNomErreur2.Text = "- " & Couche & "-Select a type of asphalt mix "
            End If
            LabelNomErreur2.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
        ' The binder list is checked separately from the mix list, so a layer with neither chosen
        ' gives two messages.
        If CType(GroupBoxTemp.Controls("ComboBoxBitume" & Tab), ComboBox).SelectedIndex = -1 Then
            ' As a worked pass, take level 1 Witczak ticked, Alpha blank, Beta "x", no mix, no
            ' binder, no tab warning and the index starting at 1. Labels 1 to 4 receive, in order,
            ' the Alpha missing, Beta not numeric, mix and binder messages, and the index ends at
            ' 5.
            LabelNomErreur2 = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelNomErreur2.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                LabelNomErreur2.Text = "- " & Couche & "-Sélectionner un type de bitume "
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                LabelNomErreur2.Text = "- " & Couche & "-Select a type of asphalt "
            End If
            LabelNomErreur2.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                ' This is the last write of the method. The index left here is where the next
                ' message will start, since the field is not reset on exit.
                NumeroLabelErreur = 1
            End If
        End If
    End Sub

End Class
