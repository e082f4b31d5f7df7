' Collects the tyre load for a pavement-response module and writes the validated charge, pressure,
' radius and speed into StructureModule3. Changing ComboBox1, the inflation spinner or the load
' spinner recomputes the gross contact area and equivalent radius. The radius change then moves
' the minimum tyre spacing and rebuilds the warning notes. The tyre-type pair and the axle-type
' pair of check boxes each flip their partner and swap the sketch pictures and distance spinners.
' Validation derives pressure from load and area, may set the solicitation frequency from speed,
' turns FHome's charge light green and hides the form. When the project is not new, closing only
' hides the form and marks the module invalid, so the instance and its values stay alive.
Option Compare Text
Imports System.Math
Imports System.IO
#If Not Net5_WindowsDesktop Then
Imports CalculLineaireClassLib
#End If
Friend Class FCharge

    Dim boucle As Integer = 0
    ''' <summary>
    ''' Holds 1 only while exactly two of CheckBoxCharge, CheckBoxPression and CheckBoxRayon are
    ''' checked, and 0 in every other combination. The three KeyDown handlers read it to decide
    ''' whether typing is allowed.
    ''' </summary>
    Dim CaseDeverouiller As Integer = 0
    ''' <summary>
    ''' Shared by all three locked text boxes. KeyDown sets it and the KeyPress that follows for the
    ''' same key reads it, so a key blocked in KeyDown also loses its character.
    ''' </summary>
    Dim ToucheTextBox As Boolean = False

    Private Sub Fcharge_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Defaults are written before anything else, so the three text boxes always hold numbers
        ' even if the user never validates.
        StartupDefaultsLoad()

        'REMETTRE FREQUENCE à 0.46 si le chargement n'est pas fait par fichier d'ouverture
        If CalculSetup.StructureModule3.IndicateurOuvertureParFichier <> 2 Then
            CalculSetup.StructureModule3.IndicateurFrequenceSollicitation = 1
        End If


        ' The form is shown from inside its own Load handler, so it is visible before it is
        ' centred and relabelled.
        Me.Show()

        Call Me.CenterToScreen()
        ' Setting TopMost on and then off brings the window in front of the others without leaving
        ' it pinned on top.
        Me.TopMost = True
        Me.TopMost = False
        ' Selecting index 0 raises ComboBox1_SelectedIndexChanged when the index actually changes.
        ' That handler fills the load-plate values: 560 kPa, 40 kN, radius 15 and locked spinners.
        Me.ComboBox1.SelectedIndex = 0

        ' language() runs after the combo selection because it rewrites the text of item 0 in
        ' place.
        language()


    End Sub

    ''' <summary>
    ''' These are the load-plate values that BoutonValiderCharge_Click_1 derives: 150 mm radius, 40
    ''' kN, and 40 / (706.86 × 0.0001) ≈ 566 kPa. The calculation point starts at X = Y = 0 with Z =
    ''' 300.
    ''' </summary>
    Sub StartupDefaultsLoad()


        ' Math.Round returns a number, and VB converts it implicitly to the Text string, so 150D
        ' becomes "150".
        Me.TextBoxRayon.Text = Math.Round(150D, 0)
        Me.TextBoxCharge.Text = Math.Round(40, 0)
        Me.TextBoxPression.Text = Math.Round(566, 0)

        Me.TextBoxCoordonneeX.Text = Math.Round(0.0, 2)
        Me.TextBoxCoordonneeY.Text = Math.Round(0.0, 2)
        Me.TextBoxCalculCoordonneeX.Text = Math.Round(0.0, 2)
        Me.TextBoxCalculCoordonneeY.Text = Math.Round(0.0, 2)
        Me.TextBoxCalculCoordonneeZ.Text = Math.Round(300D, 0)

    End Sub
    Private Sub TextBoxCharge_TextChanged(sender As Object, e As EventArgs) Handles TextBoxCharge.TextChanged

    End Sub

    Private Sub TextBoxPression_TextChanged(sender As Object, e As EventArgs) Handles TextBoxPression.TextChanged

    End Sub

    Private Sub TextBoxRayon_TextChanged(sender As Object, e As EventArgs) Handles TextBoxRayon.TextChanged


    End Sub

    ''' <summary>
    ''' Typing is refused unless exactly two parameters are ticked. e.Handled only stops the KeyDown
    ''' processing, so the flag is also set for the KeyPress handler, which discards the character
    ''' itself.
    ''' </summary>
    Private Sub TextBoxRayon_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxRayon.KeyDown

        If CaseDeverouiller = 1 Then
            ToucheTextBox = False
        Else
            ToucheTextBox = True
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxRayon_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxRayon.KeyPress
        ' Relies on KeyDown having run first for the same key. The flag keeps its last value until
        ' the next KeyDown on any of the three boxes.
        If ToucheTextBox = True Then
            e.Handled = True
        Else
        End If
    End Sub

    Private Sub TextBoxPression_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPression.KeyDown

        If CaseDeverouiller = 1 Then
            ToucheTextBox = False
        Else
            ToucheTextBox = True
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxPression_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxPression.KeyPress
        If ToucheTextBox = True Then
            e.Handled = True
        Else
        End If
    End Sub

    Private Sub TextBoxCharge_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxCharge.KeyDown

        If CaseDeverouiller = 1 Then
            ToucheTextBox = False
        Else
            ToucheTextBox = True
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxCharge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxCharge.KeyPress
        If ToucheTextBox = True Then
            e.Handled = True
        Else
        End If
    End Sub

    ''' <summary>
    ''' The handler is attached to FormClosing, so Cancel can still stop the close. For an existing
    ''' project the form is hidden instead of disposed, FHome's charge light turns yellow and Valide
    ''' drops to 0, so the module must be validated again. For a new project the form closes
    ''' normally.
    ''' </summary>
    Private Sub FCharge_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (CalculSetup.StructureHome.NouveauProjet = False) Then
            eventArgs.Cancel = True
            FMessageTemporaire.Show()
            FHome.PictureBoxFeuxCharge.Image = My.Resources.FeuJaune
            StructureModule3.Valide = 0
            Me.Hide()
        End If
    End Sub


    ''' <summary>
    ''' Maps a text box to three states. Empty text disables the check box and clears the error.
    ''' Text that is not numeric, or a number ≤ 0 (for example "0" or "-3"), disables the check box,
    ''' shows LabelErreurNumerique and turns the text red. Only a strictly positive number such as
    ''' "12.5" enables the check box and clears the error.
    ''' </summary>
    Private Sub VerifierNumerique(ByVal Averifier As TextBox, ByVal AverifierCheckbox As CheckBox)

        If IsNumeric(Averifier.Text) = False Then
            If Averifier.Text = "" Then

                AverifierCheckbox.Enabled = False
                Me.LabelErreurNumerique.Visible = False
                Averifier.ForeColor = Color.Black
            Else

                AverifierCheckbox.Enabled = False
                Me.LabelErreurNumerique.Visible = True
                Averifier.ForeColor = Color.Red
            End If
        Else
            ' CDbl is reached only after IsNumeric succeeded, so this conversion does not meet
            ' non-numeric text.
            If CDbl(Averifier.Text) > 0 Then
                AverifierCheckbox.Enabled = True
                Me.LabelErreurNumerique.Visible = False
                Averifier.ForeColor = Color.Black
            Else

                AverifierCheckbox.Enabled = False
                Me.LabelErreurNumerique.Visible = True
                Averifier.ForeColor = Color.Red

            End If
        End If
    End Sub


    Private Sub SommaireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SommaireToolStripMenuItem.Click
        ' Holds the path of a compiled help file in the application folder. The French or English
        ' file is chosen from FHome's language check.
        Dim pdfGuide As String
        If FHome.ChangeToFrancais.Checked = True Then
            pdfGuide = Path.Combine(Application.StartupPath, "zalbetor_ME_FR.chm")
        Else
            pdfGuide = Path.Combine(Application.StartupPath, "zalbetor_ME_EN.chm")
        End If

        ' Opens the module 3 topic inside the chosen help file, with the parent form as owner.
        Help.ShowHelp(Me.ParentForm, pdfGuide, HelpNavigator.Topic, "MODULE3Definitiondelacharge.htm")
    End Sub


    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        FFrequenceSollicitation.Show()

    End Sub

    ''' <summary>
    ''' VerifierSiDeuxCoches runs before the text box is enabled, so CaseDeverouiller already
    ''' reflects the new tick state when the user starts typing.
    ''' </summary>
    Private Sub CheckBoxRayon_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRayon.CheckedChanged

        VerifierSiDeuxCoches()

        If CheckBoxRayon.Checked = True Then
            TextBoxRayon.Enabled = True
        Else
            TextBoxRayon.Enabled = False
        End If
    End Sub

    Private Sub CheckBoxPression_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPression.CheckedChanged

        VerifierSiDeuxCoches()

        If CheckBoxPression.Checked = True Then
            TextBoxPression.Enabled = True
        Else
            TextBoxPression.Enabled = False
        End If

    End Sub

    Private Sub CheckBoxCharge_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxCharge.CheckedChanged

        VerifierSiDeuxCoches()

        If CheckBoxCharge.Checked = True Then
            TextBoxCharge.Enabled = True
        Else
            TextBoxCharge.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The eight tests cover every combination of the three boxes. Two checked gives 1 and hides
    ''' LabelCocherCase. All three checked gives 0 and shows the label asking for only two. Exactly
    ''' one checked gives 0 and leaves the label as it was. None checked gives 0 and hides the
    ''' label. For example, Charge plus Pression unlocks typing, and adding Rayon locks it again.
    ''' </summary>
    Private Sub VerifierSiDeuxCoches()

        If CheckBoxCharge.Checked = True And CheckBoxPression.Checked = True And CheckBoxRayon.Checked = False Then
            Me.LabelCocherCase.Visible = False
            CaseDeverouiller = 1
        End If

        If CheckBoxCharge.Checked = True And CheckBoxRayon.Checked = True And CheckBoxPression.Checked = False Then
            Me.LabelCocherCase.Visible = False
            CaseDeverouiller = 1
        End If

        If CheckBoxPression.Checked = True And CheckBoxRayon.Checked = True And CheckBoxCharge.Checked = False Then
            Me.LabelCocherCase.Visible = False
            CaseDeverouiller = 1
        End If

        If CheckBoxPression.Checked = True And CheckBoxRayon.Checked = True And CheckBoxCharge.Checked = True Then
            Me.LabelCocherCase.Visible = True
            CaseDeverouiller = 0
        End If

        ' -- Cas Des Case Décoche -----

        If CheckBoxCharge.Checked = True And CheckBoxPression.Checked = False And CheckBoxRayon.Checked = False Then
            CaseDeverouiller = 0
        End If

        If CheckBoxCharge.Checked = False And CheckBoxRayon.Checked = True And CheckBoxPression.Checked = False Then
            CaseDeverouiller = 0
        End If

        If CheckBoxPression.Checked = True And CheckBoxRayon.Checked = False And CheckBoxCharge.Checked = False Then
            CaseDeverouiller = 0
        End If

        If CheckBoxCharge.Checked = False And CheckBoxRayon.Checked = False And CheckBoxPression.Checked = False Then
            Me.LabelCocherCase.Visible = False
            CaseDeverouiller = 0
        End If
    End Sub

    ''' <summary>
    ''' Only the French and English branches exist. Any state other than ChangeToFrancais checked
    ''' produces the English texts.
    ''' </summary>
    Public Sub language()
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Paramètres de charge"
            GroupBoxCharge.Text = "Paramètres du pneu"
            CheckBoxCharge.Text = "Charge (kN)"
            CheckBoxPression.Text = "Pression (kPa)"
            CheckBoxRayon.Text = "Rayon (mm)"
            LabelNote.Text = "Considérations :"
            Me.LabelVitesseCharge.Text = "Vitesse de la charge (km/h):"
            Me.LabelErreurNumerique.Text = "Entrer une valeur numérique strictrement positive"
            Me.LabelCocherCase.Text = "Selectionner deux paramètres afin de modifier les valeurs associées"
            Me.GroupBoxCalcul.Text = "Point de calcul de la réponse de la chaussée"
            Me.OutilsToolStripMenuItem.Text = "&Outils"
            Me.OptionsToolStripMenuItem.Text = "Modifier la fréquence de sollicitation"
            Me.AideToolStripMenuItem1.Text = "&Aide"
            Me.SommaireToolStripMenuItem.Text = "Guide de l'utilisateur"
            Me.BoutonValiderCharge.Text = "VALIDER" & vbCr & vbLf & "LE MODULE"

            Me.CheckPneuSimple.Text = "Pneu simple"
            Me.CheckPneuDouble.Text = "Pneu double"
            Me.CheckDemiEssieu.Text = "Demi-essieu"
            Me.CheckEssieuComplet.Text = "Essieu-complet"
            Me.NumericAxleNumber.Text = "Essieux consécutifs :"
            Me.TextDistEssieux.Text = "Distance entre essieux (m) :"
            Me.LabelTypePneu.Text = "Choisir le type de pneu :"
            Me.LabelInflation.Text = "Pression de gonflage à froid (kPa) :"
            Me.LabelLoad.Text = "Charge du pneu (kN) :"
            Me.LabelArea.Text = "Surface de contact brute (cm2) :"
            Me.LabelRadio.Text = "Rayon de cercle équivalent (cm) :"
            Me.LabelAxleLoad.Text = "Charge à l'essieu (kN) "
            Me.LabelESAL.Text = "Les conditions de chargement peuvent différer de celles de l'ECAS," & vbCr & vbLf & "par conséquent, les modèles d'endommagement peuvent ne pas" & vbCr & vbLf & "            être valides"
            ' Replacing item 0 keeps SelectedIndex unchanged, so the load-plate entry stays
            ' selected after relabelling.
            Me.ComboBox1.Items(0) = "Plaque de charge"
        Else
            Me.Text = "Load parameters"
            GroupBoxCharge.Text = "Tire parameters"
            CheckBoxCharge.Text = "Load (kN)"
            CheckBoxPression.Text = "Pressure (kPa)"
            CheckBoxRayon.Text = "Radius (mm)"
            LabelNote.Text = "Considerations :"
            Me.LabelVitesseCharge.Text = "Load speed (km/h):"
            Me.LabelErreurNumerique.Text = "Enter a strictly positive numerical value"
            Me.LabelCocherCase.Text = "Select two parameters to modify the associated values"
            Me.GroupBoxCalcul.Text = "Calculation point of the pavement response"
            Me.OutilsToolStripMenuItem.Text = "Tools "
            Me.OptionsToolStripMenuItem.Text = "Change the frequency of solicitation"
            Me.AideToolStripMenuItem1.Text = "Help"
            Me.SommaireToolStripMenuItem.Text = "User's Guide"
            Me.BoutonValiderCharge.Text = "VALIDATE" & vbCr & vbLf & "THE MODULE"
            Me.CheckPneuSimple.Text = "Single tire"
            Me.CheckPneuDouble.Text = "Double Tire"
            Me.CheckDemiEssieu.Text = "Half Axle"
            Me.CheckEssieuComplet.Text = "Axle-complete"
            Me.NumericAxleNumber.Text = "Consecutive Axles:"
            Me.TextDistEssieux.Text = "Distance between axles (m) :"
            Me.LabelTypePneu.Text = "Choose the type of tire :"
            Me.LabelInflation.Text = "Cold inflation pressure (kPa) :"
            Me.LabelLoad.Text = "Tire load (kN) :"
            Me.LabelArea.Text = "Gross contact surface (cm2) :"
            Me.LabelRadio.Text = "Equivalent circle radius (cm) :"
            Me.LabelAxleLoad.Text = "Axle load (kN) "
            Me.LabelESAL.Text = "Loading conditions may differ from those of ESAL," & vbCr & vbLf & "therefore, damage models may not be valid"
            Me.ComboBox1.Items(0) = "Load plate"
        End If
        '*********************************************************************************************
        'DESACTIVATION DU CHOIX DE LA LANGUE AU MOMENT DE L'EXECUTION
        FHome.ChangeToAnglais.Enabled = False
        FHome.ChangeToFrancais.Enabled = False
        '*********************************************************************************************
    End Sub


    ''' <summary>
    ''' The three text boxes are overwritten from the spinners before any check, so whatever was
    ''' typed in them is replaced.
    ''' </summary>
    Private Sub BoutonValiderCharge_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonValiderCharge.Click

        TextBoxCharge.Text = CStr(Val(NumericLoad.Value))
        ' Area in cm² × 0.0001 gives m², and kN / m² gives kPa. For the load plate, 40 / (706.86 ×
        ' 0.0001) ≈ 565.9 kPa.
        TextBoxPression.Text = (Val(NumericLoad.Value) / (Val(SurfacePneu.Text) * 0.0001))
        ' Converts the radius from cm to mm. A 15 cm radius becomes 150.
        TextBoxRayon.Text = Val(Me.radioPneu.Text) * 10


        ' LabelErreurNumerique is set by VerifierNumerique, so a visible error from that check
        ' blocks validation even though the values now come from spinners.
        If LabelErreurNumerique.Visible = False And IsNumeric(TextBoxCharge.Text) = True And IsNumeric(TextBoxPression.Text) = True Then

            If (TextBoxCharge.Text = "") Or (TextBoxPression.Text = "") Then

                If FHome.ChangeToFrancais.Checked = True Then
                    MsgBox("Completer l'ensemble des cases ", MsgBoxStyle.Critical, "Erreur lors de la validation")
                Else
                    MsgBox("Complete all boxes ", MsgBoxStyle.Critical, "Error during validation")
                End If
            Else
                ' EnregistrementCharge runs before the light turns green and before Valide and the
                ' StructureModule3 text copies are written.
                EnregistrementCharge()
                FHome.PictureBoxFeuxCharge.Image = My.Resources.FeuVert

                ' Indicator 1 derives the frequency from the speed. For example, 0.46 * 90 km/h =
                ' 41.4. Any other value keeps the frequency FFrequenceSollicitation stored.
                If StructureModule3.IndicateurFrequenceSollicitation = 1 Then
                    Dim f As Double
                    f = 0.46 * NumericUpDownVitesseCharge.Value
                    StructureModule3.FrequenceSollicitation = f
                End If


                ' Valide = 1 is the state the closing handler resets to 0. The fields copied here
                ' are the text and speed values of the form at validation time.
                StructureModule3.Valide = 1
                StructureModule3.TextBoxCharge = Me.TextBoxCharge.Text
                StructureModule3.TextBoxPression = Me.TextBoxPression.Text
                StructureModule3.TextboxRayon = Me.TextBoxRayon.Text
                StructureModule3.NumericVitesse = Me.NumericUpDownVitesseCharge.Value
                ' Hiding keeps the form instance and all its control values for the next time it
                ' is shown.
                Me.Hide()

            End If

        Else

            If FHome.ChangeToFrancais.Checked = True Then
                MsgBox("Corriger l'ensemble des erreurs avant de valider ", MsgBoxStyle.Critical, "Erreur lors de la validation")
            Else
                MsgBox("Correct all errors before validating ", MsgBoxStyle.Critical, "Error during validation")
            End If
        End If


    End Sub

    Private Sub SingleTire_CheckedChanged(sender As Object, e As EventArgs)
        TextBoxCharge.Text = 40
    End Sub

    Private Sub AxleSingleTire_CheckedChanged(sender As Object, e As EventArgs)
        TextBoxCharge.Text = 40
    End Sub

    Private Sub AxleDualTire_CheckedChanged(sender As Object, e As EventArgs)
        TextBoxCharge.Text = 20
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs)
        ' Shows the inter-axle distance only when more than one consecutive axle is set. With a
        ' value of 1 it is hidden.
        If NumericAxleNumber.Value <> 1 Then
            TextDistEssieux.Visible = True
            TextDistEssieux.Visible = True
        Else
            TextDistEssieux.Visible = False
            TextDistEssieux.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' The two axle check boxes act as a pair: unchecking one checks the other. This recursion
    ''' stops because setting Checked to its current value raises no CheckedChanged. Only this
    ''' handler moves TextDistTires1, so switching through CheckEssieuComplet also repositions it
    ''' through this handler.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDemiEssieu.CheckedChanged
        If CheckDemiEssieu.Checked = True Then
            CheckEssieuComplet.Checked = False
            ' For a half axle TextDistTires1 sits at x = 108. For a full axle it sits at x = 54,
            ' beside TextDistTires2.
            TextDistTires1.Location = New System.Drawing.Point(108, 102)

            ' Each combination shows one of four pictures with its own distance spinners. Single
            ' half axle shows none. Double half axle shows TextDistTires1. Single full axle shows
            ' TextDistAxle. Double full axle shows all three.
            If CheckPneuSimple.Checked = True Then
                PneuSimple_DemiEssieu.Visible = True
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuDouble_DemiEssieu.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            End If


        Else
            TextDistTires1.Location = New System.Drawing.Point(54, 102)
            CheckEssieuComplet.Checked = True
            If CheckPneuSimple.Checked = True Then
                PneuSimple_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = True
            Else
                PneuDouble_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = True
                TextDistAxle.Visible = True
            End If

        End If

        actualizarAdvertencias()

    End Sub

    ''' <summary>
    ''' Mirrors CheckBox3_CheckedChanged for the other box of the pair. Setting CheckDemiEssieu here
    ''' runs that handler as well, which repeats the picture choice and moves TextDistTires1.
    ''' </summary>
    Private Sub CheckEssieuComplet_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEssieuComplet.CheckedChanged

        If CheckEssieuComplet.Checked Then
            CheckDemiEssieu.Checked = False

            If CheckPneuSimple.Checked = True Then
                PneuSimple_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = True
            Else
                PneuDouble_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = True
                TextDistAxle.Visible = True
            End If

        Else
            CheckDemiEssieu.Checked = True
            If CheckPneuSimple.Checked = True Then
                PneuSimple_DemiEssieu.Visible = True
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuDouble_DemiEssieu.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            End If
        End If

        actualizarAdvertencias()
    End Sub

    ''' <summary>
    ''' Unchecking this box checks CheckPneuDouble and the reverse, so exactly one tyre type stays
    ''' checked after either handler finishes.
    ''' </summary>
    Private Sub CheckPneuSimple_CheckedChanged(sender As Object, e As EventArgs) Handles CheckPneuSimple.CheckedChanged
        If CheckPneuSimple.Checked Then
            CheckPneuDouble.Checked = False
            ' The range is widened to 10–180 before the value is doubled, so the doubled value of
            ' a dual tyre, at most 2 × 90, fits. The per-tyre load is doubled and rounded to a
            ' multiple of 10: 35 → 70, 45 → 90.
            NumericLoad.Minimum = 10
            NumericLoad.Maximum = 180
            NumericLoad.Value = CInt(Math.Round(NumericLoad.Value * 2 / 10, 0) * 10)
            If CheckDemiEssieu.Checked = True Then
                PneuSimple_DemiEssieu.Visible = True
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuSimple_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = True
            End If

        Else
            CheckPneuDouble.Checked = True
            If CheckDemiEssieu.Checked = True Then
                PneuDouble_DemiEssieu.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuDouble_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = True
                TextDistAxle.Visible = True
            End If


        End If

        ' Runs after the tyre type changes, so the axle load uses the new tyres-per-axle count.
        recalcularLoadEje()
        actualizarAdvertencias()

    End Sub

    Private Sub CheckPneuDouble_CheckedChanged(sender As Object, e As EventArgs) Handles CheckPneuDouble.CheckedChanged
        If CheckPneuDouble.Checked Then
            CheckPneuSimple.Checked = False
            NumericLoad.Minimum = 10
            ' The per-tyre load is halved to a multiple of 10 before Maximum drops to 90, so the
            ' result already fits the new ceiling. Math.Round on Decimal rounds halves to even: 90
            ' → 4.5 → 4 → 40, and 110 → 5.5 → 6 → 60. Math.Max keeps it at or above 10.
            NumericLoad.Value = Math.Max(NumericLoad.Minimum, CInt(Math.Round(NumericLoad.Value / 2 / 10, 0) * 10))
            NumericLoad.Maximum = 90

            If CheckDemiEssieu.Checked = True Then
                PneuDouble_DemiEssieu.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuDouble_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                TextDistTires1.Visible = True
                TextDistTires2.Visible = True
                TextDistAxle.Visible = True
            End If

        Else
            CheckPneuSimple.Checked = True
            If CheckDemiEssieu.Checked = True Then
                PneuSimple_DemiEssieu.Visible = True
                PneuSimple_FullAxle.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = False
            Else
                PneuSimple_FullAxle.Visible = True
                PneuSimple_DemiEssieu.Visible = False
                PneuDouble_DemiEssieu.Visible = False
                PneuDouble_FullAxle.Visible = False
                TextDistTires1.Visible = False
                TextDistTires2.Visible = False
                TextDistAxle.Visible = True
            End If
        End If

        recalcularLoadEje()
        actualizarAdvertencias()
    End Sub

    Private Sub LabelVitesseCharge_Click(sender As Object, e As EventArgs) Handles LabelVitesseCharge.Click

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        recalcularAreaContacto()
    End Sub

    ''' <summary>
    ''' Index 0 is a fixed circular load plate. Indices 1 to 4 select tyre constants for an
    ''' empirical contact-area formula in imperial units. Each result is written to SurfacePneu in
    ''' cm² and radioPneu in cm. The radioPneu change then updates the tyre spacing and the notes.
    ''' </summary>
    Private Sub recalcularAreaContacto()
        Dim aireMM As Double
        Dim aireInches As Double

        If ComboBox1.SelectedIndex = 0 Then
            ' Assigning the spinner values can raise their ValueChanged handlers, which call this
            ' method again. The nested pass assigns the same values, so no further event follows.
            Me.NumericInflation.Value = 560
            Me.NumericInflation.Enabled = False
            Me.NumericLoad.Value = 40
            Me.NumericLoad.Enabled = False

            ' This is π × 15², the area of a circle with the 15 cm radius written just below.
            aireMM = 706.8583470577034
            Me.SurfacePneu.Text = Math.Round(aireMM, 2)
            Me.radioPneu.Text = Math.Round(15, 2)

            ' If CheckPneuSimple was not already checked, its handler now runs and rescales
            ' NumericLoad after the 40 set above.
            Me.CheckPneuSimple.Checked = True
            Me.CheckPneuDouble.Enabled = False
            Me.LabelESAL.Visible = False
        Else
            Me.CheckPneuDouble.Enabled = True
            Me.NumericInflation.Enabled = True
            Me.NumericLoad.Enabled = True
            Me.LabelESAL.Visible = True

            Dim Chauffe, Section, Inflation, Charge, Hauteur, Rayon As Double


            ' For an index outside 1 to 4, the three constants keep their default value of 0.
            If ComboBox1.SelectedIndex = 1 Then
                Chauffe = 9.49
                Section = 22.5
                Hauteur = 11.0
            ElseIf ComboBox1.SelectedIndex = 2 Then
                Chauffe = 9.49
                Section = 24.5
                Hauteur = 11.0
            ElseIf ComboBox1.SelectedIndex = 3 Then
                Chauffe = 9.85
                Section = 22.5
                Hauteur = 15.2
            ElseIf ComboBox1.SelectedIndex = 4 Then
                Chauffe = 7.58
                Section = 22.5
                Hauteur = 10.9
            End If

            ' 1 kPa ≈ 0.145038 psi and 1 kN ≈ 224.81 lbf.
            Inflation = Val(NumericInflation.Value) * 0.145038 'conversion kPa a psi
            Charge = Val(Me.NumericLoad.Value) * 224.81     'conversion kN a lb

            ' Despite its name this is a product of the tyre constants, fed into the area formula.
            Rayon = PI * (Chauffe + Section) * Hauteur * Chauffe

            ' The result is in square inches. With index 1, 560 kPa (≈ 81.22 psi) and 40 kN (≈
            ' 8992.4 lb), the term above is ≈ 10491.1. This gives 39.8 − 25.58 + 79.76 + 9.84 ≈
            ' 103.82 in².
            aireInches = 39.8 - 0.315 * Inflation + 0.00887 * Charge + 0.000938 * Rayon

            ' 1 in² = 6.4516 cm², so the example gives ≈ 669.8 cm².
            aireMM = aireInches * 6.4516


            Me.SurfacePneu.Text = Math.Round(aireMM, 1)
            ' Equivalent circle radius r = √(A / π). For the example, √(669.8 / π) ≈ 14.6 cm.
            Me.radioPneu.Text = Math.Round(Math.Pow(aireMM / PI, 0.5), 1)

        End If
    End Sub

    Private Sub NumericInflation_ValueChanged(sender As Object, e As EventArgs) Handles NumericInflation.ValueChanged
        recalcularAreaContacto()
    End Sub

    ''' <summary>
    ''' Load affects both the contact area and the axle load, so both are recomputed on every
    ''' change.
    ''' </summary>
    Private Sub NumericLoad_ValueChanged(sender As Object, e As EventArgs) Handles NumericLoad.ValueChanged
        recalcularAreaContacto()
        recalcularLoadEje()
    End Sub


    ''' <summary>
    ''' An axle carries 2 single tyres or 4 tyres in dual pairs. A 40 kN tyre load gives an axle
    ''' load of 80 kN single or 160 kN dual.
    ''' </summary>
    Public Sub recalcularLoadEje()
        Dim numTires As Integer
        If CheckPneuSimple.Checked = True Then
            numTires = 2
        Else
            numTires = 4
        End If
        LoadAxle.Text = Math.Round(NumericLoad.Value * numTires, 1)
    End Sub

    ''' <summary>
    ''' Keeps the two tyre-distance spinners identical. The bounds are copied before the value so
    ''' the value fits them. The return handler below stops the loop because it reassigns an equal
    ''' value.
    ''' </summary>
    Private Sub TextDistTires1_ValueChanged(sender As Object, e As EventArgs) Handles TextDistTires1.ValueChanged
        TextDistTires2.Minimum = TextDistTires1.Minimum
        TextDistTires2.Maximum = TextDistTires1.Maximum
        TextDistTires2.Value = TextDistTires1.Value
    End Sub

    Private Sub TextDistTires2_ValueChanged(sender As Object, e As EventArgs) Handles TextDistTires2.ValueChanged
        TextDistTires1.Value = TextDistTires2.Value
    End Sub

    ''' <summary>
    ''' Up to four notes go into slots 1 to 4 in order; slot 0 is left empty. The panel is shown
    ''' only if slot 1 was filled, which happens as soon as any note applies. For example, single
    ''' tyres on a full axle fill slots 1 to 3 with the cm, load-sharing and axle-length notes.
    ''' </summary>
    Private Sub actualizarAdvertencias()


        Dim array(4) As String
        Dim counter As Integer = 0

        ' Both labels are hidden first, so the notes disappear when a single tyre on a half axle
        ' applies none of them.
        LabelNote.Visible = False
        LabelInfo.Visible = False

        If CheckPneuDouble.Checked Or CheckEssieuComplet.Checked Then
            counter = counter + 1
            If (FHome.ChangeToFrancais.Checked = True) Then
                array(counter) = " - Les distances dans la géométrie de l'essieu sont indiquées en cm"
            Else
                array(counter) = " - The distances in the axle geometry are indicated in cm"
            End If

        End If

        If CheckPneuDouble.Checked Or (CheckPneuDouble.Checked And CheckDemiEssieu.Checked) Or CheckEssieuComplet.Checked Then
            counter = counter + 1
            If (FHome.ChangeToFrancais.Checked = True) Then
                array(counter) = " - La charge à l'essieu est répartie uniformément entre les pneumatiques"
            Else
                array(counter) = " - The axle load is distributed evenly between the tyres"
            End If

        End If

        If CheckPneuDouble.Checked Then
            counter = counter + 1
            If (FHome.ChangeToFrancais.Checked = True) Then
                ' The note quotes the current minimum spacing: a 14.6 cm radius gives 29.2 cm.
                array(counter) = " - La distance entre les pneumatiques doubles doit être au moins égale au double du rayon du cercle équivalent (" & Math.Round(2 * Val(Me.radioPneu.Text), 1) & " cm)"
            Else
                array(counter) = " - The distance between the double tyres must be at least twice the radius of the equivalent circle (" & Math.Round(2 * Val(Me.radioPneu.Text), 1) & " cm)"
            End If

        End If

        If CheckEssieuComplet.Checked Then
            counter = counter + 1
            If (FHome.ChangeToFrancais.Checked = True) Then
                array(counter) = " - La longueur de l'essieu-complet doit être comprise entre 240cm et 260cm"
            Else
                array(counter) = " - The length of the complete axle must be between 240cm and 260cm"
            End If

        End If
        Dim temp As String = ""
        For index As Integer = 1 To 4
            ' Unfilled slots hold Nothing, which concatenates as an empty string, so they add only
            ' blank lines.
            temp = temp + array(index) + vbCrLf

        Next

        If Not array(1) = "" Then
            LabelInfo.Text = temp
            LabelNote.Visible = True
            LabelInfo.Visible = True

        End If

    End Sub

    Private Sub radioPneu_TextChanged(sender As Object, e As EventArgs) Handles radioPneu.TextChanged
        ' The minimum tyre spacing is 2 × radius, turned into an integer by CInt with halves
        ' rounded to even: 14.6 cm gives 29.2 and a minimum of 29, while 15 cm gives 30. The value
        ' is raised to that minimum only when it is below twice the radius.
        If Not (Val(Me.TextDistTires1.Value) >= (2 * Val(Me.radioPneu.Text))) Then

            TextDistTires1.Minimum = CInt(2 * Val(Me.radioPneu.Text))
            TextDistTires1.Value = CInt(2 * Val(Me.radioPneu.Text))

        Else
            TextDistTires1.Minimum = CInt(2 * Val(Me.radioPneu.Text))

        End If
        ' The second spinner receives the same minimum. Its value follows through the
        ' TextDistTires1 ValueChanged handler.
        TextDistTires2.Minimum = TextDistTires1.Minimum

        ' Refreshes the notes so the dual-tyre spacing text shows the new radius.
        actualizarAdvertencias()

    End Sub
End Class
