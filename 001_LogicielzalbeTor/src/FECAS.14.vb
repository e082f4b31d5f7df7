' Computes a quantity-weighted average aggressiveness coefficient over up to ten vehicle rows.
' Each row has a quantity box (TextBoxQn), a coefficient box (TextBoxCAMn) and a row-total box
' (TextBoxCATn). Every quantity edit first runs VerifierSiNumeric, which marks the box valid or
' invalid by colour, then EffectuerCalcul, which rewrites that row's total and recomputes the
' overall average in TextBoxCAMT from all ten rows. The reset menu clears rows through their
' quantity boxes, so the same handlers recompute the average as rows empty. Closing is intercepted
' unless a flag is set, and the validate button hands the average to FNbEcas.
Option Compare Text

Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ForeColor is the validity flag for a quantity box. Black means empty or a whole number, and
    ''' red means not numeric or negative. EffectuerCalcul and the TextChanged handlers read the colour, so
    ''' changing these colours changes the logic.
    ''' </summary>
    Private Sub VerifierSiNumeric(TextboxEntree As TextBox)

        ' An empty box counts as valid and is left untouched so the user can clear it;
        ' EffectuerCalcul then treats it as zero.
        If TextboxEntree.Text = "" Then
            LabelWarningQuantite.Visible = False
            TextboxEntree.ForeColor = Color.Black
            GoTo fin
        End If

        ' OrElse matters here: CDbl runs only after IsNumeric has passed, so text that is not
        ' numeric never reaches the conversion. Text such as "-3" is numeric but negative, so it
        ' is flagged as well.
        If Not IsNumeric(TextboxEntree.Text) OrElse CDbl(TextboxEntree.Text) < 0 Then
            LabelWarningQuantite.Visible = True
            TextboxEntree.ForeColor = Color.Red
            GoTo fin
        End If

        Dim somme As Double
        somme = CDbl(TextboxEntree.Text)
        ' The pattern "#####0" has no decimal places, so Format rounds the value to a whole
        ' number, e.g. "2.6" becomes 3.
        somme = CDbl(Format(somme, "#####0"))
        ' Writing Text back can raise TextChanged for this box again and re-enter its handler; on
        ' that pass the text is already whole, so the value stays the same.
        TextboxEntree.Text = somme
        LabelWarningQuantite.Visible = False
        TextboxEntree.ForeColor = Color.Black

fin:
    End Sub
    ''' <summary>
    ''' Writes the total for one row, then rebuilds the overall average from all ten rows. The
    ''' totals are read back as text from the TextBoxCAT boxes, so the row just written is already
    ''' included, and each other row contributes whatever its box last held.
    ''' </summary>
    Private Sub EffectuerCalcul(TextBoxEntree As TextBox, textboxCAM As TextBox, TextBoxResultat As TextBox)
        Dim valeur1 As Double
        Dim CAM As Double


        ' If either the quantity or the CAM is missing, or the quantity is red, valeur1 and CAM
        ' both stay 0, so the row total becomes "0".
        If TextBoxEntree.Text = "" Or textboxCAM.Text = "" Or TextBoxEntree.ForeColor = Color.Red Then
            valeur1 = 0
        Else
            ' Quantity and CAM are read only when both are present and the quantity passed
            ' VerifierSiNumeric.
            valeur1 = CDbl(TextBoxEntree.Text)
            CAM = CDbl(textboxCAM.Text)
        End If

        Dim A As Double
        A = valeur1 * CAM
        ' Math.Round to two digits uses the default to-even rule at midpoints; e.g. quantity 2 and
        ' CAM 1.5 give a total of 3.
        TextBoxResultat.Text = Math.Round(A, 2)
        '---------------------------------------------------------
        Dim Dim1 As Double
        ' An empty total counts as 0, so rows that were never filled still add up.
        If TextBoxCAT1.Text = "" Then
            Dim1 = 0
        Else
            Dim1 = CDbl(TextBoxCAT1.Text)
        End If

        Dim Dim2 As Double
        If TextBoxCAT2.Text = "" Then
            Dim2 = 0
        Else
            Dim2 = CDbl(TextBoxCAT2.Text)
        End If

        Dim Dim3 As Double
        If TextBoxCAT3.Text = "" Then
            Dim3 = 0
        Else
            Dim3 = CDbl(TextBoxCAT3.Text)
        End If

        Dim Dim4 As Double
        If TextBoxCAT4.Text = "" Then
            Dim4 = 0
        Else
            Dim4 = CDbl(TextBoxCAT4.Text)
        End If


        Dim Dim5 As Double
        If TextBoxCAT5.Text = "" Then
            Dim5 = 0
        Else
            Dim5 = CDbl(TextBoxCAT5.Text)
        End If

        Dim Dim6 As Double
        If TextBoxCAT6.Text = "" Then
            Dim6 = 0
        Else
            Dim6 = CDbl(TextBoxCAT6.Text)
        End If

        Dim Dim7 As Double
        If TextBoxCAT7.Text = "" Then
            Dim7 = 0
        Else
            Dim7 = CDbl(TextBoxCAT7.Text)
        End If

        Dim Dim8 As Double
        If TextBoxCAT8.Text = "" Then
            Dim8 = 0
        Else
            Dim8 = CDbl(TextBoxCAT8.Text)
        End If

        Dim Dim9 As Double
        If TextBoxCAT9.Text = "" Then
            Dim9 = 0
        Else
            Dim9 = CDbl(TextBoxCAT9.Text)
        End If

        Dim Dim10 As Double
        If TextBoxCAT10.Text = "" Then
            Dim10 = 0
        Else
            Dim10 = CDbl(TextBoxCAT10.Text)
        End If

        '-------------------------------------


        Dim Q1 As Double
        ' A red quantity is left out of the denominator, matching the "0" total its handler writes
        ' for that row, so an invalid row drops out of both sides of the average.
        If TextBoxQ1.Text = "" Or TextBoxQ1.ForeColor = Color.Red Then
            Q1 = 0
        Else
            Q1 = CDbl(TextBoxQ1.Text)

        End If

        Dim Q2 As Double
        If TextBoxQ2.Text = "" Or TextBoxQ2.ForeColor = Color.Red Then
            Q2 = 0
        Else
            Q2 = CDbl(TextBoxQ2.Text)
        End If

        Dim Q3 As Double
        If TextBoxQ3.Text = "" Or TextBoxQ3.ForeColor = Color.Red Then
            Q3 = 0
        Else
            Q3 = CDbl(TextBoxQ3.Text)
        End If

        Dim Q4 As Double
        If TextBoxQ4.Text = "" Or TextBoxQ4.ForeColor = Color.Red Then
            Q4 = 0
        Else
            Q4 = CDbl(TextBoxQ4.Text)
        End If

        Dim Q5 As Double
        If TextBoxQ5.Text = "" Or TextBoxQ5.ForeColor = Color.Red Then
            Q5 = 0
        Else
            Q5 = CDbl(TextBoxQ5.Text)
        End If

        Dim Q6 As Double
        If TextBoxQ6.Text = "" Or TextBoxQ6.ForeColor = Color.Red Then
            Q6 = 0
        Else
            Q6 = CDbl(TextBoxQ6.Text)
        End If

        Dim Q7 As Double
        If TextBoxQ7.Text = "" Or TextBoxQ7.ForeColor = Color.Red Then
            Q7 = 0
        Else
            Q7 = CDbl(TextBoxQ7.Text)
        End If

        Dim Q8 As Double
        If TextBoxQ8.Text = "" Or TextBoxQ8.ForeColor = Color.Red Then
            Q8 = 0
        Else
            Q8 = CDbl(TextBoxQ8.Text)
        End If

        Dim Q9 As Double
        If TextBoxQ9.Text = "" Or TextBoxQ9.ForeColor = Color.Red Then
            Q9 = 0
        Else
            Q9 = CDbl(TextBoxQ9.Text)
        End If

        Dim Q10 As Double
        If TextBoxQ10.Text = "" Or TextBoxQ10.ForeColor = Color.Red Then
            Q10 = 0
        Else
            Q10 = CDbl(TextBoxQ10.Text)
        End If

        Dim somme As Double = Q1 + Q2 + Q3 + Q4 + Q5 + Q6 + Q7 + Q8 + Q9 + Q10
        Dim resultat As Double

        ' With no valid quantity the sum is 0, and 0/0 would give NaN, so the average is set to 0
        ' instead.
        If somme = 0 Then
            resultat = 0
        Else
            ' Worked example: row 1 with quantity 2 and CAM 1.5 has total 3, and row 2 with
            ' quantity 3 and CAM 0.5 has total 1.5. The average is then (3 + 1.5) / (2 + 3) = 0.9,
            ' the quantity-weighted mean of the CAM values.
            resultat = (Dim1 + Dim2 + Dim3 + Dim4 + Dim5 + Dim6 + Dim7 + Dim8 + Dim9 + Dim10) / somme
        End If

        TextBoxCAMT.Text = Math.Round(resultat, 2)
    End Sub
    ''' <summary>
    ''' VerifierSiNumeric must run first because it sets the colour that this branch and
    ''' EffectuerCalcul both test. Each quantity box from 1 to 10 has a handler of the same shape,
    ''' pairing TextBoxQn with TextBoxCAMn and TextBoxCATn.
    ''' </summary>
    Private Sub TextBoxQ1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ1.TextChanged

        VerifierSiNumeric(TextBoxQ1)
        ' Black also covers an empty box, whose row total EffectuerCalcul then sets to "0".
        If TextBoxQ1.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ1, TextBoxCAM1, TextBoxCAT1)
        Else
            ' This row's total is reset and TextBoxCAMT is recomputed without it.
            TextBoxCAT1.Text = "0"
            EffectuerCalcul(TextBoxQ1, TextBoxCAM1, TextBoxCAT1)
        End If
    End Sub

    Private Sub TextBoxQ2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ2.TextChanged

        VerifierSiNumeric(TextBoxQ2)
        If TextBoxQ2.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ2, TextBoxCAM2, TextBoxCAT2)
        Else
            TextBoxCAT2.Text = "0"
            EffectuerCalcul(TextBoxQ2, TextBoxCAM2, TextBoxCAT2)
        End If

    End Sub

    Private Sub TextBoxQ3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ3.TextChanged
        VerifierSiNumeric(TextBoxQ3)
        If TextBoxQ3.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ3, TextBoxCAM3, TextBoxCAT3)
        Else
            TextBoxCAT3.Text = "0"
            EffectuerCalcul(TextBoxQ3, TextBoxCAM3, TextBoxCAT3)
        End If
    End Sub

    Private Sub TextBoxQ4_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ4.TextChanged
        VerifierSiNumeric(TextBoxQ4)
        If TextBoxQ4.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ4, TextBoxCAM4, TextBoxCAT4)
        Else
            TextBoxCAT4.Text = "0"
            EffectuerCalcul(TextBoxQ4, TextBoxCAM4, TextBoxCAT4)
        End If
    End Sub

    Private Sub TextBoxQ5_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ5.TextChanged
        VerifierSiNumeric(TextBoxQ5)
        If TextBoxQ5.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ5, TextBoxCAM5, TextBoxCAT5)
        Else
            TextBoxCAT5.Text = "0"
            EffectuerCalcul(TextBoxQ5, TextBoxCAM5, TextBoxCAT5)
        End If
    End Sub

    Private Sub TextBoxQ6_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ6.TextChanged
        VerifierSiNumeric(TextBoxQ6)
        If TextBoxQ6.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ6, TextBoxCAM6, TextBoxCAT6)
        Else
            TextBoxCAT6.Text = "0"
            EffectuerCalcul(TextBoxQ6, TextBoxCAM6, TextBoxCAT6)
        End If
    End Sub

    Private Sub TextBoxQ7_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ7.TextChanged
        VerifierSiNumeric(TextBoxQ7)
        If TextBoxQ7.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ7, TextBoxCAM7, TextBoxCAT7)
        Else
            TextBoxCAT7.Text = "0"
            EffectuerCalcul(TextBoxQ7, TextBoxCAM7, TextBoxCAT7)
        End If
    End Sub

    Private Sub TextBoxQ8_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ8.TextChanged
        VerifierSiNumeric(TextBoxQ8)
        If TextBoxQ8.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ8, TextBoxCAM8, TextBoxCAT8)
        Else
            TextBoxCAT8.Text = "0"
            EffectuerCalcul(TextBoxQ8, TextBoxCAM8, TextBoxCAT8)
        End If
    End Sub

    Private Sub TextBoxQ9_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ9.TextChanged
        VerifierSiNumeric(TextBoxQ9)
        If TextBoxQ9.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ9, TextBoxCAM9, TextBoxCAT9)
        Else
            TextBoxCAT9.Text = "0"
            EffectuerCalcul(TextBoxQ9, TextBoxCAM9, TextBoxCAT9)
        End If
    End Sub

    Private Sub TextBoxQ10_TextChanged(sender As Object, e As EventArgs) Handles TextBoxQ10.TextChanged
        VerifierSiNumeric(TextBoxQ10)
        If TextBoxQ10.ForeColor = Color.Black Then
            EffectuerCalcul(TextBoxQ10, TextBoxCAM10, TextBoxCAT10)
        Else
            TextBoxCAT10.Text = "0"
            EffectuerCalcul(TextBoxQ10, TextBoxCAM10, TextBoxCAT10)
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to a blank count. Each row from 10 down to 2 that has a vehicle selected
    ''' loses its tab page, has its selection and three boxes cleared, and has its quantity box
    ''' disabled; every combo box from 2 to 10 is then disabled. Row 1 keeps its tab page but loses
    ''' every control on it, and its quantity box and combo box stay enabled.
    ''' </summary>
    Private Sub NouveauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauToolStripMenuItem.Click
        If ComboBox10.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage10)
            ComboBox10.SelectedIndex = -1
            ComboBox10.Text = ""
            ' If the quantity box held text, clearing it fires its TextChanged handler, which
            ' writes "0" to the row total and recomputes TextBoxCAMT; the next lines then blank
            ' the CAM and total boxes. TextBoxCAMT is never set directly here and changes only
            ' through these handler calls.
            TextBoxQ10.Text = ""
            TextBoxCAM10.Text = ""
            TextBoxCAT10.Text = ""
            TextBoxQ10.Enabled = False
        End If
        If ComboBox9.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage9)
            ComboBox9.SelectedIndex = -1
            ComboBox9.Text = ""
            TextBoxQ9.Text = ""
            TextBoxCAM9.Text = ""
            TextBoxCAT9.Text = ""
            TextBoxQ9.Enabled = False
        End If
        If ComboBox8.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage8)
            ComboBox8.SelectedIndex = -1
            ComboBox8.Text = ""
            TextBoxQ8.Text = ""
            TextBoxCAM8.Text = ""
            TextBoxCAT8.Text = ""
            TextBoxQ8.Enabled = False
        End If
        If ComboBox7.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage7)
            ComboBox7.SelectedIndex = -1
            ComboBox7.Text = ""
            TextBoxQ7.Text = ""
            TextBoxCAM7.Text = ""
            TextBoxCAT7.Text = ""
            TextBoxQ7.Enabled = False
        End If
        If ComboBox6.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage6)
            ComboBox6.SelectedIndex = -1
            ComboBox6.Text = ""
            TextBoxQ6.Text = ""
            TextBoxCAM6.Text = ""
            TextBoxCAT6.Text = ""
            TextBoxQ6.Enabled = False
        End If
        If ComboBox5.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage5)
            ComboBox5.SelectedIndex = -1
            ComboBox5.Text = ""
            TextBoxQ5.Text = ""
            TextBoxCAM5.Text = ""
            TextBoxCAT5.Text = ""
            TextBoxQ5.Enabled = False
        End If
        If ComboBox4.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage4)
            ComboBox4.SelectedIndex = -1
            ComboBox4.Text = ""
            TextBoxQ4.Text = ""
            TextBoxCAM4.Text = ""
            TextBoxCAT4.Text = ""
            TextBoxQ4.Enabled = False
        End If
        If ComboBox3.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage3)
            ComboBox3.SelectedIndex = -1
            ComboBox3.Text = ""
            TextBoxQ3.Text = ""
            TextBoxCAM3.Text = ""
            TextBoxCAT3.Text = ""
            TextBoxQ3.Enabled = False
        End If
        If ComboBox2.SelectedIndex <> -1 Then
            TabControl1.Controls.Remove(TabPage2)
            ComboBox2.SelectedIndex = -1
            ComboBox2.Text = ""
            TextBoxQ2.Text = ""
            TextBoxCAM2.Text = ""
            TextBoxCAT2.Text = ""
            TextBoxQ2.Enabled = False
        End If
        ComboBox10.Enabled = False
        ComboBox9.Enabled = False
        ComboBox8.Enabled = False
        ComboBox7.Enabled = False
        ComboBox6.Enabled = False
        ComboBox5.Enabled = False
        ComboBox4.Enabled = False
        ComboBox3.Enabled = False
        ComboBox2.Enabled = False

        If ComboBox1.SelectedIndex <> -1 Then
            ' Controls("TabPage1") finds the page by its control name; Clear removes its child
            ' controls while the page itself stays in the tab control.
            CType(TabControl1.Controls("TabPage1"), TabPage).Controls.Clear()
            ComboBox1.SelectedIndex = -1
            ComboBox1.Text = ""
            TextBoxQ1.Text = ""
            TextBoxCAM1.Text = ""
            TextBoxCAT1.Text = ""
        End If

        TabControl1.SelectedTab = TabControl1.Controls("TabPage1") ' retourner sur l'onglet 1

    End Sub

    ''' <summary>
    ''' Handles FormClosing. When NouveauProjet and ModifierVehicule are both false, the close is
    ''' cancelled, FMessageTemporaire is shown and this form is only hidden. With either flag true,
    ''' the close goes ahead.
    ''' </summary>
    Private Sub FECAS_Closed(eventSender As System.Object, eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If CalculSetup.StructureHome.NouveauProjet = False And ModifierVehicule = False AndAlso (ModifierVehicule = False) Then
            'le but est empécher que le programme s'arrete en fin du sub topleft_status_uchanged car il va entré Closed

            eventArgs.Cancel = True

            'aller directement dans la page titre
            FMessageTemporaire.Show()

            Me.Hide()

        End If

    End Sub
    ''' <summary>
    ''' Close passes through FECAS_Closed, so with both flags false this hides the form rather than
    ''' closing it.
    ''' </summary>
    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OuvrirLaBaseDeDonnéesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirLaBaseDeDonnéesToolStripMenuItem.Click
        ' ModifierVehicule is set before Close so that FECAS_Closed lets the form really close
        ' instead of hiding it; nothing here resets the flag afterwards.
        ModifierVehicule = True
        Me.Close()
        FBaseDonneeVehicule.Show()

    End Sub

    Private Sub AjouterNouveauVéhiculeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AjouterNouveauVéhiculeToolStripMenuItem.Click
        ' Same order as the database item: the flag must be set before Close, and the add-vehicle
        ' form is shown only after the close.
        ModifierVehicule = True
        Me.Close()

        FBaseDonneeVehiculeAjout.Show()
    End Sub

    Private Sub language()

        ' French captions are applied only when ChangeToFrancais on FHome is checked; in any other
        ' state the captions are English. Each branch sets the same set of captions, so a new
        ' caption must be added to both. vbCrLf breaks long labels over two or three lines.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Détermination de l'agressivité des véhicules"
            FichierToolStripMenuItem.Text = "&Fichier"
            NouveauToolStripMenuItem.Text = "&Nouveau comptage"
            QuitterToolStripMenuItem.Text = "&Quitter"

            OutilsToolStripMenuItem.Text = "&Outils"
            OuvrirLaBaseDeDonnéesToolStripMenuItem.Text = "Modifier la base de données"
            AjouterNouveauVéhiculeToolStripMenuItem.Text = "Ajouter un nouveau véhicule"
            Labelintroduction.Text = "- Comptage et classification des véhicules lourds:"
            LabelSelectionCamion.Text = "Selectionner les types de véhicules" + vbCrLf + "parmi la base de donnée"
            Labelquantité.Text = "Nombre de" + vbCrLf + "véhicules"
            Label21.Text = "Coefficient " + vbCrLf + "d'agressivité " + vbCrLf + "moyen"
            Label22.Text = "Coefficient " + vbCrLf + "d'agressivité " + vbCrLf + "total"
            Label24.Text = "Verifier les caractéristiques des véhicules en cliquant sur les controles ci-dessous:"
            Labelwarningvehicule.Text = "Ce vehicule est déjà sélectionné"
            LabelWarningQuantite.Text = "Entrer un nombre entier positif"
            Label23.Text = "Coefficient d'agressivité moyen total:"
            BoutonValider.Text = "VALIDER"

        Else

            Me.Text = "Determination of vehicle aggressiveness"
            FichierToolStripMenuItem.Text = "&File"
            NouveauToolStripMenuItem.Text = "&New"
            QuitterToolStripMenuItem.Text = "&Quit"

            OutilsToolStripMenuItem.Text = "&Tools"
            OuvrirLaBaseDeDonnéesToolStripMenuItem.Text = "Modify database"
            AjouterNouveauVéhiculeToolStripMenuItem.Text = "Add a new vehicle"
            Labelintroduction.Text = "- Counting and classification of heavy vehicles:"
            LabelSelectionCamion.Text = "Select vehicle types" + vbCrLf + "among the database"
            Labelquantité.Text = "Number of" + vbCrLf + "vehicles"
            Label21.Text = "Coefficient " + vbCrLf + "of aggressiveness " + vbCrLf + "(average)"
            Label22.Text = "Coefficient " + vbCrLf + "of aggressiveness " + vbCrLf + "total"
            Label24.Text = "Check vehicle characteristics by clicking on the controls below:"
            Labelwarningvehicule.Text = "This vehicle is already selected"
            LabelWarningQuantite.Text = "Enter a positive integer"
            Label23.Text = "Total average aggressivity coefficient:"
            BoutonValider.Text = "VALIDATE"

        End If
    End Sub
    ''' <summary>
    ''' Hides this form and passes the average to FNbEcas, then brings FNbEcas to the front.
    ''' </summary>
    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click
        Me.Hide()

        ' An empty TextBoxCAMT sends 0 and shows "CA" on the label; in this case CAoutilCalcul
        ' keeps whatever value it held before.
        If TextBoxCAMT.Text = "" Then
            FNbEcas.TextBoxOutilCalcul.Text = 0
            FNbEcas.LabelCalculCA.Text = "CA"
        Else
            Dim A As Double
            A = CDbl(TextBoxCAMT.Text)
            ' TextBoxCAMT already holds a value rounded to two places, so this rounding does not
            ' change it. The label copies the textbox text, so the label and the stored value both
            ' use that same string.
            FNbEcas.TextBoxOutilCalcul.Text = Math.Round(A, 2)
            FNbEcas.LabelCalculCA.Text = FNbEcas.TextBoxOutilCalcul.Text

            'EcritureObjectifConception.CAoutilCalcul: donner à cette variable dans le fichier d'enregistrement la valeur CAT en sortir de ce module
            EcritureObjectifConception.CAoutilCalcul = FNbEcas.TextBoxOutilCalcul.Text


        End If

        'aller directement dans la page titre
        FNbEcas.Activate()

    End Sub


End Class
