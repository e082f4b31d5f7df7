Option Compare Text

Partial Class FStructure
    Inherits System.Windows.Forms.Form


#Region "Fonction propre à FStructure"

    ''' <summary>
    ''' Writes one red message per problem found on the soil layer tab named Tab. The messages go to
    ''' the rotating labels LabelErreur1 to LabelErreur8 inside GroupBoxInformation. Tab is both the
    ''' key of the TabPage in TabCouche and the suffix of every control name read here. Couche is
    ''' the layer name put at the start of each message. Nothing is returned and no input value is
    ''' written back. The only effects are label text, colour and visibility, and the shared counter
    ''' NumeroLabelErreur. Every named control must exist: a failed lookup gives Nothing, and the
    ''' member access after it throws NullReferenceException.
    ''' </summary>
    Private Sub VerifierParametreSol(ByVal Tab As String, ByVal Couche As String)

        'Niveau 1 Sol 

        Dim GroupBox As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" + Tab), Label1 As Label, TextBox As TextBox, Valeur As Double


        ' Level 1 is checked only when its check box is ticked. The model radio buttons are tested
        ' in order, so if more than one were checked the lab model would win over the field model.
        If (CType(GroupBox.Controls("CheckBoxNiveau1Sol" + Tab), CheckBox).Checked = True) Then


            ' Lab model: K1, K2 and K3 are checked one by one, so this model alone can add up to
            ' three messages in one call.
            If (CType(GroupBox.Controls("RadioButtonNiveau1LabSol" + Tab), RadioButton).Checked = True) Then

                ' Controls(key) returns the first child whose Name matches, ignoring case, so each
                ' name must be unique within the group box.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau1SolK1Lab" + Tab), TextBox)

                ' IsNumeric reads the text with the current culture's number format.
                If (IsNumeric(TextBox.Text) = False) Then

                    ' Only an empty string counts as missing. Text made only of spaces is neither
                    ' empty nor numeric, so it gets the "enter a numerical value" message instead.
                    If (TextBox.Text = "") Then
                        ' The label is picked by the current counter; with NumeroLabelErreur = 3
                        ' this writes to LabelErreur3. The counter must be in 1..8 on entry, or
                        ' the lookup returns Nothing and the next line throws.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        ' LabelErreur is shown as soon as any message is written. This method
                        ' never hides it or any message label, so clearing them is left to the
                        ' caller.
                        LabelErreur.Visible = True
                        ' The numbered label is found by name in the Controls of
                        ' GroupBoxInformation, while LabelErreur is reached directly as a form
                        ' member. A string key searches only direct children. GroupBoxInformation
                        ' must therefore sit directly on the form, and each LabelErreurN directly
                        ' inside that group box, or the lookup returns Nothing.
                        Label1.Visible = True

                        ' Text is set only when French or English is checked. If neither is, the
                        ' label still becomes visible and red but keeps the text it already held.
                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' French is tested before English, so the French text wins if both
                            ' menu items were checked. With Couche "Base", the result reads "-
                            ' Base- Le terme K1 est manquant (modèle de K-Théta)". The layer name
                            ' sits between two dashes.
                            Label1.Text = "- " & Couche & "- Le terme K1 est manquant (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            ' English wording of the same message. The "missing" messages keep a
                            ' space after the second dash, while the numeric-value messages
                            ' further down join that dash straight to their text.
                            Label1.Text = "- " & Couche & "- The term K1 is missing (K-Theta model)"
                        End If

                        ' The colour is set after the text on every message, so a reused label
                        ' turns red whatever colour it showed before.
                        Label1.ForeColor = Color.Red
                        ' The counter moves on only after the message is fully written, so it
                        ' always names the label the next message will use. From 3 it becomes 4,
                        ' and the next failure writes LabelErreur4.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        ' Wraps after the eighth label: 8 + 1 = 9 resets to 1, so the ninth
                        ' message of a run overwrites LabelErreur1. Every message below uses the
                        ' same increment and wrap, which keeps the counter in 1..8.
                        If (NumeroLabelErreur = 9) Then
                            ' The reset comes right after the increment, so no later lookup in
                            ' this or any other block builds the name "LabelErreur9".
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' A non-empty, non-numeric field gets a different message from an empty
                        ' one but uses the same label rotation.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        ' This branch handles text that is not empty and fails IsNumeric, such as
                        ' "abc". It uses the label currently named by the counter, exactly as the
                        ' empty case does.
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        ' The same language order applies: French first, then English, and no text
                        ' change if neither is checked.
                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' In the numeric-value wording, "-Entrer" follows the layer's dash
                            ' with no space. Couche "Base" gives "- Base-Entrer une valeur
                            ' numérique au terme K1 (modèle de K-Théta)".
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme K1 (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term K1 (K-Theta model)"
                        End If

                        Label1.ForeColor = Color.Red
                        ' The empty and non-numeric branches exclude each other, so one field adds
                        ' at most one message per call and moves the counter by exactly one.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' K2 is checked even when K1 already failed; the checks never stop at the first
                ' error.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau1SolK2Lab" + Tab), TextBox)

                ' K2 passes this test as soon as its text is numeric. "0" or "-3" passes because
                ' no range is checked anywhere in this method, only whether the text reads as a
                ' number.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        ' With K1 and K2 both empty and the counter at 2 on entry, K1's message
                        ' goes to LabelErreur2 and this one to LabelErreur3, leaving the counter
                        ' at 4.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' The term name inside the message is the only difference from the K1
                            ' text. The model name in brackets stays the same for all three lab
                            ' terms.
                            Label1.Text = "- " & Couche & "- Le terme K2 est manquant (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term K2 is missing (K-Theta model)"
                        End If

                        Label1.ForeColor = Color.Red
                        ' Same step as after K1: advance the counter, then wrap it below.
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme K2 (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term K2 (K-Theta model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' K3 is the last term of the lab model. After this block, control skips the
                ' field-model and no-model branches and goes on to level 2.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau1SolK3Lab" + Tab), TextBox)

                ' When all three K boxes hold numbers, the lab branch writes nothing and leaves
                ' NumeroLabelErreur as it was on entry.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        ' A third lab failure in a row, started from counter 7, lands on
                        ' LabelErreur1: K1 takes 7, K2 takes 8, the wrap resets the counter to 1,
                        ' and K3 takes 1.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- Le terme K3 est manquant (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term K3 is missing (K-Theta model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme K3 (modèle de K-Théta)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            ' This English text says "at the term" where K1 and K2 say "for the
                            ' term". Only the wording differs; the label handling is the same.
                            Label1.Text = "- " & Couche & "-Enter a numerical value at the term K3 (K-Theta model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

            ElseIf (CType(GroupBox.Controls("RadioButtonNiveau1TerrainSol" + Tab), RadioButton).Checked = True) Then
                ' Field model: only the portable deflectometer reading is required.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau1SolTerrain" + Tab), TextBox)

                ' The field model reads only this one box. The K1 to K3 boxes are not looked at in
                ' this branch, so their content has no effect while the field model is chosen.
                If (IsNumeric(TextBox.Text) = False) Then

                    ' An empty deflectometer box gives the "missing" message. Any other text
                    ' failing IsNumeric falls to the Else part below.
                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Unlike the lab messages, these carry no model name in brackets. The
                            ' measurement itself is named instead.
                            Label1.Text = "- " & Couche & "- La mesure au déflectomètre portable est manquante"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The portable deflectometer measurement is missing"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Non-numeric deflectometer text gets this wording. Couche "Sol" gives
                            ' "- Sol-Entrer une valeur numérique à la mesure au déflectomètre
                            ' portable".
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique à la mesure au déflectomètre portable"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the measurement using a portable deflectometer"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

            Else
                ' Level 1 is ticked but no model is chosen. This single message replaces all field
                ' checks for the level.
                Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' This branch is reached when level 1 is ticked and neither the lab nor the field
                ' radio button is checked. It writes exactly one message, whatever the text boxes
                ' hold.
                LabelErreur.Visible = True
                Label1.Visible = True

                If (FHome.ChangeToFrancais.Checked = True) Then
                    ' The French text says "au moins un modèle", but only one model branch of
                    ' level 1 is ever checked per call, as the ElseIf chain above shows.
                    Label1.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 1"
                ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                    Label1.Text = "- " & Couche & "-Select at least one model for level 1"
                End If

                Label1.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If (NumeroLabelErreur = 9) Then
                    NumeroLabelErreur = 1
                End If
            End If

        End If

        'Niveau 2 Sol

        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" + Tab)

        ' Level 2 is checked on its own, whatever level 1 held, so both levels can add messages in
        ' the same call.
        If (CType(GroupBox.Controls("CheckBoxNiveau2Sol" + Tab), CheckBox).Checked = True) Then

            ' Rahim and George model: %Fine is read first because its value decides below whether
            ' Cu is required.
            If (CType(GroupBox.Controls("RadioButtonNiveau2GeorgeSol" + Tab), RadioButton).Checked = True) Then
                ' %Fine is checked first in this model so that Valeur is set before the Cu test
                ' below. If this block moved after the Cu check, the Cu decision would use
                ' Valeur's starting 0 instead of the entered %Fine.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolFineGeorge" + Tab), TextBox)

                ' A numeric %Fine skips both message branches and goes to the Else part below,
                ' where its value is stored in Valeur for the Cu decision.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        ' An empty %Fine leaves Valeur at 0, which later makes Cu required. Valeur
                        ' also stays at its starting value 0 when %Fine is non-numeric, because
                        ' only the numeric branch assigns it.
                        Valeur = 0.0
                        ' An empty %Fine writes its own message here. Because Valeur is 0, Cu is
                        ' required as well, so an empty %Fine plus an empty Cu gives two messages
                        ' for this layer.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- Le terme %Fine est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term %Fine is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        ' Non-numeric %Fine such as "abc" gives this message. Since Valeur keeps
                        ' 0, the Cu box is checked too and can add a second message.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme %Fine (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term %Fine (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                Else

                    ' Implicit String to Double conversion, done only after IsNumeric has passed;
                    ' "42" gives 42.
                    Valeur = TextBox.Text

                End If


                ' Wopt and W are required for this model whatever %Fine holds.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolWoptGeorge" + Tab), TextBox)

                ' Wopt is checked whatever the %Fine outcome. %Fine and Wopt can both add messages
                ' in the same call.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Couche "Fondation" gives "- Fondation- Le terme Wopt est manquant
                            ' (modèle de Rahim et George)". The model is named in every message of
                            ' this branch.
                            Label1.Text = "- " & Couche & "- Le terme Wopt est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term Wopt is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme Wopt (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term Wopt (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' W follows Wopt and uses the same two-way split: an empty box gets the "missing"
                ' message, other non-numeric text the "numerical value" one.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolWGeorge" + Tab), TextBox)

                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' The order of messages follows the order of the checks: %Fine, Wopt,
                            ' W, Cu, maximum dry density, dry density, IL. Message order on screen
                            ' therefore matches this code order.
                            Label1.Text = "- " & Couche & "- Le terme W est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term W is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme W (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term W (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolCuGeorge" + Tab), TextBox)

                ' Cu is checked only when %Fine is below 35. %Fine "20" makes Cu required. %Fine
                ' "40" skips Cu, even if its box is empty. An empty or non-numeric %Fine leaves
                ' Valeur at 0, so Cu is required. The lookup on the line above runs in every case.
                If (Valeur < 35) Then
                    ' Inside the Cu condition, the usual empty or non-numeric split applies, so Cu
                    ' adds at most one message, and none at all when %Fine is 35 or more.
                    If (IsNumeric(TextBox.Text) = False) Then

                        If (TextBox.Text = "") Then
                            ' With %Fine "34.9" and an empty Cu box, this line writes the Cu
                            ' message. With %Fine "35" it is never reached, because 35 < 35 is
                            ' false.
                            Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            Label1.Visible = True

                            If (FHome.ChangeToFrancais.Checked = True) Then
                                ' The Cu message names the model like the other terms, so a reader
                                ' sees which model asked for Cu.
                                Label1.Text = "- " & Couche & "- Le terme Cu est manquant (modèle de Rahim et George)"
                            ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                                Label1.Text = "- " & Couche & "- The term Cu is missing (Rahim & George model)"
                            End If

                            Label1.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If (NumeroLabelErreur = 9) Then
                                NumeroLabelErreur = 1
                            End If
                        Else
                            Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                            LabelErreur.Visible = True
                            Label1.Visible = True

                            If (FHome.ChangeToFrancais.Checked = True) Then
                                ' Cu text such as "abc" reaches this branch only when Valeur is
                                ' below 35. A numeric %Fine of "-5" also counts, since no range is
                                ' checked.
                                Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme Cu (modèle de Rahim et George)"
                            ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                                Label1.Text = "- " & Couche & "-Enter a numerical value for the term Cu (Rahim & George model)"
                            End If

                            Label1.ForeColor = Color.Red
                            NumeroLabelErreur = NumeroLabelErreur + 1
                            If (NumeroLabelErreur = 9) Then
                                NumeroLabelErreur = 1
                            End If
                        End If
                    End If
                End If

                ' Maximum dry density and dry density are separate fields, and both are required
                ' whatever %Fine holds.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolRhodmaxGeorge" + Tab), TextBox)

                ' Maximum dry density is required even when %Fine made Cu optional. It runs after
                ' the Cu block closes, not inside it.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' The French message names the term in words rather than by symbol,
                            ' while the text box name uses "Rhodmax".
                            Label1.Text = "- " & Couche & "- Le terme de densité sèche maximale est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term maximum dry density is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme de densité sèche maximale (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the maximum dry density (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' Dry density is a separate text box from the maximum, and each gets its own
                ' message. Two empty boxes give two messages.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolRhodGeorge" + Tab), TextBox)

                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Couche "Sol" gives "- Sol- Le terme de densité sèche est manquant
                            ' (modèle de Rahim et George)".
                            Label1.Text = "- " & Couche & "- Le terme de densité sèche est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term dry density is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme de densité sèche (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the dry density (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' The French messages call this term IL and the English ones LI; both refer to the
                ' same text box.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolILGeorge" + Tab), TextBox)

                ' IL is the last field of the Rahim and George model. After it, control skips the
                ' Soto, CBR and no-model branches.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        ' With every field of this model empty, the model alone writes seven
                        ' messages: %Fine, Wopt, W, Cu (required because Valeur is 0), maximum dry
                        ' density, dry density and IL. With counter 1 on entry, this IL message
                        ' uses LabelErreur7.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- Le terme IL est manquant (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term LI is missing (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme IL (modèle de Rahim et George)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term LI (Rahim & George model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

            ElseIf (CType(GroupBox.Controls("RadioButtonNiveau2SotoSol" + Tab), RadioButton).Checked = True) Then
                ' Soto et al. model: %Fine, Sat and the back-calculated module are each required.
                ' Here %Fine affects no other check, and Valeur is not updated.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolFineSoto" + Tab), TextBox)

                ' Here %Fine is read only for its own message. Valeur is neither set nor read in
                ' this branch, so a %Fine below 35 makes no other field required.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Soto messages name the model "Soto et al." in brackets, in both
                            ' languages.
                            Label1.Text = "- " & Couche & "- Le terme %Fine est manquant (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term %Fine is missing (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme %Fine (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            ' English numeric message for %Fine. Its wording ("at the term")
                            ' differs from the Rahim and George one, but the label handling is the
                            ' same.
                            Label1.Text = "- " & Couche & "-Enter a numerical value at the term %Fine (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' Sat is checked even when %Fine failed, like every field of this model.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolSatSoto" + Tab), TextBox)

                ' Sat follows %Fine. Each of the three Soto fields adds at most one message, so
                ' this model adds up to three.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Couche "Base" gives "- Base- Le terme Sat est manquant (modèle de
                            ' Soto et al.)".
                            Label1.Text = "- " & Couche & "- Le terme Sat est manquant (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term Sat is missing (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme Sat (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value for the term Sat (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

                ' The back-calculated module is entered as text here, unlike the level 3 module,
                ' which is a NumericUpDown.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolModuleSoto" + Tab), TextBox)

                ' The module box is a TextBox, so it goes through the same IsNumeric test as the
                ' other fields. "0" is accepted here, unlike the level 3 module.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' The French text keeps "Module rétrocalculé" with a capital M. The
                            ' English reads "The Back-calculated Module is missing".
                            Label1.Text = "- " & Couche & "- Le terme Module rétrocalculé est manquant (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The Back-calculated Module is missing (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme de module rétrocalculé (modèle de Soto et al.)"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value at the term of the back-calculated module (Soto et al. model)"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

            ElseIf (CType(GroupBox.Controls("RadioButtonNiveau2CBRSol" + Tab), RadioButton).Checked = True) Then


                ' CBR model: a single value is required.
                TextBox = CType(GroupBox.Controls("TextBoxNiveau2SolCBR" + Tab), TextBox)

                ' The CBR model has one required box, so this branch adds at most one message.
                If (IsNumeric(TextBox.Text) = False) Then

                    If (TextBox.Text = "") Then
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' CBR messages carry no model name in brackets. The term name alone
                            ' identifies the field.
                            Label1.Text = "- " & Couche & "- Le terme CBR est manquant"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- The term CBR is missing"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    Else
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Text such as "abc" in the CBR box gives "- Sol-Entrer une valeur
                            ' numérique au terme CBR" for Couche "Sol".
                            Label1.Text = "- " & Couche & "-Entrer une valeur numérique au terme CBR"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "-Enter a numerical value at the term CBR"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If

            Else
                ' Level 2 is ticked but no model is chosen. One message replaces all field checks
                ' for the level.
                Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' This branch is reached when level 2 is ticked and none of the three radio
                ' buttons (Rahim and George, Soto, CBR) is checked. It adds one message, whatever
                ' the text boxes hold.
                LabelErreur.Visible = True
                Label1.Visible = True

                If (FHome.ChangeToFrancais.Checked = True) Then
                    ' Like level 1, this message replaces every field check of the level. The
                    ' boxes of all three models are left unread.
                    Label1.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 2"
                ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                    Label1.Text = "- " & Couche & "-Select at least one model for level 2"
                End If

                Label1.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If (NumeroLabelErreur = 9) Then
                    NumeroLabelErreur = 1
                End If
            End If

        End If

        'Niveau 3 Sol

        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" + Tab)

        ' This part runs only when levels 1 and 2 are both unticked. If none of the three levels
        ' is ticked, one message asks for a precision level. If only level 3 is ticked, the module
        ' value is checked instead.
        If (CType(GroupBox.Controls("CheckBoxNiveau1Sol" + Tab), CheckBox).Checked = False) Then

            ' CType to CheckBox throws InvalidCastException if a control with this name exists but
            ' is of another type. The name must belong to a CheckBox inside the group box.
            If (CType(GroupBox.Controls("CheckBoxNiveau2Sol" + Tab), CheckBox).Checked = False) Then
                ' Level 3 is read only on this path, so with level 1 or 2 ticked, its check box
                ' and module value are never looked at.
                If (CType(GroupBox.Controls("CheckBoxNiveau3Sol" + Tab), CheckBox).Checked = False) Then
                    ' This is the only message when no level is ticked. Starting from counter 1
                    ' with nothing else wrong, it lands on LabelErreur1 and leaves the counter at
                    ' 2.
                    Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    Label1.Visible = True

                    If (FHome.ChangeToFrancais.Checked = True) Then
                        ' The message names no field, only the layer, since no level was chosen
                        ' whose fields could be named.
                        Label1.Text = "- " & Couche & "- Sélectionner au moins un niveau de précision"
                    ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                        Label1.Text = "- " & Couche & "- Select at least one level of accuracy"
                    End If

                    Label1.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If (NumeroLabelErreur = 9) Then
                        NumeroLabelErreur = 1
                    End If
                Else
                    ' The NumericUpDown keeps its value inside its own range, so exactly 0 is the
                    ' only value rejected here. The level 3 module is not checked when level 1 or
                    ' 2 is also ticked.
                    If (CType(GroupBox.Controls("NumericUpDownNiveau3SolModule" + Tab), NumericUpDown).Value = 0) Then
                        ' Value is a Decimal compared with 0. A module of 0.5 passes if the
                        ' control's range and decimal places allow it. Only a value of exactly 0
                        ' adds this message.
                        Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        Label1.Visible = True

                        If (FHome.ChangeToFrancais.Checked = True) Then
                            ' Couche "Sol" gives "- Sol- Une valeur de 0 pour le module n'est pas
                            ' permise".
                            Label1.Text = "- " & Couche & "- Une valeur de 0 pour le module n'est pas permise"
                        ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                            Label1.Text = "- " & Couche & "- A value of 0 for the module is not allowed"
                        End If

                        Label1.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If (NumeroLabelErreur = 9) Then
                            NumeroLabelErreur = 1
                        End If
                    End If
                End If
            End If
        End If

        'Verification des erreurs d'entrées de textbox

        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxCommentaire" + Tab)

        ' A shown LabelWarningNumeric in the comment group (its Tag, which holds even while the
        ' tab is not selected) adds one summary message, whatever number of errors it lists at
        ' the bottom of the tab.
        If (CType(GroupBox.Controls("LabelWarningNumeric" + Tab), Label).Tag = True) Then
            ' This label is found in GroupBoxCommentaire on the layer's tab, not in
            ' GroupBoxProprieteMecaniqueSol. The Tag alone decides, so one message is written
            ' however many errors the warning label lists.
            Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            Label1.Visible = True

            If (FHome.ChangeToFrancais.Checked = True) Then
                ' The message points to the warning text on the tab and does not repeat its
                ' content, so one line covers all the errors listed there.
                Label1.Text = "- " & Couche & "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                Label1.Text = "- " & Couche & "- Correct the errors listed at the bottom of the tab"
            End If

            ' This check runs whatever the precision levels held. A tab with level errors and a
            ' raised warning gets both kinds of message in the same call.
            Label1.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If (NumeroLabelErreur = 9) Then
                NumeroLabelErreur = 1
            End If
        End If

        'Verification de la nature 

        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéSol" + Tab)

        ' SelectedIndex -1 means no item of the soil classification list is selected. This check
        ' runs whatever the precision levels held.
        If (CType(GroupBox.Controls("ComboBoxSol" + Tab), ComboBox).SelectedIndex = -1) Then

            ' The classification list is read from GroupBoxPropriétéSol. A selected item at any
            ' index from 0 up passes; only -1 writes a message.
            Label1 = CType(CType(Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            Label1.Visible = True

            If (FHome.ChangeToFrancais.Checked = True) Then
                ' The French text ends with a space that the English one lacks. This matters only
                ' to code that compares the label text.
                Label1.Text = "- " & Couche & "-Sélectionner une classification pour le sol "
            ElseIf (FHome.ChangeToAnglais.Checked = True) Then
                Label1.Text = "- " & Couche & "-Select a soil classification"
            End If

            ' The counter is a shared field that this method never resets. A second call for
            ' another layer continues where the first stopped: if the first ends at 5, the next
            ' message goes to LabelErreur5.
            Label1.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If (NumeroLabelErreur = 9) Then
                ' The most messages one call can write is twelve: three from the level 1 lab
                ' model, seven from the level 2 Rahim and George model, one for the comment
                ' warning and one here. Starting from 1, messages nine to twelve overwrite
                ' LabelErreur1 to LabelErreur4.
                NumeroLabelErreur = 1
            End If

        End If

    End Sub


#End Region


End Class
