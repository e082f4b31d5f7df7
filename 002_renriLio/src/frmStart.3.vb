' Builds a saved project as plain text, one value per line, and handles the exit menu item. The
' save handler first refuses to save while the active frmMain child shows its pavement panel in
' red or yellow. It then reads, in a fixed order, the header fields from Info, the axle and tire
' settings from frmLoad, a record for each layer from StrChaussee plus combo and numeric controls
' found by name on frmStructure's tab pages, and finally the climate and failure-criteria settings
' from frmConditions. Lines carry no labels, so the order of the appends is the file layout, and
' any reader has to follow the same order and branching. The user picks a path only after the
' whole string is built, and the text is written in one call.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing

Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The project text is built entirely in memory before the dialog opens. A control lookup that
    ''' finds no match returns Nothing, and the next member access throws, so a missing control ends
    ''' the save before anything reaches disk.
    ''' </summary>
    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click
        'sauvegarde du projet
        Dim file As String = ""
        ' Reused for every combo box looked up by name in the material branches, so it holds only
        ' the most recent lookup.
        Dim UneComboChange As ComboBox
        ' Used only to read the level 3 numeric inputs for granular and soil layers.
        Dim UnNUD As NumericUpDown
        'vérification de la validité de la structure
        Dim MyActiveMdiChild As frmMain = CType(Me.ActiveMdiChild, frmMain)
        ' A red or yellow pavement panel means the structure is not validated. Saving is refused
        ' in every language. This needs an active frmMain child; with none, CType yields Nothing
        ' and saving is refused.
        If MyActiveMdiChild Is Nothing Then
            Exit Sub
        End If
        ' Colors are compared by exact value. Any other panel color, including the default, lets
        ' the save go on.
        If MyActiveMdiChild.pnlPavement.BackColor = Color.Red Or MyActiveMdiChild.pnlPavement.BackColor = Color.Yellow Then
            ' When neither English nor French is set, the Spanish message is shown. The OK/Cancel
            ' button in the French and Spanish boxes is never read, so every path through this
            ' block ends the save.
            If English Then
                MsgBox("You need to validate the pavement structure before saving the project", vbInformation, "Saving file")
                Exit Sub
            ElseIf French Then
                MsgBox("Vous devez valider la structure de la chaussée avant de sauvegarder le projet", vbOKCancel + vbInformation, "Enregistrement du fichier")
                Exit Sub
            Else
                MsgBox("Se debe validar la estructura del pavimento antes de guardar el proyecto", vbOKCancel + vbInformation, "Guardar archivo")
                Exit Sub
            End If
        End If
        'données d'entête
        file = Info.ReportID                    'Numéro d'identificaion                       (0)
        ' Lines are joined with vbNewLine and header text is written unchanged. A header field
        ' that contains a line break would therefore add lines and move every later value to a
        ' different position.
        file = file & vbNewLine & Info.ProjDate 'Date                                         (1)
        file = file & vbNewLine & Info.ProjName 'Nom du Projet                                (2)
        file = file & vbNewLine & Info.ProjResp 'Responsable du projet (Nom, Firme)           (3)
        file = file & vbNewLine & Info.License  'Numéro de Licence                            (6)
        file = file & vbNewLine & Info.Ville    'Données d'entête1                            (7)
        file = file & vbNewLine & Info.NomRue   'Données d'entête2                            (8)
        file = file & vbNewLine & Info.Chainage 'Données d'entête2                            (9)
        file = file & vbNewLine & Info.License  'Données d'entête3                            (10)
        file = file & vbNewLine & Info.Secteur  'Données d'entête4                            (11)
        file = file & vbNewLine & Info.DivisionTerr 'Données d'entête5                        (12)
        file = file & vbNewLine & Info.Otro     'Données d'entête6                            (13)
        file = file & vbNewLine & Info.Note     'Données d'entête                             (14)
        'informations du chargement
        file = file & vbNewLine & frmLoad.TrackBar1.Value             'Type de charge          (15)
        ' A Boolean joined to a string becomes "True" or "False".
        file = file & vbNewLine & frmLoad.CheckBoxPresion.Checked     'Pression égale pour toutes les roues   (16)
        ' Decimal values are turned into text using the current culture, so the decimal separator
        ' follows the machine's regional settings.
        file = file & vbNewLine & frmLoad.NumericUpDownVitesseCharge.Value  'Vitesse de charge   (17)
        'informations de la charge
        For i As Integer = 1 To 24
            ' Controls(name) searches only Panel1's direct children and returns Nothing when no
            ' child has that name. A CType to the wrong control type throws.
            Dim comTires As ComboBox = CType(frmLoad.Panel1.Controls("Ntires" & i), ComboBox)
            Dim ctrTire As ComboBox = CType(frmLoad.Panel1.Controls("TireType" & i), ComboBox)
            Dim ctrInfl As NumericUpDown = CType(frmLoad.Panel1.Controls("Inflation" & i), NumericUpDown)
            Dim ctrCharge As MaskedTextBox = CType(frmLoad.Panel1.Controls("axleLoad" & i), MaskedTextBox)
            ' The combo index is saved, not the displayed text. It is -1 when nothing is selected,
            ' and restoring it depends on the list keeping the same item order.
            file = file & vbNewLine & comTires.SelectedIndex  'Nombre de roues par essieu   (18)
            file = file & vbNewLine & ctrTire.SelectedIndex   'Type de pneu                 (19)
            ' The displayed text is written instead of Value, so it is saved exactly as shown in
            ' the box.
            file = file & vbNewLine & ctrInfl.Text            'Pression de gonflement       (20)
            file = file & vbNewLine & ctrCharge.Text          'Charge                       (21)
        Next
        'couches
        Dim m As Integer
        ' Layers and their sub-layers are indexed 1 to m. NuevaCapa(n) = 1 marks the first index of a saved layer.
        m = NuevaCapa.Length - 1
        ' Ncapas goes in as a count, but the loop below walks NuevaCapa and writes a record only
        ' at each start index.
        file = file & vbNewLine & Ncapas     'sauvegarde du nombre de couches           (22)
        'boucle couches 
        Dim nTab As Integer = 0
        ' Example: for NuevaCapa(1..4) = 1,0,1,1 and no draining layer at those indexes, n=1 uses
        ' Tab1 and writes thickness(1)+thickness(2), n=2 writes nothing, n=3 uses Tab2 and writes
        ' thickness(3), and n=4 (= m) uses Tab3 and writes thickness(4).
        For n As Integer = 1 To NuevaCapa.Length - 1
            ' At the DrainingLayer index, nTab is bumped before the start check. If a layer also
            ' starts there, its tab is nTab+2, so one tab number is skipped.
            If n = DrainingLayer Then
                nTab += 1
            End If
            ' Indexes not flagged 1 get no record of their own. Their thickness is added into the
            ' record of the start before them.
            If NuevaCapa(n) = 1 Then
                nTab += 1
                ' TabPg is used only in the asphalt, granular and soil branches. If no tab has
                ' this name it is Nothing, and those branches throw on TabPg.Controls.
                Dim TabPg As TabPage = CType(frmStructure.TabCouche.Controls("Tab" & nTab), TabPage)
                file = file & vbNewLine & StrChaussee.MateriauCouche(n)
                If n < m Then
                    'recherche #NouvelleCapa suivant
                    Dim j As Integer
                    Dim Limit As Integer = 0
                    Dim Epais As Double = 0
                    j = n
                    ' The scan stops at the next start index or after m. A last start below m
                    ' therefore adds up every index through m.
                    While Limit = 0 And j <= m
                        If NuevaCapa(j) = 1 And Not j = n Then
                            'couche suivante trouvée
                            Limit = 1
                        Else
                            ' On the first pass j equals n, which the start test skips, so the
                            ' layer's own thickness is always counted first.
                            Epais = Epais + StrChaussee.EpaisseurCouche(j)
                            j = j + 1
                        End If
                    End While
                    ' The summed Double is written with current-culture formatting.
                    file = file & vbNewLine & Epais
                Else
                    'epaisseur 
                    file = file & vbNewLine & StrChaussee.EpaisseurCouche(n)  'epaisseur      (23)
                End If
                ' Only column 1 of PoissonCouche is saved.
                file = file & vbNewLine & StrChaussee.PoissonCouche(n, 1) 'poisson        (24)
                file = file & vbNewLine & StrChaussee.InterfaceCouche(n)  'interface      (25)
                file = file & vbNewLine & StrChaussee.NiveauCouche(n)     'niveau de propriete (26)
                file = file & vbNewLine & StrChaussee.SousNiveauCouche(n) 'sous-niveau de propriete (27)
                ' Materials are matched on their French or English name. Any other name gets no
                ' lines beyond the five common ones.
                If StrChaussee.MateriauCouche(n) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(n) = "Asphalt mixture" Then
                    ' The group box is looked up inside the tab page, then each combo inside the
                    ' group box, with the tab number added to every name.
                    Dim grb As GroupBox = CType(TabPg.Controls("GroupBoxPropriétéTab" & nTab), GroupBox)
                    UneComboChange = CType(grb.Controls("ComboBoxEnrobéTab" & nTab), ComboBox)
                    file = file & vbNewLine & UneComboChange.SelectedIndex 'type enrobé bitumineux (28)
                    UneComboChange = CType(grb.Controls("ComboBoxBitumeTab" & nTab), ComboBox)
                    file = file & vbNewLine & UneComboChange.SelectedIndex 'type de bitume  (29)
                    ' For asphalt, a level other than 1 or 2, or a sub-level other than 1 or 2 at
                    ' level 1, adds nothing more.
                    If StrChaussee.NiveauCouche(n) = 1 Then
                        'propriétés connues
                        If StrChaussee.SousNiveauCouche(n) = 1 Then
                            'E, Isrdl, Isrdp theta tempref (22-27)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                            ' Sub-level 1 writes six parameters and sub-level 2 writes eight, so
                            ' the record length depends on the sub-level value written above.
                            file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 4)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 5)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 6)
                        ElseIf StrChaussee.SousNiveauCouche(n) = 2 Then
                            'm, c50r21, theta tempref (parametres) (22-27)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 4)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 5)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 6)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 7)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 8)
                        End If
                    ElseIf StrChaussee.NiveauCouche(n) = 2 Then
                        ' This nested lookup throws if either the group box or the combo is
                        ' missing from its parent.
                        UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & nTab), GroupBox).Controls("ComboBoxNiveau2NomEnrobeTab" & nTab), ComboBox)
                        file = file & vbNewLine & UneComboChange.SelectedIndex 'choix mélange (30)
                    End If
                ElseIf StrChaussee.MateriauCouche(n) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(n) = "Granular material" Then
                    ' The granular type index always comes first, before any level-specific lines.
                    UneComboChange = CType(CType(TabPg.Controls("GroupBoxPropriétéGranulaireTab" & nTab), GroupBox).Controls("ComboBoxGranulaireTab" & nTab), ComboBox)
                    file = file & vbNewLine & UneComboChange.SelectedIndex 'type de matériau granulaire (28)
                    If StrChaussee.NiveauCouche(n) = 1 Then
                        If StrChaussee.SousNiveauCouche(n) = 1 Then
                            'n, cr, theta (parametres) (22-24)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                        ElseIf StrChaussee.SousNiveauCouche(n) = 2 Then
                            UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & nTab), GroupBox).Controls("ComboBoxNiveau1GranulaireTab" & nTab), ComboBox)
                            ' At level 1 sub-level 2, only the index of the selection combo is
                            ' saved.
                            file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (33)
                        End If
                    ElseIf StrChaussee.NiveauCouche(n) = 2 Then
                        If StrChaussee.SousNiveauCouche(n) = 1 Then
                            'module connu, K, c(alpha) (14-17)
                            'precison s'il agit de la BDD ou d'un module précis
                            UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & nTab), GroupBox).Controls("ComboBoxNiveau2GranulaireDonneeTab" & nTab), ComboBox)
                            ' The index is written first. At -1 nine parameters follow. Otherwise
                            ' the "Base de Donnees" marker and the same index are written again,
                            ' so the record takes one of two shapes.
                            file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (30)
                            If UneComboChange.SelectedIndex = -1 Then
                                file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 4)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 5)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 6)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 7)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 8)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 9)
                            Else
                                file = file & vbNewLine & "Base de Donnees"
                                file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (30)
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(n) = 2 Then
                            ' Sub-level 2 at level 2 keeps one parameter.
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                        End If
                    ElseIf StrChaussee.NiveauCouche(n) = 3 Then
                        ' A NumericUpDown Value is a Decimal, written with current-culture
                        ' formatting.
                        UnNUD = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & nTab), GroupBox).Controls("NumericUpDownNiveau3GranulaireTab" & nTab), NumericUpDown)
                        file = file & vbNewLine & UnNUD.Value  'Valeur numerique (31)
                    End If
                ElseIf StrChaussee.MateriauCouche(n) = "Sol" Or StrChaussee.MateriauCouche(n) = "Soil" Then
                    UneComboChange = CType(CType(TabPg.Controls("GroupBoxPropriétéSolTab" & nTab), GroupBox).Controls("ComboBoxSolTab" & nTab), ComboBox)
                    ' As with the other materials, the soil type index always comes first.
                    file = file & vbNewLine & UneComboChange.SelectedIndex 'type de sol  (31)
                    If StrChaussee.NiveauCouche(n) = 1 Then
                        If StrChaussee.SousNiveauCouche(n) = 1 Then
                            'wopt, densite seche max, seuil de portance, indice de plasticite, contenu en fines, diamètre, passant à 80 (parametres) (23-29)
                            UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueSolTab" & nTab), GroupBox).Controls("ComboBoxNiveau1SolLabTab" & nTab), ComboBox)
                            file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (34)
                            ' With no selection (-1), three parameters are written. Otherwise the
                            ' record holds the marker and the index.
                            If UneComboChange.SelectedIndex = -1 Then
                                'wopt, densite seche max, seuil de portance, indice de plasticite, contenu en fines, diamètre, passant à 80 (parametres) (23-29)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                            Else
                                file = file & vbNewLine & "Base de Donnees"
                                file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (30)
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(n) = 2 Then
                            UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueSolTab" & nTab), GroupBox).Controls("ComboBoxNiveau1SolTerrainDonneeTab" & nTab), ComboBox)
                            file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (34)
                            ' At -1 a single parameter follows. Otherwise the record holds the
                            ' marker and the index.
                            If UneComboChange.SelectedIndex = -1 Then
                                'granulométrie
                                file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                            Else
                                file = file & vbNewLine & "Base de Donnees"
                                file = file & vbNewLine & UneComboChange.SelectedIndex 'type localisation (30)
                            End If
                        End If
                    ElseIf StrChaussee.NiveauCouche(n) = 2 Then
                        If StrChaussee.SousNiveauCouche(n) = 1 Then
                            UneComboChange = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueSolTab" & nTab), GroupBox).Controls("ComboBoxNiveau2SolGeorgeTab" & nTab), ComboBox)
                            ' This branch does not write the combo index before it branches,
                            ' unlike the other combo-based branches. The record starts with either
                            ' the first of seven parameters or the marker.
                            If UneComboChange.SelectedIndex = -1 Then
                                'Asol., Ksol., C(Asol)., G10, D60, Cu, IP 
                                file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 4)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 5)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 6)
                                file = file & vbNewLine & StrChaussee.Parametre(n, 7)
                            Else
                                file = file & vbNewLine & "Base de Donnees"
                                file = file & vbNewLine & UneComboChange.SelectedIndex 'base de donnees ou manuel (30)
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(n) = 2 Then
                            'rdl, rdp, cr, theta (parametres) (22-25)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                            ' Sub-level 2 saves four parameters and sub-level 3 saves one, so the
                            ' sub-level value decides how many lines follow.
                            file = file & vbNewLine & StrChaussee.Parametre(n, 2)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 3)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 4)
                        ElseIf StrChaussee.SousNiveauCouche(n) = 3 Then
                            'module connu, theta, S (parametres) (22-24)
                            file = file & vbNewLine & StrChaussee.Parametre(n, 1)
                        End If
                    ElseIf StrChaussee.NiveauCouche(n) = 3 Then
                        ' Level 3 soil saves a single numeric value from the tab's up-down
                        ' control.
                        UnNUD = CType(CType(TabPg.Controls("GroupBoxProprieteMecaniqueSolTab" & nTab), GroupBox).Controls("NumericUpDownNiveau3SolModuleTab" & nTab), NumericUpDown)
                        file = file & vbNewLine & UnNUD.Value  'Valeur numerique (31)
                    End If
                ElseIf StrChaussee.MateriauCouche(n) = "Couche isolante" Or StrChaussee.MateriauCouche(n) = "Insulating Layer" Then
                    'aucune donnée supplémentaire enregistrée
                ElseIf StrChaussee.MateriauCouche(n) = "Couche drainante" Or StrChaussee.MateriauCouche(n) = "Draining layer" Then
                    'aucune donnée supplémentaire enregistrée
                End If   'couche enrobé ou sol
            End If       'couche active
        Next n           'boucle couches
        'base de données climatique
        file = file & vbNewLine & frmConditions.ckDataBase.Checked  'Database                  (108)
        file = file & vbNewLine & frmConditions.cbStation.SelectedIndex            'Station   (109)
        file = file & vbNewLine & frmConditions.cbSeason.SelectedIndex             'Season    (110)
        ' Text is saved as typed, with no numeric check.
        file = file & vbNewLine & frmConditions.AirTemp.Text                       'Temperature (111)

        ' Failure criteria: each family flag is followed by its options. A fatigue or
        ' permanent-deformation checkbox is always followed by its combo index, even when the box
        ' is unchecked.
        file = file & vbNewLine & frmConditions.ckAC.Checked            'Save selection for failure criteria   (112)
        file = file & vbNewLine & frmConditions.ckAC_Fatigue.Checked    '+ save options for AC fatigue         (113)
        file = file & vbNewLine & frmConditions.cbAC_Fatigue.SelectedIndex
        file = file & vbNewLine & frmConditions.ckAC_PD.Checked         '+ save options for AC permanent deform  (115)
        file = file & vbNewLine & frmConditions.cbAC_PD.SelectedIndex
        file = file & vbNewLine & frmConditions.ckGranular.Checked    '+ save options for Granular Shear      (117)
        file = file & vbNewLine & frmConditions.ckGranular_PD.Checked  '+ save options for Granular permanent deform  (118)
        file = file & vbNewLine & frmConditions.cbGranular_PD.SelectedIndex
        file = file & vbNewLine & frmConditions.ckSoil.Checked          '+ save options for Soil Shear          (120)
        file = file & vbNewLine & frmConditions.ckSoil_PD.Checked       '+ save options for Soil permanent deform  (121)
        file = file & vbNewLine & frmConditions.cbSoil_PD.SelectedIndex
        'open save file dialog, save file
        SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath + "\Projets zalbeTor" 'working/project folder
        SaveFileDialog1.Filter = "zalbeTor-JALVETRA files (*.renriLio)|*.renriLio"
        ' On Cancel nothing is written and the built text is discarded.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            SaveFileDialog1.DefaultExt = "renriLio"
            SaveFileDialog1.AddExtension = True
            ' Passing False for append replaces any existing file with this text. Without an
            ' explicit encoding, WriteAllText writes UTF-8.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, file, False)
        End If
    End Sub

    ''' <summary>
    ''' Closes this form. Because it hosts the MDI children read through ActiveMdiChild, those child
    ''' forms close with it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem2.Click
        'ferme le programme
        Close()
    End Sub

End Class
