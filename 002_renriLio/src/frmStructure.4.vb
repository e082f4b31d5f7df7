' Drives the granular-material part of each layer tab on this form. One set of routines shows or
' hides the level-2 and level-3 input controls; another fills material choices from the
' MateriauxGranulaire table and binds detail fields to it. Every routine takes a tab key and finds
' that TabPage in TabCouche. It then finds the tab's controls by a fixed prefix plus the same key,
' so each tab's control names must follow that pattern. The class combo is filled first; the
' level-1 and level-2 routines read its text as a filter, refill the shared table and bind a
' detail combo, and the matching Selectionne routine then binds read-only fields to the selected
' row or clears them for free entry. Thickness bounds for the layer go into EpaisseurCoucheMax and
' EpaisseurCoucheMini at the index parsed from the tab key, and into the form-wide TextBoxHmax and
' TextBoxHmin.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the level-2 input set of one tab visible: ten labels, the data-source combo and nine
    ''' text boxes. Each lookup uses ControlCollection.Item by key. That searches only the group
    ''' box's direct children, ignores case, and returns Nothing when no control has the name. A
    ''' missing or misnamed control therefore stops the routine with a NullReferenceException at
    ''' that step, leaving the later controls unchanged.
    ''' FaireDisparaitreCaseNiveau2MellizoGranulaire hides exactly the same twenty controls, so a
    ''' name added here must be added there too.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2MellizoGranulaire(ByVal Tab As String)

        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox


        ' The same key selects the TabPage and is appended to the group-box name. The tab whose
        ' key is K must therefore hold a group box named GroupBoxProprieteMecaniqueGranulaire
        ' followed by K.
        ONGLET = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox)

        Dim LabelNiveau2WoptGranulaire As System.Windows.Forms.Label

        ' One Label variable is reused for all ten labels. The implicit conversion from Control
        ' means a control with this name that is not a Label raises InvalidCastException.
        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDonnee" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireWopt" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireCu" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireSat" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireFine" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireW" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite1" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite4" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite7" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True

        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireAbs" & Tab)
        LabelNiveau2WoptGranulaire.Visible = True


        Dim ComboBoxNiveau2DonneeGranulaire As System.Windows.Forms.ComboBox
        Dim TextBoxNiveau2WoptGranulaire As System.Windows.Forms.TextBox

        ' The combo needs its own ComboBox variable because converting it into the Label variable
        ' would fail.
        ComboBoxNiveau2DonneeGranulaire = GroupBoxProprieteMecanique.Controls.Item("ComboBoxNiveau2GranulaireDonnee" & Tab)
        ComboBoxNiveau2DonneeGranulaire.Visible = True

        ' Label and text-box names do not pair one to one: the labels use Densite1, Densite4 and
        ' Densite7, while the boxes use Densite, DensiteSeche and DensiteGrain. Renaming one side
        ' needs the matching change in the hide routine, not a shared stem.
        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireWopt" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireCu" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireSat" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireFine" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireW" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensite" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensiteSeche" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensiteGrain" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True

        TextBoxNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireAbs" & Tab)
        TextBoxNiveau2WoptGranulaire.Visible = True


    End Sub

    ''' <summary>
    ''' Shows the one CBR label and text box of a tab; FaireDisparaitreCaseNiveau2CBRGranulaire
    ''' hides the same pair. Both are looked up directly under the tab's mechanical-properties group
    ''' box, so either name missing there throws.
    ''' </summary>
    Private Sub FaireapparaitreCaseNiveau2CBRGranulaire(ByVal tab As String)

        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox
        Dim LabelNiveau2CBRGranulaire As System.Windows.Forms.Label
        Dim TextBoxCBRGranulaire As System.Windows.Forms.TextBox


        ONGLET = CType(TabCouche.Controls.Item(tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & tab), System.Windows.Forms.GroupBox)
        LabelNiveau2CBRGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireCBR" & tab)
        LabelNiveau2CBRGranulaire.Visible = True

        TextBoxCBRGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireCBR" & tab)
        TextBoxCBRGranulaire.Visible = True


    End Sub

    ''' <summary>
    ''' Reverse of FaireApparaitreCaseNiveau2MellizoGranulaire: hides the same ten labels,
    ''' data-source combo and nine text boxes, each through its own typed variable. Hiding does not
    ''' clear text, bindings or read-only state. Values put in the boxes by
    ''' DeterminerParametreMateriauGranulaireNiveau2Selectionne stay there and reappear when the set
    ''' is shown again.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2MellizoGranulaire(ByVal Tab As String)

        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox
        Dim LabelNiveau2GranulaireDonnee As System.Windows.Forms.Label
        Dim LabelNiveau2WoptGranulaire As System.Windows.Forms.Label
        Dim LabelNiveau2CuGranulaire As System.Windows.Forms.Label
        Dim LabelNiveau2WoptSat As System.Windows.Forms.Label
        Dim LabelNiveau2WoptW As System.Windows.Forms.Label
        Dim LabelNiveau2WoptRho As System.Windows.Forms.Label
        Dim LabelNiveau2WoptRhod4 As System.Windows.Forms.Label
        Dim LabelNiveau2WoptRhodmax As System.Windows.Forms.Label
        Dim LabelNiveau2WoptFine As System.Windows.Forms.Label
        Dim LabelNiveau2Abs As System.Windows.Forms.Label
        Dim ComboBoxNiveau2DonneeGranulaire As System.Windows.Forms.ComboBox
        Dim TextBoxNiveau2Granulaire As System.Windows.Forms.TextBox

        ' Same tab and group-box resolution as the show routine, so both routines fail the same
        ' way if the tab key or group-box name does not match.
        ONGLET = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox)


        LabelNiveau2WoptGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireWopt" & Tab)
        LabelNiveau2WoptGranulaire.Visible = False

        LabelNiveau2CuGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireCu" & Tab)
        LabelNiveau2CuGranulaire.Visible = False

        LabelNiveau2WoptSat = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireSat" & Tab)
        LabelNiveau2WoptSat.Visible = False

        LabelNiveau2WoptFine = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireFine" & Tab)
        LabelNiveau2WoptFine.Visible = False

        LabelNiveau2WoptW = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireW" & Tab)
        LabelNiveau2WoptW.Visible = False

        LabelNiveau2WoptRho = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite1" & Tab)
        LabelNiveau2WoptRho.Visible = False

        LabelNiveau2WoptRhod4 = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite4" & Tab)
        LabelNiveau2WoptRhod4.Visible = False

        LabelNiveau2WoptRhodmax = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDensite7" & Tab)
        LabelNiveau2WoptRhodmax.Visible = False


        ' The Donnee label comes after the density labels here but first in the show routine. The
        ' order only decides which controls are already hidden if a later lookup fails.
        LabelNiveau2GranulaireDonnee = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireDonnee" & Tab)
        LabelNiveau2GranulaireDonnee.Visible = False

        LabelNiveau2Abs = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireAbs" & Tab)
        LabelNiveau2Abs.Visible = False

        ' The combo keeps its DataSource and selection while hidden, so the row its bindings point
        ' at is unchanged.
        ComboBoxNiveau2DonneeGranulaire = GroupBoxProprieteMecanique.Controls.Item("ComboBoxNiveau2GranulaireDonnee" & Tab)
        ComboBoxNiveau2DonneeGranulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireWopt" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireCu" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireSat" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireFine" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireW" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensite" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensiteSeche" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireDensiteGrain" & Tab)
        TextBoxNiveau2Granulaire.Visible = False

        TextBoxNiveau2Granulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireAbs" & Tab)
        TextBoxNiveau2Granulaire.Visible = False


    End Sub

    ''' <summary>
    ''' Hides the CBR label and text box of one tab without touching their text, so a value typed
    ''' there survives a hide and show.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2CBRGranulaire(ByVal tab As String)
        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox
        Dim LabelNiveau2CBRGranulaire As System.Windows.Forms.Label
        Dim TextBoxCBRGranulaire As System.Windows.Forms.TextBox


        ONGLET = CType(TabCouche.Controls.Item(tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & tab), System.Windows.Forms.GroupBox)
        LabelNiveau2CBRGranulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau2GranulaireCBR" & tab)
        LabelNiveau2CBRGranulaire.Visible = False

        TextBoxCBRGranulaire = GroupBoxProprieteMecanique.Controls.Item("TextBoxNiveau2GranulaireCBR" & tab)
        TextBoxCBRGranulaire.Visible = False


    End Sub

    ''' <summary>
    ''' Hides the level-3 modulus label and its NumericUpDown for one tab, leaving the numeric value
    ''' as it was. The label name carries "Module" and the numeric box name does not, so the two
    ''' names are not built from a common stem.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau3Granulaire(ByVal tab As String)
        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox
        Dim LabelNiveau3Granulaire As System.Windows.Forms.Label
        Dim NumericUpDownNiveau3Granulaire As System.Windows.Forms.NumericUpDown

        ONGLET = CType(TabCouche.Controls.Item(tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & tab), System.Windows.Forms.GroupBox)
        LabelNiveau3Granulaire = GroupBoxProprieteMecanique.Controls.Item("LabelNiveau3GranulaireModule" & tab)
        LabelNiveau3Granulaire.Visible = False

        NumericUpDownNiveau3Granulaire = GroupBoxProprieteMecanique.Controls.Item("NumericUpDownNiveau3Granulaire" & tab)
        NumericUpDownNiveau3Granulaire.Visible = False


    End Sub

#Region "Granulaire"

    ''' <summary>
    ''' Fills the class combo with the Classe of each row that FillByClasseMG loads. The combo sits
    ''' in the group box named with the accented GroupBoxPropriétéGranulaire, unlike the unaccented
    ''' mechanical group box used elsewhere. One item is added per row, so a class returned twice
    ''' appears twice and an empty result leaves the combo empty. The text the user picks here is
    ''' what the level-1 and level-2 routines pass on as their filter.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaire(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim ListecomboBoxGranulaire As ComboBox

        ListecomboBoxGranulaire = CType(CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox).Controls("ComboBoxGranulaire" & Tab), System.Windows.Forms.ComboBox)

        ' The rows go into the dataset's MateriauxGranulaire table, the same table object the
        ' level-1 and level-2 combos use as DataSource. Running this after them changes the rows
        ' their bindings see.
        Me.MateriauxGranulaireTableAdapter.FillByClasseMG(Base_donnee.MateriauxGranulaire)
        ' The combo's list comes from Items filled by hand, not from a DataSource, so its bindings
        ' and old items are removed first and repeated calls do not pile up entries.
        ListecomboBoxGranulaire.DataBindings.Clear()
        Dim LongueurListe As Integer = Base_donnee.MateriauxGranulaire.Count
        Dim ligneMateriauxschelleu As BD_renriLioDataSet.MateriauxGranulaireRow
        ListecomboBoxGranulaire.Items.Clear()
        Dim ClasseMG As String
        For I As Integer = 0 To LongueurListe - 1
            ' ElementAt walks the typed table through LINQ and returns the typed row, whose Classe
            ' property gives the text shown.
            ligneMateriauxschelleu = Base_donnee.MateriauxGranulaire.ElementAt(I)
            ClasseMG = ligneMateriauxschelleu.Classe
            ListecomboBoxGranulaire.Items.AddRange(New Object() {ClasseMG})
        Next I
    End Sub
    ''' <summary>
    ''' Prepares the level-1 material combo of one tab from the class chosen in the class combo. It
    ''' first reads the class's thickness bounds, then loads the level-1 materials and binds the
    ''' combo to them with nothing selected. Because it reads the class combo's Text, a class should
    ''' already have been picked there through DeterminerParametreMateriauGranulaire.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau1(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim ListecomboBoxGranulaire As ComboBox
        Dim ClasseMateriaux As String
        Dim Numero As Integer

        ' Mid(Tab, 4) keeps the key from its fourth character on, and that tail must convert to an
        ' integer. For a key such as "Tab2", Mid gives "2" and Numero is 2, the index used in the
        ' thickness arrays. A non-numeric tail makes CInt throw here, outside any Try.
        Numero = CInt(Mid(Tab, 4))
        ListecomboBoxGranulaire = CType(CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox).Controls("ComboBoxGranulaire" & Tab), System.Windows.Forms.ComboBox)
        ' Only the class text is kept; the same variable is then reused for the level-1 combo.
        ClasseMateriaux = ListecomboBoxGranulaire.Text

        ListecomboBoxGranulaire = CType(CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox).Controls("ComboBoxNiveau1Granulaire" & Tab), System.Windows.Forms.ComboBox)

        ' The Try covers both the query and the first-row read. If no row comes back, ElementAt(0)
        ' throws; a null Hmax or Hmin throws from the typed accessor. Either way the exception is
        ' dropped and EpaisseurCoucheMax/Mini(Numero) keep their previous values. The bounds must
        ' be read here, before the next fill reuses the same table.
        Try
            Me.MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, ClasseMateriaux)
            EpaisseurCoucheMax(Numero) = (Base_donnee.MateriauxGranulaire.ElementAt(0)).Hmax
            EpaisseurCoucheMini(Numero) = (Base_donnee.MateriauxGranulaire.ElementAt(0)).Hmin

        Catch ex As Exception

        End Try


        ' Loads the level-1 materials of the class into the table that both this combo and the
        ' Selectionne routine bind to.
        Me.MateriauxGranulaireTableAdapter.FillByNiveau1(Base_donnee.MateriauxGranulaire, ClasseMateriaux)
        ListecomboBoxGranulaire.DataBindings.Clear()
        ' The combo is bound to the MateriauxGranulaire table. The detail
        ' fields in the matching Selectionne routine use the same source and table. They all share
        ' one CurrencyManager in the form's BindingContext, so choosing an item moves the row
        ' those fields display.
        ListecomboBoxGranulaire.DataSource = Base_donnee.MateriauxGranulaire
        ' DisplayMember is set after DataSource, so the combo lists each row's NomMateriau while
        ' its items stay the rows themselves.
        ListecomboBoxGranulaire.DisplayMember = "NomMateriau"
        ' Binding a DataSource makes the combo select its first row. Resetting SelectedIndex to -1
        ' leaves no material chosen, so DeterminerParametreMateriauGranulaireNiveau1Selectionne
        ' takes its clearing branch until the user picks one.
        ListecomboBoxGranulaire.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Reacts to the level-1 combo's selection. With no selection, it empties and unlocks the K1 to
    ''' K3 boxes, hides the description labels and clears the form-wide Hmax/Hmin boxes. With a
    ''' selection, it binds those controls to the k1, k2, k3, Description, Hmax and Hmin columns,
    ''' locks the K boxes and copies Hmax/Hmin into the thickness arrays. Numero is parsed from the
    ''' key as in DeterminerParametreMateriauGranulaireNiveau1, with the same failure on a
    ''' non-numeric tail.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau1Selectionne(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim Numero As Integer
        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox

        Numero = CInt(Mid(Tab, 4))
        ONGLET = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox)

        ' Only the mechanical-properties group box is used below; the level-1 combo and the K
        ' boxes live there.
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox)
        ' SelectedIndex -1 is the state DeterminerParametreMateriauGranulaireNiveau1 leaves after
        ' binding, and also the state when the material list is empty.
        If CType(GroupBoxProprieteMecanique.Controls("ComboBoxNiveau1Granulaire" & Tab), System.Windows.Forms.ComboBox).SelectedIndex = -1 Then
            Dim TextBoxGranulaireK1 As System.Windows.Forms.TextBox
            ' In this branch each K box is emptied, unbound, made editable and given the normal
            ' Window background, so the user can type values by hand.
            TextBoxGranulaireK1 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireK1.Text = ""
            TextBoxGranulaireK1.DataBindings.Clear()
            TextBoxGranulaireK1.ReadOnly = False
            TextBoxGranulaireK1.BackColor = System.Drawing.SystemColors.Window
            Dim TextBoxGranulaireK2 As System.Windows.Forms.TextBox
            TextBoxGranulaireK2 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireK2.Text = ""
            TextBoxGranulaireK2.ReadOnly = False
            TextBoxGranulaireK2.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireK2.DataBindings.Clear()
            Dim TextBoxGranulaireK3 As System.Windows.Forms.TextBox
            TextBoxGranulaireK3 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireK3.Text = ""
            TextBoxGranulaireK3.ReadOnly = False
            TextBoxGranulaireK3.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireK3.DataBindings.Clear()

            Dim GroupBoxCommentaire As System.Windows.Forms.GroupBox
            ' The comment group box sits directly on the tab page, not inside the mechanical group
            ' box, so it is looked up from ONGLET.
            GroupBoxCommentaire = CType(ONGLET.Controls("GroupBoxCommentaire" & Tab), System.Windows.Forms.GroupBox)
            Dim LabelCommentaireMateriau As System.Windows.Forms.Label
            LabelCommentaireMateriau = CType(GroupBoxCommentaire.Controls("LabelInfoMateriau" & Tab), System.Windows.Forms.Label)
            ' The description label is hidden and unbound together with its fixed caption label,
            ' so no stale description stays bound.
            LabelCommentaireMateriau.Visible = False
            LabelCommentaireMateriau.DataBindings.Clear()
            Dim LabelCommentaireMateriauFixe As System.Windows.Forms.Label
            LabelCommentaireMateriauFixe = CType(GroupBoxCommentaire.Controls("LabelInfoMateriauFixe" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriauFixe.Visible = False

            ' TextBoxHmax and TextBoxHmin are form fields, not per-tab controls, so clearing them
            ' here affects whichever tab last bound them. EpaisseurCoucheMax/Mini(Numero) are not
            ' reset.
            TextBoxHmax.Text = ""
            TextBoxHmax.DataBindings.Clear()
            TextBoxHmin.Text = ""
            TextBoxHmin.DataBindings.Clear()
        Else
            Dim TextBoxGranulaireK1 As System.Windows.Forms.TextBox
            TextBoxGranulaireK1 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), System.Windows.Forms.TextBox)
            ' Each binding is cleared before a new one is added, because a second Text binding on
            ' the same control raises an ArgumentException. This lets the routine run again on
            ' every selection change.
            TextBoxGranulaireK1.DataBindings.Clear()
            ' formattingEnabled True makes the binding format and convert the column value to text
            ' instead of requiring an exact string type.
            TextBoxGranulaireK1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "k1", True))
            ' Bound boxes become read-only with the ControlLightLight background, which sets them
            ' apart from the editable Window colour of the clearing branch.
            TextBoxGranulaireK1.ReadOnly = True
            TextBoxGranulaireK1.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireK2 As System.Windows.Forms.TextBox
            TextBoxGranulaireK2 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireK2.DataBindings.Clear()
            TextBoxGranulaireK2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "k2", True))
            TextBoxGranulaireK2.ReadOnly = True
            TextBoxGranulaireK2.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireK3 As System.Windows.Forms.TextBox
            TextBoxGranulaireK3 = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireK3.DataBindings.Clear()
            TextBoxGranulaireK3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "k3", True))
            TextBoxGranulaireK3.ReadOnly = True
            TextBoxGranulaireK3.BackColor = SystemColors.ControlLightLight

            Dim GroupBoxCommentaire As System.Windows.Forms.GroupBox
            GroupBoxCommentaire = CType(ONGLET.Controls("GroupBoxCommentaire" & Tab), System.Windows.Forms.GroupBox)
            Dim LabelCommentaireMateriau As System.Windows.Forms.Label
            LabelCommentaireMateriau = CType(GroupBoxCommentaire.Controls("LabelInfoMateriau" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriau.DataBindings.Clear()
            ' The description text comes from the current row's Description column and is shown
            ' with its fixed caption.
            LabelCommentaireMateriau.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Description", True))

            LabelCommentaireMateriau.Visible = True
            Dim LabelCommentaireMateriauFixe As System.Windows.Forms.Label
            LabelCommentaireMateriauFixe = CType(GroupBoxCommentaire.Controls("LabelInfoMateriauFixe" & Tab), System.Windows.Forms.Label)

            LabelCommentaireMateriauFixe.Visible = True

            TextBoxHmax.DataBindings.Clear()
            ' The form-wide Hmax box is bound to the current row's Hmax column.
            TextBoxHmax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Hmax", True))
            ' The value is taken back from the box's text after binding, so it depends on the
            ' binding having filled Text. CDbl follows the current culture; for example, "1.5"
            ' gives 1.5 where the decimal separator is a period. Empty or non-numeric text throws
            ' inside the Try, and the previous array value stays.
            Try
                EpaisseurCoucheMax(Numero) = CDbl(TextBoxHmax.Text)
            Catch ex As Exception
            End Try
            TextBoxHmin.DataBindings.Clear()
            ' Hmin follows the same bind-then-convert path as Hmax into
            ' EpaisseurCoucheMini(Numero).
            TextBoxHmin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Hmin", True))
            Try
                EpaisseurCoucheMini(Numero) = CDbl(TextBoxHmin.Text)
            Catch ex As Exception
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Level-2 counterpart of DeterminerParametreMateriauGranulaireNiveau1, with the same class
    ''' filter and thickness read. Here FillByNiveau2 loads the rows and the data-source combo
    ''' ComboBoxNiveau2GranulaireDonnee is bound. When both routines get the same dataset they fill
    ''' the same table object. Whichever ran last then decides the rows that both detail combos and
    ''' their bound fields show.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau2(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim ListecomboBoxGranulaire As ComboBox
        Dim ClasseMateriaux As String
        Dim Numero As Integer

        ' Same parse as at level 1: the key from its fourth character must convert to the layer
        ' index.
        Numero = CInt(Mid(Tab, 4))
        ListecomboBoxGranulaire = CType(CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox).Controls("ComboBoxGranulaire" & Tab), System.Windows.Forms.ComboBox)
        ClasseMateriaux = ListecomboBoxGranulaire.Text

        ListecomboBoxGranulaire = CType(CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox).Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), System.Windows.Forms.ComboBox)

        ' As at level 1, an empty result or a null bound ends the Try silently and keeps the
        ' stored values.
        Try
            Me.MateriauxGranulaireTableAdapter.FillByEpaisseur(Base_donnee.MateriauxGranulaire, ClasseMateriaux)
            EpaisseurCoucheMax(Numero) = (Base_donnee.MateriauxGranulaire.ElementAt(0)).Hmax
            EpaisseurCoucheMini(Numero) = (Base_donnee.MateriauxGranulaire.ElementAt(0)).Hmin

        Catch ex As Exception

        End Try

        ' The fill happens after the thickness read because it reuses the table that
        ' FillByEpaisseur just filled.
        Me.MateriauxGranulaireTableAdapter.FillByNiveau2(Base_donnee.MateriauxGranulaire, ClasseMateriaux)
        ListecomboBoxGranulaire.DataBindings.Clear()
        ListecomboBoxGranulaire.DataSource = Base_donnee.MateriauxGranulaire
        ListecomboBoxGranulaire.DisplayMember = "NomMateriau"
        ' Cleared selection so DeterminerParametreMateriauGranulaireNiveau2Selectionne starts in
        ' its clearing branch.
        ListecomboBoxGranulaire.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' Level-2 counterpart of the level-1 Selectionne routine, with the same clear-or-bind choice
    ''' on SelectedIndex. It acts on the nine text boxes that
    ''' FaireApparaitreCaseNiveau2MellizoGranulaire shows, plus the description labels and the
    ''' form-wide Hmax/Hmin boxes. Showing or hiding those boxes is left to the visibility routines;
    ''' this one only sets their content and editability.
    ''' </summary>
    Private Sub DeterminerParametreMateriauGranulaireNiveau2Selectionne(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim Numero As Integer
        Dim ONGLET As System.Windows.Forms.TabPage
        Dim GroupBoxProprieteMecanique As System.Windows.Forms.GroupBox

        Numero = CInt(Mid(Tab, 4))
        ONGLET = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage)
        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxPropriétéGranulaire" & Tab), System.Windows.Forms.GroupBox)

        GroupBoxProprieteMecanique = CType(ONGLET.Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), System.Windows.Forms.GroupBox)
        ' With no material selected, every level-2 box is emptied, unbound and made editable with
        ' the Window background, ready for manual entry.
        If CType(GroupBoxProprieteMecanique.Controls("ComboBoxNiveau2GranulaireDonnee" & Tab), System.Windows.Forms.ComboBox).SelectedIndex = -1 Then
            Dim TextBoxGranulaireFine As System.Windows.Forms.TextBox
            TextBoxGranulaireFine = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireFine" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireFine.Text = ""
            TextBoxGranulaireFine.ReadOnly = False
            TextBoxGranulaireFine.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireFine.DataBindings.Clear()

            Dim TextBoxGranulaireCu As System.Windows.Forms.TextBox
            TextBoxGranulaireCu = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireCu" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireCu.Text = ""
            TextBoxGranulaireCu.ReadOnly = False
            TextBoxGranulaireCu.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireCu.DataBindings.Clear()

            Dim TextBoxGranulaireWopt As System.Windows.Forms.TextBox
            TextBoxGranulaireWopt = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireWopt" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireWopt.Text = ""
            TextBoxGranulaireWopt.ReadOnly = False
            TextBoxGranulaireWopt.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireWopt.DataBindings.Clear()
            Dim TextBoxGranulaireSat As System.Windows.Forms.TextBox
            TextBoxGranulaireSat = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireSat" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireSat.Text = ""
            TextBoxGranulaireSat.ReadOnly = False
            TextBoxGranulaireSat.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireSat.DataBindings.Clear()

            Dim TextBoxGranulaireW As System.Windows.Forms.TextBox
            TextBoxGranulaireW = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireW" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireW.Text = ""
            TextBoxGranulaireW.ReadOnly = False
            TextBoxGranulaireW.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireW.DataBindings.Clear()

            Dim TextBoxGranulaireDensite As System.Windows.Forms.TextBox
            TextBoxGranulaireDensite = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensite" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensite.Text = ""
            TextBoxGranulaireDensite.ReadOnly = False
            TextBoxGranulaireDensite.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireDensite.DataBindings.Clear()

            Dim TextBoxGranulaireDensiteGrain As System.Windows.Forms.TextBox
            TextBoxGranulaireDensiteGrain = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensiteGrain.Text = ""
            TextBoxGranulaireDensiteGrain.ReadOnly = False
            TextBoxGranulaireDensiteGrain.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireDensiteGrain.DataBindings.Clear()

            Dim TextBoxGranulaireDensiteSeche As System.Windows.Forms.TextBox
            TextBoxGranulaireDensiteSeche = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensiteSeche.Text = ""
            TextBoxGranulaireDensiteSeche.ReadOnly = False
            TextBoxGranulaireDensiteSeche.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireDensiteSeche.DataBindings.Clear()

            Dim TextBoxGranulaireAbs As System.Windows.Forms.TextBox
            TextBoxGranulaireAbs = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireAbs" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireAbs.Text = ""
            TextBoxGranulaireAbs.ReadOnly = False
            TextBoxGranulaireAbs.BackColor = System.Drawing.SystemColors.Window
            TextBoxGranulaireAbs.DataBindings.Clear()

            Dim GroupBoxCommentaire As System.Windows.Forms.GroupBox
            ' The description labels are hidden and unbound as at level 1.
            GroupBoxCommentaire = CType(ONGLET.Controls("GroupBoxCommentaire" & Tab), System.Windows.Forms.GroupBox)
            Dim LabelCommentaireMateriau As System.Windows.Forms.Label
            LabelCommentaireMateriau = CType(GroupBoxCommentaire.Controls("LabelInfoMateriau" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriau.Visible = False
            LabelCommentaireMateriau.DataBindings.Clear()
            Dim LabelCommentaireMateriauFixe As System.Windows.Forms.Label
            LabelCommentaireMateriauFixe = CType(GroupBoxCommentaire.Controls("LabelInfoMateriauFixe" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriauFixe.Visible = False

            ' The form-wide thickness boxes are cleared, while EpaisseurCoucheMax/Mini(Numero)
            ' keep whatever the last successful read stored.
            TextBoxHmax.Text = ""
            TextBoxHmax.DataBindings.Clear()
            TextBoxHmin.Text = ""
            TextBoxHmin.DataBindings.Clear()
        Else
            ' With a selection, each box is bound read-only to a column of the current row. Four
            ' box names differ from their columns: Sat shows DegreSat, Densite shows Rhodmax,
            ' DensiteGrain shows RhoS and DensiteSeche shows Rhod.
            Dim TextBoxGranulaireFine As System.Windows.Forms.TextBox
            TextBoxGranulaireFine = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireFine" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireFine.DataBindings.Clear()
            TextBoxGranulaireFine.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Fine", True))
            TextBoxGranulaireFine.ReadOnly = True
            TextBoxGranulaireFine.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireCu As System.Windows.Forms.TextBox
            TextBoxGranulaireCu = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireCu" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireCu.DataBindings.Clear()
            TextBoxGranulaireCu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Cu", True))
            TextBoxGranulaireCu.ReadOnly = True
            TextBoxGranulaireCu.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireWopt As System.Windows.Forms.TextBox
            TextBoxGranulaireWopt = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireWopt" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireWopt.DataBindings.Clear()
            TextBoxGranulaireWopt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "wopt", True))
            TextBoxGranulaireWopt.ReadOnly = True
            TextBoxGranulaireWopt.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireSat As System.Windows.Forms.TextBox
            TextBoxGranulaireSat = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireSat" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireSat.DataBindings.Clear()
            TextBoxGranulaireSat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "DegreSat", True))
            TextBoxGranulaireSat.ReadOnly = True
            TextBoxGranulaireSat.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireW As System.Windows.Forms.TextBox
            TextBoxGranulaireW = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireW" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireW.DataBindings.Clear()
            TextBoxGranulaireW.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "w", True))
            TextBoxGranulaireW.ReadOnly = True
            TextBoxGranulaireW.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireDensite As System.Windows.Forms.TextBox
            TextBoxGranulaireDensite = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensite" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensite.DataBindings.Clear()
            ' Densite is bound to Rhodmax, not to a column named Densite; renaming either side
            ' breaks only this binding.
            TextBoxGranulaireDensite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Rhodmax", True))
            TextBoxGranulaireDensite.ReadOnly = True
            TextBoxGranulaireDensite.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireDensiteGrain As System.Windows.Forms.TextBox
            TextBoxGranulaireDensiteGrain = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensiteGrain" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensiteGrain.DataBindings.Clear()
            TextBoxGranulaireDensiteGrain.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "RhoS", True))
            TextBoxGranulaireDensiteGrain.ReadOnly = True
            TextBoxGranulaireDensiteGrain.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireDensiteSeche As System.Windows.Forms.TextBox
            TextBoxGranulaireDensiteSeche = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireDensiteSeche" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireDensiteSeche.DataBindings.Clear()
            TextBoxGranulaireDensiteSeche.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Rhod", True))
            TextBoxGranulaireDensiteSeche.ReadOnly = True
            TextBoxGranulaireDensiteSeche.BackColor = SystemColors.ControlLightLight
            Dim TextBoxGranulaireAbs As System.Windows.Forms.TextBox
            TextBoxGranulaireAbs = CType(GroupBoxProprieteMecanique.Controls("TextBoxNiveau2GranulaireAbs" & Tab), System.Windows.Forms.TextBox)
            TextBoxGranulaireAbs.DataBindings.Clear()
            TextBoxGranulaireAbs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Abs", True))
            TextBoxGranulaireAbs.ReadOnly = True
            TextBoxGranulaireAbs.BackColor = SystemColors.ControlLightLight
            Dim GroupBoxCommentaire As System.Windows.Forms.GroupBox
            GroupBoxCommentaire = CType(ONGLET.Controls("GroupBoxCommentaire" & Tab), System.Windows.Forms.GroupBox)
            Dim LabelCommentaireMateriau As System.Windows.Forms.Label
            LabelCommentaireMateriau = CType(GroupBoxCommentaire.Controls("LabelInfoMateriau" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriau.DataBindings.Clear()
            ' Description is rebound and shown with its fixed caption, as at level 1.
            LabelCommentaireMateriau.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Description", True))
            LabelCommentaireMateriau.Visible = True
            Dim LabelCommentaireMateriauFixe As System.Windows.Forms.Label
            LabelCommentaireMateriauFixe = CType(GroupBoxCommentaire.Controls("LabelInfoMateriauFixe" & Tab), System.Windows.Forms.Label)
            LabelCommentaireMateriauFixe.Visible = True

            TextBoxHmax.DataBindings.Clear()
            ' Hmax of the selected level-2 row replaces the bound the class query stored earlier,
            ' when its text converts.
            TextBoxHmax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Hmax", True))
            ' If the row's Hmax is null, the box shows no number and the conversion throws. The
            ' value stored by FillByEpaisseur during DeterminerParametreMateriauGranulaireNiveau2
            ' is then kept in EpaisseurCoucheMax(Numero).
            Try
                EpaisseurCoucheMax(Numero) = CDbl(TextBoxHmax.Text)
            Catch ex As Exception
            End Try
            TextBoxHmin.DataBindings.Clear()
            TextBoxHmin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Base_donnee.MateriauxGranulaire, "Hmin", True))
            Try
                ' Same rule for the minimum: a failed conversion keeps the earlier
                ' EpaisseurCoucheMini(Numero).
                EpaisseurCoucheMini(Numero) = CDbl(TextBoxHmin.Text)
            Catch ex As Exception
            End Try
        End If

    End Sub

#End Region

End Class
