' Drives the per-layer tabs of a structure form, with each layer's controls on one page of
' TabCouche. On load it fills the Enrobe, MateriauxGranulaire and MateriauxSol tables into ten
' separate dataset instances, resets every layer's numeric inputs, then fits the window to the
' screen. The helpers take a tab key and find their controls by joining a designer name to that
' key, so every lookup depends on that naming scheme. DeterminerParametretypeEnrobeEtGrade fills a
' layer's type and grade lists, and DeterminerParametreMateriauEnrobe reads those two choices back
' as its filter. That second method binds the coefficient boxes to the filtered rows, works out
' the thickness limits and then calls VerifierEpaisseurLimiteCouche.
Imports System.Drawing.Printing
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the tables are filled first, then the numeric inputs are reset, and the
    ''' form is shown before it is resized. As a result the window first appears at its designer
    ''' size and is then trimmed to the screen.
    ''' </summary>
    Private Sub Fstructure_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Call language_FStructure()

        ' AutreMateriau is loaded only into the first dataset. The other three tables are loaded
        ' into all ten datasets.
        Me.AutreMateriauTableAdapter.Fill(BD_renriLioDataSet1.AutreMateriau)

        ' Each dataset holds its own copy of Enrobe. Refilling or filtering the table in one
        ' instance leaves the rows of the other nine unchanged.
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet1.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet2.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet3.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet4.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet5.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet6.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet7.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet8.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet9.Enrobe)
        Me.EnrobeTableAdapter.Fill(BD_renriLioDataSet10.Enrobe)

        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet1.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet2.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet3.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet4.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet5.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet6.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet7.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet8.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet9.MateriauxGranulaire)
        Me.MateriauxGranulaireTableAdapter.Fill(BD_renriLioDataSet10.MateriauxGranulaire)

        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet1.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet2.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet3.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet4.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet5.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet6.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet7.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet8.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet9.MateriauxSol)
        Me.MateriauxSolTableAdapter.Fill(BD_renriLioDataSet10.MateriauxSol)

        Call StartupDefaultsLoad()
        Me.Show()
        Try
            Dim Ecran = SystemInformation.PrimaryMonitorSize
            Dim WorkingArea = SystemInformation.WorkingArea 'returns the Desktop Working Area without taking the task bar
            ' This is the size before any change. The width branch below reads Me.Size.Height
            ' instead, so a height already cut by the height branch is kept.
            Dim Size As Size = Me.Size
            'If me.size.height zone utile inférieur on réduit sa taille sauf si c'est inférieur à 600
            If WorkingArea.Height < Size.Height Then
                If WorkingArea.Height < 600 Then
                    Me.Size = New Size(Size.Width, 600)
                Else
                    Me.Size = New Size(Size.Width, WorkingArea.Height)
                End If


            End If
            ' Same rule for width, with a floor of 800. Example: in a 1024-wide working area, a
            ' 1200-wide form becomes 1024. In a 700-wide area it becomes 800.
            If WorkingArea.Width < Size.Width Then
                If WorkingArea.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(WorkingArea.Width, Me.Size.Height)
                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Public so other code can reset all ten layers. Thickness and Poisson go to 0 and interface
    ''' goes to 1. Setting Value outside a control's Minimum..Maximum throws
    ''' ArgumentOutOfRangeException, so each designer range must include these values.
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
    Private Sub cmdCalcul_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' The whole calculation is handed to RunLEAFResponses. This handler adds nothing else.
        RunLEAFResponses()
    End Sub

    Private Sub VerifierSiNumeriqueTab(ByVal Tab As String, ByVal TextboxEntree As TextBox)
        ' Tab is used twice: as the key of the TabPage in TabCouche and as the suffix of the group
        ' box and label names. If any name does not match, the lookup yields Nothing and the next
        ' member access throws.
        Dim LabelWarning As Label = CType(CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxCommentaire" & Tab), System.Windows.Forms.GroupBox).Controls("LabelWarningNumeric" & Tab)
        ' An empty box is not flagged. Only non-empty text that IsNumeric rejects turns red and
        ' shows the warning. Tag keeps the same state, because Visible reads False while the
        ' layer's tab is not the selected one; the layer checks read Tag.
        If Not IsNumeric(TextboxEntree.Text) Then
            If TextboxEntree.Text = "" Then
                LabelWarning.Visible = False
                LabelWarning.Tag = False
                TextboxEntree.ForeColor = Color.Black
            Else
                LabelWarning.Visible = True
                LabelWarning.Tag = True
                TextboxEntree.ForeColor = Color.Red
            End If
        Else
            LabelWarning.Visible = False
            LabelWarning.Tag = False
            TextboxEntree.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' The three level switchers make sure only one level's controls show for a layer. This one
    ''' shows the level-1 HS/Wit choices and hides the level-2 and level-3 parts. It leaves
    ''' CheckBoxNiveau1 as it is.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau1(ByVal Tab As String)
        Dim GroupBoxCouche As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        'faire apparaitre bouton Hs et wit
        Dim RadioButtonInerpolation As RadioButton = GroupBoxCouche.Controls("RadioButtonNiveau1HS" & Tab)
        RadioButtonInerpolation.Visible = True
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau1Wit" & Tab)
        RadioButtonInerpolation.Visible = True
        'faire disparaitre le 2 et le 3
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau2HS" & Tab)
        RadioButtonInerpolation.Visible = False
        ' Unchecking as well as hiding means no hidden level-2 choice stays selected.
        RadioButtonInerpolation.Checked = False
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau2Wit" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False

        'vider les checkbox et les actions associées
        Dim CheckBoxNiveau2 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau2" & Tab)
        ' Setting Checked raises CheckedChanged when the value really changes. Any handlers on
        ' these boxes therefore run during this call.
        CheckBoxNiveau2.Checked = False
        Dim CheckBoxNiveau3 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau3" & Tab)
        CheckBoxNiveau3.Checked = False
        'faire disparaitre les labelniveau3 et les risume
        Dim LabelNiveau3 As Label = GroupBoxCouche.Controls("Label1Niveau3" & Tab)
        LabelNiveau3.Visible = False
        LabelNiveau3 = GroupBoxCouche.Controls("Label2Niveau3" & Tab)
        LabelNiveau3.Visible = False
        'faire disparaitre le nom de l'enrobe 
        Dim LabelEnrobe As Label = GroupBoxCouche.Controls("LabelNiveau2NomEnrobe" & Tab)
        Dim ComboboxEnrobe As ComboBox = GroupBoxCouche.Controls("ComboboxNiveau2NomEnrobe" & Tab)
        LabelEnrobe.Visible = False
        ComboboxEnrobe.Visible = False
    End Sub
    ''' <summary>
    ''' This switcher is the mirror of the level-1 one: level-2 HS/Wit choices are shown, level-1
    ''' ones are hidden and cleared. The enrobe name label and combo are shown, because level 2
    ''' picks a named row of Enrobe.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau2(ByVal Tab As String)
        Dim GroupBoxCouche As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        'faire apparaitre bouton Hs et wit
        Dim RadioButtonInerpolation As RadioButton = GroupBoxCouche.Controls("RadioButtonNiveau2HS" & Tab)
        RadioButtonInerpolation.Visible = True
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau2Wit" & Tab)
        RadioButtonInerpolation.Visible = True
        'faire disparaitre le 1 et le 3
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau1HS" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau1Wit" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False

        'vider les checkbox et les actions associées
        Dim CheckBoxNiveau2 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau1" & Tab)
        CheckBoxNiveau2.Checked = False
        Dim CheckBoxNiveau3 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau3" & Tab)
        CheckBoxNiveau3.Checked = False
        'faire disparaitre les labelniveau3 et les risume
        Dim LabelNiveau3 As Label = GroupBoxCouche.Controls("Label1Niveau3" & Tab)
        LabelNiveau3.Visible = False
        LabelNiveau3 = GroupBoxCouche.Controls("Label2Niveau3" & Tab)
        LabelNiveau3.Visible = False
        'faire apparaitre le nom de l'enrobe 
        Dim LabelEnrobe As Label = GroupBoxCouche.Controls("LabelNiveau2NomEnrobe" & Tab)
        Dim ComboboxEnrobe As ComboBox = GroupBoxCouche.Controls("ComboboxNiveau2NomEnrobe" & Tab)
        LabelEnrobe.Visible = True
        ComboboxEnrobe.Visible = True
    End Sub
    ''' <summary>
    ''' At level 3, all four HS/Wit radio buttons are hidden and unchecked. Only the two level-3
    ''' labels are shown.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau3(ByVal Tab As String)
        Dim GroupBoxCouche As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        'faire disparaitre les boutons Hs et wit
        Dim RadioButtonInerpolation As RadioButton = GroupBoxCouche.Controls("RadioButtonNiveau2HS" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau2Wit" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False
        'faire disparaitre le 1 et le 2
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau1HS" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False
        RadioButtonInerpolation = GroupBoxCouche.Controls("RadioButtonNiveau1Wit" & Tab)
        RadioButtonInerpolation.Visible = False
        RadioButtonInerpolation.Checked = False
        'vider les checkbox et les actions associées
        Dim CheckBoxNiveau1 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau1" & Tab)
        ' Levels 1 and 2 are cleared, and CheckBoxNiveau3 keeps its state.
        CheckBoxNiveau1.Checked = False
        Dim CheckBoxNiveau2 As CheckBox = GroupBoxCouche.Controls("CheckBoxNiveau2" & Tab)
        CheckBoxNiveau2.Checked = False
        'faire apparaitre les labelniveau3 et les risume
        Dim LabelNiveau3 As Label = GroupBoxCouche.Controls("Label1Niveau3" & Tab)
        LabelNiveau3.Visible = True
        LabelNiveau3 = GroupBoxCouche.Controls("Label2Niveau3" & Tab)
        LabelNiveau3.Visible = True

        'faire disparaitre le nom de l'enrobe 
        Dim LabelEnrobe As Label = GroupBoxCouche.Controls("LabelNiveau2NomEnrobe" & Tab)
        Dim ComboboxEnrobe As ComboBox = GroupBoxCouche.Controls("ComboboxNiveau2NomEnrobe" & Tab)
        LabelEnrobe.Visible = False
        ComboboxEnrobe.Visible = False

    End Sub
    ''' <summary>
    ''' The type and grade combo boxes get plain string items, taken from two queries on
    ''' Base_donnee.Enrobe. Their old bindings and items are dropped first. The lists are not bound,
    ''' so picking an entry moves no CurrencyManager.
    ''' </summary>
    Private Sub DeterminerParametretypeEnrobeEtGrade(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)

        Dim GroupBoxEnrobe As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriété" & Tab)

        'rempli la combobox
        Dim ComboBoxTypeEnrobe As ComboBox = GroupBoxEnrobe.Controls("ComboBoxEnrobé" & Tab)
        ComboBoxTypeEnrobe.DataBindings.Clear()
        ComboBoxTypeEnrobe.Items.Clear()
        EnrobeTableAdapter.Fill(Base_donnee.Enrobe)

        ' With EnforceConstraints False, the next fills can load rows that break the table's key
        ' or non-null rules without throwing ConstraintException. It is still False when this
        ' method returns.
        Base_donnee.Enrobe.Clear()
        Base_donnee.EnforceConstraints = False
        EnrobeTableAdapter.FillByTypeEnrobe(Base_donnee.Enrobe)
        ComboBoxTypeEnrobe.DataBindings.Clear()
        Dim NBrow As Integer = Base_donnee.Enrobe.Count
        Dim Typeenrobe As String

        ComboBoxTypeEnrobe.Items.Clear()
        ' One item is added per returned row, in row order. A query with no rows leaves the list
        ' empty.
        For i = 0 To NBrow - 1
            Typeenrobe = Base_donnee.Enrobe.ElementAt(i).TypeEnrobe
            ComboBoxTypeEnrobe.Items.AddRange(New Object() {Typeenrobe})

        Next

        ' The variable is reused for the grade combo. FillByTypeGrade fills the same Enrobe table,
        ' so after this line that table holds the grade query's rows, not the type rows.
        ComboBoxTypeEnrobe = GroupBoxEnrobe.Controls("ComboBoxBitume" & Tab)
        EnrobeTableAdapter.FillByTypeGrade(Base_donnee.Enrobe)
        ComboBoxTypeEnrobe.DataBindings.Clear()
        NBrow = Base_donnee.Enrobe.Count
        ComboBoxTypeEnrobe.Items.Clear()
        Dim Bitume As String
        For i = 0 To NBrow - 1
            Bitume = Base_donnee.Enrobe.ElementAt(i).GradeBitume
            ComboBoxTypeEnrobe.Items.AddRange(New Object() {Bitume})

        Next
        ' The limit check runs last, after both lists have been rebuilt.
        VerifierEpaisseurLimiteCouche(Tab)
    End Sub
    ''' <summary>
    ''' This needs the type and grade combos to hold a choice already, because their Text is the
    ''' filter. After it, Enrobe holds only the matching rows, and the level-2 name combo steps
    ''' through them.
    ''' </summary>
    Private Sub DeterminerParametreMateriauEnrobe(ByVal Tab As String, ByVal Base_donnee As BD_renriLioDataSet)
        Dim Typeenrobe, GradeBitume As String
        ' The key is read from its fourth character on and must parse as an integer. For example
        ' "Tab7" gives 7 and "Tab10" gives 10. Any other suffix makes CInt throw. NCouche indexes
        ' the Va, Vb and thickness-limit arrays.
        Dim NCouche As Integer = CInt(Mid(Tab, 4))
        Dim GroupBoxCouche As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxPropriété" & Tab)
        Typeenrobe = CType(GroupBoxCouche.Controls("ComboBoxEnrobé" & Tab), ComboBox).Text
        GradeBitume = CType(GroupBoxCouche.Controls("ComboBoxBitume" & Tab), ComboBox).Text
        ' The table is refilled with the rows matching both the type text and the grade text.
        ' Every binding below reads from this filtered set.
        EnrobeTableAdapter.FillByNomEtType(Base_donnee.Enrobe, Typeenrobe, GradeBitume)

        Dim ComboBoxTypeEnrobe As Windows.Forms.ComboBox
        Dim TextBoxCoeffNiveau2 As Windows.Forms.TextBox
        GroupBoxCouche = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        'niveau2
        ComboBoxTypeEnrobe = GroupBoxCouche.Controls("ComboBoxNiveau2NomEnrobe" & Tab)
        ComboBoxTypeEnrobe.DataBindings.Clear()
        ' The source is the Enrobe table, the same source as the text
        ' boxes below. So they all share one CurrencyManager, and picking a name in this combo box
        ' moves every bound coefficient box to that row.
        ComboBoxTypeEnrobe.DataSource = Base_donnee.Enrobe
        ComboBoxTypeEnrobe.DisplayMember = "NomEnrobe"

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Delta" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        ' The True argument turns on formatting. Cell values are then shown as text, and typed
        ' text is parsed back, using the current culture.
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "DeltaWit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Alpha" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "AlphaWit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Beta" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "BetaWit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Coeffa1" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "a1Wit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Coeffa2" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "a2Wit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Gamma" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "GamaWit", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Coeffa1HS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "a1HS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2Coeffa2HS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "a2HS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2DeltaHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "DeltaHS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2EinfHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "EinfHS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2EoHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "E0HS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2hHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "hHS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2kHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "kHS", True))

        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau2TauHS" & Tab)
        TextBoxCoeffNiveau2.DataBindings.Clear()
        TextBoxCoeffNiveau2.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "TauxHS", True))
        'préparation des CiloStuc
        TextBoxVa.DataBindings.Clear()
        ' TextBoxVa and TextBoxVb are single form-level boxes, not per-tab ones. Each call rebinds
        ' them to this layer's table, so they show the row of whichever layer ran last.
        TextBoxVa.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "Va", True))
        TextBoxVb.DataBindings.Clear()
        TextBoxVb.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "Vb", True))
        ' The value is copied out right after binding. If the box is empty, the earlier
        ' Va(NCouche) is kept. Text that CDbl cannot parse throws.
        If Not TextBoxVa.Text = "" Then
            Va(NCouche) = CDbl(TextBoxVa.Text)
        End If
        If Not TextBoxVb.Text = "" Then
            Vb(NCouche) = CDbl(TextBoxVb.Text)
        End If
        'epaisseur limite de couches
        TextBoxHmin.DataBindings.Clear()
        TextBoxHmin.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "Hmin", True))
        TextBoxHmax.DataBindings.Clear()
        TextBoxHmax.DataBindings.Add(New Binding("Text", Base_donnee.Enrobe, "Hmax", True))
        ' 40 and 120 are the fallbacks for any type not listed below, and for when the matching
        ' Hmin or Hmax cell is empty.
        EpaisseurCoucheMini(NCouche) = 40
        EpaisseurCoucheMax(NCouche) = 120
        ' With no Hmin in the row, the minimum comes from an exact match on the type text.
        ' Example: "ESG-14" gives 60 and "GB-20" gives 80, while an unlisted type keeps 40.
        If TextBoxHmin.Text = "" Then
            If Typeenrobe = "GB-20" Then
                EpaisseurCoucheMini(NCouche) = 80
            End If
            If Typeenrobe = "ESG-14" Then
                EpaisseurCoucheMini(NCouche) = 60
            End If
            If Typeenrobe = "ESG-10" Then
                EpaisseurCoucheMini(NCouche) = 40
            End If
            If Typeenrobe = "EG-10" Then
                EpaisseurCoucheMini(NCouche) = 40
            End If
            If Typeenrobe = "EGA-10" Then
                EpaisseurCoucheMini(NCouche) = 40
            End If
            If Typeenrobe = "SMA-10" Then
                EpaisseurCoucheMini(NCouche) = 25
            End If
            If Typeenrobe = "EGM-10" Then
                EpaisseurCoucheMini(NCouche) = 30
            End If
            ' This test repeats the one above and runs after it, so "EGM-10" ends with a minimum
            ' of 20.
            If Typeenrobe = "EGM-10" Then
                EpaisseurCoucheMini(NCouche) = 20
            End If
            If Typeenrobe = "EC-10" Then
                EpaisseurCoucheMini(NCouche) = 10
            End If
            If Typeenrobe = "EC-5" Then
                EpaisseurCoucheMini(NCouche) = 25
            End If
            If Typeenrobe = "ECF" Then
                EpaisseurCoucheMini(NCouche) = 7
            End If
        Else
            ' The text is converted implicitly to the array's element type. Text that is not
            ' numeric throws at this assignment.
            EpaisseurCoucheMini(NCouche) = TextBoxHmin.Text
        End If

        ' The maximum works the same way. Example: "ESG-14" gives 80 and "SMA-10" gives 50, while
        ' an unlisted type keeps 120.
        If TextBoxHmax.Text = "" Then
            If Typeenrobe = "GB-20" Then
                EpaisseurCoucheMax(NCouche) = 120
            End If
            If Typeenrobe = "ESG-14" Then
                EpaisseurCoucheMax(NCouche) = 80
            End If
            If Typeenrobe = "ESG-10" Then
                EpaisseurCoucheMax(NCouche) = 70
            End If
            If Typeenrobe = "EG-10" Then
                EpaisseurCoucheMax(NCouche) = 60
            End If
            If Typeenrobe = "EGA-10" Then
                EpaisseurCoucheMax(NCouche) = 70
            End If
            If Typeenrobe = "SMA-10" Then
                EpaisseurCoucheMax(NCouche) = 50
            End If
            If Typeenrobe = "EGM-10" Then
                EpaisseurCoucheMax(NCouche) = 50
            End If
            ' This runs after the previous "EGM-10" test, so the maximum for that type ends at 40.
            If Typeenrobe = "EGM-10" Then
                EpaisseurCoucheMax(NCouche) = 40
            End If
            If Typeenrobe = "EC-10" Then
                EpaisseurCoucheMax(NCouche) = 30
            End If
            If Typeenrobe = "EC-5" Then
                EpaisseurCoucheMax(NCouche) = 60
            End If
            If Typeenrobe = "ECF" Then
                EpaisseurCoucheMax(NCouche) = 15
            End If
        Else
            ' An Hmax value in the row always replaces the type table, after the same implicit
            ' conversion.
            EpaisseurCoucheMax(NCouche) = TextBoxHmax.Text
        End If

        ' The check must follow the assignments above, so it compares against this layer's new
        ' minimum and maximum.
        VerifierEpaisseurLimiteCouche(Tab)
    End Sub
    ''' <summary>
    ''' Shows the eight level-1 Wit labels and the six coefficient text boxes of the given tab. It
    ''' only sets Visible to True, and nothing in it hides them again.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1Wit(ByVal Tab As String)
        Dim GroupBoxCouche As GroupBox = CType(TabCouche.Controls.Item(Tab), System.Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        'niveau1
        Dim LabelCoeffNiveau2 As Label = GroupBoxCouche.Controls("LabelNiveau1Alpha" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1Beta" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1Chiffre1" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1Chiffre2" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1Delta" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1LettreA2" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1LettreA" & Tab)
        LabelCoeffNiveau2.Visible = True
        LabelCoeffNiveau2 = GroupBoxCouche.Controls("LabelNiveau1Gamma" & Tab)
        LabelCoeffNiveau2.Visible = True

        Dim TextBoxCoeffNiveau2 As TextBox = GroupBoxCouche.Controls("TextBoxNiveau1Alpha" & Tab)
        TextBoxCoeffNiveau2.Visible = True
        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau1Beta" & Tab)
        TextBoxCoeffNiveau2.Visible = True
        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau1Coeffa1" & Tab)
        TextBoxCoeffNiveau2.Visible = True
        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau1Coeffa2" & Tab)
        TextBoxCoeffNiveau2.Visible = True
        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau1Delta" & Tab)
        TextBoxCoeffNiveau2.Visible = True
        TextBoxCoeffNiveau2 = GroupBoxCouche.Controls("TextBoxNiveau1Gamma" & Tab)
        TextBoxCoeffNiveau2.Visible = True
    End Sub
End Class
