' Handles the material panels for one layer tab of the form: for granular layers it reads the
' selected catalogue material's thickness limits and checks them, and for soil layers it shows or
' hides the controls of each input level and fills the soil lists from the MateriauxSol table.
' Every method takes a tab name, finds that TabPage in TabCouche, and finds child controls by
' joining a base name with the same tab name. Each layer's controls must therefore carry their
' tab's name as a suffix. ControlCollection returns Nothing for an unknown key, so a mismatched
' name throws NullReferenceException at the first property set. The typed dataset tables are
' shared, and each Fill or FillBy call replaces their rows. That is why the granular code refills
' the whole catalogue after its filtered read, and why soil lists bound to MateriauxSol follow
' later fills.
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports OxyPlot
Imports OxyPlot.Series
Imports OxyPlot.Axes
Imports System.Windows.Forms.DataVisualization.Charting

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    'Granulaire


#Region "Catalogue de matériaux"

#Region "Matériaux granulaires"

    ''' <summary>
    ''' Chooses what to do by testing, in order, the level 1 radio button, the level 2 check box and
    ''' the level 3 check box in the layer's mechanical group box. Only the first one checked in
    ''' that order acts. Levels 1 and 2 hand off to their own methods. Level 3, and the case where
    ''' nothing is checked, both read Hmax and Hmin for the catalogue row named in the layer's
    ''' granular combo box.
    ''' </summary>
    Private Sub MettreAJourParametreMateriauGranulaire(ByVal Tab As String, Base_donnee As BD_renriLioDataSet)

        'Programme qui va déterminer l'épaisseur maximale d'un matériau granulaire

        Dim NuméroTab As Integer = Mid(Tab, 4)

        Dim NomMateriau As String
        ' Starts True so that levels 1 and 2, which read no limits in this method, still reach the
        ' thickness check at the end.
        Dim LimitesLues As Boolean = True

        ' This variable first holds the mechanical group box, used only for the level tests. The
        ' level 3 and fallback branches reuse it for the property group box.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)
        If DirectCast(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton).Checked Then
            Call DeterminerParametreMateriauGranulaireNiveau1(Tab, Base_donnee)

        ElseIf DirectCast(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked Then
            Call DeterminerParametreMateriauGranulaireNiveau2(Tab, Base_donnee)

        ElseIf DirectCast(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau3Granulaire" & Tab), CheckBox).Checked Then
            ' The whole catalogue is loaded first. Inside the Try, the filtered query then
            ' replaces those rows with the ones matching NomMateriau, so ElementAt(0) reads the
            ' selected material.
            MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)

            ' The material name lives in a different group box, GroupBoxPropriétéGranulaire (with
            ' accents), so the variable is pointed at it before the combo box is looked up.
            GroupBoxProprieteMecaniqueGranulaire = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox)
            ' The combo box's displayed Text is used, not its selected item. A typed name that
            ' matches no catalogue row produces the empty-table case handled by the Catch.
            NomMateriau = DirectCast(GroupBoxProprieteMecaniqueGranulaire.Controls("ComboBoxGranulaire" & Tab), ComboBox).Text

            Try
                MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, NomMateriau)
                ' If no catalogue row matches NomMateriau, ElementAt(0) throws and the empty Catch
                ' keeps this layer's previous Hmax and Hmin, so the final check is skipped. Hmax is
                ' stored before Hmin is read. If reading Hmin throws, for example on a null column
                ' in the typed row, the new maximum sits alongside the old minimum.
                EpaisseurCoucheMax(NuméroTab) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
                EpaisseurCoucheMini(NuméroTab) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin
            Catch ex As Exception
                LimitesLues = False
            End Try

            ' Runs after the Try, whether it succeeded or not. It puts every catalogue material
            ' back into MateriauxGranulaire for any other code or control reading that table.
            MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
        Else
            ' Reached when no level control is checked. It repeats the level 3 steps exactly: full
            ' fill, filtered read of Hmax then Hmin with the same Catch behaviour, and a full
            ' refill.
            MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
            GroupBoxProprieteMecaniqueGranulaire = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox)
            NomMateriau = DirectCast(GroupBoxProprieteMecaniqueGranulaire.Controls("ComboBoxGranulaire" & Tab), ComboBox).Text
            Try
                MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, NomMateriau)
                ' As in level 3, Hmax is written before Hmin is read, so a failure on Hmin leaves
                ' the new maximum beside the old minimum and clears LimitesLues.
                EpaisseurCoucheMax(NuméroTab) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
                EpaisseurCoucheMini(NuméroTab) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin
            Catch ex As Exception
                LimitesLues = False
            End Try

            MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
        End If
        ' This runs for every branch, including levels 1 and 2, unless the granular limits could
        ' not be read.
        If LimitesLues Then Call VerifierEpaisseurLimiteCouche(Tab)

    End Sub

#End Region '"Matériaux granulaires"

#Region "Sols"

    ''' <summary>
    ''' Switches the soil panel to level 1. It shows the lab and field source buttons, and hides and
    ''' unchecks all three level 2 method buttons. It also unchecks the level 2 and 3 boxes and
    ''' hides the level 3 modulus input. The lab and field input fields stay as they are;
    ''' FaireApparaitreCaseNiveau1LabSol and FaireApparaitreCaseNiveau1TerrainSol show them
    ''' separately.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau1Sol(ByVal Tab As String)
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), RadioButton).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), RadioButton).Visible = True

        Dim RadioButtonRetirerVisible As RadioButton
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        ' Each hidden button is also unchecked, so code that tests Checked cannot treat a hidden
        ' level 2 method as selected. A change of Checked raises that control's CheckedChanged
        ' event.
        RadioButtonRetirerVisible.Checked = False
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False

        ' CheckBoxNiveau1Sol itself is not touched here. After this call only the level 1 box can
        ' still be checked among the three level boxes.
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), CheckBox).Checked = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), CheckBox).Checked = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown).Visible = False

    End Sub
    ''' <summary>
    ''' Mirror of the level 1 routine for level 2. It hides and unchecks the lab and field buttons,
    ''' shows the George, Soto and CBR method buttons, and hides the level 3 modulus input.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau2Sol(ByVal Tab As String)

        Dim RadioButtonRetirerVisible As RadioButton
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), RadioButton).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), RadioButton).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), RadioButton).Visible = True

        ' Unlike the level 1 routine, this one unchecks the level 1 box as well as the level 3
        ' box.
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), CheckBox).Checked = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), CheckBox).Checked = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown).Visible = False

    End Sub

    ''' <summary>
    ''' Level 3 has no method choice. All five level 1 and level 2 method buttons are hidden and
    ''' unchecked, both other level boxes are unchecked, and only the modulus label and
    ''' NumericUpDown are shown.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau3Sol(ByVal Tab As String)

        Dim RadioButtonRetirerVisible As RadioButton
        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False

        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False
        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False

        RadioButtonRetirerVisible = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), RadioButton)
        RadioButtonRetirerVisible.Visible = False
        RadioButtonRetirerVisible.Checked = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), CheckBox).Checked = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), CheckBox).Checked = False
        ' The level 3 modulus input is the one pair this routine makes visible.
        ' FaireDisparaitreCaseNiveau3Sol hides the same two controls.
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), NumericUpDown).Visible = True

    End Sub

    ''' <summary>
    ''' Shows the lab inputs: seven labels, three coefficient text boxes and the lab material combo
    ''' box. FaireDisparaitreCaseNiveau1LabSol hides exactly these eleven controls. It does not
    ''' clear their text, so values typed earlier reappear when they are shown again.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1LabSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK1Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK11Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK2Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK22Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK3Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK33Lab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolLab" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), ComboBox).Visible = True

    End Sub
    ''' <summary>
    ''' Shows the field inputs: one text box with its label, and the field data combo box with its
    ''' label. FaireDisparaitreCaseNiveau1TerrainSol hides the same four controls without clearing
    ''' the text box.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1TerrainSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrain" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), TextBox).Visible = True

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), ComboBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrainDonnee" & Tab), Label).Visible = True

    End Sub

    ''' <summary>
    ''' Hides, without clearing, the same eleven lab controls that FaireApparaitreCaseNiveau1LabSol
    ''' shows.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1LabSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK1Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK11Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK2Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK22Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK3Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK33Lab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolLab" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), TextBox).Visible = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), TextBox).Visible = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), ComboBox).Visible = False

    End Sub

    Private Sub FaireDisparaitreCaseNiveau1TerrainSol(ByVal Tab As String)


        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrain" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), TextBox).Visible = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), ComboBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrainDonnee" & Tab), Label).Visible = False

    End Sub

    ''' <summary>
    ''' Shows six labels, six text boxes, and the George combo box with its label. The Cu pair is
    ''' left out here and is shown only by FaireApparaitreCaseNiveau2GeorgeSolCu.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2GeorgeSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWoptGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodmaxGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolILGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau2SolGeorge" & Tab), ComboBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolGeorge" & Tab), Label).Visible = True

    End Sub
    ''' <summary>
    ''' Shows the three Soto label and text box pairs. The b parameter controls (label, button and
    ''' text box) are not shown here, although FaireDisparaitreCaseNiveau2SotoSol hides them.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2SotoSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineSoto" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolSatSoto" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolModuleSoto" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineSoto" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolSatSoto" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolModuleSoto" & Tab), TextBox).Visible = True

    End Sub
    ''' <summary>
    ''' Shows the single CBR label and text box. The matching hide routine leaves the text in place.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2CBRSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCBR" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCBR" & Tab), TextBox).Visible = True

    End Sub

    ''' <summary>
    ''' Also hides the Cu label and text box, which the George show routine never displays. This
    ''' hide does not clear the Cu text, whereas FaireDisparaitreCaseNiveau2GeorgeSolCu does.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2GeorgeSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWoptGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodmaxGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolILGeorge" & Tab), Label).Visible = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau2SolGeorge" & Tab), ComboBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolGeorge" & Tab), Label).Visible = False

    End Sub

    ''' <summary>
    ''' Hides the Soto inputs together with the b parameter label, button and text box. Only the b
    ''' parameter text box is emptied, so the other Soto values survive a hide and show cycle.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2SotoSol(ByVal Tab As String)


        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineSoto" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolSatSoto" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolModuleSoto" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolbSoto" & Tab), Label).Visible = False

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineSoto" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolSatSoto" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolModuleSoto" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ButtonNiveau2SolbSoto" & Tab), Button).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolParametreBSoto" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoNiveau2SolParametreBSoto" & Tab), TextBox).Visible = False
        ' The lookup uses the name TextBoNiveau2SolParametreBSoto as it stands. It must match the
        ' designer name exactly, or both this line and the one above throw.
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoNiveau2SolParametreBSoto" & Tab), TextBox).Text = ""

    End Sub
    Private Sub FaireDisparaitreCaseNiveau2CBRSol(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCBR" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCBR" & Tab), TextBox).Visible = False

    End Sub
    ''' <summary>
    ''' Shows the George Cu pair on its own, separately from the other George inputs.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2GeorgeSolCu(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & Tab), Label).Visible = True
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox).Visible = True

    End Sub

    ''' <summary>
    ''' Hides the Cu pair and, unlike the general George hide, empties the Cu text box so a hidden
    ''' value cannot be read later.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2GeorgeSolCu(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & Tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & Tab), TextBox).Text = ""

    End Sub

    ''' <summary>
    ''' Hides the level 3 modulus controls but leaves the NumericUpDown's value unchanged.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau3Sol(ByVal tab As String)

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(tab), TabPage).Controls("GroupBoxProprieteMecaniqueSol" & tab), GroupBox)

        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & tab), Label).Visible = False
        DirectCast(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & tab), NumericUpDown).Visible = False

    End Sub

    ''' <summary>
    ''' Rebuilds the soil class combo box as a plain item list. It fills MateriauxSol with
    ''' FillByClasseSol, removes data bindings and items, then adds the ClasseMateriau of each
    ''' returned row in table order. The items are copied strings, so this list does not follow
    ''' later fills of MateriauxSol. The bound level 1 lists do.
    ''' </summary>
    Private Sub DeterminerParametreSol(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        Dim GroupBoxPropriétéSol As GroupBox = DirectCast(DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxPropriétéSol" & Tab), GroupBox)
        Dim ComboBoxSol As ComboBox = DirectCast(GroupBoxPropriétéSol.Controls("ComboBoxSol" & Tab), ComboBox)

        MateriauxSolTableAdapter.FillByClasseSol(Base_donnee.MateriauxSol)
        'On retire la lien avec comboboxsol
        ComboBoxSol.DataBindings.Clear()

        'On récupère le nombre de ligne de la base de donnée
        Dim i As Integer
        ' The row count bounds the loop below. Zero rows leaves the combo box empty.
        i = Base_donnee.MateriauxSol.Count

        'On retire toutes les données du combobox
        ComboBoxSol.Items.Clear()

        Dim Donnee As String
        'On met toute les données dans ComboBoxsol
        For j As Integer = 0 To i - 1
            Donnee = Base_donnee.MateriauxSol.ElementAt(j).ClasseMateriau
            ' One entry is added per returned row, so repeated class values from the query appear
            ' as repeated entries.
            ComboBoxSol.Items.AddRange(New Object() {Donnee})
        Next

    End Sub

    ''' <summary>
    ''' Fills one of the level 1 lists with MateriauxSol rows filtered by the soil class name shown
    ''' in ComboBoxSol. The lab button is tested first. If neither the lab nor the field button is
    ''' checked, nothing is filled and MateriauxSol keeps its previous rows.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau1(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)


        'Détermination de l'état de comboboxSol
        Dim TabTraité As TabPage = DirectCast(TabCouche.Controls.Item(Tab), TabPage)
        Dim GroupBoxPropriétéSol As GroupBox = DirectCast(TabTraité.Controls("GroupBoxPropriétéSol" & Tab), GroupBox)
        ' The class name is read from the combo box's Text, so it is whatever
        ' DeterminerParametreSol loaded and the user picked or typed.
        Dim NomSol As String = DirectCast(GroupBoxPropriétéSol.Controls("ComboBoxSol" & Tab), ComboBox).Text

        Dim GroupBoxProprieteMecaniqueSol As GroupBox = DirectCast(TabTraité.Controls("GroupBoxProprieteMecaniqueSol" & Tab), GroupBox)
        If DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), RadioButton).Checked Then

            '################# Niveau 1 pour les matériaux terrassement Lab

            Dim ComboBoxNiveau1SolLab As ComboBox = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), ComboBox)

            MateriauxSolTableAdapter.FillBySolLaboNiveau1(Base_donnee.MateriauxSol, NomSol)
            'On retire la lien avec comboboxsol
            ComboBoxNiveau1SolLab.DataBindings.Clear()
            ' The list is bound to the MateriauxSol table, so it
            ' shows whatever MateriauxSol holds at any moment. A later fill of that table, such as
            ' FillByClasseSol in DeterminerParametreSol, changes this list too.
            ComboBoxNiveau1SolLab.DataSource = Base_donnee.MateriauxSol
            ComboBoxNiveau1SolLab.DisplayMember = "NomMateriau"
            ' Binding a non-empty source normally selects its first row. Resetting to -1 leaves no
            ' material preselected until the user chooses one.
            ComboBoxNiveau1SolLab.SelectedIndex = -1

        ElseIf DirectCast(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), RadioButton).Checked Then

            '###########   Niveau 1 pour les matériaux terrassement Terrain

            Dim ComboBoxNiveau1SolTerrainDonnee As ComboBox = DirectCast(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), ComboBox)
            ' Same steps as the lab branch but with the field query. Both level 1 lists are bound
            ' to the one MateriauxSol table, so filling for one replaces the rows the other shows.
            MateriauxSolTableAdapter.FillBySolTerrainNiveau1(Base_donnee.MateriauxSol, NomSol)
            'On retire la lien avec comboboxsol
            ComboBoxNiveau1SolTerrainDonnee.DataBindings.Clear()
            ComboBoxNiveau1SolTerrainDonnee.DataSource = Base_donnee.MateriauxSol
            ComboBoxNiveau1SolTerrainDonnee.DisplayMember = "NomMateriau"
            ComboBoxNiveau1SolTerrainDonnee.SelectedIndex = -1
        End If

    End Sub

#End Region '"Sols"

#End Region '"Catalogue de matériaux"

End Class
