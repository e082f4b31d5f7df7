' Shows, hides and fills the granular-material controls of each layer tab in TabCouche, finding
' most of them by a base name followed by the tab's name, so each layer tab is expected to hold
' its own copy of each control. The show and hide routines only switch Visible on fixed sets of
' labels and inputs for the Mellizo, CBR and level-3 entry modes. The loaders fill the
' MateriauxGranulaire table of the given dataset through MateriauxGranulaireTableAdapter, then
' either list class names as plain strings or bind a level-1 or level-2 material combo to that
' table. Each matching Selectionne routine checks that combo's SelectedIndex and then takes one of
' two paths: it binds the property boxes, the description label and the shared Hmax/Hmin boxes to
' the table's current row and locks them, or it unbinds and unlocks them for manual entry.
' Thickness limits read along the way are stored per layer in EpaisseurCoucheMax and
' EpaisseurCoucheMini, indexed by the number taken from the tab name.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

#Region "Affichage des groupBox"

    ''' <summary>
    ''' Cette procédure permet de faire apparaitre les jeux de cases nécessaires à la définition des matériaux granulaires selon Mellizo
    ''' </summary>
    ''' <param name="tab">Nom de l'onglet de la couche considérée</param>
    ''' <remarks></remarks>
    ''' 

    Private Sub FaireApparaitreCaseNiveau2MellizoGranulaire(ByVal Tab As String)


        ' The group box is looked up inside the layer's tab page by the concatenated name; if a
        ' named control is absent, the lookup yields Nothing and the next property access raises
        ' NullReferenceException, so designer names must keep the exact base-name-plus-tab
        ' pattern.
        Dim groupbox As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab)

        ' The three density labels (Densite1, Densite4, Densite7) do not share names with the
        ' three density inputs (Densite, DensiteSeche, DensiteGrain), so both lists must be edited
        ' together when a density field changes.
        CType(groupbox.Controls("LabelNiveau2GranulaireDonnee" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireWopt" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireCu" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireSat" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireFine" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireW" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite1" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite4" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite7" & Tab), Label).Visible = True
        CType(groupbox.Controls("LabelNiveau2GranulaireAbs" & Tab), Label).Visible = True

        ' FaireDisparaitreCaseNiveau2MellizoGranulaire hides exactly this same set of twenty
        ' controls, so a control added here must be added there too.
        CType(groupbox.Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), ComboBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireWopt" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireCu" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireSat" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireFine" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireW" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensite" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), TextBox).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireAbs" & Tab), TextBox).Visible = True

    End Sub
    ''' <summary>
    ''' Cette procédure permet de faire apparaitre les jeux de cases nécessaires à la définition des matériaux granulaires selon le CBR
    ''' </summary>
    ''' <param name="tab">Nom de l'onglet de la couche considérée</param>
    ''' <remarks></remarks>
    ''' 
    Private Sub FaireapparaitreCaseNiveau2CBRGranulaire(ByVal tab As String)

        ' This mode uses only the CBR label and its single text box;
        ' FaireDisparaitreCaseNiveau2CBRGranulaire hides the same pair.
        Dim groupbox As GroupBox = CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & tab)

        CType(groupbox.Controls("LabelNiveau2GranulaireCBR" & tab), Label).Visible = True
        CType(groupbox.Controls("TextBoxNiveau2GranulaireCBR" & tab), TextBox).Visible = True
    End Sub
    ''' <summary>
    ''' Cette procédure permet de faire disparaitre les jeux de cases nécessaires à la définition des matériaux granulaires selon Mellizo
    ''' </summary>
    ''' <param name="Tab">Nom de l'onglet de la couche considérée</param>
    ''' <remarks></remarks>
    ''' 

    Private Sub FaireDisparaitreCaseNiveau2MellizoGranulaire(ByVal Tab As String)

        ' The label lines come in a different order than in the show routine (Donnee comes late
        ' here), but each Visible change is independent, so the order has no effect.
        Dim groupbox As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab)

        CType(groupbox.Controls("LabelNiveau2GranulaireWopt" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireCu" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireSat" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireFine" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireW" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite1" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite4" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireDensite7" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireDonnee" & Tab), Label).Visible = False
        CType(groupbox.Controls("LabelNiveau2GranulaireAbs" & Tab), Label).Visible = False

        ' Hiding the data combo leaves its selection and any bindings set by
        ' DeterminerParametreMateriauGranulaireNiveau2Selectionne in place, so the hidden boxes
        ' keep their values.
        CType(groupbox.Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), ComboBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireWopt" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireCu" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireSat" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireFine" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireW" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensite" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), TextBox).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireAbs" & Tab), TextBox).Visible = False
    End Sub
    ''' <summary>
    ''' Cette procédure permet de faire disparaitre les jeux de cases nécessaires à la définition des matériaux granulaires selon le CBR
    ''' </summary>
    ''' <param name="tab">Nom de l'onglet de la couche considérée</param>
    ''' <remarks></remarks>
    ''' 
    Private Sub FaireDisparaitreCaseNiveau2CBRGranulaire(ByVal tab As String)

        ' Hides the CBR pair and leaves the text box content untouched.
        Dim groupbox As GroupBox = CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & tab)
        CType(groupbox.Controls("LabelNiveau2GranulaireCBR" & tab), Label).Visible = False
        CType(groupbox.Controls("TextBoxNiveau2GranulaireCBR" & tab), TextBox).Visible = False

    End Sub
    ''' <summary>
    ''' Cette procédure permet de faire disparaitre les jeux de cases nécessaires à la définition des matériaux granulaires
    ''' </summary>
    ''' <param name="tab">Nom de l'onglet de la couche considérée</param>
    ''' <remarks></remarks>
    Private Sub FaireDisparaitreCaseNiveau3Granulaire(ByVal tab As String)

        ' Hides the level-3 modulus label and its NumericUpDown; the spinner keeps its value.
        Dim groupbox As GroupBox = CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & tab)

        CType(groupbox.Controls("LabelNiveau3GranulaireModule" & tab), Label).Visible = False
        CType(groupbox.Controls("NumericUpDownNiveau3Granulaire" & tab), NumericUpDown).Visible = False

    End Sub
#End Region
#Region "Déterminer les paramètres granulaires de manière automatique"
    ''' <summary>
    ''' Fills the layer's granulometry combo with the Classe values of the rows returned by
    ''' FillByClasseMG; Tab is only used to locate the combo, and the query takes no layer-specific
    ''' argument.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaire(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)

        Dim groupbox As GroupBox
        Dim CourbeGranulo As ComboBox

        ' This group box name contains an accented 'é', unlike the mechanical group boxes; the
        ' lookup matches the exact string.
        groupbox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab)
        CourbeGranulo = CType(groupbox.Controls("ComboBoxGranulaire" & Tab), ComboBox)


        ' The result lands in the same MateriauxGranulaire table that the level-1 and level-2
        ' loaders later refill, so any combo already bound to that table sees these class rows
        ' until the next fill.
        MateriauxGranulaireTableAdapter.FillByClasseMG(Base_donnee.MateriauxGranulaire)


        'remplissage des combobox avec les matériaux correspondant au critère de granularite
        CourbeGranulo.DataBindings.Clear()
        ' Items are added as plain strings rather than through DataSource, so this combo keeps no
        ' link to the table and is unaffected when later fills change its rows.
        Dim iCourbe As Integer = Base_donnee.MateriauxGranulaire.Count
        CourbeGranulo.Items.Clear()
        Dim NomCourbe As String
        ' With zero rows the loop runs 0 To -1 and does nothing, leaving the combo empty;
        ' duplicate Classe values each appear as a separate entry. Example: three rows give i = 0,
        ' 1, 2 and three items.
        For i As Integer = 0 To iCourbe - 1
            NomCourbe = Base_donnee.MateriauxGranulaire.ElementAt(i).Classe
            CourbeGranulo.Items.AddRange(New Object() {NomCourbe})
        Next
    End Sub
    ''' <summary>
    ''' Loads the level-1 materials for the granulometry class chosen on the layer tab into
    ''' MateriauxGranulaire and binds the level-1 combo to them, recording the class's thickness
    ''' limits on the way.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau1(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)

        ' The layer number is the tab name from its fourth character on, implicitly converted to
        ' Integer: for a name such as 'Tab3', Mid gives '3' and indice is 3. A non-numeric
        ' remainder raises InvalidCastException before anything else runs.
        Dim indice As Integer = Mid(Tab, 4)
        Dim TypeMateriau As String
        Dim TabCourant As TabPage
        Dim CourbeGranulo As ComboBox
        TabCourant = CType(TabCouche.Controls(Tab), TabPage)
        CourbeGranulo = CType(CType(TabCourant.Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox).Controls("ComboBoxGranulaire" & Tab), ComboBox)
        ' The class text is read from the granulometry combo before the variable is reused for the
        ' level-1 combo on the next line; it is the filter for both queries below.
        TypeMateriau = CourbeGranulo.Text
        CourbeGranulo = CType(CType(TabCourant.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox).Controls("ComboBoxNiveau1Granulaire" & Tab), ComboBox)

        ' Thickness limits come from the first row of the FillByEpaisseur result. If no row
        ' matches, ElementAt(0) throws, and a null Hmax or Hmin makes the typed-row getter throw.
        ' In either case the Catch swallows the error and the stored limits keep their previous
        ' values, so Max can be updated while Min is not.
        Try
            MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, TypeMateriau)
            EpaisseurCoucheMax(indice) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
            EpaisseurCoucheMini(indice) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin
        Catch ex As Exception

        End Try


        ' This second fill reuses the same table, so the thickness read must come first. After
        ' this line the table holds level-1 material rows, whose own Hmax/Hmin are read later by
        ' DeterminerParametreMateriauGranulaireNiveau1Selectionne.
        MateriauxGranulaireTableAdapter.FillByNiveau1(Base_donnee.MateriauxGranulaire, TypeMateriau)

        'remplissage des combobox avec les matériaux correspondant au critère de granularite
        CourbeGranulo.DataBindings.Clear()
        ' Binding the combo to the MateriauxGranulaire table of Base_donnee makes it share one
        ' position with every control on this form bound to that same table. Picking a material here therefore moves the row shown by the k1, k2, k3,
        ' description and thickness boxes.
        CourbeGranulo.DataSource = Base_donnee.MateriauxGranulaire
        ' Setting DataSource normally selects the first row. Resetting SelectedIndex to -1 leaves
        ' no material chosen, which is the state
        ' DeterminerParametreMateriauGranulaireNiveau1Selectionne treats as manual entry.
        CourbeGranulo.DisplayMember = "NomMateriau"
        CourbeGranulo.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Determine les paramètres d'un matériau granulaire une fois dans l'onglet propriétés mécaniques
    ''' en fonction du type de matériau choisi
    ''' </summary>
    ''' <param name="Tab">Nom de l'onglet de la couche considérée</param>
    ''' <param name="Base_donnee">Base_donnee à laquelle doit avoir accès la fonction</param>
    ''' <remarks></remarks>
    Private Sub DeterminerParametreMateriauGranulaireNiveau1Selectionne(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)

        ' This layer index is derived as in the loader and selects the EpaisseurCoucheMax/Mini
        ' slots updated in the bound branch.
        Dim indice As Integer = Mid(Tab, 4)
        Dim tabc As TabPage
        Dim groupbox As GroupBox
        tabc = CType(TabCouche.Controls(Tab), TabPage)
        groupbox = CType(tabc.Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox)
        ' Only the mechanical group box is used from here on; its level-1 combo decides which
        ' branch runs.
        groupbox = CType(tabc.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        ' SelectedIndex -1 means no predefined material, so the k1, k2 and k3 boxes are emptied,
        ' unbound and made editable with the normal window colour for typed coefficients.
        If (CType(groupbox.Controls("ComboBoxNiveau1Granulaire" & Tab), ComboBox).SelectedIndex = -1) Then
            Dim TextBoxK1Donne As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), TextBox)
            TextBoxK1Donne.Text = ""
            TextBoxK1Donne.DataBindings.Clear()
            TextBoxK1Donne.ReadOnly = False
            TextBoxK1Donne.BackColor = SystemColors.Window
            Dim TextBoxK2 As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), TextBox)
            TextBoxK2.Text = ""
            TextBoxK2.ReadOnly = False
            TextBoxK2.BackColor = SystemColors.Window
            TextBoxK2.DataBindings.Clear()
            Dim TextBoxK3 As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), TextBox)
            TextBoxK3.Text = ""
            TextBoxK3.ReadOnly = False
            TextBoxK3.BackColor = SystemColors.Window
            TextBoxK3.DataBindings.Clear()


            ' The description label and its fixed caption sit in the comment group box of the same
            ' tab; both are hidden when no material is picked.
            groupbox = CType(tabc.Controls("GroupBoxCommentaire" & Tab), GroupBox)

            Dim Description As Label = CType(groupbox.Controls("LabelInfoMateriau" & Tab), Label)
            Description.Visible = False
            Description.DataBindings.Clear()
            CType(groupbox.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = False

            ' TextBoxHmax and TextBoxHmin are single form fields, not looked up by tab name, so
            ' every layer tab shares them. Clearing them here also clears whatever layer last
            ' bound them. EpaisseurCoucheMax/Mini(indice) are not reset in this branch and keep
            ' the class limits stored by the loader.
            TextBoxHmax.Text = ""
            TextBoxHmax.DataBindings.Clear()
            TextBoxHmin.Text = ""
            TextBoxHmin.DataBindings.Clear()

        Else

            ' Each coefficient box is bound to the matching MateriauxGranulaire column with
            ' formatting enabled. Because the level-1 combo is bound to the same table, the boxes
            ' show the row the combo currently points to. ReadOnly and the ControlLightLight
            ' colour mark them as database values.
            Dim TextBoxK1Donne As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), TextBox)
            ' Clearing before Add is required, because adding a second binding to the Text
            ' property of the same control raises an ArgumentException.
            TextBoxK1Donne.DataBindings.Clear()
            TextBoxK1Donne.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "k1", True))
            TextBoxK1Donne.ReadOnly = True
            TextBoxK1Donne.BackColor = SystemColors.ControlLightLight
            Dim TextBoxK2 As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), TextBox)
            TextBoxK2.DataBindings.Clear()
            TextBoxK2.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "k2", True))
            TextBoxK2.ReadOnly = True
            TextBoxK2.BackColor = SystemColors.ControlLightLight
            Dim TextBoxK3 As TextBox = CType(groupbox.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), TextBox)
            TextBoxK3.DataBindings.Clear()
            TextBoxK3.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "k3", True))
            TextBoxK3.ReadOnly = True
            TextBoxK3.BackColor = SystemColors.ControlLightLight


            groupbox = CType(tabc.Controls("GroupBoxCommentaire" & Tab), GroupBox)

            ' The description text follows the current row through its binding, and the fixed
            ' caption is shown beside it.
            Dim Description As Label = CType(groupbox.Controls("LabelInfoMateriau" & Tab), Label)
            Description.DataBindings.Clear()
            Description.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Description", True))
            Description.Visible = True
            CType(groupbox.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = True

            'Lecture de l'épaisseur applicable pour la couche
            TextBoxHmax.DataBindings.Clear()
            ' The binding is added before Text is read, so Text already holds the current row's
            ' Hmax when it is converted to Double. Example: a chosen row with Hmax 0.25 ends with
            ' 0.25 in EpaisseurCoucheMax(indice), overriding the class limit from the loader.
            ' Empty or unconvertible text is swallowed by the Catch and the earlier value stays.
            TextBoxHmax.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Hmax", True))
            Try
                EpaisseurCoucheMax(indice) = CType(TextBoxHmax.Text, Double)
            Catch ex As Exception

            End Try

            ' Hmin follows the same bind-then-read sequence into EpaisseurCoucheMini(indice); a
            ' failure here leaves the minimum unchanged even if the maximum was just updated.
            TextBoxHmin.DataBindings.Clear()
            TextBoxHmin.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Hmin", True))
            Try
                EpaisseurCoucheMini(indice) = CType(TextBoxHmin.Text, Double)
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' This is the level-2 counterpart of the level-1 loader. It uses the same class text and the
    ''' same thickness read from FillByEpaisseur, then FillByNiveau2 loads the level-2 materials
    ''' into the same MateriauxGranulaire table for the data combo.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau2(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)

        Dim indice As Integer = Mid(Tab, 4)
        Dim TypeMateriau As String
        Dim TabCourant As TabPage
        Dim CourbeGranulo As ComboBox
        TabCourant = CType(TabCouche.Controls(Tab), TabPage)
        CourbeGranulo = CType(CType(TabCourant.Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox).Controls("ComboBoxGranulaire" & Tab), ComboBox)
        TypeMateriau = CourbeGranulo.Text

        ' The variable now points to ComboBoxNiveau2GranulaireDonnee, the combo made visible by
        ' FaireApparaitreCaseNiveau2MellizoGranulaire.
        CourbeGranulo = CType(CType(TabCourant.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox).Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), ComboBox)

        ' This is the same first-row read as at level 1: a missing row or a null limit leaves the
        ' stored limits as they were.
        Try
            MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, TypeMateriau)
            EpaisseurCoucheMax(indice) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmax
            EpaisseurCoucheMini(indice) = Base_donnee.MateriauxGranulaire.ElementAt(0).Hmin
        Catch ex As Exception

        End Try

        ' Refilling the shared table after the thickness read changes the rows seen by every
        ' control bound to MateriauxGranulaire, including level-1 boxes still bound on another
        ' tab.
        MateriauxGranulaireTableAdapter.FillByNiveau2(Base_donnee.MateriauxGranulaire, TypeMateriau)
        'remplissage des combobox avec les matériaux correspondant au critère de granularite
        CourbeGranulo.DataBindings.Clear()
        ' As at level 1, binding the combo to the table lets its selection drive the current row
        ' used by the level-2 property bindings; SelectedIndex -1 starts with nothing chosen.
        CourbeGranulo.DataSource = Base_donnee.MateriauxGranulaire
        CourbeGranulo.DisplayMember = "NomMateriau"
        CourbeGranulo.SelectedIndex = -1


    End Sub
    ''' <summary>
    ''' Determine les paramètres d'un matériau granulaire une fois dans l'onglet propriétés mécaniques
    ''' en fonction du type de matériau choisi
    ''' </summary>
    ''' <param name="Tab">Nom de l'onglet de la couche considérée</param>
    ''' <param name="Base_donnee">Base_donnee à laquelle doit avoir accès la fonction</param>
    ''' <remarks></remarks>
    Private Sub DeterminerParametreMateriauGranulaireNiveau2Selectionne(ByVal Tab As String, ByVal Base_donnee As donnee_logicielDataSet)
        ' The layer index comes from the tab name, as in the loaders.
        Dim indice As Integer = Mid(Tab, 4)
        Dim tabc As TabPage
        Dim groupbox As GroupBox
        tabc = CType(TabCouche.Controls(Tab), TabPage)
        groupbox = CType(tabc.Controls("GroupBoxPropriétéGranulaire" & Tab), GroupBox)
        groupbox = CType(tabc.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        ' With no level-2 material chosen, all nine Mellizo boxes are emptied, unbound and made
        ' editable, mirroring the level-1 coefficient branch.
        If (CType(groupbox.Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), ComboBox).SelectedIndex = -1) Then
            Dim TextBoxFine As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireFine" & Tab), TextBox)
            TextBoxFine.Text = ""
            TextBoxFine.ReadOnly = False
            TextBoxFine.BackColor = SystemColors.Window
            TextBoxFine.DataBindings.Clear()
            Dim TextBoxCu As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireCu" & Tab), TextBox)
            TextBoxCu.Text = ""
            TextBoxCu.ReadOnly = False
            TextBoxCu.BackColor = SystemColors.Window
            TextBoxCu.DataBindings.Clear()
            Dim TextBoxwopt As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireWopt" & Tab), TextBox)
            TextBoxwopt.Text = ""
            TextBoxwopt.ReadOnly = False
            TextBoxwopt.BackColor = SystemColors.Window
            TextBoxwopt.DataBindings.Clear()
            Dim TextBoxsat As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireSat" & Tab), TextBox)
            TextBoxsat.Text = ""
            TextBoxsat.ReadOnly = False
            TextBoxsat.BackColor = SystemColors.Window
            TextBoxsat.DataBindings.Clear()
            Dim TextBoxw As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireW" & Tab), TextBox)
            TextBoxw.Text = ""
            TextBoxw.ReadOnly = False
            TextBoxw.BackColor = SystemColors.Window
            TextBoxw.DataBindings.Clear()
            Dim TextBoxrhodmax As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensite" & Tab), TextBox)
            TextBoxrhodmax.Text = ""
            TextBoxrhodmax.ReadOnly = False
            TextBoxrhodmax.BackColor = SystemColors.Window
            TextBoxrhodmax.DataBindings.Clear()
            Dim TextBoxrhos As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), TextBox)
            TextBoxrhos.Text = ""
            TextBoxrhos.ReadOnly = False
            TextBoxrhos.BackColor = SystemColors.Window
            TextBoxrhos.DataBindings.Clear()
            Dim TextBoxrhod As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), TextBox)
            TextBoxrhod.Text = ""
            TextBoxrhod.ReadOnly = False
            TextBoxrhod.BackColor = SystemColors.Window
            TextBoxrhod.DataBindings.Clear()
            Dim TextBoxAbs As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireAbs" & Tab), TextBox)
            TextBoxAbs.Text = ""
            TextBoxAbs.ReadOnly = False
            TextBoxAbs.BackColor = SystemColors.Window
            TextBoxAbs.DataBindings.Clear()


            ' This hides the description and resets the shared thickness boxes exactly as the
            ' level-1 routine does, without resetting the stored limits.
            groupbox = CType(tabc.Controls("GroupBoxCommentaire" & Tab), GroupBox)

            Dim Description As Label = CType(groupbox.Controls("LabelInfoMateriau" & Tab), Label)
            Description.Visible = False
            Description.DataBindings.Clear()
            CType(groupbox.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = False

            TextBoxHmax.Text = ""
            TextBoxHmax.DataBindings.Clear()
            TextBoxHmin.Text = ""
            TextBoxHmin.DataBindings.Clear()

        Else

            ' Box names do not always match column names. Sat is bound to DegreSat, Densite to
            ' Rhodmax, DensiteGrain to RhoS and DensiteSeche to Rhod, while Fine, Cu, Wopt, W and
            ' Abs match their columns. A renamed column must be changed here by hand.
            Dim TextBoxFine As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireFine" & Tab), TextBox)
            TextBoxFine.DataBindings.Clear()
            TextBoxFine.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Fine", True))
            TextBoxFine.ReadOnly = True
            TextBoxFine.BackColor = SystemColors.ControlLightLight
            Dim TextBoxCu As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireCu" & Tab), TextBox)
            TextBoxCu.DataBindings.Clear()
            TextBoxCu.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Cu", True))
            TextBoxCu.ReadOnly = True
            TextBoxCu.BackColor = SystemColors.ControlLightLight
            Dim TextBoxwopt As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireWopt" & Tab), TextBox)
            TextBoxwopt.DataBindings.Clear()
            TextBoxwopt.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "wopt", True))
            TextBoxwopt.ReadOnly = True
            TextBoxwopt.BackColor = SystemColors.ControlLightLight
            Dim TextBoxsat As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireSat" & Tab), TextBox)
            TextBoxsat.DataBindings.Clear()
            TextBoxsat.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "DegreSat", True))
            TextBoxsat.ReadOnly = True
            TextBoxsat.BackColor = SystemColors.ControlLightLight
            Dim TextBoxw As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireW" & Tab), TextBox)
            TextBoxw.DataBindings.Clear()
            TextBoxw.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "w", True))
            TextBoxw.ReadOnly = True
            TextBoxw.BackColor = SystemColors.ControlLightLight
            Dim TextBoxrhodmax As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensite" & Tab), TextBox)
            TextBoxrhodmax.DataBindings.Clear()
            TextBoxrhodmax.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Rhodmax", True))
            TextBoxrhodmax.ReadOnly = True
            TextBoxrhodmax.BackColor = SystemColors.ControlLightLight
            Dim TextBoxrhos As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), TextBox)
            TextBoxrhos.DataBindings.Clear()
            TextBoxrhos.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "RhoS", True))
            TextBoxrhos.ReadOnly = True
            TextBoxrhos.BackColor = SystemColors.ControlLightLight
            Dim TextBoxrhod As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), TextBox)
            TextBoxrhod.DataBindings.Clear()
            TextBoxrhod.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Rhod", True))
            TextBoxrhod.ReadOnly = True
            TextBoxrhod.BackColor = SystemColors.ControlLightLight
            Dim TextBoxAbs As TextBox = CType(groupbox.Controls("TextBoxNiveau2GranulaireAbs" & Tab), TextBox)
            TextBoxAbs.DataBindings.Clear()
            TextBoxAbs.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Abs", True))
            TextBoxAbs.ReadOnly = True
            TextBoxAbs.BackColor = SystemColors.ControlLightLight


            ' The description binding and visibility are handled as at level 1, following the data
            ' combo's current row.
            groupbox = CType(tabc.Controls("GroupBoxCommentaire" & Tab), GroupBox)

            Dim Description As Label = CType(groupbox.Controls("LabelInfoMateriau" & Tab), Label)
            Description.DataBindings.Clear()
            Description.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Description", True))
            Description.Visible = True
            CType(groupbox.Controls("LabelInfoMateriauFixe" & Tab), Label).Visible = True

            'Lecture de l'épaisseur applicable pour la couche
            TextBoxHmax.DataBindings.Clear()
            ' Thickness limits are taken from the chosen level-2 row and override the class limits
            ' the loader stored; a conversion failure keeps the loader's value.
            TextBoxHmax.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Hmax", True))
            Try
                EpaisseurCoucheMax(indice) = CType(TextBoxHmax.Text, Double)
            Catch ex As Exception

            End Try

            TextBoxHmin.DataBindings.Clear()
            TextBoxHmin.DataBindings.Add(New Binding("Text", Base_donnee.MateriauxGranulaire, "Hmin", True))
            Try
                ' The minimum is read after the maximum, each in its own Try, so one can be
                ' updated without the other.
                EpaisseurCoucheMini(indice) = CType(TextBoxHmin.Text, Double)
            Catch ex As Exception

            End Try

        End If

    End Sub

#End Region
End Class
