' Shows the pavement-structure form's captions in French or English and shifts layer choices down
' to open a slot for a new layer. language_FStructure rewrites the form's captions and the four
' material entries in each of the ten layer combo boxes. It then locks the start form's language
' menu items and sets AccueilActivated. AddLayer works on the combo boxes ComboBoxCouche1 to
' ComboBoxCouche10 inside the GroupBoxMateriau group box. It moves each layer's choice one slot
' down, starting from the bottom, and then clears the chosen slot. A radio button on the first
' layer tab turns the first Poisson input on or off.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True at the end of language_FStructure, whichever language branch ran.
    ''' </summary>
    Private AccueilActivated As Boolean


    ''' <summary>
    ''' Replaces the text of existing controls instead of creating new ones, so all controls must
    ''' already exist. If General.French and General.English are both False, no caption changes. The
    ''' frmStart menu items are still disabled and AccueilActivated still becomes True. French is
    ''' tested first, so it wins if both flags are set.
    ''' </summary>
    Public Sub language_FStructure()
        If General.French Then

            Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"
            Me.FichierToolStripMenuItem.Text = "&Fichier"
            Me.NouveauToolStripMenuItem.Text = "Nouvelle "
            Me.OuvrirToolStripMenuItem.Text = "&Ouvrir"
            Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer"
            Me.QuitterToolStripMenuItem.Text = "&Quitter"
            Me.AideToolStripMenuItem.Text = "&Aide"
            Me.AproposdeToolStripMenuItem.Text = "Guide utilisateur"
            Me.GroupBoxMateriau.Text = "Structure de chaussée"
            Me.LabelMateriau.Text = "Matériau"
            Me.LabelEpaisseur.Text = "Epaisseur" & ControlChars.NewLine & "(mm)"
            Me.LabelInterface.Text = "Interface"
            Me.GroupBoxInformation.Text = "Information"
            Me.LabelEpaisseurDerniereCouche.Text = "- L'épaisseur de la dernière couche doit etre égale à 0 mm"
            Me.LabelEpaisseurRecommandation.Text = "- Les épaisseurs en rouge ne suivent pas les recommandations du ministère des transports" & vbCrLf &
            "en ce qui concerne les épaisseurs de pose."
            Me.LabelErreur.Text = "- Des erreurs sont apparues lors de la vérification des paramètres matériaux veuillez corriger:"

            Me.Tab1.Text = "Couche 1"
            Me.Tab2.Text = "Couche 2"
            Me.Tab3.Text = "Couche 3"
            Me.Tab4.Text = "Couche 4"
            Me.Tab5.Text = "Couche 5"
            Me.Tab6.Text = "Couche 6"
            Me.Tab7.Text = "Couche 7"
            Me.Tab8.Text = "Couche 8"
            Me.Tab9.Text = "Couche 9"
            Me.Tab10.Text = "Couche 10"

            ' Items(0) to Items(3) are assigned by index, so each layer combo must already hold at
            ' least four items or the assignment throws ArgumentOutOfRangeException. The order
            ' (asphalt, granular, soil, other) is the same in both branches, so a given
            ' SelectedIndex names the same material in either language.
            Me.ComboBoxCouche1.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche1.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche1.Items(2) = ("Sol")
            Me.ComboBoxCouche1.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche2.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche2.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche2.Items(2) = ("Sol")
            Me.ComboBoxCouche2.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche3.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche3.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche3.Items(2) = ("Sol")
            Me.ComboBoxCouche3.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche4.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche4.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche4.Items(2) = ("Sol")
            Me.ComboBoxCouche4.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche5.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche5.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche5.Items(2) = ("Sol")
            Me.ComboBoxCouche5.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche6.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche6.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche6.Items(2) = ("Sol")
            Me.ComboBoxCouche6.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche7.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche7.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche7.Items(2) = ("Sol")
            Me.ComboBoxCouche7.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche8.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche8.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche8.Items(2) = ("Sol")
            Me.ComboBoxCouche8.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche9.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche9.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche9.Items(2) = ("Sol")
            Me.ComboBoxCouche9.Items(3) = ("Autre Couche")

            Me.ComboBoxCouche10.Items(0) = ("Enrobé bitumineux")
            Me.ComboBoxCouche10.Items(1) = ("Matériaux granulaire")
            Me.ComboBoxCouche10.Items(2) = ("Sol")
            Me.ComboBoxCouche10.Items(3) = ("Autre Couche")

            Me.btnValidate.Text = "Valider"

            Me.CheckInterface.Text = "Toutes les couches sont parfaitement collées ensemble"

        ElseIf General.English Then

            Me.Text = "Determination of pavement structure and mechanical properties of layers"
            Me.FichierToolStripMenuItem.Text = "&File"
            Me.NouveauToolStripMenuItem.Text = "New"
            Me.OuvrirToolStripMenuItem.Text = "&Open"
            Me.EnregistrerToolStripMenuItem.Text = "&Save"
            Me.QuitterToolStripMenuItem.Text = "&Exit"
            Me.AideToolStripMenuItem.Text = "&Help"
            Me.AproposdeToolStripMenuItem.Text = "User's guide"
            Me.GroupBoxMateriau.Text = "Pavement structure"
            Me.LabelMateriau.Text = "Material"
            Me.LabelEpaisseur.Text = "Thickness" & ControlChars.NewLine & "(mm)"
            Me.LabelInterface.Text = "Interface"
            Me.GroupBoxInformation.Text = "Information"
            Me.LabelEpaisseurDerniereCouche.Text = "- The thickness of the last layer must be equal to 0 mm"
            Me.LabelEpaisseurRecommandation.Text = "- The thicknesses in red do not follow the recommendations of the Ministry of Transport with" & vbCrLf &
            "regard to paving thicknesses."
            Me.LabelErreur.Text = "- Errors have occurred during the verification of material parameters, please correct:"

            Me.Tab1.Text = "Layer 1"
            Me.Tab2.Text = "Layer 2"
            Me.Tab3.Text = "Layer 3"
            Me.Tab4.Text = "Layer 4"
            Me.Tab5.Text = "Layer 5"
            Me.Tab6.Text = "Layer 6"
            Me.Tab7.Text = "Layer 7"
            Me.Tab8.Text = "Layer 8"
            Me.Tab9.Text = "Layer 9"
            Me.Tab10.Text = "Layer 10"

            Me.ComboBoxCouche1.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche1.Items(1) = ("Granular material")
            Me.ComboBoxCouche1.Items(2) = ("Soil")
            Me.ComboBoxCouche1.Items(3) = ("Other layer")

            Me.ComboBoxCouche2.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche2.Items(1) = ("Granular material")
            Me.ComboBoxCouche2.Items(2) = ("Soil")
            Me.ComboBoxCouche2.Items(3) = ("Other layer")

            Me.ComboBoxCouche3.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche3.Items(1) = ("Granular material")
            Me.ComboBoxCouche3.Items(2) = ("Soil")
            Me.ComboBoxCouche3.Items(3) = ("Other layer")

            Me.ComboBoxCouche4.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche4.Items(1) = ("Granular material")
            Me.ComboBoxCouche4.Items(2) = ("Soil")
            Me.ComboBoxCouche4.Items(3) = ("Other layer")

            Me.ComboBoxCouche5.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche5.Items(1) = ("Granular material")
            Me.ComboBoxCouche5.Items(2) = ("Soil")
            Me.ComboBoxCouche5.Items(3) = ("Other layer")

            Me.ComboBoxCouche6.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche6.Items(1) = ("Granular material")
            Me.ComboBoxCouche6.Items(2) = ("Soil")
            Me.ComboBoxCouche6.Items(3) = ("Other layer")

            Me.ComboBoxCouche7.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche7.Items(1) = ("Granular material")
            Me.ComboBoxCouche7.Items(2) = ("Soil")
            Me.ComboBoxCouche7.Items(3) = ("Other layer")

            Me.ComboBoxCouche8.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche8.Items(1) = ("Granular material")
            Me.ComboBoxCouche8.Items(2) = ("Soil")
            Me.ComboBoxCouche8.Items(3) = ("Other layer")

            Me.ComboBoxCouche9.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche9.Items(1) = ("Granular material")
            Me.ComboBoxCouche9.Items(2) = ("Soil")
            Me.ComboBoxCouche9.Items(3) = ("Other layer")

            Me.ComboBoxCouche10.Items(0) = ("Asphalt mixture")
            Me.ComboBoxCouche10.Items(1) = ("Granular material")
            Me.ComboBoxCouche10.Items(2) = ("Soil")
            Me.ComboBoxCouche10.Items(3) = ("Other layer")

            Me.btnValidate.Text = "Validate"

            Me.CheckInterface.Text = "All layers are perfectly bonded together"

        End If

        ' Runs after either branch. These references go through frmStart's default instance, so
        ' once this form is translated that start form can no longer switch language from these
        ' two items.
        frmStart.EnglishToolStripMenuItem2.Enabled = False
        frmStart.FrenchToolStripMenuItem2.Enabled = False

        AccueilActivated = True

    End Sub

    ''' <summary>
    ''' Raised both when RadioButtonNiveau2HSTab1 gains the check and when it loses it.
    ''' NumericUpDownPoisson1 is therefore disabled exactly while the radio button is checked and
    ''' re-enabled as soon as it is unchecked.
    ''' </summary>
    Private Sub RadioButtonNiveau2HSTab_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonNiveau2HSTab1.CheckedChanged

        If Me.RadioButtonNiveau2HSTab1.Checked = True Then
            Me.NumericUpDownPoisson1.Enabled = False
        Else
            Me.NumericUpDownPoisson1.Enabled = True
        End If
    End Sub


    '    Structure de chaussee
    '*****************************

    Private Sub AddLayer(N As Integer)

        ' Controls(name) searches only the form's direct children and returns Nothing when no key
        ' matches. The layer combos are then looked up by name inside this group box, so they must
        ' be its direct children.
        Dim GroupBoxMateriau = DirectCast(Controls("GroupBoxMateriau"), GroupBox)
        Dim ComboSource_layer As ComboBox
        Dim ComboDest_layer As ComboBox
        Dim indexSource As Integer
        ' Walks from layer 10 down to N so that each combo is copied into the next one before it
        ' is itself overwritten; counting upward would spread layer N's choice into every later
        ' slot. Example with N = 3: 10 gets 9, 9 gets 8, and so on down to 4 gets 3, then 3 is
        ' cleared. Layer 10's previous content is overwritten and not kept. If N is above 10 the
        ' loop runs zero times. If N is below 1, the loop reaches a lookup of ComboBoxCouche0,
        ' which finds no control, so reading its Text fails.
        For indexDestination As Integer = 10 To N Step -1

            ComboDest_layer = DirectCast(GroupBoxMateriau.Controls("ComboBoxCouche" & CStr(indexDestination)), ComboBox)

            ' Every slot below N shifts; only the slot equal to N is emptied, and slots above N
            ' stay untouched.
            If indexDestination > N Then

                'on copie les données
                indexSource = indexDestination - 1
                ComboSource_layer = DirectCast(GroupBoxMateriau.Controls("ComboBoxCouche" & CStr(indexSource)), ComboBox)
                ' The displayed material text is copied before PasarDatos runs for the same source
                ' and destination pair. The destination combo therefore already shows the source's
                ' text during that call.
                ComboDest_layer.Text = ComboSource_layer.Text

                ' Receives the source layer index (one less than the destination), the source and
                ' destination combos, and True.
                PasarDatos(indexSource, ComboSource_layer, ComboDest_layer, True)

            ElseIf indexDestination = N Then

                ComboSource_layer = DirectCast(GroupBoxMateriau.Controls("ComboBoxCouche" & CStr(indexDestination)), ComboBox)
                ' SelectedIndex = -1 removes the selection from layer N, leaving it as the empty
                ' slot. Its former text was already copied into layer N+1 in the previous pass, so
                ' nothing from layer N is lost.
                ComboSource_layer.SelectedIndex = -1
            End If
        Next indexDestination


    End Sub

End Class
