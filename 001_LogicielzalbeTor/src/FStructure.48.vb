' Sets the captions of a pavement-structure form in French or English, depending on which language
' item is checked on FHome. After either language is applied, both language items on FHome are
' disabled and AccueilActivated is set. A radio button turns the Poisson-ratio input for layer 1
' off while it is checked. AddLayer opens an empty material slot at a given layer position by
' copying the slots below it one step down. It finds the ten ComboBoxCouche boxes by name inside
' GroupBoxMateriau and calls PasarDatos for every slot it moves.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True only at the end of language_FStructure, after the captions have been applied.
    ''' </summary>
    Dim AccueilActivated As Boolean

    ''' <summary>
    ''' If neither language item is checked, no captions change, but the language items are still
    ''' disabled and the flag is still set.
    ''' </summary>
    Public Sub language_FStructure()
        ' French is tested first, so if both items are checked, French wins.
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"

            FichierToolStripMenuItem.Text = "&Fichier"
            NouveauToolStripMenuItem.Text = "Nouvelle M5"
            OuvrirToolStripMenuItem.Text = "&Ouvrir M5"
            EnregistrerToolStripMenuItem.Text = "&Enregistrer M5"
            EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous M5"
            QuitterToolStripMenuItem.Text = "&Quitter"
            ParamètreSaisonnierToolStripMenuItem.Text = "Paramètre saisonnier"
            FacteurSaisonnierToolStripMenuItem.Text = "Facteur saisonnier"
            AideToolStripMenuItem.Text = "&Aide"
            AproposdeToolStripMenuItem.Text = "Guide utilisateur"

            GroupBoxMateriau.Text = "Structure de chaussée"
            LabelMateriau.Text = "Matériau"
            ' vbNewLine splits the column header over two lines so the unit sits under the word;
            ' the English branch does the same.
            LabelEpaisseur.Text = "Epaisseur" + vbNewLine + "(mm)"
            LabelPoisson.Text = "Coefficient " + vbNewLine + "de poisson"
            LabelInterface.Text = "Interface"

            GroupBoxInformation.Text = "Information"
            LabelEpaisseurDerniereCouche.Text = "- L'épaisseur de la dernière couche doit etre égale à 0 mm"
            LabelEpaisseurRecommandation.Text = "- Les épaisseurs en rouge ne suivent pas les recommandations du ministère des transports" + vbNewLine + "  en ce qui concerne les épaisseurs de pose."
            LabelErreur.Text = "- Des erreurs sont apparues lors de la vérification des paramètres matériaux veuillez corriger:"

            Tab1.Text = "Couche 1"
            Tab2.Text = "Couche 2"
            Tab3.Text = "Couche 3"
            Tab4.Text = "Couche 4"
            Tab5.Text = "Couche 5"
            Tab6.Text = "Couche 6"
            Tab7.Text = "Couche 7"
            Tab8.Text = "Couche 8"
            Tab9.Text = "Couche 9"
            Tab10.Text = "Couche 10"

            ' Items are replaced in place by index, not cleared and re-added, so index 0 to 3
            ' keeps the same meaning in both languages and a current SelectedIndex stays valid.
            ' Each combo must already hold at least four items, or the indexer throws
            ' ArgumentOutOfRangeException.
            ComboBoxCouche1.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche1.Items(1) = "Matériaux granulaire"
            ComboBoxCouche1.Items(2) = "Sol"
            ComboBoxCouche1.Items(3) = "Autre couche"

            ComboBoxCouche2.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche2.Items(1) = "Matériaux granulaire"
            ComboBoxCouche2.Items(2) = "Sol"
            ComboBoxCouche2.Items(3) = "Autre couche"

            ComboBoxCouche3.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche3.Items(1) = "Matériaux granulaire"
            ComboBoxCouche3.Items(2) = "Sol"
            ComboBoxCouche3.Items(3) = "Autre couche"

            ComboBoxCouche4.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche4.Items(1) = "Matériaux granulaire"
            ComboBoxCouche4.Items(2) = "Sol"
            ComboBoxCouche4.Items(3) = "Autre couche"

            ComboBoxCouche5.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche5.Items(1) = "Matériaux granulaire"
            ComboBoxCouche5.Items(2) = "Sol"
            ComboBoxCouche5.Items(3) = "Autre couche"

            ComboBoxCouche6.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche6.Items(1) = "Matériaux granulaire"
            ComboBoxCouche6.Items(2) = "Sol"
            ComboBoxCouche6.Items(3) = "Autre couche"

            ComboBoxCouche7.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche7.Items(1) = "Matériaux granulaire"
            ComboBoxCouche7.Items(2) = "Sol"
            ComboBoxCouche7.Items(3) = "Autre couche"

            ComboBoxCouche8.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche8.Items(1) = "Matériaux granulaire"
            ComboBoxCouche8.Items(2) = "Sol"
            ComboBoxCouche8.Items(3) = "Autre couche"

            ComboBoxCouche9.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche9.Items(1) = "Matériaux granulaire"
            ComboBoxCouche9.Items(2) = "Sol"
            ComboBoxCouche9.Items(3) = "Autre couche"

            ComboBoxCouche10.Items(0) = "Enrobé bitumineux"
            ComboBoxCouche10.Items(1) = "Matériaux granulaire"
            ComboBoxCouche10.Items(2) = "Sol"
            ComboBoxCouche10.Items(3) = "Autre couche"

            BoutonValiderStructure.Text = "VALIDER" + vbNewLine + "LE MODULE"
            CheckInterface.Text = "Toutes les couches sont parfaitement collées ensemble"

        ElseIf FHome.ChangeToAnglais.Checked = True Then
            ' Same controls and the same item positions as the French branch; only the strings
            ' differ.
            Me.Text = "Determination of pavement structure and mechanical properties of layers"

            FichierToolStripMenuItem.Text = "&File"
            NouveauToolStripMenuItem.Text = "New M5"
            OuvrirToolStripMenuItem.Text = "&Open M5"
            EnregistrerToolStripMenuItem.Text = "&Save M5"
            EnregistrersousToolStripMenuItem.Text = "Save A&s M5"
            QuitterToolStripMenuItem.Text = "&Exit"
            ParamètreSaisonnierToolStripMenuItem.Text = "Seasonal parameter"
            FacteurSaisonnierToolStripMenuItem.Text = "Seasonal factor"
            AideToolStripMenuItem.Text = "&Help"
            AproposdeToolStripMenuItem.Text = "User's guide"

            GroupBoxMateriau.Text = "Pavement structure"
            LabelMateriau.Text = "Material"
            LabelEpaisseur.Text = "Thickness" + vbNewLine + "(mm)"
            LabelPoisson.Text = "Poisson" + vbNewLine + " ratio"
            LabelInterface.Text = "Interface"

            GroupBoxInformation.Text = "Information"
            LabelEpaisseurDerniereCouche.Text = "- The thickness of the last layer must be equal to 0 mm"
            LabelEpaisseurRecommandation.Text = "- The thicknesses in red do not follow the recommendations of the Ministry of Transport with" + vbNewLine + "  regard to paving thicknesses."
            LabelErreur.Text = "- Errors have occurred during the verification of material parameters, please correct:"

            Tab1.Text = "Layer 1"
            Tab2.Text = "Layer 2"
            Tab3.Text = "Layer 3"
            Tab4.Text = "Layer 4"
            Tab5.Text = "Layer 5"
            Tab6.Text = "Layer 6"
            Tab7.Text = "Layer 7"
            Tab8.Text = "Layer 8"
            Tab9.Text = "Layer 9"
            Tab10.Text = "Layer 10"

            ' Same index order as the French list (asphalt, granular, soil, other), so a selection
            ' made in one language maps to the same material in the other.
            ComboBoxCouche1.Items(0) = "Asphalt mixture"
            ComboBoxCouche1.Items(1) = "Granular material"
            ComboBoxCouche1.Items(2) = "Soil"
            ComboBoxCouche1.Items(3) = "Other layer"

            ComboBoxCouche2.Items(0) = "Asphalt mixture"
            ComboBoxCouche2.Items(1) = "Granular material"
            ComboBoxCouche2.Items(2) = "Soil"
            ComboBoxCouche2.Items(3) = "Other layer"

            ComboBoxCouche3.Items(0) = "Asphalt mixture"
            ComboBoxCouche3.Items(1) = "Granular material"
            ComboBoxCouche3.Items(2) = "Soil"
            ComboBoxCouche3.Items(3) = "Other layer"

            ComboBoxCouche4.Items(0) = "Asphalt mixture"
            ComboBoxCouche4.Items(1) = "Granular material"
            ComboBoxCouche4.Items(2) = "Soil"
            ComboBoxCouche4.Items(3) = "Other layer"

            ComboBoxCouche5.Items(0) = "Asphalt mixture"
            ComboBoxCouche5.Items(1) = "Granular material"
            ComboBoxCouche5.Items(2) = "Soil"
            ComboBoxCouche5.Items(3) = "Other layer"

            ComboBoxCouche6.Items(0) = "Asphalt mixture"
            ComboBoxCouche6.Items(1) = "Granular material"
            ComboBoxCouche6.Items(2) = "Soil"
            ComboBoxCouche6.Items(3) = "Other layer"

            ComboBoxCouche7.Items(0) = "Asphalt mixture"
            ComboBoxCouche7.Items(1) = "Granular material"
            ComboBoxCouche7.Items(2) = "Soil"
            ComboBoxCouche7.Items(3) = "Other layer"

            ComboBoxCouche8.Items(0) = "Asphalt mixture"
            ComboBoxCouche8.Items(1) = "Granular material"
            ComboBoxCouche8.Items(2) = "Soil"
            ComboBoxCouche8.Items(3) = "Other layer"

            ComboBoxCouche9.Items(0) = "Asphalt mixture"
            ComboBoxCouche9.Items(1) = "Granular material"
            ComboBoxCouche9.Items(2) = "Soil"
            ComboBoxCouche9.Items(3) = "Other layer"

            ComboBoxCouche10.Items(0) = "Asphalt mixture"
            ComboBoxCouche10.Items(1) = "Granular material"
            ComboBoxCouche10.Items(2) = "Soil"
            ComboBoxCouche10.Items(3) = "Other layer"

            BoutonValiderStructure.Text = "VALIDATE" + vbNewLine + "THE MODULE"
            CheckInterface.Text = "All layers are perfectly bonded together"
        End If

        ' The Integer 0 converts implicitly to False, so both language items on FHome become
        ' unusable, whichever branch ran.
        FHome.ChangeToAnglais.Enabled = 0
        FHome.ChangeToFrancais.Enabled = 0

        ' Set after every caption is written, so a True value means this method has run to its
        ' end.
        AccueilActivated = True

    End Sub

    ''' <summary>
    ''' Only layer 1's radio button and Poisson box are wired here. Checking the button disables
    ''' NumericUpDownPoisson1, and unchecking it enables the box again. The value in the box is left
    ''' as it is.
    ''' </summary>
    Private Sub RadioButtonNiveau2HSTab_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab1.CheckedChanged
        If RadioButtonNiveau2HSTab1.Checked = True Then
            NumericUpDownPoisson1.Enabled = False
        Else
            NumericUpDownPoisson1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Makes room for a new layer at position N by moving layers N..9 one slot down to N+1..10 and
    ''' then clearing slot N. Whatever slot 10 held before is overwritten. For example, N = 8 copies
    ''' slot 9 into 10, then slot 8 into 9, then clears 8. N is expected to be between 1 and 10. A
    ''' value above 10 gives a loop with zero passes, so nothing changes.
    ''' </summary>
    Private Sub AddLayer(N As Integer)
        Dim Couche_j As ComboBox
        Dim Couche_Suivante As ComboBox
        Dim j_suivante As Integer
        ' Controls.Item with a string key searches only that collection's direct children. So
        ' GroupBoxMateriau must sit directly on the form, and the ComboBoxCouche boxes must sit
        ' directly in the group box. Otherwise the lookups return Nothing.
        Dim GroupBoxCouche As GroupBox = Me.Controls.Item("GroupBoxMateriau")

        ' The loop must run from 10 downward. Each source slot is then read before it gets
        ' overwritten. Counting upward would copy the same value into every slot above N.
        For j = 10 To N Step -1
            Couche_j = GroupBoxCouche.Controls.Item("ComboBoxCouche" & j)
            ' Every slot above N takes the content of the slot just above it in number (j - 1).
            If j > N Then
                j_suivante = j - 1
                Couche_Suivante = GroupBoxCouche.Controls.Item("ComboBoxCouche" & j_suivante)
                ' Copying Text carries the visible material name. PasarDatos then gets the source
                ' index, the source box, the target box and True for the same pair.
                Couche_j.Text = Couche_Suivante.Text
                Call PasarDatos(j_suivante, Couche_Suivante, Couche_j, True)
            ElseIf j = N Then
                Couche_Suivante = GroupBoxCouche.Controls.Item("ComboBoxCouche" & j)
                ' SelectedIndex = -1 removes the selection, leaving an empty slot for the new
                ' layer.
                Couche_Suivante.SelectedIndex = -1
            End If
        Next
    End Sub

End Class
