' Gathers the inputs for the number of ECAS on this form: road type and class, DJMA, directional
' split D, lane share V, truck share C and the CA factor. Each handler checks its text box, shows
' the derived factor in a matching label or an alert in LabelAlerte (French or English according
' to FHome.ChangeToFrancais), and copies the accepted text into
' EnregistrementFichierText.EcritureObjectifConception, the record these handlers share. Each
' handler except RadiobuttonOutilCalcul_Click ends by calling CalculNecas so the total follows
' every edit. Option Compare Text makes string comparisons such as the placeholder and empty-text
' tests below case-insensitive.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class FNbEcas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on ComboBoxTypeRoute_SelectedIndexChanged can
    ''' attach to it.
    ''' </summary>
    Public WithEvents ComboBoxTypeRoute As System.Windows.Forms.ComboBox


#Region "Choix type de route"

    ''' <summary>
    ''' Rebuilds the class list for the chosen road type. Index 0 offers three classes and index 1
    ''' offers two, and both wait for a class before a CA value is shown. Any other index hides the
    ''' class list and computes the default CA at once from C.
    ''' </summary>
    Private Sub ComboBoxTypeRoute_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTypeRoute.SelectedIndexChanged

        'Met à jour l'année de concéption selon la valeur de l'année de trafic et les normes du MTQ
        YearDesign_MTQ()

        ' Index 0 is the only type that offers the peri-urban class.
        If ComboBoxTypeRoute.SelectedIndex = 0 Then
            LabelClasseRoute.Visible = True
            LabelTypeRoute.Visible = True
            ComboBoxClasseRoute.Visible = True

            'Vide la comboBox
            ComboBoxClasseRoute.Items.Clear()

            'Ajoute les classes de route
            If FHome.ChangeToFrancais.Checked = True Then
                ComboBoxClasseRoute.Items.AddRange(New Object() {"Urbaine", "Peri-Urbaine", "Rurale"})
            Else
                ComboBoxClasseRoute.Items.AddRange(New Object() {"Urban", "Peri-Urban", "Rural"})
            End If

            'Vide les textBox
            TextBoxValeurDefault.Text = ""
            ' "CA" is the placeholder that the label shows whenever no numeric CA is available.
            LabelCalculCA.Text = "CA"

        ElseIf ComboBoxTypeRoute.SelectedIndex = 1 Then
            LabelClasseRoute.Visible = True
            LabelTypeRoute.Visible = True
            ComboBoxClasseRoute.Visible = True

            'Vide la comboBox
            ComboBoxClasseRoute.Items.Clear()

            'Ajoute les classes de route
            If FHome.ChangeToFrancais.Checked = True Then
                ComboBoxClasseRoute.Items.AddRange(New Object() {"Urbaine", "Rurale"})
            Else
                ComboBoxClasseRoute.Items.AddRange(New Object() {"Urban", "Rural"})
            End If

            TextBoxValeurDefault.Text = ""
            LabelCalculCA.Text = "CA"
            EnregistrementFichierText.EcritureObjectifConception.CAValeurDefault = ""

        Else
            LabelClasseRoute.Visible = False
            LabelTypeRoute.Visible = True
            ComboBoxClasseRoute.Visible = False

            'Vide la comboBox
            ComboBoxClasseRoute.Items.Clear()

            ' Both texts are read after the class list has been cleared, and the two values are
            ' passed to DeterminerCADefault.
            Dim TypeRoute As String
            TypeRoute = ComboBoxTypeRoute.Text

            Dim CategorieRoute As String
            CategorieRoute = ComboBoxClasseRoute.Text

            Dim C As Integer
            ' IsNumeric screens the text because the implicit String-to-Integer conversion below
            ' would throw on non-numeric input. Empty text also fails the test and takes this
            ' branch.
            If Not IsNumeric(TextBoxProportionC.Text) Then

                TextBoxValeurDefault.Text = ""
                LabelCalculCA.Text = "CA"
                EnregistrementFichierText.EcritureObjectifConception.CAValeurDefault = ""

            Else
                ' An empty or non-numeric C is screened above. The conversion to Integer expects
                ' numeric text.
                C = TextBoxProportionC.Text

                'Calcul de la valeur de CA selon le type de route, la categorie de la route et le pourcentage de trafic lourd
                DeterminerCADefault(TypeRoute, CategorieRoute, C)

                'Affiche la valeur calculée dans le label LabelCalculCA
                If IsNumeric(TextBoxSaisieDirecte.Text) = True Then
                    ' Precedence is direct entry, then default value, then calculation tool. For
                    ' example, with "3" typed directly and "2.5" as the default, the label shows
                    ' 3.
                    LabelCalculCA.Text = TextBoxSaisieDirecte.Text
                ElseIf IsNumeric(TextBoxValeurDefault.Text) = True Then
                    LabelCalculCA.Text = TextBoxValeurDefault.Text
                ElseIf IsNumeric(TextBoxOutilCalcul.Text) = True Then
                    LabelCalculCA.Text = TextBoxOutilCalcul.Text
                Else
                    LabelCalculCA.Text = "CA"
                End If

            End If

        End If

        ' Written after every branch so the record always holds the current type, class and index,
        ' whichever branch ran.
        EnregistrementFichierText.EcritureObjectifConception.TypeRoute = ComboBoxTypeRoute.Text
        EnregistrementFichierText.EcritureObjectifConception.ClasseRoute = ComboBoxClasseRoute.Text
        EnregistrementFichierText.EcritureObjectifConception.selectedindexType = ComboBoxTypeRoute.SelectedIndex

        ' Refreshes the total once the CA inputs have changed.
        CalculNecas()

    End Sub

#End Region

#Region "Nb ECAS A DETERMINER I - Calcul"

    ''' <summary>
    ''' Switches between calculating the ECAS count from traffic data and typing it directly. When
    ''' checked, it unchecks CheckBoxSaisieEcas and shows every calculation input. When unchecked,
    ''' it hides them again.
    ''' </summary>
    Private Sub CheckBoxCalculEcas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCalculEcas.CheckedChanged

        If CheckBoxCalculEcas.Checked = True Then
            CheckBoxSaisieEcas.Checked = False

            TextBoxDJMA.Visible = True
            LabelDJMA.Visible = True

            TextBoxFacAccr.Visible = True
            LabelFacAccr.Visible = True

            TextBoxNbJourJ.Visible = True
            LabelNBJourJ.Visible = True

            TextBoxOutilCalcul.Visible = True
            RadioButtonOutilCalcul.Visible = True

            TextBoxProportionC.Visible = True
            LabelProportionC.Visible = True

            TextBoxProportionD.Visible = True
            LabelProportionD.Visible = True

            TextBoxProportionD2.Visible = True
            LabelProportionD2.Visible = True

            TextBoxProportionV.Visible = True
            LabelProportionV.Visible = True

            TextBoxSaisieDirecte.Visible = True
            RadioButtonSaisieDirecte.Visible = True

            TextBoxTauxAccr.Visible = True
            LabelTauxAccr.Visible = True

            TextBoxValeurDefault.Visible = True
            RadioButtonValeurDefault.Visible = True

            LabelCA.Visible = True
            LabelNbVoies.Visible = True
            GroupBoxCalculEcas.Visible = True
            ComboBoxNbVoies.Visible = True

            ' Copies every calculation input into the record at the moment of the switch, so a
            ' save made right after it holds the values already on screen.
            With EnregistrementFichierText.EcritureObjectifConception
                .DJMA = TextBoxDJMA.Text
                .D = TextBoxProportionD.Text
                .NbVoix = ComboBoxNbVoies.SelectedIndex
                .C = TextBoxProportionC.Text
                .RadiobuttonOutilCalcul = RadioButtonOutilCalcul.Checked
                .CAoutilCalcul = TextBoxOutilCalcul.Text
                .RadiobuttonValeurDefault = RadioButtonValeurDefault.Checked
                .CAValeurDefault = TextBoxValeurDefault.Text
                .RadiobuttonSaisie = RadioButtonSaisieDirecte.Checked
                .CASaisieDirect = TextBoxSaisieDirecte.Text
                .J = TextBoxNbJourJ.Text
                .DureeVie = TextBoxDureeVie.Text
                .TauxAccroissement = TextBoxTauxAccr.Text

                ' The underscore placeholder means no total has been computed yet, so it is saved
                ' as an empty parameter instead of as text.
                If LabelCalculTotal.Text = "______________" Then
                    .ParametreNBECAS = ""
                Else
                    .ParametreNBECAS = LabelCalculTotal.Text
                End If
            End With

        Else
            TextBoxDJMA.Visible = False
            LabelDJMA.Visible = False

            TextBoxFacAccr.Visible = False
            LabelFacAccr.Visible = False

            TextBoxNbJourJ.Visible = False
            LabelNBJourJ.Visible = False

            TextBoxOutilCalcul.Visible = False
            RadioButtonOutilCalcul.Visible = False

            TextBoxProportionC.Visible = False
            LabelProportionC.Visible = False

            TextBoxProportionD.Visible = False
            LabelProportionD.Visible = False

            TextBoxProportionD2.Visible = False
            LabelProportionD2.Visible = False

            TextBoxProportionV.Visible = False
            LabelProportionV.Visible = False

            TextBoxSaisieDirecte.Visible = False
            RadioButtonSaisieDirecte.Visible = False

            TextBoxTauxAccr.Visible = False
            LabelTauxAccr.Visible = False

            TextBoxValeurDefault.Visible = False
            RadioButtonValeurDefault.Visible = False

            LabelCA.Visible = False
            LabelNbVoies.Visible = False
            GroupBoxCalculEcas.Visible = False
            ComboBoxNbVoies.Visible = False

            ' In direct-entry mode, the saved parameter comes from the typed ECAS value instead of
            ' the computed total.
            EnregistrementFichierText.EcritureObjectifConception.ParametreNBECAS = TextBoxSaisieEcas.Text

        End If

        EnregistrementFichierText.EcritureObjectifConception.CheckboxCalcul = CheckBoxCalculEcas.Checked

    End Sub


#Region "I-1 Calcul Volume TJMA"

    ''' <summary>
    ''' Validates DJMA, echoes it in LabelCalculDJMA and recomputes V, which depends on DJMA when
    ''' there are two or more lanes.
    ''' </summary>
    Private Sub TextBoxDJMA_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDJMA.TextChanged

        If IsNumeric(TextBoxDJMA.Text) = True Then
            Dim VolumeDjma As Integer

            ' The implicit conversion rounds to the nearest even integer, so "1500.5" becomes
            ' 1500. The text must also fit within the Integer range.
            VolumeDjma = TextBoxDJMA.Text
            LabelCalculDJMA.Text = VolumeDjma

            'Appel de la sub functionNbVoies pour mettre à jous les calculs du proportion de trafic sur la voie de droite
            ComboBoxNbVoies_SelectedIndexChanged(sender, e)

            LabelAlerte.Visible = False

            EnregistrementFichierText.EcritureObjectifConception.DJMA = TextBoxDJMA.Text

        Else
            EnregistrementFichierText.EcritureObjectifConception.DJMA = ""

            If FHome.ChangeToFrancais.Checked = True Then
                LabelAlerte.Text = "La valeur du DJMA doit être une valeur numérique"
                LabelCalculDJMA.Text = "DJMA"
            Else
                LabelAlerte.Text = "The value of the AADT must be a numerical value"
                LabelCalculDJMA.Text = "AADT"
            End If

            LabelAlerte.Visible = True
        End If

        ' Empty text fails IsNumeric above and raises the alert, so this check must come after
        ' that branch. It hides the alert again and saves the empty value, treating a cleared box
        ' as "not entered" instead of as an error.
        If TextBoxDJMA.Text = "" Then
            LabelAlerte.Visible = False
            EnregistrementFichierText.EcritureObjectifConception.DJMA = TextBoxDJMA.Text
        End If

        CalculNecas()

    End Sub

#End Region

#Region "I-2 Calcul Année de design"


#End Region

#Region "I-3 Calcul Proportion Trafic"

    ''' <summary>
    ''' Treats D as the percentage of traffic in one direction and writes the complement into
    ''' TextBoxProportionD2.
    ''' </summary>
    Private Sub TextBoxProportionD_TextChanged(sender As Object, e As EventArgs) Handles TextBoxProportionD.TextChanged

        If IsNumeric(TextBoxProportionD.Text) = True Then
            Dim ProportionD As Integer

            ProportionD = TextBoxProportionD.Text

            ' Values outside 0 to 100 are rejected, and both D and its complement are cleared in
            ' the record and on screen.
            If ProportionD >= 0 And ProportionD <= 100 Then
                Dim ProportionD2 As Integer

                ProportionD2 = 100 - ProportionD
                TextBoxProportionD2.Text = ProportionD2

                LabelAlerte.Visible = False

                ' The factor always uses the heavier direction. For D=40, D2 is 60 and the label
                ' shows 0.60. For D=70, it shows 0.70.
                If ProportionD >= 50 Then
                    LabelCalculD.Text = Format(Math.Round(ProportionD / 100, 2), "f")
                Else
                    LabelCalculD.Text = Format(Math.Round(ProportionD2 / 100, 2), "f")
                End If

                EnregistrementFichierText.EcritureObjectifConception.D = TextBoxProportionD.Text

            Else

                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le coefficient D doit être compris entre 0% et 100 %"
                Else
                    LabelAlerte.Text = "The coefficient D must be between 0% and 100%."
                End If

                LabelAlerte.Visible = True
                LabelCalculD.Text = "D"

                TextBoxProportionD2.Text = ""

                EnregistrementFichierText.EcritureObjectifConception.D = ""

            End If
        Else

            If FHome.ChangeToFrancais.Checked = True Then
                LabelAlerte.Text = "Le coefficient D doit être une valeur numérique"
            Else
                LabelAlerte.Text = "The coefficient D must be a numerical value"
            End If

            LabelAlerte.Visible = True
            LabelCalculD.Text = "D"

            TextBoxProportionD2.Text = ""

            EnregistrementFichierText.EcritureObjectifConception.D = ""

        End If

        ' Same empty-text rule as for DJMA: a cleared box hides the alert and saves an empty D.
        If TextBoxProportionD.Text = "" Then
            LabelAlerte.Visible = False
            EnregistrementFichierText.EcritureObjectifConception.D = TextBoxProportionD.Text
        End If

        CalculNecas()

    End Sub

#End Region

#Region "I-4 Calcul Proportion du trafic sur la Voie de Droite"

    ''' <summary>
    ''' Sets the share V of traffic on the right-hand lane from the lane count. Index 0 (one lane)
    ''' is always 100 %. Index 1 uses 211.53·(DJMA/2)^-0.105 and index 2 uses
    ''' 226.79·(DJMA/2)^-0.131, both capped at 100. The box shows V as a whole percentage and the
    ''' label shows V/100.
    ''' </summary>
    Private Sub ComboBoxNbVoies_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxNbVoies.SelectedIndexChanged

        EnregistrementFichierText.EcritureObjectifConception.NbVoix = ComboBoxNbVoies.SelectedIndex

        ' A single lane needs no DJMA, so V is set before DJMA is checked.
        If ComboBoxNbVoies.SelectedIndex = 0 Then

            Dim ProportionV As Double
            ProportionV = 100

            TextBoxProportionV.Text = Format(Math.Round(ProportionV, 0), "f")
            LabelCalculV.Text = Format(Math.Round((ProportionV / 100), 2), "f")

            LabelAlerte.Visible = False

            EnregistrementFichierText.EcritureObjectifConception.V = TextBoxProportionV.Text

        Else
            ' For the multi-lane cases V cannot be derived without a numeric DJMA, so it is
            ' cleared. With no lane selected (index -1) and a numeric DJMA, neither branch below
            ' matches and V stays as it was.
            If Not IsNumeric(TextBoxDJMA.Text) Then
                TextBoxProportionV.Text = ""
                LabelCalculV.Text = "V"

                EnregistrementFichierText.EcritureObjectifConception.V = TextBoxProportionV.Text

            ElseIf ComboBoxNbVoies.SelectedIndex = 1 Then

                Dim VolumeDjma As Integer
                Dim ProportionV As Double

                ' An empty or non-numeric DJMA is screened above. The conversion to Integer expects
                ' numeric text.
                VolumeDjma = TextBoxDJMA.Text
                ' Above 60 000, only the alert is shown. TextBoxProportionV and the saved V keep
                ' their previous values.
                If VolumeDjma > 60000 Then
                    If FHome.ChangeToFrancais.Checked = True Then
                        LabelAlerte.Text = "Pour un DJMA supérieur à 60 000, considérer 3 voies ou plus"
                    Else
                        LabelAlerte.Text = "For an AADT greater than 60 000, consider 3 Or more lanes"
                    End If

                    LabelAlerte.Visible = True

                Else
                    LabelAlerte.Visible = False

                    ' Example: DJMA 20000 gives 10000^-0.105 ≈ 0.380, so V ≈ 80.4, shown as 80.00
                    ' and 0.80. DJMA 2000 gives ≈ 102.4, which the cap turns into 100. DJMA 0
                    ' raises 0 to a negative power, which gives infinity, so the cap also yields
                    ' 100.
                    ProportionV = (211.53) * ((VolumeDjma / 2) ^ (-0.105))
                    If ProportionV > 100 Then
                        ProportionV = 100
                    End If
                    TextBoxProportionV.Text = Format(Math.Round(ProportionV, 0), "f")

                    LabelCalculV.Text = Format(Math.Round((ProportionV / 100), 2), "f")

                    EnregistrementFichierText.EcritureObjectifConception.V = TextBoxProportionV.Text

                End If

            ElseIf ComboBoxNbVoies.SelectedIndex = 2 Then
                LabelAlerte.Visible = False

                Dim VolumeDjma As Integer
                Dim ProportionV As Double

                VolumeDjma = TextBoxDJMA.Text
                ' No upper DJMA limit is checked for this lane count. Example: DJMA 20000 gives
                ' 10000^-0.131 ≈ 0.299, so V ≈ 67.9, shown as 68.00 and 0.68.
                ProportionV = (226.79) * ((VolumeDjma / 2) ^ (-0.131))
                If ProportionV > 100 Then
                    ProportionV = 100
                End If
                TextBoxProportionV.Text = Format(Math.Round(ProportionV, 0), "f")

                LabelCalculV.Text = Format(Math.Round((ProportionV / 100), 2), "f")

                EnregistrementFichierText.EcritureObjectifConception.V = TextBoxProportionV.Text

            End If

        End If

        CalculNecas()

    End Sub

#End Region

#Region "I-5 Calcul Proportion de camions"

    ''' <summary>
    ''' Validates the truck percentage C and shows C/100 in LabelCalculC. The conversion rounds, as
    ''' it does for DJMA, so "12.5" becomes 12.
    ''' </summary>
    Private Sub TextBoxProportionC_TextChanged(sender As Object, e As EventArgs) Handles TextBoxProportionC.TextChanged
        If IsNumeric(TextBoxProportionC.Text) = True Then
            Dim ProportionC As Integer

            ProportionC = TextBoxProportionC.Text

            If ProportionC >= 0 And ProportionC <= 100 Then
                LabelAlerte.Visible = False

                LabelCalculC.Text = Format(Math.Round((ProportionC / 100), 2), "f")

                Dim TypeRoute As String
                TypeRoute = ComboBoxTypeRoute.Text

                Dim CategorieRoute As String
                CategorieRoute = ComboBoxClasseRoute.Text

                ' The default CA depends on C, so it is recomputed only while the default-value
                ' option is selected. The direct-entry and calculation-tool values are left alone.
                If RadioButtonValeurDefault.Checked = True Then
                    'Calcul de la valeur de CA selon le type de route, la categorie de la route et le pourcentage de trafic lourd
                    DeterminerCADefault(TypeRoute, CategorieRoute, ProportionC)
                End If

                EnregistrementFichierText.EcritureObjectifConception.C = TextBoxProportionC.Text

            Else

                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le coefficient C doit être compris entre 0% et 100 %"
                Else
                    LabelAlerte.Text = "The coefficient C must be between 0% And 100%."
                End If

                LabelAlerte.Visible = True
                LabelCalculC.Text = "C"

                ' An invalid C leaves no basis for the default CA, so the default is blanked on
                ' screen, and the record below clears it as well.
                If RadioButtonValeurDefault.Checked = True Then
                    TextBoxValeurDefault.Text = ""
                    LabelCalculCA.Text = "CA"
                End If

                EnregistrementFichierText.EcritureObjectifConception.C = ""
                EnregistrementFichierText.EcritureObjectifConception.CAValeurDefault = ""

            End If

        Else

            If FHome.ChangeToFrancais.Checked = True Then
                LabelAlerte.Text = "Le coefficient C doit être une valeur numérique"
            Else
                LabelAlerte.Text = "The coefficient C must be a numerical value"
            End If

            LabelAlerte.Visible = True
            LabelCalculC.Text = "C"

            If RadioButtonValeurDefault.Checked = True Then
                TextBoxValeurDefault.Text = ""
                LabelCalculCA.Text = "CA"
            End If

            EnregistrementFichierText.EcritureObjectifConception.C = ""

        End If

        ' Same empty-text rule as for the other inputs: a cleared box hides the alert and saves an
        ' empty C.
        If TextBoxProportionC.Text = "" Then
            LabelAlerte.Visible = False
            EnregistrementFichierText.EcritureObjectifConception.C = TextBoxProportionC.Text
        End If

        CalculNecas()

    End Sub

#End Region

#Region "I-6 Calcul Facteur d'équivalence au camion standard"

    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so it runs only when the user clicks the option.
    ''' Choosing the calculation tool clears the default and direct-entry CA values in the form and
    ''' in the record, locks the direct-entry box, and opens FECAS.
    ''' </summary>
    Private Sub RadiobuttonOutilCalcul_Click(sender As Object, e As EventArgs) Handles RadioButtonOutilCalcul.Click

        If RadioButtonOutilCalcul.Checked = True Then

            TextBoxValeurDefault.Text = ""

            TextBoxSaisieDirecte.Enabled = False
            TextBoxSaisieDirecte.Text = ""

            EnregistrementFichierText.EcritureObjectifConception.CAValeurDefault = ""
            EnregistrementFichierText.EcritureObjectifConception.CASaisieDirect = ""

            'Affiche la calculatrice des ECAS enfants
            FECAS.Show()

        End If

        ' The option's state is saved even when the click left it unchecked.
        EnregistrementFichierText.EcritureObjectifConception.RadiobuttonOutilCalcul = RadioButtonOutilCalcul.Checked

    End Sub

#End Region

#End Region

End Class
