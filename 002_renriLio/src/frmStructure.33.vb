Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Windows.forms
Imports System.Math
Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Series

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks one layer's granular inputs and reports each problem on the next free error label.
    ''' Tab is the name of the layer's page inside TabCouche and also the suffix of every control
    ''' name looked up here. Couche is only the text put in front of each message. Problems are
    ''' reported in a fixed order: level 1 terms, level 2 model, missing level / level 3 modulus,
    ''' the numeric warning, then the classification.
    ''' </summary>
    Private Sub VerifierParametreGranulaire(ByVal Tab As String, ByVal Couche As String)

        ' Although it is named like a group box, this holds the error Label currently being
        ' filled. Option Strict Off lets the Control returned by Controls.Item be assigned to it
        ' and the other typed variables without a cast. If a name resolves to a control of another
        ' type, the assignment fails at run time.
        Dim GroupBoxInformation As Label
        ' Reused for three different group boxes in turn: the granular mechanical properties box,
        ' then the comment box, then the granular property box. Each block reassigns it before
        ' reading it, so no block relies on what an earlier block left in it.
        Dim GroupBoxGranulaire As GroupBox
        ' Reused for every text input tested below. It only ever holds the box whose Text is about
        ' to be read, so nothing carries over from one field check to the next.
        Dim TextBoxGranulaire As TextBox

        ' Controls.Item by name returns Nothing when no child has that key. A Tab value that does
        ' not match a page, or a page without this group box, therefore fails on the next member
        ' access.
        GroupBoxGranulaire = TabCouche.Controls.Item(Tab).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        ' Levels 1 and 2 are tested independently. When both boxes are checked, both sets of
        ' inputs are validated and both can add messages.
        If CType(GroupBoxGranulaire.Controls.Item("CheckBoxNiveau1Granulaire" + Tab), CheckBox).Checked = True Then

            ' If this field name does not match a child of the group box, the lookup returns
            ' Nothing and reading Text on the next line throws NullReferenceException before any
            ' message for K1 is written.
            TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau1GranulaireK1Lab" + Tab)
            ' IsNumeric("") is False, so an empty box enters this branch too. The inner test then
            ' separates a missing value from a value that is present but not numeric.
            If IsNumeric(TextBoxGranulaire.Text) = False Then

                ' A box holding only spaces is not equal to the empty string, so it fails
                ' IsNumeric but takes the Else path and gets the numeric-value message rather than
                ' the missing message. Any text IsNumeric accepts, including a negative number,
                ' produces no message, because no range is tested here.
                If TextBoxGranulaire.Text = "" Then
                    ' NumeroLabelErreur must be between 1 and 8 on entry, because only
                    ' LabelErreur1 to LabelErreur8 are looked up. Any other value yields Nothing
                    ' here and the next line throws. The counter is not reset in this method, so a
                    ' call continues from wherever the previous call left off.
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    ' LabelErreur is made visible next to every numbered label written in this
                    ' method, and nothing in this method hides it again. After a call that wrote
                    ' at least one message it therefore stays visible, whatever the later checks
                    ' find.
                    LabelErreur.Visible = True
                    ' Setting Visible is needed because the chosen numbered label may be hidden.
                    ' When a language flag is set, its text is then replaced, so an earlier
                    ' message on the same label does not remain.
                    GroupBoxInformation.Visible = True
                    ' If neither language flag is set, the label keeps its previous text but is
                    ' still shown, and the counter still advances.
                    If General.French = True Then
                        ' Couche is put between a leading "- " and a trailing "-". For example,
                        ' Couche = "Couche 1" gives "- Couche 1- Le terme K1 est manquant (modèle
                        ' de K-Théta)".
                        GroupBoxInformation.Text = "- " + Couche + "- Le terme K1 est manquant (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        ' French is tested first. If both language flags are True, the French text
                        ' is written and the English text is never used.
                        GroupBoxInformation.Text = "- " + Couche + "- The term K1 is missing (K-Theta model)"
                    End If
                    ' The colour is set on every message, so a label that was used before shows
                    ' red whatever colour it had.
                    GroupBoxInformation.ForeColor = Color.Red
                    ' The counter advances only after the label has been filled. On exit it
                    ' therefore names the next label to use, not the last one written.
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    ' The eight labels are used as a ring. For example, entering with
                    ' NumeroLabelErreur = 7 and all three K terms missing fills labels 7, 8 and
                    ' then 1, and leaves the counter at 2. A ninth message in one pass overwrites
                    ' the first one.
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' The label is chosen exactly as in the missing-value branch. Only the text
                    ' differs, so a failing K1 box yields exactly one of the two messages and
                    ' advances the counter once.
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        ' Unlike the missing-value messages, the numeric-value messages have no
                        ' space after the second dash, so the two kinds can be told apart in the
                        ' shown text.
                        GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme K1 (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term K1 (K-Theta model)"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    ' Wrapping is tested right after every increment. A counter that enters
                    ' between 1 and 8 therefore never leaves that range during the call.
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If

            ' Each K term is checked even when the previous one failed, so one layer can add up to
            ' three level 1 messages.
            TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau1GranulaireK2Lab" + Tab)
            ' K2 is read even when K1 failed. For example, with K1 empty and K2 holding letters,
            ' entering with counter 1 fills label 1 with the K1 message and label 2 with the K2
            ' message, and leaves the counter at 3.
            If IsNumeric(TextBoxGranulaire.Text) = False Then

                ' As for K1, an empty K2 box gets the missing message and any other non-numeric
                ' text gets the numeric-value message.
                If TextBoxGranulaire.Text = "" Then
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- Le terme K2 est manquant (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- The term K2 is missing (K-Theta model)"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' This branch is reached only for K2 text that is not empty and that IsNumeric
                    ' rejects, such as "abc" or "1,2,3".
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme K2 (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term K2 (K-Theta model)"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If

            ' K3 is the last level 1 term. Once it has been checked, level 1 has added between
            ' zero and three messages in total.
            TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau1GranulaireK3Lab" + Tab)
            If IsNumeric(TextBoxGranulaire.Text) = False Then

                ' Same empty-versus-invalid split as K1 and K2. Only the K3 wording differs.
                If TextBoxGranulaire.Text = "" Then
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- Le terme K3 est manquant (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- The term K3 is missing (K-Theta model)"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme K3 (modèle de K-Théta)"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term K3 (K-Theta model)"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If
        End If

        ' The group box is looked up again by the same name, so this block does not depend on the
        ' level 1 block having run.
        GroupBoxGranulaire = TabCouche.Controls.Item(Tab).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        ' CType of Nothing to CheckBox gives Nothing rather than failing. A missing level 2
        ' checkbox therefore throws when Checked is read, not at the cast.
        If CType(GroupBoxGranulaire.Controls.Item("CheckBoxNiveau2Granulaire" + Tab), CheckBox).Checked = True Then

            ' The radio buttons are tested in order and only the first checked one is validated.
            ' The fields of the other level 2 models are ignored even if they hold invalid text.
            If CType(GroupBoxGranulaire.Controls.Item("RadioButtonNiveau1DonneeGranulaire" + Tab), RadioButton).Checked = True Then
                ' SelectedIndex is -1 when no item of the list is selected.
                If CType(GroupBoxGranulaire.Controls.Item("ComboBoxNiveau1Granulaire" + Tab), ComboBox).SelectedIndex = -1 Then

                    ' Only the selection index is tested here, not the chosen item. Any selected
                    ' entry, index 0 included, passes without a message.
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "-Select an item from the list (level 2) or change level"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If

            ElseIf CType(GroupBoxGranulaire.Controls.Item("RadioButtonNiveau2MellizoGranulaire" + Tab), RadioButton).Checked = True Then

                ' All eight inputs of this model are checked one after another. Several empty
                ' boxes can by themselves fill and wrap the eight labels.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireWopt" + Tab)
                ' Wopt is the first of the eight Mellizo inputs. A failure here does not stop the
                ' checks that follow, so the next fields are still read.
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    ' For Wopt, as for each of the following Mellizo fields, an empty box gets the
                    ' missing wording and invalid text gets the numeric-value wording.
                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Wopt est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Wopt is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Wopt (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Wopt (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' For example, entering with counter 3 with Wopt and Cu both empty writes Wopt on
                ' label 3 and Cu on label 4, and leaves the counter at 5 for the next field.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireCu" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Cu est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Cu is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Cu (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value at the term Cu (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' Sat is tested the same way. Its result depends only on its own box, not on
                ' whether Wopt or Cu failed.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireSat" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Sat est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Sat is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Sat (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Sat (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' The control name ends in Fine while the message says %Fine. Only the displayed
                ' term carries the percent sign, so the lookup key must stay without it.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireFine" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme %Fine est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term %Fine is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme %Fine (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term %Fine (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' W is looked up by the name TextBoxNiveau2GranulaireW plus the tab suffix. Lookup
                ' by key returns the first control whose Name matches that key ignoring case, so
                ' the longer names such as TextBoxNiveau2GranulaireWopt are not taken for it.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireW" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme W est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term W is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme W (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term W (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' The three density fields share the prefix TextBoxNiveau2GranulaireDensite. Each
                ' is found by its full name, so the order of these checks does not change which
                ' box is read.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireDensite" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Densité est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Density is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Densité (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Density (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' Dry density is validated on its own. No comparison with the plain density or the
                ' grain density value is made in this method.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireDensiteSeche" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Densité sèche est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Dry Density is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Densité sèche (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Dry Density (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' With all eight Mellizo fields empty and counter 1 on entry, labels 1 to 8 each
                ' get one message and the counter returns to 1. Any message that follows in the
                ' same call then overwrites label 1.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireDensiteGrain" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Densité des grains est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term soil density is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Densité des grains (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Soil Density (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

                ' Abs is the last Mellizo input. Once it has been checked, this branch has added
                ' between zero and eight messages.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireAbs" + Tab)
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme Abs est manquant (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term Abs is missing (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme Abs (modèle de Mellizo et al.)"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value for the term Abs (Mellizo et al. model)"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If

            ElseIf CType(GroupBoxGranulaire.Controls.Item("RadioButtonNiveau2CBRGranulaire" + Tab), RadioButton).Checked = True Then

                ' With this model, CBR is the only value required for level 2.
                TextBoxGranulaire = GroupBoxGranulaire.Controls.Item("TextBoxNiveau2GranulaireCBR" + Tab)
                ' Only the CBR box is read in this branch. Wopt, Cu and the other Mellizo boxes
                ' are not checked, even if they hold invalid text.
                If IsNumeric(TextBoxGranulaire.Text) = False Then

                    ' As with the other inputs, an empty CBR box and a non-numeric CBR box give
                    ' different messages, and only one of the two is written.
                    If TextBoxGranulaire.Text = "" Then
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Le terme CBR est manquant"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- The term CBR is missing"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Entrer une valeur numérique au terme CBR"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-Enter a numerical value at the term CBR"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            Else
                ' This is reached when level 2 is checked but none of its three model buttons is.
                GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                ' This message is added at most once per call. It stands in for every
                ' model-specific check, since no model fields are read when no model is selected.
                LabelErreur.Visible = True
                GroupBoxInformation.Visible = True
                If General.French = True Then
                    GroupBoxInformation.Text = "- " + Couche + "-Sélectionner au moins un modèle pour le niveau 2"
                ElseIf General.English = True Then
                    GroupBoxInformation.Text = "- " + Couche + "-Select at least one model for level 2"
                End If
                GroupBoxInformation.ForeColor = Color.Red
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
            End If
        End If

        ' The group box is looked up again, so this block reads the current checkbox states on its
        ' own, whatever the two earlier blocks did.
        GroupBoxGranulaire = TabCouche.Controls.Item(Tab).Controls.Item("GroupBoxProprieteMecaniqueGranulaire" + Tab)
        ' The level 3 modulus is checked only when levels 1 and 2 are both unchecked. When either
        ' of them is checked, a level 3 value of 0 is not reported here.
        If CType(GroupBoxGranulaire.Controls.Item("CheckBoxNiveau1Granulaire" + Tab), CheckBox).Checked = False Then
            ' Levels 1 and 2 must both be unchecked to reach level 3. If either is checked, no
            ' message comes from this block.
            If CType(GroupBoxGranulaire.Controls.Item("CheckBoxNiveau2Granulaire" + Tab), CheckBox).Checked = False Then
                ' When level 3 is also unchecked, no precision level is selected at all and the
                ' layer gets the general message. Otherwise the level 3 modulus is tested.
                If CType(GroupBoxGranulaire.Controls.Item("CheckBoxNiveau3Granulaire" + Tab), CheckBox).Checked = False Then

                    ' At most one of the two messages in this block is added: either the one for
                    ' no level selected or the one for a zero modulus, never both.
                    GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                    LabelErreur.Visible = True
                    GroupBoxInformation.Visible = True
                    ' Like the other messages, this text is chosen according to the
                    ' language flags.
                    If General.French = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- Sélectionner au moins un niveau de précision"
                    ElseIf General.English = True Then
                        GroupBoxInformation.Text = "- " + Couche + "- Select at least one level of accuracy"
                    End If
                    GroupBoxInformation.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                Else
                    ' NumericUpDown.Value is a Decimal, so this comparison is exact. Only a value
                    ' of exactly 0 is rejected here.
                    If CType(GroupBoxGranulaire.Controls.Item("NumericUpDownNiveau3Granulaire" + Tab), NumericUpDown).Value = 0 Then
                        ' For example, a modulus of 0.5 passes and only exactly 0 reaches this
                        ' line. Whether negative values can be entered depends on the control's
                        ' Minimum, which is not tested here.
                        GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
                        LabelErreur.Visible = True
                        GroupBoxInformation.Visible = True
                        If General.French = True Then
                            GroupBoxInformation.Text = "- " + Couche + "- Une valeur de 0 pour le module n'est pas permise"
                        ElseIf General.English = True Then
                            GroupBoxInformation.Text = "- " + Couche + "-  A value of 0 for the module is not allowed"
                        End If
                        GroupBoxInformation.ForeColor = Color.Red
                        NumeroLabelErreur = NumeroLabelErreur + 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            End If
        End If

        ' The same variable is reused for the comment group box, which holds the layer's numeric
        ' warning label.
        GroupBoxGranulaire = TabCouche.Controls.Item(Tab).Controls.Item("GroupBoxCommentaire" + Tab)
        ' The detailed warnings are shown on the tab itself. This adds only one summary message,
        ' whatever number of warnings that label lists.
        If CType(GroupBoxGranulaire.Controls.Item("LabelWarningNumeric" + Tab), Label).Tag = True Then
            ' The Tag test is late-bound under Option Strict Off. A Tag that was never set is
            ' Nothing, compares as False and adds no message.
            GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
            LabelErreur.Visible = True
            GroupBoxInformation.Visible = True
            If General.French = True Then
                ' Only the summary is written here. The label text on the tab itself is not copied
                ' into this message.
                GroupBoxInformation.Text = "- " + Couche + "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf General.English = True Then
                GroupBoxInformation.Text = "- " + Couche + "- Correct the errors listed at the bottom of the tab"
            End If
            GroupBoxInformation.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If

        ' The classification is checked whatever precision levels are selected, so it can still
        ' add a message after every earlier check has passed.
        GroupBoxGranulaire = TabCouche.Controls.Item(Tab).Controls.Item("GroupBoxPropriétéGranulaire" + Tab)
        ' As with the level 2 list, -1 means no classification has been chosen.
        If CType(GroupBoxGranulaire.Controls.Item("ComboBoxGranulaire" + Tab), ComboBox).SelectedIndex = -1 Then
            ' The classification list is on the granular property group box, not on the mechanical
            ' properties box used above. An unchosen classification therefore gets a message even
            ' when every level check has passed.
            GroupBoxInformation = Me.Controls.Item("GroupBoxInformation").Controls.Item("LabelErreur" & NumeroLabelErreur)
            LabelErreur.Visible = True
            GroupBoxInformation.Visible = True
            If General.French = True Then
                GroupBoxInformation.Text = "- " + Couche + "-Sélectionner une classification pour le materiau granulaire "
            ElseIf General.English = True Then
                GroupBoxInformation.Text = "- " + Couche + "-Select a classification for the granular material "
            End If
            ' This is the last check of the method. On return the counter points at the label the
            ' next caller-side check, or the next layer's call, will fill first.
            GroupBoxInformation.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If


    End Sub
End Class
