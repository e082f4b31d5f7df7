' Validates a pavement structure, saves it to a .zalbetorM5 file, and builds a text version of its
' layers. Both save handlers validate first, then hide eight numbered error labels, then settle
' the path in the shared AdressFichier and force the .zalbetorM5 extension onto it. They then call
' actualizar_estructura, the two text builders and SauvegarderModule5_Structure, in that order.
' Finally they retitle the form with the path. Closing the form while StructureHome.NouveauProjet
' is False only hides it and resets the main window's indicators.
' SauvegarderTexteEcritureStructure walks the layers using per-layer arrays and per-tab controls
' and stores the resulting text in EcritureStructureChaussee.EcritureStructure.
Option Compare Text

Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the application folder with a trailing backslash. Both save handlers refill it just
    ''' before showing their dialog, and in this code it only serves as the dialog's starting
    ''' folder.
    ''' </summary>
    Dim workingDir As String

    ''' <summary>
    ''' When NouveauProjet is True nothing is done here and the close goes ahead. Otherwise the
    ''' close is cancelled and the form is only hidden, so the instance and its controls survive for
    ''' later reopening.
    ''' </summary>
    Private Sub FStructure_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This branch marks the structure as no longer valid. It shows a yellow light for both
        ' structure and frost, zeroes calculoGel and StructureChaussee.Valide, and disables the
        ' frost and damage modules and their menu entries until a structure is accepted again.
        If CalculSetup.StructureHome.NouveauProjet = False Then
            eventArgs.Cancel = True
            FMessageTemporaire.Show()
            FHome.PictureBoxFeuxStructure.Image = My.Resources.FeuJaune
            FHome.PictureBoxFeuxGel.Image = My.Resources.FeuJaune
            calculoGel = 0
            CalculSetup.StructureChaussee.Valide = 0
            FHome.PictureBoxModuleGel.Enabled = False
            FHome.PictureBoxModuleEndommagement.Enabled = False
            FHome.ModèlesDendommagementToolStripMenuItem.Enabled = False
            FHome.VérificationAuGelToolStripMenuItem.Enabled = False
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Saves to the path already held in AdressFichier. The dialog is shown only when no path is
    ''' known yet. In every outcome, including failed validation or a cancelled dialog, the form
    ''' title is rewritten at the end.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Dim save As New SaveFileDialog()
        Dim W As Integer
        Dim Chars() As String = {"\"}
        Dim Names() As String
        Dim I, NID As Integer
        Dim Fli As String = ""

        ' NumeroLabelErreur is set before ValidarEstructura runs; the save-as handler keeps the
        ' same order.
        NumeroLabelErreur = 1
        If ValidarEstructura() = False Then
            If FHome.ChangeToFrancais.Checked = True Then
                MsgBox("Structure invalide: Corriger l'ensemble des erreurs avant de sauvegarder ", vbCritical, "Erreur lors de l'enregistrement")
            Else
                MsgBox("Invalid structure: Correct all errors before saving ", vbCritical, "Error during saving")
            End If
        Else
            ' Finds LabelErreur1 to LabelErreur8 by name inside GroupBoxInformation and hides each
            ' one. If a label or the group box is missing, CType yields Nothing and the .Visible
            ' access throws. The unnumbered LabelErreur is also hidden on each pass.
            For W = 1 To 8
                With CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & W), Label)
                    LabelErreur.Visible = False
                    .Visible = False
                End With
            Next
            ' LabelErreur was hidden just above, so the test below only sees it visible if one of
            ' these two checks showed it again.
            Call VerifierEpaisseurCouche()
            Call VerifierCouche()

            If LabelErreur.Visible = False Then

                ' An empty AdressFichier means the structure has never been saved, so the user
                ' must choose a path. A known path is reused without a dialog.
                If AdressFichier = "" Then
                    ChDir(My.Application.Info.DirectoryPath)
                    workingDir = My.Application.Info.DirectoryPath
                    workingDir = workingDir & "\"
                    save.InitialDirectory = workingDir

                    ' The dialog offers only the .zalbetorM5 filter. The preset name ".zalbetorM5"
                    ' leaves the user to type the part before the extension.
                    save.Filter = "zalbetor-me Structure files (*.zalbetorM5)|*.zalbetorM5"
                    save.FilterIndex = 1
                    save.RestoreDirectory = True
                    save.FileName = ".zalbetorM5"

                    ' A cancelled dialog leaves AdressFichier empty, skips all saving, and leads
                    ' to the plain title below.
                    If save.ShowDialog() = DialogResult.OK Then
                        AdressFichier = save.FileName

                        ' Empty pieces are dropped, so a doubled backslash does not produce an
                        ' empty folder name. Example: "C:\Projets\route.zalbetorM5" gives Names =
                        ' {"C:", "Projets", "route.zalbetorM5"}, NID = 3 and Fli = "C:\Projets".
                        Names = AdressFichier.Split(Chars, StringSplitOptions.RemoveEmptyEntries)
                        NID = Names.Length
                        ' The prefix keeps any leading backslashes, which the split dropped.
                        ' Example: "\\srv\partage\a.zalbetorM5" gives prefix "\\", Names = {"srv",
                        ' "partage", "a.zalbetorM5"} and Fli = "\\srv\partage". The loop below
                        ' stops at NID - 2 so that the file name itself stays out of Fli.
                        Fli = AdressFichier.Substring(0, AdressFichier.Length - AdressFichier.TrimStart("\"c).Length) & Names(0)
                        For I = 1 To NID - 2
                            Fli = Fli & "\" & Names(I)
                        Next I

                        ' Only the chosen name's own extension is taken off, whatever its length.
                        Dim Largo As Integer = Names(NID - 1).Length
                        ' ".zalbetorM5" is exactly 11 characters, so this takes the name's last 11
                        ' characters. A shorter name comes back whole.
                        Dim AcabaZalbetor As String = Microsoft.VisualBasic.Right(Names(NID - 1), 11)
                        ' Example: for "route.txt", Largo = 9 and the extension ".txt" has length
                        ' 4, so Archivo = "route". A name with no extension has an empty extension
                        ' and is kept whole.
                        Dim Archivo As String = Microsoft.VisualBasic.Left(Names(NID - 1), Largo - IO.Path.GetExtension(Names(NID - 1)).Length)

                        ' Under Option Compare Text this test ignores case, so ".ZALBETORM5" is kept as
                        ' it is. Any other ending loses the name's own extension, and ".zalbetorM5" is
                        ' appended in its place.
                        If AcabaZalbetor <> ".zalbetorM5" Then
                            AdressFichier = Fli & "\" & Archivo & ".zalbetorM5"
                        End If

                        ' These four calls run only after AdressFichier holds its final
                        ' .zalbetorM5 path, because the last call writes to that path. On this
                        ' first-save branch they are not wrapped in a Try.
                        Call actualizar_estructura()
                        SauvegarderTexteEcritureStructure_Zalreno()
                        SauvegarderTexteEcritureStructureFeuilleResultat_Zalreno()
                        EnregistrementFichierText.SauvegarderModule5_Structure(AdressFichier, "")

                    End If
                Else
                    ' On the known-path branch, any exception from the four calls is caught. A
                    ' message in the current language says the data will not be saved, and the
                    ' handler then goes on to the title update.
                    Try
                        Call actualizar_estructura()
                        SauvegarderTexteEcritureStructure_Zalreno()
                        SauvegarderTexteEcritureStructureFeuilleResultat_Zalreno()
                        EnregistrementFichierText.SauvegarderModule5_Structure(AdressFichier, "")
                    Catch ex As Exception
                        If FHome.ChangeToFrancais.Checked = True Then
                            MsgBox("Erreur lors de la sauvegarde de la structure" + vbCrLf + vbLf + "Les données ne seront pas enregistrées", , "Erreur")
                        Else
                            MsgBox("Error when saving the structure" + vbCrLf + vbLf + "The data will not be saved", , "Erreur")
                        End If
                    End Try
                End If
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    MsgBox("Corriger l'ensemble des erreurs avant de sauvegarder ", vbCritical, "Erreur lors de l'enregistrement")
                Else
                    MsgBox("Correct all errors before saving ", vbCritical, "Error during saving")
                End If
            End If
        End If
        ' The title shows the current path whenever one is known, whether or not this save
        ' succeeded. Its language follows FHome.ChangeToFrancais.
        If (AdressFichier <> "") Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches | Adresse de fichier: " & AdressFichier
            Else
                Me.Text = "Pavement structure and mechanical properties of layers | File address : " & AdressFichier
            End If
        Else
            If FHome.ChangeToFrancais.Checked = True Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"
            Else
                Me.Text = "Pavement structure and mechanical properties of layers"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Always asks for a path, even when AdressFichier is already set. Validation, label hiding,
    ''' extension handling and the save sequence follow the same steps as the save handler.
    ''' </summary>
    Private Sub EnregistrersousToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnregistrersousToolStripMenuItem.Click
        Dim I As Integer
        Dim ParcourirFichier As New SaveFileDialog()
        Dim Chars As String() = {"\"}
        Dim Names() As String
        Dim NID As Integer
        Dim Fli As String = ""

        ' Set before ValidarEstructura, as in the save handler.
        NumeroLabelErreur = 1
        If ValidarEstructura() = False Then
            If FHome.ChangeToFrancais.Checked = True Then
                MsgBox("Structure invalide: " & vbCrLf & "Corriger l'ensemble des erreurs avant de sauvegarder ", vbCritical, "Erreur lors de l'enregistrement")
            Else
                MsgBox("Invalid structure: " & vbCrLf & "Correct all errors before saving ", vbCritical, "Error during saving")
            End If
        Else
            For I = 1 To 8
                With CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & I), Label)
                    LabelErreur.Visible = False
                    .Visible = False
                End With
            Next
            ' Unlike the save handler, no layer checks run between hiding the labels and this
            ' test.
            If LabelErreur.Visible = False Then

                ' The current directory and the dialog's starting folder are both set to the
                ' application folder. RestoreDirectory puts the current directory back after the
                ' dialog closes.
                ChDir(My.Application.Info.DirectoryPath)
                workingDir = My.Application.Info.DirectoryPath
                workingDir = workingDir & "\"
                ParcourirFichier.InitialDirectory = workingDir

                ParcourirFichier.Filter = "zalbetor-me Structure files (*.zalbetorM5)|*.zalbetorM5"
                ParcourirFichier.FilterIndex = 1
                ParcourirFichier.RestoreDirectory = True
                ' The preset name "_.zalbetorM5" differs from the save handler's ".zalbetorM5".
                ParcourirFichier.FileName = "_.zalbetorM5"

                ' A cancelled dialog keeps the previous AdressFichier, so the title below still
                ' shows the old path, if there is one.
                If ParcourirFichier.ShowDialog = Windows.Forms.DialogResult.OK Then
                    AdressFichier = ParcourirFichier.FileName

                    Names = AdressFichier.Split(Chars, StringSplitOptions.RemoveEmptyEntries)
                    NID = Names.Length
                    ' Same path rebuild as in the save handler. Leading backslashes are restored,
                    ' then every piece except the file name is joined with "\".
                    Fli = AdressFichier.Substring(0, AdressFichier.Length - AdressFichier.TrimStart("\"c).Length) & Names(0)
                    For I = 1 To NID - 2
                        Fli = Fli & "\" & Names(I)
                    Next I

                    Dim Largo As Integer = Names(NID - 1).Length
                    Dim AcabaZalbetor As String = Microsoft.VisualBasic.Right(Names(NID - 1), 11)
                    Dim Archivo As String = Microsoft.VisualBasic.Left(Names(NID - 1), Largo - IO.Path.GetExtension(Names(NID - 1)).Length)

                    ' The case-insensitive test under Option Compare Text keeps any casing of
                    ' ".zalbetorM5". Any other ending has the name's extension replaced by
                    ' ".zalbetorM5".
                    If AcabaZalbetor <> ".zalbetorM5" Then
                        AdressFichier = Fli & "\" & Archivo & ".zalbetorM5"
                    End If


                    ' Same order as in the save handler: update, build both texts, then write to
                    ' the final AdressFichier. No Try surrounds these calls here.
                    Call actualizar_estructura()

                    SauvegarderTexteEcritureStructure_Zalreno()
                    SauvegarderTexteEcritureStructureFeuilleResultat_Zalreno()
                    EnregistrementFichierText.SauvegarderModule5_Structure(AdressFichier, "")

                End If
            Else
                If FHome.ChangeToFrancais.Checked = True Then
                    MsgBox("Corriger l'ensemble des erreurs avant de sauvegarder ", vbCritical, "Erreur lors de l'enregistrement")
                Else
                    MsgBox("Correct all errors before saving ", vbCritical, "Error during saving")
                End If
            End If
        End If
        If (AdressFichier <> "") Then
            If FHome.ChangeToFrancais.Checked = True Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches | Adresse de fichier: " & AdressFichier
            Else
                Me.Text = "Pavement structure and mechanical properties of layers | File address : " & AdressFichier
            End If
        Else
            If FHome.ChangeToFrancais.Checked = True Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"
            Else
                Me.Text = "Pavement structure and mechanical properties of layers"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds one value per line. The text starts with a title line and the layer count, then holds
    ''' a block for each layer. The result goes to EcritureStructureChaussee.EcritureStructure and
    ''' is not written to disk here. The number and meaning of the lines in a block depend on the
    ''' material, the level and the sub-level.
    ''' </summary>
    Private Sub SauvegarderTexteEcritureStructure()
        Dim Ecriture As String = ""
        Ecriture = "Module 5_Structure de chaussee" & vbNewLine

        ' The layer count comes before the blocks, so a reader knows how many blocks follow.
        Ecriture = Ecriture & (NBCouche) & vbNewLine

        ' CouchePosition indexes the per-layer arrays and runs from 1 to NBCouche. VecteurPosition
        ' picks the tab page and the suffix of the control names, and it moves forward only for
        ' layers flagged in NuevaCapa.
        Dim CouchePosition, VecteurPosition As Integer
        CouchePosition = 1

        VecteurPosition = 1

        ' With NBCouche = 0, only the two header lines are stored.
        While CouchePosition <= NBCouche
            Dim TabEmplacement As TabPage = CType(Me.TabCouche.Controls("Tab" & VecteurPosition), TabPage)

            'Ecriture de Nom de la couche
            Ecriture = Ecriture & MateriauCoucheTemporaire(CouchePosition) & vbNewLine


            'Ecriture de Epaisseur, Module de Poisson, Interface
            Ecriture = Ecriture & EpaisseurCoucheTemporaire(CouchePosition) & vbNewLine
            Ecriture = Ecriture & PoissonCoucheTemporaire(CouchePosition, 1) & vbNewLine
            Ecriture = Ecriture & InterfaceCoucheTemporaire(CouchePosition) & vbNewLine
            ' Level and sub-level share one line, separated by a space. Example: level 2,
            ' sub-level 1 gives "2 1".
            Ecriture = Ecriture & NiveauCoucheTemporaire(CouchePosition) & " " & SousNiveauCoucheTemporaire(CouchePosition) & vbNewLine


            ' Material names are compared in both French and English, since the stored name
            ' follows the language in use. Option Compare Text also ignores case. Only one
            ' material branch can match a given layer.
            If MateriauCoucheTemporaire(CouchePosition) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(CouchePosition) = "Asphalt mixture" Then
                Dim GroupCourant As GroupBox = CType(TabEmplacement.Controls("GroupBoxPropriétéTab" & VecteurPosition), GroupBox)
                Dim ComboCourant As ComboBox = CType(GroupCourant.Controls("ComboBoxEnrobéTab" & VecteurPosition), ComboBox)

                Ecriture = Ecriture & ComboCourant.Text & vbNewLine

                ComboCourant = CType(GroupCourant.Controls("ComboBoxBitumeTab" & VecteurPosition), ComboBox)

                Ecriture = Ecriture & ComboCourant.Text & vbNewLine

                ' Asphalt level 1 writes parameters 1 to 6 for sub-level 1, or 1 to 8 for
                ' sub-level 2. Any other sub-level adds nothing after the two combo lines.
                If NiveauCoucheTemporaire(CouchePosition) = 1 Then
                    If SousNiveauCoucheTemporaire(CouchePosition) = 1 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 4) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 5) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 6) & vbNewLine
                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 2 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 4) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 5) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 6) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 7) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 8) & vbNewLine
                    End If
                End If
                ' Asphalt level 2 writes only the text of the level-2 mix combo, with no numeric
                ' parameters.
                If NiveauCoucheTemporaire(CouchePosition) = 2 Then
                    GroupCourant = CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & VecteurPosition), GroupBox)
                    ComboCourant = CType(GroupCourant.Controls("ComboBoxNiveau2NomEnrobeTab" & VecteurPosition), ComboBox)
                    Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                End If
            End If

            ' The granular block starts with the material combo text. It then writes either
            ' parameters, a combo text, or a level-3 counter value, depending on level and
            ' sub-level.
            If (MateriauCoucheTemporaire(CouchePosition)) = "Matériaux granulaire" Or MateriauCoucheTemporaire(CouchePosition) = "Granular material" Then
                Dim GroupCourant As GroupBox = CType(TabEmplacement.Controls("GroupBoxPropriétéGranulaireTab" & VecteurPosition), GroupBox)
                Dim ComboCourant As ComboBox = CType(GroupCourant.Controls("ComboBoxGranulaireTab" & VecteurPosition), ComboBox)

                Ecriture = Ecriture & ComboCourant.Text & vbNewLine

                If NiveauCoucheTemporaire(CouchePosition) = 1 Then
                    If SousNiveauCoucheTemporaire(CouchePosition) = 1 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 2 Then
                        GroupCourant = CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & VecteurPosition), GroupBox)
                        ComboCourant = CType(GroupCourant.Controls("ComboBoxNiveau1GranulaireTab" & VecteurPosition), ComboBox)
                        Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                    End If
                End If

                If NiveauCoucheTemporaire(CouchePosition) = 2 Then
                    If SousNiveauCoucheTemporaire(CouchePosition) = 1 Then
                        GroupCourant = CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & VecteurPosition), GroupBox)
                        ComboCourant = CType(GroupCourant.Controls("ComboBoxNiveau1GranulaireTab" & VecteurPosition), ComboBox)
                        Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 2 Then
                        GroupCourant = CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & VecteurPosition), GroupBox)
                        ComboCourant = CType(GroupCourant.Controls("ComboBoxNiveau2GranulaireDonneeTab" & VecteurPosition), ComboBox)
                        ' SelectedIndex -1 means nothing was picked from the list, so the nine
                        ' typed parameters are written instead.
                        If ComboCourant.SelectedIndex = -1 Then
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 4) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 5) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 6) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 7) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 8) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 9) & vbNewLine
                        Else
                            ' When a list entry is chosen, the marker line "Base de Donnees" and
                            ' then the entry's text replace the parameters. A reader can tell the
                            ' two forms apart by that marker.
                            Ecriture = Ecriture & "Base de Donnees" & vbNewLine
                            Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                        End If
                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 3 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                    End If
                End If

                ' Level 3 writes the NumericUpDown's Value, a Decimal, for both granular material
                ' and soil.
                If NiveauCoucheTemporaire(CouchePosition) = 3 Then
                    Dim CompteurNiveau3 As NumericUpDown
                    CompteurNiveau3 = CType(CType(CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & VecteurPosition), GroupBox).Controls("NumericUpDownNiveau3GranulaireTab" & VecteurPosition), NumericUpDown), NumericUpDown)
                    Ecriture = Ecriture & CompteurNiveau3.Value & vbNewLine
                End If
            End If

            ' Soil follows the same pattern. Several sub-levels either write typed parameters or
            ' write the "Base de Donnees" marker followed by the chosen combo text.
            If (MateriauCoucheTemporaire(CouchePosition)) = "Sol" Or MateriauCoucheTemporaire(CouchePosition) = "Soil" Then
                Dim GroupCourant As GroupBox = CType(TabEmplacement.Controls("GroupBoxPropriétéSolTab" & VecteurPosition), GroupBox)
                Dim ComboCourant As ComboBox = CType(GroupCourant.Controls("ComboBoxSolTab" & VecteurPosition), ComboBox)

                Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                If NiveauCoucheTemporaire(CouchePosition) = 1 Then

                    If SousNiveauCoucheTemporaire(CouchePosition) = 1 Then

                        ComboCourant = CType(CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueSolTab" & VecteurPosition), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & VecteurPosition), ComboBox)

                        ' Example: for level 1, sub-level 1 with no lab entry chosen, three
                        ' parameter lines are written. With an entry chosen, two lines are
                        ' written: the marker and the entry text.
                        If ComboCourant.SelectedIndex = -1 Then

                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine

                        Else
                            Ecriture = Ecriture & "Base de Donnees" & vbNewLine
                            Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                        End If


                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 2 Then

                        ComboCourant = CType(CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueSolTab" & VecteurPosition), GroupBox).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & VecteurPosition), ComboBox)

                        ' Soil level 1, sub-level 2 writes a single parameter when no entry is
                        ' chosen, or otherwise the marker and the entry text.
                        If ComboCourant.SelectedIndex = -1 Then
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                        Else
                            Ecriture = Ecriture & "Base de Donnees" & vbNewLine
                            Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                        End If
                    End If
                End If

                If NiveauCoucheTemporaire(CouchePosition) = 2 Then
                    If SousNiveauCoucheTemporaire(CouchePosition) = 1 Then

                        ComboCourant = CType(CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueSolTab" & VecteurPosition), GroupBox).Controls("ComboBoxNiveau2SolGeorgeTab" & VecteurPosition), ComboBox)

                        If ComboCourant.SelectedIndex = -1 Then
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 4) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 5) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 6) & vbNewLine
                            Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 7) & vbNewLine
                        Else
                            Ecriture = Ecriture & "Base de Donnees" & vbNewLine
                            Ecriture = Ecriture & ComboCourant.Text & vbNewLine
                        End If

                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 2 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 2) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 3) & vbNewLine
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 4) & vbNewLine
                    End If
                    If SousNiveauCoucheTemporaire(CouchePosition) = 3 Then
                        Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine
                    End If
                End If
                If NiveauCoucheTemporaire(CouchePosition) = 3 Then
                    Dim CompteurNiveau3 As NumericUpDown
                    CompteurNiveau3 = CType(CType(CType(TabEmplacement.Controls("GroupBoxProprieteMecaniqueSolTab" & VecteurPosition), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & VecteurPosition), NumericUpDown), NumericUpDown)
                    Ecriture = Ecriture & CompteurNiveau3.Value & vbNewLine
                End If
            End If

            ' An insulating layer adds lines only at level 1, sub-level 0: the material combo text
            ' and parameter 1. Any other combination writes only the common lines above.
            If MateriauCoucheTemporaire(CouchePosition) = "Couche isolante" Or MateriauCoucheTemporaire(CouchePosition) = "Insulating Layer" Then
                If NiveauCoucheTemporaire(CouchePosition) = 1 AndAlso SousNiveauCoucheTemporaire(CouchePosition) = 0 Then
                    Dim ComboCourant As ComboBox = CType(CType(TabEmplacement.Controls("GroupBoxProprieteCoucheAutreTab" & VecteurPosition), GroupBox).Controls("ComboBoxAutreMateriauTab" & VecteurPosition), ComboBox)
                    Ecriture = Ecriture & ComboCourant.Text & vbNewLine

                    Ecriture = Ecriture & ParametreTemporaire(CouchePosition, 1) & vbNewLine

                End If

            ElseIf (MateriauCoucheTemporaire(CouchePosition)) = "Couche drainante" Or MateriauCoucheTemporaire(CouchePosition) = "Draining layer" Then
                ' A draining layer adds readable sentences rather than bare values. They report
                ' FAS_Drenaje(1) to (3) as the stiffness gains for late spring, summer and autumn.
                Ecriture += " La couche est de type: Couche drainante " & vbNewLine
                Ecriture += "La couche drainante va générer les augmentations de rigidité suivantes dans les couches granulaires :" & vbNewLine
                Ecriture = Ecriture & " - Fin du printemps : " & FAS_Drenaje(1) & vbNewLine
                Ecriture = Ecriture & " - Été : " & FAS_Drenaje(2) & vbNewLine
                Ecriture = Ecriture & " - Automne : " & FAS_Drenaje(3) & vbNewLine
            End If


            ' The bound check keeps NuevaCapa from being read past the last layer.
            CouchePosition = CouchePosition + 1
            ' Example: with NuevaCapa(2) = 0 and NuevaCapa(3) = 1, layers 1 and 2 both read their
            ' controls from Tab1, and layer 3 reads from Tab2.
            If CouchePosition <= NBCouche Then
                If NuevaCapa(CouchePosition) = 1 Then
                    VecteurPosition = VecteurPosition + 1
                End If
            End If
        End While
        ' Only the text is stored here. Writing it to a file is left to other code.
        EnregistrementFichierText.EcritureStructureChaussee.EcritureStructure = Ecriture

    End Sub


End Class
