' Shows and hides the input controls of one layer tab so that only the fields for the selected
' property level and mode are on screen. Every method takes the key of a TabPage in TabCouche,
' finds a group box named by a fixed prefix plus that key, and reaches each child control by its
' own base name plus the same key. The routines pair up as show and hide for the Enrobe group box
' (levels 1 and 2, HS and Wit sets) and the Granulaire group box. All state lives in the controls'
' Visible, Checked and Text properties.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

#Region "Méthode pour faire apparaître les Module, Poisson, Fatigue et Xi0 des couches en fonction du type de matériau choisi "

    ''Méthode permettant de faire apparaître les cases des propriétés des couches de niveau1 en mode HS
    Private Sub FaireapparaitreCaseNiveau1HS(ByVal Tab As String)
        ' Resolves the Enrobe group box of the tab named by Tab. With Tab = "X", the page is
        ' TabCouche.Controls("X") and the group box is its child
        ' "GroupBoxProprieteMecaniqueEnrobeX". A key that is not found makes the string indexer
        ' return Nothing, so the next member access throws NullReferenceException. A control of
        ' another type makes CType throw InvalidCastException. Every method below opens with this
        ' same lookup.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)

        ' Shows the twelve level 1 HS labels; each key is the base name with the tab key appended,
        ' so LabelNiveau1EHS with Tab = "X" becomes "LabelNiveau1EHSX". Each line stands alone, so
        ' a lookup that fails part-way leaves the earlier controls already changed and the later
        ' ones untouched.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre1HS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre2HS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1DeltaHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1EHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1EoHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1hHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1InifiniHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1kHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA1HS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA2HS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1oHS" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1TauHS" & Tab), Label).Visible = True

        ' The eight HS input boxes are made visible with their Text left as it is.
        ' FaireDisparaitreCaseNiveau1HS empties them when it hides them, so after a hide-then-show
        ' cycle they come back blank.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa1HS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa2HS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1DeltaHS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EinfHS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EoHS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1hHS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1kHS" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1TauHS" & Tab), TextBox).Visible = True

    End Sub

    ''Méthode permettant de faire apparaître les cases des propriétés des couches de niveau2 en mode Wit
    Private Sub FaireApparaitreCaseNiveau2Wit(ByVal tab As String)
        ' Level 2 Wit shows eight labels and six text boxes: Alpha, Beta, Coeffa1, Coeffa2, Delta
        ' and Gamma. These names carry no HS suffix, which is what separates them from the level 2
        ' HS set handled by FaireapparaitreCaseNiveau2HS and FaireDisparaitreCaseNiveau2HS.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Alpha" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Beta" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre1" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre2" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Delta" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA2" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Gamma" & tab), Label).Visible = True

        ' The text boxes are only made visible. Whatever they held when
        ' FaireDisparaitreCaseNiveau2Wit hid them is shown again, because that method does not
        ' clear them.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Alpha" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Beta" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa1" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa2" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Delta" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Gamma" & tab), TextBox).Visible = True

    End Sub

    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau1 en mode Wit
    Private Sub FaireDisparaitreCaseNiveau1Wit(ByVal Tab As String)
        ' Hides the level 1 Wit set. It uses the same eight label names and six box names as the
        ' level 2 Wit set, with Niveau1 in place of Niveau2.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), GroupBox)

        ' Labels are only hidden; they hold no user input, so there is nothing to clear.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Alpha" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Beta" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre1" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre2" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Delta" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA2" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Gamma" & Tab), Label).Visible = False

        ' Each level 1 Wit box is both hidden and emptied, unlike the level 2 hide routines, which
        ' keep the text. A value typed before switching away is therefore lost, and the box
        ' reappears blank. Each With block evaluates the lookup and the cast once per box.
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Alpha" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Beta" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa1" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa2" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Delta" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Gamma" & Tab), TextBox)
            .Visible = False
            .Text = ""
        End With


    End Sub

    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau1 en mode HS
    Private Sub FaireDisparaitreCaseNiveau1HS(ByVal tab As String)
        ' Turns off the same twelve labels and eight boxes that FaireapparaitreCaseNiveau1HS turns
        ' on, keyed the same way. The two name lists must stay identical: a name added to one and
        ' not the other would leave that control stuck visible or stuck hidden.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre1HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1Chiffre2HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1DeltaHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1EHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1EoHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1hHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1InifiniHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1kHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA1HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1LettreA2HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1oHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau1TauHS" & tab), Label).Visible = False

        ' As in the level 1 Wit routine, each HS box loses its Text as well as its visibility.
        ' Level 1 values therefore never survive a change of mode, while level 2 values do.
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa1HS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1Coeffa2HS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1DeltaHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EinfHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1EoHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1hHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1kHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With
        With CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau1TauHS" & tab), TextBox)
            .Visible = False
            .Text = ""
        End With

    End Sub

    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau2 en mode Wit
    Private Sub FaireDisparaitreCaseNiveau2Wit(ByVal tab As String)
        ' Hides the level 2 Wit labels and boxes without touching Text. The values stay in the
        ' controls while they are hidden and reappear when FaireApparaitreCaseNiveau2Wit runs
        ' again.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Alpha" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Beta" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre1" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre2" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Delta" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA2" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Gamma" & tab), Label).Visible = False

        ' Only Visible is set here, which is the one difference from
        ' FaireDisparaitreCaseNiveau1Wit's handling of the matching level 1 boxes.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Alpha" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Beta" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa1" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa2" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Delta" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Gamma" & tab), TextBox).Visible = False

    End Sub


    ''Méthode permettant de faire apparaître les cases des propriétés des couches de niveau2 en mode HS
    Private Sub FaireapparaitreCaseNiveau2HS(ByVal tab As String)
        ' Level 2 HS uses the same twelve-label, eight-box layout as level 1 HS, with Niveau2 in
        ' each base name. With tab = "X", the first label looked up is "LabelNiveau2Chiffre1HSX".
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre1HS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre2HS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2DeltaHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2EHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2EoHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2hHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2InifiniHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2kHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA1HS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA2HS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2oHS" & tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2TauHS" & tab), Label).Visible = True

        ' The boxes are shown with their current Text, since FaireDisparaitreCaseNiveau2HS never
        ' clears them.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa1HS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa2HS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2DeltaHS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2EinfHS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2EoHS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2hHS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2kHS" & tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2TauHS" & tab), TextBox).Visible = True

    End Sub

    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau2 en mode HS
    Private Sub FaireDisparaitreCaseNiveau2HS(ByVal tab As String)
        ' Hides every control that FaireapparaitreCaseNiveau2HS shows, in the same order, and
        ' leaves the eight boxes' Text in place.
        Dim GroupBoxProprieteMecaniqueEnrobe As GroupBox = CType(CType(TabCouche.Controls(tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre1HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2Chiffre2HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2DeltaHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2EHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2EoHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2hHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2InifiniHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2kHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA1HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2LettreA2HS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2oHS" & tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("LabelNiveau2TauHS" & tab), Label).Visible = False

        ' Visible only; keeping the Text is what lets level 2 HS values come back after a switch
        ' to Wit and back.
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa1HS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2Coeffa2HS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2DeltaHS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2EinfHS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2EoHS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2hHS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2kHS" & tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueEnrobe.Controls("TextBoxNiveau2TauHS" & tab), TextBox).Visible = False

    End Sub

    ''Méthode permettant de faire apparaître les cases du niveau1 Granulaire pour les cases se trouvant dans les TabPage
    Private Sub FaireApparaitreBoutonNiveau1Granulaire(ByVal Tab As String)
        ' The K1/K2/K3 Lab inputs are made visible first, then the rest of the Granulaire group
        ' box is set for level 1. The called method resolves the tab and group box itself, so the
        ' group box is looked up twice.
        FaireApparaitreCaseNiveau1LabGranulaire(Tab)


        ' Level 1 hides all three radio buttons. Mellizo and CBR are also unchecked, so neither is
        ' preselected when level 2 shows them again. The Donnee radio is only hidden here, not
        ' unchecked.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton).Visible = False
        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), RadioButton)
            .Visible = False
            .Checked = False
        End With
        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2CBRGranulaire" & Tab), RadioButton)
            .Visible = False
            .Checked = False
        End With
        ' Unchecks the level 2 and level 3 check boxes and leaves CheckBoxNiveau1Granulaire alone,
        ' so at most one level box remains checked after this call. Setting Checked to False on a
        ' box that was checked raises its CheckedChanged event, so any handler wired to it runs
        ' before this method returns.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau3Granulaire" & Tab), CheckBox).Checked = False
        ' The level 3 modulus label and NumericUpDown are hidden; the NumericUpDown keeps its
        ' Value.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau3GranulaireModule" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("NumericUpDownNiveau3Granulaire" & Tab), NumericUpDown).Visible = False


    End Sub

    ''Méthode permettant de faire apparaître les cases du niveau2 Granulaire pour les cases se trouvant dans les TabPage
    Private Sub FaireApparaitreBoutonNiveau2Granulaire(ByVal Tab As String)
        ' Level 2 shows all three radio buttons. The Donnee radio is unchecked as it appears.
        ' Mellizo and CBR keep whatever Checked state they had, which is False after a pass
        ' through level 1 or level 3, since both of those uncheck them.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)


        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton)
            .Visible = True
            .Checked = False
        End With

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), RadioButton).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2CBRGranulaire" & Tab), RadioButton).Visible = True
        ' Unchecks the level 1 and level 3 boxes and leaves level 2 untouched, the same
        ' one-box-at-a-time rule as the other two Bouton methods. The level 3 modulus input is
        ' also hidden. The K Lab and K Donnee inputs are not changed by this method.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau1Granulaire" & Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau3Granulaire" & Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau3GranulaireModule" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("NumericUpDownNiveau3Granulaire" & Tab), NumericUpDown).Visible = False

    End Sub

    ''Méthode permettant de faire apparaître les cases du niveau3 Granulaire pour les cases se trouvant dans les TabPage
    Private Sub FaireApparaitreBoutonNiveau3Granulaire(ByVal Tab As String)
        ' Level 3 replaces the radio choices with a single modulus entry. All three radios are
        ' hidden and unchecked, so returning to level 2 shows them with none selected.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), RadioButton)
            .Visible = False
            .Checked = False
        End With
        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), RadioButton)
            .Visible = False
            .Checked = False
        End With
        With CType(GroupBoxProprieteMecaniqueGranulaire.Controls("RadioButtonNiveau2CBRGranulaire" & Tab), RadioButton)
            .Visible = False
            .Checked = False
        End With
        ' The level 1 and level 2 boxes are unchecked, leaving only level 3; then the modulus
        ' label and NumericUpDown become visible. The unchecks can raise CheckedChanged handlers
        ' before the modulus input appears.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau1Granulaire" & Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("CheckBoxNiveau2Granulaire" & Tab), CheckBox).Checked = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau3GranulaireModule" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("NumericUpDownNiveau3Granulaire" & Tab), NumericUpDown).Visible = True

    End Sub

    ''Méthode permettant de faire apparaître les cases des propriétés des couches de niveau1 Granulaire de type K1, K2, K3... pour les cases se trouvant dans les TabPage
    Private Sub FaireApparaitreCaseNiveau1LabGranulaire(ByVal Tab As String)
        ' Shows six labels but only three text boxes: the K11, K22 and K33 labels appear beside
        ' the K1, K2 and K3 inputs and have no box of their own.
        ' FaireApparaitreBoutonNiveau1Granulaire calls this before it adjusts the radios and check
        ' boxes.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK1Lab" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK2Lab" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK3Lab" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK11Lab" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK22Lab" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK33Lab" & Tab), Label).Visible = True

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK1Lab" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK2Lab" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK3Lab" & Tab), TextBox).Visible = True

    End Sub

    ''Méthode permettant de faire apparaître les cases des propriétés des couches de niveau1 Granulaire du mode de donnée pour les cases se trouvant dans les TabPage
    Private Sub FaireApparaitreCaseNiveau1DonneeGranulaire(ByVal Tab As String)
        ' Shows the Donnee counterpart of the Lab set: the same six-label, three-box pattern with
        ' Donnee in place of Lab, plus ComboBoxNiveau1Granulaire, which only the Donnee set
        ' includes.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK1Donnee" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK2Donnee" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK3Donnee" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK11Donnee" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK22Donnee" & Tab), Label).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK33Donnee" & Tab), Label).Visible = True

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), TextBox).Visible = True
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), TextBox).Visible = True
        ' The combo box is made visible without changing its items or its selection.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("ComboBoxNiveau1Granulaire" & Tab), ComboBox).Visible = True

    End Sub


    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau1 Granulaire de type K1, K2, K3... pour les cases se trouvant dans les TabPage
    Private Sub FaireDisparaitreCaseNiveau1LabGranulaire(ByVal Tab As String)
        ' Hides exactly the nine controls that FaireApparaitreCaseNiveau1LabGranulaire shows. The
        ' Text of the K inputs is kept, unlike in the level 1 Enrobe hide routines.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK1Lab" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK2Lab" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK3Lab" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK11Lab" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK22Lab" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK33Lab" & Tab), Label).Visible = False

        ' Visible only, so K1 to K3 Lab values typed earlier are still present the next time the
        ' set is shown.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK1Lab" & Tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK2Lab" & Tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK3Lab" & Tab), TextBox).Visible = False

    End Sub


    ''Méthode permettant de faire disparaître les cases des propriétés des couches de niveau1 Granulaire du mode de donnée pour les cases se trouvant dans les TabPage
    Private Sub FaireDisparaitreCaseNiveau1DonneeGranulaire(ByVal Tab As String)
        ' Hides the nine Donnee controls plus the combo box. Neither the boxes' Text nor the combo
        ' box's selection is reset, so they reappear unchanged.
        Dim GroupBoxProprieteMecaniqueGranulaire As GroupBox = CType(CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), GroupBox)

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK1Donnee" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK2Donnee" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK3Donnee" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK11Donnee" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK22Donnee" & Tab), Label).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("LabelNiveau1GranulaireK33Donnee" & Tab), Label).Visible = False

        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab), TextBox).Visible = False
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab), TextBox).Visible = False
        ' The combo box is hidden along with the Donnee boxes, keeping this routine the exact
        ' inverse of FaireApparaitreCaseNiveau1DonneeGranulaire.
        CType(GroupBoxProprieteMecaniqueGranulaire.Controls("ComboBoxNiveau1Granulaire" & Tab), ComboBox).Visible = False
    End Sub


#End Region


End Class
