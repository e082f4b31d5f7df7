' Loads and edits the design-objective inputs of a road form: road type and class, design life,
' and the number of ESALs, either computed from traffic data or typed in directly. Two loaders
' read a list of lines, check the header line and fill the controls by fixed line positions. Both
' collect problems into one bilingual message. Setting controls raises this form's change
' handlers, which check for numbers and copy values into
' EnregistrementFichierText.EcritureObjectifConception. With Option Compare Text, every string
' comparison here ignores case, including "No Data", "Checked" and the combo-item matches.
Option Compare Text

Partial Public Class FNbEcas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps ParametreNBECAS equal to the box text only while that text is numeric; otherwise it is
    ''' cleared. For example "1500000" is stored and the alert hidden, while "12a" stores "" and
    ''' shows the alert. An empty box also stores "", but hides the alert. The loaders and
    ''' ReinitialiserFormulaire reach this handler when they assign TextBoxSaisieEcas.Text.
    ''' </summary>
    Private Sub TextBoxSaisieEcas_TextChanged(sender As Object, e As EventArgs) Handles TextBoxSaisieEcas.TextChanged
        If IsNumeric(TextBoxSaisieEcas.Text) Then
            If TextBoxSaisieEcas.Text = "" Then
                Me.LabelAlerte.Visible = False
                EnregistrementFichierText.EcritureObjectifConception.ParametreNBECAS = ""
            Else
                Me.LabelAlerte.Visible = False
                EnregistrementFichierText.EcritureObjectifConception.ParametreNBECAS = Me.TextBoxSaisieEcas.Text
            End If
        Else
            EnregistrementFichierText.EcritureObjectifConception.ParametreNBECAS = ""
            If TextBoxSaisieEcas.Text = "" Then
                Me.LabelAlerte.Visible = False
            Else
                If FHome.ChangeToFrancais.Checked Then
                    Me.LabelAlerte.Text = "Le nombre d'ECAS doit être une valeur numérique"
                Else
                    Me.LabelAlerte.Text = "The ESALs number must be a numerical value"
                End If
                Me.LabelAlerte.Visible = True
            End If
        End If
    End Sub

    Private Sub RadioButtonOutilCalcul_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonOutilCalcul.CheckedChanged
        ' CStr of a Boolean gives "True" or "False", so CAoutilCalcul holds one of those words. It
        ' runs only when the checked state actually changes, including when the loaders or the
        ' reset set it.
        EnregistrementFichierText.EcritureObjectifConception.CAoutilCalcul = CStr(RadioButtonOutilCalcul.Checked)
    End Sub

    ''' <summary>
    ''' Clears the form first, so fields the file leaves missing or marked "No Data" come out empty
    ''' rather than keeping earlier values. Nothing here catches exceptions from ReadAllLines, so
    ''' they reach the caller.
    ''' </summary>
    Public Sub OuvrirObjectifDeConception(ByVal AdresseFichier As String)
        ReinitialiserFormulaire()

        Dim myList As List(Of String) = System.IO.File.ReadAllLines(AdresseFichier).ToList
        abrir_objetivo_Zalreno(myList)

    End Sub

    Public Sub abrir_objetivo_Zalreno(ByVal lignes As List(Of String))

        ' Set to 1 by any field error; only then is the collected TexteErreur shown, once, at the
        ' end.
        Dim ErreurSurvenue As Integer = 0
        Dim n As Integer
        Dim TexteErreur As String = "" 'Texte affichant toutes les éventuelles erreurs qui sont survenues


        n = lignes.Count

        If n > 0 Then

            If lignes(0) = "Module 2_Objectif de conception" Then


                If 1 < n Then
                    If Not lignes(1) = "No Data" Then
                        ' French and English labels map to the same position, so a file saved in
                        ' either language loads. For example "Regional" and "Régionale" both
                        ' select index 2.
                        If lignes(1) = "Autoroute" Or lignes(1) = "Highway" Then
                            Me.ComboBoxTypeRoute.SelectedIndex = 0
                        ElseIf lignes(1) = "Nationale" Or lignes(1) = "National" Then
                            Me.ComboBoxTypeRoute.SelectedIndex = 1
                        ElseIf lignes(1) = "Régionale" Or lignes(1) = "Regional" Then
                            Me.ComboBoxTypeRoute.SelectedIndex = 2
                        ElseIf lignes(1) = "Collectrice" Or lignes(1) = "Collector" Then
                            Me.ComboBoxTypeRoute.SelectedIndex = 3
                        ElseIf lignes(1) = "Locale" Or lignes(1) = "Local" Then
                            Me.ComboBoxTypeRoute.SelectedIndex = 4
                        Else
                            If FHome.ChangeToFrancais.Checked Then
                                TexteErreur = TexteErreur + "Le type de route n'a pu être chargée" + vbNewLine
                            Else
                                TexteErreur = TexteErreur + "The type of road could not be loaded" + vbNewLine
                            End If
                            ErreurSurvenue = 1
                        End If
                    End If
                End If



                If 2 < n Then
                    If Not lignes(2) = "No Data" Then
                        If Me.ComboBoxTypeRoute.SelectedIndex = 0 Then
                            'Initialisation du CBclasseroute
                            If lignes(2) = "Urbaine" Or lignes(2) = "Urban" Then
                                ComboBoxClasseRoute.SelectedIndex = 0
                            ElseIf lignes(2) = "Peri-Urbaine" Or lignes(2) = "Peri-Urban" Then
                                ComboBoxClasseRoute.SelectedIndex = 1
                            ElseIf lignes(2) = "Rurale" Or lignes(2) = "Rural" Then
                                ComboBoxClasseRoute.SelectedIndex = 2
                            Else
                                If FHome.ChangeToFrancais.Checked Then
                                    TexteErreur = TexteErreur + "La classe de route n'a pu être chargée" + vbNewLine
                                Else
                                    TexteErreur = TexteErreur + "The road class could not be loaded" + vbNewLine
                                End If
                                ErreurSurvenue = 1
                            End If
                        ElseIf Me.ComboBoxTypeRoute.SelectedIndex = 1 Then
                            'Initialisation du CBclasseroute
                            If lignes(2) = "Urbaine" Or lignes(2) = "Urban" Then
                                ComboBoxClasseRoute.SelectedIndex = 0
                            ElseIf lignes(2) = "Rurale" Or lignes(2) = "Rural" Then
                                ComboBoxClasseRoute.SelectedIndex = 1
                            Else
                                If FHome.ChangeToFrancais.Checked Then
                                    TexteErreur = TexteErreur + "La classe de route n'a pu être chargée" + vbNewLine
                                Else
                                    TexteErreur = TexteErreur + "The road class could not be loaded" + vbNewLine
                                End If
                                ErreurSurvenue = 1
                            End If
                        End If
                    End If
                End If

                If 3 < n Then
                    If Not lignes(3) = "No Data" Then
                        ' Copied as text with no numeric check here.
                        TextBoxDureeVie.Text = lignes(3)
                    End If
                End If

                If 4 < n Then
                    If lignes(4) = "Checked" Then
                        Me.CheckBoxCalculEcas.Checked = True
                        If 5 < n Then
                            If Not lignes(5) = "No Data" Then
                                TextBoxDJMA.Text = lignes(5)
                            End If
                        End If
                        If 6 < n Then
                            If Not lignes(6) = "No Data" Then
                                TextBoxProportionD.Text = lignes(6)
                            End If
                        End If
                        If 7 < n Then
                            If Not lignes(7) = "No Data" Then
                                Try
                                    ' The line is a list position, not a lane count. "1" selects
                                    ' the second entry, and CInt rounds "2.5" to 2. Text that
                                    ' cannot convert, or a position outside the list, throws; the
                                    ' Catch turns that into a message.
                                    ComboBoxNbVoies.SelectedIndex = CInt(lignes(7))
                                Catch
                                    If FHome.ChangeToFrancais.Checked Then
                                        TexteErreur = TexteErreur + "Erreur: Nombre de voies par direction" + vbNewLine
                                    Else
                                        TexteErreur = TexteErreur + "Error: Number of lanes per direction" + vbNewLine
                                    End If
                                    ErreurSurvenue = 1
                                End Try

                            End If
                        End If

                        If 8 < n Then
                            If Not lignes(8) = "No Data" Then
                                TextBoxProportionC.Text = lignes(8)
                            End If
                        End If

                        If 9 < n Then
                            If Not lignes(9) = "No Data" Then
                                If lignes(9) = "CA Niveau 1" Or lignes(9) = "CA Level 1" Then
                                    RadioButtonOutilCalcul.Checked = True
                                    If 10 < n Then TextBoxOutilCalcul.Text = lignes(10)
                                    LabelCalculCA.Text = TextBoxOutilCalcul.Text
                                ElseIf lignes(9) = "CA Niveau 2" Or lignes(9) = "CA Level 2" Then
                                    RadioButtonValeurDefault.Checked = True
                                    If 10 < n Then TextBoxValeurDefault.Text = lignes(10)
                                ElseIf lignes(9) = "CA Niveau 3" Or lignes(9) = "CA Level 3" Then
                                    RadioButtonSaisieDirecte.Checked = True
                                    If 10 < n Then TextBoxSaisieDirecte.Text = lignes(10)
                                Else
                                    If FHome.ChangeToFrancais.Checked Then
                                        TexteErreur = TexteErreur + "Erreur: Coefficient d'agressivité (CA)" + vbNewLine
                                    Else
                                        TexteErreur = TexteErreur + "Error: Coefficient of aggressiveness (AC)" + vbNewLine
                                    End If
                                    ErreurSurvenue = 1
                                End If
                            End If
                        End If

                        If 11 < n Then
                            If Not lignes(11) = "No Data" Then
                                TextBoxNbJourJ.Text = lignes(11)
                            End If
                        End If

                        If 12 < n Then
                            If Not lignes(12) = "No Data" Then
                                TextBoxTauxAccr.Text = lignes(12)
                            End If
                        End If

                        If 13 < n Then
                            If Not lignes(13) = "No Data" Then
                                ' The saved total is shown as stored, without being recalculated
                                ' from the loaded inputs.
                                LabelCalculTotal.Text = lignes(13)
                            End If
                        End If

                    ElseIf lignes(4) = "UnChecked" Then
                        Me.CheckBoxCalculEcas.Checked = False
                        If 5 < n Then
                            If lignes(5) = "Checked" Then
                                Me.CheckBoxSaisieEcas.Checked = True
                                If 6 < n Then
                                    ' Not checked against "No Data". The assignment raises
                                    ' TextBoxSaisieEcas_TextChanged, which validates the value and
                                    ' stores it in ParametreNBECAS.
                                    TextBoxSaisieEcas.Text = lignes(6)
                                End If
                            ElseIf lignes(5) = "UnChecked" Then
                                Me.CheckBoxSaisieEcas.Checked = False
                            Else
                                If FHome.ChangeToFrancais.Checked Then
                                    TexteErreur = TexteErreur + "Ligne 5 du fichier non valide" + vbNewLine
                                Else
                                    TexteErreur = TexteErreur + "Line 5 of the file not valid" + vbNewLine
                                End If
                                ErreurSurvenue = 1
                            End If
                        End If
                    Else
                        If FHome.ChangeToFrancais.Checked Then
                            TexteErreur = TexteErreur + "Ligne 4 du fichier non valide" + vbNewLine
                        Else
                            TexteErreur = TexteErreur + "Line 4 of the file not valid" + vbNewLine
                        End If
                        ErreurSurvenue = 1
                    End If
                End If

            Else
                If FHome.ChangeToFrancais.Checked Then
                    TexteErreur = "Le fichier doit commencer par la ligne: Module 2_Objectif de conception"
                Else
                    TexteErreur = "The file must start with the line:  Module 2_Objectif de conception"
                End If
                MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "")
            End If
        End If
        If ErreurSurvenue = 1 Then
            If FHome.ChangeToFrancais.Checked Then
                MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "Erreur survenue lors du chargement du fichier")
            Else
                MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "Error when loading the file")
            End If

        End If
    End Sub

    Public Sub OuvrirObjectifDeConceptionProjet(ByVal Lignes As List(Of String))


        Dim Langue_Francais As Boolean
        ' Read once and used only for the message-box title; each message text checks the checkbox
        ' again as it is built.
        Langue_Francais = FHome.ChangeToFrancais.Checked

        Dim TexteErreur As String = ""

        Dim index As Integer = 0
        Dim n As Integer
        ReinitialiserFormulaire()
        n = Lignes.Count

        If n > 0 Then

            If Lignes(0) = "Module 2_Objectif de conception" Then

                If 1 < n Then
                    If Not Lignes(1) = "No Data" Then
                        'Selection du type de route
                        For index2 As Integer = 0 To Me.ComboBoxTypeRoute.Items.Count - 1
                            If Me.ComboBoxTypeRoute.Items(index2) = Lignes(1) Then
                                Me.ComboBoxTypeRoute.SelectedIndex = index2
                            End If
                        Next
                        ' This check works because ReinitialiserFormulaire emptied the combo text
                        ' beforehand: if no item matched, the text is still "".
                        If Me.ComboBoxTypeRoute.Text = "" Then
                            If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                                TexteErreur = TexteErreur + "Le type de route n'a pu être chargée" + vbNewLine
                            Else
                                TexteErreur = TexteErreur + "The type of road could not be loaded" + vbNewLine
                            End If
                        End If
                    End If
                End If

                If 2 < n Then
                    If Not Lignes(2) = "No Data" Then
                        'Selection de la classe de la route
                        For index2 As Integer = 0 To Me.ComboBoxClasseRoute.Items.Count - 1
                            ' Matched against whatever items the class list holds once the type
                            ' has been selected.
                            If Me.ComboBoxClasseRoute.Items(index2) = Lignes(2) Then
                                Me.ComboBoxClasseRoute.SelectedIndex = index2
                            End If
                        Next
                        If Me.ComboBoxClasseRoute.Text = "" Then
                            If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                                TexteErreur = TexteErreur + "La classe de route n'a pu être chargée" + vbNewLine
                            Else
                                TexteErreur = TexteErreur + "The road class could not be loaded" + vbNewLine
                            End If
                        End If
                    End If
                End If

                If 3 < n Then

                    If Lignes(3) = "Checked" Then
                        CheckBoxCalculEcas.Checked = True
                        If 4 < n Then
                            If Not Lignes(4) = "No Data" Then
                                Me.TextBoxDJMA.Text = Lignes(4)
                            End If
                        End If

                        If 5 < n Then
                            If Not Lignes(5) = "No Data" Then
                                Me.TextBoxProportionD.Text = Lignes(5)
                            End If
                        End If

                        If 6 < n Then
                            If Not Lignes(6) = "No Data" Then
                                Try
                                    Me.ComboBoxNbVoies.SelectedIndex = CInt(Lignes(6))
                                Catch
                                    If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                                        TexteErreur = TexteErreur + "Indexage du nombre de voix non valide (ligne 7)" + vbNewLine
                                    Else
                                        TexteErreur = TexteErreur + "Indexing of the number of invalid votes (line 7)" + vbNewLine
                                    End If
                                End Try
                            End If
                        End If

                        If 7 < n Then
                            If Not Lignes(7) = "No Data" Then
                                Me.TextBoxProportionC.Text = Lignes(7)
                            End If
                        End If

                        Dim indexBiais As Integer
                        If 10 < n Then
                            If Not Lignes(10) = "No Data" Then
                                indexBiais = 0
                                If Lignes(10) = "CA Niveau 1" Or Lignes(10) = "CA Level 1" Then
                                    RadioButtonOutilCalcul.Checked = True
                                    If 11 < n Then TextBoxOutilCalcul.Text = Lignes(11)
                                    LabelCalculCA.Text = TextBoxOutilCalcul.Text
                                ElseIf Lignes(10) = "CA Niveau 2" Or Lignes(10) = "CA Level 2" Then
                                    RadioButtonValeurDefault.Checked = True
                                    If 11 < n Then TextBoxValeurDefault.Text = Lignes(11)
                                ElseIf Lignes(10) = "CA Niveau 3" Or Lignes(10) = "CA Level 3" Then
                                    RadioButtonSaisieDirecte.Checked = True
                                    If 11 < n Then TextBoxSaisieDirecte.Text = Lignes(11)
                                Else
                                    If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                                        TexteErreur = TexteErreur + "Erreur à la ligne 10 sur la saisie du CA" + vbNewLine
                                    Else
                                        TexteErreur = TexteErreur + "Error on line 10 on the CA entry" + vbNewLine
                                    End If
                                End If
                            Else
                                indexBiais = 1
                            End If
                        End If

                        If 12 - indexBiais < n Then
                            If Not Lignes(12 - indexBiais) = "No Data" Then
                                Me.TextBoxNbJourJ.Text = Lignes(12 - indexBiais)
                            End If
                        End If

                        If 13 - indexBiais < n Then
                            If Not Lignes(13 - indexBiais) = "No Data" Then
                                Me.TextBoxDureeVie.Text = Lignes(13 - indexBiais)
                            End If
                        End If

                        If 14 - indexBiais < n Then
                            If Not Lignes(14 - indexBiais) = "No Data" Then
                                Me.TextBoxTauxAccr.Text = Lignes(14 - indexBiais)
                            End If
                        End If

                    ElseIf Lignes(3) = "UnChecked" Then
                        Me.CheckBoxCalculEcas.Checked = False
                        If 4 < n Then
                            If Lignes(4) = "Checked" Then
                                Me.CheckBoxSaisieEcas.Checked = True
                                If 5 < n Then
                                    ' As in the file loader, the text is copied without a "No
                                    ' Data" check, and the change handler then stores it in
                                    ' ParametreNBECAS.
                                    Me.TextBoxSaisieEcas.Text = Lignes(5)
                                End If
                            ElseIf Lignes(4) = "UnChecked" Then
                                Me.CheckBoxSaisieEcas.Checked = False
                            Else
                                If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                                    TexteErreur = TexteErreur + "Ligne 5 du fichier non valide" + vbNewLine
                                Else
                                    TexteErreur = TexteErreur + "Line 5 of the file not valid" + vbNewLine
                                End If
                            End If
                        End If
                    Else
                        If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                            TexteErreur = TexteErreur + "Ligne 4 du fichier non valide" + vbNewLine
                        Else
                            TexteErreur = TexteErreur + "Line 4 of the file not valid" + vbNewLine
                        End If
                    End If
                End If

                If TexteErreur <> "" Then
                    If Langue_Francais Then
                        MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "Erreur survenue lors du chargement du fichier")
                    Else
                        MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "Error when loading the file")
                    End If
                End If
            Else
                If Logiciel_zalbeTor.FHome.ChangeToFrancais.Checked Then
                    TexteErreur = "Le fichier doit commencer par la ligne: Module 2_Objectif de conception"
                Else
                    TexteErreur = "The file must start with the line:  Module 2_Objectif de conception"
                End If
                MsgBox(TexteErreur, MsgBoxStyle.Exclamation, "")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empties every input so that a loader starts from a known blank state. The empty combo text
    ''' is what OuvrirObjectifDeConceptionProjet tests for to detect an unmatched type or class.
    ''' LabelCalculCA and LabelCalculTotal are not touched here.
    ''' </summary>
    Public Sub ReinitialiserFormulaire()
        Me.ComboBoxClasseRoute.SelectedIndex = -1
        ' Setting Text explicitly, after SelectedIndex = -1, is what guarantees the empty text the
        ' project loader relies on.
        Me.ComboBoxClasseRoute.Text = ""
        Me.ComboBoxTypeRoute.SelectedIndex = -1
        Me.ComboBoxTypeRoute.Text = ""

        Me.CheckBoxCalculEcas.Checked = False
        Me.CheckBoxSaisieEcas.Checked = False
        '----------------------------------------------------
        Me.TextBoxDJMA.Text = ""
        Me.TextBoxProportionD.Text = ""
        Me.TextBoxProportionD2.Text = ""
        Me.TextBoxProportionV.Text = ""
        Me.ComboBoxNbVoies.SelectedIndex = -1
        Me.TextBoxProportionC.Text = ""
        '----------------------------------------------------
        Me.RadioButtonOutilCalcul.Checked = False
        Me.TextBoxOutilCalcul.Text = ""

        Me.RadioButtonSaisieDirecte.Checked = False
        Me.TextBoxSaisieDirecte.Text = ""

        Me.RadioButtonValeurDefault.Checked = False
        Me.TextBoxValeurDefault.Text = ""
        '----------------------------------------------------
        Me.TextBoxDureeVie.Text = ""
        Me.TextBoxNbJourJ.Text = ""
        Me.TextBoxTauxAccr.Text = ""
        Me.TextBoxFacAccr.Text = ""
        ' Emptying this box raises its TextChanged handler, which also clears ParametreNBECAS.
        Me.TextBoxSaisieEcas.Text = "" 'Saisie directe des ecas
    End Sub

    ''' <summary>
    ''' Shows the alert for non-numeric text. Empty text is not numeric, so the alert is first shown
    ''' and then hidden by the last check: "abc" shows it, "" hides it. LabelAlerte is shared with
    ''' the other handlers, so the last handler to run decides whether it is visible.
    ''' </summary>
    Private Sub TextBoxOutilCalcul_TextChanged(sender As Object, e As EventArgs) Handles TextBoxOutilCalcul.TextChanged
        If IsNumeric(TextBoxOutilCalcul.Text) Then
            Me.LabelAlerte.Visible = False
        Else
            If FHome.ChangeToFrancais.Checked Then
                Me.LabelAlerte.Text = "La valeur du CA doit être une valeur numérique"
            Else
                Me.LabelAlerte.Text = "The value of the CA must be a numerical value"
            End If
            Me.LabelAlerte.Visible = True
        End If
        If TextBoxOutilCalcul.Text = "" Then
            Me.LabelAlerte.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as TextBoxOutilCalcul_TextChanged, applied to the default CA value box.
    ''' </summary>
    Private Sub TextBoxValeurDefault_TextChanged(sender As Object, e As EventArgs) Handles TextBoxValeurDefault.TextChanged
        If IsNumeric(TextBoxValeurDefault.Text) Then
            Me.LabelAlerte.Visible = False
        Else
            If FHome.ChangeToFrancais.Checked Then
                Me.LabelAlerte.Text = "La valeur du CA doit être une valeur numérique"
            Else
                Me.LabelAlerte.Text = "The value of the CA must be a numerical value"
            End If
            Me.LabelAlerte.Visible = True
        End If
        If TextBoxValeurDefault.Text = "" Then
            Me.LabelAlerte.Visible = False
        End If
    End Sub

    '--------------------------------------
    '--------------------------------------
    Private Sub FNbEcas_closing(sender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        ' Outside a new project, closing is cancelled and the form is only hidden, so this
        ' instance and its values survive to be shown again. The home status light turns yellow
        ' and Valide drops to 0, marking the objectives as needing validation. When NouveauProjet
        ' is True, the close goes ahead normally.
        If CalculSetup.StructureHome.NouveauProjet = False Then
            eventArgs.Cancel = True
            FMessageTemporaire.Show()
            FHome.PictureBoxFeuxObjectifs.Image = My.Resources.FeuJaune
            CalculSetup.StructureObjectifConception.Valide = 0
            Me.Hide()
        End If
    End Sub

    Private Sub ToolStripGuideUtilisateur_Click(sender As Object, e As EventArgs) Handles ToolStripGuideUtilisateur.Click
        Dim helpFilePath As String 'String qui servira à afficher le chemin de l'aide en fonction de la langue utilisée.

        ' The help file is chosen by the interface language, and both files are looked for next to
        ' the executable.
        If FHome.ChangeToFrancais.Checked Then
            helpFilePath = System.IO.Path.Combine(Application.StartupPath, "zalbetor_ME_FR.chm")
        Else
            helpFilePath = System.IO.Path.Combine(Application.StartupPath, "zalbetor_ME_EN.chm")
        End If
        ' Opens the same topic page in either language's help file.
        Help.ShowHelp(Me.ParentForm, helpFilePath, HelpNavigator.Topic, "MODULE2Objectifsdeconception.htm")
    End Sub

    '--------------------------------------
    Private Sub FNbEcas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        ' Setting TopMost on and then off brings the window to the front without keeping it above
        ' other windows.
        Me.TopMost = True
        Me.TopMost = False
        language()
        'Iniatilise choix voies
        Me.ComboBoxTypeRoute.SelectedIndex = 0
    End Sub

End Class
