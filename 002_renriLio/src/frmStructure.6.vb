' Keeps one layer tab of the structure form in step with the soil and other-material tables. Each
' routine finds its page in TabCouche by the Tab key, then reaches the controls inside by designer
' name with that same key appended. Loader routines refill the MateriauxSol or AutreMateriau table
' of the passed dataset and attach a combo box to it with no row selected. The matching selection
' routine reads that combo's SelectedIndex and then does one of two things: it binds locked text
' boxes to columns of the current row, or it clears them. MettreAJourParametreMateriauSol picks
' which soil loader runs from the level check boxes, and the last two routines show or hide the
' insulation controls as a group. Option Strict Off lets the untyped Controls lookups be assigned
' straight to TabPage, GroupBox and ComboBox variables.
Option Strict Off

Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the level 1 soil boxes from whichever source radio button is checked, lab or field.
    ''' With a material chosen in that source's combo, the boxes are bound to the k1, k2 and k3
    ''' (lab) or Deflecto (field) columns of the current MateriauxSol row and locked, and the
    ''' description appears. With nothing chosen they are emptied, unbound and opened for typing. If
    ''' neither radio button is checked, no control changes.
    ''' </summary>
    Private Sub DeterminerParametreMateriausolNiveau1Selectionne(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Déclarer les variables

        Dim Onglet As TabPage
        Dim GRP_propriete As GroupBox

        'Determiner les différentes variables

        Onglet = TabCouche.Controls(Tab)
        ' The group box name is built from the same suffix, as is each control name looked up
        ' below.
        GRP_propriete = Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab)

        'Déterminer les différentes variables

        If CType(GRP_propriete.Controls("RadioButtonNiveau1LabSol" + Tab), RadioButton).Checked = True Then
            ' SelectedIndex -1 means no material row is picked, so there is nothing to bind and
            ' the user must enter the coefficients by hand.
            If CType(GRP_propriete.Controls("ComboBoxNiveau1SolLab" + Tab), ComboBox).SelectedIndex = -1 Then
                ' Removing the binding lets the box hold typed values instead of following the
                ' current MateriauxSol row; the Window background marks it as editable, in
                ' contrast with ControlLightLight for bound boxes.
                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK1Lab" + Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK2Lab" + Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK3Lab" + Tab), TextBox)
                    .Text = ""
                    .DataBindings.Clear()
                    .ReadOnly = False
                    .BackColor = SystemColors.Window
                    .DataBindings.Clear()
                End With

                ' GRP_propriete is reused for the comment group box, so any lookup of a mechanical
                ' property control after this point would search the wrong container.
                GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
                ' Hidden and unbound together so the description of a previously chosen material
                ' no longer shows.
                With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                    .Visible = False
                    .DataBindings.Clear()
                End With
                CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = False
            Else
                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK1Lab" + Tab), TextBox)
                    ' Clear must come before Add, because a second binding on the same Text
                    ' property raises an ArgumentException.
                    .DataBindings.Clear()
                    ' The binding uses the same MateriauxSol table
                    ' as the material combo boxes. They therefore share one position in the form's
                    ' binding context, and the box shows the row that is current in the combo.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k1", True))
                    ' Read-only with the ControlLightLight background marks a value taken from the
                    ' database row; the -1 branch above restores editing.
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK2Lab" + Tab), TextBox)
                    .DataBindings.Clear()
                    ' The True argument turns on the binding's formatting, so the column value is
                    ' converted to text for display.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k2", True))
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With

                With CType(GRP_propriete.Controls("TextBoxNiveau1SolK3Lab" + Tab), TextBox)
                    .DataBindings.Clear()
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "k3", True))
                    .ReadOnly = True
                    .BackColor = SystemColors.ControlLightLight
                End With


                GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
                With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                    .DataBindings.Clear()
                    ' The label follows the Description column of the same current row, so it
                    ' changes together with the k1 to k3 boxes when the combo moves.
                    .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                    .Visible = True
                End With
                ' LabelInfoMateriauFixe has no binding; it is only shown or hidden alongside the
                ' bound description label.
                CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = True

            End If

        Else
            ' Field branch; it mirrors the lab branch with a single box bound to the Deflecto
            ' column.
            If CType(GRP_propriete.Controls("RadioButtonNiveau1TerrainSol" + Tab), RadioButton).Checked = True Then
                ' -1 in the field data combo gives the same unbound, editable reset as in the lab
                ' branch.
                If CType(GRP_propriete.Controls("ComboBoxNiveau1SolTerrainDonnee" + Tab), ComboBox).SelectedIndex = -1 Then
                    With CType(GRP_propriete.Controls("TextBoxNiveau1SolTerrain" + Tab), TextBox)
                        .Text = ""
                        .DataBindings.Clear()
                        .ReadOnly = False
                        .BackColor = SystemColors.Window
                        .DataBindings.Clear()
                    End With

                    GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
                    With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                        .Visible = False
                        .DataBindings.Clear()
                    End With
                    CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = False
                Else

                    With CType(GRP_propriete.Controls("TextBoxNiveau1SolTerrain" + Tab), TextBox)
                        .DataBindings.Clear()
                        .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Deflecto", True))
                        .ReadOnly = True
                        .BackColor = SystemColors.ControlLightLight
                    End With


                    GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
                    With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                        .DataBindings.Clear()
                        .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                        .Visible = True
                    End With
                    CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = True
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Reloads MateriauxSol with the level 2 rows for the soil named in the tab's ComboBoxSol, then
    ''' lists them by NomMateriau in the level 2 combo.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau2(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Declarer les variables

        Dim Nom_materiau As String
        Dim Onglet As TabPage

        'Déterminer les variables

        Onglet = TabCouche.Controls(Tab)

        ' Text is read rather than the selected item, so whatever the soil combo displays, picked
        ' or typed, becomes the filter.
        Nom_materiau = CType(CType(Onglet.Controls("GroupBoxPropriétéSol" + Tab), GroupBox).Controls("ComboBoxSol" + Tab), ComboBox).Text
        ' The refill happens before DataSource is set and changes the rows seen by every control
        ' bound to MateriauxSol, including boxes bound by the selection routines.
        With CType(CType(Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox).Controls("ComboBoxNiveau2SolGeorge" + Tab), ComboBox)
            'Rafrainchir la table
            MateriauxSolTableAdapter.FillBySolNiveau2(Base_donnee.MateriauxSol, Nom_materiau)
            'Lier la table à l'objet
            .DataBindings.Clear()
            ' Binding to the MateriauxSol table keeps the list on the
            ' same position as the text boxes bound in
            ' DeterminerParametreMateriauSolNiveau2Selectionne.
            .DataSource = Base_donnee.MateriauxSol
            .DisplayMember = "NomMateriau"
            ' Assigning DataSource selects the first row; resetting to -1 leaves nothing chosen,
            ' which DeterminerParametreMateriauSolNiveau2Selectionne treats as no material, with
            ' empty, editable boxes.
            .SelectedIndex = -1
        End With

    End Sub

    ''' <summary>
    ''' Level 3 needs only a modulus. The rows for the soil name are loaded, and the first one
    ''' supplies the value shown in the level 3 NumericUpDown.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau3(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Déterminer les variables
        Dim Nom_type As String
        Dim Onglet As TabPage
        Dim Module_young As Double

        'Déterminer les variables

        Onglet = TabCouche.Controls(Tab)

        Nom_type = CType(CType(Onglet.Controls("GroupBoxPropriétéSol" + Tab), GroupBox).Controls("ComboBoxSol" + Tab), ComboBox).Text

        'Rafrainchir la table
        MateriauxSolTableAdapter.FillBySolNiveau3(Base_donnee.MateriauxSol, Nom_type)

        'Déterminer la valeur 
        If Base_donnee.MateriauxSol.Count >= 1 Then

            ' The Count check guards ElementAt(0), which throws on an empty table. Only the first
            ' row is read even when several match: with two rows whose _Module is 50 and 80, the
            ' box shows 50.
            Module_young = Base_donnee.MateriauxSol.ElementAt(0)._Module

            ' Option Strict Off lets the Double convert implicitly to the Decimal Value. A value
            ' outside the control's Minimum to Maximum range makes this assignment throw
            ' ArgumentOutOfRangeException.
            CType(CType(Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox).Controls("NumericUpDownNiveau3SolModule" + Tab), NumericUpDown).Value = Module_young

        Else
            ' With no matching row the modulus falls back to 0, which also has to lie within the
            ' control's range.
            CType(CType(Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox).Controls("NumericUpDownNiveau3SolModule" + Tab), NumericUpDown).Value = 0

        End If

    End Sub

    ''' <summary>
    ''' Level 2 counterpart of the level 1 selection routine. Seven property boxes follow the row
    ''' chosen in the level 2 combo, or they are cleared for manual entry when none is chosen.
    ''' </summary>
    Private Sub DeterminerParametreMateriauSolNiveau2Selectionne(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'déclarer les variables
        Dim Onglet As TabPage
        Dim GRP_propriete As GroupBox

        'Déterminer les valeurs
        Onglet = TabCouche.Controls(Tab)
        GRP_propriete = Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab)

        If CType(GRP_propriete.Controls("ComboBoxNiveau2SolGeorge" + Tab), ComboBox).SelectedIndex = -1 Then
            ' Each box becomes empty, editable and white, the same reset that the level 1 lab
            ' boxes get.
            With CType(GRP_propriete.Controls("TextBoxNiveau2SolFineGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolWoptGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolWGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolCuGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolRhodmaxGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolRhodGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolILGeorge" + Tab), TextBox)
                .Text = ""
                .ReadOnly = False
                .BackColor = SystemColors.Window
                .DataBindings.Clear()
            End With

            ' Hiding both description labels keeps a description from an earlier selection off
            ' screen.
            GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
            With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                .Visible = False
                .DataBindings.Clear()
            End With
            CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = False

        Else

            ' Each of the seven boxes is bound to its own MateriauxSol column (Fine, Wopt, W, Cu,
            ' Rhodmax, Rhod, IL) and locked, so moving the combo to another row refreshes them all
            ' together.
            With CType(GRP_propriete.Controls("TextBoxNiveau2SolFineGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Fine", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolWoptGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Wopt", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolWGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "W", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolCuGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Cu", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolRhodmaxGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Rhodmax", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolRhodGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Rhod", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            With CType(GRP_propriete.Controls("TextBoxNiveau2SolILGeorge" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "IL", True))
                .ReadOnly = True
                .BackColor = SystemColors.ControlLightLight
            End With

            ' The description label is bound to the same table, so it describes the row whose
            ' values are shown above.
            GRP_propriete = Onglet.Controls("GroupBoxCommentaire" + Tab)
            With CType(GRP_propriete.Controls("LabelInfoMateriau" + Tab), Label)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.MateriauxSol, "Description", True))
                .Visible = True
            End With
            CType(GRP_propriete.Controls("LabelInfoMateriauFixe" + Tab), Label).Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Chooses the soil routine from the level check boxes in a fixed priority: level 1, then level
    ''' 2, then level 3. If several are checked, only the first in that order runs; with level 1 and
    ''' level 3 both checked, only the level 1 routine runs.
    ''' </summary>
    Private Sub MettreAJourParametreMateriauSol(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Déterminer les variables
        Dim ONGLET As TabPage
        Dim GRB_ProprieteMateriauSol As GroupBox

        'Determiner ONGLET
        ONGLET = TabCouche.Controls(Tab)

        'Organiser les boutons
        GRB_ProprieteMateriauSol = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox)
        If CType(GRB_ProprieteMateriauSol.Controls("CheckBoxNiveau1Sol" + Tab), CheckBox).Checked = True Then
            DeterminerParametreMateriauSolNiveau1(Tab, Base_donnee)
        Else
            If CType(GRB_ProprieteMateriauSol.Controls("CheckBoxNiveau2Sol" + Tab), CheckBox).Checked = True Then
                ' Within level 2, the Soto radio button switches to the bSoto check, so the level
                ' 2 combo is not reloaded in that case.
                If CType(GRB_ProprieteMateriauSol.Controls("RadioButtonNiveau2SotoSol" + Tab), RadioButton).Checked = True Then
                    VerifierSiParametrebSoto(Tab, Base_donnee)
                Else
                    DeterminerParametreMateriauSolNiveau2(Tab, Base_donnee)
                End If

            Else
                ' Level 3 is the last box tested. When no level box is checked, the else branch
                ' loads MateriauxSol with no filter, so bound controls see every material.
                If CType(GRB_ProprieteMateriauSol.Controls("CheckBoxNiveau3Sol" + Tab), CheckBox).Checked = True Then
                    DeterminerParametreMateriauSolNiveau3(Tab, Base_donnee)
                Else
                    'Rafrainchir la table
                    MateriauxSolTableAdapter.Fill(Base_donnee.MateriauxSol)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the bSoto label and button only when the first row returned for the selected soil has
    ''' Type_Cheminement equal to Sable; otherwise it hides all bSoto controls and clears the
    ''' parameter text.
    ''' </summary>
    Private Sub VerifierSiParametrebSoto(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'déclarer les variables
        Dim Onglet As TabPage
        Dim ComboBoxNomMateriau As ComboBox
        Dim GrpProprieteMecanique As GroupBox

        'Déterminer la valeur
        Onglet = TabCouche.Controls(Tab)
        ComboBoxNomMateriau = CType(CType(Onglet.Controls("GroupBoxPropriétéSol" + Tab), GroupBox).Controls("ComboBoxSol" + Tab), ComboBox)

        ' With no soil selected the method does nothing: the table is not refilled and the bSoto
        ' controls keep their current visibility.
        If ComboBoxNomMateriau.SelectedIndex <> -1 Then
            'Update Data
            MateriauxSolTableAdapter.FillByTypeCheminement(Base_donnee.MateriauxSol, ComboBoxNomMateriau.Text)

            ' AndAlso stops before ElementAt(0) when the fill returned no rows, so an empty result
            ' falls to the hiding branch.
            If Base_donnee.MateriauxSol.Count >= 1 AndAlso Base_donnee.MateriauxSol.ElementAt(0).Type_Cheminement = "Sable" Then

                'Changer les contrôles
                GrpProprieteMecanique = CType(Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox)
                ' Only the label and the button are shown here; the parameter label and text box
                ' keep whatever visibility they had.
                CType(GrpProprieteMecanique.Controls("LabelNiveau2SolbSoto" + Tab), Label).Visible = True
                CType(GrpProprieteMecanique.Controls("ButtonNiveau2SolbSoto" + Tab), Button).Visible = True
            Else
                'Changer les contrôles
                GrpProprieteMecanique = CType(Onglet.Controls("GroupBoxProprieteMecaniqueSol" + Tab), GroupBox)
                CType(GrpProprieteMecanique.Controls("LabelNiveau2SolbSoto" + Tab), Label).Visible = False
                CType(GrpProprieteMecanique.Controls("LabelNiveau2SolParametreBSoto" + Tab), Label).Visible = False
                CType(GrpProprieteMecanique.Controls("ButtonNiveau2SolbSoto" + Tab), Button).Visible = False
                ' Clearing the text as well as hiding it keeps a bSoto value entered for a sand
                ' soil from remaining once a non-sand soil is chosen.
                With CType(GrpProprieteMecanique.Controls("TextBoNiveau2SolParametreBSoto" + Tab), TextBox)
                    .Visible = False
                    .Text = ""
                End With
            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads only the AutreMateriau rows of type isolant and lists them by NomMateriau with no row
    ''' selected, mirroring the level 2 soil combo setup.
    ''' </summary>
    Private Sub DeterminerParametreAutreMateriau(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Déclarer les variables
        Dim Onglet As TabPage
        Dim GroupBoxProprieteCoucheAutre As GroupBox
        Dim ComboBoxNomMateriau As ComboBox

        'Déterminer les variables
        Onglet = TabCouche.Controls(Tab)
        GroupBoxProprieteCoucheAutre = Onglet.Controls("GroupBoxProprieteCoucheAutre" + Tab)
        ' Option Strict Off allows the Control returned by the lookup to be assigned to a ComboBox
        ' variable; a control of another type under this name would fail with an invalid cast at
        ' run time.
        ComboBoxNomMateriau = GroupBoxProprieteCoucheAutre.Controls("ComboBoxAutreMateriau" + Tab)

        With ComboBoxNomMateriau
            'Update Data
            AutreMateriauTableAdapter.FillByType(Base_donnee.AutreMateriau, "isolant")
            'Lier data avec les objets
            .DataBindings.Clear()
            ' Same table as the bindings in
            ' ActualiserParametreAutreMateriau, so the chosen row drives those text boxes.
            .DataSource = Base_donnee.AutreMateriau
            .DisplayMember = "NomMateriau"
            ' -1 undoes the first-row selection that assigning DataSource makes, so
            ' ActualiserParametreAutreMateriau finds no choice and empties its boxes.
            .SelectedIndex = -1
        End With

    End Sub

    ''' <summary>
    ''' Fills the nine insulation property boxes from the row chosen in ComboBoxAutreMateriau, or
    ''' empties them when nothing is chosen.
    ''' </summary>
    Private Sub ActualiserParametreAutreMateriau(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        'Déclarer les variables
        Dim Onglet As TabPage
        Dim GroupBoxProprieteCoucheAutre As GroupBox

        'Déterminer les variables
        Onglet = TabCouche.Controls(Tab)
        GroupBoxProprieteCoucheAutre = Onglet.Controls("GroupBoxProprieteCoucheAutre" + Tab)

        ' Unlike the soil boxes, the first four stay read-only on the Control background even with
        ' no material, so these values cannot be typed in. The last five only lose their binding
        ' and text; their ReadOnly and colour stay as they were.
        If CType(GroupBoxProprieteCoucheAutre.Controls("ComboBoxAutreMateriau" + Tab), ComboBox).SelectedIndex = -1 Then
            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxModuleC" + Tab), TextBox)
                ' The binding is removed first and the text blanked after, so the box shows
                ' nothing rather than the current row's value.
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxResistanceC" + Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKu" + Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKf" + Tab), TextBox)
                .DataBindings.Clear()
                .ReadOnly = True
                .BackColor = SystemColors.Control
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxW" + Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxMasseVolumique" + Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("textboxfine" + Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxSp0" + Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKs" + Tab), TextBox)
                .DataBindings.Clear()
                .Text = ""
            End With

        Else
            ' Every box is bound to the same AutreMateriau table as the combo, so all nine follow
            ' the combo's current row.
            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxModuleC" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Module", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxResistanceC" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "ResistanceC", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            ' The column names differ from the box names (GelKu for TextBoxKu, GelMvSeche for
            ' TextBoxMasseVolumique, GelSpo for TextBoxSp0), so renaming a column means updating
            ' the string here.
            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKu" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelKu", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKf" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelKf", True))
                .ReadOnly = True
                .BackColor = SystemColors.Control
            End With

            ' The remaining five boxes get bindings, but their ReadOnly and BackColor are left as
            ' set elsewhere.
            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxW" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Gelw", True))
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxMasseVolumique" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelMvSeche", True))
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("textboxfine" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelFines", True))
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxSp0" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "GelSpo", True))
            End With

            With CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKs" + Tab), TextBox)
                .DataBindings.Clear()
                .DataBindings.Add(New Binding("Text", Base_donnee.AutreMateriau, "Ks", True))

            End With

        End If

    End Sub

    ''' <summary>
    ''' Hides the insulation selection: the material combo, its four main property boxes with their
    ''' labels, the protection method radio buttons, the thickness control and the two information
    ''' lines. The W, density, fines, Sp0 and Ks boxes are not in this list.
    ''' </summary>
    Private Sub FaireDisparaitreCaseIsolant(ByVal Tab As String)

        'déclarer les variables
        Dim Onglet As TabPage
        Dim GroupBoxProprieteCoucheAutre As GroupBox

        'déterminer les variables
        Onglet = TabCouche.Controls(Tab)
        GroupBoxProprieteCoucheAutre = Onglet.Controls("GroupBoxProprieteCoucheAutre" + Tab)

        CType(GroupBoxProprieteCoucheAutre.Controls("ComboBoxAutreMateriau" + Tab), ComboBox).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxModuleC" + Tab), TextBox).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxResistanceC" + Tab), TextBox).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKu" + Tab), TextBox).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKf" + Tab), TextBox).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelAutreCoucheSelection" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelModuleC" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelResistanceC" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelKu" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelKf" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelMethodeProtection" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode2" + Tab), RadioButton).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode1" + Tab), RadioButton).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelEpaisseurIsolant" + Tab), Label).Visible = False
        CType(GroupBoxProprieteCoucheAutre.Controls("NumericUpDownEpaisseurIsolant" + Tab), NumericUpDown).Visible = False

        ' The information labels sit inside GroupBoxInformation, itself named with the Tab suffix,
        ' so they are looked up in that nested box rather than in the outer group.
        With CType(GroupBoxProprieteCoucheAutre.Controls("GroupBoxInformation" + Tab), GroupBox)
            CType(.Controls("LabelInformationLigne1" + Tab), Label).Visible = False
            CType(.Controls("LabelInformationLigne2" + Tab), Label).Visible = False
        End With


    End Sub

    ''' <summary>
    ''' Reverse of FaireDisparaitreCaseIsolant over the same set of controls; a control added to one
    ''' list must be added to the other so that hiding and showing stay symmetric.
    ''' </summary>
    Private Sub FaireApparaitreCaseIsolant(ByVal Tab As String)

        'déclarer les variables
        Dim Onglet As TabPage
        Dim GroupBoxProprieteCoucheAutre As GroupBox

        'déterminer les variables
        Onglet = TabCouche.Controls(Tab)
        GroupBoxProprieteCoucheAutre = Onglet.Controls("GroupBoxProprieteCoucheAutre" + Tab)

        CType(GroupBoxProprieteCoucheAutre.Controls("ComboBoxAutreMateriau" + Tab), ComboBox).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxModuleC" + Tab), TextBox).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxResistanceC" + Tab), TextBox).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKu" + Tab), TextBox).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("TextBoxKf" + Tab), TextBox).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelAutreCoucheSelection" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelModuleC" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelResistanceC" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelKu" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelKf" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelMethodeProtection" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode2" + Tab), RadioButton).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode1" + Tab), RadioButton).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("LabelEpaisseurIsolant" + Tab), Label).Visible = True
        CType(GroupBoxProprieteCoucheAutre.Controls("NumericUpDownEpaisseurIsolant" + Tab), NumericUpDown).Visible = True

        With CType(GroupBoxProprieteCoucheAutre.Controls("GroupBoxInformation" + Tab), GroupBox)
            CType(.Controls("LabelInformationLigne1" + Tab), Label).Visible = True
            CType(.Controls("LabelInformationLigne2" + Tab), Label).Visible = True
        End With


    End Sub

End Class
