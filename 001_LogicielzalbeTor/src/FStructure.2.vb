' Sets up the per-layer tabs of the structure form and drives each layer's Enrobe panels, and
' Option Compare Text makes every string equality here case-insensitive, including the mix-name
' tests. On load it fills the lookup tables of ten numbered datasets and resets ten sets of
' thickness, Poisson and interface inputs. Every per-layer routine takes a tab page's name and
' finds that tab's controls by appending the name to fixed control-name prefixes, so control names
' must follow that pattern exactly. For a mix layer, DeterminerParametretypeEnrobeEtGrade fills
' the mix and grade combo boxes; DeterminerParametreMateriauEnrobe then queries the chosen pair,
' binds the coefficient boxes and stores that layer's Va, Vb and thickness bounds, and both finish
' with VerifierEpaisseurLimiteCouche. The three FaireApparaitreBoutonNiveau routines switch the
' mechanical panel between mutually exclusive levels.
Option Compare Text
Option Strict Off
Option Explicit On

Imports CalculLineaireClassLib
Imports CalculLineaireClassLib.modHSMEhorizonale
Imports CalculLineaireClassLib.modVecteurVitesse
Imports System.Windows.Forms.DataVisualization.Charting
Imports GMap.NET.WindowsForms
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    Friend WithEvents Add1 As System.Windows.Forms.Button
    Friend WithEvents CheckInterface As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declared WithEvents so the class can handle the calculation object's events with Handles
    ''' clauses; this line creates no instance, so the field is Nothing and raises nothing until an
    ''' object is assigned to it.
    ''' </summary>
    Private WithEvents RunCalculLinEvent As CalculLineaireClassLib.clsCalculLineaire

#Region "Fonctions chargement de la forme"
    ''' <summary>
    ''' Runs once when the form loads: the current language's text is applied first, then the lookup
    ''' tables are filled, then the numeric inputs are reset, and finally the form is centred and
    ''' brought forward.
    ''' </summary>
    Private Sub Fstructure_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        language_FStructure()

        ' AutreMateriau goes into the first dataset only, while Enrobe, MateriauxGranulaire and
        ' MateriauxSol are filled into all ten datasets, one adapter call per dataset, so each
        ' numbered dataset holds its own copy of those rows.
        Me.AutreMateriauTableAdapter.Fill(Me.Donnee_logicielDataSet1.AutreMateriau)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet1.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet2.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet3.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet4.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet5.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet6.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet7.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet8.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet9.Enrobe)
        Me.EnrobeTableAdapter.Fill(Me.Donnee_logicielDataSet10.Enrobe)


        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet1.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet2.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet3.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet4.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet5.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet6.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet7.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet8.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet9.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(Me.Donnee_logicielDataSet10.MateriauxGranulaire)

        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet1.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet2.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet3.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet4.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet5.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet6.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet7.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet8.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet9.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(Me.Donnee_logicielDataSet10.MateriauxSol)
        ' The inputs are reset only after every table is filled.
        StartupDefaultsLoad()
        Me.CenterToScreen()
        ' Turning TopMost on and straight off raises the window above the others once without
        ' keeping it pinned on top.
        Me.TopMost = True
        Me.TopMost = False
        Me.Show()
    End Sub

    ''' <summary>
    ''' Puts the ten thickness and ten Poisson inputs at 0 and the ten interface inputs at 1. Each
    ''' control's Minimum to Maximum range must include these values, because setting Value outside
    ''' it throws ArgumentOutOfRangeException; a change of value also raises that control's
    ''' ValueChanged event.
    ''' </summary>
    Public Sub StartupDefaultsLoad()

        NumericUpDownEpaisseur1.Value = 0
        NumericUpDownEpaisseur2.Value = 0
        NumericUpDownEpaisseur3.Value = 0
        NumericUpDownEpaisseur4.Value = 0
        NumericUpDownEpaisseur5.Value = 0
        NumericUpDownEpaisseur6.Value = 0
        NumericUpDownEpaisseur7.Value = 0
        NumericUpDownEpaisseur8.Value = 0
        NumericUpDownEpaisseur9.Value = 0
        NumericUpDownEpaisseur10.Value = 0

        NumericUpDownPoisson1.Value = 0
        NumericUpDownPoisson2.Value = 0
        NumericUpDownPoisson3.Value = 0
        NumericUpDownPoisson4.Value = 0
        NumericUpDownPoisson5.Value = 0
        NumericUpDownPoisson6.Value = 0
        NumericUpDownPoisson7.Value = 0
        NumericUpDownPoisson8.Value = 0
        NumericUpDownPoisson9.Value = 0
        NumericUpDownPoisson10.Value = 0

        NumericUpDownInterface1.Value = 1
        NumericUpDownInterface2.Value = 1
        NumericUpDownInterface3.Value = 1
        NumericUpDownInterface4.Value = 1
        NumericUpDownInterface5.Value = 1
        NumericUpDownInterface6.Value = 1
        NumericUpDownInterface7.Value = 1
        NumericUpDownInterface8.Value = 1
        NumericUpDownInterface9.Value = 1
        NumericUpDownInterface10.Value = 1
    End Sub

#End Region

#Region "Déclaration des sous ou fonctions"

    ''' <summary>
    ''' Starts the calculation by calling RunLEAFResponses in modDemarrerCalcul; neither the sender
    ''' nor the event arguments are passed on, so nothing from the click itself reaches it.
    ''' </summary>
    Private Sub cmdCalcul_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        modDemarrerCalcul.RunLEAFResponses()

    End Sub

    ''' <summary>
    ''' Checks one text box of a layer tab. Tab is the tab page's name, used both to find the page
    ''' in TabCouche and as the suffix of the comment group box and warning label names.
    ''' </summary>
    Private Sub VerifierSiNumeriqueTab(ByVal Tab As String, ByVal TextboxEntree As TextBox)

        ' Controls.Item with a name returns Nothing when no control has that name, so a wrong
        ' suffix ends in a NullReferenceException here or on the Visible assignment rather than
        ' being ignored.
        Dim Labelwarning = CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxCommentaire" + Tab), GroupBox).Controls.Item("LabelWarningNumeric" + Tab), Label)
        ' An empty box is not flagged. Only text that is present and non-numeric turns red and
        ' shows the warning. Tag keeps the same state, because Visible reads False while the
        ' layer's tab is not the selected one; the layer checks read Tag.
        If Not IsNumeric(TextboxEntree.Text) Then
            ' IsNumeric reports empty text as not numeric, so this inner test is what keeps a
            ' cleared box neutral instead of flagged.
            If TextboxEntree.Text = "" Then
                Labelwarning.Visible = False
                Labelwarning.Tag = False
                TextboxEntree.ForeColor = Drawing.Color.Black
            Else
                Labelwarning.Visible = True
                Labelwarning.Tag = True
                TextboxEntree.ForeColor = Drawing.Color.Red
            End If
        Else
            Labelwarning.Visible = False
            Labelwarning.Tag = False
            TextboxEntree.ForeColor = Drawing.Color.Black
        End If

    End Sub

    ''' <summary>
    ''' First of three mutually exclusive switches for a tab's Enrobe mechanical panel. Each one
    ''' shows its own level's controls and hides the other levels' controls, and it also unchecks
    ''' the hidden radio buttons, so a choice made under another level cannot stay checked while out
    ''' of sight. Clearing a check box that was checked raises its CheckedChanged event.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau1(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueEnrobe = CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1HS" + Tab), RadioButton).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1Wit" + Tab), RadioButton).Visible = True


        Dim RadioButtonNiveau2HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2HS" + Tab), RadioButton)
        RadioButtonNiveau2HS.Visible = False
        RadioButtonNiveau2HS.Checked = False

        Dim RadioButtonNiveau2Wit = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2Wit" + Tab), RadioButton)
        RadioButtonNiveau2Wit.Visible = False
        RadioButtonNiveau2Wit.Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau2" + Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau3" + Tab), CheckBox).Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label1Niveau3" + Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label2Niveau3" + Tab), Label).Visible = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("LabelNiveau2NomEnrobe" + Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("ComboboxNiveau2NomEnrobe" + Tab), ComboBox).Visible = False

    End Sub


    ''' <summary>
    ''' Level 2 is the one that shows the named-Enrobe combo box; the list and the bound coefficient
    ''' boxes behind it are set up by DeterminerParametreMateriauEnrobe.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau2(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueEnrobe = CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2HS" + Tab), RadioButton).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2Wit" + Tab), RadioButton).Visible = True

        Dim RadioButtonNiveau1HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1HS" + Tab), RadioButton)
        RadioButtonNiveau1HS.Visible = False
        RadioButtonNiveau1HS.Checked = False

        Dim RadioButtonNiveau1Wit = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1Wit" + Tab), RadioButton)
        RadioButtonNiveau1Wit.Visible = False
        RadioButtonNiveau1Wit.Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau1" + Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau3" + Tab), CheckBox).Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label1Niveau3" + Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label2Niveau3" + Tab), Label).Visible = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("LabelNiveau2NomEnrobe" + Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("ComboboxNiveau2NomEnrobe" + Tab), ComboBox).Visible = True

    End Sub

    ''' <summary>
    ''' Level 3 hides and unchecks all four radio buttons, so no model choice remains selected, and
    ''' shows only the two level-3 labels.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau3(ByVal Tab As String)

        Dim GroupBoxProprieteMecaniqueEnrobe = CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox)

        Dim RadioButtonNiveau2HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2HS" + Tab), RadioButton)
        RadioButtonNiveau2HS.Visible = False
        RadioButtonNiveau2HS.Checked = False

        Dim RadioButtonNiveau2Wit = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau2Wit" + Tab), RadioButton)
        RadioButtonNiveau2Wit.Visible = False
        RadioButtonNiveau2Wit.Checked = False

        Dim RadioButtonNiveau1HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1HS" + Tab), RadioButton)
        RadioButtonNiveau1HS.Visible = False
        RadioButtonNiveau1HS.Checked = False

        Dim RadioButtonNiveau1Wit = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("RadioButtonNiveau1Wit" + Tab), RadioButton)
        RadioButtonNiveau1Wit.Visible = False
        RadioButtonNiveau1Wit.Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau1" + Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("CheckBoxNiveau2" + Tab), CheckBox).Checked = False

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label1Niveau3" + Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("Label2Niveau3" + Tab), Label).Visible = True

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("LabelNiveau2NomEnrobe" + Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("ComboboxNiveau2NomEnrobe" + Tab), ComboBox).Visible = False

    End Sub


    ''' <summary>
    ''' Rebuilds the tab's mix-name and bitumen-grade combo boxes from the given dataset.
    ''' DeterminerParametreMateriauEnrobe later reads the texts of these two boxes back as its query
    ''' pair, so this should run first for that tab.
    ''' </summary>
    Private Sub DeterminerParametretypeEnrobeEtGrade(ByVal Tab As String, Base_donnee As donnee_logicielDataSet)

        Dim GroupBoxPropriete = CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxPropriété" + Tab), GroupBox)
        Dim ComboBox_NomEnrobe = CType(GroupBoxPropriete.Controls.Item("ComboBoxEnrobé" + Tab), ComboBox)
        ComboBox_NomEnrobe.DataBindings.Clear()
        ComboBox_NomEnrobe.Items.Clear()
        Me.EnrobeTableAdapter.Fill(Base_donnee.Enrobe)
        Base_donnee.Enrobe.Clear()
        ' Constraint checks are switched off before the FillBy queries, whose rows may not satisfy
        ' the table's keys or required columns; a fill that broke them would otherwise throw
        ' ConstraintException. The setting stays off for this dataset afterwards.
        Base_donnee.EnforceConstraints = False
        Me.EnrobeTableAdapter.FillByTypeEnrobe(Base_donnee.Enrobe)
        ComboBox_NomEnrobe.DataBindings.Clear()
        Dim nombre_enrobe As Integer = Base_donnee.Enrobe.Count
        ComboBox_NomEnrobe.Items.Clear()
        Dim namebuffer As String
        ' Rows are copied into the list one by one in table order; with no rows the loop runs zero
        ' times and the list stays empty. A row whose TypeEnrobe is null makes the typed property
        ' throw StrongTypingException.
        For x = 0 To nombre_enrobe - 1
            namebuffer = Base_donnee.Enrobe.ElementAt(x).TypeEnrobe
            ComboBox_NomEnrobe.Items.AddRange(New Object() {namebuffer})
        Next

        ' ComboBox_NomEnrobe is reused and now refers to the bitumen-grade box, and the same
        ' Enrobe table is refilled with the grade query.
        ComboBox_NomEnrobe = CType(GroupBoxPropriete.Controls.Item("ComboBoxBitume" + Tab), ComboBox)
        Me.EnrobeTableAdapter.FillByTypeGrade(Base_donnee.Enrobe)
        ComboBox_NomEnrobe.DataBindings.Clear()
        nombre_enrobe = Base_donnee.Enrobe.Count
        ComboBox_NomEnrobe.Items.Clear()
        For x = 0 To nombre_enrobe - 1
            namebuffer = Base_donnee.Enrobe.ElementAt(x).GradeBitume
            ComboBox_NomEnrobe.Items.AddRange(New Object() {namebuffer})
        Next

        ' This method leaves the layer's thickness bounds untouched, so the check compares against
        ' whatever bounds are already stored for that layer.
        VerifierEpaisseurLimiteCouche(Tab) 'on vérifie les limites métiers

    End Sub

    ''' <summary>
    ''' Queries the Enrobe rows for the name and grade chosen on the tab and binds the level-2 Wit
    ''' and HS coefficient boxes to them. It copies Va and Vb into the per-layer arrays and derives
    ''' the layer's minimum and maximum thickness before rechecking it.
    ''' </summary>
    Private Sub DeterminerParametreMateriauEnrobe(ByVal Tab As String, Base_donnee As donnee_logicielDataSet)

        ' Mid is 1-based, so the layer index is the tab name from its fourth character on: after a
        ' three-character prefix, a trailing 10 gives 10. Text there that is not a number makes
        ' CType throw InvalidCastException.
        Dim IndiceCouche As Integer = CType(Mid(Tab, 4), Integer)
        Dim TabpageTab = CType(TabCouche.Controls.Item(Tab), TabPage)

        Dim GroupBoxPropriete = CType(TabpageTab.Controls.Item("GroupBoxPropriété" + Tab), GroupBox)
        Dim Nom_Enrobe As String = CType(GroupBoxPropriete.Controls.Item("ComboBoxEnrobé" + Tab), ComboBox).Text
        Dim Gradebitume As String = CType(GroupBoxPropriete.Controls.Item("ComboBoxBitume" + Tab), ComboBox).Text
        ' If the query leaves the table without rows, every bound box below shows empty text, Va
        ' and Vb keep their previous values, and both thickness bounds come from the name rules.
        Me.EnrobeTableAdapter.FillByNomEtType(Base_donnee.Enrobe, Nom_Enrobe, Gradebitume)

        Dim GroupBoxProprieteMecaniqueEnrobe = CType(TabpageTab.Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox)

        Dim ComboBox_NomEnrobe = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("ComboBoxNiveau2NomEnrobe" + Tab), ComboBox)
        ComboBox_NomEnrobe.DataBindings.Clear()
        ' The combo box and the text boxes below all bind to the same Enrobe table, so they
        ' share one position. Picking a name in the combo box moves every bound
        ' coefficient box to that row.
        ComboBox_NomEnrobe.DataSource = Base_donnee.Enrobe
        ' The list shows the NomEnrobe column while its items stay rows of the table.
        ComboBox_NomEnrobe.DisplayMember = "NomEnrobe"

        Dim TextBoxDelta = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Delta" + Tab), TextBox)
        TextBoxDelta.DataBindings.Clear()
        ' The True argument turns on formatting of the column value for display; the checks
        ' further down treat empty Text as a missing value.
        TextBoxDelta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "DeltaWit", True))

        Dim TextBoxAlpha = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Alpha" + Tab), TextBox)
        TextBoxAlpha.DataBindings.Clear()
        TextBoxAlpha.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "AlphaWit", True))

        Dim TextBoxBeta = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Beta" + Tab), TextBox)
        TextBoxBeta.DataBindings.Clear()
        TextBoxBeta.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "BetaWit", True))

        Dim TextBoxCoeffa1 = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Coeffa1" + Tab), TextBox)
        TextBoxCoeffa1.DataBindings.Clear()
        TextBoxCoeffa1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "a1Wit", True))

        Dim TextBoxCoeffa2 = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Coeffa2" + Tab), TextBox)
        TextBoxCoeffa2.DataBindings.Clear()
        TextBoxCoeffa2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "a2Wit", True))

        Dim TextBoxGamma = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Gamma" + Tab), TextBox)
        TextBoxGamma.DataBindings.Clear()
        TextBoxGamma.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "GamaWit", True))

        '_____________HS___________'
        Dim TextBoxa1HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Coeffa1HS" + Tab), TextBox)
        TextBoxa1HS.DataBindings.Clear()
        TextBoxa1HS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "a1HS", True))

        Dim TextBoxa2HS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2Coeffa2HS" + Tab), TextBox)
        TextBoxa2HS.DataBindings.Clear()
        TextBoxa2HS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "a2HS", True))

        Dim TextBoxDeltaHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2DeltaHS" + Tab), TextBox)
        TextBoxDeltaHS.DataBindings.Clear()
        TextBoxDeltaHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "DeltaHS", True))

        Dim TextBoxEinfHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2EinfHS" + Tab), TextBox)
        TextBoxEinfHS.DataBindings.Clear()
        TextBoxEinfHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "EinfHS", True))

        Dim TextBoxEoHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2EoHS" + Tab), TextBox)
        TextBoxEoHS.DataBindings.Clear()
        TextBoxEoHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "E0HS", True))

        Dim TextBoxhHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2hHS" + Tab), TextBox)
        TextBoxhHS.DataBindings.Clear()
        TextBoxhHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "hHS", True))

        Dim TextBoxkHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2kHS" + Tab), TextBox)
        TextBoxkHS.DataBindings.Clear()
        TextBoxkHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "kHS", True))

        Dim TextBoxTauxHS = CType(GroupBoxProprieteMecaniqueEnrobe.Controls.Item("TextBoxNiveau2TauHS" + Tab), TextBox)
        TextBoxTauxHS.DataBindings.Clear()
        TextBoxTauxHS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "TauxHS", True))

        '___________________________________________'

        TextBoxVa.DataBindings.Clear()
        ' TextBoxVa, TextBoxVb, TextBoxHmin and TextBoxHmax are single form-level boxes, not
        ' looked up by tab, so each call rebinds them to the latest layer's table and they show
        ' only that layer's values.
        TextBoxVa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "Va", True))
        TextBoxVb.DataBindings.Clear()
        TextBoxVb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "Vb", True))

        If Not TextBoxVa.Text = "" Then
            ' The bound Text is read straight after binding, so it holds the current row's Va.
            ' Empty text leaves Va(IndiceCouche) unchanged, and text that CType cannot read as a
            ' Double throws InvalidCastException.
            Va(IndiceCouche) = CType(TextBoxVa.Text, Double)
        End If
        If Not TextBoxVb.Text = "" Then
            Vb(IndiceCouche) = CType(TextBoxVb.Text, Double)
        End If

        'On lit ensuite les hauteurs par defaut si elles existent sinon  on met celle propose par la norme en fonction si c'est un GB ou un ESG
        TextBoxHmin.DataBindings.Clear()
        TextBoxHmin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "Hmin", True))

        TextBoxHmax.DataBindings.Clear()
        TextBoxHmax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.Enrobe, "Hmax", True))

        ' These starting bounds of 40 and 120 remain whenever the table gives no value and the
        ' name matches none of the tests below. Because the comparison ignores case, gb-20 matches
        ' GB-20.
        EpaisseurCoucheMini(IndiceCouche) = 40
        EpaisseurCoucheMax(IndiceCouche) = 120

        ' Each bound is decided on its own, and a table Hmin is used as is even when Hmax comes
        ' from the name rules. Example: ESG-14 with both boxes empty gives 60 and 80; the same
        ' name with Hmin 50 gives 50 and 80.
        If TextBoxHmin.Text = "" Then
            'il faut la tirer de la norme

            If Nom_Enrobe = "GB-20" Then
                EpaisseurCoucheMini(IndiceCouche) = 80
            End If
            If Nom_Enrobe = "ESG-14" Then
                EpaisseurCoucheMini(IndiceCouche) = 60
            End If
            If Nom_Enrobe = "ESG-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 40
            End If

            If Nom_Enrobe = "EG-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 40
            End If
            If Nom_Enrobe = "EGA-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 40
            End If

            If Nom_Enrobe = "SMA-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 25
            End If

            If Nom_Enrobe = "EGM-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 30
            End If

            If Nom_Enrobe = "EGM-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 20
            End If
            If Nom_Enrobe = "EC-10" Then
                EpaisseurCoucheMini(IndiceCouche) = 10
            End If

            If Nom_Enrobe = "EC-5" Then
                EpaisseurCoucheMini(IndiceCouche) = 25
            End If

            If Nom_Enrobe = "ECF" Then
                EpaisseurCoucheMini(IndiceCouche) = 7
            End If
        Else
            ' CType reads the number using the current culture, and non-numeric text throws
            ' InvalidCastException.
            EpaisseurCoucheMini(IndiceCouche) = CType(TextBoxHmin.Text, Double)
        End If


        ' Example: GB-20 with Hmax empty gives 120, the same as the starting value, while ECF
        ' gives 15 and an unlisted name keeps 120.
        If TextBoxHmax.Text = "" Then
            'il faut la tirer de la norme
            If Nom_Enrobe = "GB-20" Then
                EpaisseurCoucheMax(IndiceCouche) = 120
            End If
            If Nom_Enrobe = "ESG-14" Then
                EpaisseurCoucheMax(IndiceCouche) = 80
            End If
            If Nom_Enrobe = "ESG-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 70
            End If

            If Nom_Enrobe = "EG-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 60
            End If
            If Nom_Enrobe = "EGA-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 70
            End If

            If Nom_Enrobe = "SMA-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 50
            End If

            If Nom_Enrobe = "EGM-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 50
            End If

            If Nom_Enrobe = "EGM-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 40
            End If
            If Nom_Enrobe = "EC-10" Then
                EpaisseurCoucheMax(IndiceCouche) = 30
            End If

            If Nom_Enrobe = "EC-5" Then
                EpaisseurCoucheMax(IndiceCouche) = 60
            End If

            If Nom_Enrobe = "ECF" Then
                EpaisseurCoucheMax(IndiceCouche) = 15
            End If
        Else
            EpaisseurCoucheMax(IndiceCouche) = CType(TextBoxHmax.Text, Double)
        End If

        ' This runs after both bounds are set, so the layer's thickness is checked against the
        ' values just computed.
        VerifierEpaisseurLimiteCouche(Tab) 'on vérifie les limites métiers
    End Sub

    ''' <summary>
    ''' Makes the level-1 Wit inputs visible for one tab: eight labels and six text boxes in the
    ''' Enrobe mechanical group box. It only shows them. Each line repeats the full lookup chain, so
    ''' an unknown control name fails with NullReferenceException on that line.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1Wit(ByVal Tab As String)
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Alpha" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Beta" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Chiffre1" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Chiffre2" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Delta" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1LettreA2" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1LettreA" + Tab), Label).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("LabelNiveau1Gamma" + Tab), Label).Visible = True


        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Alpha" + Tab), TextBox).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Beta" + Tab), TextBox).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Coeffa1" + Tab), TextBox).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Coeffa2" + Tab), TextBox).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Delta" + Tab), TextBox).Visible = True
        CType(CType(CType(TabCouche.Controls.Item(Tab), TabPage).Controls.Item("GroupBoxProprieteMecaniqueEnrobe" + Tab), GroupBox).Controls.Item("TextBoxNiveau1Gamma" + Tab), TextBox).Visible = True

    End Sub

#End Region

End Class
