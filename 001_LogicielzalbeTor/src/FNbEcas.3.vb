' Collects seven traffic factors on a bilingual form, checks each one as it is typed, and
' multiplies them into one total that is shown and stored. Every input handler follows the same
' pattern: test that the text is numeric and in range, and show a French or English alert
' depending on FHome.ChangeToFrancais. It then copies the accepted value into a result label and
' into the matching field of EcritureObjectifConception, and calls CalculNecas. The result labels
' double as state: while any of them still shows its placeholder name, such as "CA", "J" or "FA",
' no total is produced. The menu handlers open and save the stored values through the path kept in
' AdressFichier, and Option Compare Text makes every string comparison here case-insensitive,
' including road type, class and file extension checks.
Option Compare Text
Imports System.IO
Imports System.Xml
Imports CalculLineaireClassLib
Imports Logiciel_zalbeTor.EnregistrementFichierText

Partial Public Class FNbEcas
    Inherits Form

#Region "Calcul du coefficient CA"
    Private Sub RadioButtonValeurDefault_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonValeurDefault.CheckedChanged
        ' All the work below runs only when this button becomes checked; the call to CalculNecas
        ' and the storing of the button state run on both check and uncheck.
        If RadioButtonValeurDefault.Checked = True Then
            If IsNumeric(TextBoxProportionC.Text) Then
                Dim proportionC As String = TextBoxProportionC.Text
                ' Selecting the default source wipes the direct-entry and tool values, both on
                ' screen and in the stored fields, so only the default can feed CA afterwards.
                TextBoxValeurDefault.Text = ""
                TextBoxSaisieDirecte.Enabled = False
                TextBoxSaisieDirecte.Text = ""
                TextBoxOutilCalcul.Text = ""
                EcritureObjectifConception.CAValeurDefault = ""
                EcritureObjectifConception.CAoutilCalcul = ""
                EcritureObjectifConception.CASaisieDirect = ""
                Dim type As String = ComboBoxTypeRoute.Text
                Dim classe As String = ComboBoxClasseRoute.Text
                ' Highways and national roads need a class because their defaults depend on it;
                ' every other type goes straight to the lookup, where the class is ignored.
                If type = "Autoroute" Or type = "Highway" Then
                    If classe = "" Then
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelAlerte.Text = " Selectionner une classe de route pour déterminer le CA par défault"
                        Else
                            LabelAlerte.Text = " Select a route Class To determine the Default CA"
                        End If
                        LabelAlerte.Visible = True
                        LabelCalculCA.Text = "CA"
                    Else
                        DeterminerCADefault(type, classe, proportionC)
                        LabelAlerte.Visible = False
                    End If
                ElseIf type = "Nationale" Or type = "National" Then
                    If classe = "" Then
                        If FHome.ChangeToFrancais.Checked = True Then
                            LabelAlerte.Text = " Selectionner une classe de route pour déterminer le CA par Default"
                        Else
                            LabelAlerte.Text = " Select a route Class To determine the Default CA"
                        End If
                        LabelAlerte.Visible = True
                        LabelCalculCA.Text = "CA"
                    Else
                        DeterminerCADefault(type, classe, proportionC)
                        LabelAlerte.Visible = False
                    End If
                Else

                    DeterminerCADefault(type, classe, proportionC)
                    LabelAlerte.Visible = False

                End If

            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = " Entrer une proportion de véhicules lourds: C pour déterminer le CA par défault "
                Else
                    LabelAlerte.Text = " Enter a proportion of heavy vehicles: C to determine the default CA "
                End If
                LabelAlerte.Visible = True
                LabelCalculCA.Text = "CA"
            End If
        End If

        CalculNecas()

        EcritureObjectifConception.RadiobuttonValeurDefault = RadioButtonValeurDefault.Checked
    End Sub
    ''' <summary>
    ''' Looks up the default CA from road type, class and the heavy vehicle share C (in percent),
    ''' then writes it to the default text box, the CA label and the stored field. It does nothing
    ''' unless the default button is checked, which lets the class handler call it unconditionally.
    ''' </summary>
    Private Sub DeterminerCADefault(TypeRoute As String, ClassRoute As String, C1 As String)
        Dim CAdefault As Double
        ' Tlim1, Tlim2 and Tlim3 are the C thresholds in percent; a value equal to a threshold
        ' falls in the lower band.
        Dim T As Double = 0
        Dim Tlim1 As Double = 10
        Dim Tlim2 As Double = 20
        Dim Tlim3 As Double = 30
        If RadioButtonValeurDefault.Checked = True Then
            ' VB And binds tighter than Or, so this reads as (national and no class) or (highway
            ' and no class), the same rule the radio button handler applies.
            If ((TypeRoute = "Nationale" Or TypeRoute = "National") And ClassRoute = "" Or (TypeRoute = "Autoroute" Or TypeRoute = "Highway") And ClassRoute = "") Then
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = " Selectionner une classe de route pour déterminer le CA par default"
                Else
                    LabelAlerte.Text = " Select a route class to determine the default CA"
                End If
                LabelAlerte.Visible = True
                LabelCalculCA.Text = "CA"
            Else
                LabelAlerte.Visible = False
                If C1 <> "" Then
                    If IsNumeric(C1) Then
                        ' Implicit conversion of the checked numeric text; the blocks below are
                        ' independent Ifs, so at most one matches a given type and class pair.
                        T = C1
                        ' Si pas de classe = voie local
                        If TypeRoute = "Locale" Or TypeRoute = "Local" Then
                            If T <= Tlim1 Then
                                CAdefault = 0.8
                            Else
                                CAdefault = 1.2
                            End If
                        End If
                        ' Si pas de classe = voie collectrice
                        If TypeRoute = "Collectrice" Or TypeRoute = "Collector" Then
                            If T <= Tlim1 Then
                                CAdefault = 1.2
                            Else
                                CAdefault = 1.9
                            End If
                        End If
                        ' Si pas de classe  = route régionale 
                        If TypeRoute = "Régionale" Or TypeRoute = "Regional" Then
                            If T <= Tlim1 Then
                                CAdefault = 1.4
                            Else
                                CAdefault = 2.7
                            End If
                        End If
                        ' Si route nationale -> urbaine
                        If (TypeRoute = "Nationale" And ClassRoute = "Urbaine" Or TypeRoute = "National" And ClassRoute = "Urban") Then
                            If T <= Tlim1 Then
                                CAdefault = 1.2
                            Else
                                CAdefault = 1.3
                            End If
                        End If
                        ' Si route nationale -> Rurale
                        If (TypeRoute = "Nationale" And ClassRoute = "Rurale" Or TypeRoute = "National" And ClassRoute = "Rural") Then
                            If T <= Tlim1 Then
                                CAdefault = 2.1
                            ElseIf Tlim1 < T And T <= Tlim2 Then
                                CAdefault = 3.1
                            ElseIf Tlim2 < T And T <= Tlim3 Then
                                CAdefault = 3.7
                            Else
                                CAdefault = 5.3
                            End If
                        End If
                        ' Si autoroute -> Urbaine
                        If (TypeRoute = "Autoroute" And ClassRoute = "Urbaine" Or TypeRoute = "Highway" And ClassRoute = "Urban") Then
                            If T <= Tlim1 Then
                                CAdefault = 1.1
                            Else
                                CAdefault = 1.3
                            End If
                        End If
                        ' Si autoroute -> Peri-Urbaine
                        If (TypeRoute = "Autoroute" And ClassRoute = "Peri-Urbaine" Or TypeRoute = "Highway" And ClassRoute = "Peri-Urban") Then
                            If T <= Tlim1 Then
                                CAdefault = 1.7
                            Else
                                CAdefault = 2.0
                            End If
                        End If
                        ' si autoroute -> rurale
                        If (TypeRoute = "Autoroute" And ClassRoute = "Rurale" Or TypeRoute = "Highway" And ClassRoute = "Rural") Then
                            If T <= Tlim1 Then
                                CAdefault = 2.1
                            ElseIf Tlim1 < T And T <= Tlim2 Then
                                CAdefault = 2.7
                            Else
                                CAdefault = 3.4
                            End If
                        End If
                        ' CA is rounded to two decimals before formatting, so 1.2 is shown as
                        ' fixed-point text such as 1.20. If no branch matched, CAdefault stays 0,
                        ' and CalculNecas then treats the zero product as no result. Writing
                        ' LabelCalculCA also raises its TextChanged handler, which recalculates
                        ' the total.
                        TextBoxValeurDefault.Text = Format(Math.Round(CAdefault, 2), "f")
                        LabelCalculCA.Text = TextBoxValeurDefault.Text
                        EcritureObjectifConception.CAValeurDefault = TextBoxValeurDefault.Text
                    End If
                End If
            End If
        End If
        CalculNecas()
    End Sub
    ''' <summary>
    ''' A class change refreshes the default CA, then shows whichever CA source holds a number,
    ''' checking direct entry, then default, then tool. An empty class resets CA to its placeholder.
    ''' </summary>
    Private Sub ComboBoxClasseRoute_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxClasseRoute.SelectedIndexChanged
        ' Runs before the CA refresh; its effect is outside this form's shown code.
        YearDesign_MTQ()
        If ComboBoxClasseRoute.Text = "" Then
            LabelCalculCA.Text = "CA"
        Else
            Dim proportionC As String = TextBoxProportionC.Text
            Dim Type As String = ComboBoxTypeRoute.Text
            Dim classe As String = ComboBoxClasseRoute.Text
            DeterminerCADefault(Type, classe, proportionC)
            If IsNumeric(TextBoxSaisieDirecte.Text) = True Then
                LabelCalculCA.Text = TextBoxSaisieDirecte.Text
            ElseIf IsNumeric(TextBoxValeurDefault.Text) = True Then
                LabelCalculCA.Text = TextBoxValeurDefault.Text
            ElseIf IsNumeric(TextBoxOutilCalcul.Text) = True Then
                LabelCalculCA.Text = TextBoxOutilCalcul.Text
            Else
                LabelCalculCA.Text = "CA"
            End If
        End If
        ' Both the class text and its list index are stored, so a reopened file can restore the
        ' selection by position.
        EcritureObjectifConception.ClasseRoute = ComboBoxClasseRoute.Text
        EcritureObjectifConception.selectedindexClasse = ComboBoxClasseRoute.SelectedIndex
        CalculNecas()
    End Sub
    ''' <summary>
    ''' Switching to direct entry puts CA back to its placeholder, even if the box already holds
    ''' text, until that text changes again. The stored default value is not cleared here, unlike
    ''' the default handler, which clears all three.
    ''' </summary>
    Private Sub RadioButtonSaisieDirecte_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonSaisieDirecte.CheckedChanged
        If RadioButtonSaisieDirecte.Checked = True Then
            LabelAlerte.Visible = False
            LabelCalculCA.Text = "CA"
            TextBoxSaisieDirecte.Enabled = True
            TextBoxValeurDefault.Text = ""
            TextBoxOutilCalcul.Text = ""
            EcritureObjectifConception.CAoutilCalcul = ""
        End If
        EcritureObjectifConception.RadiobuttonSaisie = RadioButtonSaisieDirecte.Checked
        CalculNecas()
    End Sub
    Private Sub TextBoxSaisieDirecte_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSaisieDirecte.TextChanged
        If IsNumeric(TextBoxSaisieDirecte.Text) = True Then
            ' The text is converted to Double and back to a string for the label, so the label
            ' shows the parsed number rather than the raw input.
            Dim CA As Double = TextBoxSaisieDirecte.Text
            LabelAlerte.Visible = False
            LabelCalculCA.Text = CA
            EcritureObjectifConception.CASaisieDirect = TextBoxSaisieDirecte.Text
        Else
            ' A non-numeric or empty entry clears the stored value; an empty box is treated as
            ' "not yet entered" and raises no alert.
            EcritureObjectifConception.CASaisieDirect = ""
            If TextBoxSaisieDirecte.Text = "" Then
                LabelCalculCA.Text = "CA"
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le coefficient CA doit être une valeur numérique"
                Else
                    LabelAlerte.Text = "The coefficient CA must be a numerical value"
                End If
                LabelAlerte.Visible = True
                LabelCalculCA.Text = "CA"
            End If
        End If
        CalculNecas()
    End Sub

#End Region
#Region "Calcul du Nb J"
    Private Sub TextBoxNbJourJ_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNbJourJ.TextChanged
        If IsNumeric(TextBoxNbJourJ.Text) Then
            Dim NbJourJ As Double = TextBoxNbJourJ.Text
            ' J must lie in (0, 365]: 0 is rejected and 365 accepted, even though the message says
            ' "between 0 and 365".
            If NbJourJ > 0 And NbJourJ <= 365 Then
                LabelAlerte.Visible = False
                ' The stored field keeps the raw text, while the label shows the converted number.
                LabelCalculJ.Text = NbJourJ
                EcritureObjectifConception.J = TextBoxNbJourJ.Text
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le nombre de jour J doit être compris entre 0 et 365 jours"
                Else
                    LabelAlerte.Text = "The number of days J must be between 0 and 365 days"
                End If
                LabelAlerte.Visible = True
                LabelCalculJ.Text = "J"
                EcritureObjectifConception.J = ""
            End If
        Else
            EcritureObjectifConception.J = ""
            If TextBoxNbJourJ.Text = "" Then
                LabelCalculJ.Text = "J"
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le nombre de jour J doit être une valeur numérique"
                Else
                    LabelAlerte.Text = "The number of days J must be a numerical value"
                End If
                LabelAlerte.Visible = True
                LabelCalculJ.Text = "J"
            End If

        End If
        CalculNecas()
    End Sub
#End Region

#Region "Calcul du FA"
    Private Sub TextBoxDureeVie_TextChanged(sender As Object, e As EventArgs) Handles TextBoxDureeVie.TextChanged
        If IsNumeric(TextBoxDureeVie.Text) Then
            Dim DureeVie As Double = TextBoxDureeVie.Text
            ' The service life is stored as soon as it is positive. FA is only recomputed when a
            ' positive growth rate is also present.
            If DureeVie > 0 Then
                EcritureObjectifConception.DureeVie = TextBoxDureeVie.Text
                Dim Top As String = TextBoxTauxAccr.Text
                If Top = "" Then
                    LabelAlerte.Visible = False
                    TextBoxFacAccr.Text = ""
                    EcritureObjectifConception.FA = ""
                ElseIf IsNumeric(Top) AndAlso Top > 0 Then
                    LabelAlerte.Visible = False
                    ' DureeVie is passed to a String parameter and converted back to a number
                    ' inside. A rate the growth-rate handler refuses leaves FA cleared.
                    CalculerFacteurAccroissement(Top, DureeVie)
                End If
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "La durée de vie (période de conception) doit être positive"
                Else
                    LabelAlerte.Text = "The service life (design period) must be positive"
                End If
                LabelAlerte.Visible = True
                LabelCalculFA.Text = "FA"
                TextBoxFacAccr.Text = ""
                EcritureObjectifConception.FA = ""
            End If
        Else
            ' Non-numeric life clears only the stored life; an empty box is not an error, so it
            ' only resets the label and hides the alert.
            EcritureObjectifConception.DureeVie = ""
            If TextBoxDureeVie.Text = "" Then
                LabelCalculFA.Text = "FA"
                LabelAlerte.Visible = False
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "La durée de vie (période de conception) doit être une valeur numérique positive"
                Else
                    LabelAlerte.Text = "The service life (design period) must be a positive numerical value"
                End If
                LabelAlerte.Visible = True
                LabelCalculFA.Text = "FA"
                TextBoxFacAccr.Text = ""
                EcritureObjectifConception.FA = ""
            End If
        End If
        CalculNecas()
    End Sub
    ''' <summary>
    ''' Mirrors the service life handler from the rate side: FA is computed only when both rate and
    ''' life are numeric and positive, and cleared when the life box is empty.
    ''' </summary>
    Private Sub TextBoxTauxAccr_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTauxAccr.TextChanged
        If IsNumeric(TextBoxTauxAccr.Text) Then
            Dim Taux As Double = TextBoxTauxAccr.Text
            If Taux > 0 Then
                Dim duree As String = TextBoxDureeVie.Text
                If duree = "" Then
                    LabelAlerte.Visible = False
                    TextBoxFacAccr.Text = ""
                    EcritureObjectifConception.FA = ""
                ElseIf IsNumeric(duree) AndAlso duree > 0 Then
                    LabelAlerte.Visible = False
                    CalculerFacteurAccroissement(Taux, duree)
                End If
                ' The rate is stored only when it is positive; a zero or negative rate clears both
                ' the stored rate and FA.
                EcritureObjectifConception.TauxAccroissement = TextBoxTauxAccr.Text
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le taux d'accroissement doit être positif"
                Else
                    LabelAlerte.Text = "The growth rate must be positive"
                End If
                LabelAlerte.Visible = True
                LabelCalculFA.Text = "FA"
                TextBoxFacAccr.Text = ""
                EcritureObjectifConception.TauxAccroissement = ""
                EcritureObjectifConception.FA = ""
            End If
        Else
            EcritureObjectifConception.TauxAccroissement = ""
            If TextBoxTauxAccr.Text = "" Then
                LabelAlerte.Visible = False
                LabelCalculFA.Text = "FA"
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelAlerte.Text = "Le taux d'accroissement doit être une valeur numérique positive"
                Else
                    LabelAlerte.Text = "The growth rate must be a positive numerical value"
                End If
                LabelAlerte.Visible = True
                LabelCalculFA.Text = "FA"
                TextBoxFacAccr.Text = ""
                EcritureObjectifConception.FA = ""
            End If
        End If
        CalculNecas()
    End Sub

    ''' <summary>
    ''' FA = ((1 + t)^n − 1) / t, where t = g / 100. Example: g = 3 % and n = 20 years give (1.03^20
    ''' − 1) / 0.03 ≈ 26.87. Both handlers only call this with a rate and a life above zero.
    ''' </summary>
    Private Sub CalculerFacteurAccroissement(g As String, n As String)
        ' Empty strings skip the calculation, but CalculNecas still runs below.
        If g = "" Or n = "" Then

        Else
            Dim x As Double
            Dim t As Double
            Dim Y As Double
            ' g arrives as a percentage, so 3 becomes t = 0.03; the division by t relies on
            ' callers passing only positive rates.
            t = g / 100
            Y = n
            x = ((1 + t) ^ Y - 1) / t
            ' The rounded FA goes to both the box and the label, and the label is what CalculNecas
            ' multiplies.
            TextBoxFacAccr.Text = Format(Math.Round(x, 2), "f")
            LabelCalculFA.Text = Format(Math.Round(x, 2), "f")
            EcritureObjectifConception.FA = TextBoxFacAccr.Text
        End If
        CalculNecas()
    End Sub
#End Region


    ''' <summary>
    ''' Any write to the CA label, by any of the three CA sources, recalculates the total through
    ''' this handler.
    ''' </summary>
    Private Sub LabelCalculCA_TextChanged(sender As Object, e As EventArgs) Handles LabelCalculCA.TextChanged
        CalculNecas()
    End Sub

#Region "Calcul global neca's"
    ''' <summary>
    ''' Multiplies DJMA, direction, truck and heavy vehicle shares, CA, J and FA into the total, or
    ''' shows a blank line when any factor is missing or the product is not positive.
    ''' </summary>
    Private Sub CalculNecas()
        Dim lencasdjma As String = LabelCalculDJMA.Text
        Dim Lencasd As String = LabelCalculD.Text
        Dim lencasv As String = LabelCalculV.Text
        Dim lencasc As String = LabelCalculC.Text
        Dim lencasca As String = LabelCalculCA.Text
        Dim lencasj As String = LabelCalculJ.Text
        Dim lencasfa As String = LabelCalculFA.Text

        ' The labels act as flags: each shows its own name until a valid value is accepted. DJMA
        ' has two placeholders, "DJMA" and "AADT", one per interface language.
        If lencasdjma = "DJMA" Or lencasdjma = "AADT" Or Lencasd = "D" Or lencasv = "V" Or lencasc = "C" Or lencasca = "CA" Or lencasj = "J" Or lencasfa = "FA" Then
            LabelCalculTotal.Text = "______________"

            LabelCalculTotal.ForeColor = SystemColors.ControlText
            EcritureObjectifConception.ParametreNBECAS = ""
        Else
            ' DJMA, shares and J are reread from their text boxes, while CA and FA come from the
            ' labels, since those can have several sources.
            Dim DjmaVal As Double = TextBoxDJMA.Text
            Dim Pd1 As Double = TextBoxProportionD.Text / 100
            Dim Pd2 As Double = TextBoxProportionD2.Text / 100
            Dim Pd As Double
            ' The larger of the two direction shares is used. Example: 55 and 45 give Pd = 0.55.
            If Pd1 > Pd2 Then
                Pd = Pd1
            Else
                Pd = Pd2
            End If
            Dim Pv As Double = TextBoxProportionV.Text / 100
            Dim Pc As Double = TextBoxProportionC.Text / 100
            Dim CA As Double = LabelCalculCA.Text
            Dim Jour As Double = TextBoxNbJourJ.Text
            Dim FA As Double = LabelCalculFA.Text
            Dim Eca As Double
            ' Example: DJMA 10000, Pd 0.55, V 90 %, C 10 %, CA 1.2, J 300, FA 26.87 gives 10000 ×
            ' 0.55 × 0.9 × 0.1 × 1.2 × 300 × 26.87 = 4,788,234.
            Eca = DjmaVal * Pd * Pv * Pc * CA * Jour * FA
            ' A zero factor, such as an unmatched default CA of 0 or a 0 % share, gives 0 and is
            ' shown as no result.
            If Eca <= 0 Then
                LabelCalculTotal.Text = "______________"

                LabelCalculTotal.ForeColor = SystemColors.ControlText
                EcritureObjectifConception.ParametreNBECAS = ""
            Else

                EcasSauvegarde = Eca
                ' Shown with no decimals and digit grouping; the unrounded product is what goes to
                ' EcasSauvegarde and the stored parameter.
                LabelCalculTotal.Text = FormatNumber(Eca, 0, TriState.False, TriState.False, TriState.True)
                LabelCalculTotal.ForeColor = Color.Green
                EcritureObjectifConception.ParametreNBECAS = EcasSauvegarde
            End If
        End If

    End Sub
#End Region

    Private Sub CheckBoxSaisieEcas_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSaisieEcas.CheckedChanged
        ' Manual entry and the computed total exclude each other. Checking this box unchecks the
        ' calculation box and stores the text already typed as the parameter.
        If CheckBoxSaisieEcas.Checked = True Then
            CheckBoxCalculEcas.Checked = False
            LabelSaisieEcas.Visible = True
            TextBoxSaisieEcas.Visible = True
            EcritureObjectifConception.ParametreNBECAS = TextBoxSaisieEcas.Text
        Else
            LabelSaisieEcas.Visible = False
            TextBoxSaisieEcas.Visible = False
        End If
        EcritureObjectifConception.CheckboxSaisieEcas = CheckBoxSaisieEcas.Checked
    End Sub


    Private Sub ButtonValiderStructure_Click(sender As Object, e As EventArgs)

    End Sub

#Region "Onglet Nouveau - Ouvrir - xml file"


    Private Sub FNbEcas_Closed(eventSender As Object, eventArgs As EventArgs) Handles Me.FormClosing

    End Sub
#End Region

#Region "Menu principale -fichier"


    Private Sub NouveauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens a saved objective file from a dialog that starts in the application folder, and hands
    ''' the chosen path to OuvrirObjectifDeConception, which fills the form.
    ''' </summary>
    Private Sub OuvrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirToolStripMenuItem.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        ' The current directory and workingDir both point at the application folder. A trailing
        ' backslash is added so the path can be used as a folder prefix.
        ChDir(My.Application.Info.DirectoryPath)
        workingDir = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(workingDir, 1) <> "\" Then
            workingDir &= "\"
        End If
        OpenFileDialog1.InitialDirectory = workingDir
        OpenFileDialog1.Filter = "zalbetor-me Objetive files (*.zalbetorM2)|*.zalbetorM2"
        OpenFileDialog1.FilterIndex = 1
        ' RestoreDirectory puts the process's current directory back after the dialog closes,
        ' whatever folder the user browsed to.
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The chosen path becomes the shared current file, so a later Save writes to it
            ' without asking.
            AdressFichier = OpenFileDialog1.FileName

            OuvrirObjectifDeConception(AdressFichier)
        End If
    End Sub
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        Dim words() As String = {"\"}
        Dim result() As String
        Dim id As Integer
        Dim letitre As String = ""
        Dim NomFichier As String
        Dim NameLenght As Integer
        Dim ext As String
        ' With no current file, Save acts like Save As. Otherwise it writes to the known path and
        ' asks for a new one only if that write throws.
        If AdressFichier = "" Then
            ChDir(My.Application.Info.DirectoryPath)
            workingDir = My.Application.Info.DirectoryPath
            If Microsoft.VisualBasic.Right(workingDir, 1) <> "\" Then
                workingDir &= "\"
            End If
            SaveFileDialog1.InitialDirectory = workingDir
            SaveFileDialog1.Filter = "zalbetor-me Objetive files (*.zalbetorM2)|*.zalbetorM2"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.RestoreDirectory = True
            ' Pre-fills the dialog with the bare extension so the user only types the name in
            ' front of it.
            SaveFileDialog1.FileName = ".zalbetorM2"
            If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                AdressFichier = SaveFileDialog1.FileName

                ' Splits on backslashes and drops empty pieces, so both the drive or server part
                ' and the file name become separate items. Example: "C:\Data\projet.txt" gives
                ' {"C:", "Data", "projet.txt"}.
                result = AdressFichier.Split(words, StringSplitOptions.RemoveEmptyEntries)
                id = result.Length
                ' The prefix keeps any leading backslashes the split removed, so a network path
                ' such as "\\srv\share\a.x" rebuilds as "\\srv\share".
                letitre = AdressFichier.Substring(0, AdressFichier.Length - AdressFichier.TrimStart("\"c).Length) & result(0)
                'for all the path tout name folder
                For i = 1 To id - 2
                    letitre &= "\" & result(i)
                Next
                'for the file name (last information)
                NameLenght = result(id - 1).Length
                ' ".zalbetorM2" is 11 characters long, so this takes exactly the candidate
                ' extension. Under Option Compare Text, ".ZALBETORM2" also counts as a match.
                ext = Microsoft.VisualBasic.Right(result(id - 1), 11)
                ' Strips whatever extension the name has. Example: "projet.txt" gives "projet",
                ' which becomes "C:\Data\projet.zalbetorM2".
                NomFichier = Microsoft.VisualBasic.Left(result(id - 1), NameLenght - IO.Path.GetExtension(result(id - 1)).Length)
                If ext <> ".zalbetorM2" Then
                    AdressFichier = letitre & "\" & NomFichier & ".zalbetorM2"
                End If
                SauvegarderModule2(AdressFichier, "")
            End If
        Else
            Try
                SauvegarderModule2(AdressFichier, "")
            Catch ex As Exception
                ChDir(My.Application.Info.DirectoryPath)
                workingDir = My.Application.Info.DirectoryPath
                If Microsoft.VisualBasic.Right(workingDir, 1) <> "\" Then
                    workingDir &= "\"
                End If
                SaveFileDialog1.InitialDirectory = workingDir
                SaveFileDialog1.Filter = "zalbetor-me Objetive files (*.zalbetorM2)|*.zalbetorM2"
                SaveFileDialog1.FilterIndex = 1
                SaveFileDialog1.RestoreDirectory = True
                If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    AdressFichier = SaveFileDialog1.FileName
                    SauvegarderModule2(AdressFichier, "")
                End If

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Always asks for a path, then applies the same extension rebuild as Save before writing and
    ''' making it the current file.
    ''' </summary>
    Private Sub EnregistrersousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrersousToolStripMenuItem.Click
        Dim words() As String = {"\"}
        Dim result() As String
        Dim id As Integer
        Dim letitre As String = ""
        Dim NomFichier As String
        Dim NameLenght As Integer
        Dim ext As String
        Dim SaveFileDialog1 As New SaveFileDialog
        ChDir(My.Application.Info.DirectoryPath)
        workingDir = My.Application.Info.DirectoryPath
        If Microsoft.VisualBasic.Right(workingDir, 1) <> "\" Then
            workingDir &= "\"
        End If
        SaveFileDialog1.InitialDirectory = workingDir
        SaveFileDialog1.Filter = "zalbetor-me Objetive files (*.zalbetorM2)|*.zalbetorM2"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.FileName = ".zalbetorM2"
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            AdressFichier = SaveFileDialog1.FileName

            result = AdressFichier.Split(words, StringSplitOptions.RemoveEmptyEntries)
            'id is the number of information cut
            id = result.Length
            letitre = AdressFichier.Substring(0, AdressFichier.Length - AdressFichier.TrimStart("\"c).Length) & result(0)
            'for all the path tout name folder
            For i = 1 To id - 2
                letitre &= "\" & result(i)
            Next
            'for the file name (last information)
            NameLenght = result(id - 1).Length
            ext = Microsoft.VisualBasic.Right(result(id - 1), 11)
            NomFichier = Microsoft.VisualBasic.Left(result(id - 1), NameLenght - IO.Path.GetExtension(result(id - 1)).Length)
            If ext <> ".zalbetorM2" Then
                AdressFichier = letitre & "\" & NomFichier & ".zalbetorM2"
            End If
            SauvegarderModule2(AdressFichier, "")
        End If
    End Sub


    Private Sub QuitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitterToolStripMenuItem.Click
        ' Closing raises FormClosing, which the handler above receives.
        Me.Close()
    End Sub

#End Region

End Class
