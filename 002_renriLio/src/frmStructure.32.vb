Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Drawing2D
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Partial Friend Class frmStructure
    Inherits Form

#Region ""

    ''' <summary>
    ''' Checks one asphalt layer's entries and writes one numbered red message per problem into
    ''' GroupBoxInformation. Every failing field gets its own message, nothing stops at the first
    ''' one, and nothing is returned, so the labels and NumeroLabelErreur are the only output. Tab
    ''' is both the name of the tab page in TabCouche and the suffix on every control name looked up
    ''' below. Couche is used only as the prefix of the message text.
    ''' </summary>
    Private Sub VerifierParametreEnrobe(Tab As String, Couche As String)
        'On vérifie que les valeurs de la ouche sont cohérentes
        Dim GroupBoxProprieteMecaniqueEnrobe = DirectCast(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)
        ' Points at the label chosen by the current value of NumeroLabelErreur. The counter is
        ' read and advanced here but never reset, so a second call, for example for another layer,
        ' continues in the next label. It must be between 1 and 8 on entry: "LabelErreur0" or
        ' "LabelErreur9" finds no control, and setting Visible on Nothing throws
        ' NullReferenceException.
        Dim LabelErreurColor As Label
        ' ControlCollection lookup by name searches only direct children and returns Nothing when
        ' no child has that name. Each DirectCast below then throws on the first member access, so
        ' every named control must sit directly inside the container it is looked up in.
        If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("CheckBoxNiveau1" & Tab), CheckBox).Checked = True Then
            ' Level 1 validates only the model whose radio button is checked. Witczak needs Alpha,
            ' Beta, a1, a2, Delta and Gamma, checked in that order, which is also the order of the
            ' messages. The Huet-Sayegh fields are not looked at in this branch.
            If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("RadioButtonNiveau1Wit" & Tab), RadioButton).Checked = True Then
                ' Valeur is reassigned for each of the six Witczak fields in turn, and its scope
                ' ends with this branch, so the Huet-Sayegh branch declares its own. If no direct
                ' child of the group box is named TextBoxNiveau1Alpha plus the suffix, the lookup
                ' gives Nothing and reading Text below throws.
                Dim Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Alpha" & Tab), TextBox)
                ' IsNumeric is false for an empty string, so the inner test only splits "missing"
                ' from "not a number". Text made only of spaces is not "", so it is reported as
                ' non-numeric, not as missing. IsNumeric follows the current culture, so "1,5" and
                ' "1.5" are accepted or rejected depending on the machine's decimal separator.
                If Not IsNumeric(Valeur.Text) Then
                    ' An empty entry is reported as missing. Any other non-numeric text is
                    ' reported as "enter a numerical value".
                    If Valeur.Text = "" Then
                        ' The information group box is looked up again through Me.Controls for
                        ' every message, so it must be a direct child of the form and not of a
                        ' panel or tab page. The label chosen depends on the counter at this
                        ' moment: with NumeroLabelErreur at 3, the message goes to LabelErreur3.
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        ' LabelErreur is a separate control from the numbered LabelErreurN labels.
                        ' Each message makes both visible, and nothing in this method hides either
                        ' of them.
                        LabelErreur.Visible = True
                        ' The shared LabelErreur is reached as a form field, not by name, so
                        ' unlike the numbered labels it does not depend on where it sits in the
                        ' control tree. Both labels are made visible before any text is written.
                        LabelErreurColor.Visible = True
                        ' If neither French nor English is True, no text is assigned. The label is
                        ' still shown in red and the counter still advances, so it displays
                        ' whatever text it held before.
                        If French = True Then
                            ' The text is plain concatenation. With Couche set to "Couche 1", the
                            ' French text is "- Couche 1- Le terme Alpha est manquant (modèle de
                            ' Witczak)". This message has a space after the second dash. Most of
                            ' the field messages below run the dash straight into the words.
                            LabelErreurColor.Text = "- " & Couche & "- Le terme Alpha est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            ' French is tested first. When both French and English are True, the
                            ' French text is used and this line is never reached.
                            LabelErreurColor.Text = "- " & Couche & "- The term Alpha is missing (Witczak model)"
                        End If

                        ' ForeColor is set on every message, so a reused label is red whatever
                        ' colour it had before.
                        LabelErreurColor.ForeColor = Color.Red
                        ' The counter advances only after the text and colour are set. This
                        ' message therefore stays in the label named by the old value, and the
                        ' next message, from this field or a later one, goes to the following
                        ' label.
                        NumeroLabelErreur += 1
                        ' The counter runs from 1 to 8 and wraps: with NumeroLabelErreur at 8 the
                        ' message goes to LabelErreur8, the counter becomes 9 and is reset to 1,
                        ' so a ninth message overwrites LabelErreur1. Only eight messages can be
                        ' on screen at once.
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        ' This branch is reached for text that is not empty but that IsNumeric
                        ' rejects, for example "abc" or "1x". The label lookup, the visibility and
                        ' counter steps, and the colour are the same as in the missing case. Only
                        ' the wording differs.
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Alpha (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value for the term Alpha (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        ' Worked trace: on entry NumeroLabelErreur is 8 and Alpha holds "x". The
                        ' message goes to LabelErreur8, the counter becomes 9, and the next line
                        ' sets it back to 1. A following Beta error is then written over
                        ' LabelErreur1.
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' Each coefficient is checked on its own. An empty Alpha and a non-numeric Beta
                ' therefore give two messages and use two labels.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Beta" & Tab), TextBox)
                ' Beta is examined whether or not Alpha failed. Take Alpha "" and Beta "abc" with
                ' the counter at 1: the Alpha message fills LabelErreur1, the Beta message fills
                ' LabelErreur2, and the counter ends at 3.
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            ' Unlike the missing-Alpha message, this one has no space between the
                            ' dash and "Le". With Couche set to "Couche 2", it reads "- Couche
                            ' 2-Le terme Beta est manquant (modèle de Witczak)".
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Beta est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Beta is missing (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Beta (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term Beta (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' The control name uses "Coeffa1", while the message calls the field coefficient
                ' a1. This name has no "HS" before the suffix, so it is a different text box from
                ' the Huet-Sayegh a1 read in the other branch.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa1" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le coefficient a1 est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The coefficient a1 is missing (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a1 (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value for the coefficient a1 (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' Only emptiness and IsNumeric are tested. Any value IsNumeric accepts, such as
                ' "0" or "-2", produces no message, because no range or sign is checked for a2 or
                ' any other coefficient here.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa2" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le coefficient a2 est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The coefficient a2 is missing (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a2 (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the coefficient a2 (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' This box has no "HS" in its name, so it is separate from TextBoxNiveau1DeltaHS.
                ' A value typed into the Huet-Sayegh Delta is not seen when the Witczak model is
                ' selected, and the reverse also holds.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Delta" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Delta est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Delta is missing (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Delta (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term Delta (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' Gamma is the sixth and last Witczak field. If every Witczak field is empty and
                ' the counter starts at 1, LabelErreur1 to LabelErreur6 are filled, the counter is
                ' left at 7, and two more messages in this call fill 7 and 8.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Gamma" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            ' Gamma appears only in the Witczak branch. The Huet-Sayegh branch has
                            ' no Gamma field, so this message can never come from a Huet-Sayegh
                            ' layer.
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Gamma est manquant (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Gamma is missing (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Gamma (modèle de Witczak)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term Gamma (Witczak model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            ElseIf DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("RadioButtonNiveau1HS" & Tab), RadioButton).Checked = True Then
                ' The Huet-Sayegh branch checks a1, a2, Delta, Einf, Eo, h, k and Tau in that
                ' order. Its control names end in "HS" before the Tab suffix, so they are separate
                ' text boxes from the Witczak a1, a2 and Delta.
                Dim Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa1HS" & Tab), TextBox)
                ' This branch reads eight fields. If all eight are empty and the counter starts at
                ' 1, the messages fill LabelErreur1 to LabelErreur8 and the counter wraps to 1.
                ' Any later message in this call, such as the mix-type one, then overwrites the a1
                ' message.
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            ' Huet-Sayegh messages name the model in parentheses, just as the
                            ' Witczak ones do. A user who sees a1 reported can tell from the text
                            ' which of the two a1 boxes is meant.
                            LabelErreurColor.Text = "- " & Couche & "-Le coefficient a1 est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The coefficient a1 is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a1 (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the coefficient a1 (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' The a2 check runs even when a1 just failed. Each field's test is independent,
                ' and only the label counter links one message to the next.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa2HS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le coefficient a2 est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The coefficient a2 is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au coefficient a2 (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the coefficient a2 (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' TextBoxNiveau1DeltaHS is read here, never the Witczak Delta box. Filling the
                ' Witczak Delta does not satisfy this check.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1DeltaHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Delta est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Delta is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Delta (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term Delta (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' The control name uses "Einf", but both languages print "Einfini" in the message.
                ' Text searches across the two have to allow for the different spelling.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EinfHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            ' A worked position: if a1, a2 and Delta are all empty and the counter
                            ' started at 1, this message for a missing Einf lands in LabelErreur4.
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Einfini est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Einfini is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Einfini (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value for the term Einfini (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' Eo is checked right after Einf. When both are empty their messages sit in
                ' neighbouring labels, for example LabelErreur4 and LabelErreur5 when the counter
                ' entered this branch at 1.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EoHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Eo est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Eo is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Eo (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term Eo (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' The name uses a lowercase h before "HS". Lookup by key in a ControlCollection
                ' ignores case, so a control named with "H" would also be found.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1hHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme h est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term h is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme h (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value for the term h (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' The same missing or non-numeric test is applied to k. A k of "1e3" passes,
                ' because IsNumeric accepts exponent notation.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1kHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme k est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term k is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme k (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value at the term k (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
                ' Tau is the eighth and last Huet-Sayegh field. When every earlier field has
                ' failed and the counter started at 1, this message goes to LabelErreur8 and the
                ' counter wraps to 1 below.
                Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1TauHS" & Tab), TextBox)
                If Not IsNumeric(Valeur.Text) Then
                    If Valeur.Text = "" Then
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Le terme Tau est manquant (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-The term Tau is missing (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    Else
                        LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                        LabelErreur.Visible = True
                        LabelErreurColor.Visible = True
                        If French = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Entrer une valeur numérique au terme Tau (modèle de Huet-Sayegh)"
                        ElseIf English = True Then
                            LabelErreurColor.Text = "- " & Couche & "-Enter a numerical value for the term Tau (Huet-Sayegh model)"
                        End If

                        LabelErreurColor.ForeColor = Color.Red
                        NumeroLabelErreur += 1
                        If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                    End If
                End If
            Else
                'Erreur pas d'option de choisie
                LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' This branch runs when level 1 is ticked but neither model radio button is
                ' checked. No text box is read here, so a single message stands in for all the
                ' field checks.
                LabelErreur.Visible = True
                LabelErreurColor.Visible = True
                If French = True Then
                    ' This is the only level-1 message that does not name a model, since no model
                    ' is selected when it is shown.
                    LabelErreurColor.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 1"
                ElseIf English = True Then
                    LabelErreurColor.Text = "- " & Couche & "-Select at least one model for level 1"
                End If

                LabelErreurColor.ForeColor = Color.Red
                NumeroLabelErreur += 1
                If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1

            End If
        End If
        ' The same lookup with the same Tab returns the same group box as at the top. The level-2
        ' checkboxes, radio buttons and combo box are all read from it.
        GroupBoxProprieteMecaniqueEnrobe = DirectCast(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)
        ' Levels 1 and 2 are independent checkboxes, and both are validated when both are checked.
        ' Level 3 has no checks of its own here and only counts in the "at least one level" test
        ' further down.
        If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("CheckBoxNiveau2" & Tab), CheckBox).Checked = True Then
            ' Level 2 reads no text boxes. With either model checked, the only requirement is an
            ' item picked in ComboBoxNiveau2NomEnrobe, and the level-1 coefficient boxes are
            ' ignored unless level 1 is also ticked.
            If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("RadioButtonNiveau2Wit" & Tab), RadioButton).Checked = True Then
                ' SelectedIndex is -1 when no list item is selected.
                Dim Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("ComboBoxNiveau2NomEnrobe" & Tab), ComboBox)
                If Valeur.SelectedIndex = -1 Then
                    'Erreur pas d'option de choisie
                    LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelErreurColor.Visible = True
                    If French = True Then
                        ' The French text ends with a trailing space and the English one does not,
                        ' so the two language versions differ in length by more than the wording.
                        LabelErreurColor.Text = "- " & Couche & "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau "
                    ElseIf English = True Then
                        LabelErreurColor.Text = "- " & Couche & "-Select an item from the list (level 2) or change level"
                    End If

                    LabelErreurColor.ForeColor = Color.Red
                    NumeroLabelErreur += 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            ElseIf DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("RadioButtonNiveau2HS" & Tab), RadioButton).Checked = True Then
                ' The Huet-Sayegh branch checks the same ComboBoxNiveau2NomEnrobe as the Witczak
                ' branch, with the same message. For level 2 the model choice matters only when no
                ' model radio button is checked, which falls to the Else branch.
                Dim Valeur = DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("ComboBoxNiveau2NomEnrobe" & Tab), ComboBox)
                If Valeur.SelectedIndex = -1 Then
                    'Erreur pas d'option de choisie
                    LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelErreurColor.Visible = True
                    If French = True Then
                        LabelErreurColor.Text = "- " & Couche & "-Sélectionner un élément parmi la liste (niveau 2) ou changer de niveau "
                    ElseIf English = True Then
                        LabelErreurColor.Text = "- " & Couche & "-Select an item from the list (level 2) or change level"
                    End If

                    LabelErreurColor.ForeColor = Color.Red
                    NumeroLabelErreur += 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            Else
                'Erreur pas d'option de choisie
                LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                ' Here level 2 is ticked but neither radio button is checked. The combo box is not
                ' read at all, so an unselected list adds no second message in this case.
                LabelErreur.Visible = True
                LabelErreurColor.Visible = True
                If French = True Then
                    LabelErreurColor.Text = "- " & Couche & "-Sélectionner au moins un modèle pour le niveau 2"
                ElseIf English = True Then
                    LabelErreurColor.Text = "- " & Couche & "-Select at least one model for level 2"
                End If

                LabelErreurColor.ForeColor = Color.Red
                NumeroLabelErreur += 1
                If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
            End If
        End If
        'Si il n'a pas de choix de niveau de précision
        GroupBoxProprieteMecaniqueEnrobe = DirectCast(TabCouche.Controls(Tab).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)
        ' Reported only when all three level checkboxes are unchecked. A checked level with an
        ' incomplete model is already covered by the messages above.
        If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("CheckBoxNiveau1" & Tab), CheckBox).Checked = False Then
            ' The three nested tests act as a single And: the message appears only when levels 1,
            ' 2 and 3 are all unticked. Both level blocks above run only for ticked levels, so
            ' this message never appears together with a level-1 or level-2 message.
            If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("CheckBoxNiveau2" & Tab), CheckBox).Checked = False Then
                ' Level 3 is read only here. Ticking it alone silences the "at least one level"
                ' message and adds no check of its own.
                If DirectCast(GroupBoxProprieteMecaniqueEnrobe.Controls("CheckBoxNiveau3" & Tab), CheckBox).Checked = False Then
                    'Erreur pas d'option de choisie
                    LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
                    LabelErreur.Visible = True
                    LabelErreurColor.Visible = True
                    If French = True Then
                        LabelErreurColor.Text = "- " & Couche & "- Sélectionner au moins un niveau de précision"
                    ElseIf English = True Then
                        LabelErreurColor.Text = "- " & Couche & "- Select at least one level of accuracy"
                    End If

                    LabelErreurColor.ForeColor = Color.Red
                    NumeroLabelErreur += 1
                    If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
                End If
            End If
        End If
        'Erreur numérique
        Dim CommentaireEnrobe = DirectCast(TabCouche.Controls(Tab).Controls("GroupBoxCommentaire" & Tab), GroupBox)
        ' Relays a warning that is already shown in the tab's comment group box (its Tag, which
        ' holds even while the tab is not selected) as a single message. The individual numeric
        ' errors are not copied, and this method does not decide whether LabelWarningNumeric is
        ' shown.
        If DirectCast(CommentaireEnrobe.Controls("LabelWarningNumeric" & Tab), Label).Tag = True Then
            ' Tag is an Object and is compared with True late-bound. A Tag that was never assigned
            ' is Nothing, which compares as False, so in that case no message is shown.
            LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            LabelErreur.Visible = True
            LabelErreurColor.Visible = True
            If French = True Then
                ' The text points the user back to the tab's own comment area rather than listing
                ' the numeric errors, which keeps this relay to a single label.
                LabelErreurColor.Text = "- " & Couche & "- Corriger les erreurs énoncées en bas de l'onglet"
            ElseIf English = True Then
                LabelErreurColor.Text = "- " & Couche & "- Correct the errors listed at the bottom of the tab"
            End If

            LabelErreurColor.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If
        'Choix enrobé
        Dim GroupBoxPropriete = DirectCast(TabCouche.Controls(Tab).Controls("GroupBoxPropriété" & Tab), GroupBox)
        ' The mix and binder lists are checked whatever levels are chosen, and each gives its own
        ' message. With many errors these last messages can wrap around and overwrite the first
        ' labels.
        If DirectCast(GroupBoxPropriete.Controls("ComboBoxEnrobé" & Tab), ComboBox).SelectedIndex = -1 Then
            'Erreur pas d'option de choisie
            LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            ' The mix list and the binder list sit in GroupBoxPropriété, fetched just above under
            ' its accented name. That key has to match the control's Name exactly, apart from
            ' case, or the lookup gives Nothing.
            LabelErreur.Visible = True
            LabelErreurColor.Visible = True
            If French = True Then
                LabelErreurColor.Text = "- " & Couche & "-Sélectionner un type d'enrobé "
            ElseIf English = True Then
                LabelErreurColor.Text = "- " & Couche & "-Select a type of asphalt mix "
            End If

            ' Worked trace: the level checks pass and the warning Tag is False, but neither list
            ' has a selection. With the counter entering at 1, the mix message fills LabelErreur1,
            ' the binder message fills LabelErreur2, and the counter ends at 3.
            LabelErreurColor.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If
        'Choix Bitume
        If DirectCast(GroupBoxPropriete.Controls("ComboBoxBitume" & Tab), ComboBox).SelectedIndex = -1 Then
            'Erreur pas d'option de choisie
            LabelErreurColor = DirectCast(DirectCast(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & NumeroLabelErreur), Label)
            ' This is the last check of the call. If earlier messages left the counter at 8, an
            ' unselected mix writes LabelErreur8 and wraps the counter to 1, and an unselected
            ' binder then overwrites LabelErreur1.
            LabelErreur.Visible = True
            LabelErreurColor.Visible = True
            If French = True Then
                LabelErreurColor.Text = "- " & Couche & "-Sélectionner un type de bitume "
            ElseIf English = True Then
                ' The English text calls the binder list "asphalt", while the mix message above
                ' says "asphalt mix". Both language versions end with a trailing space.
                LabelErreurColor.Text = "- " & Couche & "-Select a type of asphalt "
            End If

            LabelErreurColor.ForeColor = Color.Red
            NumeroLabelErreur += 1
            If NumeroLabelErreur = 9 Then NumeroLabelErreur = 1
        End If

    End Sub

#End Region

End Class
