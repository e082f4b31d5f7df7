''' <summary>
''' Shows the progress of a pavement structural analysis as a column of status labels, driven only
''' by the value of NumericUpDownCompteurSaison. Value 0 shows initialization in progress. Each
''' higher value up to 5 marks the previous stage green and completed, then reveals the next season
''' row in orange as in progress. Every caption and status text is in French or English, depending
''' on which language option is checked on FHome. Load resets the counter and hides the season rows
''' and the results button. The button opens FFeuilleResultat and hides this form so it can be shown
''' again.
''' </summary>
Public Class FCalculEnCours

    Private Sub FCalculEnCours_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Setting the counter to zero resets the display, but ValueChanged fires only when the
        ' value really changes. So the in-progress state is also set directly below, which covers
        ' a counter that is already at zero.
        Me.NumericUpDownCompteurSaison.Value = 0
        Me.ButtonAfficherResultats.Visible = False

        Me.LabelInitialisationcompletée.Visible = True
        ' French is checked first and wins if both options are checked. If neither is checked, the
        ' label keeps its previous text, while the colour below is still applied.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.LabelInitialisationcompletée.Text = "En cours"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Me.LabelInitialisationcompletée.Text = "In progress"
        End If
        Me.LabelInitialisationcompletée.ForeColor = Color.DarkOrange
        ' Every season row starts hidden, and the ValueChanged handler reveals one row per counter
        ' step.
        Me.LabelSaison1.Visible = False
        Me.LabelSaison2.Visible = False
        Me.LabelSaison3.Visible = False
        Me.LabelSaison4.Visible = False
        Me.LabelSaison5.Visible = False
        Me.LabelCompleteeSaison1.Visible = False
        Me.LabelCompleteeSaison2.Visible = False
        Me.LabelCompleteeSaison3.Visible = False
        Me.LabelCompleteeSaison4.Visible = False
        Me.LabelCompleteeSaison5.Visible = False

        Me.Show()

    End Sub

    ''' <summary>
    ''' Each value only finishes the stage just before it and opens the next, so the counter must
    ''' advance one step at a time. For example, jumping from 1 to 3 writes season 2's status text
    ''' but never makes LabelSaison2 visible. A value outside 0 to 5 matches no branch and leaves
    ''' the display unchanged.
    ''' </summary>
    Private Sub NumericUpDownCompteurSaison_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownCompteurSaison.ValueChanged
        If Me.NumericUpDownCompteurSaison.Value = 0 Then
            Me.LabelInitialisationcompletée.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelInitialisationcompletée.Text = "En cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelInitialisationcompletée.Text = "In progress"
            End If
            Me.LabelInitialisationcompletée.ForeColor = Color.DarkOrange

        ElseIf Me.NumericUpDownCompteurSaison.Value = 1 Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelInitialisationcompletée.Text = "Complétée"
                Me.LabelInitialisationcompletée.ForeColor = Color.Green
                Me.LabelSaison1.Visible = True
                Me.LabelCompleteeSaison1.Visible = True
                Me.LabelCompleteeSaison1.Text = "Calculs en cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelInitialisationcompletée.Text = "Completed"
                Me.LabelInitialisationcompletée.ForeColor = Color.Green
                Me.LabelSaison1.Visible = True
                Me.LabelCompleteeSaison1.Visible = True
                Me.LabelCompleteeSaison1.Text = "Calculations in progress"
            End If
            ' The colour is set outside the language branch, so it applies even when neither
            ' language option is checked.
            Me.LabelCompleteeSaison1.ForeColor = Color.DarkOrange

        ElseIf Me.NumericUpDownCompteurSaison.Value = 2 Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison1.Text = "Calculs complétés"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison1.Text = "Calculations completed"
            End If
            Me.LabelCompleteeSaison1.ForeColor = Color.Green
            Me.LabelSaison2.Visible = True
            Me.LabelCompleteeSaison2.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison2.Text = "Calculs en cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison2.Text = "Calculations in progress"
            End If
            Me.LabelCompleteeSaison2.ForeColor = Color.DarkOrange

        ElseIf Me.NumericUpDownCompteurSaison.Value = 3 Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison2.Text = "Calculs complétés"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison2.Text = "Calculations completed"
            End If
            Me.LabelCompleteeSaison2.ForeColor = Color.Green
            Me.LabelSaison3.Visible = True
            Me.LabelCompleteeSaison3.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison3.Text = "Calculs en cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison3.Text = "Calculations in progress"
            End If
            Me.LabelCompleteeSaison3.ForeColor = Color.DarkOrange

        ElseIf Me.NumericUpDownCompteurSaison.Value = 4 Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison3.Text = "Calculs complétés"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison3.Text = "Calculations completed"
            End If
            Me.LabelCompleteeSaison3.ForeColor = Color.Green
            Me.LabelSaison4.Visible = True
            Me.LabelCompleteeSaison4.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison4.Text = "Calculs en cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison4.Text = "Calculations in progress"
            End If
            Me.LabelCompleteeSaison4.ForeColor = Color.DarkOrange

        ElseIf Me.NumericUpDownCompteurSaison.Value = 5 Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison4.Text = "Calculs complétés"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison4.Text = "Calculations completed"
            End If
            Me.LabelCompleteeSaison4.ForeColor = Color.Green
            Me.LabelSaison5.Visible = True
            Me.LabelCompleteeSaison5.Visible = True
            If FHome.ChangeToFrancais.Checked = True Then
                Me.LabelCompleteeSaison5.Text = "Calculs en cours"
            ElseIf FHome.ChangeToAnglais.Checked = True Then
                Me.LabelCompleteeSaison5.Text = "Calculations in progress"
            End If
            Me.LabelCompleteeSaison5.ForeColor = Color.DarkOrange
        End If
    End Sub

    ''' <summary>
    ''' Hiding the season rows returns them to their state after Load, so the next run reveals them
    ''' step by step again. The form is hidden rather than closed, which lets the same instance be
    ''' shown again.
    ''' </summary>
    Private Sub ButtonAfficherResultats_Click(sender As Object, e As EventArgs) Handles ButtonAfficherResultats.Click
        FFeuilleResultat.Show()
        Me.LabelSaison1.Visible = False
        Me.LabelSaison2.Visible = False
        Me.LabelSaison3.Visible = False
        Me.LabelSaison4.Visible = False
        Me.LabelSaison5.Visible = False
        Me.LabelCompleteeSaison1.Visible = False
        Me.LabelCompleteeSaison2.Visible = False
        Me.LabelCompleteeSaison3.Visible = False
        Me.LabelCompleteeSaison4.Visible = False
        Me.LabelCompleteeSaison5.Visible = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Captions are reapplied every time the form is activated, not only at load, so a language
    ''' change made on FHome appears the next time this form gets focus. Only the label text is set
    ''' here, while their visibility stays under the counter's control.
    ''' </summary>
    Private Sub FCalculEnCours_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Veuillez patienter, les calculs sont en cours..."
            Me.Label1.Text = "Analyse structurelle de la chaussée:"
            Me.LabelInitialisation.Text = "Initialisation: "
            Me.LabelSaison1.Text = "Saison 1: "
            Me.LabelSaison2.Text = "Saison 2: "
            Me.LabelSaison3.Text = "Saison 3: "
            Me.LabelSaison4.Text = "Saison 4: "
            Me.LabelSaison5.Text = "Saison 5: "
            Me.ButtonAfficherResultats.Text = "Affichage des résultats"
        ElseIf FHome.ChangeToAnglais.Checked = True Then
            Me.Text = "Please wait, the calculations are in progress..."
            Me.Label1.Text = "Structural analysis of the pavement:"
            Me.LabelInitialisation.Text = "Initialisation : "
            Me.LabelSaison1.Text = "Season 1:"
            Me.LabelSaison2.Text = "Season 2:"
            Me.LabelSaison3.Text = "Season 3:"
            Me.LabelSaison4.Text = "Season 4:"
            Me.LabelSaison5.Text = "Season 5:"
            Me.ButtonAfficherResultats.Text = "Display of results"
        End If
    End Sub
End Class
