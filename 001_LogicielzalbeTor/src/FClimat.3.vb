' Collects seasonal temperatures and durations for a climate form with two tabs, converts each
' entered air temperature into a second value, and validates the entries. It copies the season
' arrays and the frost figures into the shared CalculSetup structures and mirrors them into
' controls on FGel. One tab reads the controls ending in Tab2 and the other reads the unsuffixed
' ones. Handlers on durations and temperatures call the recalculation routines so labels stay
' current. VerifierDonneeClimat reports through the Validation and messageAlerte fields. With
' Option Compare Text, string comparisons in this file, such as tab names, ignore case.
Option Compare Text

Imports Microsoft.VisualBasic.FileIO.FileSystem


Partial Public Class FClimat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads TextBoxEntree and writes the result into TextBoxSortie, passing through Fahrenheit and
    ''' back. The whole chain reduces to about 1.1818·T + 3.1313.
    ''' </summary>
    Private Sub ConvertirTemperature(ByVal TextBoxEntree As TextBox, ByVal TextBoxSortie As TextBox)

        Dim Vactuel, VFuture As Double

        ' Non-numeric text that is not empty leaves TextBoxSortie unchanged, so it keeps the last
        ' converted value.
        If IsNumeric(TextBoxEntree.Text) Then
            Vactuel = CDbl(TextBoxEntree.Text)
            ' Worked example for an input of 10: 10·9/5+32 = 50, then 50·1.1818… − 6.1818… + 6 =
            ' 58.909…, then (58.909 − 32)·5/9 = 14.949…, shown as 14.95. An input of 0 gives 3.13.
            VFuture = (Vactuel * 9 / 5) + 32
            VFuture = VFuture * 1.1818181818181819 - 6.181818181818182 + 6
            VFuture = (VFuture - 32) * 5 / 9


            ' Rounds to two decimals only for display, and the value is stored as text. Later
            ' readers get it back through CDbl.
            TextBoxSortie.Text = CStr(Math.Round(VFuture, 2))
        End If
        ' Clearing the input also clears the output, so a season left blank does not keep an old
        ' converted value.
        If TextBoxEntree.Text = "" Then
            TextBoxSortie.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the user switches tabs. It hides the mean and frost-index labels and resets
    ''' their text to 0.00 before recomputing. This means a tab never shows figures left over from
    ''' the other tab.
    ''' </summary>
    Private Sub TabControlTemperature_Selected(sender As Object, e As TabControlEventArgs) Handles TabControlTemperature.Selected
        ' The database tab hides four more controls and recomputes with the Tab2 routines. Any
        ' other tab recomputes with the routines that read the first tab's controls.
        If TabControlTemperature.SelectedTab.Name = "TabPageBaseDonnee" Then
            LabelCorriger.Visible = False
            LabelEcartTypeIG.Visible = False
            NumericUpDownEcartTypeIG.Visible = False
            LabelinfoClimatTmoyenne.Visible = False
            LabelTMoyenne.Visible = False
            LabelTMoyenne.Text = "0.00"
            LabelIndiceDeGel.Visible = False
            LabelIndicedeGelCalcul.Visible = False
            LabelIndicedeGelCalcul.Text = "0.00"
            CalculerIndicedeGeltab2()
            CalculerTemperatureMoyenneTab2()
        Else
            LabelinfoClimatTmoyenne.Visible = False
            LabelTMoyenne.Visible = False
            LabelTMoyenne.Text = "0.00"
            LabelIndiceDeGel.Visible = False
            LabelIndicedeGelCalcul.Visible = False
            LabelIndicedeGelCalcul.Text = "0.00"
            CalculerIndicedeGel()
            CalculerTemperatureMoyenne()
        End If

    End Sub

    ''' <summary>
    ''' Each duration change only rechecks the total of days. Only the winter duration also feeds
    ''' the frost index.
    ''' </summary>
    Private Sub DureeAutomneNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles DureeAutomneNumericUpDown.ValueChanged
        VerifierTotalTab2()
    End Sub

    ''' <summary>
    ''' The frost index is recomputed only from winter, so only this duration handler triggers it.
    ''' </summary>
    Private Sub DureeHiversNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles DureeHiversNumericUpDown.ValueChanged
        VerifierTotalTab2()
        CalculerIndicedeGeltab2()
    End Sub

    Private Sub DureeDebutPrintempsNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles DureeDebutPrintempsNumericUpDown.ValueChanged
        VerifierTotalTab2()
    End Sub

    Private Sub DureeFinPrintempsNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles DureeFinPrintempsNumericUpDown.ValueChanged
        VerifierTotalTab2()
    End Sub

    Private Sub DureeEteNumericUpDown_ValueChanged(sender As Object, e As EventArgs) Handles DureeEteNumericUpDown.ValueChanged
        VerifierTotalTab2()
    End Sub

    ''' <summary>
    ''' Each Tab2 air-temperature box converts into its paired box first, and then the annual mean
    ''' is recomputed. The mean therefore sees the freshly converted value.
    ''' </summary>
    Private Sub TextBoxTAutomneAirTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTAutomneAirTab2.TextChanged
        ConvertirTemperature(TextBoxTAutomneAirTab2, TextBoxTAutomneEnrTab2)
        CalculerTemperatureMoyenneTab2()
    End Sub
    ''' <summary>
    ''' Winter is the only season whose temperature also drives the frost-index recalculation.
    ''' </summary>
    Private Sub TextBoxTHiversAirTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTHiversAirTab2.TextChanged
        ConvertirTemperature(TextBoxTHiversAirTab2, TextBoxTHiversEnrTab2)
        CalculerTemperatureMoyenneTab2()
        CalculerIndicedeGeltab2()
    End Sub
    Private Sub TextBoxTPrintemps1AirTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTPrintemps1AirTab2.TextChanged
        ConvertirTemperature(TextBoxTPrintemps1AirTab2, TextBoxTPrintemps1EnrTab2)
        CalculerTemperatureMoyenneTab2()
    End Sub
    Private Sub TextBoxTPrintemps2AirTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTPrintemps2AirTab2.TextChanged
        ConvertirTemperature(TextBoxTPrintemps2AirTab2, TextBoxTPrintemps2EnrTab2)
        CalculerTemperatureMoyenneTab2()
    End Sub
    Private Sub TextBoxTEteAirTab2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTEteAirTab2.TextChanged
        ConvertirTemperature(TextBoxTEteAirTab2, TextBoxTEteEnrTab2)
        CalculerTemperatureMoyenneTab2()

    End Sub


    ''' <summary>
    ''' Sets the form fields Validation and messageAlerte, which callers read afterwards. A total of
    ''' zero days and the three save-name and coordinate checks exit at once. The five season checks
    ''' do not exit, so when several seasons lack a temperature, the message names the last one
    ''' checked and Validation stays False.
    ''' </summary>
    Private Sub VerifierDonneeClimat()

        Validation = True

        ' An empty total is treated the same as a total of zero days.
        If TextBoxTotal.Text = "0" Or TextBoxTotal.Text = "" Then
            If FHome.ChangeToFrancais.Checked Then
                messageAlerte = "Attention: Entrer au moins une saison avec un nombre de jour supérieur à 0"
            Else
                messageAlerte = "Warning: Enter at least one season with a number of days greater than 0"
            End If
            Validation = False
            Exit Sub
        End If

        ' A season with a duration of zero needs no temperature. Only seasons with a nonzero
        ' duration must have their converted box filled.
        If NumericUpDownAutomne.Value <> 0 Then
            If TextBoxTAutomneEnr.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer une valeur de température pour la saison: Automne"
                Else
                    messageAlerte = "Warning: Enter a temperature value for the season: Fall"
                End If
                Validation = False
            End If
        End If

        If NumericUpDownHivers.Value <> 0 Then
            If TextBoxTHiversEnr.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer une valeur de température pour la saison: Hiver"
                Else
                    messageAlerte = "Warning: Enter a temperature value for the season: Winter"
                End If
                Validation = False
            End If
        End If

        If NumericUpDownDebutPrintemps.Value <> 0 Then
            If TextBoxTDPrintempsEnr.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer une valeur de température pour la saison:  Debut Printemps"
                Else
                    messageAlerte = "Warning: Enter a temperature value for the season: Early Spring"
                End If
                Validation = False
            End If
        End If

        If NumericUpDownFinPrintemps.Value <> 0 Then
            If TextBoxTFPrintempsEnr.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer une valeur de température pour la saison: Fin Printemps"
                Else
                    messageAlerte = "Warning: Enter a temperature value for the season: Late Spring"
                End If
                Validation = False
            End If
        End If

        If NumericUpDownEte.Value <> 0 Then
            If TextBoxTEteEnr.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer une valeur de température pour la saison: Été"
                Else
                    messageAlerte = "Warning: Enter a temperature value for the season: Summer"
                End If
                Validation = False
            End If
        End If

        ' These checks apply only when saving to the database is requested. Name and coordinates
        ' stop at the first failure, in that order.
        If CheckBoxSauvegardeBaseDonnee.Checked Then
            If TextBoxNomSauvegarde.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention: Entrer un nom pour la base de donnée"
                Else
                    messageAlerte = "Warning: Enter a name for the database"
                End If
                Validation = False
                Exit Sub
            End If

            If TextBoxLatSauvegarde.Text = "" Or TextBoxLonSauvegarde.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention : Indiquer la latitude et la longitude de référence."
                Else
                    messageAlerte = "Warning: Indicate the latitude and longitude of reference."
                End If
                Validation = False
                Exit Sub
            End If

            ' The elevation check comes last, so it sets the message without needing to exit
            ' early.
            If TextBoxElevSauvegarde.Text = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    messageAlerte = "Attention : Indiquer l'altitude de référence"
                Else
                    messageAlerte = "Warning: Indicate the reference altitude."
                End If
                Validation = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles FormClosing. For an existing project whose climate was not modified, the close is
    ''' cancelled and the form is only hidden. The temporary message is shown, the home indicator
    ''' turns yellow, and StructureTemperature.Valide is reset to 0.
    ''' </summary>
    Private Sub FClimat_Closed(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        If CalculSetup.StructureHome.NouveauProjet = False Then
            If ModificationClimat = False Then
                eventArgs.Cancel = True
                FMessageTemporaire.Show()
                FHome.PictureBoxFeuxClimat.Image = My.Resources.FeuJaune
                CalculSetup.StructureTemperature.Valide = 0
                Me.Hide()
            End If
        End If
        ' Mono validates every bound box on closing, and one left empty vetoes the close: the
        ' editor's close goes through, so that the next FClimat reads the saved rows.
        If ModificationClimat Then eventArgs.Cancel = False
    End Sub

    ''' <summary>
    ''' Builds the season arrays from the Tab2 controls and stores them in
    ''' CalculSetup.StructureTemperature. It then derives the frost figures and clamps copies of
    ''' them into FGel's controls. Every season with a nonzero duration is expected to have a
    ''' numeric converted value, because CDbl is applied to it without a check.
    ''' </summary>
    Private Sub EnregistrertemperatureDonnee()
        'Saison
        Dim NumSaison As Integer = 0
        If DureeAutomneNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If DureeHiversNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If DureeDebutPrintempsNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If DureeFinPrintempsNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If DureeEteNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If

        ' First pass counts the active seasons. The arrays are declared with that upper bound, so
        ' slot 0 is never filled. Example: autumn and winter active gives NumSaison 2, arrays of
        ' length 3, autumn in slot 1 and winter in slot 2.
        Dim TemperatureEntree(NumSaison) As Double, NomsaisonEntree(NumSaison) As String, DureeSaisonEntree(NumSaison) As Double
        Dim TAirEntree(NumSaison) As Double

        'Remplissage des données

        NumSaison = 0
        ' Second pass fills the slots in a fixed order: Automne, Hiver, Début Printemps, Fin
        ' Printemps, Été. Inactive seasons are skipped without leaving a gap.
        If DureeAutomneNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTAutomneEnrTab2.Text)
            NomsaisonEntree(NumSaison) = "Automne"
            DureeSaisonEntree(NumSaison) = CDbl(DureeAutomneNumericUpDown.Value)

            ' TypeTemperature is set only when the air option is chosen. Otherwise this method
            ' leaves it unchanged, and TAirEntree keeps zeros.
            If RadioButtonAirTab2.Checked Then
                CalculSetup.StructureTemperature.TypeTemperature = 1 'Température dans l'air
                TAirEntree(NumSaison) = CDbl(TextBoxTAutomneAirTab2.Text)
            End If


        End If
        If DureeHiversNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTHiversEnrTab2.Text)
            NomsaisonEntree(NumSaison) = "Hiver"
            DureeSaisonEntree(NumSaison) = CDbl(DureeHiversNumericUpDown.Value)

            If RadioButtonAirTab2.Checked Then
                CalculSetup.StructureTemperature.TypeTemperature = 1 'Température dans l'air
                TAirEntree(NumSaison) = CDbl(TextBoxTHiversAirTab2.Text)
            End If
        End If
        If DureeDebutPrintempsNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTPrintemps1EnrTab2.Text)
            NomsaisonEntree(NumSaison) = "Début Printemps"
            DureeSaisonEntree(NumSaison) = CDbl(DureeDebutPrintempsNumericUpDown.Value)

            If RadioButtonAirTab2.Checked Then
                CalculSetup.StructureTemperature.TypeTemperature = 1 'Température dans l'air
                TAirEntree(NumSaison) = CDbl(TextBoxTPrintemps1AirTab2.Text)
            End If
        End If

        If DureeFinPrintempsNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTPrintemps2EnrTab2.Text)
            NomsaisonEntree(NumSaison) = "Fin Printemps"
            DureeSaisonEntree(NumSaison) = CDbl(DureeFinPrintempsNumericUpDown.Value)

            If RadioButtonAirTab2.Checked Then
                CalculSetup.StructureTemperature.TypeTemperature = 1 'Température dans l'air
                TAirEntree(NumSaison) = CDbl(TextBoxTPrintemps2AirTab2.Text)
            End If
        End If

        If DureeEteNumericUpDown.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTEteEnrTab2.Text)
            NomsaisonEntree(NumSaison) = "Été"
            DureeSaisonEntree(NumSaison) = CDbl(DureeEteNumericUpDown.Value)

            If RadioButtonAirTab2.Checked Then
                CalculSetup.StructureTemperature.TypeTemperature = 1 'Température dans l'air
                TAirEntree(NumSaison) = CDbl(TextBoxTEteAirTab2.Text)
            End If
        End If

        ' NSaison equals the highest filled index, so consumers iterate from 1 to NSaison.
        CalculSetup.StructureTemperature.NSaison = NumSaison
        CalculSetup.StructureTemperature.Temperature = TemperatureEntree
        CalculSetup.StructureTemperature.TemperatureAir = TAirEntree
        CalculSetup.StructureTemperature.NomSaison = NomsaisonEntree
        CalculSetup.StructureTemperature.DureeSaison = DureeSaisonEntree

        'Indice de gel et température moyenne dans la feuille banque de données
        If LabelTMoyenne.Visible = True Then
            ' A hidden label means no mean was computed, so 0 is stored instead of the placeholder
            ' text.
            CalculSetup.StructureGel.TmoyenneAnnuelle = CDbl(LabelTMoyenne.Text)
        Else
            CalculSetup.StructureGel.TmoyenneAnnuelle = 0
        End If
        If LabelIndicedeGelCalcul.Visible = True Then
            CalculSetup.StructureGel.IndiceDeGel = CDbl(LabelIndicedeGelCalcul.Text)
        Else
            CalculSetup.StructureGel.IndiceDeGel = 0
        End If
        ' The standard deviation comes from the Tab2 save control. A value of 0 and any other
        ' value are both stored as the control's value.
        If NumericUpDownEcartTypeIGSauvegardeTab2.Value = 0 Then
            CalculSetup.StructureGel.EcartType = 0
        Else
            CalculSetup.StructureGel.EcartType = CDbl(NumericUpDownEcartTypeIGSauvegardeTab2.Value)
        End If

        'Recopier les modifications des indices de gel dans FGel
        Dim GroupBoxDonneeBase As GroupBox = FGel.Controls.Item("GroupBoxDonneeBase")
        ' Controls are located by name inside FGel. The Item lookup returns Nothing when no child
        ' has that name, so these names must match FGel's designer.
        Dim NumericUpDownTma As NumericUpDownNoArrow = GroupBoxDonneeBase.Controls.Item("NumericUpDownTma")

        ' The mean is copied only when it lies strictly between −30 and 30, and otherwise 0 is
        ' shown. Example: 31.2 becomes 0 in FGel, while StructureGel keeps 31.2.
        If -30 < CalculSetup.StructureGel.TmoyenneAnnuelle And CalculSetup.StructureGel.TmoyenneAnnuelle < 30 Then
            NumericUpDownTma.Value = CalculSetup.StructureGel.TmoyenneAnnuelle
        Else
            NumericUpDownTma.Value = 0
        End If

        Dim AncrageTabMethodeCalculGel As TabControl = GroupBoxDonneeBase.Controls.Item("TabMethodeCalculGel")
        Dim NumericUpDownIGnMethode1 As NumericUpDownNoArrow = AncrageTabMethodeCalculGel.Controls.Item("TabMethode1").Controls.Item("NumericUpDownIGnMethode1")
        ' This local shares its name with this form's own control and hides it for the rest of the
        ' method. Here it refers to FGel's control.
        Dim NumericUpDownEcartTypeIG As NumericUpDownNoArrow = AncrageTabMethodeCalculGel.Controls.Item("TabMethode1").Controls.Item("NumericUpDownEcartTypeIG")

        ' A frost index outside 1 to 5000 is shown as 1000. A hidden label stores 0 above, so FGel
        ' then shows 1000 while StructureGel holds 0.
        If 1 <= CalculSetup.StructureGel.IndiceDeGel And CalculSetup.StructureGel.IndiceDeGel <= 5000 Then
            NumericUpDownIGnMethode1.Value = CalculSetup.StructureGel.IndiceDeGel
        Else
            NumericUpDownIGnMethode1.Value = 1000
        End If
        If 0 <= CalculSetup.StructureGel.EcartType And CalculSetup.StructureGel.EcartType <= 1000 Then
            NumericUpDownEcartTypeIG.Value = CalculSetup.StructureGel.EcartType
        Else
            NumericUpDownEcartTypeIG.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Adds a new climate row and a new location row to the dataset. After each addition it writes
    ''' the dataset through TableAdapterManager and reloads that table. Any exception in either step
    ''' ends up in the single message box below.
    ''' </summary>
    Private Sub SauvegarderDansLaBaseDonnee()

        Dim NewRow As DataRow
        Dim index As Integer

        ' The row is created before the Try block, but it is added to the table only inside it.
        NewRow = Donnee_logicielDataSet.ConditionClimatique.NewRow

        ' Opening and closing the connection first makes an unreachable database fail here, before
        ' any row is added.
        Try
            'Modifer base des données
            Me.ConditionClimatiqueTableAdapter.Connection.Open()
            Me.ConditionClimatiqueTableAdapter.Connection.Close()

            NewRow(0) = TextBoxNomSauvegarde.Text
            Donnee_logicielDataSet.ConditionClimatique.Rows.Add(NewRow)
            ' The row just added is the last one, so Count − 1 addresses it for the following
            ' writes.
            index = Donnee_logicielDataSet.ConditionClimatique.Count
            ' Even columns 2 to 10 hold the five season durations. Odd columns 1 to 9 hold the
            ' matching temperatures, column 12 the standard deviation, and columns 13 and 14
            ' latitude and longitude.
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(2) = NumericUpDownAutomne.Value
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(4) = NumericUpDownHivers.Value
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(6) = NumericUpDownDebutPrintemps.Value
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(8) = NumericUpDownFinPrintemps.Value
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(10) = NumericUpDownEte.Value
            ' With air temperatures selected, the raw air values are saved. Otherwise the
            ' converted values are saved, column 11 is set to True, and the standard deviation is
            ' set to 0. A blank box leaves its column unset.
            If RadioButtonAir.Checked = True Then
                If TextBoxTAutomne.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(1) = TextBoxTAutomne.Text
                End If
                If TextBoxTHivers.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(3) = TextBoxTHivers.Text
                End If
                If TextBoxTDPrintemps.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(5) = TextBoxTDPrintemps.Text
                End If
                If TextBoxTFPrintemps.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(7) = TextBoxTFPrintemps.Text
                End If
                If TextBoxTEte.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(9) = TextBoxTEte.Text
                End If
                Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(12) = NumericUpDownEcartTypeIG.Value

            Else
                If TextBoxTAutomneEnr.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(1) = TextBoxTAutomneEnr.Text
                End If
                If TextBoxTHiversEnr.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(3) = TextBoxTHiversEnr.Text
                End If
                If TextBoxTDPrintempsEnr.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(5) = TextBoxTDPrintempsEnr.Text
                End If
                If TextBoxTFPrintempsEnr.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(7) = TextBoxTFPrintempsEnr.Text
                End If
                If TextBoxTEteEnr.Text <> "" Then
                    Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(9) = TextBoxTEteEnr.Text
                End If
                Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(11) = True
                Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(12) = 0
            End If

            ' Val reads the leading numeric part of the text and yields 0 when there is none. For
            ' example, "46.8N" is stored as 46.8.
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(13) = Val(TextBoxLatSauvegarde.Text)
            Donnee_logicielDataSet.ConditionClimatique.Rows(index - 1).Item(14) = Val(TextBoxLonSauvegarde.Text)
            ' UpdateAll sends the new row to the database, and Fill then reloads the table from
            ' it.
            Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
            Me.ConditionClimatiqueTableAdapter.Fill(Me.Donnee_logicielDataSet.ConditionClimatique)

            'Modifier base des données de la ville
            NewRow = Donnee_logicielDataSet.ConditionClimatique1.NewRow
            ' Same probe for the second table, which holds one row per location name with its
            ' coordinates.
            Me.ConditionClimatique1TableAdapter1.Connection.Open()
            Me.ConditionClimatique1TableAdapter1.Connection.Close()

            NewRow(0) = TextBoxNomSauvegarde.Text
            ' Columns 1 to 3 hold latitude, longitude and elevation, each parsed with Val like the
            ' values above.
            NewRow(1) = Val(TextBoxLatSauvegarde.Text)
            NewRow(2) = Val(TextBoxLonSauvegarde.Text)
            NewRow(3) = Val(TextBoxElevSauvegarde.Text)

            Donnee_logicielDataSet.ConditionClimatique1.Rows.Add(NewRow)
            Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
            Me.ConditionClimatique1TableAdapter1.Fill(Me.Donnee_logicielDataSet.ConditionClimatique1)
        Catch ex As Exception
            ' One message covers every failure. If the second update fails, the first table's row
            ' has already been written.
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que le nom de la ville n'existe pas déja. Vérifier également que vous avez les autorisations pour modifier la base de données ", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
            Else
                MsgBox("A problem occurred during the data saving. Check that the name of the city does not already exist. Also check that you have the permissions to modify the database ", MsgBoxStyle.Critical, "Error during saving")
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Counterpart of EnregistrertemperatureDonnee for the first tab's controls. It uses the same
    ''' counting pass and the same 1-based, fixed-order fill. Air temperatures are optional here,
    ''' and TypeTemperature is not touched.
    ''' </summary>
    Private Sub Enregistrertemperature()
        'Saison
        Dim NumSaison As Integer = 0
        If NumericUpDownAutomne.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If NumericUpDownHivers.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If NumericUpDownDebutPrintemps.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If NumericUpDownFinPrintemps.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If
        If NumericUpDownEte.Value <> 0 Then
            NumSaison = NumSaison + 1
        End If

        ' As in the Tab2 version, the arrays have NumSaison + 1 slots, and slot 0 stays unused.
        Dim TemperatureEntree(NumSaison) As Double, NomsaisonEntree(NumSaison) As String, DureeSaisonEntree(NumSaison) As Double
        Dim TAirEntree(NumSaison) As Double

        'Remplissage des données

        NumSaison = 0
        If NumericUpDownAutomne.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTAutomneEnr.Text)
            ' A blank air temperature leaves that slot at 0, while the converted temperature is
            ' still required.
            If TextBoxTAutomne.Text <> "" Then
                TAirEntree(NumSaison) = CDbl(TextBoxTAutomne.Text)
            End If
            NomsaisonEntree(NumSaison) = "Automne"
            DureeSaisonEntree(NumSaison) = CDbl(NumericUpDownAutomne.Value)
        End If
        If NumericUpDownHivers.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTHiversEnr.Text)
            If TextBoxTHivers.Text <> "" Then
                TAirEntree(NumSaison) = CDbl(TextBoxTHivers.Text)
            End If
            NomsaisonEntree(NumSaison) = "Hiver"
            DureeSaisonEntree(NumSaison) = CDbl(NumericUpDownHivers.Value)
        End If
        If NumericUpDownDebutPrintemps.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTDPrintempsEnr.Text)
            If TextBoxTDPrintemps.Text <> "" Then
                TAirEntree(NumSaison) = CDbl(TextBoxTDPrintemps.Text)
            End If
            NomsaisonEntree(NumSaison) = "Début Printemps"
            DureeSaisonEntree(NumSaison) = CDbl(NumericUpDownDebutPrintemps.Value)
        End If
        If NumericUpDownFinPrintemps.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTFPrintempsEnr.Text)
            If TextBoxTFPrintemps.Text <> "" Then
                TAirEntree(NumSaison) = CDbl(TextBoxTFPrintemps.Text)
            End If
            NomsaisonEntree(NumSaison) = "Fin Printemps"
            DureeSaisonEntree(NumSaison) = CDbl(NumericUpDownFinPrintemps.Value)
        End If
        If NumericUpDownEte.Value <> 0 Then
            NumSaison = NumSaison + 1
            TemperatureEntree(NumSaison) = CDbl(TextBoxTEteEnr.Text)
            If TextBoxTEte.Text <> "" Then
                TAirEntree(NumSaison) = CDbl(TextBoxTEte.Text)
            End If
            NomsaisonEntree(NumSaison) = "Été"
            DureeSaisonEntree(NumSaison) = CDbl(NumericUpDownEte.Value)
        End If

        ' NSaison and the arrays must be assigned together, because consumers index the arrays
        ' from 1 to NSaison.
        CalculSetup.StructureTemperature.NSaison = NumSaison
        CalculSetup.StructureTemperature.Temperature = TemperatureEntree
        CalculSetup.StructureTemperature.TemperatureAir = TAirEntree
        CalculSetup.StructureTemperature.NomSaison = NomsaisonEntree
        CalculSetup.StructureTemperature.DureeSaison = DureeSaisonEntree

        'Indice de gel et température moyenne dans la feuille banque de données
        If LabelTMoyenne.Visible = True Then
            CalculSetup.StructureGel.TmoyenneAnnuelle = CDbl(LabelTMoyenne.Text)
        Else
            CalculSetup.StructureGel.TmoyenneAnnuelle = 0
        End If
        If LabelIndicedeGelCalcul.Visible = True Then
            CalculSetup.StructureGel.IndiceDeGel = CDbl(LabelIndicedeGelCalcul.Text)
        Else
            ' The default here is 1, not the 0 used by the Tab2 version. It falls inside the 1 to
            ' 5000 range below, so FGel shows 1 rather than 1000.
            CalculSetup.StructureGel.IndiceDeGel = 1
        End If
        ' The standard deviation is taken only when its control is visible. The database tab hides
        ' that control, and then 0 is stored.
        If NumericUpDownEcartTypeIG.Visible = True Then
            CalculSetup.StructureGel.EcartType = CDbl(NumericUpDownEcartTypeIG.Value)
        Else
            CalculSetup.StructureGel.EcartType = 0
        End If

        'Recopier les modifications des indices de gel dans FGel
        Dim GroupBoxDonneeBase As GroupBox = FGel.Controls.Item("GroupBoxDonneeBase")
        Dim NumericUpDownTma As NumericUpDownNoArrow = GroupBoxDonneeBase.Controls.Item("NumericUpDownTma")

        If -30 < CalculSetup.StructureGel.TmoyenneAnnuelle And CalculSetup.StructureGel.TmoyenneAnnuelle < 30 Then
            NumericUpDownTma.Value = CalculSetup.StructureGel.TmoyenneAnnuelle
        Else
            NumericUpDownTma.Value = 0
        End If

        Dim AncrageTabMethodeCalculGel As TabControl = GroupBoxDonneeBase.Controls.Item("TabMethodeCalculGel")
        Dim NumericUpDownIGnMethode1 As NumericUpDownNoArrow = AncrageTabMethodeCalculGel.Controls.Item("TabMethode1").Controls.Item("NumericUpDownIGnMethode1")
        ' Renamed locally because this form's NumericUpDownEcartTypeIG is read a few lines above.
        ' This one refers to FGel's control.
        Dim NumericUpDownEcartTypeIGGel As NumericUpDownNoArrow = AncrageTabMethodeCalculGel.Controls.Item("TabMethode1").Controls.Item("NumericUpDownEcartTypeIG")

        ' Same clamping as in the Tab2 version: a frost index outside 1 to 5000 becomes 1000, and
        ' a standard deviation outside 0 to 1000 becomes 0.
        If 1 <= CalculSetup.StructureGel.IndiceDeGel And CalculSetup.StructureGel.IndiceDeGel <= 5000 Then
            NumericUpDownIGnMethode1.Value = CalculSetup.StructureGel.IndiceDeGel
        Else
            NumericUpDownIGnMethode1.Value = 1000
        End If
        If 0 <= CalculSetup.StructureGel.EcartType And CalculSetup.StructureGel.EcartType <= 1000 Then
            NumericUpDownEcartTypeIGGel.Value = CalculSetup.StructureGel.EcartType
        Else
            NumericUpDownEcartTypeIGGel.Value = 0
        End If

    End Sub
End Class
