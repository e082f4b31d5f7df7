Option Compare Text


Partial Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole structure description, one block per layer entry, and stores it in
    ''' EcritureStructureChaussee.EcritureStructureFeuilleResultat, replacing any earlier text. The
    ''' language depends only on FHome.ChangeToFrancais.
    ''' </summary>
    Private Sub SauvegarderTexteEcritureStructureFeuilleResultat()
        ' TextEcriture starts empty and every later line is appended to it, so the finished text
        ' holds the header first and then one block per entry in index order. Nothing reaches the
        ' shared field until both loops have finished.
        Dim TextEcriture As String = ""
        ' CBType is reused for every combo box lookup in both branches. Its Text is copied into
        ' TextEcriture right after each lookup, so reassigning it later leaves the text already
        ' built unchanged.
        Dim CBType As System.Windows.Forms.ComboBox
        ' NomTabPage is set once per entry from the current jj, and every group box lookup for
        ' that entry goes through it. All controls read for one entry therefore come from the same
        ' tab.
        Dim NomTabPage As System.Windows.Forms.TabPage
        ' ControleDumpDirect holds the level 3 NumericUpDown of a granular or soil entry. No other
        ' material or level assigns it.
        Dim ControleDumpDirect As System.Windows.Forms.NumericUpDown

        ' The checkbox is read once, so the whole text is in one language. Checked gives the
        ' French branch and unchecked gives the English one. Both branches read the same arrays
        ' and the same control keys.
        If FHome.ChangeToFrancais.Checked = True Then
            ' Each output line ends with Chr(13) followed by Chr(10), a carriage return and line
            ' feed pair. A statement that appends only that pair adds a blank line.
            TextEcriture = TextEcriture + "                      Paramètre de la structure                " + Chr(13) + Chr(10)
            TextEcriture = TextEcriture + "-----------------------------------------------------------------------" + Chr(13) + Chr(10)
            ' With NBCouche = 0 this line reads " La structure est composée de 0 couches". The
            ' While test then fails at once, and the stored text is only these three header lines.
            TextEcriture = TextEcriture + " La structure est composée de " & NBCouche & " couches" + Chr(13) + Chr(10)

            ' ii walks the per-layer arrays from 1 to NBCouche. jj numbers the tab pages and
            ' thicknesses, and moves up only when the next entry has NuevaCapa = 1, so consecutive
            ' entries can share one tab's controls. Example: NuevaCapa(2) = 0 and NuevaCapa(3) = 1
            ' make entries 1 and 2 read Tab1 and entry 3 read Tab2.
            Dim ii%, jj%
            ' The % suffix declares ii and jj as Integer. Both start at 1, so index 0 of the
            ' per-layer arrays and of EpaisseurCoucheTemporaire is never read here.
            ii = 1 'indice pour la couche
            jj = 1
            ' NBCouche is not changed inside the loop, and ii grows by exactly one per pass, so
            ' the body runs NBCouche times.
            While (ii <= NBCouche)
                ' Each block opens with a blank line and a dash separator, so two consecutive
                ' blocks are split by an empty line and a rule.
                TextEcriture = TextEcriture + Chr(13) + Chr(10)
                TextEcriture = TextEcriture + "-----------------------------------------------------------------------" + Chr(13) + Chr(10)
                ' The number printed is the entry index ii, not the tab number jj. Example: when
                ' entries 1 and 2 share Tab1, the text shows "Couche N° 1" and "Couche N° 2", and
                ' both are described from Tab1's controls.
                TextEcriture = TextEcriture + " Couche N° " & ii & ": " + MateriauCoucheTemporaire(ii) + Chr(13) + Chr(10)
                ' + binds tighter than &, so the string + string parts are joined before the
                ' numeric value is concatenated. Turning an & beside a number into + would make VB
                ' try numeric addition instead.
                TextEcriture = TextEcriture + " Le coefficient de Poisson vaut : " & PoissonCoucheTemporaire(ii, 1) & Chr(13) + Chr(10)
                ' The interface value is written as it is stored in InterfaceCoucheTemporaire(ii),
                ' with no mapping to a description.
                TextEcriture = TextEcriture + " La condition d'interface est de : " & InterfaceCoucheTemporaire(ii) & Chr(13) + Chr(10)
                ' This blank line closes the part common to every material. The material-specific
                ' lines follow it.
                TextEcriture = TextEcriture + Chr(13) + Chr(10)

                ' Controls.Item returns Nothing for an unknown key. Tab "Tab" & jj and every group
                ' box looked up below must exist, or the next .Controls access throws a
                ' NullReferenceException. Each named control must also really be a ComboBox or
                ' NumericUpDown, or the assignment fails at run time.
                NomTabPage = TabCouche.Controls.Item("Tab" & jj)
                ' Option Compare Text makes these = comparisons ignore case. Each material test
                ' accepts the French or the English name. A material name matching none of the
                ' tests gets only the common header lines.
                If MateriauCoucheTemporaire(ii) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(ii) = "Asphalt mixture" Then
                    ' Both asphalt combos sit in this group box. They are read for every asphalt
                    ' entry, before the level test and whatever level is set.
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxEnrobéTab" & jj)
                    ' If the combo has no selection and no typed text, Text is empty and the line
                    ' ends right after the colon.
                    TextEcriture = TextEcriture + " L'enrobé est de type : " + CBType.Text + Chr(13) + Chr(10)
                    ' CBType now points at the bitumen combo. The type text is already in
                    ' TextEcriture, so it is not lost.
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxBitumeTab" & jj)
                    TextEcriture = TextEcriture + " Le grade de bitume est : " + CBType.Text + Chr(13) + Chr(10)

                    ' Level and sub-level together select what is printed. Combinations not
                    ' handled here add nothing. Parameter columns must follow each model's order:
                    ' Witczak uses 1 to 6 and Huet-Sayegh uses 1 to 8.
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        ' The sub-level tests are separate Ifs, not ElseIf, but one value can
                        ' match only one constant, so at most one block runs. A sub-level other
                        ' than 1 or 2 prints nothing after the type and grade lines.
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Witczak est utilisé pour les calculs avec les paramètres suivants:" + Chr(13) + Chr(10)
                            ' When a parameter holds a Double, & turns it into text with the
                            ' current culture's number format. For example, 2.5 appears as "2,5"
                            ' under a French culture and as "2.5" under an English one.
                            TextEcriture = TextEcriture + " Delta = " & ParametreTemporaire(ii, 1) & ", Alpha = " & ParametreTemporaire(ii, 2) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Beta = " & ParametreTemporaire(ii, 3) & ", Gamma = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " a1 = " & ParametreTemporaire(ii, 5) & ", a2 = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Huet-Sayegh est utilisé pour les calculs avec les paramètres suivants:" + Chr(13) + Chr(10)
                            ' Columns 1 and 2 of the Huet-Sayegh set are Eo and Einf. Column 1
                            ' means Delta in the Witczak block but Eo here, so the sub-level
                            ' decides how each column is labelled.
                            TextEcriture = TextEcriture + " Eo = " & ParametreTemporaire(ii, 1) & ", Einf = " & ParametreTemporaire(ii, 2) & Chr(13) + Chr(10)

                            ' Columns 3 to 6 continue in the fixed Huet-Sayegh order. If two
                            ' columns were swapped in the array, the labels would be swapped too,
                            ' with no error raised.
                            TextEcriture = TextEcriture + " Delta = " & ParametreTemporaire(ii, 3) & ", k = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " h = " & ParametreTemporaire(ii, 5) & ", Tau0 = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            ' Columns 7 and 8 are the last ones read for Huet-Sayegh, so this
                            ' sub-level needs the second dimension of ParametreTemporaire to reach
                            ' at least 8.
                            TextEcriture = TextEcriture + " a1 = " & ParametreTemporaire(ii, 7) & ", a2 = " & ParametreTemporaire(ii, 8) & Chr(13) + Chr(10)
                        End If
                    End If
                    ' Level 2 reads from a group box other than the one holding the type and grade
                    ' combos. Its key is spelled without accents, while the property group box key
                    ' has them, and both spellings must match the control names on the tab.
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        ' The database combo is read once, before the sub-level test, because both
                        ' sub-levels print its text.
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueEnrobeTab" & jj)
                        CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2NomEnrobeTab" & jj)
                        ' The group box and combo lookups above run for every level 2 asphalt
                        ' entry, even when the sub-level is neither 1 nor 2 and nothing is
                        ' printed.
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Witczak est utilisé pour les calculs." + Chr(13) + Chr(10)
                            ' The label has no space after the colon, so the database name is
                            ' joined directly to it.
                            TextEcriture = TextEcriture + " Le nom du matériau de la base de données est:" + CBType.Text + Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Huet-Sayegh est utilisé pour les calculs." + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le nom du matériau de la base de données est:" + CBType.Text + Chr(13) + Chr(10)
                        End If
                    End If
                    ' Level 3 prints no parameters, only the note that the default relationship
                    ' applies.
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        ' Level 3 needs no lookup beyond the type and grade combos already read at
                        ' the top of the asphalt block.
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Le niveau 3 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " La relation par défaut est utilisée." + Chr(13) + Chr(10)
                    End If
                End If

                ' These names differ from the asphalt names, so an entry that passed the asphalt
                ' test fails this one. The same holds for the soil and layer-type tests below, so
                ' each entry enters at most one material block.
                If MateriauCoucheTemporaire(ii) = "Matériaux granulaire" Or MateriauCoucheTemporaire(ii) = "Granular material" Then
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéGranulaireTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxGranulaireTab" & jj)
                    ' The classification line is written for every granular entry, whatever its
                    ' level, before any level block.
                    TextEcriture = TextEcriture + " La classification du matériau granulaire est : " + CBType.Text + Chr(13) + Chr(10)
                    ' Level 1 has two sources. Sub-level 1 prints laboratory k values straight
                    ' from ParametreTemporaire, and sub-level 2 also names a database material
                    ' taken from a combo.
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Les paramètres k de laboratoire sont les suivants:" + Chr(13) + Chr(10)
                            ' k1, k2 and k3 come from columns 1 to 3 in both level 1 sub-levels,
                            ' so the same columns are read whether the values were typed in or
                            ' came from the database.
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            ' Each block that needs this group box looks it up again under the key
                            ' GroupBoxProprieteMecaniqueGranulaireTab followed by jj. The lookup
                            ' is not shared between blocks.
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1GranulaireTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Les paramètres k de la base de données sont les suivants:" + Chr(13) + Chr(10)
                            ' The database material name is printed before the k values, while the
                            ' laboratory case prints only the k values.
                            TextEcriture = TextEcriture + " Le nom du matériau selectionné est: " + CBType.Text + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If

                    End If
                    ' Granular level 2 has two sub-levels: 1 prints the nine Mellizo inputs and 2
                    ' prints a single CBR value.
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            ' These lookups run before any text line of this block, so a missing
                            ' group box stops the method before a Mellizo line is appended.
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2GranulaireDonneeTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Mellizo et coll (2010) est utilisé:" + Chr(13) + Chr(10)
                            ' Mellizo uses columns 1 to 9, the widest use in this method. The
                            ' second dimension of ParametreTemporaire must reach at least 9.
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Cu = " & ParametreTemporaire(ii, 2) & ", Wopt = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            ' Columns 4 to 6 hold Sat, W and Rhodmax, in that order.
                            TextEcriture = TextEcriture + " Sat = " & ParametreTemporaire(ii, 4) & ", W = " & ParametreTemporaire(ii, 5) & ", Rhodmax = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Rhos = " & ParametreTemporaire(ii, 7) & ", Rhod = " & ParametreTemporaire(ii, 8) & ", ABS = " & ParametreTemporaire(ii, 9) & Chr(13) + Chr(10)
                        End If
                        ' The CBR case reads only column 1 and looks up no control.
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Une estimation à partir du CBR est utilisée:" + Chr(13) + Chr(10)
                            ' Example: a stored CBR of 12 gives the line " CBR = 12".
                            TextEcriture = TextEcriture + " CBR = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        ' This is the same group box key used by the granular level 1 sub-level 2
                        ' and level 2 sub-level 1 blocks.
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                        ' The level 3 modulus is read from the NumericUpDown, not from
                        ' ParametreTemporaire, so it shows the control's current Value. It is
                        ' formatted with the current culture's decimal separator.
                        ControleDumpDirect = NomGroupBox.Controls.Item("NumericUpDownNiveau3GranulaireTab" & jj)
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Le niveau 3 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Une valeur du module reversible est utilisée:" + Chr(13) + Chr(10)
                        ' NumericUpDown.Value is a Decimal, and & turns it into text the same way
                        ' as the other numbers.
                        TextEcriture = TextEcriture + " Mr = " & ControleDumpDirect.Value & Chr(13) + Chr(10)
                    End If
                End If
                ' A soil entry reads its classification from ComboBoxSolTab in the soil property
                ' group box before any level block, just as the granular block does with its own
                ' keys.
                If MateriauCoucheTemporaire(ii) = "Sol" Or MateriauCoucheTemporaire(ii) = "Soil" Then
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéSolTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxSolTab" & jj)
                    TextEcriture = TextEcriture + " La classification du sol est : " + CBType.Text + Chr(13) + Chr(10)
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        ' Soil level 1 has two sub-levels: 1 prints laboratory k values and 2
                        ' prints a portable deflectometer reading.
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            ' Unlike the other level blocks, the soil level 1 blocks add no blank
                            ' line before the level heading.
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1SolLabTab" & jj)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Les paramètres k de laboratoire sont les suivants:" + Chr(13) + Chr(10)
                            ' The soil laboratory k values use columns 1 to 3, the same columns as
                            ' the granular laboratory case.
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1SolTerrainDonneeTab" & jj)
                            TextEcriture = TextEcriture + " Le niveau 1 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " La mesure au déflectomètre portable est utilisée:" + Chr(13) + Chr(10)
                            ' The deflectometer reading is column 1 alone. The stored value is
                            ' printed as it is, next to an MPa label, with no conversion.
                            TextEcriture = TextEcriture + " Mesure en MPa = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    ' Soil level 2 checks three sub-level values, where granular level 2 checks
                    ' two.
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2SolGeorgeTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Rahim et George (2005) est utilisé:" + Chr(13) + Chr(10)
                            ' Rahim and George use columns 1 to 7: %Fine, Wopt and Weau, then Cu,
                            ' Rhodmax and Rhod, then IL. Column 2 is Wopt here but Cu for Mellizo,
                            ' so a column's meaning depends on material, level and sub-level
                            ' together.
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Wopt = " & ParametreTemporaire(ii, 2) & ", Weau = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Cu = " & ParametreTemporaire(ii, 4) & ", Rhodmax = " & ParametreTemporaire(ii, 5) & ", Rhod = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " IL = " & ParametreTemporaire(ii, 7) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le modèle de Soto et coll. (2013) est utilisé:" + Chr(13) + Chr(10)
                            ' Soto uses columns 1 to 4, and column 2 is Sat here.
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Sat = " & ParametreTemporaire(ii, 2) & ", Module = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " b = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                        End If
                        ' Soil has three level 2 sub-levels; sub-level 3 is the CBR estimate.
                        ' Granular material has only two, with the CBR estimate as sub-level 2.
                        If SousNiveauCoucheTemporaire(ii) = 3 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Le niveau 2 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Une estimation à partir du CBR est utilisée:" + Chr(13) + Chr(10)
                            ' This is the same CBR line as the granular sub-level 2 block, again
                            ' reading column 1 only.
                            TextEcriture = TextEcriture + " CBR = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                        ' The soil level 3 key ends in SolModuleTab followed by jj. It differs
                        ' from the granular pattern, so each material needs its own control name
                        ' on the tab.
                        ControleDumpDirect = NomGroupBox.Controls.Item("NumericUpDownNiveau3SolModuleTab" & jj)
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Le niveau 3 de caractérisation est sélectionné" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Une valeur du module reversible est utilisée:" + Chr(13) + Chr(10)
                        ' The Mr label is the same as in the granular level 3 block. Only the
                        ' classification line at the top of the block shows which material the
                        ' value belongs to.
                        TextEcriture = TextEcriture + " Mr = " & ControleDumpDirect.Value & Chr(13) + Chr(10)
                    End If
                End If
                ' Details are printed only for level 1 with sub-level 0. ParametreTemporaire(ii,
                ' 1) holds the protection method code, 1 or 2. Any other value leaves the method
                ' heading with nothing under it.
                If MateriauCoucheTemporaire(ii) = "Couche isolante" Or MateriauCoucheTemporaire(ii) = "Insulating Layer" Then
                    ' This type line is written for every insulating entry, even when the level
                    ' test below fails.
                    TextEcriture = TextEcriture + " La couche est de type: Couche isolante " + Chr(13) + Chr(10)
                    ' AndAlso skips the sub-level check when the level is not 1. Any other pair of
                    ' level and sub-level leaves only the type line.
                    If NiveauCoucheTemporaire(ii) = 1 AndAlso SousNiveauCoucheTemporaire(ii) = 0 Then
                        Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteCoucheAutreTab" & jj)
                        CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxAutreMateriauTab" & jj)
                        ' The insulating material name comes from ComboBoxAutreMateriauTab inside
                        ' GroupBoxProprieteCoucheAutreTab of the same tab.
                        TextEcriture = TextEcriture + " La couche d'isolation selectionnée est : " + CBType.Text + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " La méthode de protection contre le givrage différentiel est :" + Chr(13) + Chr(10)
                        ' Codes 1 and 2 are tested by separate Ifs, and only one of them can match
                        ' a given value.
                        If ParametreTemporaire(ii, 1) = 1 Then
                            TextEcriture = TextEcriture + " Recouvrement granulaire de 450 mm de MG-20" + Chr(13) + Chr(10)
                        End If
                        If ParametreTemporaire(ii, 1) = 2 Then
                            TextEcriture = TextEcriture + " Approche régionale de calcul de l'epaisseur minimale de protection" + Chr(13) + Chr(10)
                        End If
                    End If
                ElseIf MateriauCoucheTemporaire(ii) = "Couche drainante" Or MateriauCoucheTemporaire(ii) = "Draining layer" Then
                    ' FAS_Drenaje is not indexed by layer, so every draining entry prints the same
                    ' three values. Index 1 is late spring, 2 is summer and 3 is autumn.
                    TextEcriture = TextEcriture + " La couche est de type: Couche drainante " + Chr(13) + Chr(10)
                    ' Unlike most lines of the text, this line starts without a leading space.
                    TextEcriture = TextEcriture + "La couche drainante va générer les augmentations de rigidité suivantes dans les couches granulaires :" + Chr(13) + Chr(10)
                    ' Only indexes 1 to 3 of FAS_Drenaje are read, one per season line.
                    TextEcriture = TextEcriture + " - Fin du printemps : " & FAS_Drenaje(1) & Chr(13) + Chr(10)
                    TextEcriture = TextEcriture + " - Été : " & FAS_Drenaje(2) & Chr(13) + Chr(10)
                    TextEcriture = TextEcriture + " - Automne : " & FAS_Drenaje(3) & Chr(13) + Chr(10)
                End If

                ' ii has to move first, because the NuevaCapa flag checked below belongs to the
                ' following entry.
                ii = ii + 1

                ' This guard keeps NuevaCapa from being read with an index past NBCouche.
                If ii <= NBCouche Then
                    ' NuevaCapa(1) is never read, because this check always uses the index after
                    ' the increment. Entry 1 therefore always uses Tab1.
                    If NuevaCapa(ii) = 1 Then
                        ' Example with NBCouche = 3 and NuevaCapa(2) = NuevaCapa(3) = 1. After
                        ' entry 1, jj becomes 2 and block 1 ends with
                        ' EpaisseurCoucheTemporaire(2). After entry 2, jj becomes 3 and block 2
                        ' ends with EpaisseurCoucheTemporaire(3). After entry 3, ii is 4 and
                        ' nothing more is added.
                        jj = jj + 1
                        ' A thickness is written only when the next entry opens a new tab. It is
                        ' EpaisseurCoucheTemporaire(jj) for that new jj, appended at the end of
                        ' the current block, before the next separator.
                        TextEcriture = TextEcriture + " L'épaisseur de la couche est de : " & EpaisseurCoucheTemporaire(jj) & " mm" + Chr(13) + Chr(10)
                    End If
                End If

            End While
        Else
            ' The English loop mirrors the French one. A change to layer or tab lookup has to be
            ' made in both branches.
            TextEcriture = TextEcriture + "                      Structure parameters                " + Chr(13) + Chr(10)
            ' The English header keeps the French layout, and its dash rule is the same string, so
            ' both versions have the same line width.
            TextEcriture = TextEcriture + "-----------------------------------------------------------------------" + Chr(13) + Chr(10)
            ' The word "layers" is fixed text, so NBCouche = 1 gives " The structure is composed
            ' of 1 layers".
            TextEcriture = TextEcriture + " The structure is composed of " & NBCouche & " layers" + Chr(13) + Chr(10)

            ' These Dims are inside the Else block, so they are separate variables from the French
            ' ones and start fresh at 1.
            Dim ii%, jj%
            ii = 1 'indice pour la couche
            jj = 1
            ' The bounds are the same as in the French loop: one pass per entry, with ii running
            ' from 1 to NBCouche.
            While (ii <= NBCouche)
                TextEcriture = TextEcriture + Chr(13) + Chr(10)
                TextEcriture = TextEcriture + "-----------------------------------------------------------------------" + Chr(13) + Chr(10)
                TextEcriture = TextEcriture + " Layer N° " & ii & ": " + MateriauCoucheTemporaire(ii) + Chr(13) + Chr(10)
                ' In English the thickness is indexed by jj, the tab number, and written inside
                ' every entry's own block, unlike the French loop.
                TextEcriture = TextEcriture + " The thickness of the layer is : " & EpaisseurCoucheTemporaire(jj) & " mm" + Chr(13) + Chr(10)
                ' Only column 1 of the two-dimensional PoissonCoucheTemporaire is printed, as in
                ' the French branch.
                TextEcriture = TextEcriture + " The Poisson ratio is : " & PoissonCoucheTemporaire(ii, 1) & Chr(13) + Chr(10)
                TextEcriture = TextEcriture + " The interface condition is : " & InterfaceCoucheTemporaire(ii) & Chr(13) + Chr(10)
                TextEcriture = TextEcriture + Chr(13) + Chr(10)

                ' The tab is looked up from the current jj on each pass. Entries that share a tab
                ' read the same controls and so print the same combo texts.
                NomTabPage = TabCouche.Controls.Item("Tab" & jj)
                If MateriauCoucheTemporaire(ii) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(ii) = "Asphalt mixture" Then
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxEnrobéTab" & jj)
                    ' The label is fixed English text, and the combo's displayed text is appended
                    ' to it unchanged.
                    TextEcriture = TextEcriture + " The asphalt misture is of the type : " + CBType.Text + Chr(13) + Chr(10)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxBitumeTab" & jj)
                    TextEcriture = TextEcriture + " The bitumen grade is : " + CBType.Text + Chr(13) + Chr(10)

                    ' The level and sub-level pairs and the parameter columns match the French
                    ' branch. A change to a column or a pair has to be made in both places.
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The Witczak model is used for calculations with the following parameters:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Delta = " & ParametreTemporaire(ii, 1) & ", Alpha = " & ParametreTemporaire(ii, 2) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Beta = " & ParametreTemporaire(ii, 3) & ", Gamma = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " a1 = " & ParametreTemporaire(ii, 5) & ", a2 = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The Huet-Sayegh model is used for calculations with the following parameters:" + Chr(13) + Chr(10)
                            ' Huet-Sayegh reads columns 1 to 8 here too, in the same order as the
                            ' French block.
                            TextEcriture = TextEcriture + " Eo = " & ParametreTemporaire(ii, 1) & ", Einf = " & ParametreTemporaire(ii, 2) & Chr(13) + Chr(10)

                            TextEcriture = TextEcriture + " Delta = " & ParametreTemporaire(ii, 3) & ", k = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " h = " & ParametreTemporaire(ii, 5) & ", Tau0 = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " a1 = " & ParametreTemporaire(ii, 7) & ", a2 = " & ParametreTemporaire(ii, 8) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        ' As in the French branch, this lookup runs for every level 2 asphalt
                        ' entry, even when neither sub-level test below matches.
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueEnrobeTab" & jj)
                        CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2NomEnrobeTab" & jj)
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The Witczak model is used for the calculations." + Chr(13) + Chr(10)
                            ' This label has a space before the colon, while the sub-level 2 label
                            ' below does not.
                            TextEcriture = TextEcriture + " The name of the database material is :" + CBType.Text + Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The Huet-Sayegh model is used for the calculations." + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The name of the database material is:" + CBType.Text + Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Characterization level 3 is selected" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " The default relationship is used." + Chr(13) + Chr(10)
                    End If
                End If

                ' The granular block reads the same control keys and parameter columns as its
                ' French counterpart. Only the label text differs.
                If MateriauCoucheTemporaire(ii) = "Matériaux granulaire" Or MateriauCoucheTemporaire(ii) = "Granular material" Then
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéGranulaireTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxGranulaireTab" & jj)
                    TextEcriture = TextEcriture + " The classification of the granular material is : " + CBType.Text + Chr(13) + Chr(10)
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The laboratory k parameters are as follows:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1GranulaireTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The k parameters of the database are as follows:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The name of the selected material is: " + CBType.Text + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If

                    End If
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2GranulaireDonneeTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The model of Mellizo et al (2010) is used:" + Chr(13) + Chr(10)
                            ' Mellizo again spans columns 1 to 9, so this line and the next two
                            ' read the widest part of ParametreTemporaire.
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Cu = " & ParametreTemporaire(ii, 2) & ", Wopt = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Sat = " & ParametreTemporaire(ii, 4) & ", W = " & ParametreTemporaire(ii, 5) & ", Rhodmax = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Rhos = " & ParametreTemporaire(ii, 7) & ", Rhod = " & ParametreTemporaire(ii, 8) & ", ABS = " & ParametreTemporaire(ii, 9) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " An estimate from the CBR is used:" + Chr(13) + Chr(10)
                            ' The CBR value is column 1, with no control lookup.
                            TextEcriture = TextEcriture + " CBR = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueGranulaireTab" & jj)
                        ' The level 3 modulus comes from the NumericUpDown on the tab, as in the
                        ' French branch.
                        ControleDumpDirect = NomGroupBox.Controls.Item("NumericUpDownNiveau3GranulaireTab" & jj)
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Characterization level 3 is selected" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " A value of the resilient modulus is used:" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Mr = " & ControleDumpDirect.Value & Chr(13) + Chr(10)
                    End If
                End If
                If MateriauCoucheTemporaire(ii) = "Sol" Or MateriauCoucheTemporaire(ii) = "Soil" Then
                    Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxPropriétéSolTab" & jj)
                    CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxSolTab" & jj)
                    ' The soil classification combo is read before the level test, so a missing
                    ' ComboBoxSolTab stops the method even at level 3.
                    TextEcriture = TextEcriture + " The soil classification is : " + CBType.Text + Chr(13) + Chr(10)
                    If NiveauCoucheTemporaire(ii) = 1 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1SolLabTab" & jj)
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The laboratory k parameters are as follows:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " k1 = " & ParametreTemporaire(ii, 1) & ", k2 = " & ParametreTemporaire(ii, 2) & ", k3 = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau1SolTerrainDonneeTab" & jj)
                            ' As in French, the soil level 1 headings have no blank line in front
                            ' of them.
                            TextEcriture = TextEcriture + " Characterization level 1 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Portable deflectometer measurement is used:" + Chr(13) + Chr(10)
                            ' Column 1 is printed as it is stored, next to the MPa label.
                            TextEcriture = TextEcriture + " Measurement in MPa = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 2 Then
                        If SousNiveauCoucheTemporaire(ii) = 1 Then
                            Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                            CBType = NomGroupBox.Controls.Item("ComboBoxNiveau2SolGeorgeTab" & jj)
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The model of Rahim and George (2005) is used:" + Chr(13) + Chr(10)
                            ' This line and the next two keep the Rahim and George column order, 1
                            ' to 7.
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Wopt = " & ParametreTemporaire(ii, 2) & ", Weau = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Cu = " & ParametreTemporaire(ii, 4) & ", Rhodmax = " & ParametreTemporaire(ii, 5) & ", Rhod = " & ParametreTemporaire(ii, 6) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " IL = " & ParametreTemporaire(ii, 7) & Chr(13) + Chr(10)
                        End If
                        If SousNiveauCoucheTemporaire(ii) = 2 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " The model of Soto et al. (2013) is used:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " %Fine = " & ParametreTemporaire(ii, 1) & ", Sat = " & ParametreTemporaire(ii, 2) & ", Module = " & ParametreTemporaire(ii, 3) & Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " b = " & ParametreTemporaire(ii, 4) & Chr(13) + Chr(10)
                        End If
                        ' Sub-level 3 is the CBR estimate for soil, matching the French branch.
                        If SousNiveauCoucheTemporaire(ii) = 3 Then
                            TextEcriture = TextEcriture + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " Characterization level 2 is selected" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " An estimate from the CBR is used:" + Chr(13) + Chr(10)
                            TextEcriture = TextEcriture + " CBR = " & ParametreTemporaire(ii, 1) & Chr(13) + Chr(10)
                        End If
                    End If
                    If NiveauCoucheTemporaire(ii) = 3 Then
                        Dim NomGroupBox As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteMecaniqueSolTab" & jj)
                        ' The control key is the same soil level 3 key as in French,
                        ' NumericUpDownNiveau3SolModuleTab followed by jj.
                        ControleDumpDirect = NomGroupBox.Controls.Item("NumericUpDownNiveau3SolModuleTab" & jj)
                        TextEcriture = TextEcriture + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Characterization level 3 is selected" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " A value of the resilient modulus is used:" + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " Mr = " & ControleDumpDirect.Value & Chr(13) + Chr(10)
                    End If
                End If
                ' The insulating and draining tests form one If/ElseIf, so an entry produces at
                ' most one of these two sections.
                If MateriauCoucheTemporaire(ii) = "Couche isolante" Or MateriauCoucheTemporaire(ii) = "Insulating Layer" Then
                    TextEcriture = TextEcriture + " The layer is of the type: Insulating layer " + Chr(13) + Chr(10)
                    ' Only level 1 with sub-level 0 prints the insulating details. Every other
                    ' pair leaves just the type line above.
                    If NiveauCoucheTemporaire(ii) = 1 AndAlso SousNiveauCoucheTemporaire(ii) = 0 Then
                        Dim NomGroupBoxPropriété As System.Windows.Forms.GroupBox = NomTabPage.Controls.Item("GroupBoxProprieteCoucheAutreTab" & jj)
                        CBType = NomGroupBoxPropriété.Controls.Item("ComboBoxAutreMateriauTab" & jj)
                        TextEcriture = TextEcriture + " The selected insulation layer is : " + CBType.Text + Chr(13) + Chr(10)
                        TextEcriture = TextEcriture + " The differential icing protection method is :" + Chr(13) + Chr(10)
                        ' Code 1 and code 2 map to the two protection texts. Any other value
                        ' prints the heading with nothing under it.
                        If ParametreTemporaire(ii, 1) = 1 Then
                            TextEcriture = TextEcriture + " 450 mm granular overlay of MG-20" + Chr(13) + Chr(10)
                        End If
                        If ParametreTemporaire(ii, 1) = 2 Then
                            TextEcriture = TextEcriture + " Regional approach to calculating the minimum protection thickness" + Chr(13) + Chr(10)
                        End If
                    End If
                ElseIf MateriauCoucheTemporaire(ii) = "Couche drainante" Or MateriauCoucheTemporaire(ii) = "Draining layer" Then
                    ' For a draining entry the level and sub-level are not consulted, and the same
                    ' three FAS_Drenaje values are printed.
                    TextEcriture = TextEcriture + " The layer is of the type: Draining layer " + Chr(13) + Chr(10)
                    ' Like its French counterpart, this line starts without a leading space.
                    TextEcriture = TextEcriture + "The draining layer will generate the following stiffness increases in the granular layers :" + Chr(13) + Chr(10)
                    TextEcriture = TextEcriture + " - Late spring : " & FAS_Drenaje(1) & Chr(13) + Chr(10)
                    TextEcriture = TextEcriture + " - Summer : " & FAS_Drenaje(2) & Chr(13) + Chr(10)
                    TextEcriture = TextEcriture + " - Autumn : " & FAS_Drenaje(3) & Chr(13) + Chr(10)
                End If
                ' ii moves first here too, so the NuevaCapa check below reads the flag of the
                ' following entry.
                ii = ii + 1
                ' Same jj advance as the French loop, but no thickness is written here.
                If ii <= NBCouche Then
                    If NuevaCapa(ii) = 1 Then
                        ' Here the English thickness line sits at the top of each block, so the
                        ' entry that follows reads EpaisseurCoucheTemporaire with this new jj.
                        ' Example: with NuevaCapa(2) = 0 and NuevaCapa(3) = 1, entries 1 and 2
                        ' both print EpaisseurCoucheTemporaire(1) and entry 3 prints
                        ' EpaisseurCoucheTemporaire(2).
                        jj = jj + 1
                    End If
                End If
            End While
        End If

        ' Nothing is returned; callers read the text from this shared field.
        EcritureStructureChaussee.EcritureStructureFeuilleResultat = TextEcriture
    End Sub

End Class
