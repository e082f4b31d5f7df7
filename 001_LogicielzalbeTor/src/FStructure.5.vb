Imports CalculLineaireClassLib
Imports System.Windows.Forms.DataVisualization.Charting

Imports System.Math

Imports GMap.NET
Imports GMap.NET.WindowsForms


Partial Class FStructure
    Inherits System.Windows.Forms.Form

#Region " Tableau variable "

    '-------------déclaration des variables maximales d'épaisseur et minimales des couches dans l'interface couche 

#End Region

#Region " Sous procedure de Test couche "

#Region " Sous procedure de test de couche 1 "

    '------------------ Sous-procédure pour modifier les parametres matériaux granulaire pour l'onglet selectionnée
    Private Sub MettreAJourParametreMateriauGranulaire(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)
        '-------------on determine quel type de module utiliser pour le commposant granulaire
        Dim NumeroCouche As Integer = CInt(Mid(Tab, 4))
        ' Reassigned below: first it points to the mechanical-properties group box so the level
        ' choice can be read, then, in the level 3 and fallback branches, to the properties group
        ' box that holds the material combo.
        Dim Groupbox As System.Windows.Forms.GroupBox
        Dim Granulaire As String
        ' Stays True unless the thickness lookup throws; the final check runs only while it is
        ' True, so after the level 1 and level 2 branches the check always runs.
        Dim LimitesLues As Boolean = True




        ' Lookups go by control Name, and ControlCollection returns Nothing for a missing key. A
        ' page that lacks a control named with this exact tab suffix makes the next member access
        ' throw NullReferenceException.
        Groupbox = CType(CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox)

        ' The options are tested in order and the first ticked one wins. Level 1 is a RadioButton
        ' while levels 2 and 3 are CheckBoxes, so if several are ticked the lowest level is used.
        If CType(Groupbox.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), System.Windows.Forms.RadioButton).Checked Then
            ' The level 1 and level 2 routines are left to set their own values; the thickness
            ' limits are not reread here, yet the final check still runs for these branches.
            DeterminerParametreMateriauGranulaireNiveau1(Tab, Base_donnee)
        ElseIf CType(Groupbox.Controls("CheckBoxNiveau2Granulaire" & Tab), System.Windows.Forms.CheckBox).Checked Then
            DeterminerParametreMateriauGranulaireNiveau2(Tab, Base_donnee)
        ElseIf CType(Groupbox.Controls("CheckBoxNiveau3Granulaire" & Tab), System.Windows.Forms.CheckBox).Checked Then
            ' Loading the table, narrowing it with FillByEpaisseur and then reloading it leaves
            ' Base_donnee.MateriauxGranulaire holding the full list once this branch ends. That
            ' holds even when the narrowing query throws, because the last Fill sits after End
            ' Try.
            Me.MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
            Groupbox = CType(CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox)
            ' The material is taken from the combo's displayed Text, not its selected item, so
            ' typed or empty text goes to the query unchanged.
            Granulaire = CType(Groupbox.Controls("ComboBoxGranulaire" & Tab), System.Windows.Forms.ComboBox).Text
            Try

                ' Only the first returned row is read below, so if the query returns several rows
                ' for this material, the first one supplies the limits.
                Me.MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, Granulaire)
                ' NumeroCouche comes from Mid(Tab, 4): for a tab named "Tab2" the text from the
                ' fourth character on is "2", giving index 2 into both limit arrays. If the query
                ' returns no row, ElementAt(0) throws before either array is written, and this
                ' layer keeps its earlier limits.
                Me.EpaisseurCoucheMax(NumeroCouche) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
                Me.EpaisseurCoucheMini(NumeroCouche) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin

            Catch ex As Exception
                ' Any exception in the block lands here and suppresses the final thickness check.
                ' That includes a failed query, an out-of-range layer index, or a DBNull column
                ' read through the typed row.
                LimitesLues = False
            End Try
            ' Restores the adapter's default load so that later readers of this shared table see
            ' every material again.
            Me.MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
        Else
            ' Same lookup as the level 3 branch; it covers the case where no level option is
            ' ticked at all.
            Me.MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
            Groupbox = CType(CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox)
            Granulaire = CType(Groupbox.Controls("ComboBoxGranulaire" & Tab), System.Windows.Forms.ComboBox).Text
            Try

                Me.MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, Granulaire)
                Me.EpaisseurCoucheMax(NumeroCouche) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
                Me.EpaisseurCoucheMini(NumeroCouche) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin

            Catch ex As Exception
                LimitesLues = False
            End Try
            Me.MateriauxGranulaireTableAdapter.Fill(Base_donnee.MateriauxGranulaire)
        End If

        ' This runs after every branch, unless the granular limits could not be read.
        If LimitesLues Then VerifierEpaisseurLimiteCouche(Tab)

    End Sub

#End Region

#End Region

#Region " Sous Procedure premiere condition test couche sol "

    '---------------- sous-procedure pour faire disparaitre les cases contenant les modules lcpc en niveau 2
    Private Sub FaireApparaitreBoutonNiveau1Sol(ByVal Tab As String)

        ' Leaves only the level 1 choices (laboratory and field) on show. The level 2 radios are
        ' hidden and unchecked, and the level 2 and 3 boxes are cleared, so no level 2 method
        ' stays selected while hidden. CheckBoxNiveau1Sol itself is left as it was.
        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)


            ' These radios are made visible but not checked, so the user still has to pick
            ' laboratory or field.
            CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), System.Windows.Forms.RadioButton).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), System.Windows.Forms.RadioButton).Visible = True

            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), System.Windows.Forms.RadioButton)
                ' Hiding and unchecking go together, because a hidden radio that stayed checked
                ' would still read as selected to any code that tests .Checked.
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With

            ' Unchecking a box that was checked raises its CheckedChanged event, so any handler
            ' wired to that box runs during this call.
            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            ' The level 3 module entry is hidden, but its value is kept for when it is shown
            ' again.
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), System.Windows.Forms.NumericUpDown).Visible = False
        End With
    End Sub


#End Region

#Region " sous procedure deuxieme condition test couche sol "

    '---------------- sous-procedure pour faire disparaitre les cases contenant les modules lcpc en niveau 2
    Private Sub FaireApparaitreBoutonNiveau2Sol(ByVal Tab As String)

        ' Mirror of the level 1 routine: the laboratory and field radios are hidden and unchecked,
        ' and the three level 2 method radios are shown with their check state untouched. The
        ' level 1 and 3 boxes are cleared.
        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)

            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With

            CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), System.Windows.Forms.RadioButton).Visible = True

            CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), System.Windows.Forms.RadioButton).Visible = True

            CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), System.Windows.Forms.RadioButton).Visible = True

            ' Clearing levels 1 and 3 here keeps the three level boxes mutually exclusive once
            ' this call returns.
            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau3Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), System.Windows.Forms.NumericUpDown).Visible = False


        End With
    End Sub


#End Region

#Region " sous procedure troisième condition test couche "

    '---------------- sous-procedure pour faire disparaitre les cases contenant les modules lcpc en niveau 2
    Private Sub FaireApparaitreBoutonNiveau3Sol(ByVal Tab As String)

        ' Hides and unchecks every level 1 and level 2 radio, so level 3 offers no method choice
        ' at all. Its only entry is the module spinner revealed at the end.
        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)

            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1LabSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With

            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2GeorgeSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2SotoSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With
            With CType(GroupBoxProprieteMecaniqueSol.Controls("RadioButtonNiveau2CBRSol" & Tab), System.Windows.Forms.RadioButton)
                .Visible = False
                .Checked = False
            End With


            ' Clears the other two levels' boxes, keeping the same exclusivity rule as the level 1
            ' and level 2 routines.
            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau1Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("CheckBoxNiveau2Sol" & Tab), System.Windows.Forms.CheckBox).Checked = False

            ' The NumericUpDown clamps input to its own Minimum and Maximum, so the module entered
            ' here is bounded by the control's settings, not by this code.
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & Tab), System.Windows.Forms.NumericUpDown).Visible = True


        End With
    End Sub


#End Region

#Region " sous procedure première condition Niveau 1 test couche sol "

    '------------- Sous procedure  pour faire apparaître et masques les cases necessaires à l'obtention des paramètres selon labo et Terrain 
    Private Sub FaireApparaitreCaseNiveau1LabSol(ByVal Tab As String)
        ' Shows the three coefficient boxes K1 to K3 with their labels and the laboratory material
        ' combo. Their text is cleared neither here nor in FaireDisparaitreCaseNiveau1LabSol, so
        ' earlier entries reappear when the controls are shown again.
        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)

            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)

            ' Each coefficient has two labels (K1 and K11, K2 and K22, K3 and K33), and both are
            ' toggled together with its text box.
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK1Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK11Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK2Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK22Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK3Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK33Lab" & Tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolLab" & Tab), System.Windows.Forms.Label).Visible = True


            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), System.Windows.Forms.TextBox).Visible = True
            ' DeterminerParametreMateriauSolNiveau1 fills this combo when the laboratory radio is
            ' checked.
            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), System.Windows.Forms.ComboBox).Visible = True

        End With

    End Sub

    '------------- Sous procedure  pour faire apparaître et masques les cases necessaires à l'obtention des paramètres selon labo et Terrain 
    Private Sub FaireApparaitreCaseNiveau1TerrainSol(ByVal Tab As String)

        ' Field counterpart of the laboratory routine: one entry box and the field-data combo,
        ' each with its label.
        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)

            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrain" & Tab), System.Windows.Forms.Label).Visible = True


            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), System.Windows.Forms.TextBox).Visible = True

            ' DeterminerParametreMateriauSolNiveau1 binds this combo when the field radio is
            ' checked.
            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), System.Windows.Forms.ComboBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrainDonnee" & Tab), System.Windows.Forms.Label).Visible = True


        End With

    End Sub


#End Region

#Region " sous procedure deuxieme condition Niveau 1 test couche sol "

    ''' <summary>
    ''' Exact inverse of FaireApparaitreCaseNiveau1LabSol: the same eleven controls (seven labels,
    ''' three text boxes, one combo) are hidden, and their entries are kept.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1LabSol(ByVal Tab As String)

        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)


            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK1Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK11Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK2Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK22Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK3Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolK33Lab" & Tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolLab" & Tab), System.Windows.Forms.Label).Visible = False


            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK1Lab" & Tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK2Lab" & Tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolK3Lab" & Tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolLab" & Tab), System.Windows.Forms.ComboBox).Visible = False

        End With
    End Sub


    ''' <summary>
    ''' Inverse of FaireApparaitreCaseNiveau1TerrainSol over the same four controls; the entered
    ''' text is kept.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1TerrainSol(ByVal Tab As String)

        With CType(Me.TabCouche.Controls(Tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)


            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrain" & Tab), System.Windows.Forms.Label).Visible = False


            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau1SolTerrain" & Tab), System.Windows.Forms.TextBox).Visible = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), System.Windows.Forms.ComboBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau1SolTerrainDonnee" & Tab), System.Windows.Forms.Label).Visible = False

        End With
    End Sub


#End Region

#Region " Sous Procedure deuxieme condition niveau 2 test sol "

    ''' <summary>
    ''' Shows the George inputs (fines, Wopt, W, Rhodmax, Rhod, IL) and the George combo. The Cu
    ''' pair is left as it was; FaireApparaitreCaseNiveau2GeorgeSolCu is the routine that shows it.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2GeorgeSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWoptGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodmaxGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolILGeorge" & tab), System.Windows.Forms.Label).Visible = True

            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & tab), System.Windows.Forms.TextBox).Visible = True

            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau2SolGeorge" & tab), System.Windows.Forms.ComboBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolGeorge" & tab), System.Windows.Forms.Label).Visible = True

        End With

    End Sub


    ''' <summary>
    ''' Shows only the fines, saturation and module inputs. The b label, the b button and the
    ''' parameter B controls that FaireDisparaitreCaseNiveau2SotoSol hides are not shown here.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2SotoSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineSoto" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolSatSoto" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolModuleSoto" & tab), System.Windows.Forms.Label).Visible = True

            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineSoto" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolSatSoto" & tab), System.Windows.Forms.TextBox).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolModuleSoto" & tab), System.Windows.Forms.TextBox).Visible = True

        End With

    End Sub

    ''' <summary>
    ''' The CBR method needs only a single entry box and its label.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2CBRSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCBR" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCBR" & tab), System.Windows.Forms.TextBox).Visible = True

        End With

    End Sub


    ''' <summary>
    ''' Hides everything the George show routine reveals plus the Cu pair, so one call clears the
    ''' whole method from view. Unlike FaireDisparaitreCaseNiveau2GeorgeSolCu, it keeps the Cu text.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2GeorgeSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWoptGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolWGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodmaxGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolRhodGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolILGeorge" & tab), System.Windows.Forms.Label).Visible = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWoptGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolWGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodmaxGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolRhodGeorge" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolILGeorge" & tab), System.Windows.Forms.TextBox).Visible = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("ComboBoxNiveau2SolGeorge" & tab), System.Windows.Forms.ComboBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolGeorge" & tab), System.Windows.Forms.Label).Visible = False

        End With

    End Sub


    ''' <summary>
    ''' Hides the Soto inputs together with the b label, the b button and the parameter B controls.
    ''' Only the parameter B text is emptied; the fines, saturation and module entries keep their
    ''' values.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2SotoSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolFineSoto" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolSatSoto" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolModuleSoto" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolbSoto" & tab), System.Windows.Forms.Label).Visible = False

            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolFineSoto" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolSatSoto" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolModuleSoto" & tab), System.Windows.Forms.TextBox).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("ButtonNiveau2SolbSoto" & tab), System.Windows.Forms.Button).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolParametreBSoto" & tab), System.Windows.Forms.Label).Visible = False
            ' Emptied so that the next time this box is shown it starts with no B value.
            With CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoNiveau2SolParametreBSoto" & tab), System.Windows.Forms.TextBox)
                .Visible = False
                .Text = ""
            End With

        End With

    End Sub

    ''' <summary>
    ''' Inverse of FaireApparaitreCaseNiveau2CBRSol; the CBR value is kept.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2CBRSol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCBR" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCBR" & tab), System.Windows.Forms.TextBox).Visible = False

        End With

    End Sub


    ''' <summary>
    ''' The Cu pair is toggled separately from the other George inputs, so it can be offered or
    ''' withheld on its own.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2GeorgeSolCu(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & tab), System.Windows.Forms.Label).Visible = True
            CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & tab), System.Windows.Forms.TextBox).Visible = True

        End With


    End Sub

    ''' <summary>
    ''' Hides the Cu pair and empties its text, so a value typed earlier does not linger once Cu is
    ''' withdrawn. FaireDisparaitreCaseNiveau2GeorgeSol hides the same pair without clearing it.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2GeorgeSolCu(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau2SolCuGeorge" & tab), System.Windows.Forms.Label).Visible = False
            With CType(GroupBoxProprieteMecaniqueSol.Controls("TextBoxNiveau2SolCuGeorge" & tab), System.Windows.Forms.TextBox)
                .Visible = False
                .Text = ""
            End With

        End With

    End Sub

#End Region

#Region " Sous procedure Niveau 3 de moduli de la couche sol "

    ''' <summary>
    ''' Hides the level 3 module label and spinner without touching any level box, and the spinner
    ''' keeps its value.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau3Sol(ByVal tab As String)

        With CType(Me.TabCouche.Controls(tab), System.Windows.Forms.TabPage)
            Dim GroupBoxProprieteMecaniqueSol As GroupBox = CType(.Controls("GroupBoxProprieteMecaniqueSol" & tab), System.Windows.Forms.GroupBox)

            CType(GroupBoxProprieteMecaniqueSol.Controls("LabelNiveau3SolModule" & tab), System.Windows.Forms.Label).Visible = False
            CType(GroupBoxProprieteMecaniqueSol.Controls("NumericUpDownNiveau3SolModule" & tab), System.Windows.Forms.NumericUpDown).Visible = False

        End With
    End Sub


#End Region

#Region " Sous procedure pour faire apparaitre les paramètres possibles"


    ''' <summary>
    ''' Rebuilds the soil class list of this tab's ComboBoxSol from the rows that FillByClasseSol
    ''' loads into the shared MateriauxSol table. The class names are copied into Items as strings,
    ''' so the list does not change when the table is refilled later, unlike a DataSource binding.
    ''' </summary>
    Private Sub DeterminerParametreSol(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)
        '-------------declaration variable
        Dim Sol As System.Windows.Forms.ComboBox
        ' The row count is taken once, after the fill. With 3 rows the loop runs for I = 0, 1, 2;
        ' with 0 rows it runs from 0 To -1, never executes, and the combo is left empty.
        Dim valuedim As Integer
        Dim donnee As String
        Dim I As Integer
        Dim GroupBoxProprieteSol As System.Windows.Forms.GroupBox
        Dim TabPage As System.Windows.Forms.TabPage

        '--------------initialisation des variables
        TabPage = TabCouche.Controls(Tab)
        ' This key is spelled with accents ("Propriété"), so it differs from the unaccented key of
        ' the mechanical-properties group box; each must match its control's Name exactly.
        GroupBoxProprieteSol = CType(TabPage.Controls("GroupBoxPropriétéSol" & Tab), System.Windows.Forms.GroupBox)


        Sol = CType(GroupBoxProprieteSol.Controls("ComboBoxSol" & Tab), System.Windows.Forms.ComboBox)

        '-------------remplissage de la Combobox pour choix paramètre
        Me.MateriauxSolTableAdapter.FillByClasseSol(Base_donnee.MateriauxSol)
        ' Items.Clear and AddRange need a combo without a DataSource, since WinForms throws
        ' otherwise. Clearing DataBindings removes property bindings only and does not reset
        ' DataSource.
        Sol.DataBindings.Clear()
        valuedim = Base_donnee.MateriauxSol.Count

        Sol.Items.Clear()

        For I = 0 To valuedim - 1 Step +1
            ' Each row adds its ClasseMateriau as it comes, so the list follows the query's order
            ' and a value that appears in two rows is listed twice.
            donnee = Base_donnee.MateriauxSol.ElementAt(I).ClasseMateriau
            Sol.Items.AddRange(New Object() {donnee})
        Next I

    End Sub

#End Region

#Region " Sous-procédure Paramètre Matériau sol Niveau 1 "
    ' ----------------Materiau de sol pour l'onglet selectionnée
    Private Sub DeterminerParametreMateriauSolNiveau1(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)
        '-------------initialisation variable
        Dim tabpage As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteSol As System.Windows.Forms.GroupBox
        Dim ComboBoxSol As System.Windows.Forms.ComboBox
        Dim Sol As String

        tabpage = TabCouche.Controls(Tab)
        GroupBoxProprieteSol = CType(tabpage.Controls("GroupBoxPropriétéSol" & Tab), System.Windows.Forms.GroupBox)

        ' This is the soil class picked in the combo that DeterminerParametreSol fills. Its Text,
        ' which may be empty, is passed as the parameter of whichever level 1 query runs below.
        Sol = CType(GroupBoxProprieteSol.Controls("ComboBoxSol" & Tab), System.Windows.Forms.ComboBox).Text


        ' The same variable is reused for the mechanical-properties group box, which holds the two
        ' level 1 radios and both target combos.
        GroupBoxProprieteSol = CType(tabpage.Controls("GroupBoxProprieteMecaniqueSol" & Tab), System.Windows.Forms.GroupBox)

        ' Laboratory is tested first. If neither radio is checked, nothing is loaded and both
        ' combos keep their previous contents.
        If CType(GroupBoxProprieteSol.Controls("RadioButtonNiveau1LabSol" & Tab), System.Windows.Forms.RadioButton).Checked Then
            ComboBoxSol = CType(GroupBoxProprieteSol.Controls("ComboBoxNiveau1SolLab" & Tab), System.Windows.Forms.ComboBox)

            ' This refill replaces the rows of the shared MateriauxSol table, so every combo bound
            ' to that table shows the new rows, including one bound here on an earlier call.
            Me.MateriauxSolTableAdapter.FillBySolLaboNiveau1(Base_donnee.MateriauxSol, Sol)
            ComboBoxSol.DataBindings.Clear()
            ' Assigning DataSource makes WinForms select the first row, which is why SelectedIndex
            ' is reset to -1 below so that no material is preselected.
            ComboBoxSol.DataSource = Base_donnee.MateriauxSol
            ' The items are the table's row views, and NomMateriau is only the column that is
            ' displayed.
            ComboBoxSol.DisplayMember = "NomMateriau"
            ComboBoxSol.SelectedIndex = -1
        ElseIf CType(GroupBoxProprieteSol.Controls("RadioButtonNiveau1TerrainSol" & Tab), System.Windows.Forms.RadioButton).Checked Then
            ComboBoxSol = CType(GroupBoxProprieteSol.Controls("ComboBoxNiveau1SolTerrainDonnee" & Tab), System.Windows.Forms.ComboBox)

            ' Same pattern with the field-data query. Once both combos are bound to this one
            ' table, whichever query ran last decides what both lists show.
            Me.MateriauxSolTableAdapter.FillBySolTerrainNiveau1(Base_donnee.MateriauxSol, Sol)
            ComboBoxSol.DataBindings.Clear()
            ComboBoxSol.DataSource = Base_donnee.MateriauxSol
            ComboBoxSol.DisplayMember = "NomMateriau"
            ComboBoxSol.SelectedIndex = -1
        End If


    End Sub

#End Region

End Class
