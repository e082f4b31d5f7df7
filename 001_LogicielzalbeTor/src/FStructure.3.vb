' Shows and hides named groups of labels, text boxes and selectors on the layer tab pages of the
' form, reaching every control by its name at run time rather than through a field. Every method
' takes a tab name that does two jobs: it picks the TabPage out of TabCouche.Controls, and it is
' appended to each group box name and child control name, so one routine serves every layer page
' built with the same naming scheme. The Enrobe group box methods show or hide the Niveau1 and
' Niveau2 sets, with HS and Wit variants addressing differently named controls. The Granulaire
' methods switch that group box between three levels by toggling radio buttons, check boxes and a
' numeric field, and the level 1 switch first calls the Lab show routine. No fields are kept; the
' only state is the Visible, Text and Checked values of the controls themselves.
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the Niveau1 HS set of the Enrobe group box visible: twelve labels, then eight text
    ''' boxes. Each name is built by suffixing the tab name, so with Tab = "Couche2" the page is
    ''' TabCouche.Controls("Couche2"), the group box is "GroupBoxProprieteMecaniqueEnrobeCouche2"
    ''' and the first label is "LabelNiveau1Chiffre1HSCouche2". Only Visible changes; any text left
    ''' in the boxes shows again as it was. FaireDisparaitreCaseNiveau1HS undoes this and also
    ''' empties the boxes.
    ''' </summary>
    Private Sub FaireapparaitreCaseNiveau1HS(Tab As String)
        ' The string indexer of ControlCollection looks only at direct children and returns
        ' Nothing when no name matches, so a missing page, group box or control makes the member
        ' access throw NullReferenceException. Because each line repeats the whole lookup, a
        ' failure partway leaves the earlier controls already shown.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre1HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre2HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1DeltaHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1EHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1EoHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1hHS" & Tab).Visible = True
        ' The name is matched as written here, so it has to agree with the designer name; the
        ' ControlCollection key lookup ignores case, but every other character must be the same.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1InifiniHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1kHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA1HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA2HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1oHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1TauHS" & Tab).Visible = True

        ' Controls is typed as Control, and Visible is declared on Control, so no cast to TextBox
        ' is needed for these assignments.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa1HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa2HS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1DeltaHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1EinfHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1EoHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1hHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1kHS" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1TauHS" & Tab).Visible = True
    End Sub

    ''' <summary>
    ''' Makes the Niveau2 Wit set of the Enrobe group box visible: eight labels, then six text
    ''' boxes. Unlike the HS routines, these names carry no HS part, only the tab suffix, so with
    ''' Tab = "Couche1" the first label is "LabelNiveau2AlphaCouche1".
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau2Wit(tab As String)
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Alpha" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Beta" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre1" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre2" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Delta" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA2" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Gamma" & tab).Visible = True

        ' Text is left untouched, and FaireDisparaitreCaseNiveau2Wit does not clear it either, so
        ' values typed before a hide are shown again here.
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Alpha" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Beta" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa1" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa2" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Delta" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Gamma" & tab).Visible = True
    End Sub

    ''' <summary>
    ''' Hides the Niveau1 Wit set of the Enrobe group box: the eight labels only lose visibility,
    ''' while each of the six text boxes is both hidden and emptied. After this call, any code that
    ''' reads these boxes gets an empty string, not the value that was typed before the hide.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1Wit(Tab As String)
        ' Same lookup chain as above: a name missing on this page throws NullReferenceException,
        ' and the labels handled before it stay hidden.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Alpha" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Beta" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre1" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre2" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Delta" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA2" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Gamma" & Tab).Visible = False

        ' The With block resolves the long lookup once and then uses that single control for both
        ' assignments, so each box is searched once rather than twice.
        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Alpha" & Tab)
            ' Hiding comes before clearing. A TextChanged handler that runs during the clear
            ' therefore already sees the box as hidden.
            .Visible = False
            ' Assigning an empty string raises TextChanged on any box that held text, so handlers
            ' attached to these boxes run here, one box at a time.
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Beta" & Tab)
            .Visible = False
            .Text = ""
        End With

        ' The Coeffa1 and Coeffa2 boxes are cleared like the rest. The blank goes into the Text
        ' property, not into any numeric value kept elsewhere.
        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa1" & Tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa2" & Tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Delta" & Tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Gamma" & Tab)
            .Visible = False
            .Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Mirror of FaireapparaitreCaseNiveau1HS: the same twelve labels are hidden, and the same
    ''' eight text boxes are hidden and emptied. Calling this and then the show routine gives
    ''' visible but blank HS boxes for that tab.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1HS(tab As String)
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre1HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1Chiffre2HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1DeltaHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1EHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1EoHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1hHS" & tab).Visible = False
        ' Same lookup chain as the show routine. A name that is absent on this page throws
        ' NullReferenceException before the text boxes below are reached, so they stay visible and
        ' keep their text.
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1InifiniHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1kHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA1HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1LettreA2HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1oHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau1TauHS" & tab).Visible = False

        ' From here on each text box is hidden and then set to an empty string. This raises
        ' TextChanged for every box that was not already empty.
        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa1HS" & tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1Coeffa2HS" & tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1DeltaHS" & tab)
            .Visible = False
            .Text = ""
        End With

        ' The Einf box pairs with the label named InifiniHS above. The two names differ, so each
        ' must be kept in step with the designer on its own.
        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1EinfHS" & tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1EoHS" & tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1hHS" & tab)
            .Visible = False
            .Text = ""
        End With

        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1kHS" & tab)
            .Visible = False
            .Text = ""
        End With

        ' Last box of the set; once this line runs, all eight HS text boxes for this tab hold
        ' empty text.
        With CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1TauHS" & tab)
            .Visible = False
            .Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Hides the Niveau2 Wit set: eight labels and six text boxes, the same names that
    ''' FaireApparaitreCaseNiveau2Wit shows. Only Visible is changed here.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2Wit(tab As String)
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Alpha" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Beta" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre1" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre2" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Delta" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA2" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Gamma" & tab).Visible = False

        ' The text boxes are hidden without clearing Text. Their contents survive the hide and
        ' reappear with the next show call.
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Alpha" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Beta" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa1" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa2" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Delta" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Gamma" & tab).Visible = False
    End Sub

    ''' <summary>
    ''' Makes the Niveau2 HS set visible: the same twelve labels and eight text boxes as the Niveau1
    ''' HS routine, with Niveau2 in place of Niveau1 in each name. With Tab = "Couche3" the first
    ''' label is "LabelNiveau2Chiffre1HSCouche3".
    ''' </summary>
    Private Sub FaireapparaitreCaseNiveau2HS(tab As String)
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre1HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre2HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2DeltaHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2EHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2EoHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2hHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2InifiniHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2kHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA1HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA2HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2oHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2TauHS" & tab).Visible = True

        ' Shown with whatever text they still hold, because FaireDisparaitreCaseNiveau2HS does not
        ' empty them.
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa1HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa2HS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2DeltaHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2EinfHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2EoHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2hHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2kHS" & tab).Visible = True
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2TauHS" & tab).Visible = True
    End Sub

    ''' <summary>
    ''' Hides the Niveau2 HS set shown by FaireapparaitreCaseNiveau2HS. Unlike the Niveau1 HS hide,
    ''' it leaves Text as it is, so hidden boxes can still hold values.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau2HS(tab As String)
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre1HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2Chiffre2HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2DeltaHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2EHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2EoHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2hHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2InifiniHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2kHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA1HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2LettreA2HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2oHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("LabelNiveau2TauHS" & tab).Visible = False

        ' Visibility only; no Text assignment, so no TextChanged is raised by this routine.
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa1HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2Coeffa2HS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2DeltaHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2EinfHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2EoHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2hHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2kHS" & tab).Visible = False
        CType(CType(TabCouche.Controls(tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau2TauHS" & tab).Visible = False
    End Sub

    ''' <summary>
    ''' Puts the Granulaire group box of the given tab into its level 1 layout. It shows the Lab
    ''' boxes, hides all three radio buttons, clears the level 2 and level 3 check boxes, and hides
    ''' the level 3 label and numeric field. CheckBoxNiveau1Granulaire is not touched here.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau1Granulaire(ByVal Tab As String)
        ' Runs first, so the Lab labels and text boxes are already visible if a later lookup in
        ' this method throws.
        FaireApparaitreCaseNiveau1LabGranulaire(Tab)
        ' This radio button is only hidden. Its Checked value is left as it was, unlike the two
        ' radio buttons that follow.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau1DonneeGranulaire" & Tab).Visible = False

        ' Three CType calls are needed because Checked exists only on RadioButton, while the
        ' indexer returns a plain Control. If the control is not a RadioButton, the cast throws
        ' InvalidCastException.
        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = False
            ' A hidden RadioButton keeps its Checked value, so it is cleared explicitly. Setting
            ' Checked to False does not check any sibling radio button.
            .Checked = False
        End With

        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2CBRGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = False
            .Checked = False
        End With

        ' The level 2 and level 3 check boxes are cleared. Each one that was checked raises
        ' CheckedChanged, so any handler on those boxes runs in the middle of this method, before
        ' the Niveau3 controls below are hidden.
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau2Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau3Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        ' The level 3 label and NumericUpDown are hidden, but the NumericUpDown keeps its Value.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau3GranulaireModule" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("NumericUpDownNiveau3Granulaire" & Tab).Visible = False
    End Sub

    ''' <summary>
    ''' Puts the Granulaire group box into its level 2 layout: the three radio buttons are shown,
    ''' the level 1 and level 3 check boxes are cleared, and the level 3 controls are hidden. The
    ''' Lab and Donnee boxes are not touched here.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau2Granulaire(ByVal Tab As String)
        ' RadioButtonNiveau1DonneeGranulaire is shown and cleared in one With block, so it always
        ' appears unselected after this call.
        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = True
            ' Clearing it does not select another radio button, so after this call none of the
            ' three may be checked.
            .Checked = False
        End With

        ' The Mellizo and CBR buttons are only made visible. Level 1 and level 3 hide them
        ' unchecked, so arriving from either of those leaves both unchecked.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2MellizoGranulaire" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2CBRGranulaire" & Tab).Visible = True
        ' Follows the same rule as the other two level methods: the check box for this level is
        ' left alone and the other two are cleared. Example: after this method,
        ' CheckBoxNiveau1Granulaire and CheckBoxNiveau3Granulaire are both False, whatever they
        ' were before.
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau1Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau3Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        ' The level 3 module label and NumericUpDown are hidden again. They only show after
        ' FaireApparaitreBoutonNiveau3Granulaire.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau3GranulaireModule" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("NumericUpDownNiveau3Granulaire" & Tab).Visible = False
    End Sub

    ''' <summary>
    ''' Puts the Granulaire group box into its level 3 layout: all three radio buttons are hidden
    ''' and unchecked, the level 1 and level 2 check boxes are cleared, and the level 3 label and
    ''' numeric field are shown. The Lab and Donnee boxes are not touched.
    ''' </summary>
    Private Sub FaireApparaitreBoutonNiveau3Granulaire(ByVal Tab As String)
        ' Unlike level 1, this also clears the Donnee radio button, so no radio choice remains
        ' selected while all three are hidden.
        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau1DonneeGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = False
            .Checked = False
        End With

        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2MellizoGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = False
            .Checked = False
        End With

        With CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("RadioButtonNiveau2CBRGranulaire" & Tab), Windows.Forms.RadioButton)
            .Visible = False
            .Checked = False
        End With

        ' Clearing these check boxes raises CheckedChanged on any that were checked, so their
        ' handlers run before the level 3 controls below become visible.
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau1Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        CType(CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("CheckBoxNiveau2Granulaire" & Tab), Windows.Forms.CheckBox).Checked = False
        ' Only Visible is set. The NumericUpDown keeps the Value it had, so a value chosen earlier
        ' returns when level 3 is selected again.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau3GranulaireModule" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("NumericUpDownNiveau3Granulaire" & Tab).Visible = True
    End Sub

    ''' <summary>
    ''' Shows the Lab set of the Granulaire group box: six labels (K1, K2, K3, K11, K22, K33) and
    ''' three text boxes (K1, K2, K3). The K11, K22 and K33 names have labels only and no text box.
    ''' Text is not reset.
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1LabGranulaire(ByVal Tab As String)
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK1Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK2Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK3Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK11Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK22Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK33Lab" & Tab).Visible = True
        ' The text boxes come back with any text left from before, because
        ' FaireDisparaitreCaseNiveau1LabGranulaire does not clear them.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK1Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK2Lab" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK3Lab" & Tab).Visible = True
    End Sub

    ''' <summary>
    ''' Shows the Donnee set: the same six labels and three text boxes as the Lab set, with Donnee
    ''' in place of Lab in each name, plus a combo box. With Tab = "Couche1" the first label is
    ''' "LabelNiveau1GranulaireK1DonneeCouche1".
    ''' </summary>
    Private Sub FaireApparaitreCaseNiveau1DonneeGranulaire(ByVal Tab As String)
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK1Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK2Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK3Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK11Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK22Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK33Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab).Visible = True
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab).Visible = True
        ' ComboBoxNiveau1Granulaire carries no Donnee part in its name, yet it is shown and hidden
        ' only with this Donnee set. Its selection is left as it was.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("ComboBoxNiveau1Granulaire" & Tab).Visible = True
    End Sub

    ''' <summary>
    ''' Hides the nine Lab controls shown by FaireApparaitreCaseNiveau1LabGranulaire. Text is kept,
    ''' so the same values reappear on the next show.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1LabGranulaire(ByVal Tab As String)
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK1Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK2Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK3Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK11Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK22Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK33Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK1Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK2Lab" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK3Lab" & Tab).Visible = False
    End Sub

    ''' <summary>
    ''' Hides the ten Donnee controls, including the combo box, that
    ''' FaireApparaitreCaseNiveau1DonneeGranulaire shows. Neither Text nor the combo selection is
    ''' reset.
    ''' </summary>
    Private Sub FaireDisparaitreCaseNiveau1DonneeGranulaire(ByVal Tab As String)
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK1Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK2Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK3Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK11Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK22Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("LabelNiveau1GranulaireK33Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK1Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK2Donnee" & Tab).Visible = False
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("TextBoxNiveau1GranulaireK3Donnee" & Tab).Visible = False
        ' A missing combo box name throws NullReferenceException here, after the nine Donnee
        ' controls above are already hidden.
        CType(CType(TabCouche.Controls(Tab), Windows.Forms.TabPage).Controls("GroupBoxProprieteMecaniqueGranulaire" & Tab), Windows.Forms.GroupBox).Controls("ComboBoxNiveau1Granulaire" & Tab).Visible = False
    End Sub

End Class
