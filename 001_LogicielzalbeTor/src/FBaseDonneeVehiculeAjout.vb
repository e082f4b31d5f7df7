' Builds the form that adds one vehicle row to the ClassesVehicule table, either with an
' aggressiveness coefficient typed in directly or with one computed from up to five axle groups.
' Each axle-group combo box and load spinner writes that group's reference load and total load
' into two shared arrays, then calls CalculerCAEquivalent. That method sums the fourth power of
' load over reference for every configured group into the calculated-coefficient field. The
' group-count combo enables groups 3 to 5 and clears the ones it disables, which through those
' same handlers removes them from the sum. On validate, VerifierDonnees sets the shared
' ErreurValidation flag; only while it stays False is the row written through the table adapters
' and the form closed, and closing brings the FECAS form back.
Option Compare Text
Public Class FBaseDonneeVehiculeAjout

    ''' <summary>
    ''' Resets the form to an empty entry: no method chosen, two axle groups and every group
    ''' unconfigured. It then fits the window to the screen and applies the interface language.
    ''' </summary>
    Private Sub FBaseDonneeVehiculeAjout_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'On désélectionne les boutons
        RadioButtonCalculEcas.Checked = False
        RadioButtonEntreeDirect.Checked = False


        ' Index 0 means two axle groups. When this changes the index,
        ' ComboBoxNbEssieux_SelectedIndexChanged disables and clears groups 3 to 5 and sets
        ' NbEssieu to 2.
        ComboBoxNbEssieux.SelectedIndex = 0


        ' Runs after the group-count reset, so anything the handlers it fired wrote into the
        ' arrays is overwritten. 1000 is the marker CalculerCAEquivalent skips, so no group counts
        ' until its configuration is chosen.
        For i = 1 To 5
            ChargeReference(i) = 1000
            ChargeGroupeEssieu(i) = 0
        Next

        'On enlève les messages d'erreurs
        Labelwarning.Visible = False

        'On met à zéro la variable contorlant les erreurs de validation
        ErreurValidation = False

        'On change la taille de la fenêtre en fonction de l'écran
        Try
            ' If reading the screen metrics or resizing throws, the empty Catch keeps the designer
            ' size and loading carries on.
            Dim PrimaryMonitorSize As Size = SystemInformation.PrimaryMonitorSize                ' resolution
            Dim MyWorkingArea As Rectangle = SystemInformation.WorkingArea                       ' Size without taskbar
            Dim tailleform As Size = Me.Size

            ' Only shrinks. A form taller than the working area is cut to that height, but never
            ' below 600 pixels: a 900-pixel form on a 700-pixel area becomes 700 high, and on a
            ' 500-pixel area it becomes 600 and still overflows.
            If MyWorkingArea.Height < tailleform.Height Then
                If MyWorkingArea.Height < 600 Then
                    Me.Size = New Size(tailleform.Width, 600)
                Else
                    Me.Size = New Size(tailleform.Width, MyWorkingArea.Height)
                End If

            End If

            ' Same rule for width, with an 800-pixel floor. It reads Me.Size.Height so the height
            ' chosen above is kept.
            If MyWorkingArea.Width < tailleform.Width Then
                If MyWorkingArea.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(MyWorkingArea.Width, Me.Size.Height)
                End If
            End If


        Catch ex As Exception

        End Try

        ' Called last so the texts for the chosen language replace the designer texts, including
        ' the warning label's default message.
        language()
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one ButtonValider_Click triggers, so FECAS is shown again
    ''' whatever the save outcome.
    ''' </summary>
    Private Sub FBaseDonneeVehiculeAjout_Closing(sender As Object, e As EventArgs) Handles Me.FormClosing

        'On affiche le menu ECAS
        FECAS.Show()

    End Sub


    'Gestion des radio buttons permettant de sélectionner la méthode d'entrée de l'agressivité du véhicule
    Private Sub RadioButtonCalculEcas_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCalculEcas.CheckedChanged

        ' Shows the group-count selector, the computed coefficient and the controls of all five
        ' groups together. Whether groups 3 to 5 can be edited is decided separately, through
        ' Enabled, by ComboBoxNbEssieux.
        If RadioButtonCalculEcas.Checked = True Then
            ComboBoxNbEssieux.Visible = True
            LabelNombreGroupeEssieu.Visible = True
            NumericUpDownCACalcul.Visible = True
            LabelCAVehicule.Visible = True
            LabelTitreEssieu5.Visible = True
            NumericUpDownChargementEssieu5.Visible = True
            LabelChargementEssieu5.Visible = True
            ComboBoxEssieu5.Visible = True
            LabeltypeEssieu5.Visible = True
            LabelTitreEssieu4.Visible = True
            NumericUpDownChargementEssieu4.Visible = True
            LabelChargementEssieu4.Visible = True
            ComboBoxEssieu4.Visible = True
            LabeltypeEssieu4.Visible = True
            LabelTitreEssieu3.Visible = True
            NumericUpDownChargementEssieu3.Visible = True
            LabelChargementEssieu3.Visible = True
            ComboBoxEssieu3.Visible = True
            LabeltypeEssieu3.Visible = True
            LabelTitreEssieu2.Visible = True
            NumericUpDownChargementEssieu2.Visible = True
            LabelChargementEssieu2.Visible = True
            ComboBoxEssieu2.Visible = True
            LabeltypeEssieu2.Visible = True
            LabelTitreEssieu1.Visible = True
            NumericUpDownChargementEssieu1.Visible = True
            LabelChargementEssieu1.Visible = True
            ComboBoxEssieu1.Visible = True
            LabeltypeEssieu1.Visible = True

        Else
            ' Hiding does not reset values, so switching back shows the earlier loads and
            ' configurations, and the arrays still hold them.
            ComboBoxNbEssieux.Visible = False
            LabelNombreGroupeEssieu.Visible = False
            NumericUpDownCACalcul.Visible = False
            LabelCAVehicule.Visible = False
            LabelTitreEssieu5.Visible = False
            NumericUpDownChargementEssieu5.Visible = False
            LabelChargementEssieu5.Visible = False
            ComboBoxEssieu5.Visible = False
            LabeltypeEssieu5.Visible = False
            LabelTitreEssieu4.Visible = False
            NumericUpDownChargementEssieu4.Visible = False
            LabelChargementEssieu4.Visible = False
            ComboBoxEssieu4.Visible = False
            LabeltypeEssieu4.Visible = False
            LabelTitreEssieu3.Visible = False
            NumericUpDownChargementEssieu3.Visible = False
            LabelChargementEssieu3.Visible = False
            ComboBoxEssieu3.Visible = False
            LabeltypeEssieu3.Visible = False
            LabelTitreEssieu2.Visible = False
            NumericUpDownChargementEssieu2.Visible = False
            LabelChargementEssieu2.Visible = False
            ComboBoxEssieu2.Visible = False
            LabeltypeEssieu2.Visible = False
            LabelTitreEssieu1.Visible = False
            NumericUpDownChargementEssieu1.Visible = False
            LabelChargementEssieu1.Visible = False
            ComboBoxEssieu1.Visible = False
            LabeltypeEssieu1.Visible = False
        End If
    End Sub

    Private Sub RadioButtonEntreeDirect_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonEntreeDirect.CheckedChanged
        ' Only the direct-entry spinner depends on this radio. Each radio handler hides just its
        ' own controls when unchecked.
        If RadioButtonEntreeDirect.Checked = True Then
            NumericUpDownCAEntree.Visible = True
            LabelCaEntree.Visible = True
        Else
            NumericUpDownCAEntree.Visible = False
            LabelCaEntree.Visible = False
        End If
    End Sub

    Private NbEssieu As Integer = 2 'Variable mémorisant le nombre d'essieu utilisé. Valeur initialisée à 2
    ''' <summary>
    ''' Maps the selected index to a group count: index 0 gives 2 groups and index 3 gives 5. Groups
    ''' 1 and 2 are never disabled here. Each disabled group gets configuration index -1, empty text
    ''' and load 0. When these differ from the current values, that group's handlers fire, setting
    ''' its reference to 1000 and its load to 0, which drops it from the coefficient. Any other
    ''' index changes nothing.
    ''' </summary>
    Private Sub ComboBoxNbEssieux_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNbEssieux.SelectedIndexChanged

        If ComboBoxNbEssieux.SelectedIndex = 0 Then
            LabelTitreEssieu5.Enabled = False
            NumericUpDownChargementEssieu5.Enabled = False
            LabelChargementEssieu5.Enabled = False
            ComboBoxEssieu5.Enabled = False
            LabeltypeEssieu5.Enabled = False
            LabelTitreEssieu4.Enabled = False
            NumericUpDownChargementEssieu4.Enabled = False
            LabelChargementEssieu4.Enabled = False
            ComboBoxEssieu4.Enabled = False
            LabeltypeEssieu4.Enabled = False
            LabelTitreEssieu3.Enabled = False
            NumericUpDownChargementEssieu3.Enabled = False
            LabelChargementEssieu3.Enabled = False
            ComboBoxEssieu3.Enabled = False
            LabeltypeEssieu3.Enabled = False

            ComboBoxEssieu3.SelectedIndex = -1
            ComboBoxEssieu3.Text = ""
            ComboBoxEssieu4.SelectedIndex = -1
            ComboBoxEssieu4.Text = ""
            ComboBoxEssieu5.SelectedIndex = -1
            ComboBoxEssieu5.Text = ""

            NumericUpDownChargementEssieu3.Value = 0
            NumericUpDownChargementEssieu4.Value = 0
            NumericUpDownChargementEssieu5.Value = 0

            NbEssieu = 2
        End If

        If ComboBoxNbEssieux.SelectedIndex = 1 Then
            LabelTitreEssieu5.Enabled = False
            NumericUpDownChargementEssieu5.Enabled = False
            LabelChargementEssieu5.Enabled = False
            ComboBoxEssieu5.Enabled = False
            LabeltypeEssieu5.Enabled = False
            LabelTitreEssieu4.Enabled = False
            NumericUpDownChargementEssieu4.Enabled = False
            LabelChargementEssieu4.Enabled = False
            ComboBoxEssieu4.Enabled = False
            LabeltypeEssieu4.Enabled = False
            LabelTitreEssieu3.Enabled = True
            NumericUpDownChargementEssieu3.Enabled = True
            LabelChargementEssieu3.Enabled = True
            ComboBoxEssieu3.Enabled = True
            LabeltypeEssieu3.Enabled = True

            ComboBoxEssieu4.SelectedIndex = -1
            ComboBoxEssieu4.Text = ""
            ComboBoxEssieu5.SelectedIndex = -1
            ComboBoxEssieu5.Text = ""

            NumericUpDownChargementEssieu4.Value = 0
            NumericUpDownChargementEssieu5.Value = 0

            NbEssieu = 3
        End If

        If ComboBoxNbEssieux.SelectedIndex = 2 Then
            LabelTitreEssieu5.Enabled = False
            NumericUpDownChargementEssieu5.Enabled = False
            LabelChargementEssieu5.Enabled = False
            ComboBoxEssieu5.Enabled = False
            LabeltypeEssieu5.Enabled = False
            LabelTitreEssieu4.Enabled = True
            NumericUpDownChargementEssieu4.Enabled = True
            LabelChargementEssieu4.Enabled = True
            ComboBoxEssieu4.Enabled = True
            LabeltypeEssieu4.Enabled = True
            LabelTitreEssieu3.Enabled = True
            NumericUpDownChargementEssieu3.Enabled = True
            LabelChargementEssieu3.Enabled = True
            ComboBoxEssieu3.Enabled = True
            LabeltypeEssieu3.Enabled = True

            ComboBoxEssieu5.SelectedIndex = -1
            ComboBoxEssieu5.Text = ""

            NumericUpDownChargementEssieu5.Value = 0

            NbEssieu = 4
        End If

        ' With five groups nothing is disabled, so nothing is cleared and all current values stay
        ' in the sum.
        If ComboBoxNbEssieux.SelectedIndex = 3 Then
            LabelTitreEssieu5.Enabled = True
            NumericUpDownChargementEssieu5.Enabled = True
            LabelChargementEssieu5.Enabled = True
            ComboBoxEssieu5.Enabled = True
            LabeltypeEssieu5.Enabled = True
            LabelTitreEssieu4.Enabled = True
            NumericUpDownChargementEssieu4.Enabled = True
            LabelChargementEssieu4.Enabled = True
            ComboBoxEssieu4.Enabled = True
            LabeltypeEssieu4.Enabled = True
            LabelTitreEssieu3.Enabled = True
            NumericUpDownChargementEssieu3.Enabled = True
            LabelChargementEssieu3.Enabled = True
            ComboBoxEssieu3.Enabled = True
            LabeltypeEssieu3.Enabled = True

            NbEssieu = 5
        End If
    End Sub

    'Déroulement des Comboboxs permettant de modifier et afficher le chargement de chaque essieu
    Private ChargeReference(5) As Integer            'Variable mémorisant la charge de référence de chaque groupe d'essieu
    ''' <summary>
    ''' Both arrays are indexed by group number 1 to 5. VB sizes them 0 to 5, and slot 0 is never
    ''' read or written.
    ''' </summary>
    Private ChargeGroupeEssieu(5) As Decimal        'Variables mémorisant le chargment total du groupe d'essieu

    'Estimation du CA du véhicule de base que l'utilisateur doit renseigner 
    Private Sub NumericUpDownChargementEssieu1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownChargementEssieu1.ValueChanged

        ' Maps the configuration choice to a reference load: no choice gives the 1000 marker, and
        ' indexes 0, 1 and 2 give 8160, 15200 and 21800. Any other index keeps the previous value.
        ' Every group handler repeats this mapping, so whichever control the user changes
        ' refreshes the group's pair and recomputes.
        If ComboBoxEssieu1.SelectedIndex = -1 Then
            ChargeReference(1) = 1000
        End If
        If ComboBoxEssieu1.SelectedIndex = 0 Then
            ChargeReference(1) = 8160
        End If
        If ComboBoxEssieu1.SelectedIndex = 1 Then
            ChargeReference(1) = 15200
        End If
        If ComboBoxEssieu1.SelectedIndex = 2 Then
            ChargeReference(1) = 21800
        End If

        ' The load is stored even while the configuration is unset. CalculerCAEquivalent ignores
        ' it until a reference other than 1000 is chosen.
        ChargeGroupeEssieu(1) = NumericUpDownChargementEssieu1.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub

    ''' <summary>
    ''' Same body as the group 1 load handler, so choosing a configuration alone recomputes the
    ''' coefficient with the load already entered.
    ''' </summary>
    Private Sub ComboBoxEssieu1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEssieu1.SelectedIndexChanged

        If ComboBoxEssieu1.SelectedIndex = -1 Then
            ChargeReference(1) = 1000
        End If
        If ComboBoxEssieu1.SelectedIndex = 0 Then
            ChargeReference(1) = 8160
        End If
        If ComboBoxEssieu1.SelectedIndex = 1 Then
            ChargeReference(1) = 15200
        End If
        If ComboBoxEssieu1.SelectedIndex = 2 Then
            ChargeReference(1) = 21800
        End If

        ChargeGroupeEssieu(1) = NumericUpDownChargementEssieu1.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub

    ''' <summary>
    ''' Group 2 counterpart, writing slot 2 of both arrays. VerifierDonnees requires this group in
    ''' calculated mode.
    ''' </summary>
    Private Sub NumericUpDownChargementEssieu2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownChargementEssieu2.ValueChanged

        If ComboBoxEssieu2.SelectedIndex = -1 Then
            ChargeReference(2) = 1000
        End If
        If ComboBoxEssieu2.SelectedIndex = 0 Then
            ChargeReference(2) = 8160
        End If
        If ComboBoxEssieu2.SelectedIndex = 1 Then
            ChargeReference(2) = 15200
        End If
        If ComboBoxEssieu2.SelectedIndex = 2 Then
            ChargeReference(2) = 21800
        End If

        ChargeGroupeEssieu(2) = NumericUpDownChargementEssieu2.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()
    End Sub

    ''' <summary>
    ''' Group 2 configuration handler, identical to the load handler above.
    ''' </summary>
    Private Sub ComboBoxEssieu2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEssieu2.SelectedIndexChanged


        If ComboBoxEssieu2.SelectedIndex = -1 Then
            ChargeReference(2) = 1000
        End If
        If ComboBoxEssieu2.SelectedIndex = 0 Then
            ChargeReference(2) = 8160
        End If
        If ComboBoxEssieu2.SelectedIndex = 1 Then
            ChargeReference(2) = 15200
        End If
        If ComboBoxEssieu2.SelectedIndex = 2 Then
            ChargeReference(2) = 21800
        End If

        ChargeGroupeEssieu(2) = NumericUpDownChargementEssieu2.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub


    ''' <summary>
    ''' Group 3 counterpart. Also fires when ComboBoxNbEssieux_SelectedIndexChanged zeroes this
    ''' spinner on going back to two groups.
    ''' </summary>
    Private Sub NumericUpDownChargementEssieu3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownChargementEssieu3.ValueChanged

        If ComboBoxEssieu3.SelectedIndex = -1 Then
            ChargeReference(3) = 1000
        End If
        If ComboBoxEssieu3.SelectedIndex = 0 Then
            ChargeReference(3) = 8160
        End If
        If ComboBoxEssieu3.SelectedIndex = 1 Then
            ChargeReference(3) = 15200
        End If
        If ComboBoxEssieu3.SelectedIndex = 2 Then
            ChargeReference(3) = 21800
        End If

        ChargeGroupeEssieu(3) = NumericUpDownChargementEssieu3.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub

    ''' <summary>
    ''' Also fires when the group-count combo resets this index to -1, putting the 1000 marker back
    ''' for group 3.
    ''' </summary>
    Private Sub ComboBoxEssieu3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEssieu3.SelectedIndexChanged

        If ComboBoxEssieu3.SelectedIndex = -1 Then
            ChargeReference(3) = 1000
        End If
        If ComboBoxEssieu3.SelectedIndex = 0 Then
            ChargeReference(3) = 8160
        End If
        If ComboBoxEssieu3.SelectedIndex = 1 Then
            ChargeReference(3) = 15200
        End If
        If ComboBoxEssieu3.SelectedIndex = 2 Then
            ChargeReference(3) = 21800
        End If

        ChargeGroupeEssieu(3) = NumericUpDownChargementEssieu3.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub

    ''' <summary>
    ''' Group 4 counterpart, zeroed by the group-count combo for two or three groups.
    ''' </summary>
    Private Sub NumericUpDownChargementEssieu4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownChargementEssieu4.ValueChanged


        If ComboBoxEssieu4.SelectedIndex = -1 Then
            ChargeReference(4) = 1000
        End If
        If ComboBoxEssieu4.SelectedIndex = 0 Then
            ChargeReference(4) = 8160
        End If
        If ComboBoxEssieu4.SelectedIndex = 1 Then
            ChargeReference(4) = 15200
        End If
        If ComboBoxEssieu4.SelectedIndex = 2 Then
            ChargeReference(4) = 21800
        End If

        ChargeGroupeEssieu(4) = NumericUpDownChargementEssieu4.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()

    End Sub

    ''' <summary>
    ''' Reset to -1 by the group-count combo for two or three groups, which excludes group 4 from
    ''' the sum.
    ''' </summary>
    Private Sub ComboBoxEssieu4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEssieu4.SelectedIndexChanged
        If ComboBoxEssieu4.SelectedIndex = -1 Then
            ChargeReference(4) = 1000
        End If
        If ComboBoxEssieu4.SelectedIndex = 0 Then
            ChargeReference(4) = 8160
        End If
        If ComboBoxEssieu4.SelectedIndex = 1 Then
            ChargeReference(4) = 15200
        End If
        If ComboBoxEssieu4.SelectedIndex = 2 Then
            ChargeReference(4) = 21800
        End If

        ChargeGroupeEssieu(4) = NumericUpDownChargementEssieu4.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()
    End Sub

    ''' <summary>
    ''' Group 5 counterpart, zeroed by the group-count combo for any count below five.
    ''' </summary>
    Private Sub NumericUpDownChargementEssieu5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownChargementEssieu5.ValueChanged

        If ComboBoxEssieu5.SelectedIndex = -1 Then
            ChargeReference(5) = 1000
        End If
        If ComboBoxEssieu5.SelectedIndex = 0 Then
            ChargeReference(5) = 8160
        End If
        If ComboBoxEssieu5.SelectedIndex = 1 Then
            ChargeReference(5) = 15200
        End If
        If ComboBoxEssieu5.SelectedIndex = 2 Then
            ChargeReference(5) = 21800
        End If

        ChargeGroupeEssieu(5) = NumericUpDownChargementEssieu5.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()
    End Sub
    ''' <summary>
    ''' Reset to -1 by the group-count combo for any count below five, which excludes group 5 from
    ''' the sum.
    ''' </summary>
    Private Sub ComboBoxEssieu5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEssieu5.SelectedIndexChanged

        If ComboBoxEssieu5.SelectedIndex = -1 Then
            ChargeReference(5) = 1000
        End If
        If ComboBoxEssieu5.SelectedIndex = 0 Then
            ChargeReference(5) = 8160
        End If
        If ComboBoxEssieu5.SelectedIndex = 1 Then
            ChargeReference(5) = 15200
        End If
        If ComboBoxEssieu5.SelectedIndex = 2 Then
            ChargeReference(5) = 21800
        End If

        ChargeGroupeEssieu(5) = NumericUpDownChargementEssieu5.Value

        'On calcule la nouvelle valeur du coefficient d'agressivité
        CalculerCAEquivalent()
    End Sub

    'Procedure pour calculer le CA des camions selon la méthode par étalonnage
    Private Sub CalculerCAEquivalent()

        ' Sums (load / reference)^4 over the groups whose reference is a real configuration; 0 and
        ' 1000 both mean unconfigured. Example: group 1 with reference 8160 and 8160 kg gives 1,
        ' and group 2 with reference 15200 and 7600 kg gives 0.5^4 = 0.0625, so CA = 1.0625. Group
        ' 1 alone at 16320 kg would give 2^4 = 16, and an empty form gives 0. The sum goes into
        ' NumericUpDownCACalcul, which throws if it falls outside that control's Minimum and
        ' Maximum.
        Dim CA As Decimal = 0

        'Pour chaque groupe d'essieux dont la configuration est renseignée, on ajoute sa contribution au CA du véhicule
        For i = 1 To 5
            If ChargeReference(i) <> 0 And ChargeReference(i) <> 1000 Then
                ' A Decimal divided by an Integer gives a Decimal, which is widened to Double for
                ' Math.Pow. The Double result is then narrowed back into the Decimal CA through
                ' implicit conversion.
                CA = CA + (Math.Pow(ChargeGroupeEssieu(i) / ChargeReference(i), 4))
            End If
        Next

        'On insère le résultat
        NumericUpDownCACalcul.Value = CA

    End Sub

    'Vérifie que les données entrées par l'utilisateur sont complètes et valide

    Private ErreurValidation As Boolean = False 'Controle le statut d'erreur de saisie

    ''' <summary>
    ''' Each failed check sets ErreurValidation and overwrites the warning text, so when several
    ''' fail only the last message shows. Both languages check the same things: a non-empty name,
    ''' one of the two methods, and in calculated mode a configuration for groups 1 and 2. Loads and
    ''' groups 3 to 5 are not checked.
    ''' </summary>
    Private Sub VerifierDonnees()
        ' Cleared first because the flag is shared with ButtonValider_Click and would otherwise
        ' keep a failure from an earlier click.
        ErreurValidation = False
        Labelwarning.Visible = False

        'Cas en Français
        If FHome.ChangeToFrancais.Checked = True Then
            ' A name made only of spaces is not equal to the empty string, so it passes.
            If TextBoxNomVéhicule.Text = "" Then
                ErreurValidation = True
                Labelwarning.Text = "Attention: Entrer un nom pour le véhicule"
                Labelwarning.Visible = True
            End If

            If RadioButtonCalculEcas.Checked = False And RadioButtonEntreeDirect.Checked = False Then
                ErreurValidation = True
                Labelwarning.Text = "Attention: Sélectionner une méthode pour déterminer l'agressivité du véhicule"
                Labelwarning.Visible = True
            End If

            If RadioButtonCalculEcas.Checked = True Then
                If ComboBoxEssieu1.SelectedIndex = -1 Or ComboBoxEssieu2.SelectedIndex = -1 Then
                    ErreurValidation = True
                    Labelwarning.Text = "Attention: Selectionner la configuration des essieux pour le groupe 1 et 2"
                    Labelwarning.Visible = True
                    ' This is the last French check, so leaving early ends up the same as the
                    ' English branch, which has no exit.
                    Exit Sub
                End If
            End If

            'Cas en Anglais
        Else
            If TextBoxNomVéhicule.Text = "" Then
                ErreurValidation = True
                Labelwarning.Text = "Attention: Enter a name for the vehicle"
                Labelwarning.Visible = True
            End If

            If RadioButtonCalculEcas.Checked = False And RadioButtonEntreeDirect.Checked = False Then
                ErreurValidation = True
                Labelwarning.Text = "Attention: Select a method to determine the aggressiveness of the vehicle"
                Labelwarning.Visible = True
            End If

            If RadioButtonCalculEcas.Checked = True Then
                If ComboBoxEssieu1.SelectedIndex = -1 Or ComboBoxEssieu2.SelectedIndex = -1 Then
                    ErreurValidation = True
                    Labelwarning.Text = "Attention: Select the axle configuration for group 1 and 2"
                    Labelwarning.Visible = True
                End If
            End If
        End If
    End Sub

    'Enregistre le véhicule dans la base de données
    Private Sub ButtonValider_Click(sender As Object, e As EventArgs) Handles ButtonValider.Click

        ' The row is created before validation but is only added to the table when a save is
        ' attempted. On a failed validation it stays detached and is dropped.
        Dim ligne As DataRow
        ligne = Donnee_logicielDataSet.ClassesVehicule.NewRow

        VerifierDonnees()

        ' On failure the form stays open with the warning visible, and the user can correct the
        ' entry and click again.
        If ErreurValidation = False Then

            If RadioButtonCalculEcas.Checked = True Then

                'Si le demandeur calcule l'agressivité du véhicule à partir des groupes d'essieux
                Try
                    ' Opening and closing only tests that the database can be reached. If that
                    ' throws, control jumps to the Catch before the row is added.
                    ClassesVehiculeTableAdapter.Connection.Open()
                    ClassesVehiculeTableAdapter.Connection.Close()

                    'Entrer le nom du véhicule
                    ligne(0) = TextBoxNomVéhicule.Text

                    'On ajoute la ligne dans la base
                    Donnee_logicielDataSet.ClassesVehicule.Rows.Add(ligne)
                    ' Rows.Add appends, so the new row is last and index longueur - 1 reaches it.
                    ' The other columns are written through that index rather than through ligne.
                    Dim longueur As Integer = Donnee_logicielDataSet.ClassesVehicule.Count

                    'On rentre les autres données
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(1) = Math.Round(NumericUpDownCACalcul.Value, 2)
                    ' Column layout: 1 is the coefficient rounded to two decimals and 2 is the
                    ' group count. After that each group has a configuration-text and load pair,
                    ' columns 3 and 4 for group 1 up to 11 and 12 for group 5.
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(2) = NbEssieu
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(3) = ComboBoxEssieu1.Text
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(4) = ChargeGroupeEssieu(1)
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(5) = ComboBoxEssieu2.Text
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(6) = ChargeGroupeEssieu(2)
                    ' Groups 3 to 5 are written only when configured; otherwise their columns keep
                    ' the row's defaults. Groups 1 and 2 need no test because VerifierDonnees
                    ' required them.
                    If ComboBoxEssieu3.SelectedIndex <> -1 Then
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(7) = ComboBoxEssieu3.Text
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(8) = ChargeGroupeEssieu(3)
                    End If
                    If ComboBoxEssieu4.SelectedIndex <> -1 Then
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(9) = ComboBoxEssieu4.Text
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(10) = ChargeGroupeEssieu(4)
                    End If
                    If ComboBoxEssieu5.SelectedIndex <> -1 Then
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(11) = ComboBoxEssieu5.Text
                        Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(12) = ChargeGroupeEssieu(5)
                    End If

                    'On enregistre dans la base de données
                    Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
                    ' UpdateAll sends the added row to the database, and Fill then reloads the
                    ' local table with what the database holds.
                    Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet.ClassesVehicule)

                Catch ex As Exception
                    ' Any exception from the connection test to the reload lands here. The
                    ' message, in the active language, points to a duplicate vehicle name or
                    ' missing rights, and execution then goes on to Me.Close.
                    If FHome.ChangeToFrancais.Checked = True Then
                        MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que le nom du véhicule n'existe pas déja. Vérifier également que vous avez les autorisations pour modifier la base de données ", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
                    Else
                        MsgBox("A problem occurred during the data saving. Verify that the vehicle name does not already exist. Also be sure you have the permissions to modify the database ", MsgBoxStyle.Critical, "Error during saving")
                    End If
                End Try

            End If


            ' Direct mode writes only the name and the typed coefficient, unrounded. Columns 2 to
            ' 12 keep the row's defaults.
            If RadioButtonEntreeDirect.Checked = True Then

                'Si le demandeur entre directement l'agressivité du véhicule
                Try
                    ' Same reachability test as in the calculated branch, with the same jump to
                    ' Catch on failure.
                    ClassesVehiculeTableAdapter.Connection.Open()
                    ClassesVehiculeTableAdapter.Connection.Close()

                    'Entrer le nom du véhicule
                    ligne(0) = TextBoxNomVéhicule.Text

                    'On ajoute la ligne dans la base
                    Donnee_logicielDataSet.ClassesVehicule.Rows.Add(ligne)
                    Dim longueur As Integer = Donnee_logicielDataSet.ClassesVehicule.Count

                    'On rentre les autres données
                    Donnee_logicielDataSet.ClassesVehicule.Rows(longueur - 1)(1) = NumericUpDownCAEntree.Value

                    'On enregistre dans la base de données
                    Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
                    Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet.ClassesVehicule)

                Catch ex As Exception
                    If FHome.ChangeToFrancais.Checked = True Then
                        MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que le nom du véhicule n'existe pas déja. Vérifier également que vous avez les autorisations pour modifier la base de données ", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
                    Else
                        MsgBox("A problem occurred during the data saving. Verify that the vehicle name does not already exist. Also be sure you have the permissions to modify the database ", MsgBoxStyle.Critical, "Error during saving")
                    End If

                End Try

            End If

            ' Reached after either branch, whether or not saving succeeded, since both Catch
            ' blocks only show a message. Closing raises FormClosing, which shows FECAS.
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Has no return value; Load calls it and discards the result. It reads the same
    ''' FHome.ChangeToFrancais check box as the validation and save messages, so all texts on the
    ''' form follow one setting.
    ''' </summary>
    Public Function language()

        'Check the language
        'if change to French
        If FHome.ChangeToFrancais.Checked = True Then

            'Change the text to French
            Me.Text = "Ajouter un nouveau véhicule à la base de données des véhicules"
            LabelNomVehicule.Text = "Nom du nouveau véhicule:"
            RadioButtonCalculEcas.Text = "Calcul de l'agressivité du véhicule en fonction des charges sur les groupes d'essieux"
            LabelNombreGroupeEssieu.Text = "Nombre de groupe d'essieux:"
            LabelTitreEssieu1.Text = "Groupe d'essieux N°1:"
            LabeltypeEssieu1.Text = "Configuration de l'essieu :"
            LabelChargementEssieu1.Text = "Chargement total (kg) :"
            LabelTitreEssieu2.Text = "Groupe d'essieux N°2:"
            LabeltypeEssieu2.Text = "Configuration de l'essieu :"
            LabelChargementEssieu2.Text = "Chargement total (kg) :"
            LabelTitreEssieu3.Text = "Groupe d'essieux N°3:"
            LabeltypeEssieu3.Text = "Configuration de l'essieu :"
            LabelChargementEssieu3.Text = "Chargement total (kg) :"
            LabelTitreEssieu4.Text = "Groupe d'essieux N°4:"
            LabeltypeEssieu4.Text = "Configuration de l'essieu :"
            LabelChargementEssieu4.Text = "Chargement total (kg) :"
            LabelTitreEssieu5.Text = "Groupe d'essieux N°5:"
            LabeltypeEssieu5.Text = "Configuration de l'essieu :"
            LabelChargementEssieu5.Text = "Chargement total (kg) :"
            RadioButtonEntreeDirect.Text = "Entrée directe de l'agressivité du véhicule"
            LabelCaEntree.Text = "Coefficient d'agressivité du véhicule (ÉCAS):"
            ' Sets the warning label's default text, but the label stays hidden until
            ' VerifierDonnees writes its own message and shows it.
            Labelwarning.Text = "Attention: Entrer un nom pour le véhicule"
            ButtonValider.Text = "Valider l'enregistrement"

        Else
            'Change the text to English
            Me.Text = "Add a new vehicle to the vehicle database"
            LabelNomVehicule.Text = "Name of new vehicle:"
            RadioButtonCalculEcas.Text = "Calculation of vehicle aggressiveness as a function of axle group loads"
            LabelNombreGroupeEssieu.Text = "Number of axle groups:"
            LabelTitreEssieu1.Text = "Axle group N°1:"
            LabeltypeEssieu1.Text = "Axle configuration :"
            LabelChargementEssieu1.Text = "Total Load (kg) :"
            LabelTitreEssieu2.Text = "Axle group N°2:"
            LabeltypeEssieu2.Text = "Axle configuration :"
            LabelChargementEssieu2.Text = "Total Load (kg) :"
            LabelTitreEssieu3.Text = "Axle group N°3:"
            LabeltypeEssieu3.Text = "Axle configuration :"
            LabelChargementEssieu3.Text = "Total Load (kg) :"
            LabelTitreEssieu4.Text = "Axle group N°4:"
            LabeltypeEssieu4.Text = "Axle configuration :"
            LabelChargementEssieu4.Text = "Total Load (kg) :"
            LabelTitreEssieu5.Text = "Axle group N°5:"
            LabeltypeEssieu5.Text = "Axle configuration :"
            LabelChargementEssieu5.Text = "Total Load (kg) :"
            RadioButtonEntreeDirect.Text = "Direct entry of vehicle aggressiveness"
            LabelCaEntree.Text = "Vehicle Aggressivity Coefficient (ESAL):"
            Labelwarning.Text = "Attention: Enter a name for the vehicle"
            ButtonValider.Text = "Validate the registration"
        End If

    End Function

End Class
