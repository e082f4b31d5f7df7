Option Compare Text

''' <summary>
''' Dialog for the project's general information. Validation hides the form instead of closing it,
''' so its controls keep the entered values between uses. Results go to StructureModule1 and
''' StructureInformationSauvegardeProjet, and the ranges of the FStructure and FGel controls are set
''' from here.
''' </summary>
Public Class FInformationGenerale

    Dim WorkingDir As String ' contient la valeur du chemin d'accès par défaut du fichier de code modifié

    ''' <summary>
    ''' Contains compares characters exactly, not under Option Compare Text, so both cases of each
    ''' letter have to be listed. None of \ / : * ? " &lt; &gt; |, which Windows forbids in file
    ''' names, is in the list.
    ''' </summary>
    Private ReadOnly AllowedKeys As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789,'.Ééà;!$%&()-_+=[]{}# "

    'lorsqu'il y a chargement de la form information générale

    Private Sub FInformationGenerale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This runs only on the first show of this instance, so reopening after Hide keeps the
        ' date the user picked. Now includes the time of day, which later appears in the summary.
        DateTimePickerProjet.Value = Now() ' je met le champ date à la date en cours

        ' The default folder is set only when
        ' StructureInformationSauvegardeProjet.InformationValide is 0; otherwise TextBoxDossier
        ' keeps its designer text, which is empty.
        If StructureInformationSauvegardeProjet.InformationValide = 0 Then 'fichier déjà sauvegardé
            ' ChDir changes the process-wide current directory to the program folder, so relative
            ' paths opened anywhere in the program afterwards resolve there.
            ChDir(My.Application.Info.DirectoryPath)
            WorkingDir = My.Application.Info.DirectoryPath
            ' Makes sure WorkingDir ends with a backslash, e.g. "C:\Prog" becomes "C:\Prog\"; a
            ' path that already ends in "\" is left as is.
            If Strings.Right(WorkingDir, 1) <> "\" Then
                'Traitement  du champ WorkingDir pour s'assurer que la chaine se termine toujours par \
                WorkingDir = WorkingDir & "\"
            End If
            ' Only the text is set here; the folder is not created or checked.
            TextBoxDossier.Text = My.Application.Info.DirectoryPath & "\" & "Projets i3CME"
        End If

        ' Load fires only once for this instance, so the window is centred on its first showing
        ' only. When it is hidden and shown again, it comes back wherever the user last left it.
        CenterToScreen()
        TopMost = True ' afficher par dessus les autres fenêtres
        ' Setting TopMost and clearing it at once brings the window to the front without keeping
        ' it above other windows.
        TopMost = False ' nécessaire pour que la fenêtre soit en avant des autres choix

        'appel du sous-programme de langue
        language()

    End Sub

    ''' <summary>
    ''' Unless StructureHome.NouveauProjet is True, the close is cancelled and the form is hidden
    ''' instead, so this instance keeps the values typed in. The module is then marked invalid and
    ''' its light turned yellow, even if it was validated before. When NouveauProjet is True the
    ''' close goes through normally.
    ''' </summary>
    Private Sub FInformationGenerale_closing(sender As Object, eventArgs As FormClosingEventArgs) Handles MyBase.FormClosing
        'si ce n'est pas un nouveau projet
        If Not StructureHome.NouveauProjet Then
            'message exit
            eventArgs.Cancel = True
            ' Show is modeless, so the message form opens and this handler goes on at once. The
            ' light and the state below change without waiting for the user to dismiss the
            ' message.
            FMessageTemporaire.Show()
            ' The light turns yellow even when the form was validated earlier, while
            ' StructureModule1 still holds the values from that last validation.
            FHome.PictureBoxFeuxInformation.Image = My.Resources.FeuJaune
            ' Only the validate button puts Valide back to 1, and it does so after copying the
            ' controls again and rebuilding the summary text.
            StructureModule1.Valide = 0
            ' The close was cancelled, so hiding is what takes the window off the screen. The next
            ' Show reuses this same instance, so Load and language() do not run again, and the
            ' captions stay in the language that was in force at the first load.
            Me.Hide()
        End If
    End Sub

    'bouton modifier pour modifier le dossier de sauvegarde du projet
    Private Sub ButtonModifierDossier_Click(sender As Object, e As EventArgs) Handles ButtonModifierDossier.Click

        ' The folder button and the folder box start hidden in the designer. The current folder
        ' text is not passed to the dialog, so it opens at its default location.
        Dim FolderDialogPath As New FolderBrowserDialog

        ' The description follows the same language switch as the captions. It is read on each
        ' click, but the switch on FHome is disabled from this form's first load, so the user
        ' cannot change the language between the load and the click.
        If FHome.ChangeToFrancais.Checked Then
            FolderDialogPath.Description = "Selectionner le dossier ou sera sauvegardé le projet"
        Else
            FolderDialogPath.Description = "Select the folder where the project will be saved"
        End If

        ' Cancelling leaves the previous folder in place.
        If FolderDialogPath.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the text box changes here. StructureModule1.DossierDeSauvegarde and
            ' StructureInformationSauvegardeProjet.DossierSauvegarde take the new path only when
            ' the module is validated, so hiding the form without validating leaves them with the
            ' older path.
            TextBoxDossier.Text = FolderDialogPath.SelectedPath
        End If

    End Sub

    'modification du nom du projet pour enlever tous les characters interdit
    Private Sub TextBoxNomProjet_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxNomProjet.KeyPress
        ' A copy of the typed character, used by the two early checks. The final test reads
        ' e.KeyChar directly, which holds the same value.
        Dim keyPressed As Char = e.KeyChar

        ' Enter is left unhandled and goes on to the default processing.
        If keyPressed = Convert.ToChar(Keys.Enter) Then
            ' Returning leaves e.Handled at its default of False. Enter is not in AllowedKeys
            ' either, so it gets past only because of this exit.
            Return
        End If

        ' Backspace is not in AllowedKeys, so without this early exit the last test would block
        ' it.
        If keyPressed = Convert.ToChar(Keys.Back) Then
            'backspace pressed
            e.Handled = False
            ' Setting Handled to False only restates the default. Because Backspace deletes
            ' normally, the name box can still be emptied, which both TextChanged and the validate
            ' button handle.
            Return
        End If

        ' Ctrl+V arrives as character 22. A paste is allowed only if every clipboard character is
        ' in AllowedKeys; a single other character, a line break included, blocks the whole paste
        ' rather than filtering it. An empty clipboard passes, because All is True when there are
        ' no characters.
        If keyPressed = Convert.ToChar(22) Then
            'paste pressed
            'does the clipboard contains ONLY allowed keys (or eventually Backspace)
            e.Handled = Not Clipboard.GetText().All(Function(c)

                                                        ' The lambda runs once for each clipboard character,
                                                        ' and All stops at the first one that fails. For
                                                        ' example, pasting "Route 12/A" stops at "/" and the
                                                        ' whole paste is blocked, while "Route 12-A" passes
                                                        ' in full.
                                                        Return AllowedKeys.Contains(c)

                                                    End Function)

            ' The early return keeps character 22 away from the final test, which would otherwise
            ' always block it because it is not in AllowedKeys. With Handled left False, the key
            ' goes on to the text box's own paste handling.
            Return
        End If

        ' Every other key, including accented letters other than É, é and à, is swallowed by
        ' marking it handled.
        e.Handled = Not AllowedKeys.Contains(e.KeyChar)

    End Sub

    ''' <summary>
    ''' Clears the red error note as soon as the name is non-empty. Emptying the box again does not
    ''' bring the error back until the next validation.
    ''' </summary>
    Private Sub TextBoxNomProjet_TextChanged(sender As Object, e As EventArgs) Handles TextBoxNomProjet.TextChanged
        ' The test is only against the empty string, so a name of one to three spaces clears the
        ' note here even though the validate button still rejects that name. TextChanged also
        ' fires after a paste and when the text is set from code.
        If TextBoxNomProjet.Text <> "" Then
            If FHome.ChangeToFrancais.Checked Then
                ' This is the same neutral caption that language() sets at load, so a cleared note
                ' looks as it did when the form first opened.
                LabelRemarque.Text = "Remarque : Aucun"
            Else
                LabelRemarque.Text = "Note: None"
            End If
            ' Undoes the red colour the validate button sets for a missing name; without it the
            ' neutral text would stay red.
            LabelRemarque.ForeColor = Color.Black
            ' Visible is set here and on a failed validation alike, so the label shows whichever
            ' of the two messages was written last.
            LabelRemarque.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies every control into StructureModule1 and overwrites the previous values, empty text
    ''' included.
    ''' </summary>
    Private Sub SauvegardeModuleInformationGenerale()

        ' Text is copied as it is, with no trimming, so leading or trailing spaces in the name
        ' reach the summary unchanged; for example, " Pont " is printed with its spaces.
        StructureModule1.NomDuProjet = TextBoxNomProjet.Text
        ' The whole DateTime value from the picker is stored, time part included, so the summary
        ' can print more than the calendar day.
        StructureModule1.DateDuProjet = DateTimePickerProjet.Value
        StructureModule1.ChargeDeProjet = TextBoxChargeProjet.Text
        ' This is whatever the folder box shows at validation: the default path set in Load, a
        ' folder picked through the dialog, or the designer text when Load skipped the default.
        StructureModule1.DossierDeSauvegarde = TextBoxDossier.Text
        StructureModule1.Ville = TextBoxVille.Text
        StructureModule1.Secteur = TextBoxSecteur.Text
        StructureModule1.NomRue = TextBoxNomRue.Text
        ' TextBoxDT feeds DivisionTerritoriale. Each control must stay paired with its own field,
        ' because the summary prints every field under a fixed caption.
        StructureModule1.DivisionTerritoriale = TextBoxDT.Text
        StructureModule1.Chainage = TextBoxChainage.Text
        StructureModule1.AutreRepere = TextBoxAutreRepere.Text
        ' Note is the last field copied. A new control has to be added here and in both language
        ' branches of EcritureTexteResultat, or its value is stored but never printed.
        StructureModule1.Note = TextBoxNote.Text

    End Sub

    ''' <summary>
    ''' Builds the summary from StructureModule1, not from the controls, so
    ''' SauvegardeModuleInformationGenerale must run first or the previous validation's values are
    ''' written. Name, date, manager and city always give a line, with a fallback text when empty;
    ''' the other fields are left out when empty. For example, in French an empty manager gives
    ''' "Chargé de projet: Pas d'information", and an empty sector adds no line at all.
    ''' </summary>
    Private Sub EcritureTexteResultat()
        ' The text starts empty and grows with +=, and each added line ends with vbNewLine, so the
        ' finished summary ends with a line break. There are at most twelve lines: title, rule,
        ' four fixed fields and six optional ones.
        Dim EcritureFichierResultatInformationGenerale As String = ""

        ' Both branches write the same twelve possible lines in the same order, each with its own
        ' captions. A field added to or removed from one branch has to be handled in the other as
        ' well.
        If FHome.ChangeToFrancais.Checked Then
            'langue français

            EcritureFichierResultatInformationGenerale += "                    Informations générales au projet                " + vbNewLine
            ' The dashed rule is the same in both languages. The title above it is padded with
            ' fixed runs of spaces rather than aligned from its length.
            EcritureFichierResultatInformationGenerale += "-----------------------------------------------------------------------" + vbNewLine

            With StructureModule1
                ' The validate handler calls this method only after its name check, so from there
                ' the name is never empty and the Else line is written. The fallback text applies
                ' only if the method is reached with an empty name.
                If .NomDuProjet = "" Then
                    EcritureFichierResultatInformationGenerale += "Nom du projet: le projet n'a pas de nom" + vbNewLine
                Else
                    ' + binds more tightly than &, so the name and the line break are joined
                    ' first. With String operands this gives the same text as joining from left to
                    ' right.
                    EcritureFichierResultatInformationGenerale += "Nom du projet: " & .NomDuProjet + vbNewLine
                End If
                ' The Date is turned into text with the current culture's default format. The
                ' picker holds Now from load, so the time of day is printed too, unless it is
                ' exactly midnight.
                EcritureFichierResultatInformationGenerale += "Projet réalisé le : " & .DateDuProjet & vbNewLine
                ' An empty manager still produces a line. As a result the title, rule, name, date,
                ' manager and city lines are always the first six, whatever was typed.
                If .ChargeDeProjet = "" Then
                    EcritureFichierResultatInformationGenerale += "Chargé de projet: Pas d'information" + vbNewLine
                Else
                    EcritureFichierResultatInformationGenerale += "Chargé de projet: " & .ChargeDeProjet + vbNewLine
                End If
                ' City is the last field with a fallback text; from the sector on, each field is
                ' printed only when it is not empty.
                If .Ville = "" Then
                    EcritureFichierResultatInformationGenerale += "Ville: Pas d'information" + vbNewLine
                Else
                    EcritureFichierResultatInformationGenerale += "Ville: " & .Ville + vbNewLine
                End If
                ' A sector made only of spaces is not empty under this test, so it is printed; for
                ' example, three spaces give "Secteur:" followed by those spaces.
                If .Secteur <> "" Then
                    EcritureFichierResultatInformationGenerale += "Secteur: " & .Secteur + vbNewLine
                End If
                If .NomRue <> "" Then
                    EcritureFichierResultatInformationGenerale += "Rue: " & .NomRue + vbNewLine
                End If
                ' The caption is spelled out in full, while the control it comes from is
                ' TextBoxDT.
                If .DivisionTerritoriale <> "" Then
                    EcritureFichierResultatInformationGenerale += "Division territoriale: " & .DivisionTerritoriale + vbNewLine
                End If
                ' The English branch prints this field as "Progressive", the same word language()
                ' gives the chainage label in English.
                If .Chainage <> "" Then
                    EcritureFichierResultatInformationGenerale += "Chainage: " & .Chainage + vbNewLine
                End If
                If .AutreRepere <> "" Then
                    EcritureFichierResultatInformationGenerale += "Autre repère: " & .AutreRepere + vbNewLine
                End If
                ' The note goes last and is printed as typed, so any line breaks inside it carry
                ' straight into the summary.
                If .Note <> "" Then
                    EcritureFichierResultatInformationGenerale += "Note: " & .Note + vbNewLine
                End If
            End With
        Else
            'langue anglaise

            EcritureFichierResultatInformationGenerale += "                    General information about the project                " + vbNewLine
            ' Same rule as in French, so both summaries have the same layout apart from the
            ' captions.
            EcritureFichierResultatInformationGenerale += "-----------------------------------------------------------------------" + vbNewLine

            With StructureModule1
                If .NomDuProjet = "" Then
                    ' As in French, the validate button's check keeps an empty name from reaching
                    ' this fallback.
                    EcritureFichierResultatInformationGenerale += "Project name: the project has no name" + vbNewLine
                Else
                    EcritureFichierResultatInformationGenerale += "Project name: " & .NomDuProjet + vbNewLine
                End If
                ' Neither branch chooses a date format, so this date follows the culture the
                ' program runs under, not the language chosen on FHome. A French summary on an
                ' English-culture system prints the date in English order.
                EcritureFichierResultatInformationGenerale += "Project completed on : " & .DateDuProjet & vbNewLine
                If .ChargeDeProjet = "" Then
                    EcritureFichierResultatInformationGenerale += "Project Manager: No information" + vbNewLine
                Else
                    EcritureFichierResultatInformationGenerale += "Project Manager: " & .ChargeDeProjet + vbNewLine
                End If
                If .Ville = "" Then
                    EcritureFichierResultatInformationGenerale += "City: No information" + vbNewLine
                Else
                    EcritureFichierResultatInformationGenerale += "City: " & .Ville + vbNewLine
                End If
                If .Secteur <> "" Then
                    EcritureFichierResultatInformationGenerale += "Sector: " & .Secteur + vbNewLine
                End If
                If .NomRue <> "" Then
                    EcritureFichierResultatInformationGenerale += "Road: " & .NomRue + vbNewLine
                End If
                If .DivisionTerritoriale <> "" Then
                    EcritureFichierResultatInformationGenerale += "Territorial division: " & .DivisionTerritoriale + vbNewLine
                End If
                If .Chainage <> "" Then
                    EcritureFichierResultatInformationGenerale += "Progressive: " & .Chainage + vbNewLine
                End If
                If .AutreRepere <> "" Then
                    ' The summary caption "Other benchmark" differs from the text language() gives
                    ' LabelAutreRepere, "Other project milestones". The two are set separately and
                    ' do not follow each other.
                    EcritureFichierResultatInformationGenerale += "Other benchmark: " & .AutreRepere + vbNewLine
                End If
                If .Note <> "" Then
                    ' The English caption is plural, "Notes:", while the French branch prints
                    ' "Note:".
                    EcritureFichierResultatInformationGenerale += "Notes: " & .Note + vbNewLine
                End If
            End With
        End If


        ' The whole summary replaces EcritureResultat on each validation; nothing from an earlier
        ' run is kept.
        StructureModule1.EcritureResultat = EcritureFichierResultatInformationGenerale
    End Sub


    'bouton valider
    Private Sub BoutonValiderInformation_Click_1(sender As Object, e As EventArgs) Handles BoutonValiderInformation.Click

        ' The variable is set to "" and then overwritten at once; only the text present at the
        ' moment of the click is checked.
        Dim TexteNomProjet As String = ""
        TexteNomProjet = TextBoxNomProjet.Text

        Dim DossierSauvegarde As String = TextBoxDossier.Text
        'Vérification que le nom du projet a été entrer

        If TexteNomProjet = "" Or TexteNomProjet = " " Or TexteNomProjet = "  " Or TexteNomProjet = "   " Then
            ' Reached for an empty name or one made of one, two or three spaces. The test compares
            ' whole strings, so any other text passes. Here nothing is saved and the module keeps
            ' its previous validation state.
            If FHome.ChangeToFrancais.Checked Then
                ' This message stays until a non-empty name is typed; TextChanged then puts the
                ' neutral note back.
                LabelRemarque.Text = "Remarque : Il est nécessaire d'entrer au moins un nom au projet pour valider le formulaire"
            Else
                LabelRemarque.Text = "Note: It is necessary to enter at least one name to the project to validate the form"
            End If
            ' Red marks the failure. TextChanged resets the colour to black as soon as the name
            ' box holds any text.
            LabelRemarque.ForeColor = Color.Red
            LabelRemarque.Visible = True
        Else

            ' The limits are applied on every validation, so the last state of the check box wins:
            ' unchecking it and validating again restores the normal ranges.
            If CheckBoxResearch.Checked Then
                ' Utilisation à des fins de recherche -> pas de limitation des valeurs d'entrée pour les matériaux de chaussée
                If FHome.ChangeToFrancais.Checked Then
                    ' MsgBox is modal, so the limits change only after the user closes it. The
                    ' message offers only an OK button; the way back to normal limits is to
                    ' uncheck the box and validate again.
                    MsgBox("Vous avez sélectionné l'option d'utiliser le logiciel à des fins de recherche." & vbCrLf & "Cela supprimera les limites de valeur d'entrée pour les matériaux de chaussée.")
                Else
                    MsgBox("You have selected the option to use the software for research purposes." & vbCrLf & "This will remove the input value limitations for pavement materials.")
                End If
                ' The message appears on each validation made with the box checked, before any
                ' range is changed.
                valoreslimite(0)
            Else
                ' Utilisation normale du logiciel
                valoreslimite(1)
            End If

            'enregistrement des données au niveau du module
            SauvegardeModuleInformationGenerale()

            'écriture du fichier de résultat
            EcritureTexteResultat()

            ' The green light and Valide = 1 are set only after the save and the summary have run.
            FHome.PictureBoxFeuxInformation.Image = My.Resources.FeuVert
            ' Once set, Valide stays 1 until FormClosing runs with StructureHome.NouveauProjet
            ' False, which puts it back to 0.
            StructureModule1.Valide = 1
            ' DossierSauvegarde was read before the name check but is stored only once the check
            ' passes. It is the same text already copied to StructureModule1.DossierDeSauvegarde.
            StructureInformationSauvegardeProjet.DossierSauvegarde = DossierSauvegarde

            ' Hide, not Close, so FormClosing does not run and the green light and Valide = 1 set
            ' just above are kept. Load will not run again when the form is shown next.
            Me.Hide()

        End If

    End Sub

    ''' <summary>
    ''' Called from Load. It sets every caption in the language chosen on FHome and overrides the
    ''' designer texts, so a caption changed only in the designer is replaced here. It returns no
    ''' value.
    ''' </summary>
    Function language()
        'sous programme permettant de changer la langue
        If FHome.ChangeToFrancais.Checked Then
            'form info générale
            Me.Text = "Information générale du projet"
            ' Load runs before the form is first shown, so the designer captions of these group
            ' boxes and labels are never seen; what appears is always the text set here.
            GroupBoxCaracteristique.Text = "Caractéristique du projet"
            LabelNom.Text = "Nom du projet"
            LabelChargeProjet.Text = "Chargé de projet"
            ' Label1 carries the save-folder caption; it is the label to edit for that text,
            ' whatever its designer name suggests.
            Label1.Text = "Dossier de sauvegarde du projet"
            LabelDate.Text = "Date du projet"
            ButtonModifierDossier.Text = "Modifier"
            GroupBoxLocalisationProjet.Text = "Localisation du projet"
            LabelVille.Text = "Ville"
            LabelNomRue.Text = "Nom ou n° de la route"
            ' The control is named LabelChaînage, with the accent, while the caption it shows is
            ' written without the circumflex.
            LabelChaînage.Text = "Chainage"
            LabelSecteur.Text = "Secteur"
            LabelDivisionTerritoriale.Text = "Division territoriale"
            LabelAutreRepere.Text = "Autre repère au projet"
            ' Sets the note to the neutral text in the chosen language. This runs only from Load,
            ' so a red message shown later is not cleared by it.
            LabelRemarque.Text = "Remarque : Aucun"
            ' vbCrLf splits the button caption over two lines; the space before it stays at the
            ' end of the first line.
            BoutonValiderInformation.Text = "VALIDER " & vbCrLf & "LE MODULE"
            ' Only the caption is set. Whether the box is checked is left as the designer or the
            ' user left it, and it takes effect at the next validation.
            CheckBoxResearch.Text = "Utiliser des logiciels à des fins de recherche"

        Else
            'form info générale
            Me.Text = "General information about the project"
            ' The English captions mirror the French ones one for one. A control captioned in only
            ' one branch would keep its designer text in the other language.
            GroupBoxCaracteristique.Text = "Characteristic of the project"
            LabelNom.Text = "Project name"
            LabelChargeProjet.Text = "Project Manager"
            Label1.Text = "Project saving folder"
            LabelDate.Text = "Project date"
            ButtonModifierDossier.Text = "Edit"
            GroupBoxLocalisationProjet.Text = "Project location"
            LabelVille.Text = "City"
            LabelNomRue.Text = "Route name or number"
            LabelChaînage.Text = "Progressive"
            LabelSecteur.Text = "Sector"
            LabelDivisionTerritoriale.Text = "Territorial division"
            LabelAutreRepere.Text = "Other project milestones"
            LabelRemarque.Text = "Note: None"
            BoutonValiderInformation.Text = "VALIDATE " & vbCrLf & "THE MODULE"
            CheckBoxResearch.Text = "Use software for research purposes"

        End If

        ' Both language choices on FHome are disabled once this form loads. The captions above are
        ' set from Load, so they stay in the language chosen at that moment.
        FHome.ChangeToAnglais.Enabled = False
        ' With both switches disabled, the folder dialog text, the summary and the captions all
        ' read one fixed ChangeToFrancais.Checked value, so they agree with one another.
        FHome.ChangeToFrancais.Enabled = False

    End Function

    'fonction de limitation des entrée du logiciel
    Private Sub valoreslimite(ByVal i As Integer)

        ' Any value other than 0 applies the normal limits. Each of the ten layers has one block
        ' in each branch, with the FStructure thickness and Poisson first and then the FGel
        ' fields. A field that is added or renamed must be changed in all twenty blocks.
        If i = 0 Then
            'pas de limite
            'Module1
            'module1 limite des entrées pour le gel
            'FStructure
            FStructure.NumericUpDownEpaisseur1.Increment = 1
            ' Minimum is 0 in both modes, so switching between them never raises a value. Only the
            ' Maximum settings can change a value already entered, and in this branch they only
            ' rise.
            FStructure.NumericUpDownEpaisseur1.Minimum = 0
            ' Minimum stays 0 in both modes, so negative values are never accepted; 999999999 is
            ' the ceiling in this mode.
            FStructure.NumericUpDownEpaisseur1.Maximum = 999999999
            ' The Poisson step is 0.01 in both modes, so only the ceiling differs. From 0.49 one
            ' up-arrow gives 0.5, where the normal limits stop it, while here the arrows can carry
            ' on to 1.
            FStructure.NumericUpDownPoisson1.Increment = 0.01
            FStructure.NumericUpDownPoisson1.Minimum = 0
            ' Poisson keeps a ceiling of 1 even here, while normal mode stops at 0.5, the upper
            ' bound for an isotropic material.
            FStructure.NumericUpDownPoisson1.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur1.Increment = 1
            ' FGel.TextBoxEpaisseur1 is set through Increment, Minimum and Maximum like the
            ' NumericUpDown fields. It gets the same thickness limits as
            ' FStructure.NumericUpDownEpaisseur1 in both modes, step included.
            FGel.TextBoxEpaisseur1.Minimum = 0
            ' Raising a Maximum leaves the current Value as it is, so entering research mode never
            ' changes a number already entered. It only lets larger numbers be typed or reached
            ' with the arrows.
            FGel.TextBoxEpaisseur1.Maximum = 999999999
            ' Every FGel field from here to the end of the layer steps by 1 in both modes. Among
            ' the FGel fields, only the thickness step changes, from 1 here to 10 under normal
            ' limits.
            FGel.NumericUpDownVolumique1.Increment = 1
            FGel.NumericUpDownVolumique1.Minimum = 0
            FGel.NumericUpDownVolumique1.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS1.Increment = 1
            FGel.NumericUpDownVolumiqueS1.Minimum = 0
            FGel.NumericUpDownVolumiqueS1.Maximum = 999999999
            FGel.NumericUpDownTeneurEau1.Increment = 1
            FGel.NumericUpDownTeneurEau1.Minimum = 0
            FGel.NumericUpDownTeneurEau1.Maximum = 999999999
            FGel.NumericUpDownSS1.Increment = 1
            FGel.NumericUpDownSS1.Minimum = 0
            FGel.NumericUpDownSS1.Maximum = 999999999
            FGel.NumericUpDownKs1.Increment = 1
            FGel.NumericUpDownKs1.Minimum = 0
            ' Increment only sets how far the arrows move the value; a typed number need not be a
            ' multiple of it. With a step of 1, a typed 37 is kept as entered, and one up-arrow
            ' makes it 38.
            FGel.NumericUpDownKs1.Maximum = 999999999
            FGel.NumericUpDownChi1.Increment = 1
            FGel.NumericUpDownChi1.Minimum = 0
            FGel.NumericUpDownChi1.Maximum = 999999999
            FGel.NumericUpDownNu1.Increment = 1
            FGel.NumericUpDownNu1.Minimum = 0
            FGel.NumericUpDownNu1.Maximum = 999999999
            FGel.NumericUpDownKappaU1.Increment = 1
            FGel.NumericUpDownKappaU1.Minimum = 0
            FGel.NumericUpDownKappaU1.Maximum = 999999999
            FGel.NumericUpDownKappaF1.Increment = 1
            FGel.NumericUpDownKappaF1.Minimum = 0
            ' KappaU1 and KappaF1 get identical settings in both modes but are separate controls,
            ' so any change of limit has to be written for each of them.
            FGel.NumericUpDownKappaF1.Maximum = 999999999
            FGel.NumericUpDownA1.Increment = 1
            FGel.NumericUpDownA1.Minimum = 0
            FGel.NumericUpDownA1.Maximum = 999999999
            FGel.NumericUpDownSPo1.Increment = 1
            FGel.NumericUpDownSPo1.Minimum = 0
            FGel.NumericUpDownSPo1.Maximum = 999999999
            FGel.NumericUpDownSr1.Increment = 1
            FGel.NumericUpDownSr1.Minimum = 0
            ' Sr1, like every FGel field after SS1, has a normal ceiling of only 100. A value such
            ' as 180 entered here is kept now, but it becomes 100 once normal limits are applied.
            FGel.NumericUpDownSr1.Maximum = 999999999
            FGel.NumericUpDownLf1.Increment = 1
            FGel.NumericUpDownLf1.Minimum = 0
            FGel.NumericUpDownLf1.Maximum = 999999999
            FGel.NumericUpDownKu1.Increment = 1
            FGel.NumericUpDownKu1.Minimum = 0
            FGel.NumericUpDownKu1.Maximum = 999999999
            FGel.NumericUpDownKf1.Increment = 1
            FGel.NumericUpDownKf1.Minimum = 0
            ' Kf1 ends layer 1. Each of the ten blocks sets the same fifty-four properties, six on
            ' FStructure and forty-eight on FGel, in the same order.
            FGel.NumericUpDownKf1.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur2.Increment = 1
            ' Layer 2 begins. The blocks differ only in the number at the end of each control
            ' name, from 1 to 10, and within a block that number is the same on FStructure and on
            ' FGel.
            FStructure.NumericUpDownEpaisseur2.Minimum = 0
            FStructure.NumericUpDownEpaisseur2.Maximum = 999999999
            FStructure.NumericUpDownPoisson2.Increment = 0.01
            FStructure.NumericUpDownPoisson2.Minimum = 0
            ' In this branch the Poisson fields are the only ones not raised to 999999999; each
            ' one stops at 1.
            FStructure.NumericUpDownPoisson2.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur2.Increment = 1
            FGel.TextBoxEpaisseur2.Minimum = 0
            FGel.TextBoxEpaisseur2.Maximum = 999999999
            FGel.NumericUpDownVolumique2.Increment = 1
            FGel.NumericUpDownVolumique2.Minimum = 0
            FGel.NumericUpDownVolumique2.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS2.Increment = 1
            FGel.NumericUpDownVolumiqueS2.Minimum = 0
            FGel.NumericUpDownVolumiqueS2.Maximum = 999999999
            FGel.NumericUpDownTeneurEau2.Increment = 1
            FGel.NumericUpDownTeneurEau2.Minimum = 0
            FGel.NumericUpDownTeneurEau2.Maximum = 999999999
            FGel.NumericUpDownSS2.Increment = 1
            FGel.NumericUpDownSS2.Minimum = 0
            FGel.NumericUpDownSS2.Maximum = 999999999
            FGel.NumericUpDownKs2.Increment = 1
            FGel.NumericUpDownKs2.Minimum = 0
            FGel.NumericUpDownKs2.Maximum = 999999999
            FGel.NumericUpDownChi2.Increment = 1
            FGel.NumericUpDownChi2.Minimum = 0
            FGel.NumericUpDownChi2.Maximum = 999999999
            FGel.NumericUpDownNu2.Increment = 1
            FGel.NumericUpDownNu2.Minimum = 0
            FGel.NumericUpDownNu2.Maximum = 999999999
            FGel.NumericUpDownKappaU2.Increment = 1
            FGel.NumericUpDownKappaU2.Minimum = 0
            FGel.NumericUpDownKappaU2.Maximum = 999999999
            FGel.NumericUpDownKappaF2.Increment = 1
            FGel.NumericUpDownKappaF2.Minimum = 0
            ' KappaF2 takes the same research ceiling as its neighbours; no FGel field gets a
            ' bound of its own in this mode.
            FGel.NumericUpDownKappaF2.Maximum = 999999999
            FGel.NumericUpDownA2.Increment = 1
            FGel.NumericUpDownA2.Minimum = 0
            FGel.NumericUpDownA2.Maximum = 999999999
            FGel.NumericUpDownSPo2.Increment = 1
            FGel.NumericUpDownSPo2.Minimum = 0
            FGel.NumericUpDownSPo2.Maximum = 999999999
            FGel.NumericUpDownSr2.Increment = 1
            FGel.NumericUpDownSr2.Minimum = 0
            FGel.NumericUpDownSr2.Maximum = 999999999
            FGel.NumericUpDownLf2.Increment = 1
            FGel.NumericUpDownLf2.Minimum = 0
            FGel.NumericUpDownLf2.Maximum = 999999999
            FGel.NumericUpDownKu2.Increment = 1
            FGel.NumericUpDownKu2.Minimum = 0
            FGel.NumericUpDownKu2.Maximum = 999999999
            FGel.NumericUpDownKf2.Increment = 1
            FGel.NumericUpDownKf2.Minimum = 0
            ' Kf2 ends layer 2. No block reads anything another block sets, so the result does not
            ' depend on the order in which the layers are handled.
            FGel.NumericUpDownKf2.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur3.Increment = 1
            FStructure.NumericUpDownEpaisseur3.Minimum = 0
            ' FStructure's layer 3 thickness accepts up to 999999999 here, so a typed 20000 stays
            ' as entered for as long as research mode lasts.
            FStructure.NumericUpDownEpaisseur3.Maximum = 999999999
            FStructure.NumericUpDownPoisson3.Increment = 0.01
            FStructure.NumericUpDownPoisson3.Minimum = 0
            FStructure.NumericUpDownPoisson3.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur3.Increment = 1
            FGel.TextBoxEpaisseur3.Minimum = 0
            FGel.TextBoxEpaisseur3.Maximum = 999999999
            FGel.NumericUpDownVolumique3.Increment = 1
            FGel.NumericUpDownVolumique3.Minimum = 0
            FGel.NumericUpDownVolumique3.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS3.Increment = 1
            FGel.NumericUpDownVolumiqueS3.Minimum = 0
            FGel.NumericUpDownVolumiqueS3.Maximum = 999999999
            FGel.NumericUpDownTeneurEau3.Increment = 1
            FGel.NumericUpDownTeneurEau3.Minimum = 0
            FGel.NumericUpDownTeneurEau3.Maximum = 999999999
            FGel.NumericUpDownSS3.Increment = 1
            FGel.NumericUpDownSS3.Minimum = 0
            FGel.NumericUpDownSS3.Maximum = 999999999
            FGel.NumericUpDownKs3.Increment = 1
            FGel.NumericUpDownKs3.Minimum = 0
            ' Ks3 takes the research ceiling here, so a value such as 250 is accepted; the normal
            ' limits would bring it down to 100.
            FGel.NumericUpDownKs3.Maximum = 999999999
            FGel.NumericUpDownChi3.Increment = 1
            FGel.NumericUpDownChi3.Minimum = 0
            FGel.NumericUpDownChi3.Maximum = 999999999
            FGel.NumericUpDownNu3.Increment = 1
            FGel.NumericUpDownNu3.Minimum = 0
            FGel.NumericUpDownNu3.Maximum = 999999999
            FGel.NumericUpDownKappaU3.Increment = 1
            FGel.NumericUpDownKappaU3.Minimum = 0
            FGel.NumericUpDownKappaU3.Maximum = 999999999
            FGel.NumericUpDownKappaF3.Increment = 1
            FGel.NumericUpDownKappaF3.Minimum = 0
            FGel.NumericUpDownKappaF3.Maximum = 999999999
            FGel.NumericUpDownA3.Increment = 1
            FGel.NumericUpDownA3.Minimum = 0
            FGel.NumericUpDownA3.Maximum = 999999999
            FGel.NumericUpDownSPo3.Increment = 1
            FGel.NumericUpDownSPo3.Minimum = 0
            FGel.NumericUpDownSPo3.Maximum = 999999999
            FGel.NumericUpDownSr3.Increment = 1
            FGel.NumericUpDownSr3.Minimum = 0
            FGel.NumericUpDownSr3.Maximum = 999999999
            FGel.NumericUpDownLf3.Increment = 1
            FGel.NumericUpDownLf3.Minimum = 0
            FGel.NumericUpDownLf3.Maximum = 999999999
            FGel.NumericUpDownKu3.Increment = 1
            FGel.NumericUpDownKu3.Minimum = 0
            FGel.NumericUpDownKu3.Maximum = 999999999
            FGel.NumericUpDownKf3.Increment = 1
            FGel.NumericUpDownKf3.Minimum = 0
            FGel.NumericUpDownKf3.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur4.Increment = 1
            FStructure.NumericUpDownEpaisseur4.Minimum = 0
            FStructure.NumericUpDownEpaisseur4.Maximum = 999999999
            FStructure.NumericUpDownPoisson4.Increment = 0.01
            FStructure.NumericUpDownPoisson4.Minimum = 0
            FStructure.NumericUpDownPoisson4.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur4.Increment = 1
            FGel.TextBoxEpaisseur4.Minimum = 0
            FGel.TextBoxEpaisseur4.Maximum = 999999999
            FGel.NumericUpDownVolumique4.Increment = 1
            FGel.NumericUpDownVolumique4.Minimum = 0
            FGel.NumericUpDownVolumique4.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS4.Increment = 1
            FGel.NumericUpDownVolumiqueS4.Minimum = 0
            FGel.NumericUpDownVolumiqueS4.Maximum = 999999999
            FGel.NumericUpDownTeneurEau4.Increment = 1
            FGel.NumericUpDownTeneurEau4.Minimum = 0
            FGel.NumericUpDownTeneurEau4.Maximum = 999999999
            FGel.NumericUpDownSS4.Increment = 1
            FGel.NumericUpDownSS4.Minimum = 0
            FGel.NumericUpDownSS4.Maximum = 999999999
            FGel.NumericUpDownKs4.Increment = 1
            ' Ks4 steps by 1 in both modes, so from 99 one up-arrow gives 100 under either set of
            ' limits. Only the arrows beyond 100 depend on the mode.
            FGel.NumericUpDownKs4.Minimum = 0
            FGel.NumericUpDownKs4.Maximum = 999999999
            FGel.NumericUpDownChi4.Increment = 1
            FGel.NumericUpDownChi4.Minimum = 0
            FGel.NumericUpDownChi4.Maximum = 999999999
            FGel.NumericUpDownNu4.Increment = 1
            FGel.NumericUpDownNu4.Minimum = 0
            FGel.NumericUpDownNu4.Maximum = 999999999
            FGel.NumericUpDownKappaU4.Increment = 1
            FGel.NumericUpDownKappaU4.Minimum = 0
            FGel.NumericUpDownKappaU4.Maximum = 999999999
            FGel.NumericUpDownKappaF4.Increment = 1
            FGel.NumericUpDownKappaF4.Minimum = 0
            FGel.NumericUpDownKappaF4.Maximum = 999999999
            FGel.NumericUpDownA4.Increment = 1
            FGel.NumericUpDownA4.Minimum = 0
            FGel.NumericUpDownA4.Maximum = 999999999
            FGel.NumericUpDownSPo4.Increment = 1
            FGel.NumericUpDownSPo4.Minimum = 0
            FGel.NumericUpDownSPo4.Maximum = 999999999
            FGel.NumericUpDownSr4.Increment = 1
            FGel.NumericUpDownSr4.Minimum = 0
            FGel.NumericUpDownSr4.Maximum = 999999999
            FGel.NumericUpDownLf4.Increment = 1
            FGel.NumericUpDownLf4.Minimum = 0
            FGel.NumericUpDownLf4.Maximum = 999999999
            FGel.NumericUpDownKu4.Increment = 1
            FGel.NumericUpDownKu4.Minimum = 0
            FGel.NumericUpDownKu4.Maximum = 999999999
            FGel.NumericUpDownKf4.Increment = 1
            FGel.NumericUpDownKf4.Minimum = 0
            FGel.NumericUpDownKf4.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur5.Increment = 1
            FStructure.NumericUpDownEpaisseur5.Minimum = 0
            FStructure.NumericUpDownEpaisseur5.Maximum = 999999999
            FStructure.NumericUpDownPoisson5.Increment = 0.01
            FStructure.NumericUpDownPoisson5.Minimum = 0
            ' Poisson5 shares its 0.01 step and its ceiling of 1 with the Poisson field of every
            ' other layer in this branch.
            FStructure.NumericUpDownPoisson5.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur5.Increment = 1
            FGel.TextBoxEpaisseur5.Minimum = 0
            FGel.TextBoxEpaisseur5.Maximum = 999999999
            FGel.NumericUpDownVolumique5.Increment = 1
            FGel.NumericUpDownVolumique5.Minimum = 0
            FGel.NumericUpDownVolumique5.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS5.Increment = 1
            FGel.NumericUpDownVolumiqueS5.Minimum = 0
            FGel.NumericUpDownVolumiqueS5.Maximum = 999999999
            FGel.NumericUpDownTeneurEau5.Increment = 1
            FGel.NumericUpDownTeneurEau5.Minimum = 0
            FGel.NumericUpDownTeneurEau5.Maximum = 999999999
            FGel.NumericUpDownSS5.Increment = 1
            FGel.NumericUpDownSS5.Minimum = 0
            FGel.NumericUpDownSS5.Maximum = 999999999
            FGel.NumericUpDownKs5.Increment = 1
            FGel.NumericUpDownKs5.Minimum = 0
            FGel.NumericUpDownKs5.Maximum = 999999999
            FGel.NumericUpDownChi5.Increment = 1
            FGel.NumericUpDownChi5.Minimum = 0
            FGel.NumericUpDownChi5.Maximum = 999999999
            FGel.NumericUpDownNu5.Increment = 1
            FGel.NumericUpDownNu5.Minimum = 0
            FGel.NumericUpDownNu5.Maximum = 999999999
            FGel.NumericUpDownKappaU5.Increment = 1
            FGel.NumericUpDownKappaU5.Minimum = 0
            FGel.NumericUpDownKappaU5.Maximum = 999999999
            FGel.NumericUpDownKappaF5.Increment = 1
            FGel.NumericUpDownKappaF5.Minimum = 0
            FGel.NumericUpDownKappaF5.Maximum = 999999999
            FGel.NumericUpDownA5.Increment = 1
            FGel.NumericUpDownA5.Minimum = 0
            FGel.NumericUpDownA5.Maximum = 999999999
            FGel.NumericUpDownSPo5.Increment = 1
            FGel.NumericUpDownSPo5.Minimum = 0
            FGel.NumericUpDownSPo5.Maximum = 999999999
            FGel.NumericUpDownSr5.Increment = 1
            FGel.NumericUpDownSr5.Minimum = 0
            FGel.NumericUpDownSr5.Maximum = 999999999
            FGel.NumericUpDownLf5.Increment = 1
            FGel.NumericUpDownLf5.Minimum = 0
            FGel.NumericUpDownLf5.Maximum = 999999999
            FGel.NumericUpDownKu5.Increment = 1
            FGel.NumericUpDownKu5.Minimum = 0
            FGel.NumericUpDownKu5.Maximum = 999999999
            FGel.NumericUpDownKf5.Increment = 1
            FGel.NumericUpDownKf5.Minimum = 0
            ' Layer 5 ends. Half the blocks are now set, and layers 6 to 10 follow the same
            ' pattern with their own numbered controls.
            FGel.NumericUpDownKf5.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur6.Increment = 1
            FStructure.NumericUpDownEpaisseur6.Minimum = 0
            ' Layer 6 thickness gets a step of 1 here, so from 250 an up-arrow gives 251; under
            ' normal limits the same press gives 260.
            FStructure.NumericUpDownEpaisseur6.Maximum = 999999999
            FStructure.NumericUpDownPoisson6.Increment = 0.01
            FStructure.NumericUpDownPoisson6.Minimum = 0
            FStructure.NumericUpDownPoisson6.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur6.Increment = 1
            FGel.TextBoxEpaisseur6.Minimum = 0
            FGel.TextBoxEpaisseur6.Maximum = 999999999
            FGel.NumericUpDownVolumique6.Increment = 1
            FGel.NumericUpDownVolumique6.Minimum = 0
            FGel.NumericUpDownVolumique6.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS6.Increment = 1
            FGel.NumericUpDownVolumiqueS6.Minimum = 0
            FGel.NumericUpDownVolumiqueS6.Maximum = 999999999
            FGel.NumericUpDownTeneurEau6.Increment = 1
            FGel.NumericUpDownTeneurEau6.Minimum = 0
            FGel.NumericUpDownTeneurEau6.Maximum = 999999999
            FGel.NumericUpDownSS6.Increment = 1
            FGel.NumericUpDownSS6.Minimum = 0
            FGel.NumericUpDownSS6.Maximum = 999999999
            FGel.NumericUpDownKs6.Increment = 1
            FGel.NumericUpDownKs6.Minimum = 0
            FGel.NumericUpDownKs6.Maximum = 999999999
            FGel.NumericUpDownChi6.Increment = 1
            FGel.NumericUpDownChi6.Minimum = 0
            FGel.NumericUpDownChi6.Maximum = 999999999
            FGel.NumericUpDownNu6.Increment = 1
            FGel.NumericUpDownNu6.Minimum = 0
            FGel.NumericUpDownNu6.Maximum = 999999999
            FGel.NumericUpDownKappaU6.Increment = 1
            FGel.NumericUpDownKappaU6.Minimum = 0
            FGel.NumericUpDownKappaU6.Maximum = 999999999
            FGel.NumericUpDownKappaF6.Increment = 1
            FGel.NumericUpDownKappaF6.Minimum = 0
            FGel.NumericUpDownKappaF6.Maximum = 999999999
            FGel.NumericUpDownA6.Increment = 1
            FGel.NumericUpDownA6.Minimum = 0
            FGel.NumericUpDownA6.Maximum = 999999999
            FGel.NumericUpDownSPo6.Increment = 1
            FGel.NumericUpDownSPo6.Minimum = 0
            FGel.NumericUpDownSPo6.Maximum = 999999999
            FGel.NumericUpDownSr6.Increment = 1
            FGel.NumericUpDownSr6.Minimum = 0
            FGel.NumericUpDownSr6.Maximum = 999999999
            FGel.NumericUpDownLf6.Increment = 1
            FGel.NumericUpDownLf6.Minimum = 0
            FGel.NumericUpDownLf6.Maximum = 999999999
            FGel.NumericUpDownKu6.Increment = 1
            FGel.NumericUpDownKu6.Minimum = 0
            FGel.NumericUpDownKu6.Maximum = 999999999
            FGel.NumericUpDownKf6.Increment = 1
            FGel.NumericUpDownKf6.Minimum = 0
            ' Research ceilings are written whether or not FStructure and FGel are on screen, so a
            ' later opening of either form already finds them in place.
            FGel.NumericUpDownKf6.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur7.Increment = 1
            FStructure.NumericUpDownEpaisseur7.Minimum = 0
            ' Layer 7 thickness: the ceiling rises but the value stays as it is, so a 2800 entered
            ' earlier is still 2800 after this line.
            FStructure.NumericUpDownEpaisseur7.Maximum = 999999999
            FStructure.NumericUpDownPoisson7.Increment = 0.01
            FStructure.NumericUpDownPoisson7.Minimum = 0
            FStructure.NumericUpDownPoisson7.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur7.Increment = 1
            FGel.TextBoxEpaisseur7.Minimum = 0
            FGel.TextBoxEpaisseur7.Maximum = 999999999
            FGel.NumericUpDownVolumique7.Increment = 1
            FGel.NumericUpDownVolumique7.Minimum = 0
            FGel.NumericUpDownVolumique7.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS7.Increment = 1
            FGel.NumericUpDownVolumiqueS7.Minimum = 0
            FGel.NumericUpDownVolumiqueS7.Maximum = 999999999
            FGel.NumericUpDownTeneurEau7.Increment = 1
            FGel.NumericUpDownTeneurEau7.Minimum = 0
            FGel.NumericUpDownTeneurEau7.Maximum = 999999999
            FGel.NumericUpDownSS7.Increment = 1
            FGel.NumericUpDownSS7.Minimum = 0
            FGel.NumericUpDownSS7.Maximum = 999999999
            FGel.NumericUpDownKs7.Increment = 1
            FGel.NumericUpDownKs7.Minimum = 0
            FGel.NumericUpDownKs7.Maximum = 999999999
            FGel.NumericUpDownChi7.Increment = 1
            FGel.NumericUpDownChi7.Minimum = 0
            FGel.NumericUpDownChi7.Maximum = 999999999
            FGel.NumericUpDownNu7.Increment = 1
            FGel.NumericUpDownNu7.Minimum = 0
            FGel.NumericUpDownNu7.Maximum = 999999999
            FGel.NumericUpDownKappaU7.Increment = 1
            FGel.NumericUpDownKappaU7.Minimum = 0
            FGel.NumericUpDownKappaU7.Maximum = 999999999
            FGel.NumericUpDownKappaF7.Increment = 1
            FGel.NumericUpDownKappaF7.Minimum = 0
            FGel.NumericUpDownKappaF7.Maximum = 999999999
            FGel.NumericUpDownA7.Increment = 1
            FGel.NumericUpDownA7.Minimum = 0
            FGel.NumericUpDownA7.Maximum = 999999999
            FGel.NumericUpDownSPo7.Increment = 1
            FGel.NumericUpDownSPo7.Minimum = 0
            FGel.NumericUpDownSPo7.Maximum = 999999999
            FGel.NumericUpDownSr7.Increment = 1
            FGel.NumericUpDownSr7.Minimum = 0
            FGel.NumericUpDownSr7.Maximum = 999999999
            FGel.NumericUpDownLf7.Increment = 1
            FGel.NumericUpDownLf7.Minimum = 0
            FGel.NumericUpDownLf7.Maximum = 999999999
            FGel.NumericUpDownKu7.Increment = 1
            FGel.NumericUpDownKu7.Minimum = 0
            FGel.NumericUpDownKu7.Maximum = 999999999
            FGel.NumericUpDownKf7.Increment = 1
            FGel.NumericUpDownKf7.Minimum = 0
            ' Kf7 ends layer 7 with the same single research ceiling as every FGel field in this
            ' branch.
            FGel.NumericUpDownKf7.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur8.Increment = 1
            FStructure.NumericUpDownEpaisseur8.Minimum = 0
            FStructure.NumericUpDownEpaisseur8.Maximum = 999999999
            FStructure.NumericUpDownPoisson8.Increment = 0.01
            FStructure.NumericUpDownPoisson8.Minimum = 0
            ' Poisson8 reaches its research ceiling of 1 in a hundred up-arrow steps of 0.01 from
            ' 0.
            FStructure.NumericUpDownPoisson8.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur8.Increment = 1
            FGel.TextBoxEpaisseur8.Minimum = 0
            FGel.TextBoxEpaisseur8.Maximum = 999999999
            FGel.NumericUpDownVolumique8.Increment = 1
            FGel.NumericUpDownVolumique8.Minimum = 0
            FGel.NumericUpDownVolumique8.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS8.Increment = 1
            FGel.NumericUpDownVolumiqueS8.Minimum = 0
            FGel.NumericUpDownVolumiqueS8.Maximum = 999999999
            FGel.NumericUpDownTeneurEau8.Increment = 1
            FGel.NumericUpDownTeneurEau8.Minimum = 0
            FGel.NumericUpDownTeneurEau8.Maximum = 999999999
            FGel.NumericUpDownSS8.Increment = 1
            FGel.NumericUpDownSS8.Minimum = 0
            FGel.NumericUpDownSS8.Maximum = 999999999
            FGel.NumericUpDownKs8.Increment = 1
            FGel.NumericUpDownKs8.Minimum = 0
            FGel.NumericUpDownKs8.Maximum = 999999999
            FGel.NumericUpDownChi8.Increment = 1
            FGel.NumericUpDownChi8.Minimum = 0
            FGel.NumericUpDownChi8.Maximum = 999999999
            FGel.NumericUpDownNu8.Increment = 1
            FGel.NumericUpDownNu8.Minimum = 0
            FGel.NumericUpDownNu8.Maximum = 999999999
            FGel.NumericUpDownKappaU8.Increment = 1
            FGel.NumericUpDownKappaU8.Minimum = 0
            FGel.NumericUpDownKappaU8.Maximum = 999999999
            FGel.NumericUpDownKappaF8.Increment = 1
            FGel.NumericUpDownKappaF8.Minimum = 0
            FGel.NumericUpDownKappaF8.Maximum = 999999999
            FGel.NumericUpDownA8.Increment = 1
            FGel.NumericUpDownA8.Minimum = 0
            FGel.NumericUpDownA8.Maximum = 999999999
            FGel.NumericUpDownSPo8.Increment = 1
            FGel.NumericUpDownSPo8.Minimum = 0
            FGel.NumericUpDownSPo8.Maximum = 999999999
            FGel.NumericUpDownSr8.Increment = 1
            FGel.NumericUpDownSr8.Minimum = 0
            FGel.NumericUpDownSr8.Maximum = 999999999
            FGel.NumericUpDownLf8.Increment = 1
            FGel.NumericUpDownLf8.Minimum = 0
            FGel.NumericUpDownLf8.Maximum = 999999999
            FGel.NumericUpDownKu8.Increment = 1
            FGel.NumericUpDownKu8.Minimum = 0
            FGel.NumericUpDownKu8.Maximum = 999999999
            FGel.NumericUpDownKf8.Increment = 1
            FGel.NumericUpDownKf8.Minimum = 0
            ' Layer 8 ends. A field added to FGel for one layer needs a line in each of the ten
            ' blocks of both branches to get consistent limits.
            FGel.NumericUpDownKf8.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur9.Increment = 1
            FStructure.NumericUpDownEpaisseur9.Minimum = 0
            ' Layer 9 thickness: the research ceiling covers any typed value up to 999999999, and
            ' Minimum 0 keeps its lower bound.
            FStructure.NumericUpDownEpaisseur9.Maximum = 999999999
            FStructure.NumericUpDownPoisson9.Increment = 0.01
            FStructure.NumericUpDownPoisson9.Minimum = 0
            FStructure.NumericUpDownPoisson9.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur9.Increment = 1
            FGel.TextBoxEpaisseur9.Minimum = 0
            FGel.TextBoxEpaisseur9.Maximum = 999999999
            FGel.NumericUpDownVolumique9.Increment = 1
            FGel.NumericUpDownVolumique9.Minimum = 0
            FGel.NumericUpDownVolumique9.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS9.Increment = 1
            FGel.NumericUpDownVolumiqueS9.Minimum = 0
            FGel.NumericUpDownVolumiqueS9.Maximum = 999999999
            FGel.NumericUpDownTeneurEau9.Increment = 1
            FGel.NumericUpDownTeneurEau9.Minimum = 0
            FGel.NumericUpDownTeneurEau9.Maximum = 999999999
            FGel.NumericUpDownSS9.Increment = 1
            FGel.NumericUpDownSS9.Minimum = 0
            FGel.NumericUpDownSS9.Maximum = 999999999
            FGel.NumericUpDownKs9.Increment = 1
            FGel.NumericUpDownKs9.Minimum = 0
            FGel.NumericUpDownKs9.Maximum = 999999999
            FGel.NumericUpDownChi9.Increment = 1
            FGel.NumericUpDownChi9.Minimum = 0
            FGel.NumericUpDownChi9.Maximum = 999999999
            FGel.NumericUpDownNu9.Increment = 1
            FGel.NumericUpDownNu9.Minimum = 0
            FGel.NumericUpDownNu9.Maximum = 999999999
            FGel.NumericUpDownKappaU9.Increment = 1
            FGel.NumericUpDownKappaU9.Minimum = 0
            FGel.NumericUpDownKappaU9.Maximum = 999999999
            FGel.NumericUpDownKappaF9.Increment = 1
            FGel.NumericUpDownKappaF9.Minimum = 0
            FGel.NumericUpDownKappaF9.Maximum = 999999999
            FGel.NumericUpDownA9.Increment = 1
            FGel.NumericUpDownA9.Minimum = 0
            FGel.NumericUpDownA9.Maximum = 999999999
            FGel.NumericUpDownSPo9.Increment = 1
            FGel.NumericUpDownSPo9.Minimum = 0
            FGel.NumericUpDownSPo9.Maximum = 999999999
            FGel.NumericUpDownSr9.Increment = 1
            FGel.NumericUpDownSr9.Minimum = 0
            FGel.NumericUpDownSr9.Maximum = 999999999
            FGel.NumericUpDownLf9.Increment = 1
            FGel.NumericUpDownLf9.Minimum = 0
            FGel.NumericUpDownLf9.Maximum = 999999999
            FGel.NumericUpDownKu9.Increment = 1
            FGel.NumericUpDownKu9.Minimum = 0
            FGel.NumericUpDownKu9.Maximum = 999999999
            FGel.NumericUpDownKf9.Increment = 1
            FGel.NumericUpDownKf9.Minimum = 0
            ' Kf9 ends layer 9; only layer 10 is left in this branch.
            FGel.NumericUpDownKf9.Maximum = 999999999
            'FStructure
            FStructure.NumericUpDownEpaisseur10.Increment = 1
            FStructure.NumericUpDownEpaisseur10.Minimum = 0
            ' Layer 10's names end in two digits, "Epaisseur10" and so on, which is the only
            ' difference in form from the other blocks.
            FStructure.NumericUpDownEpaisseur10.Maximum = 999999999
            FStructure.NumericUpDownPoisson10.Increment = 0.01
            FStructure.NumericUpDownPoisson10.Minimum = 0
            FStructure.NumericUpDownPoisson10.Maximum = 1
            'FGel
            FGel.TextBoxEpaisseur10.Increment = 1
            FGel.TextBoxEpaisseur10.Minimum = 0
            FGel.TextBoxEpaisseur10.Maximum = 999999999
            FGel.NumericUpDownVolumique10.Increment = 1
            FGel.NumericUpDownVolumique10.Minimum = 0
            FGel.NumericUpDownVolumique10.Maximum = 999999999
            FGel.NumericUpDownVolumiqueS10.Increment = 1
            FGel.NumericUpDownVolumiqueS10.Minimum = 0
            FGel.NumericUpDownVolumiqueS10.Maximum = 999999999
            FGel.NumericUpDownTeneurEau10.Increment = 1
            FGel.NumericUpDownTeneurEau10.Minimum = 0
            FGel.NumericUpDownTeneurEau10.Maximum = 999999999
            FGel.NumericUpDownSS10.Increment = 1
            FGel.NumericUpDownSS10.Minimum = 0
            FGel.NumericUpDownSS10.Maximum = 999999999
            FGel.NumericUpDownKs10.Increment = 1
            FGel.NumericUpDownKs10.Minimum = 0
            FGel.NumericUpDownKs10.Maximum = 999999999
            FGel.NumericUpDownChi10.Increment = 1
            FGel.NumericUpDownChi10.Minimum = 0
            FGel.NumericUpDownChi10.Maximum = 999999999
            FGel.NumericUpDownNu10.Increment = 1
            FGel.NumericUpDownNu10.Minimum = 0
            FGel.NumericUpDownNu10.Maximum = 999999999
            FGel.NumericUpDownKappaU10.Increment = 1
            FGel.NumericUpDownKappaU10.Minimum = 0
            FGel.NumericUpDownKappaU10.Maximum = 999999999
            FGel.NumericUpDownKappaF10.Increment = 1
            FGel.NumericUpDownKappaF10.Minimum = 0
            FGel.NumericUpDownKappaF10.Maximum = 999999999
            FGel.NumericUpDownA10.Increment = 1
            FGel.NumericUpDownA10.Minimum = 0
            FGel.NumericUpDownA10.Maximum = 999999999
            FGel.NumericUpDownSPo10.Increment = 1
            FGel.NumericUpDownSPo10.Minimum = 0
            FGel.NumericUpDownSPo10.Maximum = 999999999
            FGel.NumericUpDownSr10.Increment = 1
            FGel.NumericUpDownSr10.Minimum = 0
            FGel.NumericUpDownSr10.Maximum = 999999999
            FGel.NumericUpDownLf10.Increment = 1
            FGel.NumericUpDownLf10.Minimum = 0
            FGel.NumericUpDownLf10.Maximum = 999999999
            FGel.NumericUpDownKu10.Increment = 1
            FGel.NumericUpDownKu10.Minimum = 0
            FGel.NumericUpDownKu10.Maximum = 999999999
            FGel.NumericUpDownKf10.Increment = 1
            FGel.NumericUpDownKf10.Minimum = 0
            ' Last assignment of the research branch. After it, every layer on both forms has a
            ' step of 1, except the Poisson fields at 0.01, and nothing has been lowered.
            FGel.NumericUpDownKf10.Maximum = 999999999
        Else
            'limite des entrés
            'Module1
            'module1
            'module1 limite des entrées pour le gel
            'FStructure
            FStructure.NumericUpDownEpaisseur1.Increment = 10
            ' The thickness step becomes 10. From 25 one up-arrow gives 35, not 30, because the
            ' step is added to the current value rather than snapping to multiples of 10.
            FStructure.NumericUpDownEpaisseur1.Minimum = 0
            ' Lowering Maximum below a control's current Value pulls that Value down to the new
            ' Maximum. Applying the normal limits after research mode can therefore shorten a
            ' value already entered without any message, e.g. a thickness of 4500 becomes 3000.
            ' The same holds for every Maximum in this branch.
            FStructure.NumericUpDownEpaisseur1.Maximum = 3000
            ' Poisson keeps the 0.01 step it has in research mode; only its ceiling drops here.
            FStructure.NumericUpDownPoisson1.Increment = 0.01
            FStructure.NumericUpDownPoisson1.Minimum = 0
            ' A Poisson of 0.7 entered under research limits becomes 0.5 at this point, because
            ' the Value is pulled down to the new Maximum.
            FStructure.NumericUpDownPoisson1.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur1.Increment = 10
            ' FGel.TextBoxEpaisseur1 follows FStructure's layer 1 thickness here as well: step 10,
            ' range 0 to 3000.
            FGel.TextBoxEpaisseur1.Minimum = 0
            ' Near the ceiling the step is cut short: from 2995 one up-arrow gives 3000, not 3005,
            ' because the value stops at Maximum.
            FGel.TextBoxEpaisseur1.Maximum = 3000
            FGel.NumericUpDownVolumique1.Increment = 1
            FGel.NumericUpDownVolumique1.Minimum = 0
            ' The normal ceilings for each layer are 3000 for thickness, 50000 for the two
            ' Volumique fields, 5000 for TeneurEau and SS, and 100 for the rest.
            FGel.NumericUpDownVolumique1.Maximum = 50000
            ' VolumiqueS1 mirrors Volumique1 in every setting, so a limit change meant for one
            ' usually has to be made for both.
            FGel.NumericUpDownVolumiqueS1.Increment = 1
            FGel.NumericUpDownVolumiqueS1.Minimum = 0
            FGel.NumericUpDownVolumiqueS1.Maximum = 50000
            FGel.NumericUpDownTeneurEau1.Increment = 1
            FGel.NumericUpDownTeneurEau1.Minimum = 0
            ' From 5000, a further up-arrow leaves TeneurEau1 at 5000, and a typed 6200 is brought
            ' back to 5000 when the control takes in the typed text.
            FGel.NumericUpDownTeneurEau1.Maximum = 5000
            FGel.NumericUpDownSS1.Increment = 1
            FGel.NumericUpDownSS1.Minimum = 0
            ' SS1 is the last field with a 5000 ceiling; each field after it in the block is
            ' capped at 100.
            FGel.NumericUpDownSS1.Maximum = 5000
            FGel.NumericUpDownKs1.Increment = 1
            FGel.NumericUpDownKs1.Minimum = 0
            ' A Ks1 of 250 entered under research limits becomes 100 as soon as this runs; there
            ' is no message about it.
            FGel.NumericUpDownKs1.Maximum = 100
            FGel.NumericUpDownChi1.Increment = 1
            FGel.NumericUpDownChi1.Minimum = 0
            FGel.NumericUpDownChi1.Maximum = 100
            FGel.NumericUpDownNu1.Increment = 1
            FGel.NumericUpDownNu1.Minimum = 0
            FGel.NumericUpDownNu1.Maximum = 100
            FGel.NumericUpDownKappaU1.Increment = 1
            FGel.NumericUpDownKappaU1.Minimum = 0
            FGel.NumericUpDownKappaU1.Maximum = 100
            FGel.NumericUpDownKappaF1.Increment = 1
            FGel.NumericUpDownKappaF1.Minimum = 0
            FGel.NumericUpDownKappaF1.Maximum = 100
            FGel.NumericUpDownA1.Increment = 1
            FGel.NumericUpDownA1.Minimum = 0
            FGel.NumericUpDownA1.Maximum = 100
            FGel.NumericUpDownSPo1.Increment = 1
            FGel.NumericUpDownSPo1.Minimum = 0
            FGel.NumericUpDownSPo1.Maximum = 100
            FGel.NumericUpDownSr1.Increment = 1
            FGel.NumericUpDownSr1.Minimum = 0
            FGel.NumericUpDownSr1.Maximum = 100
            FGel.NumericUpDownLf1.Increment = 1
            FGel.NumericUpDownLf1.Minimum = 0
            FGel.NumericUpDownLf1.Maximum = 100
            FGel.NumericUpDownKu1.Increment = 1
            FGel.NumericUpDownKu1.Minimum = 0
            FGel.NumericUpDownKu1.Maximum = 100
            FGel.NumericUpDownKf1.Increment = 1
            FGel.NumericUpDownKf1.Minimum = 0
            ' Layer 1 ends. When normal limits are applied again after an earlier normal
            ' validation, every value already lies in range, so reapplying the same limits changes
            ' nothing.
            FGel.NumericUpDownKf1.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur2.Increment = 10
            FStructure.NumericUpDownEpaisseur2.Minimum = 0
            ' Layer 2 repeats the thickness settings of layer 1. A layer 2 thickness above 3000 on
            ' either form is lowered here.
            FStructure.NumericUpDownEpaisseur2.Maximum = 3000
            FStructure.NumericUpDownPoisson2.Increment = 0.01
            FStructure.NumericUpDownPoisson2.Minimum = 0
            ' Poisson2 is capped on its own; no layer's Poisson field reads another's, so each one
            ' is brought down only by its own line.
            FStructure.NumericUpDownPoisson2.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur2.Increment = 10
            FGel.TextBoxEpaisseur2.Minimum = 0
            FGel.TextBoxEpaisseur2.Maximum = 3000
            FGel.NumericUpDownVolumique2.Increment = 1
            FGel.NumericUpDownVolumique2.Minimum = 0
            FGel.NumericUpDownVolumique2.Maximum = 50000
            FGel.NumericUpDownVolumiqueS2.Increment = 1
            FGel.NumericUpDownVolumiqueS2.Minimum = 0
            FGel.NumericUpDownVolumiqueS2.Maximum = 50000
            FGel.NumericUpDownTeneurEau2.Increment = 1
            FGel.NumericUpDownTeneurEau2.Minimum = 0
            FGel.NumericUpDownTeneurEau2.Maximum = 5000
            FGel.NumericUpDownSS2.Increment = 1
            FGel.NumericUpDownSS2.Minimum = 0
            FGel.NumericUpDownSS2.Maximum = 5000
            FGel.NumericUpDownKs2.Increment = 1
            FGel.NumericUpDownKs2.Minimum = 0
            FGel.NumericUpDownKs2.Maximum = 100
            FGel.NumericUpDownChi2.Increment = 1
            FGel.NumericUpDownChi2.Minimum = 0
            FGel.NumericUpDownChi2.Maximum = 100
            FGel.NumericUpDownNu2.Increment = 1
            FGel.NumericUpDownNu2.Minimum = 0
            FGel.NumericUpDownNu2.Maximum = 100
            FGel.NumericUpDownKappaU2.Increment = 1
            FGel.NumericUpDownKappaU2.Minimum = 0
            FGel.NumericUpDownKappaU2.Maximum = 100
            FGel.NumericUpDownKappaF2.Increment = 1
            FGel.NumericUpDownKappaF2.Minimum = 0
            FGel.NumericUpDownKappaF2.Maximum = 100
            FGel.NumericUpDownA2.Increment = 1
            FGel.NumericUpDownA2.Minimum = 0
            FGel.NumericUpDownA2.Maximum = 100
            FGel.NumericUpDownSPo2.Increment = 1
            FGel.NumericUpDownSPo2.Minimum = 0
            FGel.NumericUpDownSPo2.Maximum = 100
            FGel.NumericUpDownSr2.Increment = 1
            FGel.NumericUpDownSr2.Minimum = 0
            FGel.NumericUpDownSr2.Maximum = 100
            FGel.NumericUpDownLf2.Increment = 1
            FGel.NumericUpDownLf2.Minimum = 0
            FGel.NumericUpDownLf2.Maximum = 100
            FGel.NumericUpDownKu2.Increment = 1
            FGel.NumericUpDownKu2.Minimum = 0
            FGel.NumericUpDownKu2.Maximum = 100
            FGel.NumericUpDownKf2.Increment = 1
            FGel.NumericUpDownKf2.Minimum = 0
            FGel.NumericUpDownKf2.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur3.Increment = 10
            FStructure.NumericUpDownEpaisseur3.Minimum = 0
            ' With the step of 10 and Minimum 0, a down-arrow from 5 on layer 3 thickness gives 0,
            ' not -5.
            FStructure.NumericUpDownEpaisseur3.Maximum = 3000
            FStructure.NumericUpDownPoisson3.Increment = 0.01
            FStructure.NumericUpDownPoisson3.Minimum = 0
            FStructure.NumericUpDownPoisson3.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur3.Increment = 10
            FGel.TextBoxEpaisseur3.Minimum = 0
            FGel.TextBoxEpaisseur3.Maximum = 3000
            FGel.NumericUpDownVolumique3.Increment = 1
            FGel.NumericUpDownVolumique3.Minimum = 0
            FGel.NumericUpDownVolumique3.Maximum = 50000
            FGel.NumericUpDownVolumiqueS3.Increment = 1
            FGel.NumericUpDownVolumiqueS3.Minimum = 0
            FGel.NumericUpDownVolumiqueS3.Maximum = 50000
            FGel.NumericUpDownTeneurEau3.Increment = 1
            FGel.NumericUpDownTeneurEau3.Minimum = 0
            FGel.NumericUpDownTeneurEau3.Maximum = 5000
            FGel.NumericUpDownSS3.Increment = 1
            FGel.NumericUpDownSS3.Minimum = 0
            FGel.NumericUpDownSS3.Maximum = 5000
            FGel.NumericUpDownKs3.Increment = 1
            FGel.NumericUpDownKs3.Minimum = 0
            FGel.NumericUpDownKs3.Maximum = 100
            FGel.NumericUpDownChi3.Increment = 1
            FGel.NumericUpDownChi3.Minimum = 0
            FGel.NumericUpDownChi3.Maximum = 100
            FGel.NumericUpDownNu3.Increment = 1
            FGel.NumericUpDownNu3.Minimum = 0
            FGel.NumericUpDownNu3.Maximum = 100
            FGel.NumericUpDownKappaU3.Increment = 1
            FGel.NumericUpDownKappaU3.Minimum = 0
            FGel.NumericUpDownKappaU3.Maximum = 100
            FGel.NumericUpDownKappaF3.Increment = 1
            FGel.NumericUpDownKappaF3.Minimum = 0
            FGel.NumericUpDownKappaF3.Maximum = 100
            FGel.NumericUpDownA3.Increment = 1
            FGel.NumericUpDownA3.Minimum = 0
            FGel.NumericUpDownA3.Maximum = 100
            FGel.NumericUpDownSPo3.Increment = 1
            FGel.NumericUpDownSPo3.Minimum = 0
            FGel.NumericUpDownSPo3.Maximum = 100
            FGel.NumericUpDownSr3.Increment = 1
            FGel.NumericUpDownSr3.Minimum = 0
            FGel.NumericUpDownSr3.Maximum = 100
            FGel.NumericUpDownLf3.Increment = 1
            FGel.NumericUpDownLf3.Minimum = 0
            FGel.NumericUpDownLf3.Maximum = 100
            FGel.NumericUpDownKu3.Increment = 1
            FGel.NumericUpDownKu3.Minimum = 0
            FGel.NumericUpDownKu3.Maximum = 100
            FGel.NumericUpDownKf3.Increment = 1
            FGel.NumericUpDownKf3.Minimum = 0
            ' Kf3 ends layer 3 with the same 100 ceiling as every field after SS3.
            FGel.NumericUpDownKf3.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur4.Increment = 10
            FStructure.NumericUpDownEpaisseur4.Minimum = 0
            ' As in every layer, the FStructure thickness is set before the FGel one. They are
            ' separate controls, and the limit set on one does not feed the other.
            FStructure.NumericUpDownEpaisseur4.Maximum = 3000
            FStructure.NumericUpDownPoisson4.Increment = 0.01
            FStructure.NumericUpDownPoisson4.Minimum = 0
            FStructure.NumericUpDownPoisson4.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur4.Increment = 10
            FGel.TextBoxEpaisseur4.Minimum = 0
            FGel.TextBoxEpaisseur4.Maximum = 3000
            FGel.NumericUpDownVolumique4.Increment = 1
            FGel.NumericUpDownVolumique4.Minimum = 0
            FGel.NumericUpDownVolumique4.Maximum = 50000
            FGel.NumericUpDownVolumiqueS4.Increment = 1
            FGel.NumericUpDownVolumiqueS4.Minimum = 0
            FGel.NumericUpDownVolumiqueS4.Maximum = 50000
            FGel.NumericUpDownTeneurEau4.Increment = 1
            FGel.NumericUpDownTeneurEau4.Minimum = 0
            FGel.NumericUpDownTeneurEau4.Maximum = 5000
            FGel.NumericUpDownSS4.Increment = 1
            FGel.NumericUpDownSS4.Minimum = 0
            FGel.NumericUpDownSS4.Maximum = 5000
            FGel.NumericUpDownKs4.Increment = 1
            FGel.NumericUpDownKs4.Minimum = 0
            FGel.NumericUpDownKs4.Maximum = 100
            FGel.NumericUpDownChi4.Increment = 1
            FGel.NumericUpDownChi4.Minimum = 0
            FGel.NumericUpDownChi4.Maximum = 100
            FGel.NumericUpDownNu4.Increment = 1
            FGel.NumericUpDownNu4.Minimum = 0
            FGel.NumericUpDownNu4.Maximum = 100
            FGel.NumericUpDownKappaU4.Increment = 1
            FGel.NumericUpDownKappaU4.Minimum = 0
            FGel.NumericUpDownKappaU4.Maximum = 100
            FGel.NumericUpDownKappaF4.Increment = 1
            FGel.NumericUpDownKappaF4.Minimum = 0
            FGel.NumericUpDownKappaF4.Maximum = 100
            FGel.NumericUpDownA4.Increment = 1
            FGel.NumericUpDownA4.Minimum = 0
            FGel.NumericUpDownA4.Maximum = 100
            FGel.NumericUpDownSPo4.Increment = 1
            FGel.NumericUpDownSPo4.Minimum = 0
            FGel.NumericUpDownSPo4.Maximum = 100
            FGel.NumericUpDownSr4.Increment = 1
            FGel.NumericUpDownSr4.Minimum = 0
            FGel.NumericUpDownSr4.Maximum = 100
            FGel.NumericUpDownLf4.Increment = 1
            FGel.NumericUpDownLf4.Minimum = 0
            FGel.NumericUpDownLf4.Maximum = 100
            FGel.NumericUpDownKu4.Increment = 1
            FGel.NumericUpDownKu4.Minimum = 0
            FGel.NumericUpDownKu4.Maximum = 100
            FGel.NumericUpDownKf4.Increment = 1
            FGel.NumericUpDownKf4.Minimum = 0
            FGel.NumericUpDownKf4.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur5.Increment = 10
            FStructure.NumericUpDownEpaisseur5.Minimum = 0
            ' A layer 5 thickness of exactly 3000 is left unchanged when normal limits return;
            ' only values above the new Maximum are lowered.
            FStructure.NumericUpDownEpaisseur5.Maximum = 3000
            FStructure.NumericUpDownPoisson5.Increment = 0.01
            FStructure.NumericUpDownPoisson5.Minimum = 0
            FStructure.NumericUpDownPoisson5.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur5.Increment = 10
            FGel.TextBoxEpaisseur5.Minimum = 0
            FGel.TextBoxEpaisseur5.Maximum = 3000
            FGel.NumericUpDownVolumique5.Increment = 1
            FGel.NumericUpDownVolumique5.Minimum = 0
            FGel.NumericUpDownVolumique5.Maximum = 50000
            FGel.NumericUpDownVolumiqueS5.Increment = 1
            FGel.NumericUpDownVolumiqueS5.Minimum = 0
            FGel.NumericUpDownVolumiqueS5.Maximum = 50000
            FGel.NumericUpDownTeneurEau5.Increment = 1
            FGel.NumericUpDownTeneurEau5.Minimum = 0
            FGel.NumericUpDownTeneurEau5.Maximum = 5000
            FGel.NumericUpDownSS5.Increment = 1
            FGel.NumericUpDownSS5.Minimum = 0
            FGel.NumericUpDownSS5.Maximum = 5000
            FGel.NumericUpDownKs5.Increment = 1
            FGel.NumericUpDownKs5.Minimum = 0
            FGel.NumericUpDownKs5.Maximum = 100
            FGel.NumericUpDownChi5.Increment = 1
            FGel.NumericUpDownChi5.Minimum = 0
            FGel.NumericUpDownChi5.Maximum = 100
            FGel.NumericUpDownNu5.Increment = 1
            FGel.NumericUpDownNu5.Minimum = 0
            FGel.NumericUpDownNu5.Maximum = 100
            FGel.NumericUpDownKappaU5.Increment = 1
            FGel.NumericUpDownKappaU5.Minimum = 0
            FGel.NumericUpDownKappaU5.Maximum = 100
            FGel.NumericUpDownKappaF5.Increment = 1
            FGel.NumericUpDownKappaF5.Minimum = 0
            FGel.NumericUpDownKappaF5.Maximum = 100
            FGel.NumericUpDownA5.Increment = 1
            FGel.NumericUpDownA5.Minimum = 0
            FGel.NumericUpDownA5.Maximum = 100
            FGel.NumericUpDownSPo5.Increment = 1
            FGel.NumericUpDownSPo5.Minimum = 0
            FGel.NumericUpDownSPo5.Maximum = 100
            FGel.NumericUpDownSr5.Increment = 1
            FGel.NumericUpDownSr5.Minimum = 0
            FGel.NumericUpDownSr5.Maximum = 100
            FGel.NumericUpDownLf5.Increment = 1
            FGel.NumericUpDownLf5.Minimum = 0
            FGel.NumericUpDownLf5.Maximum = 100
            FGel.NumericUpDownKu5.Increment = 1
            FGel.NumericUpDownKu5.Minimum = 0
            FGel.NumericUpDownKu5.Maximum = 100
            FGel.NumericUpDownKf5.Increment = 1
            FGel.NumericUpDownKf5.Minimum = 0
            ' Kf5 closes the first half of the layers; blocks 6 to 10 set the same normal limits.
            FGel.NumericUpDownKf5.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur6.Increment = 10
            FStructure.NumericUpDownEpaisseur6.Minimum = 0
            ' A layer 6 thickness of 3005 typed under research limits becomes 3000 here; it is set
            ' to the ceiling, not rounded to a multiple of the step.
            FStructure.NumericUpDownEpaisseur6.Maximum = 3000
            FStructure.NumericUpDownPoisson6.Increment = 0.01
            FStructure.NumericUpDownPoisson6.Minimum = 0
            FStructure.NumericUpDownPoisson6.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur6.Increment = 10
            FGel.TextBoxEpaisseur6.Minimum = 0
            FGel.TextBoxEpaisseur6.Maximum = 3000
            FGel.NumericUpDownVolumique6.Increment = 1
            FGel.NumericUpDownVolumique6.Minimum = 0
            FGel.NumericUpDownVolumique6.Maximum = 50000
            FGel.NumericUpDownVolumiqueS6.Increment = 1
            FGel.NumericUpDownVolumiqueS6.Minimum = 0
            FGel.NumericUpDownVolumiqueS6.Maximum = 50000
            FGel.NumericUpDownTeneurEau6.Increment = 1
            FGel.NumericUpDownTeneurEau6.Minimum = 0
            FGel.NumericUpDownTeneurEau6.Maximum = 5000
            FGel.NumericUpDownSS6.Increment = 1
            FGel.NumericUpDownSS6.Minimum = 0
            FGel.NumericUpDownSS6.Maximum = 5000
            FGel.NumericUpDownKs6.Increment = 1
            FGel.NumericUpDownKs6.Minimum = 0
            FGel.NumericUpDownKs6.Maximum = 100
            FGel.NumericUpDownChi6.Increment = 1
            FGel.NumericUpDownChi6.Minimum = 0
            FGel.NumericUpDownChi6.Maximum = 100
            FGel.NumericUpDownNu6.Increment = 1
            FGel.NumericUpDownNu6.Minimum = 0
            FGel.NumericUpDownNu6.Maximum = 100
            FGel.NumericUpDownKappaU6.Increment = 1
            FGel.NumericUpDownKappaU6.Minimum = 0
            FGel.NumericUpDownKappaU6.Maximum = 100
            FGel.NumericUpDownKappaF6.Increment = 1
            FGel.NumericUpDownKappaF6.Minimum = 0
            FGel.NumericUpDownKappaF6.Maximum = 100
            FGel.NumericUpDownA6.Increment = 1
            FGel.NumericUpDownA6.Minimum = 0
            FGel.NumericUpDownA6.Maximum = 100
            FGel.NumericUpDownSPo6.Increment = 1
            FGel.NumericUpDownSPo6.Minimum = 0
            FGel.NumericUpDownSPo6.Maximum = 100
            FGel.NumericUpDownSr6.Increment = 1
            FGel.NumericUpDownSr6.Minimum = 0
            FGel.NumericUpDownSr6.Maximum = 100
            FGel.NumericUpDownLf6.Increment = 1
            FGel.NumericUpDownLf6.Minimum = 0
            FGel.NumericUpDownLf6.Maximum = 100
            FGel.NumericUpDownKu6.Increment = 1
            FGel.NumericUpDownKu6.Minimum = 0
            FGel.NumericUpDownKu6.Maximum = 100
            FGel.NumericUpDownKf6.Increment = 1
            FGel.NumericUpDownKf6.Minimum = 0
            FGel.NumericUpDownKf6.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur7.Increment = 10
            FStructure.NumericUpDownEpaisseur7.Minimum = 0
            ' Layer 7 thickness on FStructure steps by 10 again, matching FGel.TextBoxEpaisseur7
            ' just below.
            FStructure.NumericUpDownEpaisseur7.Maximum = 3000
            FStructure.NumericUpDownPoisson7.Increment = 0.01
            FStructure.NumericUpDownPoisson7.Minimum = 0
            FStructure.NumericUpDownPoisson7.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur7.Increment = 10
            FGel.TextBoxEpaisseur7.Minimum = 0
            FGel.TextBoxEpaisseur7.Maximum = 3000
            FGel.NumericUpDownVolumique7.Increment = 1
            FGel.NumericUpDownVolumique7.Minimum = 0
            FGel.NumericUpDownVolumique7.Maximum = 50000
            FGel.NumericUpDownVolumiqueS7.Increment = 1
            FGel.NumericUpDownVolumiqueS7.Minimum = 0
            FGel.NumericUpDownVolumiqueS7.Maximum = 50000
            FGel.NumericUpDownTeneurEau7.Increment = 1
            FGel.NumericUpDownTeneurEau7.Minimum = 0
            FGel.NumericUpDownTeneurEau7.Maximum = 5000
            FGel.NumericUpDownSS7.Increment = 1
            FGel.NumericUpDownSS7.Minimum = 0
            FGel.NumericUpDownSS7.Maximum = 5000
            FGel.NumericUpDownKs7.Increment = 1
            FGel.NumericUpDownKs7.Minimum = 0
            FGel.NumericUpDownKs7.Maximum = 100
            FGel.NumericUpDownChi7.Increment = 1
            FGel.NumericUpDownChi7.Minimum = 0
            FGel.NumericUpDownChi7.Maximum = 100
            FGel.NumericUpDownNu7.Increment = 1
            FGel.NumericUpDownNu7.Minimum = 0
            FGel.NumericUpDownNu7.Maximum = 100
            FGel.NumericUpDownKappaU7.Increment = 1
            FGel.NumericUpDownKappaU7.Minimum = 0
            FGel.NumericUpDownKappaU7.Maximum = 100
            FGel.NumericUpDownKappaF7.Increment = 1
            FGel.NumericUpDownKappaF7.Minimum = 0
            FGel.NumericUpDownKappaF7.Maximum = 100
            FGel.NumericUpDownA7.Increment = 1
            FGel.NumericUpDownA7.Minimum = 0
            FGel.NumericUpDownA7.Maximum = 100
            FGel.NumericUpDownSPo7.Increment = 1
            FGel.NumericUpDownSPo7.Minimum = 0
            FGel.NumericUpDownSPo7.Maximum = 100
            FGel.NumericUpDownSr7.Increment = 1
            FGel.NumericUpDownSr7.Minimum = 0
            FGel.NumericUpDownSr7.Maximum = 100
            FGel.NumericUpDownLf7.Increment = 1
            FGel.NumericUpDownLf7.Minimum = 0
            FGel.NumericUpDownLf7.Maximum = 100
            FGel.NumericUpDownKu7.Increment = 1
            FGel.NumericUpDownKu7.Minimum = 0
            FGel.NumericUpDownKu7.Maximum = 100
            FGel.NumericUpDownKf7.Increment = 1
            FGel.NumericUpDownKf7.Minimum = 0
            ' Kf7 ends layer 7; a value of 100 exactly is still accepted there.
            FGel.NumericUpDownKf7.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur8.Increment = 10
            FStructure.NumericUpDownEpaisseur8.Minimum = 0
            ' Layer 8 thickness: a Value already under 3000 keeps its exact figure, including one
            ' not on a multiple of the step, such as 1234.
            FStructure.NumericUpDownEpaisseur8.Maximum = 3000
            FStructure.NumericUpDownPoisson8.Increment = 0.01
            FStructure.NumericUpDownPoisson8.Minimum = 0
            FStructure.NumericUpDownPoisson8.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur8.Increment = 10
            FGel.TextBoxEpaisseur8.Minimum = 0
            FGel.TextBoxEpaisseur8.Maximum = 3000
            FGel.NumericUpDownVolumique8.Increment = 1
            FGel.NumericUpDownVolumique8.Minimum = 0
            FGel.NumericUpDownVolumique8.Maximum = 50000
            FGel.NumericUpDownVolumiqueS8.Increment = 1
            FGel.NumericUpDownVolumiqueS8.Minimum = 0
            FGel.NumericUpDownVolumiqueS8.Maximum = 50000
            FGel.NumericUpDownTeneurEau8.Increment = 1
            FGel.NumericUpDownTeneurEau8.Minimum = 0
            FGel.NumericUpDownTeneurEau8.Maximum = 5000
            FGel.NumericUpDownSS8.Increment = 1
            FGel.NumericUpDownSS8.Minimum = 0
            FGel.NumericUpDownSS8.Maximum = 5000
            FGel.NumericUpDownKs8.Increment = 1
            FGel.NumericUpDownKs8.Minimum = 0
            FGel.NumericUpDownKs8.Maximum = 100
            FGel.NumericUpDownChi8.Increment = 1
            FGel.NumericUpDownChi8.Minimum = 0
            FGel.NumericUpDownChi8.Maximum = 100
            FGel.NumericUpDownNu8.Increment = 1
            FGel.NumericUpDownNu8.Minimum = 0
            FGel.NumericUpDownNu8.Maximum = 100
            FGel.NumericUpDownKappaU8.Increment = 1
            FGel.NumericUpDownKappaU8.Minimum = 0
            FGel.NumericUpDownKappaU8.Maximum = 100
            FGel.NumericUpDownKappaF8.Increment = 1
            FGel.NumericUpDownKappaF8.Minimum = 0
            FGel.NumericUpDownKappaF8.Maximum = 100
            FGel.NumericUpDownA8.Increment = 1
            FGel.NumericUpDownA8.Minimum = 0
            FGel.NumericUpDownA8.Maximum = 100
            FGel.NumericUpDownSPo8.Increment = 1
            FGel.NumericUpDownSPo8.Minimum = 0
            FGel.NumericUpDownSPo8.Maximum = 100
            FGel.NumericUpDownSr8.Increment = 1
            FGel.NumericUpDownSr8.Minimum = 0
            FGel.NumericUpDownSr8.Maximum = 100
            FGel.NumericUpDownLf8.Increment = 1
            FGel.NumericUpDownLf8.Minimum = 0
            FGel.NumericUpDownLf8.Maximum = 100
            FGel.NumericUpDownKu8.Increment = 1
            FGel.NumericUpDownKu8.Minimum = 0
            FGel.NumericUpDownKu8.Maximum = 100
            FGel.NumericUpDownKf8.Increment = 1
            FGel.NumericUpDownKf8.Minimum = 0
            ' Kf8 ends layer 8 under the same 100 ceiling as the other fields after SS8.
            FGel.NumericUpDownKf8.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur9.Increment = 10
            FStructure.NumericUpDownEpaisseur9.Minimum = 0
            ' Layer 9 thickness gets the same 10 step and 3000 ceiling; nothing in this branch
            ' treats deeper layers differently.
            FStructure.NumericUpDownEpaisseur9.Maximum = 3000
            FStructure.NumericUpDownPoisson9.Increment = 0.01
            FStructure.NumericUpDownPoisson9.Minimum = 0
            FStructure.NumericUpDownPoisson9.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur9.Increment = 10
            FGel.TextBoxEpaisseur9.Minimum = 0
            FGel.TextBoxEpaisseur9.Maximum = 3000
            FGel.NumericUpDownVolumique9.Increment = 1
            FGel.NumericUpDownVolumique9.Minimum = 0
            FGel.NumericUpDownVolumique9.Maximum = 50000
            FGel.NumericUpDownVolumiqueS9.Increment = 1
            FGel.NumericUpDownVolumiqueS9.Minimum = 0
            FGel.NumericUpDownVolumiqueS9.Maximum = 50000
            FGel.NumericUpDownTeneurEau9.Increment = 1
            FGel.NumericUpDownTeneurEau9.Minimum = 0
            FGel.NumericUpDownTeneurEau9.Maximum = 5000
            FGel.NumericUpDownSS9.Increment = 1
            FGel.NumericUpDownSS9.Minimum = 0
            FGel.NumericUpDownSS9.Maximum = 5000
            FGel.NumericUpDownKs9.Increment = 1
            FGel.NumericUpDownKs9.Minimum = 0
            FGel.NumericUpDownKs9.Maximum = 100
            FGel.NumericUpDownChi9.Increment = 1
            FGel.NumericUpDownChi9.Minimum = 0
            FGel.NumericUpDownChi9.Maximum = 100
            FGel.NumericUpDownNu9.Increment = 1
            FGel.NumericUpDownNu9.Minimum = 0
            FGel.NumericUpDownNu9.Maximum = 100
            FGel.NumericUpDownKappaU9.Increment = 1
            FGel.NumericUpDownKappaU9.Minimum = 0
            FGel.NumericUpDownKappaU9.Maximum = 100
            FGel.NumericUpDownKappaF9.Increment = 1
            FGel.NumericUpDownKappaF9.Minimum = 0
            FGel.NumericUpDownKappaF9.Maximum = 100
            FGel.NumericUpDownA9.Increment = 1
            FGel.NumericUpDownA9.Minimum = 0
            FGel.NumericUpDownA9.Maximum = 100
            FGel.NumericUpDownSPo9.Increment = 1
            FGel.NumericUpDownSPo9.Minimum = 0
            FGel.NumericUpDownSPo9.Maximum = 100
            FGel.NumericUpDownSr9.Increment = 1
            FGel.NumericUpDownSr9.Minimum = 0
            FGel.NumericUpDownSr9.Maximum = 100
            FGel.NumericUpDownLf9.Increment = 1
            FGel.NumericUpDownLf9.Minimum = 0
            FGel.NumericUpDownLf9.Maximum = 100
            FGel.NumericUpDownKu9.Increment = 1
            FGel.NumericUpDownKu9.Minimum = 0
            FGel.NumericUpDownKu9.Maximum = 100
            FGel.NumericUpDownKf9.Increment = 1
            FGel.NumericUpDownKf9.Minimum = 0
            ' Kf9 ends layer 9; layer 10 follows with identical normal limits.
            FGel.NumericUpDownKf9.Maximum = 100
            'FStructure
            FStructure.NumericUpDownEpaisseur10.Increment = 10
            FStructure.NumericUpDownEpaisseur10.Minimum = 0
            ' Layer 10 thickness: a value such as 4500 entered in research mode drops to 3000
            ' here, as in every other layer.
            FStructure.NumericUpDownEpaisseur10.Maximum = 3000
            FStructure.NumericUpDownPoisson10.Increment = 0.01
            FStructure.NumericUpDownPoisson10.Minimum = 0
            ' Poisson10 is the last Poisson field to be capped; any value between 0.5 and 1 left
            ' from research mode ends at 0.5.
            FStructure.NumericUpDownPoisson10.Maximum = 0.5
            'FGel
            FGel.TextBoxEpaisseur10.Increment = 10
            FGel.TextBoxEpaisseur10.Minimum = 0
            ' FGel.TextBoxEpaisseur10 matches FStructure.NumericUpDownEpaisseur10 in step and
            ' range, as each FGel thickness does with its FStructure counterpart.
            FGel.TextBoxEpaisseur10.Maximum = 3000
            FGel.NumericUpDownVolumique10.Increment = 1
            FGel.NumericUpDownVolumique10.Minimum = 0
            FGel.NumericUpDownVolumique10.Maximum = 50000
            FGel.NumericUpDownVolumiqueS10.Increment = 1
            FGel.NumericUpDownVolumiqueS10.Minimum = 0
            FGel.NumericUpDownVolumiqueS10.Maximum = 50000
            FGel.NumericUpDownTeneurEau10.Increment = 1
            FGel.NumericUpDownTeneurEau10.Minimum = 0
            FGel.NumericUpDownTeneurEau10.Maximum = 5000
            FGel.NumericUpDownSS10.Increment = 1
            FGel.NumericUpDownSS10.Minimum = 0
            FGel.NumericUpDownSS10.Maximum = 5000
            FGel.NumericUpDownKs10.Increment = 1
            FGel.NumericUpDownKs10.Minimum = 0
            FGel.NumericUpDownKs10.Maximum = 100
            FGel.NumericUpDownChi10.Increment = 1
            FGel.NumericUpDownChi10.Minimum = 0
            FGel.NumericUpDownChi10.Maximum = 100
            FGel.NumericUpDownNu10.Increment = 1
            FGel.NumericUpDownNu10.Minimum = 0
            FGel.NumericUpDownNu10.Maximum = 100
            FGel.NumericUpDownKappaU10.Increment = 1
            FGel.NumericUpDownKappaU10.Minimum = 0
            FGel.NumericUpDownKappaU10.Maximum = 100
            FGel.NumericUpDownKappaF10.Increment = 1
            FGel.NumericUpDownKappaF10.Minimum = 0
            FGel.NumericUpDownKappaF10.Maximum = 100
            FGel.NumericUpDownA10.Increment = 1
            FGel.NumericUpDownA10.Minimum = 0
            FGel.NumericUpDownA10.Maximum = 100
            FGel.NumericUpDownSPo10.Increment = 1
            FGel.NumericUpDownSPo10.Minimum = 0
            FGel.NumericUpDownSPo10.Maximum = 100
            FGel.NumericUpDownSr10.Increment = 1
            FGel.NumericUpDownSr10.Minimum = 0
            FGel.NumericUpDownSr10.Maximum = 100
            FGel.NumericUpDownLf10.Increment = 1
            FGel.NumericUpDownLf10.Minimum = 0
            FGel.NumericUpDownLf10.Maximum = 100
            FGel.NumericUpDownKu10.Increment = 1
            FGel.NumericUpDownKu10.Minimum = 0
            FGel.NumericUpDownKu10.Maximum = 100
            FGel.NumericUpDownKf10.Increment = 1
            FGel.NumericUpDownKf10.Minimum = 0
            ' Last assignment of the normal branch. After it, all ten layers on both forms have
            ' their normal steps and ranges, and no value on either form is above its ceiling.
            FGel.NumericUpDownKf10.Maximum = 100

        End If
    End Sub

End Class
