' Rebuilds the fifth layer's property page on the structure form when the user picks a material,
' and sets that layer's thickness, Poisson and interface boxes. The choice is recognised by the
' combo's displayed text, in French or English, so renaming a list item without changing the
' matching strings here silently skips its branch. Each material branch stores new controls in
' form-level fields, hands them to a builder, then calls a loader that is given the page name
' "Tab5" and BD_renriLioDataSet5. The fields are shared with the rest of the class, so other code
' reaches these controls through them. The material tests are separate Ifs rather than an ElseIf
' chain, but the names are distinct, so at most one page builder runs per call.
Imports System.Data.OleDb 'Accès base de données
Imports OxyPlot
Imports OxyPlot.WindowsForms
Imports OxyPlot.Series
Imports OxyPlot.Axes
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports iTextSharp.text.pdf
Imports iTextSharp.text

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the fifth layer's property page whenever its material changes. The page is emptied
    ''' first, then one of four builders fills it (asphalt mix, granular material, soil or other layer). The
    ''' layer's thickness, Poisson and interface boxes then receive that material's defaults.
    ''' Removal disables and blanks them instead.
    ''' </summary>
    Private Sub ComboBoxCouche5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche5.SelectedIndexChanged
        'Créer un composant pour montrer qu'on change de couche
        ViderOnglet(CType(TabCouche.Controls("Tab5"), TabPage))
        ' The page's control collection is emptied directly after ViderOnglet, so each builder
        ' below starts from an empty page whatever that routine left behind.
        CType(Me.TabCouche.Controls("Tab5"), TabPage).Controls.Clear()
        ' SelectTab is zero-based, so index 4 brings the fifth page, the one being rebuilt, to the
        ' front while its content changes.
        TabCouche.SelectTab(4)
        ' The integer 1 converts implicitly to True. Poisson starts enabled here, and only the
        ' removal branch below turns it off again.
        NumericUpDownPoisson5.Enabled = 1
        ' Removal is recognised three ways: no selection, or the placeholder entry in either
        ' language. Or evaluates every test, so Text is read even when the index is already -1,
        ' which is harmless.
        If ComboBoxCouche5.SelectedIndex = -1 Or ComboBoxCouche5.Text = "(supprimer)" Or ComboBoxCouche5.Text = "(remove)" Then
            ' When the user picked the placeholder entry, the index is still 0 or more, so this
            ' assignment changes it and raises SelectedIndexChanged again. The handler then runs
            ' once more from the top with index -1 before this call continues. The nested run does
            ' not recurse further, because setting -1 again is no change and raises no event.
            ComboBoxCouche5.SelectedIndex = -1

            ' The integer 0 converts to False. The disabled boxes cannot be edited while the layer
            ' is absent.
            NumericUpDownEpaisseur5.Enabled = 0
            NumericUpDownPoisson5.Enabled = 0
            ' Zero must lie within each control's Minimum..Maximum, or the assignment throws.
            ' An "Other layer" choice leaves a 25 mm Minimum, which the 0 below would not fit.
            NumericUpDownEpaisseur5.Minimum = 0
            NumericUpDownEpaisseur5.Value = 0
            NumericUpDownEpaisseur5.BackColor = SystemColors.Control
            ' Using the same colour for foreground and background hides the zero, so a removed
            ' layer shows an empty-looking box rather than a value.
            NumericUpDownEpaisseur5.ForeColor = SystemColors.Control
            NumericUpDownPoisson5.Value = 0
            NumericUpDownPoisson5.BackColor = SystemColors.Control
            NumericUpDownPoisson5.ForeColor = SystemColors.Control
        Else
            ' Reached for every real choice, including "Other layer", so both boxes are editable
            ' before any branch sets their values.
            NumericUpDownEpaisseur5.Enabled = 1
            NumericUpDownPoisson5.Enabled = 1
            NumericUpDownEpaisseur5.BackColor = Color.White
            ' With foreground equal to background the digits stay invisible until a branch sets
            ' ForeColor to Black. The asphalt, granular and soil branches do that below.
            NumericUpDownEpaisseur5.ForeColor = Color.White

            NumericUpDownPoisson5.BackColor = Color.White
            NumericUpDownPoisson5.ForeColor = Color.White
        End If
        ' Both the French and English item texts are accepted. The Else of this If is the only
        ' reset of the thickness range, and it runs for every non-asphalt choice, including
        ' removal.
        If ComboBoxCouche5.Text = "Enrobé bitumineux" Or ComboBoxCouche5.Text = "Asphalt mixture" Then
            ' Every field used by the asphalt page gets a new instance before the builder runs, so
            ' the fields refer to the controls placed on the page rather than to those just
            ' cleared from it.
            GroupBoxPropriétéTab5 = New GroupBox
            LabelTypeEnrobéTab5 = New Label
            ComboBoxEnrobéTab5 = New ComboBox
            LabelTypeBitumeTab5 = New Label
            ComboBoxBitumeTab5 = New ComboBox
            GroupBoxProprieteMecaniqueEnrobeTab5 = New GroupBox
            LabelNiveau2NomEnrobeTab5 = New Label
            ComboBoxNiveau2NomEnrobeTab5 = New ComboBox

            Label2Niveau3Tab5 = New Label
            Label1Niveau3Tab5 = New Label
            'Paramètres du niveau 2 - Huet-Sayegh
            TextBoxNiveau2EoHSTab5 = New TextBox
            TextBoxNiveau2EinfHSTab5 = New TextBox
            TextBoxNiveau2DeltaHSTab5 = New TextBox
            TextBoxNiveau2kHSTab5 = New TextBox
            LabelNiveau2InifiniHSTab5 = New Label
            TextBoxNiveau2hHSTab5 = New TextBox
            LabelNiveau2EHSTab5 = New Label
            TextBoxNiveau2TauHSTab5 = New TextBox
            TextBoxNiveau2Coeffa2HSTab5 = New TextBox
            TextBoxNiveau2Coeffa1HSTab5 = New TextBox
            LabelNiveau2Chiffre2HSTab5 = New Label
            LabelNiveau2LettreA2HSTab5 = New Label
            LabelNiveau2Chiffre1HSTab5 = New Label
            LabelNiveau2LettreA1HSTab5 = New Label
            LabelNiveau2oHSTab5 = New Label
            LabelNiveau2TauHSTab5 = New Label
            LabelNiveau2hHSTab5 = New Label
            LabelNiveau2kHSTab5 = New Label
            LabelNiveau2DeltaHSTab5 = New Label
            LabelNiveau2EoHSTab5 = New Label

            'Paramètres du niveau 1 - Huet-Sayegh
            TextBoxNiveau1EoHSTab5 = New TextBox
            TextBoxNiveau1EinfHSTab5 = New TextBox
            TextBoxNiveau1DeltaHSTab5 = New TextBox
            TextBoxNiveau1kHSTab5 = New TextBox
            LabelNiveau1InifiniHSTab5 = New Label
            TextBoxNiveau1hHSTab5 = New TextBox
            LabelNiveau1EHSTab5 = New Label
            TextBoxNiveau1TauHSTab5 = New TextBox
            TextBoxNiveau1Coeffa2HSTab5 = New TextBox
            TextBoxNiveau1Coeffa1HSTab5 = New TextBox
            LabelNiveau1Chiffre2HSTab5 = New Label
            LabelNiveau1LettreA2HSTab5 = New Label
            LabelNiveau1Chiffre1HSTab5 = New Label
            LabelNiveau1LettreA1HSTab5 = New Label
            LabelNiveau1oHSTab5 = New Label
            LabelNiveau1TauHSTab5 = New Label
            LabelNiveau1hHSTab5 = New Label
            LabelNiveau1kHSTab5 = New Label
            LabelNiveau1DeltaHSTab5 = New Label
            LabelNiveau1EoHSTab5 = New Label

            'Paramètres du niveau 2 - Witczak
            TextBoxNiveau2Coeffa2Tab5 = New TextBox
            TextBoxNiveau1Coeffa2Tab5 = New TextBox
            TextBoxNiveau2Coeffa1Tab5 = New TextBox
            TextBoxNiveau1Coeffa1Tab5 = New TextBox
            TextBoxNiveau2GammaTab5 = New TextBox
            TextBoxNiveau2BetaTab5 = New TextBox
            TextBoxNiveau1GammaTab5 = New TextBox
            TextBoxNiveau2AlphaTab5 = New TextBox
            TextBoxNiveau1BetaTab5 = New TextBox
            TextBoxNiveau2DeltaTab5 = New TextBox

            TextBoxNiveau1AlphaTab5 = New TextBox
            LabelNiveau2Chiffre2Tab5 = New Label
            TextBoxNiveau1DeltaTab5 = New TextBox
            LabelNiveau2LettreA2Tab5 = New Label
            'Paramètres du niveau 1 - Witczak
            LabelNiveau1Chiffre2Tab5 = New Label
            LabelNiveau2Chiffre1Tab5 = New Label
            LabelNiveau1LettreA2Tab5 = New Label
            LabelNiveau2LettreATab5 = New Label
            LabelNiveau1Chiffre1Tab5 = New Label
            LabelNiveau2GammaTab5 = New Label
            LabelNiveau1LettreATab5 = New Label
            LabelNiveau2BetaTab5 = New Label
            LabelNiveau1GammaTab5 = New Label
            LabelNiveau2AlphaTab5 = New Label
            LabelNiveau1BetaTab5 = New Label
            LabelNiveau2DeltaTab5 = New Label
            LabelNiveau1AlphaTab5 = New Label
            RadioButtonNiveau2HSTab5 = New RadioButton
            LabelNiveau1DeltaTab5 = New Label
            RadioButtonNiveau2WitTab5 = New RadioButton
            RadioButtonNiveau1HSTab5 = New RadioButton
            RadioButtonNiveau1WitTab5 = New RadioButton

            CheckBoxNiveau3Tab5 = New CheckBox
            CheckBoxNiveau2Tab5 = New CheckBox
            CheckBoxNiveau1Tab5 = New CheckBox
            CheckBoxPoissonTab5 = New CheckBox

            GroupBoxCommentaireTab5 = New GroupBox
            LabelInfoMateriauFixeTab5 = New Label
            LabelInfoMateriauTab5 = New Label
            LabelWarningNumericTab5 = New Label
            ' Arguments are matched by position. Most are Labels or TextBoxes, so swapping two of
            ' the same type still compiles but wires a control to the wrong role. Any change to
            ' the builder's parameter list has to be mirrored here in exactly the same order.
            CreerTabEnrobe(Tab5,
                           GroupBoxPropriétéTab5,
                           LabelTypeEnrobéTab5,
                           ComboBoxEnrobéTab5,
                           LabelTypeBitumeTab5,
                           ComboBoxBitumeTab5,
                           GroupBoxProprieteMecaniqueEnrobeTab5,
                           LabelNiveau2NomEnrobeTab5,
                           ComboBoxNiveau2NomEnrobeTab5,
                           Label2Niveau3Tab5,
                           Label1Niveau3Tab5,
                           TextBoxNiveau2EoHSTab5,
                           TextBoxNiveau2EinfHSTab5,
                           TextBoxNiveau2DeltaHSTab5,
                           TextBoxNiveau2kHSTab5,
                           LabelNiveau2InifiniHSTab5,
                           TextBoxNiveau2hHSTab5,
                           LabelNiveau2EHSTab5,
                           TextBoxNiveau2TauHSTab5,
                           TextBoxNiveau2Coeffa2HSTab5,
                           TextBoxNiveau2Coeffa1HSTab5,
                           LabelNiveau2Chiffre2HSTab5,
                           LabelNiveau2LettreA2HSTab5,
                           LabelNiveau2Chiffre1HSTab5,
                           LabelNiveau2LettreA1HSTab5,
                           LabelNiveau2oHSTab5,
                           LabelNiveau2TauHSTab5,
                           LabelNiveau2hHSTab5,
                           LabelNiveau2kHSTab5,
                           LabelNiveau2DeltaHSTab5,
                           LabelNiveau2EoHSTab5,
                           TextBoxNiveau1EoHSTab5,
                           TextBoxNiveau1EinfHSTab5,
                           TextBoxNiveau1DeltaHSTab5,
                           TextBoxNiveau1kHSTab5,
                           LabelNiveau1InifiniHSTab5,
                           TextBoxNiveau1hHSTab5,
                           LabelNiveau1EHSTab5,
                           TextBoxNiveau1TauHSTab5,
                           TextBoxNiveau1Coeffa2HSTab5,
                           TextBoxNiveau1Coeffa1HSTab5,
                           LabelNiveau1Chiffre2HSTab5,
                           LabelNiveau1LettreA2HSTab5,
                           LabelNiveau1Chiffre1HSTab5,
                           LabelNiveau1LettreA1HSTab5,
                           LabelNiveau1oHSTab5,
                           LabelNiveau1TauHSTab5,
                           LabelNiveau1hHSTab5,
                           LabelNiveau1kHSTab5,
                           LabelNiveau1DeltaHSTab5,
                           LabelNiveau1EoHSTab5,
                           TextBoxNiveau2Coeffa2Tab5,
                           TextBoxNiveau1Coeffa2Tab5,
                           TextBoxNiveau2Coeffa1Tab5,
                           TextBoxNiveau1Coeffa1Tab5,
                           TextBoxNiveau2GammaTab5,
                           TextBoxNiveau2BetaTab5,
                           TextBoxNiveau1GammaTab5,
                           TextBoxNiveau2AlphaTab5,
                           TextBoxNiveau1BetaTab5,
                           TextBoxNiveau2DeltaTab5,
                           TextBoxNiveau1AlphaTab5,
                           LabelNiveau2Chiffre2Tab5,
                           TextBoxNiveau1DeltaTab5,
                           LabelNiveau2LettreA2Tab5,
                           LabelNiveau1Chiffre2Tab5,
                           LabelNiveau2Chiffre1Tab5,
                           LabelNiveau1LettreA2Tab5,
                           LabelNiveau2LettreATab5,
                           LabelNiveau1Chiffre1Tab5,
                           LabelNiveau2GammaTab5,
                           LabelNiveau1LettreATab5,
                           LabelNiveau2BetaTab5,
                           LabelNiveau1GammaTab5,
                           LabelNiveau2AlphaTab5,
                           LabelNiveau1BetaTab5,
                           LabelNiveau2DeltaTab5,
                           LabelNiveau1AlphaTab5,
                           RadioButtonNiveau2HSTab5,
                           LabelNiveau1DeltaTab5,
                           RadioButtonNiveau2WitTab5,
                           RadioButtonNiveau1HSTab5,
                           RadioButtonNiveau1WitTab5,
                           CheckBoxNiveau3Tab5,
                           CheckBoxNiveau2Tab5,
                           CheckBoxNiveau1Tab5,
                           CheckBoxPoissonTab5,
                            GroupBoxCommentaireTab5,
                            LabelInfoMateriauFixeTab5,
                            LabelInfoMateriauTab5,
                            LabelWarningNumericTab5,
                        BD_renriLioDataSet5
)

            ' Runs only after the builder has received the new controls. It gets the page by its
            ' name string, so renaming the Tab5 page breaks this lookup without a compile error.
            ' It uses the same dataset that was passed to the builder.
            DeterminerParametretypeEnrobeEtGrade("Tab5", BD_renriLioDataSet5)

            ' This branch does not reset Minimum or Maximum, so 100 must fit the range left by the
            ' previous choice. For example, after "Other layer" has left a Minimum of 25, the
            ' value 100 still fits.
            NumericUpDownEpaisseur5.Value = 100
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            ' Each material branch assigns the same regular 8.25-point font, so the thickness box
            ' looks the same whatever was shown before.
            NumericUpDownEpaisseur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' The Double literal converts to the control's Decimal Value. With DecimalPlaces set
            ' to 2 just below, it displays as 0.35 rather than being rounded on screen.
            NumericUpDownPoisson5.Value = 0.35
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False

            NumericUpDownPoisson5.DecimalPlaces = 2

            ' The interface box becomes editable with a starting value of 1. This branch sets no
            ' range for it, so 1 must already lie within its Minimum and Maximum.
            NumericUpDownInterface5.Value = 1
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2

            ' Asphalt thickness steps by 5 per arrow click. Every other choice gets steps of 10 in
            ' the Else below.
            NumericUpDownEpaisseur5.Increment = 5


            ' Set after the builder has received the checkbox. If that flips its state,
            ' CheckedChanged fires on a control already placed on the page.
            CheckBoxPoissonTab5.Checked = True
        Else
            ' Runs for granular, soil, other layer and removal alike. It comes before the "Other
            ' layer" branch, so that branch's own limits replace these. For example, switching
            ' from "Other layer" (Minimum 25) to soil first drops Minimum to 0, then the value 300
            ' is set within 0..3000.
            NumericUpDownEpaisseur5.Increment = 10
            NumericUpDownEpaisseur5.Minimum = 0
            NumericUpDownEpaisseur5.Maximum = 3000
        End If

        ' Same pattern as asphalt: fresh controls go into the fields, a builder places them, and a
        ' loader keyed by "Tab5" fills them from the dataset before the layer defaults are
        ' applied.
        If ComboBoxCouche5.Text = "Matériaux granulaire" Or ComboBoxCouche5.Text = "Granular material" Then
            'Created here

            GroupBoxCommentaireTab5 = New GroupBox
            LabelInfoMateriauFixeTab5 = New Label
            LabelInfoMateriauTab5 = New Label
            LabelWarningNumericTab5 = New Label

            ' The comment group and info labels above are shared names with the asphalt page.
            ' Re-creating them here makes the fields point at the granular page's instances.
            GroupBoxProprieteMecaniqueGranulaireTab5 = New GroupBox
            LabelNiveau2GranulaireDonneeTab5 = New Label
            ComboBoxNiveau2GranulaireDonneeTab5 = New ComboBox

            'Textbox affiché pour le niveau 1
            'Valeurs connues
            LabelNiveau1GranulaireK33DonneeTab5 = New Label
            LabelNiveau1GranulaireK3DonneeTab5 = New Label
            LabelNiveau1GranulaireK22DonneeTab5 = New Label
            LabelNiveau1GranulaireK2DonneeTab5 = New Label
            LabelNiveau1GranulaireK11DonneeTab5 = New Label
            LabelNiveau1GranulaireK1DonneeTab5 = New Label

            LabelNiveau1GranulaireK33LabTab5 = New Label
            LabelNiveau1GranulaireK3LabTab5 = New Label
            LabelNiveau1GranulaireK22LabTab5 = New Label
            LabelNiveau1GranulaireK2LabTab5 = New Label


            NumericUpDownNiveau3GranulaireTab5 = New NumericUpDown
            LabelNiveau3GranulaireModuleTab5 = New Label
            TextBoxNiveau2GranulaireCBRTab5 = New TextBox
            LabelNiveau2GranulaireCBRTab5 = New Label
            'Texte box affiché pour le niveau 2 - CBR
            TextBoxNiveau2GranulaireDensiteSecheTab5 = New TextBox
            TextBoxNiveau2GranulaireDensiteTab5 = New TextBox
            TextBoxNiveau2GranulaireCuTab5 = New TextBox
            TextBoxNiveau2GranulaireFineTab5 = New TextBox
            TextBoxNiveau2GranulaireDensiteGrainTab5 = New TextBox
            TextBoxNiveau2GranulaireWTab5 = New TextBox
            TextBoxNiveau2GranulaireWoptTab5 = New TextBox
            TextBoxNiveau2GranulaireSatTab5 = New TextBox
            LabelNiveau2GranulaireWTab5 = New Label
            LabelNiveau2GranulaireDensite4Tab5 = New Label
            LabelNiveau2GranulaireDensite1Tab5 = New Label
            LabelNiveau2GranulaireWoptTab5 = New Label
            LabelNiveau2GranulaireSatTab5 = New Label
            LabelNiveau2GranulaireDensite7Tab5 = New Label
            LabelNiveau2GranulaireFineTab5 = New Label
            LabelNiveau2GranulaireCuTab5 = New Label

            'Bouton radio niveau 2 CBR
            RadioButtonNiveau2CBRGranulaireTab5 = New RadioButton
            RadioButtonNiveau2MellizoGranulaireTab5 = New RadioButton
            'Texte box affiché pour le niveau 1 - CBR
            TextBoxNiveau1GranulaireK3DonneeTab5 = New TextBox
            TextBoxNiveau1GranulaireK2DonneeTab5 = New TextBox
            TextBoxNiveau1GranulaireK1DonneeTab5 = New TextBox
            ComboBoxNiveau1GranulaireTab5 = New ComboBox
            RadioButtonNiveau1DonneeGranulaireTab5 = New RadioButton
            RadioButtonNiveau1LabGranulaireTab5 = New RadioButton
            TextBoxNiveau1GranulaireK3LabTab5 = New TextBox
            TextBoxNiveau1GranulaireK2LabTab5 = New TextBox
            TextBoxNiveau1GranulaireK1LabTab5 = New TextBox
            LabelNiveau1GranulaireK11LabTab5 = New Label

            'Checkbox + Label pour les niveaux
            CheckBoxNiveau3GranulaireTab5 = New CheckBox
            CheckBoxNiveau2GranulaireTab5 = New CheckBox
            CheckBoxNiveau1GranulaireTab5 = New CheckBox
            LabelNiveau1GranulaireK1LabTab5 = New Label

            'Créer une fenêtre pour le matériau granulaire
            GroupBoxPropriétéGranulaireTab5 = New GroupBox
            ComboBoxGranulaireTab5 = New ComboBox
            LabelTypeGranulaireTab5 = New Label

            TextBoxNiveau2GranulaireAbsTab5 = New TextBox
            LabelNiveau2GranulaireAbsTab5 = New Label

            ' Positional arguments again. The order must follow CreerTabGranulaire's parameter
            ' list exactly, because many adjacent arguments share a type and a mix-up would not be
            ' caught at compile time.
            CreerTabGranulaire(Tab5,
                               GroupBoxPropriétéGranulaireTab5,
                               GroupBoxProprieteMecaniqueGranulaireTab5,
                               GroupBoxCommentaireTab5,
                               ComboBoxGranulaireTab5,
                               LabelTypeGranulaireTab5,
                                LabelNiveau2GranulaireDonneeTab5,
                               LabelNiveau1GranulaireK33DonneeTab5,
                               LabelNiveau1GranulaireK3DonneeTab5,
                               LabelNiveau1GranulaireK22DonneeTab5,
                               LabelNiveau1GranulaireK2DonneeTab5,
                               LabelNiveau1GranulaireK11DonneeTab5,
                               LabelNiveau1GranulaireK1DonneeTab5,
                               LabelNiveau1GranulaireK33LabTab5,
                               LabelNiveau1GranulaireK3LabTab5,
                               LabelNiveau1GranulaireK22LabTab5,
                               LabelNiveau1GranulaireK2LabTab5,
                               LabelNiveau3GranulaireModuleTab5,
                               LabelNiveau2GranulaireCBRTab5,
                               LabelNiveau2GranulaireWTab5,
                               LabelNiveau2GranulaireDensite4Tab5,
                               LabelNiveau2GranulaireDensite1Tab5,
                               LabelNiveau2GranulaireWoptTab5,
                               LabelNiveau2GranulaireSatTab5,
                               LabelNiveau2GranulaireDensite7Tab5,
                               LabelNiveau2GranulaireFineTab5,
                               LabelNiveau2GranulaireCuTab5,
                               LabelNiveau1GranulaireK11LabTab5,
                               LabelNiveau1GranulaireK1LabTab5,
                               ComboBoxNiveau2GranulaireDonneeTab5,
                               ComboBoxNiveau1GranulaireTab5,
                               TextBoxNiveau2GranulaireCBRTab5,
                               TextBoxNiveau2GranulaireDensiteSecheTab5,
                               TextBoxNiveau2GranulaireDensiteTab5,
                               TextBoxNiveau2GranulaireCuTab5,
                               TextBoxNiveau2GranulaireFineTab5,
                               TextBoxNiveau2GranulaireDensiteGrainTab5,
                               TextBoxNiveau2GranulaireWTab5,
                               TextBoxNiveau2GranulaireWoptTab5,
                               TextBoxNiveau2GranulaireSatTab5,
                               TextBoxNiveau1GranulaireK3DonneeTab5,
                               TextBoxNiveau1GranulaireK2DonneeTab5,
                               TextBoxNiveau1GranulaireK1DonneeTab5,
                               TextBoxNiveau1GranulaireK3LabTab5,
                               TextBoxNiveau1GranulaireK2LabTab5,
                               TextBoxNiveau1GranulaireK1LabTab5,
                               NumericUpDownNiveau3GranulaireTab5,
                               CheckBoxNiveau1GranulaireTab5,
                               CheckBoxNiveau2GranulaireTab5,
                               CheckBoxNiveau3GranulaireTab5,
                               RadioButtonNiveau2CBRGranulaireTab5,
                               RadioButtonNiveau2MellizoGranulaireTab5,
                               RadioButtonNiveau1DonneeGranulaireTab5,
                               RadioButtonNiveau1LabGranulaireTab5,
                               LabelInfoMateriauFixeTab5,
                               LabelInfoMateriauTab5,
                               LabelWarningNumericTab5,
                               TextBoxNiveau2GranulaireAbsTab5,
                               LabelNiveau2GranulaireAbsTab5)

            'Déterminer les paramètres mécanique et physique d'un matériaux granulaire
            DeterminerParametreMateriauGranulaire("Tab5", BD_renriLioDataSet5)

            ' Granular layers start at 300, which fits because the Else above has just set the
            ' range to 0..3000 with steps of 10.
            NumericUpDownEpaisseur5.Value = 300
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            NumericUpDownEpaisseur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            ' Poisson and its two decimal places are set the same way as for asphalt. The Poisson
            ' box's own range is not touched here.
            NumericUpDownPoisson5.Value = 0.35
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False


            NumericUpDownPoisson5.DecimalPlaces = 2


            ' The interface box is reset to 1 and made editable, the same starting state as for
            ' asphalt.
            NumericUpDownInterface5.Value = 1
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2

        End If

        ' Soil follows the granular pattern. The comment group and info label fields are again
        ' replaced, so they now refer to the soil page's controls.
        If ComboBoxCouche5.Text = "Sol" Or ComboBoxCouche5.Text = "Soil" Then
            'Created here
            GroupBoxCommentaireTab5 = New GroupBox
            LabelInfoMateriauFixeTab5 = New Label
            LabelInfoMateriauTab5 = New Label
            LabelWarningNumericTab5 = New Label

            GroupBoxProprieteMecaniqueSolTab5 = New GroupBox
            LabelNiveau2SolGeorgeTab5 = New Label
            ComboBoxNiveau2SolGeorgeTab5 = New ComboBox

            'Sol purement terrain
            LabelNiveau1SolTerrainDonneeTab5 = New Label
            ComboBoxNiveau1SolTerrainDonneeTab5 = New ComboBox
            'Sol purement labo
            LabelNiveau1SolLabTab5 = New Label
            ComboBoxNiveau1SolLabTab5 = New ComboBox

            'Niveau 2 - Sol Soto
            ButtonNiveau2SolbSotoTab5 = New Button
            LabelNiveau2SolbSotoTab5 = New Label
            TextBoxNiveau2SolModuleSotoTab5 = New TextBox
            TextBoxNiveau2SolSatSotoTab5 = New TextBox
            LabelNiveau2SolSatSotoTab5 = New Label
            TextBoxNiveau2SolFineSotoTab5 = New TextBox
            LabelNiveau2SolFineSotoTab5 = New Label

            LabelNiveau2SolModuleSotoTab5 = New Label

            RadioButtonNiveau2SotoSolTab5 = New RadioButton


            'Niveau 2 - Sol George
            TextBoxNiveau2SolRhodGeorgeTab5 = New TextBox
            TextBoxNiveau2SolRhodmaxGeorgeTab5 = New TextBox
            TextBoxNiveau2SolCuGeorgeTab5 = New TextBox
            TextBoxNiveau2SolFineGeorgeTab5 = New TextBox
            TextBoxNiveau2SolWGeorgeTab5 = New TextBox
            TextBoxNiveau2SolWoptGeorgeTab5 = New TextBox
            TextBoxNiveau2SolILGeorgeTab5 = New TextBox
            LabelNiveau2SolWGeorgeTab5 = New Label
            LabelNiveau2SolRhodGeorgeTab5 = New Label
            LabelNiveau2SolRhodmaxGeorgeTab5 = New Label
            LabelNiveau2SolWoptGeorgeTab5 = New Label
            LabelNiveau2SolILGeorgeTab5 = New Label
            LabelNiveau2SolFineGeorgeTab5 = New Label
            LabelNiveau2SolCuGeorgeTab5 = New Label

            'Niveau 2 - Sol CBR
            TextBoxNiveau2SolCBRTab5 = New TextBox
            LabelNiveau2SolCBRTab5 = New Label

            'Bouton radio niveau 2 Sol
            RadioButtonNiveau2CBRSolTab5 = New RadioButton
            RadioButtonNiveau2GeorgeSolTab5 = New RadioButton

            'Sol terrain 
            LabelNiveau1SolK22LabTab5 = New Label

            LabelNiveau1SolK11LabTab5 = New Label
            TextBoxNiveau1SolTerrainTab5 = New TextBox
            LabelNiveau1SolTerrainTab5 = New Label

            RadioButtonNiveau1TerrainSolTab5 = New RadioButton
            RadioButtonNiveau1LabSolTab5 = New RadioButton

            'Sol labo
            TextBoxNiveau1SolK2LabTab5 = New TextBox
            LabelNiveau1SolK2LabTab5 = New Label
            TextBoxNiveau1SolK1LabTab5 = New TextBox
            LabelNiveau1SolK1LabTab5 = New Label

            'Niveau 3
            NumericUpDownNiveau3SolModuleTab5 = New NumericUpDown
            LabelNiveau3SolModuleTab5 = New Label
            'Checkbox + Label pour les niveaux
            CheckBoxNiveau3SolTab5 = New CheckBox
            CheckBoxNiveau2SolTab5 = New CheckBox
            CheckBoxNiveau1SolTab5 = New CheckBox

            'Créer une fenêtre pour le sol
            GroupBoxPropriétéSolTab5 = New GroupBox
            ComboBoxSolTab5 = New ComboBox
            LabelTypeSolTab5 = New Label

            LabelNiveau2SolParametreBSotoTab5 = New Label
            TextBoNiveau2SolParametreBSotoTab5 = New TextBox

            TextBoxNiveau1SolK3LabTab5 = New TextBox
            LabelNiveau1SolK3LabTab5 = New Label
            LabelNiveau1SolK33LabTab5 = New Label

            ' CreerTabSol takes its arguments in its own order, which differs from the granular
            ' builder's (comment group first). Any edit must follow that builder's parameter list,
            ' not this list's visual grouping.
            CreerTabSol(Tab5,
                        GroupBoxCommentaireTab5,
                        GroupBoxProprieteMecaniqueSolTab5,
                        GroupBoxPropriétéSolTab5,
                        ComboBoxSolTab5,
                        LabelTypeSolTab5,
                        LabelNiveau2SolGeorgeTab5,
                        ComboBoxNiveau2SolGeorgeTab5,
                        LabelNiveau1SolTerrainDonneeTab5,
                        ComboBoxNiveau1SolTerrainDonneeTab5,
                        LabelNiveau1SolLabTab5,
                        ComboBoxNiveau1SolLabTab5,
                        ButtonNiveau2SolbSotoTab5,
                        LabelNiveau2SolbSotoTab5,
                        TextBoxNiveau2SolModuleSotoTab5,
                        TextBoxNiveau2SolSatSotoTab5,
                        LabelNiveau2SolSatSotoTab5,
                        TextBoxNiveau2SolFineSotoTab5,
                        LabelNiveau2SolFineSotoTab5,
                        LabelNiveau2SolModuleSotoTab5,
                        RadioButtonNiveau2SotoSolTab5,
                        TextBoxNiveau2SolRhodGeorgeTab5,
                        TextBoxNiveau2SolRhodmaxGeorgeTab5,
                        TextBoxNiveau2SolCuGeorgeTab5,
                        TextBoxNiveau2SolFineGeorgeTab5,
                        TextBoxNiveau2SolWGeorgeTab5,
                        TextBoxNiveau2SolWoptGeorgeTab5,
                        TextBoxNiveau2SolILGeorgeTab5,
                        LabelNiveau2SolWGeorgeTab5,
                        LabelNiveau2SolRhodGeorgeTab5,
                        LabelNiveau2SolRhodmaxGeorgeTab5,
                        LabelNiveau2SolWoptGeorgeTab5,
                        LabelNiveau2SolILGeorgeTab5,
                        LabelNiveau2SolFineGeorgeTab5,
                        LabelNiveau2SolCuGeorgeTab5,
                        TextBoxNiveau2SolCBRTab5,
                        LabelNiveau2SolCBRTab5,
                        RadioButtonNiveau2CBRSolTab5,
                        RadioButtonNiveau2GeorgeSolTab5,
                        LabelNiveau1SolK22LabTab5,
                        LabelNiveau1SolK11LabTab5,
                        TextBoxNiveau1SolTerrainTab5,
                        LabelNiveau1SolTerrainTab5,
                        RadioButtonNiveau1TerrainSolTab5,
                        RadioButtonNiveau1LabSolTab5,
                        TextBoxNiveau1SolK2LabTab5,
                        LabelNiveau1SolK2LabTab5,
                        TextBoxNiveau1SolK1LabTab5,
                        LabelNiveau1SolK1LabTab5,
                        NumericUpDownNiveau3SolModuleTab5,
                        LabelNiveau3SolModuleTab5,
                        CheckBoxNiveau3SolTab5,
                        CheckBoxNiveau2SolTab5,
                        CheckBoxNiveau1SolTab5,
                        LabelInfoMateriauFixeTab5,
                        LabelInfoMateriauTab5,
                        LabelWarningNumericTab5,
                        LabelNiveau2SolParametreBSotoTab5,
                        TextBoNiveau2SolParametreBSotoTab5,
                        TextBoxNiveau1SolK3LabTab5,
                        LabelNiveau1SolK3LabTab5,
                        LabelNiveau1SolK33LabTab5)
            'Déterminer les paramètres mécanique et physique d'un sol
            DeterminerParametreSol("Tab5", BD_renriLioDataSet5)

            ' Soil starts at the same 300 default thickness as granular material, within the
            ' 0..3000 range set by the Else above.
            NumericUpDownEpaisseur5.Value = 300
            NumericUpDownEpaisseur5.ReadOnly = False
            NumericUpDownEpaisseur5.ForeColor = Color.Black
            NumericUpDownEpaisseur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
            NumericUpDownPoisson5.Value = 0.35
            NumericUpDownPoisson5.ForeColor = Color.Black
            NumericUpDownPoisson5.ReadOnly = False

            NumericUpDownPoisson5.DecimalPlaces = 2

            NumericUpDownInterface5.Value = 1
            NumericUpDownInterface5.ReadOnly = False
            NumericUpDownInterface5.ForeColor = Color.Black
            NumericUpDownPoisson5.DecimalPlaces = 2
        End If
        ' Unlike the other branches, no new instances are assigned here. The existing field values
        ' are passed straight to CreerTabAutre.
        If ComboBoxCouche5.Text = "Autre Couche" Or ComboBoxCouche5.Text = "Other layer" Then
            CreerTabAutre(Tab5, GroupBoxTypeCoucheAutreTab5, GroupBoxProprieteCoucheAutreTab5, LabelAVenirTab5, PictureBoxAVenirTab5, RadioButtonCoucheRenforcementTab5, RadioButtonCoucheDrainanteTab5, RadioButtonCoucheIsolanteTab5, GroupBoxInformationTab5, LabelInformationLigne2Tab5, LabelInformationLigne1Tab5, LabelInformationDrenajeLigne1Tab5, ComboBoxAutreMateriauTab5, LabelAutreCoucheSelectionTab5, TextBoxKfTab5, TextBoxResistanceCTab5, LabelKfTab5, LabelResistanceCTab5, TextBoxKuTab5, TextBoxModuleCTab5, LabelKuTab5, LabelModuleCTab5, NumericUpDownEpaisseurIsolantTab5, LabelEpaisseurIsolantTab5, RadioButtonMethode1Tab5, RadioButtonMethode2Tab5, LabelMethodeProtectionTab5, TextBoxWTab5, TextBoxMasseVolumiqueTab5, TextBoxFineTab5, TextBoxSp0Tab5, TextBoxKsTab5, LabelAvgSR_SRrefTab5, TextAvgSR_SRrefTab5, Label_FPTab5, Label_EteTab5, Label_AutTab5, Label_TempsTab5, Label_SRrefTab5, Label_SRdefTab5, Label_GainTab5, Label_FactorS_sdrTab5, Label_FactorS_drTab5, Text_Temps_FPTab5, Text_Temps_EteTab5, Text_Temps_AutTab5, Text_SRref_FPTab5, Text_SRref_EteTab5, Text_SRref_AutTab5, Text_SRdef_FPTab5, Text_SRdef_EteTab5, Text_SRdef_AutTab5, Text_Gain_FPTab5, Text_Gain_EteTab5, Text_Gain_AutTab5, Text_FactorS_sdr_FPTab5, Text_FactorS_sdr_EteTab5, Text_FactorS_sdr_AutTab5, Text_FactorS_dr_FPTab5, Text_FactorS_dr_EteTab5, Text_FactorS_dr_AutTab5)
            ' The three layer boxes are handed to ProprieteCoucheAutre, so the "Other layer"
            ' thickness, Poisson and interface settings come from that routine rather than from
            ' inline assignments. This runs after the range reset above, so whatever limits it
            ' sets are the ones that stay.
            ProprieteCoucheAutre(NumericUpDownEpaisseur5, NumericUpDownPoisson5, NumericUpDownInterface5)
        End If

        ' This runs on every path except removal, so on removal the zero stays drawn in the
        ' Control color over a Control background.
        If NumericUpDownEpaisseur5.Enabled Then
            ' Replaces the White background set earlier with the system window colour for both
            ' boxes. The thickness box's Enabled state stands in for both, since the two are
            ' enabled and disabled together above.
            NumericUpDownEpaisseur5.BackColor = SystemColors.Window
            NumericUpDownPoisson5.BackColor = SystemColors.Window
        End If
    End Sub
End Class
