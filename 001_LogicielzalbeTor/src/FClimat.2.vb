' Drives a climate-conditions form with two tabs. On tab 2 the user picks a stored
' ConditionClimatique record by its key, and the controls are rebound to that record each time. On
' tab 1 the user types season durations and temperatures: duration changes recompute the day
' total, turn the temperature boxes on or off and refresh the chart, while temperature edits are
' range-checked and trigger the average calculation. Both tabs share the typed DataSet filled at
' load, and the same set of warning labels. Load must run first, because it fills the tables that
' the combo box and every binding read from.
Option Compare Text
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports System.Data.SqlClient
'Espace de noms global

Partial Public Class FClimat
    Inherits System.Windows.Forms.Form

    'Chargement: Formulaire Climat
    Private Sub FClimat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Remplissage de la table temporaire
        Me.ConditionClimatique1TableAdapter1.Fill(Me.Donnee_logicielDataSet.ConditionClimatique1)

        'Remplissage map
        load_map()

        'Remplissage de la table condition climatique 
        Me.ConditionClimatiqueTableAdapter.Fill(Me.Donnee_logicielDataSet.ConditionClimatique)

        'Chargement de la tab1
        TabControlTemperature.SelectTab(1)
        ' Centre la form
        Me.CenterToScreen()
        ' Remet la form au premier plan
        Me.TopMost = True
        ' Setting TopMost to True and then back to False brings the window to the front once,
        ' without keeping it above other windows afterwards.
        Me.TopMost = False

        'binding cle combobox
        CleComboBox.DataSource = Donnee_logicielDataSet.ConditionClimatique
        ' Because the combo box and the bindings added later use the same ConditionClimatique
        ' table, an index of -1 leaves no record chosen. The tab-2 fields therefore stay blank
        ' until the user picks a key.
        CleComboBox.DisplayMember = "Cle"
        CleComboBox.SelectedIndex = -1

        ' Both tab-2 radio buttons start unchecked, so neither temperature column looks active
        ' before a record is chosen.
        RadioButtonRevetementTab2.Checked = False
        RadioButtonAirTab2.Checked = False

        ' The bindings are removed first, so the resets below only change the controls and do not
        ' show the current row's values in them.
        TextBoxTAutomneAirTab2.DataBindings.Clear()
        TextBoxTHiversAirTab2.DataBindings.Clear()
        TextBoxTPrintemps1AirTab2.DataBindings.Clear()
        TextBoxTPrintemps2AirTab2.DataBindings.Clear()
        TextBoxTEteAirTab2.DataBindings.Clear()
        TextBoxTAutomneEnrTab2.DataBindings.Clear()
        TextBoxTHiversEnrTab2.DataBindings.Clear()
        TextBoxTPrintemps1EnrTab2.DataBindings.Clear()
        TextBoxTPrintemps2EnrTab2.DataBindings.Clear()
        TextBoxTEteEnrTab2.DataBindings.Clear()
        DureeAutomneNumericUpDown.DataBindings.Clear()
        DureeHiversNumericUpDown.DataBindings.Clear()
        DureeDebutPrintempsNumericUpDown.DataBindings.Clear()
        DureeFinPrintempsNumericUpDown.DataBindings.Clear()
        DureeEteNumericUpDown.DataBindings.Clear()
        NumericUpDownEcartTypeIGSauvegardeTab2.DataBindings.Clear()
        TextBoxLat.DataBindings.Clear()
        TextBoxLon.DataBindings.Clear()

        TextBoxLat.Text = ""
        TextBoxLon.Text = ""
        TextBoxTAutomneAirTab2.Text = ""
        TextBoxTHiversAirTab2.Text = ""
        TextBoxTPrintemps1AirTab2.Text = ""
        TextBoxTPrintemps2AirTab2.Text = ""
        TextBoxTEteAirTab2.Text = ""
        TextBoxTAutomneEnrTab2.Text = ""
        TextBoxTHiversEnrTab2.Text = ""
        TextBoxTPrintemps1EnrTab2.Text = ""
        TextBoxTPrintemps2EnrTab2.Text = ""
        TextBoxTEteEnrTab2.Text = ""
        ' Setting Value to 0 assumes each control's Minimum is at most 0. A Value outside
        ' Minimum..Maximum throws ArgumentOutOfRangeException.
        DureeAutomneNumericUpDown.Value = 0
        DureeDebutPrintempsNumericUpDown.Value = 0
        DureeEteNumericUpDown.Value = 0
        DureeFinPrintempsNumericUpDown.Value = 0
        DureeHiversNumericUpDown.Value = 0
        NumericUpDownEcartTypeIGSauvegardeTab2.Value = 0
        CleComboBox.Text = ""

        ' Runs after every control has been reset, so these calls start from blank fields and
        ' unbound controls.
        language()
        refresh_dataclima()

        ' Cleared only after every step above has run, so the flag stays set for the whole load
        ' sequence.
        loadClima = False
    End Sub

    'Changement de cle sur le combobox
    Private Sub CleComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CleComboBox.SelectedIndexChanged


        'remove binding tab 2
        RadioButtonRevetementTab2.DataBindings.Clear()
        ' A control property can hold only one binding. Adding a second binding to the same
        ' property throws ArgumentException, so each key change must clear the old bindings before
        ' the Add calls below.
        DureeAutomneNumericUpDown.DataBindings.Clear()
        DureeHiversNumericUpDown.DataBindings.Clear()
        DureeDebutPrintempsNumericUpDown.DataBindings.Clear()
        DureeFinPrintempsNumericUpDown.DataBindings.Clear()
        DureeEteNumericUpDown.DataBindings.Clear()
        NumericUpDownEcartTypeIGSauvegardeTab2.DataBindings.Clear()
        TextBoxLat.DataBindings.Clear()
        TextBoxLon.DataBindings.Clear()

        TextBoxTAutomneAirTab2.DataBindings.Clear()
        TextBoxTHiversAirTab2.DataBindings.Clear()
        TextBoxTPrintemps1AirTab2.DataBindings.Clear()
        TextBoxTPrintemps2AirTab2.DataBindings.Clear()
        TextBoxTEteAirTab2.DataBindings.Clear()
        TextBoxTAutomneEnrTab2.DataBindings.Clear()
        TextBoxTHiversEnrTab2.DataBindings.Clear()
        TextBoxTPrintemps1EnrTab2.DataBindings.Clear()
        TextBoxTPrintemps2EnrTab2.DataBindings.Clear()
        TextBoxTEteEnrTab2.DataBindings.Clear()

        TextBoxTAutomneAirTab2.Text = ""
        TextBoxTHiversAirTab2.Text = ""
        TextBoxTPrintemps1AirTab2.Text = ""
        TextBoxTPrintemps2AirTab2.Text = ""
        TextBoxTEteAirTab2.Text = ""
        TextBoxTAutomneEnrTab2.Text = ""
        TextBoxTHiversEnrTab2.Text = ""
        TextBoxTPrintemps1EnrTab2.Text = ""
        TextBoxTPrintemps2EnrTab2.Text = ""
        TextBoxTEteEnrTab2.Text = ""
        TextBoxLat.Text = ""
        TextBoxLon.Text = ""
        DureeAutomneNumericUpDown.Value = 0
        DureeHiversNumericUpDown.Value = 0
        DureeDebutPrintempsNumericUpDown.Value = 0
        DureeFinPrintempsNumericUpDown.Value = 0
        DureeEteNumericUpDown.Value = 0
        NumericUpDownEcartTypeIGSauvegardeTab2.Value = 0

        'binds tab 2
        RadioButtonRevetementTab2.DataBindings.Add(New Binding("Checked", Donnee_logicielDataSet.ConditionClimatique, "DonneeEnrobé", True))
        ' CleComboBox and these bindings share the same ConditionClimatique table, so they share
        ' one position. Choosing a key moves every bound control to that record.
        DureeAutomneNumericUpDown.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "DureeAutomne", True))
        ' Each duration control is bound with formatting enabled. Its Value therefore follows the
        ' numeric column of the record that the combo box has selected.
        DureeHiversNumericUpDown.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "DureeHiver", True))
        DureeDebutPrintempsNumericUpDown.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "DureeDebutPrintemps", True))
        DureeFinPrintempsNumericUpDown.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "DureeFinPrintemps", True))
        DureeEteNumericUpDown.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "DureeEte", True))
        NumericUpDownEcartTypeIGSauvegardeTab2.DataBindings.Add(New Binding("Value", Donnee_logicielDataSet.ConditionClimatique, "EcartTypeIG", True))


        ' Math.Round on a Decimal uses banker's rounding, so 91.6 becomes 92, 2.5 becomes 2 and
        ' 3.5 becomes 4. The shown durations and the deviation become whole numbers.
        DureeAutomneNumericUpDown.Value = Math.Round(DureeAutomneNumericUpDown.Value, 0)
        DureeHiversNumericUpDown.Value = Math.Round(DureeHiversNumericUpDown.Value, 0)
        DureeDebutPrintempsNumericUpDown.Value = Math.Round(DureeDebutPrintempsNumericUpDown.Value, 0)
        DureeFinPrintempsNumericUpDown.Value = Math.Round(DureeFinPrintempsNumericUpDown.Value, 0)
        DureeEteNumericUpDown.Value = Math.Round(DureeEteNumericUpDown.Value, 0)
        NumericUpDownEcartTypeIGSauvegardeTab2.Value = Math.Round(NumericUpDownEcartTypeIGSauvegardeTab2.Value, 0)


        ' Called directly rather than waiting for a click. The radio button was just bound to
        ' DonneeEnrobé, so this picks which tab-2 column of temperature boxes receives the
        ' selected record's five temperatures.
        RadioButtonRevetementTab2_CheckedChanged()
        ' Latitude and longitude are bound last, after the temperature boxes have been rebound by
        ' the call above.
        TextBoxLat.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "Lat", True))
        TextBoxLon.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "Long", True))
    End Sub

    'Changement du button revetement/air
    Private Sub RadioButtonRevetementTab2_CheckedChanged() Handles RadioButtonRevetementTab2.CheckedChanged

        ' Both columns are cleared on every call. This keeps at most one column bound to the five
        ' temperature fields and avoids a duplicate binding on the column being rebound.
        TextBoxTAutomneAirTab2.DataBindings.Clear()
        TextBoxTHiversAirTab2.DataBindings.Clear()
        TextBoxTPrintemps1AirTab2.DataBindings.Clear()
        TextBoxTPrintemps2AirTab2.DataBindings.Clear()
        TextBoxTEteAirTab2.DataBindings.Clear()
        TextBoxTAutomneEnrTab2.DataBindings.Clear()
        TextBoxTHiversEnrTab2.DataBindings.Clear()
        TextBoxTPrintemps1EnrTab2.DataBindings.Clear()
        TextBoxTPrintemps2EnrTab2.DataBindings.Clear()
        TextBoxTEteEnrTab2.DataBindings.Clear()

        TextBoxTAutomneAirTab2.Text = ""
        TextBoxTHiversAirTab2.Text = ""
        TextBoxTPrintemps1AirTab2.Text = ""
        TextBoxTPrintemps2AirTab2.Text = ""
        TextBoxTEteAirTab2.Text = ""
        TextBoxTAutomneEnrTab2.Text = ""
        TextBoxTHiversEnrTab2.Text = ""
        TextBoxTPrintemps1EnrTab2.Text = ""
        TextBoxTPrintemps2EnrTab2.Text = ""
        TextBoxTEteEnrTab2.Text = ""

        ' If the revêtement button is off, the air button is forced on. This way one of the two
        ' binding blocks below runs, even when both buttons start unchecked.
        If Not RadioButtonRevetementTab2.Checked Then
            RadioButtonAirTab2.Checked = True
        End If

        ' Both blocks bind the same five Temperature columns. Only the column of boxes that
        ' displays them changes, depending on whether the record is flagged as revêtement data.
        If RadioButtonRevetementTab2.Checked = True Then
            TextBoxTAutomneEnrTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureAutomne", True))
            TextBoxTHiversEnrTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureHiver", True))
            TextBoxTPrintemps1EnrTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureDebutPrintemps", True))
            TextBoxTPrintemps2EnrTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureFinPrintemps", True))
            TextBoxTEteEnrTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureEte", True))
        End If
        If RadioButtonAirTab2.Checked = True Then
            TextBoxTAutomneAirTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureAutomne", True))
            TextBoxTHiversAirTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureHiver", True))
            TextBoxTPrintemps1AirTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureDebutPrintemps", True))
            TextBoxTPrintemps2AirTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureFinPrintemps", True))
            TextBoxTEteAirTab2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSet.ConditionClimatique, "TemperatureEte", True))
        End If
    End Sub

    ''' <summary>
    ''' Adds the five tab-2 durations as a Decimal; for example 92+31+60+30+152 gives 365. The
    ''' Double result is then written to TextBoxtotalTab2.
    ''' </summary>
    Private Sub VerifierTotalTab2()
        Dim Totaldecimal As Decimal
        Dim Total As Double
        Totaldecimal = DureeAutomneNumericUpDown.Value + DureeDebutPrintempsNumericUpDown.Value + DureeFinPrintempsNumericUpDown.Value + DureeHiversNumericUpDown.Value + DureeEteNumericUpDown.Value
        Total = Convert.ToDouble(Totaldecimal)
        ' A Double is assigned to a string property, so the number is converted to text in the
        ' current culture's format.
        TextBoxtotalTab2.Text = Total
    End Sub

    'Changement values numericupdown automne, hivers, printemps, ete
    Private Sub NumericUpDownAutomne_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownAutomne.ValueChanged
        ' Every duration handler runs the same chain: total check, average, enabling of the
        ' temperature boxes, then chart refresh.
        VerifierTotal()
        CalculerTemperatureMoyenne()
        ActiverCaseTemperature()
        update_ChartTemp()
    End Sub
    Private Sub NumericUpDownHivers_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownHivers.ValueChanged
        ' Only the winter duration, and the winter air temperature further down, also recompute
        ' the frost index.
        VerifierTotal()
        ActiverCaseTemperature()
        CalculerTemperatureMoyenne()
        CalculerIndicedeGel()
        update_ChartTemp()
    End Sub
    Private Sub NumericUpDownDebutPrintemps_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownDebutPrintemps.ValueChanged
        ' VerifierTotal already recomputes the average when the total is at most 365, so in that
        ' case the average is calculated twice per change.
        VerifierTotal()
        CalculerTemperatureMoyenne()
        ActiverCaseTemperature()
        update_ChartTemp()
    End Sub
    Private Sub NumericUpDownFinPrintemps_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownFinPrintemps.ValueChanged
        VerifierTotal()
        CalculerTemperatureMoyenne()
        ActiverCaseTemperature()
        update_ChartTemp()
    End Sub
    Private Sub NumericUpDownEte_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDownEte.ValueChanged
        VerifierTotal()
        CalculerTemperatureMoyenne()
        ActiverCaseTemperature()
        update_ChartTemp()
    End Sub

    'Verifier le total des nombre de jours, affichage d'un message si supérieur à 365
    Private Sub VerifierTotal()
        ' For example, 90+93+30+61+92 = 366 exceeds 365, so the warning is shown and this method
        ' skips the average. A total of exactly 365 is accepted.
        Dim Totaldecimal As Decimal
        Dim Total As Double
        Totaldecimal = NumericUpDownAutomne.Value + NumericUpDownEte.Value + NumericUpDownHivers.Value + NumericUpDownDebutPrintemps.Value + NumericUpDownFinPrintemps.Value
        Total = Convert.ToDouble(Totaldecimal)
        TextBoxTotal.Text = Total
        If Total > 365 Then
            TextWarningTotal.Visible = True
        Else
            TextWarningTotal.Visible = False
            ' The average is only recomputed here when the day total is valid.
            CalculerTemperatureMoyenne()
        End If
    End Sub

    'Activer/désactiver les températures possibles pour les périodes
    'Changement du button revetement/air
    Private Sub RadioButtonRevetement_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonRevetement.CheckedChanged
        ' Switching mode re-applies the enable rules to both columns of tab-1 temperature boxes.
        ActiverCaseTemperature()
    End Sub
    Private Sub RadioButtonAir_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonAir.CheckedChanged
        ' Switching to air blanks the revêtement boxes, because ActiverCaseTemperature only
        ' disables them in air mode and does not clear their text.
        ActiverCaseTemperature()
        TextBoxTAutomneEnr.Text = ""
        TextBoxTHiversEnr.Text = ""
        TextBoxTDPrintempsEnr.Text = ""
        TextBoxTFPrintempsEnr.Text = ""
        TextBoxTEteEnr.Text = ""
    End Sub
    'Activer/désactiver la case Revetement/Air température
    Private Sub ActiverCaseTemperature()
        ' In the chosen mode, a season's box is enabled only when its duration is above 0. A zero
        ' duration disables the box and blanks its text. If neither radio button is checked,
        ' nothing changes.
        If RadioButtonRevetement.Checked = True Then
            If NumericUpDownAutomne.Value > 0 Then
                TextBoxTAutomneEnr.Enabled = True
            Else
                TextBoxTAutomneEnr.Enabled = False
                TextBoxTAutomneEnr.Text = ""
            End If
            If NumericUpDownHivers.Value > 0 Then
                TextBoxTHiversEnr.Enabled = True
            Else
                TextBoxTHiversEnr.Enabled = False
                TextBoxTHiversEnr.Text = ""
            End If
            If NumericUpDownDebutPrintemps.Value > 0 Then
                TextBoxTDPrintempsEnr.Enabled = True
            Else
                TextBoxTDPrintempsEnr.Enabled = False
                TextBoxTDPrintempsEnr.Text = ""
            End If
            If NumericUpDownFinPrintemps.Value > 0 Then
                TextBoxTFPrintempsEnr.Enabled = True
            Else
                TextBoxTFPrintempsEnr.Enabled = False
                TextBoxTFPrintempsEnr.Text = ""
            End If
            If NumericUpDownEte.Value > 0 Then
                TextBoxTEteEnr.Enabled = True
            Else
                TextBoxTEteEnr.Enabled = False
                TextBoxTEteEnr.Text = ""
            End If
            ' Blanking the air boxes raises their TextChanged handlers. Each of those re-runs
            ' VerifierTemperature and ConvertirTemperature on the now-empty value.
            TextBoxTAutomne.Text = ""
            TextBoxTHivers.Text = ""
            TextBoxTDPrintemps.Text = ""
            TextBoxTFPrintemps.Text = ""
            TextBoxTEte.Text = ""
            TextBoxTAutomne.Enabled = False
            TextBoxTHivers.Enabled = False
            TextBoxTDPrintemps.Enabled = False
            TextBoxTFPrintemps.Enabled = False
            TextBoxTEte.Enabled = False
            ' The note label is hidden in revêtement mode and is shown only in air mode.
            LabelNoteTab1.Visible = False
        ElseIf RadioButtonAir.Checked = True Then
            If NumericUpDownAutomne.Value > 0 Then
                TextBoxTAutomne.Enabled = True
            Else
                TextBoxTAutomne.Enabled = False
                TextBoxTAutomne.Text = ""
            End If
            If NumericUpDownHivers.Value > 0 Then
                TextBoxTHivers.Enabled = True
            Else
                TextBoxTHivers.Enabled = False
                TextBoxTHivers.Text = ""
            End If
            If NumericUpDownDebutPrintemps.Value > 0 Then
                TextBoxTDPrintemps.Enabled = True
            Else
                TextBoxTDPrintemps.Enabled = False
                TextBoxTDPrintemps.Text = ""
            End If
            If NumericUpDownFinPrintemps.Value > 0 Then
                TextBoxTFPrintemps.Enabled = True
            Else
                TextBoxTFPrintemps.Enabled = False
                TextBoxTFPrintemps.Text = ""
            End If
            If NumericUpDownEte.Value > 0 Then
                TextBoxTEte.Enabled = True
            Else
                TextBoxTEte.Enabled = False
                TextBoxTEte.Text = ""
            End If
            ' In air mode the revêtement boxes are disabled but keep their text. The air handler
            ' above is what clears them.
            TextBoxTAutomneEnr.Enabled = False
            TextBoxTHiversEnr.Enabled = False
            TextBoxTDPrintempsEnr.Enabled = False
            TextBoxTFPrintempsEnr.Enabled = False
            TextBoxTEteEnr.Enabled = False
            LabelNoteTab1.Visible = True
        End If
    End Sub

    'Verifier /convertir la température/vérifier la température
    Private Sub TextBoxTAutomne_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTAutomne.TextChanged
        ' Each air box is validated, then passed to ConvertirTemperature together with its
        ' matching revêtement box. The air handlers never call update_ChartTemp directly, but each
        ' revêtement handler does.
        VerifierTemperature(TextBoxTAutomne)
        ConvertirTemperature(TextBoxTAutomne, TextBoxTAutomneEnr)

    End Sub
    Private Sub TextBoxTAutomneEnr_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTAutomneEnr.TextChanged
        ' Edits to a revêtement box are validated and then refresh the chart.
        VerifierTemperature(TextBoxTAutomneEnr)
        update_ChartTemp()
    End Sub
    Private Sub TextBoxTHiversEnr_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTHiversEnr.TextChanged
        VerifierTemperature(TextBoxTHiversEnr)
        update_ChartTemp()
    End Sub
    Private Sub TextBoxTHivers_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTHivers.TextChanged
        VerifierTemperature(TextBoxTHivers)
        ConvertirTemperature(TextBoxTHivers, TextBoxTHiversEnr)
        ' The winter air box is the only temperature box that also triggers the frost index.
        CalculerIndicedeGel()
    End Sub
    Private Sub TextBoxTDPrintempsEnr_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTDPrintempsEnr.TextChanged
        VerifierTemperature(TextBoxTDPrintempsEnr)
        update_ChartTemp()
    End Sub
    Private Sub TextBoxTDPrintemps_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTDPrintemps.TextChanged
        VerifierTemperature(TextBoxTDPrintemps)
        ConvertirTemperature(TextBoxTDPrintemps, TextBoxTDPrintempsEnr)
    End Sub
    Private Sub TextBoxTFPrintempsEnr_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTFPrintempsEnr.TextChanged
        VerifierTemperature(TextBoxTFPrintempsEnr)
        update_ChartTemp()
    End Sub
    Private Sub TextBoxTFPrintemps_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTFPrintemps.TextChanged
        VerifierTemperature(TextBoxTFPrintemps)
        ConvertirTemperature(TextBoxTFPrintemps, TextBoxTFPrintempsEnr)
    End Sub
    Private Sub TextBoxTEteEnr_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTEteEnr.TextChanged
        VerifierTemperature(TextBoxTEteEnr)
        update_ChartTemp()
    End Sub
    Private Sub TextBoxTEte_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxTEte.TextChanged
        VerifierTemperature(TextBoxTEte)
        ConvertirTemperature(TextBoxTEte, TextBoxTEteEnr)
    End Sub

    'Verifier la température pour chaque périodes
    Private Sub VerifierTemperature(ByVal Averifier As TextBox)
        ' IsNumeric guards the implicit conversion of Text to Double, which follows the current
        ' culture. Values from -100 to 100 inclusive pass, while 100.5 turns the text red and
        ' shows TextWarningVerifier.
        Dim Tvap As Double = 0
        If IsNumeric(Averifier.Text) Then
            Tvap = Averifier.Text
            If Tvap > 100 Or Tvap < (-100) Then
                TextWarningVerifier.Visible = True
                Averifier.ForeColor = Color.Red
                CalculerTemperatureMoyenne()
            Else
                ' The warning labels are shared by all ten temperature boxes. The most recently
                ' checked box therefore decides whether they are visible.
                TextWarningTemperature.Visible = False
                TextWarningVerifier.Visible = False
                Averifier.ForeColor = Color.Black
                CalculerTemperatureMoyenne()
            End If
        Else
            ' An empty box counts as valid. It is reset to black and the average is still
            ' recomputed.
            If Averifier.Text = "" Then
                TextWarningTemperature.Visible = False
                TextWarningVerifier.Visible = False
                Averifier.ForeColor = Color.Black
                CalculerTemperatureMoyenne()
            Else
                ' Non-numeric text such as "12a" shows the temperature warning and hides the
                ' average labels. It resets the average text to 0.00 without recomputing it.
                TextWarningTemperature.Visible = True
                TextWarningVerifier.Visible = False
                Averifier.ForeColor = Color.Red
                LabelinfoClimatTmoyenne.Visible = False
                LabelTMoyenne.Visible = False
                LabelTMoyenne.Text = "0.00"
            End If
        End If
    End Sub

End Class
