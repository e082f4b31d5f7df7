' Shows or hides the drainage-material controls for one layer tab. FaireApparaitreCaseDrainante
' makes visible the SR/SRref average box, the column and row labels, the per-period grid of time,
' SRref, SRdef, gain and factor fields, and an information line. FaireDisparaitreCaseDrainante
' hides exactly the same set. Both find each control by joining a base name with the tab name, so
' every control must exist under that exact name. Both also take a layer number from the tab name
' to reach the matching thickness and Poisson fields in the material group box: showing zeroes and
' locks them, and hiding restores 25 and 0.35 and unlocks them.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

#Region "Caractéristique SR des matériaux drainantes/SRref"
    ''' <summary>
    ''' Tab must be the name of a page inside TabCouche, and the same string is the suffix of every
    ''' control name looked up here, so one call changes only that layer's controls.
    ''' </summary>
    Private Sub FaireApparaitreCaseDrainante(ByVal Tab As String)

        Dim ProprieteTab As GroupBox
        ' Controls(name) returns Nothing when no child has that name, so a wrong Tab makes the
        ' first property access below fail with a NullReferenceException instead of skipping
        ' quietly.
        ProprieteTab = TabCouche.Controls(Tab).Controls("GroupBoxProprieteCoucheAutre" & Tab)

        CType(ProprieteTab.Controls("LabelAvgSR_SRref" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("TextAvgSR_SRref" & Tab), TextBox).Visible = True

        CType(ProprieteTab.Controls("Label_FP" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_Ete" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_Aut" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_Temps" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_SRref" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_SRdef" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_Gain" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_FactorS_sdr" & Tab), Label).Visible = True
        CType(ProprieteTab.Controls("Label_FactorS_dr" & Tab), Label).Visible = True
        ' The time and SRref fields are NumericUpDown controls, while the SRdef, gain and factor
        ' fields are TextBox controls; each CType target must match the control's real type or an
        ' InvalidCastException is thrown.
        CType(ProprieteTab.Controls("Text_Temps_FP" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_Temps_Ete" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_Temps_Aut" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_SRref_FP" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_SRref_Ete" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_SRref_Aut" & Tab), NumericUpDown).Visible = True
        CType(ProprieteTab.Controls("Text_SRdef_FP" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_SRdef_Ete" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_SRdef_Aut" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_Gain_FP" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_Gain_Ete" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_Gain_Aut" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_sdr_FP" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_sdr_Ete" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_sdr_Aut" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_dr_FP" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_dr_Ete" & Tab), TextBox).Visible = True
        CType(ProprieteTab.Controls("Text_FactorS_dr_Aut" & Tab), TextBox).Visible = True

        ' The information label sits inside a nested group box, so it takes two lookups to reach.
        Dim Information As GroupBox = CType(ProprieteTab.Controls("GroupBoxInformation" & Tab), GroupBox)
        CType(Information.Controls("LabelInformationDrenajeLigne1" & Tab), Label).Visible = True

        Dim num_couche As Integer
        ' Skips the first three characters and lets Val read the leading number, so a tab named
        ' "Tab3" gives 3; this number, not the tab name, is the suffix for the material fields.
        num_couche = Val(Tab.Substring(3))

        Dim GroupBoxMateriau As GroupBox
        Dim NumericUpDownEpaisseur, NumericUpDownPoisson As NumericUpDown
        ' The lookup is on Me.Controls, so the group box must be a direct child of the form.
        GroupBoxMateriau = CType(Me.Controls("GroupBoxMateriau"), GroupBox)

        NumericUpDownEpaisseur = GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & num_couche)
        With NumericUpDownEpaisseur
            ' Minimum is lowered before Value is set because assigning a Value below the current
            ' Minimum, which is 25 after a hide, throws an ArgumentOutOfRangeException.
            .Minimum = 0
            .Value = 0
            .Enabled = False
        End With
        ' Poisson's Minimum is lowered to 0 here, and the hide path does not raise it again.
        NumericUpDownPoisson = GroupBoxMateriau.Controls("NumericUpDownPoisson" & num_couche)
        With NumericUpDownPoisson
            .Minimum = 0
            .Value = 0
            .Enabled = False
        End With


    End Sub

    ''' <summary>
    ''' Undoes FaireApparaitreCaseDrainante over the same control names, so a control added to one
    ''' method needs a matching line here to keep show and hide in step.
    ''' </summary>
    Private Sub FaireDisparaitreCaseDrainante(ByVal Tab As String)

        Dim ProprieteTab As GroupBox
        ProprieteTab = TabCouche.Controls(Tab).Controls("GroupBoxProprieteCoucheAutre" & Tab)

        CType(ProprieteTab.Controls("LabelAvgSR_SRref" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("TextAvgSR_SRref" & Tab), TextBox).Visible = False

        CType(ProprieteTab.Controls("Label_FP" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_Ete" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_Aut" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_Temps" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_SRref" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_SRdef" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_Gain" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_FactorS_sdr" & Tab), Label).Visible = False
        CType(ProprieteTab.Controls("Label_FactorS_dr" & Tab), Label).Visible = False

        CType(ProprieteTab.Controls("Text_Temps_FP" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_Temps_Ete" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_Temps_Aut" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_SRref_FP" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_SRref_Ete" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_SRref_Aut" & Tab), NumericUpDown).Visible = False
        CType(ProprieteTab.Controls("Text_SRdef_FP" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_SRdef_Ete" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_SRdef_Aut" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_Gain_FP" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_Gain_Ete" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_Gain_Aut" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_sdr_FP" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_sdr_Ete" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_sdr_Aut" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_dr_FP" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_dr_Ete" & Tab), TextBox).Visible = False
        CType(ProprieteTab.Controls("Text_FactorS_dr_Aut" & Tab), TextBox).Visible = False

        Dim Information As GroupBox = CType(ProprieteTab.Controls("GroupBoxInformation" & Tab), GroupBox)
        CType(Information.Controls("LabelInformationDrenajeLigne1" & Tab), Label).Visible = False

        Dim num_couche As Integer
        ' Same layer-number derivation as in the show path, so both paths reach the same thickness
        ' and Poisson fields.
        num_couche = Val(Tab.Substring(3))

        Dim GroupBoxMateriau As GroupBox
        Dim NumericUpDownEpaisseur, NumericUpDownPoisson As NumericUpDown
        GroupBoxMateriau = CType(Me.Controls("GroupBoxMateriau"), GroupBox)

        NumericUpDownEpaisseur = GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & num_couche)
        With NumericUpDownEpaisseur
            ' Value is raised to 25 before Minimum becomes 25, so Value never falls below Minimum
            ' during the change; this needs Maximum to be at least 25.
            .Value = 25
            .Minimum = 25
            .Enabled = True
        End With
        NumericUpDownPoisson = GroupBoxMateriau.Controls("NumericUpDownPoisson" & num_couche)
        With NumericUpDownPoisson
            ' Only Value changes here, so 0.35 must lie within the current Minimum and Maximum or
            ' the assignment throws.
            .Value = 0.35
            .Enabled = True
        End With

    End Sub
#End Region

End Class
