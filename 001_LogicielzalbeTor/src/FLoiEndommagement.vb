' A Windows Forms dialog where the user picks a fatigue law and a rutting law from the damage-law
' database, sees their coefficients and the inputs for an IRI calculation, and on validation
' copies the chosen names and coefficients into CalculSetup.StructureLoiEndommagement. The two law
' combos and the coefficient boxes share one bound table position, so the combo handlers only
' rebind and recompute, while CalculerCoefficient derives KF1 from the asphalt and void contents
' for some laws. The flag ModuleZalreno.Unpaved, the language options on FHome and the structures
' in CalculSetup are read throughout and decide which tabs, checks and outputs apply. Validating
' hides the form and turns the home light green; closing it turns the light yellow and marks the
' module as not valid. Option Compare Text makes every string = and <> in the file
' case-insensitive, so law names and road classes match whatever their case.
Option Compare Text
Option Explicit On
Public Class FLoiEndommagement

    ''' <summary>
    ''' Clears the inputs, loads the laws, sets the IRI presets, then refreshes the IRI fields and
    ''' the captions; the presets must be set before refresh_IRI runs.
    ''' </summary>
    Private Sub FLoiEndommagement_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Initialisation des éléments de la fenetre 
        TextBoxFatigueC.Text = ""
        ' Empty coefficient boxes give a neutral start before actualizarBD rebinds them to the
        ' first law of each category.
        TextBoxFatigueKF1.Text = ""
        TextBoxFatigueKF2.Text = ""
        TextBoxFatigueKF3.Text = ""
        TextBoxOrniereCR.Text = ""
        TextBoxOrniereKR1.Text = ""
        TextBoxOrniereKR2.Text = ""

        LabelDonneCalcul.Visible = False
        LabelVolumeAsphalt.Visible = False
        LabelVolumeVide.Visible = False
        TextBoxVolumeAsphalt.Visible = False
        TextBoxVolumeVide.Visible = False
        TextBoxVolumeAsphalt.Text = ""
        TextBoxVolumeVide.Text = ""

        ' Fills both DataSets and selects the first law of each category, which raises both combo
        ' handlers and binds the coefficient boxes.
        Call actualizarBD()

        'Remplissage de la fenetre avec les données présentes
        ComboBox1.SelectedIndex = 0
        ' Together with ComboBox1 above, this raises the preset handlers that write IRI0 and CVg.
        ' refresh_IRI reads CVg with CDbl, which throws on an empty string, so these two lines
        ' must stay ahead of it.
        ComboBox2.SelectedIndex = 0

        ' Keeps the two volume boxes unbound, so they hold only text written by the fatigue
        ' handler or typed by the user.
        TextBoxVolumeAsphalt.DataBindings.Clear()
        TextBoxVolumeVide.DataBindings.Clear()

        'Place la fenetre au centre de l'écran
        Me.CenterToScreen()
        ' Setting TopMost and then clearing it brings the window in front of the others without
        ' keeping it above them afterwards.
        Me.TopMost = True
        Me.TopMost = False

        ' Goes through every page and ends on page 0; each change runs
        ' TabControl1_SelectedIndexChanged, which in paved mode enables the Fatigue and IRI pages
        ' and in unpaved mode sends the selection back to page 0 and disables them.
        TabControl1.SelectedIndex = 2
        TabControl1.SelectedIndex = 1
        TabControl1.SelectedIndex = 0

        ' Runs after the presets are written and before the captions are set; language also
        ' disables the language options on FHome.
        refresh_IRI()
        language()


    End Sub

    ''' <summary>
    ''' Refills both law DataSets from the database and rebinds the two combos. The rutting category
    ''' depends on ModuleZalreno.Unpaved.
    ''' </summary>
    Sub actualizarBD()

        'chargement de la base de donnée dans les comboboxs des loi
        LoiEndommagementTableAdapter.FillByCategorie(Donnee_logicielDataSetFatigue.LoiEndommagement, "Fatigue")
        ' The fatigue table is filled in both modes; only the rutting category changes, and
        ' BD_Unpaved records which one the rutting DataSet now holds.
        If ModuleZalreno.Unpaved = True Then
            LoiEndommagementTableAdapter.FillByCategorie(Donnee_logicielDataSetOrniere.LoiEndommagement, "Unpaved")
            LabelUnpaved.Visible = True
            ModuleZalreno.BD_Unpaved = True
        Else
            LoiEndommagementTableAdapter.FillByCategorie(Donnee_logicielDataSetOrniere.LoiEndommagement, "Ornierage")
            LabelUnpaved.Visible = False
            ModuleZalreno.BD_Unpaved = False
        End If

        ' Drops any binding on the combo itself before its data source is replaced by the freshly
        ' filled table.
        ComboBoxFatigue.DataBindings.Clear()
        ' The combo and every coefficient text box bind to the same LoiEndommagement table,
        ' so they share one position: picking a law moves that position
        ' and the boxes show that row's C, KF1, KF2 and KF3.
        ComboBoxFatigue.DataSource = Donnee_logicielDataSetFatigue.LoiEndommagement
        ComboBoxFatigue.DisplayMember = "NomLoi"
        ComboBoxFatigue.SelectedIndex = -1
        ' Going through -1 makes SelectedIndexChanged fire even when the index was already 0, so
        ' the bindings are rebuilt after every refill. Index 0 is set only when the category has
        ' a law, because a combo with no items rejects it with an exception; an empty category
        ' leaves the combo at -1, which BoutonValider refuses.
        If ComboBoxFatigue.Items.Count > 0 Then ComboBoxFatigue.SelectedIndex = 0

        ComboBoxOrniere.DataBindings.Clear()
        ComboBoxOrniere.DataSource = Donnee_logicielDataSetOrniere.LoiEndommagement
        ComboBoxOrniere.DisplayMember = "NomLoi"
        ComboBoxOrniere.SelectedIndex = -1
        ' Same -1 then 0 step for the rutting combo, which also stays at -1 when the category
        ' loaded above has no row.
        If ComboBoxOrniere.Items.Count > 0 Then ComboBoxOrniere.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Runs on each change of fatigue law, including the -1 step in actualizarBD. It rebinds C,
    ''' KF1, KF2 and KF3 to the current row, shows the volume inputs only for laws whose KF1 depends
    ''' on them, copies those volumes from the pavement structure, and lets CalculerCoefficient
    ''' replace the bound KF1 where a formula exists.
    ''' </summary>
    Private Sub ComboBoxFatigue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxFatigue.SelectedIndexChanged

        'Récupération et affichage des données entrés dans la base de donnée
        'Remise à zéro des données avant affichage 
        TextBoxFatigueC.Text = ""
        ' Emptying the volume boxes raises their TextChanged handlers; with an empty value
        ' VerifierSiNumerique hides LabelWarning, so any note left by the previous law disappears.
        TextBoxFatigueKF1.Text = ""
        TextBoxFatigueKF2.Text = ""
        TextBoxFatigueKF3.Text = ""
        TextBoxVolumeAsphalt.Text = ""
        TextBoxVolumeVide.Text = ""

        ' The Case labels are compared with the displayed law name, so a law renamed in the
        ' database falls through to the generic branch after End Select.
        Select Case ComboBoxFatigue.Text
            Case "Asphalt Institute"
                TextBoxFatigueC.DataBindings.Clear()
                ' Passing True turns on formatting, so numeric columns are shown as text and an
                ' empty database value shows as an empty box.
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = True
                LabelVolumeAsphalt.Visible = True
                LabelVolumeVide.Visible = True
                TextBoxVolumeAsphalt.Visible = True
                TextBoxVolumeVide.Visible = True

                ' Scans the layers from index 1 and, for each asphalt layer named in French or
                ' English, takes the volume values from columns 7 and 8 (level 1 or 2, sublevel
                ' 1), 9 and 10 (level 1 or 2, other sublevel) or 1 and 2 (other levels). Each
                ' match overwrites the previous one, so with asphalt at layers 1 and 2 the values
                ' come from layer 2.
                For i = 1 To CalculSetup.StructureChaussee.MateriauCouche.Length - 1
                    If CalculSetup.StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                        If CalculSetup.StructureChaussee.NiveauCouche(i) = 1 Or CalculSetup.StructureChaussee.NiveauCouche(i) = 2 Then
                            If CalculSetup.StructureChaussee.SousNiveauCouche(i) = 1 Then
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 7)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 8)
                            Else
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 9)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 10)
                            End If
                        Else
                            TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 1)
                            TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 2)
                        End If
                    End If
                Next

                ' Writing the volume boxes already ran CalculerCoefficient through TextChanged;
                ' this call repeats it. If no layer is asphalt the boxes stay empty, nothing is
                ' computed and KF1 keeps the database value.
                Call CalculerCoefficient()

            Case "ILLI-Pave"
                TextBoxFatigueC.DataBindings.Clear()
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = False
                LabelVolumeAsphalt.Visible = False
                LabelVolumeVide.Visible = False
                TextBoxVolumeAsphalt.Visible = False
                TextBoxVolumeVide.Visible = False

                ' CalculerCoefficient has formulas only for Asphalt Institute and AASHTO MEPDG
                ' 2002, so for this law KF1 stays bound to the database value.
                Call CalculerCoefficient()

            Case "AASHTO MEPDG 2002"
                TextBoxFatigueC.DataBindings.Clear()
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = True
                LabelVolumeAsphalt.Visible = True
                LabelVolumeVide.Visible = True
                TextBoxVolumeAsphalt.Visible = True
                TextBoxVolumeVide.Visible = True

                ' Sums the thickness of each asphalt layer met in the scan below.
                Dim Hasphalt2 As Double = 0
                ' Same layer scan as the Asphalt Institute case, but bounded by Ncapas; the last
                ' asphalt layer found supplies the volume values.
                For i = 1 To Ncapas
                    If CalculSetup.StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                        If CalculSetup.StructureChaussee.NiveauCouche(i) = 1 Or CalculSetup.StructureChaussee.NiveauCouche(i) = 2 Then
                            If CalculSetup.StructureChaussee.SousNiveauCouche(i) = 1 Then
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 7)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 8)

                            Else
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 9)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 10)

                            End If
                        Else
                            TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 1)
                            TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 2)

                        End If
                        Hasphalt2 = Hasphalt2 + CalculSetup.StructureChaussee.EpaisseurCouche(i)
                    End If
                Next
                ' For this law CalculerCoefficient multiplies the volume-based KF1 by a factor
                ' that depends on IRI_Hbb.
                Call CalculerCoefficient()

            Case "NCAT 2005"
                TextBoxFatigueC.DataBindings.Clear()
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = False
                LabelVolumeAsphalt.Visible = False
                LabelVolumeVide.Visible = False
                TextBoxVolumeAsphalt.Visible = False
                TextBoxVolumeVide.Visible = False

                Call CalculerCoefficient()

            ' Shows the volume inputs and fills them like the two cases above, but no KF1 value is
            ' computed here.
            Case "Norwegian fatigue criteria"
                TextBoxFatigueC.DataBindings.Clear()
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = True
                LabelVolumeAsphalt.Visible = True
                LabelVolumeVide.Visible = True
                TextBoxVolumeAsphalt.Visible = True
                TextBoxVolumeVide.Visible = True

                For i = 1 To Ncapas
                    If CalculSetup.StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                        If CalculSetup.StructureChaussee.NiveauCouche(i) = 1 Or CalculSetup.StructureChaussee.NiveauCouche(i) = 2 Then
                            If CalculSetup.StructureChaussee.SousNiveauCouche(i) = 1 Then
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 7)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 8)

                            Else
                                TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 9)
                                TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 10)

                            End If
                        Else
                            TextBoxVolumeAsphalt.Text = CalculSetup.StructureChaussee.Parametre(i, 1)
                            TextBoxVolumeVide.Text = CalculSetup.StructureChaussee.Parametre(i, 2)

                        End If
                    End If
                Next
                ' Written after the layer loop, because each write to a volume box runs
                ' VerifierSiNumerique, which hides LabelWarning whenever the value is numeric or
                ' empty.
                With LabelWarning
                    If FHome.ChangeToFrancais.Checked = True Then
                        .Text = " Le parametre KF1 est dépendant des modules des couches granulaires et sera calculé ultèrieurement"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        .Text = " The parameter KF1 is dependent on the modules of the granular layers and will be calculated later"
                    End If
                    .Visible = True
                    .ForeColor = Color.Black
                End With
                ' Unbinding KF1 and writing the literal "KF1" marks the value as not yet known;
                ' BoutonValider stores 0 for it instead of converting the text.
                TextBoxFatigueKF1.ForeColor = Color.Black
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.Text = "KF1"

            ' Same KF1 marker as the Norwegian law, with the volume inputs hidden because this law
            ' does not read them.
            Case "Sweden PMS Objekt"
                TextBoxFatigueC.DataBindings.Clear()
                TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
                TextBoxFatigueKF2.DataBindings.Clear()
                TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
                TextBoxFatigueKF3.DataBindings.Clear()
                TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

                LabelDonneCalcul.Visible = False
                LabelVolumeAsphalt.Visible = False
                LabelVolumeVide.Visible = False
                TextBoxVolumeAsphalt.Visible = False
                TextBoxVolumeVide.Visible = False

                ' The note is only shown here; typing in a volume box later can hide it again
                ' through VerifierSiNumerique.
                With LabelWarning

                    If FHome.ChangeToFrancais.Checked = True Then
                        .Text = " Le parametre KF1 est dépendant des températures des couches d'enrobé, il dépend donc de la saison"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        .Text = " The parameter KF1 is dependent on the temperatures of the asphalt layers, so it depends on the season"
                    End If
                    .Visible = True
                    .ForeColor = Color.Black
                End With
                TextBoxFatigueKF1.ForeColor = Color.Black
                TextBoxFatigueKF1.DataBindings.Clear()
                TextBoxFatigueKF1.Text = "KF1"

        End Select
        ' Acts as the missing Case Else. An empty combo text also passes this test, so during the
        ' -1 step of actualizarBD the boxes are bound and the volume inputs hidden.
        If ComboBoxFatigue.Text <> "NCAT 2005" And ComboBoxFatigue.Text <> "Sweden PMS Objekt" And ComboBoxFatigue.Text <> "Norwegian fatigue criteria" And ComboBoxFatigue.Text <> "Asphalt Institute" And ComboBoxFatigue.Text <> "AASHTO MEPDG 2002" And ComboBoxFatigue.Text <> "ILLI-Pave" Then
            'Pour toutes les autres lois d'endommagement
            TextBoxFatigueC.DataBindings.Clear()
            TextBoxFatigueC.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "C", True))
            TextBoxFatigueKF2.DataBindings.Clear()
            TextBoxFatigueKF2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF2", True))
            TextBoxFatigueKF3.DataBindings.Clear()
            TextBoxFatigueKF3.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF3", True))
            TextBoxFatigueKF1.DataBindings.Clear()
            TextBoxFatigueKF1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetFatigue.LoiEndommagement, "KF1", True))

            LabelDonneCalcul.Visible = False
            LabelVolumeAsphalt.Visible = False
            LabelVolumeVide.Visible = False
            TextBoxVolumeAsphalt.Visible = False
            TextBoxVolumeVide.Visible = False

            Call CalculerCoefficient()
        End If
    End Sub

    ''' <summary>
    ''' Rebinds the three rutting boxes to the rutting table on each index change; the shared
    ''' position then decides which row they show, and at -1 with an empty table they stay empty.
    ''' </summary>
    Private Sub ComboBoxOrniere_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOrniere.SelectedIndexChanged
        'Récupération des données entrées pour le calcul et affichage à l'utilisateur
        TextBoxOrniereCR.DataBindings.Clear()
        TextBoxOrniereCR.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetOrniere.LoiEndommagement, "CR", True))
        TextBoxOrniereKR1.DataBindings.Clear()
        TextBoxOrniereKR1.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetOrniere.LoiEndommagement, "KR1", True))
        TextBoxOrniereKR2.DataBindings.Clear()
        TextBoxOrniereKR2.DataBindings.Add(New Binding("Text", Donnee_logicielDataSetOrniere.LoiEndommagement, "KR2", True))
    End Sub

    ''' <summary>
    ''' Raised both by typing and by the fatigue handler writing structure values; KF1 is recomputed
    ''' only when both contents parse as numbers.
    ''' </summary>
    Private Sub TextBoxVolumeVide_TextChanged(sender As Object, e As EventArgs) Handles TextBoxVolumeVide.TextChanged
        Call VerifierSiNumerique(TextBoxVolumeVide)
        If IsNumeric(TextBoxVolumeVide.Text) Then
            If IsNumeric(TextBoxVolumeAsphalt.Text) Then
                Call CalculerCoefficient()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the void-content handler: it checks this box and recomputes only when both boxes
    ''' are numeric.
    ''' </summary>
    Private Sub TextBoxVolumeAsphalt_TextChanged(sender As Object, e As EventArgs) Handles TextBoxVolumeAsphalt.TextChanged
        Call VerifierSiNumerique(TextBoxVolumeAsphalt)
        If IsNumeric(TextBoxVolumeAsphalt.Text) Then
            If IsNumeric(TextBoxVolumeVide.Text) Then
                Call CalculerCoefficient()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the single LabelWarning shared by the whole form, so any outcome here replaces or hides
    ''' whatever message the label showed before.
    ''' </summary>
    Private Sub VerifierSiNumerique(ByVal TextboxEntree As TextBox)

        'on récupère le label d'erreur
        Dim labelcache = LabelWarning

        If Not IsNumeric(TextboxEntree.Text) Then
            If TextboxEntree.Text = "" Then
                'si la donnée est vide on masque le warning
                labelcache.Visible = False
                ' An empty box counts as neither an error nor a value: the warning is hidden and
                ' nothing is recomputed by the callers.
                TextboxEntree.ForeColor = Color.Black
            Else
                'si la donnée est pas numérique on l'avertit avec un label et on avertit l'utilisateur
                If FHome.ChangeToFrancais.Checked = True Then
                    labelcache.Text = " Veuillez entrer une valeur numérique aux cases marquées en rouge"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    labelcache.Text = " Please enter a numerical value for the boxes marked in red"
                End If
                labelcache.Visible = True
                labelcache.ForeColor = Color.Red
                TextboxEntree.ForeColor = Color.Red
            End If
        Else
            'si tout va bien on efface le warning
            labelcache.Visible = False
            TextboxEntree.ForeColor = Color.Black

        End If

    End Sub

    ''' <summary>
    ''' Only acts when both volume boxes are numeric and the law is Asphalt Institute or AASHTO
    ''' MEPDG 2002; for any other law, or a non-numeric box, KF1 is left as it is.
    ''' </summary>
    Private Sub CalculerCoefficient()

        Dim loifatigue As String = ComboBoxFatigue.Text

        Dim KF1value As Double

        If IsNumeric(TextBoxVolumeAsphalt.Text) Then
            If IsNumeric(TextBoxVolumeVide.Text) Then
                If loifatigue = "Asphalt Institute" Then
                    TextBoxFatigueKF1.DataBindings.Clear()
                    Dim Asphalt, Vide As Double
                    Asphalt = CDbl(TextBoxVolumeAsphalt.Text)
                    Vide = CDbl(TextBoxVolumeVide.Text)
                    ' Example: asphalt 11 and voids 5 give 11/16 = 0.6875, then 4.84 × (0.6875 −
                    ' 0.69) = −0.0121 and KF1 = 10^−0.0121 ≈ 0.9725. If both are 0 the ratio is
                    ' NaN and the box shows NaN.
                    Dim KF1exp As Double = ((4.84 * ((Asphalt / (Vide + Asphalt)) - 0.69)))
                    KF1value = 10 ^ KF1exp
                    ' Only the displayed value is rounded to three decimals; BoutonValider
                    ' recomputes the unrounded value when it stores it.
                    TextBoxFatigueKF1.Text = Math.Round(KF1value, 3)

                ElseIf loifatigue = "AASHTO MEPDG 2002" Then
                    TextBoxFatigueKF1.DataBindings.Clear()
                    Dim Hbb As Double
                    Hbb = IRI_Hbb

                    ' kGB falls as Hbb grows: Hbb = 0 gives about 2512, Hbb = 100 gives 1 /
                    ' (0.000398 + 0.003602 / 1.0659) ≈ 265, and very large Hbb tends to 1 / 0.004
                    ' = 250.
                    Dim kGB As Double = 1 / (0.000398 + (0.003602 / (1 + (Math.Exp(11.02 - 3.49 * Hbb / 25.4)))))

                    Dim Asphalt, Vide As Double
                    Asphalt = CDbl(TextBoxVolumeAsphalt.Text)
                    Vide = CDbl(TextBoxVolumeVide.Text)
                    Dim KF1exp As Double = ((4.84 * ((Asphalt / (Vide + Asphalt)) - 0.69)))
                    KF1value = 10 ^ KF1exp

                    ' Example: KF1 ≈ 0.9725 from the volumes and kGB ≈ 265 give a displayed value
                    ' of about 257.4.
                    Dim KF1final As Double = KF1value * kGB
                    TextBoxFatigueKF1.Text = Math.Round(KF1final, 3)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bound to FormClosing, so it runs on a user close and on the Close in the options menu, but
    ''' not after BoutonValider, which only hides the form.
    ''' </summary>
    Private Sub FLoiEndommagement_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.FormClosing

        'Permet de changer l'image du feu de signalisation de la fenetre principale
        FHome.PictureBoxFeuxEndommagement.Image = My.Resources.FeuJaune
        ' Marks the module as not validated, so a close after an earlier validation undoes it.
        CalculSetup.StructureLoiEndommagement.Valide = 0

    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        'Appel de la fenetre base de donnée et fermêture de celle-ci
        FBaseDonneeEndommagement.Show()
        ' Closing runs the FormClosing handler, so opening the database editor also resets the
        ' light and Valide.
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Runs every check and only then decides. Each failing check overwrites LabelWarning, so the
    ''' message shown is the last failure while PresenceErreur holds any failure.
    ''' </summary>
    Private Sub BoutonValider_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoutonValider.Click
        ' inialise la vérification de données présentes
        Dim PresenceErreur As Integer = 0

        Dim name_Fatigue As String = ""

        ' ReDim without Preserve resets the arrays to zeros even when validation fails below;
        ' element 0 of each array is never written.
        ReDim CalculSetup.StructureLoiEndommagement.ParametreOrniere(3)
        ReDim CalculSetup.StructureLoiEndommagement.ParametreFatigue(4)
        ReDim CalculSetup.StructureLoiEndommagement.ParametreVolume(2)

        ' In unpaved mode the fatigue tab is out of use, so neither its selection nor its volumes
        ' are checked.
        If ModuleZalreno.Unpaved = False Then

            name_Fatigue = ComboBoxFatigue.Text
            If ComboBoxFatigue.SelectedIndex = -1 And ModuleZalreno.Unpaved = False Then
                'si le modèle de fatigue est absent
                With LabelWarning
                    If FHome.ChangeToFrancais.Checked = True Then
                        .Text = " Veuillez selectionner un modèle de fatigue dans la base de donnée disponible"
                    ElseIf FHome.ChangeToAnglais.Checked = True Then
                        .Text = " Please select a fatigue model from the available database"
                    End If
                    .Visible = True
                    .ForeColor = Color.Red
                End With
                PresenceErreur = 1
            ElseIf name_Fatigue = "Asphalt Institute" Or name_Fatigue = "AASHTO MEPDG 2002" Or name_Fatigue = "Norwegian fatigue criteria" Then

                'formulation des erreur dans le module Loi d'endommagement
                If IsNumeric(TextBoxVolumeAsphalt.Text) = False Then
                    ' An empty box fails IsNumeric too, so it raises this message and then the
                    ' empty-value message below, which is the one left on the label.
                    With LabelWarning
                        If FHome.ChangeToFrancais.Checked = True Then
                            .Text = " Veuillez entrer une valeur numérique pour la teneur en bitume en % "
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            .Text = " Please enter a numerical value for the asphalt content in %."
                        End If
                        .Visible = True
                        .ForeColor = Color.Red
                    End With
                    PresenceErreur = 1
                End If
                ' Only reached for the three laws whose KF1 depends on the volumes; other laws
                ' need no volume input.
                If TextBoxVolumeAsphalt.Text = "" Then
                    'Si il n'y a pas de valeur entrée (les méthodes étant sensés être dépendantes de ces valeurs)
                    With LabelWarning
                        If FHome.ChangeToFrancais.Checked = True Then
                            .Text = " Veuillez entrer une valeur pour la teneur en bitume en %. "
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            .Text = " Please enter a value for the asphalt content in %. "
                        End If
                        .Visible = True
                        .ForeColor = Color.Red
                    End With
                    PresenceErreur = 1
                End If

                ' Same pair of checks for the void content; for an empty box the later empty-value
                ' message wins.
                If IsNumeric(TextBoxVolumeVide.Text) = False Then
                    With LabelWarning
                        If FHome.ChangeToFrancais.Checked = True Then
                            .Text = " Veuillez entrer une valeur numérique pour la teneur en vide en % "
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            .Text = " Please enter a numerical value for the void content in %. "
                        End If
                        .Visible = True
                        .ForeColor = Color.Red
                    End With
                    PresenceErreur = 1
                End If
                ' Last of the volume checks; a missing rutting law below can still overwrite its
                ' message.
                If TextBoxVolumeVide.Text = "" Then

                    With LabelWarning
                        If FHome.ChangeToFrancais.Checked = True Then
                            .Text = " Veuillez entrer une valeur pour la teneur en vide en % "
                        ElseIf FHome.ChangeToAnglais.Checked = True Then
                            .Text = " Please enter a value for the void content in %. "
                        End If
                        .Visible = True
                        .ForeColor = Color.Red
                    End With
                    PresenceErreur = 1
                End If
            End If
        End If

        ' pareil qu'au dessus mais pour la loi d'ornierage
        If ComboBoxOrniere.SelectedIndex = -1 Then
            ' Checked in both modes, because every analysis uses a rutting law.
            With LabelWarning
                If FHome.ChangeToFrancais.Checked = True Then
                    .Text = " Veuillez selectionner un modèle de déformation permanente dans la base de donnée disponible"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    .Text = " Please select a permanent deformation model from the available database."
                End If
                .Visible = True
                .ForeColor = Color.Red
            End With
            PresenceErreur = 1
        End If

        ' An empty coefficient (a law whose value is missing in the database) is refused here,
        ' because the conversions below would throw on it. Rutting is checked in both modes,
        ' fatigue only in paved mode, where its coefficients are read.
        If TextBoxOrniereCR.Text = "" Or TextBoxOrniereKR1.Text = "" Or TextBoxOrniereKR2.Text = "" Or
            ((TextBoxFatigueC.Text = "" Or TextBoxFatigueKF1.Text = "" Or TextBoxFatigueKF2.Text = "" Or TextBoxFatigueKF3.Text = "") And ModuleZalreno.Unpaved = False) Then
            With LabelWarning
                If FHome.ChangeToFrancais.Checked = True Then
                    .Text = " Veuillez vérifier que les paramètres des modèles sont corrects."
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    .Text = " Please check that the model settings are correct."
                End If
                .Visible = True
                .ForeColor = Color.Red
            End With
            PresenceErreur = 1
        End If

        'Chargement des données dans la structure et sortie de la fenetre
        If PresenceErreur = 0 Then

            ' Reached only when every check passed, so each CDbl below reads a non-empty box.
            CalculSetup.StructureLoiEndommagement.LoiOrniere = ComboBoxOrniere.Text

            ' Slots 1 to 3 hold CR, KR1 and KR2 in that order.
            CalculSetup.StructureLoiEndommagement.ParametreOrniere(1) = CDbl(TextBoxOrniereCR.Text)
            CalculSetup.StructureLoiEndommagement.ParametreOrniere(2) = CDbl(TextBoxOrniereKR1.Text)
            CalculSetup.StructureLoiEndommagement.ParametreOrniere(3) = CDbl(TextBoxOrniereKR2.Text)

            ' In unpaved mode only the rutting law is stored and the fatigue slots stay at zero
            ' from the ReDim.
            If ModuleZalreno.Unpaved = False Then

                CalculSetup.StructureLoiEndommagement.LoiFatigue = ComboBoxFatigue.Text

                CalculSetup.StructureLoiEndommagement.ParametreFatigue(1) = CDbl(TextBoxFatigueC.Text)
                CalculSetup.StructureLoiEndommagement.ParametreFatigue(3) = CDbl(TextBoxFatigueKF2.Text)
                CalculSetup.StructureLoiEndommagement.ParametreFatigue(4) = CDbl(TextBoxFatigueKF3.Text)
                ' Slot 2 holds KF1; the "KF1" marker of the Norwegian and Sweden laws is stored as
                ' 0.
                If TextBoxFatigueKF1.Text = "KF1" Then
                    CalculSetup.StructureLoiEndommagement.ParametreFatigue(2) = 0
                Else
                    CalculSetup.StructureLoiEndommagement.ParametreFatigue(2) = CDbl(TextBoxFatigueKF1.Text)
                End If

                Dim Asphalt, Vide As Double

                ' Stores the volumes and replaces slot 2 with the unrounded KF1, e.g. 0.97252
                ' where the box shows 0.973.
                If name_Fatigue = "Asphalt Institute" Then

                    CalculSetup.StructureLoiEndommagement.ParametreVolume(1) = CDbl(TextBoxVolumeAsphalt.Text)
                    CalculSetup.StructureLoiEndommagement.ParametreVolume(2) = CDbl(TextBoxVolumeVide.Text)

                    Asphalt = CDbl(TextBoxVolumeAsphalt.Text)
                    Vide = CDbl(TextBoxVolumeVide.Text)

                    Dim KF1exp As Double = ((4.84 * ((Asphalt / (Vide + Asphalt)) - 0.69)))
                    Dim KF1value As Double = 10 ^ KF1exp

                    ' Overwrites the value read from TextBoxFatigueKF1 just above.
                    CalculSetup.StructureLoiEndommagement.ParametreFatigue(2) = KF1value

                End If


                ' The volumes are kept for this law, while its KF1 stays 0 from the marker.
                If name_Fatigue = "Norwegian fatigue criteria" Then
                    CalculSetup.StructureLoiEndommagement.ParametreVolume(1) = CDbl(TextBoxVolumeAsphalt.Text)
                    CalculSetup.StructureLoiEndommagement.ParametreVolume(2) = CDbl(TextBoxVolumeVide.Text)
                End If

                ' Recomputes KF1 times kGB from the current IRI_Hbb instead of trusting the
                ' rounded text in the box.
                If name_Fatigue = "AASHTO MEPDG 2002" Then
                    TextBoxFatigueKF1.DataBindings.Clear()
                    Dim Hbb As Double
                    Hbb = IRI_Hbb

                    Dim kGB As Double = 1 / (0.000398 + (0.003602 / (1 + (Math.Exp(11.02 - 3.49 * Hbb / 25.4)))))

                    Asphalt = CDbl(TextBoxVolumeAsphalt.Text)
                    Vide = CDbl(TextBoxVolumeVide.Text)
                    Dim KF1exp As Double = ((4.84 * ((Asphalt / (Vide + Asphalt)) - 0.69)))
                    Dim KF1value As Double = 10 ^ KF1exp
                    CalculSetup.StructureLoiEndommagement.ParametreFatigue(2) = KF1value * kGB
                End If

            End If

            ' Valide = 1 and the green light mark the module as ready; the form is hidden rather
            ' than closed, so it keeps its selections and FormClosing does not reset Valide.
            FHome.PictureBoxFeuxEndommagement.Image = My.Resources.FeuVert
            CalculSetup.StructureLoiEndommagement.Valide = 1
            Call Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Chooses French when ChangeToFrancais is checked and English in every other case, including
    ''' when neither option is checked.
    ''' </summary>
    Sub language()
        If FHome.ChangeToFrancais.Checked = True Then
            ' form
            Me.Text = "Sélection des paramètres des lois d'endommagement"
            ' modul bar
            OutilsToolStripMenuItem.Text = "&Outils"
            OptionsToolStripMenuItem.Text = "Modifier la base de données"

            LabelSelection.Text = "Selectionner un modèle d'endommagement présent dans la base de donnée:"
            'menu devant
            GroupBoxFatigue.Text = "Modèle de fatigue"
            Label8.Text = "Modèle de la base de donnée:"
            ' carre (data for calculate KF1)
            LabelDonneCalcul.Text = "Données pour le calcul de KF1:"
            LabelVolumeVide.Text = "Teneur en vide (%)"
            LabelVolumeAsphalt.Text = "Teneur en bitume (%)"

            GroupBoxOrniere.Text = "Modèle de déformation permanente"
            Label11.Text = "Déformation en m/m"
            Label9.Text = "Modèle de la base de donnée:"

            BoutonValider.Text = "VALIDER" & Chr(13) & Chr(10) & "LE MODULE"
            Label17.Text = "Module E en MPa"
            Label18.Text = "Déformation en m/m"
            LabelUnpaved.Text = "Modèles de déformation permanente pour les routes non pavées"
            Label_IRImax.Text = "% avec IRI maximal:"
            Label_ClassRoute.Text = "Classe de la route:"
            Label_Variab.Text = "Variabilité:"

            TabControl1.TabPages(0).Text = "Déformation permanente"
            TabControl1.TabPages(1).Text = "Modèle de fatigue"
            TabControl1.TabPages(2).Text = "IRI"

            ' Overwrites the LabelUnpaved caption set a few lines above, so this wording is the
            ' one displayed in French.
            LabelUnpaved.Text = "Modèles de déformation permanente pour les routes non revêtues"
            GroupBoxIRI.Text = "Indice international de régularité"

        Else
            ' form
            Me.Text = "Selection of damage law parameters"
            ' modul bar
            OutilsToolStripMenuItem.Text = "&Tools "
            OptionsToolStripMenuItem.Text = "Modify the database"

            LabelSelection.Text = "Select a damage model from the database:"
            'menu devant
            GroupBoxFatigue.Text = "Fatigue model"
            Label8.Text = "Database model:"
            ' carre (data for calculate KF1)
            LabelDonneCalcul.Text = "Data for the calculation of KF1:"
            LabelVolumeVide.Text = "Void content (%)"
            LabelVolumeAsphalt.Text = "Asphalt content (%)"

            GroupBoxOrniere.Text = "Permanent deformation model"
            Label11.Text = "Deformation in m/m"
            Label9.Text = "Database model:"

            BoutonValider.Text = "VALIDATE" & Chr(13) & Chr(10) & "THE MODULE"
            Label17.Text = "Modulus E in MPa"
            Label18.Text = "Strain in m/m"
            LabelUnpaved.Text = "Permanent deformation models for unpaved roads"
            Label_IRImax.Text = "% with maximum IRI:"
            Label_ClassRoute.Text = "Road class:"
            Label_Variab.Text = "Variability:"

            TabControl1.TabPages(0).Text = "Permanent deformation"
            TabControl1.TabPages(1).Text = "Fatigue model"
            TabControl1.TabPages(2).Text = "IRI"

            GroupBoxIRI.Text = "International Regularity Index"

        End If


        ' Disables both language options on FHome; nothing in this form enables them again.
        FHome.ChangeToAnglais.Enabled = False
        FHome.ChangeToFrancais.Enabled = False

    End Sub

    ''' <summary>
    ''' Percentages map to IRI0 values: index 0 to 1.2, index 1 to 1.4, index 2 to 1.8. Index -1
    ''' (no preset, as set when the user types a value) leaves IRI0 as it is.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Stays 0 when no preset is selected, but the guard below then leaves IRI0 untouched.
        Dim IRI0_value As Double
        If ComboBox1.SelectedIndex = 0 Then
            IRI0_value = 1.2
        ElseIf ComboBox1.SelectedIndex = 1 Then
            IRI0_value = 1.4
        ElseIf ComboBox1.SelectedIndex = 2 Then
            IRI0_value = 1.8
        End If
        ' Written with a period, the one decimal mark IRI0_KeyPress lets through and Val reads in
        ' refresh_IRI, whatever the culture.
        If ComboBox1.SelectedIndex <> -1 Then IRI0.Text = IRI0_value.ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' The road class is read again from the design objective on each change, so CVg follows
        ' the current class.
        classRoad.Text = EnregistrementFichierText.EcritureObjectifConception.ClasseRoute
        Dim CVg_value As Double
        ' Urban roads always give 0.5 whatever the preset; other classes give 0.1, 0.2 or 0.3 for
        ' presets 0, 1 and 2, and -1 gives 0.
        If ComboBox2.SelectedIndex = 0 Then
            If classRoad.Text = "Urbaine" Or classRoad.Text = "Urban" Then
                CVg_value = 0.5
            Else
                CVg_value = 0.1
            End If
        ElseIf ComboBox2.SelectedIndex = 1 Then
            If classRoad.Text = "Urbaine" Or classRoad.Text = "Urban" Then
                CVg_value = 0.5
            Else
                CVg_value = 0.2
            End If
        ElseIf ComboBox2.SelectedIndex = 2 Then
            If classRoad.Text = "Urbaine" Or classRoad.Text = "Urban" Then
                CVg_value = 0.5
            Else
                CVg_value = 0.3
            End If
        End If
        ' Converted with the current culture, and refresh_IRI reads it back with CDbl under the
        ' same culture, so the value round-trips.
        CVg.Text = CVg_value
    End Sub

    ''' <summary>
    ''' Copies the IRI inputs into the IRI_ fields and shows the derived ones; called on load and
    ''' each time the form is activated.
    ''' </summary>
    Public Sub refresh_IRI()

        ' Val reads the period the box accepts under any culture, and gives 0 for an empty box.
        IRI_IRI0 = Val(IRI0.Text)
        ' Example: a heave result of 0.01234 gives IRI_h = 12.34.
        IRI_h = Math.Round(CalculSetup.StructureGel.ResultatSoulevement * 1000, 2)
        ' CDbl throws on an empty or non-numeric CVg, which is why Load sets the ComboBox2 preset
        ' before the first call.
        IRI_CVg = CDbl(CVg.Text)
        ' Val gives 0 for an empty or non-numeric service life, and CInt rounds fractional years.
        IRI_age = CInt(Val(FNbEcas.TextBoxDureeVie.Text))
        ' Spreads the design total over the service life, e.g. 2 × 1,000,000 over 20 years gives
        ' 100000 per year.
        IRI_ECASa = Math.Round((CalculSetup.StructureObjectifConception.ParametreNBECAS * 1000000) / IRI_age, 0)
        classRoad.Text = EnregistrementFichierText.EcritureObjectifConception.ClasseRoute
        'Appel des données
        h.Text = IRI_h
        Hbb.Text = IRI_Hbb
        ECASa.Text = IRI_ECASa

    End Sub

    ''' <summary>
    ''' Refreshes on each activation, because the heave, traffic and service-life values come from
    ''' other forms that may change while this one is hidden.
    ''' </summary>
    Private Sub FLoiEndommagement_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        refresh_IRI()
    End Sub

    ''' <summary>
    ''' In unpaved mode the fatigue and IRI pages cannot be shown: the selection goes back to page
    ''' 0, both pages are disabled and a message explains why. In paved mode both pages are enabled
    ''' again on every tab change.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim iRet As MsgBoxStyle = MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2
        ' Setting SelectedIndex to 0 inside the handler raises it again; with index 0 no branch
        ' fires, so the recursion stops there.
        If ModuleZalreno.Unpaved = True Then
            If TabControl1.SelectedIndex = 1 Or TabControl1.SelectedIndex = 2 Then
                TabControl1.SelectedIndex = 0
                TabControl1.TabPages("Fatigue").Enabled = False
                TabControl1.TabPages("IRI").Enabled = False
                If FHome.ChangeToFrancais.Checked = True Then
                    MsgBox("Seuls les modèles d'orniérage sont inclus dans l'analyse des routes non revêtues.", iRet, "Structure non pavée")
                Else
                    MsgBox("Only rutting models are included in the analysis of unpaved roads.", iRet, "Unpaved structure")
                End If
                Exit Sub
            End If
        Else
            TabControl1.TabPages("Fatigue").Enabled = True
            TabControl1.TabPages("IRI").Enabled = True
        End If
    End Sub

    Private Sub IRI0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles IRI0.KeyPress
        ' Lets through digits, control keys such as Backspace and the period; any other key is
        ' marked handled and never reaches the box. The preset is cleared below even for a
        ' rejected key.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
        ' Clearing the preset raises ComboBox1_SelectedIndexChanged, which leaves IRI0 alone at
        ' -1, so the typed key goes into the value already there.
        ComboBox1.SelectedIndex = -1
    End Sub
End Class
