' Runs the climate module form, where the user either types five season durations and temperatures
' on the manual tab or picks a stored climate on the database tab. From those inputs the form
' shows a duration-weighted mean temperature and a freezing index. Validation copies the chosen
' data into the shared StructureTemperature and, when the pavement structure is already valid,
' converts air temperatures into asphalt temperatures. It also fills StructureEcritureModule4 for
' the written output. Module-level state ties these steps together: TypeTemperature must be set
' before the recalculation reads it, and VerifierDonneeClimat leaves Validation and messageAlerte
' for the validate button to read. Option Compare Text makes string comparisons here, such as
' material and tab names, ignore case.
Option Compare Text
Imports System.IO
Imports System.Math
Imports System.Reflection
Imports System.Data.OleDb
Imports System.Windows.Forms.DataVisualization.Charting
Imports Logiciel_zalbeTor.CalculSetup

Partial Public Class FClimat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the name, latitude, longitude and elevation fields for saving a climate only while the
    ''' save box is ticked. BoutonValider unticks the box after a save, which raises this handler
    ''' again and hides the fields.
    ''' </summary>
    Private Sub CheckBoxSauvegardeBaseDonnee_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSauvegardeBaseDonnee.CheckedChanged
        If CheckBoxSauvegardeBaseDonnee.Checked Then
            LabelNomSauvegarde.Visible = True
            TextBoxNomSauvegarde.Visible = True

            LabelLatSauvegarde.Visible = True
            TextBoxLatSauvegarde.Visible = True

            LabelLonSauvegarde.Visible = True
            TextBoxLonSauvegarde.Visible = True

            LabelLonSauvegarde.Visible = True
            TextBoxLonSauvegarde.Visible = True


            LabelElevSauvegarde.Visible = True
            TextBoxElevSauvegarde.Visible = True
        Else
            LabelNomSauvegarde.Visible = False
            TextBoxNomSauvegarde.Visible = False

            LabelLatSauvegarde.Visible = False
            TextBoxLatSauvegarde.Visible = False

            LabelLonSauvegarde.Visible = False
            TextBoxLonSauvegarde.Visible = False


            LabelElevSauvegarde.Visible = False
            TextBoxElevSauvegarde.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Computes the duration-weighted mean annual temperature for the manual tab, and only in
    ''' air-temperature mode. Each entered season adds temperature × days, and the sum is divided by
    ''' the days of all five seasons. A season left blank therefore adds nothing to the numerator,
    ''' but its days still count in the divisor. Example: 60 d at 10, 90 d at -10, 30 d at 5, 30 d
    ''' at 12 and 155 d at 22 give 3620 / 365 = 9.92.
    ''' </summary>
    Private Sub CalculerTemperatureMoyenne()
        Dim T1 As Double = 0
        Dim T2 As Double = 0
        Dim T3 As Double = 0
        Dim T4 As Double = 0
        Dim T5 As Double = 0
        Dim i As Double = 0
        Dim DureeTotal As Double

        ' NumericUpDown values are Decimal; the sum is widened to Double here.
        DureeTotal = (NumericUpDownAutomne.Value + NumericUpDownEte.Value + NumericUpDownHivers.Value + NumericUpDownDebutPrintemps.Value + NumericUpDownFinPrintemps.Value)
        If RadioButtonAir.Checked Then
            ' Only the empty check comes before these products. The text is converted by late
            ' binding, so non-numeric text raises a conversion error instead of being skipped.
            If TextBoxTAutomne.Text <> "" Then
                T1 = (TextBoxTAutomne.Text) * (NumericUpDownAutomne.Value)
                i = i + 1
            End If
            If TextBoxTHivers.Text <> "" Then
                T2 = (TextBoxTHivers.Text) * (NumericUpDownHivers.Value)
                i = i + 1
            End If
            If TextBoxTDPrintemps.Text <> "" Then
                T3 = (TextBoxTDPrintemps.Text) * (NumericUpDownDebutPrintemps.Value)
                i = i + 1
            End If
            If TextBoxTFPrintemps.Text <> "" Then
                T4 = (TextBoxTFPrintemps.Text) * (NumericUpDownFinPrintemps.Value)
                i = i + 1
            End If
            If TextBoxTEte.Text <> "" Then
                T5 = (TextBoxTEte.Text) * (NumericUpDownEte.Value)
                i = i + 1
            End If
            ' i counts the seasons that have a temperature. With none entered, both labels are
            ' hidden and their previous text is kept.
            If i = 0.0 Then
                LabelinfoClimatTmoyenne.Visible = False
                LabelTMoyenne.Visible = False
            Else
                Dim TempMoy As Double
                TempMoy = (T1 + T2 + T3 + T4 + T5) / DureeTotal
                LabelinfoClimatTmoyenne.Visible = True
                LabelTMoyenne.Visible = True
                ' Rounded to two decimals before the Double is turned into label text.
                LabelTMoyenne.Text = Round(TempMoy, 2)
            End If
        Else
            LabelinfoClimatTmoyenne.Visible = False
            LabelTMoyenne.Visible = False
            LabelTMoyenne.Text = "0.0"
        End If
    End Sub
    ''' <summary>
    ''' Applies the same weighting as the manual-tab mean, but reads the database tab's controls. It
    ''' writes to the same result labels, so whichever tab's routine ran last decides what they
    ''' show. refresh_dataclima is then called on both branches, including when air mode is off.
    ''' </summary>
    Private Sub CalculerTemperatureMoyenneTab2()
        Dim T1 As Double = 0
        Dim T2 As Double = 0
        Dim T3 As Double = 0
        Dim T4 As Double = 0
        Dim T5 As Double = 0
        Dim i As Double = 0
        Dim DureeTotal As Double

        DureeTotal = (DureeAutomneNumericUpDown.Value + DureeHiversNumericUpDown.Value + DureeDebutPrintempsNumericUpDown.Value + DureeFinPrintempsNumericUpDown.Value + DureeEteNumericUpDown.Value)
        If RadioButtonAirTab2.Checked Then
            If TextBoxTAutomneAirTab2.Text <> "" Then
                T1 = (TextBoxTAutomneAirTab2.Text) * DureeAutomneNumericUpDown.Value
                i = i + 1
            End If
            If TextBoxTHiversAirTab2.Text <> "" Then
                T2 = (TextBoxTHiversAirTab2.Text) * DureeHiversNumericUpDown.Value
                i = i + 1
            End If
            If TextBoxTPrintemps1AirTab2.Text <> "" Then
                T3 = (TextBoxTPrintemps1AirTab2.Text) * DureeDebutPrintempsNumericUpDown.Value
                i = i + 1
            End If
            If TextBoxTPrintemps2AirTab2.Text <> "" Then
                T4 = (TextBoxTPrintemps2AirTab2.Text) * DureeFinPrintempsNumericUpDown.Value
                i = i + 1
            End If
            If TextBoxTEteAirTab2.Text <> "" Then
                T5 = (TextBoxTEteAirTab2.Text) * DureeEteNumericUpDown.Value
                i = i + 1
            End If
            If i = 0.0 Then
                LabelinfoClimatTmoyenne.Visible = False
                LabelTMoyenne.Visible = False
            Else
                Dim TempMoy As Double
                TempMoy = (T1 + T2 + T3 + T4 + T5) / DureeTotal
                LabelinfoClimatTmoyenne.Visible = True
                LabelTMoyenne.Visible = True
                LabelTMoyenne.Text = Round(TempMoy, 2)
            End If
        Else
            LabelinfoClimatTmoyenne.Visible = False
            LabelTMoyenne.Visible = False
            LabelTMoyenne.Text = 0.0
        End If
        refresh_dataclima()
    End Sub
    ''' <summary>
    ''' Computes the freezing index for the manual tab: winter air temperature times winter
    ''' duration, shown as a positive figure only when that product is below zero. Example: -10 °C
    ''' over 90 days gives -900, displayed as 900.0. A winter at or above 0 °C hides the result. On
    ''' the manual tab the standard-deviation input follows the same visibility.
    ''' </summary>
    Private Sub CalculerIndicedeGel()
        Dim T1 As Double = 0

        Dim i As Double = 0

        If RadioButtonAir.Checked Then
            ' IsNumeric rejects blank and non-numeric text, so the result is hidden and reset
            ' before any conversion happens.
            If Not IsNumeric(TextBoxTHivers.Text) Then
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
                LabelIndicedeGelCalcul.Text = "0.0"
                ' The standard-deviation controls are toggled only while the manual tab is active;
                ' on the database tab they keep their state.
                If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
                    LabelEcartTypeIG.Visible = False
                    NumericUpDownEcartTypeIG.Visible = False
                End If
                Exit Sub
            ElseIf TextBoxTHivers.Text <> "" Then
                T1 = (TextBoxTHivers.Text) * NumericUpDownHivers.Value
                i = i + 1
            End If
            If i = 0.0 Then
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
                If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
                    LabelEcartTypeIG.Visible = False
                    NumericUpDownEcartTypeIG.Visible = False
                End If
            ElseIf T1 < 0.0 Then
                LabelIndiceDeGel.Visible = True
                LabelIndicedeGelCalcul.Visible = True
                ' Negating turns the below-zero product into the positive degree-day figure,
                ' rounded to one decimal.
                LabelIndicedeGelCalcul.Text = Round(-T1, 1)
                If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
                    LabelEcartTypeIG.Visible = True
                    NumericUpDownEcartTypeIG.Visible = True
                End If
            Else
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
                If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
                    LabelEcartTypeIG.Visible = False
                    NumericUpDownEcartTypeIG.Visible = False
                End If
            End If
        Else
            LabelIndiceDeGel.Visible = False
            LabelIndicedeGelCalcul.Visible = False
            LabelIndicedeGelCalcul.Text = "0.00"
            If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
                LabelEcartTypeIG.Visible = False
                NumericUpDownEcartTypeIG.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Database-tab counterpart of the freezing index, with the same labels and sign rule. It
    ''' leaves the standard-deviation controls untouched.
    ''' </summary>
    Private Sub CalculerIndicedeGeltab2()
        Dim T1 As Double = 0
        Dim i As Double = 0

        If RadioButtonAirTab2.Checked Then
            If Not IsNumeric(TextBoxTHiversAirTab2.Text) Then
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
                LabelIndicedeGelCalcul.Text = "0.00"
                Exit Sub
            ElseIf TextBoxTHiversAirTab2.Text <> "" Then
                ' DureeHiversNumericUpDown is the database tab's winter duration, so both factors
                ' come from that tab.
                T1 = (TextBoxTHiversAirTab2.Text) * DureeHiversNumericUpDown.Value
                i = i + 1
            End If
            If i = 0.0 Then
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
            ElseIf T1 < 0.0 Then
                LabelIndiceDeGel.Visible = True
                LabelIndicedeGelCalcul.Visible = True
                LabelIndicedeGelCalcul.Text = Round(-T1, 1)
            Else
                LabelIndiceDeGel.Visible = False
                LabelIndicedeGelCalcul.Visible = False
            End If
        Else
            LabelIndiceDeGel.Visible = False
            LabelIndicedeGelCalcul.Visible = False
            LabelIndicedeGelCalcul.Text = 0.0
        End If
    End Sub
    ''' <summary>
    ''' Fills StructureEcritureModule4 for the written output from whichever tab is active. The
    ''' arrays get six slots, so seasons sit at 1 to 5 (autumn, winter, early spring, late spring,
    ''' summer) and slot 0 stays unused.
    ''' </summary>
    Private Sub EnregistrerDonneeModule4Ecriture()
        StructureEcritureModule4.TemperatureAir = New String(5) {}
        StructureEcritureModule4.TemperatureEnr = New String(5) {}
        StructureEcritureModule4.DureeSaison = New Double(5) {}
        ' The tab's Name is compared, not its caption, so the captions set in language() do not
        ' affect this check.
        If TabControlTemperature.SelectedTab.Name = "TabPageManuel" Then
            If Not FHome.ChangeToFrancais.Checked Then
                ' NomTab records the tab label in the language chosen on FHome at the time of
                ' validation.
                StructureEcritureModule4.NomTab = "Manual temperature entry"
            Else
                StructureEcritureModule4.NomTab = "Entrée manuelle des températures"
            End If
            StructureEcritureModule4.DureeSaison(1) = NumericUpDownAutomne.Value
            StructureEcritureModule4.DureeSaison(2) = NumericUpDownHivers.Value
            StructureEcritureModule4.DureeSaison(3) = NumericUpDownDebutPrintemps.Value
            StructureEcritureModule4.DureeSaison(4) = NumericUpDownFinPrintemps.Value
            StructureEcritureModule4.DureeSaison(5) = NumericUpDownEte.Value
            ' DureeTotale is taken from the displayed total box rather than recomputed from the
            ' five durations.
            StructureEcritureModule4.DureeTotale = TextBoxTotal.Text
            ' Air mode stores the air temperatures, the surface temperatures and the
            ' freezing-index standard deviation. Direct mode stores only the surface temperatures.
            If RadioButtonAir.Checked Then
                StructureEcritureModule4.TypeTempérature = "Tair"
                StructureEcritureModule4.TemperatureAir(1) = TextBoxTAutomne.Text
                StructureEcritureModule4.TemperatureAir(2) = TextBoxTHivers.Text
                StructureEcritureModule4.TemperatureAir(3) = TextBoxTDPrintemps.Text
                StructureEcritureModule4.TemperatureAir(4) = TextBoxTFPrintemps.Text
                StructureEcritureModule4.TemperatureAir(5) = TextBoxTEte.Text
                StructureEcritureModule4.TemperatureEnr(1) = TextBoxTAutomneEnr.Text
                StructureEcritureModule4.TemperatureEnr(2) = TextBoxTHiversEnr.Text
                StructureEcritureModule4.TemperatureEnr(3) = TextBoxTDPrintempsEnr.Text
                StructureEcritureModule4.TemperatureEnr(4) = TextBoxTFPrintempsEnr.Text
                StructureEcritureModule4.TemperatureEnr(5) = TextBoxTEteEnr.Text
                StructureEcritureModule4.EcartType = NumericUpDownEcartTypeIG.Value
            Else
                StructureEcritureModule4.TypeTempérature = "Tenr"
                StructureEcritureModule4.TemperatureEnr(1) = TextBoxTAutomneEnr.Text
                StructureEcritureModule4.TemperatureEnr(2) = TextBoxTHiversEnr.Text
                StructureEcritureModule4.TemperatureEnr(3) = TextBoxTDPrintempsEnr.Text
                StructureEcritureModule4.TemperatureEnr(4) = TextBoxTFPrintempsEnr.Text
                StructureEcritureModule4.TemperatureEnr(5) = TextBoxTEteEnr.Text
            End If
        Else
            If Not FHome.ChangeToFrancais.Checked Then
                StructureEcritureModule4.NomTab = "Data base"
            Else
                StructureEcritureModule4.NomTab = "Base de données"
            End If
            ' Database mode records only the selected climate's key; no season values are copied
            ' into this structure.
            StructureEcritureModule4.NomBaseDeDonnee = CleComboBox.Text
        End If
    End Sub
    ''' <summary>
    ''' Opens the form on the database tab with the given climate name placed in the key combo box.
    ''' If the combo box shows empty text after the assignment, a not-found message appears in the
    ''' current language. Any exception raised along the way is caught and ignored.
    ''' </summary>
    Public Sub OuvrirFichierBaseDeDonnee(ByVal NomBaseDonnee As String)
        ' Index 1 is the second tab, the database one, which is selected before the name is set.
        TabControlTemperature.SelectTab(1)
        Try
            CleComboBox.Text = NomBaseDonnee
            If CleComboBox.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    MsgBox("Le climat n'existe pas dans la base de données" & vbCrLf, MsgBoxStyle.Exclamation, "Erreur d'ouverture module 4")
                Else
                    MsgBox("Climate does not exist in the database" & vbCrLf, MsgBoxStyle.Exclamation, "Module 4 opening error")
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Opens the compiled help file from the application folder at the module 4 topic, in French or
    ''' English according to the FHome language option.
    ''' </summary>
    Private Sub GuideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuideToolStripMenuItem.Click
        Dim helpFile As String
        If FHome.ChangeToFrancais.Checked Then
            helpFile = Path.Combine(Application.StartupPath, "zalbetor_ME_FR.chm")
        Else
            helpFile = Path.Combine(Application.StartupPath, "zalbetor_ME_EN.chm")
        End If
        Help.ShowHelp(Me.ParentForm, helpFile, HelpNavigator.Topic, "MODULE4Conditionsclimatiques.htm")
    End Sub
    ''' <summary>
    ''' Validates the module. The shared temperature structure is first cleared to one-slot arrays
    ''' with zero seasons, then refilled from the active tab. The database tab needs a selected
    ''' climate; the manual tab needs no red warning visible and a passing VerifierDonneeClimat. On
    ''' success, TypeTemperature is set before the recalculation reads it, FHome's climate indicator
    ''' turns green, Valide becomes 1 and the output structure is filled. The form is then hidden
    ''' rather than closed, so its entries remain.
    ''' </summary>
    Private Sub BoutonValider_Click(sender As Object, e As EventArgs) Handles BoutonValider.Click
        StructureTemperature.NSaison = 0
        StructureTemperature.Temperature = New Double(0) {}
        StructureTemperature.NomSaison = New String(0) {}
        StructureTemperature.DureeSaison = New Double(0) {}

        If TabControlTemperature.SelectedTab.Name = "TabPageBaseDonnee" Then
            ' -1 means no list item is selected. The alert stays visible and nothing is stored.
            If CleComboBox.SelectedIndex = -1 Then
                LabelAlerteSelectionDonnee.Visible = True
                Exit Sub
            Else
                LabelAlerteSelectionDonnee.Visible = False
                Call EnregistrertemperatureDonnee()
            End If
            If RadioButtonAirTab2.Checked Then
                ' 1 marks air temperatures and 0 direct surface temperatures;
                ' RecalculerTemperatureRevetement converts only when the flag is 1.
                StructureTemperature.TypeTemperature = 1
            Else
                StructureTemperature.TypeTemperature = 0
            End If

            ' FHome's indicator and the Valide flag are set together, and only after the
            ' temperature data have been stored.
            FHome.PictureBoxFeuxClimat.Image = My.Resources.FeuVert
            StructureTemperature.Valide = 1
            Call EnregistrerDonneeModule4Ecriture()

            ' Runs after EnregistrertemperatureDonnee and after the type flag is set, because it
            ' reads both.
            Call RecalculerTemperatureRevetement()
            Hide()
        Else
            ' Any of the three red warnings blocks validation before the fuller check runs.
            If TextWarningTemperature.Visible = True Or TextWarningTotal.Visible = True Or TextWarningVerifier.Visible = True Then
                LabelCorriger.Visible = True
                If FHome.ChangeToFrancais.Checked Then
                    LabelCorriger.Text = "Attention: Corriger les erreurs en rouge avant de valider le climat"
                Else
                    LabelCorriger.Text = "Warning: Correct errors in red before validating the climate"
                End If
            Else
                ' VerifierDonneeClimat sets the shared Validation flag and messageAlerte, which
                ' the following lines read.
                Call VerifierDonneeClimat()
                If Validation = True Then
                    LabelCorriger.Visible = False

                    If RadioButtonAir.Checked Then
                        StructureTemperature.TypeTemperature = 1
                    Else
                        StructureTemperature.TypeTemperature = 0
                    End If

                    Call Enregistrertemperature()
                    Call RecalculerTemperatureRevetement()

                    ' Saving to the database happens after the temperatures are stored. Unticking
                    ' the box afterwards hides the save fields again.
                    If CheckBoxSauvegardeBaseDonnee.Checked Then
                        Call SauvegarderDansLaBaseDonnee()
                        CheckBoxSauvegardeBaseDonnee.Checked = False
                    End If

                    FHome.PictureBoxFeuxClimat.Image = My.Resources.FeuVert
                    StructureTemperature.Valide = 1
                    Call EnregistrerDonneeModule4Ecriture()
                    Hide()
                Else
                    LabelCorriger.Visible = True
                    LabelCorriger.Text = messageAlerte
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The note about the 4 cm calculation depth applies only to air-derived temperatures, so it is
    ''' shown in air mode only.
    ''' </summary>
    Private Sub RadioButtonAirTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonAirTab2.CheckedChanged
        If RadioButtonAirTab2.Checked = True Then
            LabelNoteTab2.Visible = True
        Else
            LabelNoteTab2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the handler above for the direct-input button, keeping the note consistent whichever
    ''' button raises its event.
    ''' </summary>
    Private Sub RadioButtonAirRevetementTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonRevetementTab2.CheckedChanged
        If RadioButtonRevetementTab2.Checked = True Then
            LabelNoteTab2.Visible = False
        Else
            LabelNoteTab2.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' When the pavement structure is valid and air mode is set, converts the stored air
    ''' temperatures into asphalt temperatures; otherwise StructureTemperature.Temperature is left
    ''' as it was. Each season's air value goes to Fahrenheit, passes through Tf·(1 + 1/(z+4)) −
    ''' 34/(z+4) + 6 with z one third of the top asphalt thickness, and returns to Celsius. Example:
    ''' a thickness of 12 gives z = 4, and 20 °C → 68 °F → 76.5 − 4.25 + 6 = 78.25 °F → 25.69 °C.
    ''' </summary>
    Private Sub RecalculerTemperatureRevetement()
        Dim Diff As Double
        Dim Epaisseur As Double = 0
        If (StructureChaussee.Valide = 1 AndAlso StructureTemperature.TypeTemperature = 1) Then
            Diff = StructureChaussee.NCouche
            ' Sums the thicknesses of consecutive bitumen layers from layer 1, accepting both the
            ' French and the English material name. At the first other material, setting i to Diff
            ' makes Next end the loop, so asphalt below a non-asphalt layer is not counted.
            For i = 1 To Diff Step 1
                If StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    Epaisseur = Epaisseur + StructureChaussee.EpaisseurCouche(i)
                Else
                    i = Diff
                End If
            Next
            Dim Deg As Double
            Dim Temp1(), Temp2() As Double
            Dim R1 As Double
            Diff = StructureTemperature.NSaison

            ' The arrays are sized NSaison+1, so seasons use indices 1 to NSaison and index 0
            ' stays 0.
            ReDim Temp1(Diff)
            ReDim Temp2(Diff)
            ' The calculation depth is one third of the summed asphalt thickness.
            R1 = Epaisseur / 3
            For i = 1 To Diff Step 1
                Temp1(i) = StructureTemperature.TemperatureAir(i)
                Temp1(i) = Temp1(i) * 9 / 5 + 32
                Temp2(i) = Temp1(i) * (1 + 1 / (R1 + 4)) - 34 / (R1 + 4) + 6
                Temp2(i) = (Temp2(i) - 32) * 5 / 9
                Temp2(i) = Round(Temp2(i), 2)
            Next
            ' The new array replaces Temperature entirely, so its length becomes NSaison+1.
            StructureTemperature.Temperature = Temp2
        End If

    End Sub
    ''' <summary>
    ''' Sets the shared ModificationClimat flag before closing this form and opening the database
    ''' editor.
    ''' </summary>
    Private Sub ModifierLaBaseDeDonnéesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModifierLaBaseDeDonnéesToolStripMenuItem.Click
        ModificationClimat = True
        Close()
        FBaseDonneeClimatModifier.Show()
    End Sub

    ''' <summary>
    ''' Opens the database viewer while this form stays open.
    ''' </summary>
    Private Sub ConsulterLaBaseDeDonnéesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConsulterLaBaseDeDonnéesToolStripMenuItem.Click
        FBaseDonneeClimat.Show()
    End Sub
    ''' <summary>
    ''' Sets the captions of both tabs, the menus, the instructions and the warnings in French or
    ''' English according to FHome.ChangeToFrancais. Labels that hold computed values, such as the
    ''' mean temperature and the freezing index, are not touched.
    ''' </summary>
    Sub language()
        If FHome.ChangeToFrancais.Checked Then
            Button1.Text = "Recherche"
            Text = "Mise en place des conditions climatiques"
            OutilsToolStripMenuItem.Text = "&Outils"
            ConsulterLaBaseDeDonnéesToolStripMenuItem.Text = "Consulter la base de données"
            ModifierLaBaseDeDonnéesToolStripMenuItem.Text = "Modifier la base de données"
            AideToolStripMenuItem.Text = "&Aide"
            GuideToolStripMenuItem.Text = "Guide utilisateur"

            TabPageManuel.Text = "Entrée manuelle des températures"
            TabPageBaseDonnee.Text = "Selectionner un climat parmi la base de données"

            TextInitialLigne1.Text = "L'analyse de l'endommagement est effectuée pour une année constituée de 5 saisons, " & vbCrLf & _
                "cependant, l'utilisateur peut choisir moins de saisons par an."
            TextInitialLigne2.Text = "1- Entrer la durée respective de chaque saison"
            TextInitialLigne3.Text = "2- Entrer les températures du revêtement"
            LabelSaison.Text = "Saison"
            LabelDureeSaison.Text = "Durée de la saison"
            LabelTemperature.Text = "Temperature du revêtement"
            RadioButtonRevetement.Text = "Entrée directe"
            RadioButtonAir.Text = "Calculée à partir des " & vbCrLf & "températures de l'air"

            LabelSaisonJour.Text = "(en jours)"
            LabelTemperatureDegres.Text = "T° de l'enrobé (°C)"
            LabelTemperatureDegres2.Text = "T° de l'air (°C)"

            LabelAutomne.Text = "Automne"
            LabelHivers.Text = "Hiver"
            LabelDebutPrintemps.Text = "Début du printemps"
            LabelFinDuPrintemps.Text = "Fin du printemps"
            LabelEte.Text = "Ete"

            TextWarningTemperature.Text = "Attention: Entrer une valeur numerique"
            TextWarningVerifier.Text = "Attention: Vérifier votre plage de température"
            TextWarningTotal.Text = "Attention: Le total est supérieur à une année de 365 jours"
            LabelNoteTab1.Text = "Note : La T° de l'enrobé est calculée à 4 cm de profondeur. Cette profondeur de calcul est ajustée ultérieurement " & vbCrLf & _
                "           au 1/3 de l'épaisseur totale de la couche de revêtement bitumineux."
            CheckBoxSauvegardeBaseDonnee.Text = "Enregistrer les conditions climatiques dans la base de donnée"
            LabelNomSauvegarde.Text = "Nom de référence :"

            GroupBoxInfoClimat.Text = "Informations relatives aux données climatiques"
            LabelSelection.Text = "Selectionner un climat présent dans la base de donnée: "
            Label4.Text = "Saison"
            Label7.Text = "Durée de la saison"
            Label3.Text = "(en jours)"
            Label2.Text = "T° de l'enrobé (°C)"
            Label1.Text = "T° de l'air (°C)"
            Label5.Text = "Temperature du revêtement"
            RadioButtonRevetementTab2.Text = "Entrée directe"
            RadioButtonAirTab2.Text = "Calculée à partir des " & vbCrLf & "températures de l'air"
            Label12.Text = "Automne"
            Label11.Text = "Hiver"
            Label10.Text = "Début du printemps"
            Label9.Text = "Fin du printemps"
            Label8.Text = "Ete"
            LabelEcartTypeIGTab2.Text = "Écart type de l'indice de gel (°C.jours):"
            LabelNoteTab2.Text = "Note : La T° de l'enrobé est calculée à 4 cm de profondeur. Cette profondeur de calcul est ajustée ultérieurement " & vbCrLf & _
                "           au 1/3 de l'épaisseur totale de la couche de revêtement bitumineux."
            LabelAlerteSelectionDonnee.Text = "Attention: Selectionner au moins un climat dans la base de donnée avant de valider"
            LabelinfoClimatTmoyenne.Text = "- La température moyenne annuelle (°C) :"
            LabelIndiceDeGel.Text = "- L'indice de gel calculé (degrés.jours):"
            LabelEcartTypeIG.Text = "- Écart type de l'indice de gel (°C.jours):"
            ' This generic text is replaced by BoutonValider, with its own wording or with
            ' messageAlerte, whenever it shows the label.
            LabelCorriger.Text = "Attention: Corriger les erreurs en rouge avant de valider la structure"
            BoutonValider.Text = "VALIDER" & vbCrLf & "LE MODULE"
            GroupBox1.Text = "Recherche de coordonnées connues"
        Else
            Button1.Text = "Search"
            Text = "Setting up of climatic conditions"
            OutilsToolStripMenuItem.Text = "&Tools"
            ConsulterLaBaseDeDonnéesToolStripMenuItem.Text = "Search the database"
            ModifierLaBaseDeDonnéesToolStripMenuItem.Text = "Modify the database"
            AideToolStripMenuItem.Text = "&Help"
            GuideToolStripMenuItem.Text = "User's guide"

            TabPageManuel.Text = "Manual temperature entry"
            TabPageBaseDonnee.Text = "Select a climate from the database"

            TextInitialLigne1.Text = "The damage analysis is performed for a year consisting of 5 seasons, " & vbCrLf & _
                "However, the user can choose fewer seasons per year."
            TextInitialLigne2.Text = "1- Enter the respective duration of each season"
            TextInitialLigne3.Text = "2- Enter the surface temperatures"
            LabelSaison.Text = "Season"
            LabelDureeSaison.Text = "Length of the season"
            LabelTemperature.Text = "Surface temperature"
            RadioButtonRevetement.Text = "Direct input"
            RadioButtonAir.Text = "Calculated from the " & vbCrLf & "air temperature"

            LabelSaisonJour.Text = "(in days)"
            LabelTemperatureDegres.Text = "T° of the asphalt (°C)"
            LabelTemperatureDegres2.Text = "T° of the air (°C)"

            LabelAutomne.Text = "Fall"
            LabelHivers.Text = "Winter"
            LabelDebutPrintemps.Text = "Early Spring"
            LabelFinDuPrintemps.Text = "Late Spring"
            LabelEte.Text = "Summer"

            TextWarningTemperature.Text = "Attention: Enter a numeric value"
            TextWarningVerifier.Text = "Attention: Check your temperature range"
            TextWarningTotal.Text = "Caution: Be careful: The total is greater than one year of 365 days"
            LabelNoteTab1.Text = "Note: The T° of the asphalt is calculated at a depth of 4 cm. This calculation depth is adjusted later " & vbCrLf & _
            "           1/3 of the total thickness of the asphalt layer."
            CheckBoxSauvegardeBaseDonnee.Text = "Save the climatic conditions in the database"
            LabelNomSauvegarde.Text = "Reference name :"

            GroupBoxInfoClimat.Text = "Information on climate data"
            LabelSelection.Text = "Select a climate from the database: "
            Label4.Text = "Season"
            Label7.Text = "Length of the season"
            Label3.Text = "(days)"
            Label2.Text = "T° of the asphalt (°C)"
            Label1.Text = "T° of the air (°C)"
            Label5.Text = "Surface temperature"
            RadioButtonRevetementTab2.Text = "Direct input"
            RadioButtonAirTab2.Text = "Calculated from the " & vbCrLf & "air temperature"
            Label12.Text = "Fall"
            Label11.Text = "Winter"
            Label10.Text = "Early Spring"
            Label9.Text = "Late Spring"
            Label8.Text = "Summer"
            LabelEcartTypeIGTab2.Text = "Standard deviation of freezing index (°C.days):"
            LabelNoteTab2.Text = "Note: The T° of the asphalt is calculated at a depth of 4 cm. This calculation depth is adjusted later " & vbCrLf & _
                "           1/3 of the total thickness of the asphalt layer."
            LabelAlerteSelectionDonnee.Text = "Caution: Select at least one climate from the database before validating"
            LabelinfoClimatTmoyenne.Text = "- Average annual temperature (°C) :"
            LabelIndiceDeGel.Text = "- Calculated freezing index (degrees.days):"
            LabelEcartTypeIG.Text = "- Standard deviation of freezing index (°C.days):"
            LabelCorriger.Text = "Caution: Correct errors in red before validating the structure."
            BoutonValider.Text = "VALIDATE" & vbCrLf & "THE MODULE"
            GroupBox1.Text = "Search for known coordinates"
        End If
    End Sub

End Class
