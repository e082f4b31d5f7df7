' Drives the home window's menus and help buttons. Each help picture opens a module PDF in French
' or English, chosen by the ChangeToFrancais check, and each module menu item shows that module's
' form. The File menu creates, opens, saves and closes projects. New and Open share one reset
' path: reiniciarModulo clears the calculation arrays, every module Valide flag and
' InformationValide drop to zero, the module forms are closed, and the status lights turn red.
' Saving turns on InformationValide: Save calls Save As until a path has been stored, Save As
' stores it and calls Save again, and the form-closing prompt reuses the same path.
Option Compare Text

Imports Logiciel_zalbeTor.CalculSetup


Partial Public Class FHome
    Inherits Form


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''    Menu d'aide    '''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


    '' Aides par menu '' 
    '' Windows
    Private Sub PictureBoxInfoInformation_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoInformation.Click
        ' Each help picture handler follows the same steps. It moves the process's current
        ' directory to the application folder, builds the help folder path in the shared
        ' WorkingDir, and starts the PDF prefixed (FRA) or (ENG) according to
        ' ChangeToFrancais.Checked. This one opens Module1.
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        ' Process.Start hands the PDF to the shell's default viewer. Any exception, such as a
        ' missing file, lands in the Catch and shows an error message in the active language.
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module1.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module1.pdf")
            End If

        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module2 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoObjectifs_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoObjectifs.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module2.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module2.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module3 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoCharge_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoCharge.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module3.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module3.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module4 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoClimat_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoClimat.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module4.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module4.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module5 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoStructure_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoStructure.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module5.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module5.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module6 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoEndommagement_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoEndommagement.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module6.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module6.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the Module1 handler, opening the Module7 PDF.
    ''' </summary>
    Private Sub PictureBoxInfoGel_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxInfoGel.Click
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur\"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) Module7.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) Module7.pdf")
            End If
        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try
    End Sub
    '' Toolstack Menus déroulantes''
    Private Sub InformationGénéraleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InformationGénéraleToolStripMenuItem.Click
        ' FInformationGenerale is the form's default instance, so Show builds a fresh form after
        ' New or Open has closed the old one. Focus brings an already open window to the front.
        FInformationGenerale.Show()
        FInformationGenerale.Focus()
    End Sub
    ''' <summary>
    ''' Each module menu item uses the same Show-then-Focus pattern, each with its own module form.
    ''' </summary>
    Private Sub ObjectifsDeConceptionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ObjectifsDeConceptionToolStripMenuItem.Click
        FNbEcas.Show()
        FNbEcas.Focus()
    End Sub
    Private Sub DéfinitionDeLaChargeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DéfinitionDeLaChargeToolStripMenuItem.Click
        FCharge.Show()
        FCharge.Focus()
    End Sub
    Private Sub DonnéesClimatiquesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DonnéesClimatiquesToolStripMenuItem.Click
        FClimat.Show()
        FClimat.Focus()
    End Sub
    Private Sub StructureDeLaChausséeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StructureDeLaChausséeToolStripMenuItem.Click
        FStructure.Show()
        FStructure.Focus()
    End Sub
    Private Sub ModèlesDendommagementToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModèlesDendommagementToolStripMenuItem.Click
        FLoiEndommagement.Show()
        FLoiEndommagement.Focus()
    End Sub
    Private Sub VérificationAuGelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VérificationAuGelToolStripMenuItem.Click
        FGel.Show()
        FGel.Focus()
    End Sub
    Private Sub SommaireToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SommaireToolStripMenuItem.Click

        ' Unlike the module help handlers, no trailing backslash is added to the folder here; the
        ' leading backslash of the file name supplies it.
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir & "\Guide utilisateur"
        Try
            If ChangeToFrancais.Checked Then
                Process.Start(WorkingDir & "\(FRA) 2019-12-20-Guide de l utilisateur- zalbeTor-ME.pdf")
            Else
                Process.Start(WorkingDir & "\(ENG) 2019-12-20-User's manual- zalbeTor-ME.pdf")
            End If

        Catch ex As Exception
            If ChangeToFrancais.Checked Then
                MsgBox("Impossible de trouver le fichier d'aide ", MsgBoxStyle.Critical, "Erreur de fichier")
            Else
                MsgBox("Unable to find the help file ", MsgBoxStyle.Critical, "File error")
            End If
        End Try


    End Sub
    Private Sub ÀproposdeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÀproposdeToolStripMenuItem.Click
        FApropos.Show()
        FApropos.Focus()
    End Sub

    Private Sub OuvrirToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OuvrirToolStripMenuItem.Click

        ' RestoreDirectory makes the dialog put back the process's current directory after it
        ' closes, so browsing elsewhere does not change it.
        Dim ouvrirProjet As New OpenFileDialog

        ouvrirProjet.InitialDirectory = My.Application.Info.DirectoryPath & "\Projets zalbeTor"
        ouvrirProjet.Filter = "zalbetor-me project files (*.zalbetor)|*.zalbetor"
        ouvrirProjet.FilterIndex = 1
        ouvrirProjet.RestoreDirectory = True

        If ouvrirProjet.ShowDialog() <> DialogResult.OK Then Return

        ' The project is reset only after a file has been chosen, so cancelling the dialog keeps
        ' the current project.
        reiniciarModulo()


        ' OuvrirNouveau stays True across the reset and the file load, and is lowered at the end.
        CalculSetup.StructureHome.OuvrirNouveau = True


        ' NouveauProjet stays raised while all seven module Valide flags and InformationValide are
        ' zeroed and the module forms are closed. With InformationValide at zero, a later Save
        ' goes through Save As unless loading sets it.
        CalculSetup.StructureHome.NouveauProjet = True
        CalculSetup.StructureModule1.Valide = 0
        CalculSetup.StructureChaussee.Valide = 0
        CalculSetup.StructureLoiEndommagement.Valide = 0
        CalculSetup.StructureTemperature.Valide = 0
        CalculSetup.StructureObjectifConception.Valide = 0
        CalculSetup.StructureModule3.Valide = 0
        CalculSetup.StructureGel.Valide = 0
        EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide = 0

        ' Closing a shown default instance disposes it, so the next access builds a new form
        ' instead of showing the previous project's values.
        FInformationGenerale.Close()
        FApropos.Close()
        FBaseDonneeClimat.Close()
        FBaseDonneeClimatModifier.Close()
        FCalculEnCours.Close()
        FCharge.Close()
        FClimat.Close()
        FECAS.Close()
        FFacteurSaisonnier.Close()
        FFrequenceSollicitation.Close()
        FGel.Close()
        FLoiEndommagement.Close()
        FNbEcas.Close()
        FParametreb.Close()
        FStructure.Close()

        ' This flag is lowered before the file is loaded, so the file loads with only OuvrirNouveau
        ' raised.
        CalculSetup.StructureHome.NouveauProjet = False

        ' The frost and damage modules are disabled and every status light is set to red, matching
        ' the zeroed Valide flags. This runs before OuvrirProjetEntier, so any state the load sets
        ' is not reset afterwards.
        PictureBoxModuleGel.Enabled = False
        PictureBoxModuleEndommagement.Enabled = False
        ModèlesDendommagementToolStripMenuItem.Enabled = False
        VérificationAuGelToolStripMenuItem.Enabled = False
        PictureBoxFeuxInformation.Image = My.Resources.FeuxRouge
        PictureBoxFeuxObjectifs.Image = My.Resources.FeuxRouge
        PictureBoxFeuxCharge.Image = My.Resources.FeuxRouge
        PictureBoxFeuxClimat.Image = My.Resources.FeuxRouge
        PictureBoxFeuxStructure.Image = My.Resources.FeuxRouge
        PictureBoxFeuxEndommagement.Image = My.Resources.FeuxRouge
        PictureBoxFeuxGel.Image = My.Resources.FeuxRouge

        EnregistrementFichierText.OuvrirProjetEntier(ouvrirProjet.FileName)

        CalculSetup.StructureHome.OuvrirNouveau = False

    End Sub

    ''' <summary>
    ''' Clears the calculation state shared with the computation code. The insulation and draining
    ''' layer indices go to -1, and IRI_h, the seasonal Nf and Nd values, ex_Nf, ez_Nd and the
    ''' critical values are set to Nothing, which gives each element its type's default. The season
    ''' index i runs 1 to 5 and j runs 1 to 10. ex_Nf and ez_Nd have second-index slots 1 and 2
    ''' cleared, while ex_critico and ez_critico have first-index slots 0 and 1 cleared.
    ''' </summary>
    Public Overloads Sub reiniciarModulo()
        InsulationLayer = -1
        InsulationLayer0 = -1
        DrainingLayer = -1
        DrainingLayer0 = -1
        IRI_h = Nothing

        For i = 1 To 5
            Nf_season(i) = Nothing
            Nd_season(i) = Nothing

            For j = 1 To 10
                ex_Nf(j, 1, i) = Nothing
                ez_Nd(j, 1, i) = Nothing
                ex_Nf(j, 2, i) = Nothing
                ez_Nd(j, 2, i) = Nothing

            Next j
            ex_critico(0, i) = Nothing
            ez_critico(0, i) = Nothing
            ex_critico(1, i) = Nothing
            ez_critico(1, i) = Nothing

        Next i

        ' Both unpaved flags and the CheckboxCalcul value held in EcritureObjectifConception also
        ' go back to False, so New and Open start from the same defaults.
        Unpaved = False
        BD_Unpaved = False
        EnregistrementFichierText.EcritureObjectifConception.CheckboxCalcul = False
    End Sub

    ''' <summary>
    ''' Starts an empty project with the same reset as Open, but with no dialog and without raising
    ''' OuvrirNouveau. The reset runs at once, without offering to save the current project.
    ''' </summary>
    Private Sub NouveauToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NouveauToolStripMenuItem.Click

        reiniciarModulo()


        CalculSetup.StructureHome.NouveauProjet = True
        CalculSetup.StructureModule1.Valide = 0
        CalculSetup.StructureChaussee.Valide = 0
        CalculSetup.StructureLoiEndommagement.Valide = 0
        CalculSetup.StructureTemperature.Valide = 0
        CalculSetup.StructureObjectifConception.Valide = 0
        CalculSetup.StructureModule3.Valide = 0
        CalculSetup.StructureGel.Valide = 0
        EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide = 0

        FInformationGenerale.Close()
        FApropos.Close()
        FBaseDonneeClimat.Close()
        FBaseDonneeClimatModifier.Close()
        FCalculEnCours.Close()
        FCharge.Close()
        FClimat.Close()
        FECAS.Close()
        FFacteurSaisonnier.Close()
        FFrequenceSollicitation.Close()
        FGel.Close()
        FLoiEndommagement.Close()
        FNbEcas.Close()
        FParametreb.Close()
        FStructure.Close()


        PictureBoxModuleGel.Enabled = False
        PictureBoxModuleEndommagement.Enabled = False
        ModèlesDendommagementToolStripMenuItem.Enabled = False
        VérificationAuGelToolStripMenuItem.Enabled = False
        PictureBoxFeuxInformation.Image = My.Resources.FeuxRouge
        PictureBoxFeuxObjectifs.Image = My.Resources.FeuxRouge
        PictureBoxFeuxCharge.Image = My.Resources.FeuxRouge
        PictureBoxFeuxClimat.Image = My.Resources.FeuxRouge
        PictureBoxFeuxStructure.Image = My.Resources.FeuxRouge
        PictureBoxFeuxEndommagement.Image = My.Resources.FeuxRouge
        PictureBoxFeuxGel.Image = My.Resources.FeuxRouge

        CalculSetup.StructureHome.NouveauProjet = False

        ' The language choices are enabled again for the new project.
        ChangeToAnglais.Enabled = True
        ChangeToFrancais.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs for every close of the home window, including Quitter, and asks whether to save. Yes
    ''' saves and lets the window close unless the save did not complete. No closes without saving,
    ''' and any other answer cancels the close.
    ''' </summary>
    Private Sub Fhome_closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing

        Dim MsgBoxResults As MsgBoxResult
        If ChangeToFrancais.Checked Then
            ' The ORed style flags work out as follows. Critical 16 plus Question 32 gives 48, the
            ' Exclamation icon. AbortRetryIgnore 2 plus OkCancel 1 gives 3, the YesNoCancel
            ' buttons. DefaultButton2 256 makes No the default. That is why the result is compared
            ' against Yes and No.
            MsgBoxResults = MsgBox("  Vous avez actuellement un projet de conception en cours." & vbNewLine & "  Voulez-vous sauvegarder les modifications avant de fermer?", MsgBoxStyle.Critical Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Confirmation")
        Else
            MsgBoxResults = MsgBox("  You currently have a design project in progress." & vbNewLine & "  Do you want to save the changes before closing?", MsgBoxStyle.Critical Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Confirmation")
        End If

        If MsgBoxResults = MsgBoxResult.Yes Then

            ' With a stored path the project is written straight to it; otherwise Save As asks for
            ' one first.
            If (EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide = 1) Then

                EnregistrementFichierText.SauvegarderProjetEntier()

            Else

                ' If the save dialog opened here is cancelled or the save fails, e.Cancel is set
                ' so the application stays open.
                EnregistrersousToolStripMenuItem_Click(sender, e)
                If EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide <> 1 Then e.Cancel = True

            End If
        ElseIf MsgBoxResults = MsgBoxResult.No Then

        Else : e.Cancel = True

        End If
    End Sub
    Private Sub QuitterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        ' Close raises FormClosing, so quitting goes through the same save prompt as the window's
        ' close box.
        Close()
    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click

        ' When InformationValide is 1, Save writes to the stored path. Otherwise Save As collects
        ' a path, stores it, sets InformationValide to 1 and calls back here, so the second pass
        ' takes the save branch.
        If (EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide = 1) Then

            EnregistrementFichierText.SauvegarderProjetEntier()

        Else

            EnregistrersousToolStripMenuItem_Click(sender, e)

        End If

    End Sub

    Private Sub EnregistrersousToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnregistrersousToolStripMenuItem.Click

        Dim SAVE_FileDialog As New SaveFileDialog
        Dim Projet_save As Integer
        Dim NomProjetComplet As String
        Dim NomProjetSplit() As String = {"\"}
        Dim NomProjetTableauSplit() As String
        Dim NbDossierComposantNomProjet As Integer
        Dim DossierSauvegarde As String
        Dim NombreDeCarac As Integer
        Dim NomProjet As String

        DossierSauvegarde = ""
        NomProjet = ""

        ' A previously stored save folder is copied into the shared WorkingDir. The dialog itself
        ' starts in the application's Projets zalbeTor folder, and RestoreDirectory puts the
        ' current directory back afterwards.
        If (EnregistrementFichierText.StructureInformationSauvegardeProjet.DossierSauvegarde <> "") Then

            WorkingDir = EnregistrementFichierText.StructureInformationSauvegardeProjet.DossierSauvegarde

        End If


        SAVE_FileDialog.InitialDirectory = My.Application.Info.DirectoryPath & "\Projets zalbeTor"
        SAVE_FileDialog.Filter = "zalbetor-me project files (*.zalbetor)|*.zalbetor"
        SAVE_FileDialog.FilterIndex = 1

        SAVE_FileDialog.RestoreDirectory = True

        If SAVE_FileDialog.ShowDialog() = DialogResult.OK Then
            'la suite du programme

            NomProjetComplet = SAVE_FileDialog.FileName


            ' Splitting on "\" with empty entries removed gives, for example,
            ' "C:\Projets\route.zalbetor" -> {"C:", "Projets", "route.zalbetor"}. The loop then
            ' rebuilds the folder as "C:\Projets" from every part except the last.
            NomProjetTableauSplit = NomProjetComplet.Split(NomProjetSplit, StringSplitOptions.RemoveEmptyEntries)
            NbDossierComposantNomProjet = NomProjetTableauSplit.Length

            ' The prefix before the first part restores any leading backslashes dropped by
            ' RemoveEmptyEntries. For \\srv\Projets\route.zalbetor, TrimStart removes two
            ' characters, so the prefix is \\ and the folder starts as \\srv. A path starting with
            ' a drive letter has an empty prefix.
            DossierSauvegarde = NomProjetComplet.Substring(0, NomProjetComplet.Length - NomProjetComplet.TrimStart("\"c).Length) & NomProjetTableauSplit(0)

            ' With N parts, parts 1 to N-2 are appended, and the file name at N-1 is left out.
            ' With 3 parts the loop runs once, for i = 1.
            For i = 1 To NbDossierComposantNomProjet - 2

                DossierSauvegarde = DossierSauvegarde & "\" & (NomProjetTableauSplit(i))

            Next

            NombreDeCarac = (NomProjetTableauSplit(NbDossierComposantNomProjet - 1)).Length

            ' The 9 characters cut off are the .zalbetor extension: route.zalbetor has 14
            ' characters, and 14 - 9 = 5 leaves NomProjet as route.
            NomProjet = Strings.Left(NomProjetTableauSplit(NbDossierComposantNomProjet - 1), NombreDeCarac - 9)

            Try

                ' An existing file is deleted and recreated empty, and a new one is created and
                ' closed at once. Creation at the chosen path therefore succeeds before anything
                ' is stored, and Projet_save becomes 1 only on that success.
                If (System.IO.File.Exists(NomProjetComplet)) Then

                    System.IO.File.Delete(NomProjetComplet)

                    Dim fs As System.IO.FileStream = System.IO.File.Create(NomProjetComplet)

                    Projet_save = 1

                    fs.Close()

                Else

                    System.IO.File.Create(NomProjetComplet).Close()

                    Projet_save = 1

                End If

            Catch ex As Exception

                ' On failure Projet_save is 0, so no path is stored and the project keeps its
                ' previous save state.
                If ChangeToFrancais.Checked Then
                    MsgBox("Une erreur s'est produite lors de la sauvegarde du projet " & vbNewLine & vbLf & "Modifier le dossier de sauvegarde ou le nom du projet", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")

                Else
                    MsgBox("An error occurred when saving the project " & vbNewLine & vbLf & "Modify the saving folder or project name", MsgBoxStyle.Critical, "Error during saving")

                End If

                Projet_save = 0

            End Try

            If Projet_save = 1 Then

                ' The folder is shown on the general information form, and the file name, folder
                ' and full path are stored for SauvegarderProjetEntier.
                FInformationGenerale.TextBoxDossier.Text = DossierSauvegarde

                EnregistrementFichierText.StructureInformationSauvegardeProjet.InformationValide = 1
                EnregistrementFichierText.StructureInformationSauvegardeProjet.NomFichierProjet = NomProjet
                EnregistrementFichierText.StructureInformationSauvegardeProjet.DossierSauvegarde = DossierSauvegarde
                EnregistrementFichierText.StructureInformationSauvegardeProjet.NomCompletFichierText = NomProjetComplet
                ' InformationValide must already be 1 here. Otherwise Save would send control back
                ' into Save As and open the dialog again.
                EnregistrerToolStripMenuItem_Click(sender, e)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Switches the home window to French. The language check marks swap, and the window title,
    ''' menus and module labels get French text. Layout of the home panel is suspended until all
    ''' texts are set, so it is recalculated only once.
    ''' </summary>
    Private Sub FrançaisToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChangeToFrancais.Click
        TableLayoutPanelAccueil.SuspendLayout()
        ChangeToAnglais.Checked = False
        ChangeToFrancais.Checked = True
        ActiveForm.Text = "zalbetor -Me: logiciel mécaniste - empirique de conception de chaussées souples zalbetor"
        FichierToolStripMenuItem.Text = "&Fichier"
        NouveauToolStripMenuItem.Text = "&Nouveau"
        OuvrirToolStripMenuItem.Text = "&Ouvrir"
        EnregistrerToolStripMenuItem.Text = "&Enregistrer"
        EnregistrersousToolStripMenuItem.Text = "Enregistrer &sous"
        QuitterToolStripMenuItem.Text = "&Quitter"
        ModuleToolStripMenuItem.Text = "Module"
        InformationGénéraleToolStripMenuItem.Text = "Information générale"
        ObjectifsDeConceptionToolStripMenuItem.Text = "Objectifs de conception"
        DéfinitionDeLaChargeToolStripMenuItem.Text = "Définition de la charge"
        DonnéesClimatiquesToolStripMenuItem.Text = "Données climatiques"
        StructureDeLaChausséeToolStripMenuItem.Text = "Structure de la chaussée"
        ModèlesDendommagementToolStripMenuItem.Text = "Modèles d'endommagement"
        VérificationAuGelToolStripMenuItem.Text = "Vérification au gel"
        AideToolStripMenuItem.Text = "&Aide"
        SommaireToolStripMenuItem.Text = "Guide de l'utilisateur"
        ÀproposdeToolStripMenuItem.Text = "À & propos de..."
        LangageToolStripMenuItem.Text = "Langue"
        ChangeToFrancais.Text = "Français"
        ChangeToAnglais.Text = "Anglais"
        ' vbNewLine splits each module title over two lines on its label.
        LabelInfo.Text = "INFORMATION" & vbNewLine & "GÉNÉRALE"
        LabelObj.Text = "OBJECTIFS DE" & vbNewLine & "CONCEPTION"
        LabelLoad.Text = "DÉFINITION" & vbNewLine & "DE LA CHARGE"
        LabelClima.Text = "DONNÉES" & vbNewLine & "CLIMATIQUES"
        LabelPavem.Text = "STRUCTURE DE" & vbNewLine & "LA CHAUSSÉE"
        LabelDamage.Text = "MODÈLES" & vbNewLine & "D'ENDOMMAGEMENT"
        LabelGel.Text = "VÉRIFICATION" & vbNewLine & "AU GEL"
        LabelCalcul.Text = "DÉMARRER " & vbNewLine & "LES CALCULS"
        TableLayoutPanelAccueil.ResumeLayout()
    End Sub
End Class
