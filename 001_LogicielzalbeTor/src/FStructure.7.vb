' Toggles the drainage-layer input fields on one layer tab of the form, and locks or restores that
' layer's thickness and Poisson inputs in the material group box. Both methods take a tab name and
' append it to fixed control names to find each control on that tab. The show and hide methods
' handle the same set of controls, so a control added to one must also be added to the other. The
' layer index used for the material controls comes from the characters after the third in that
' same tab name.
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the drainage fields for the tab named Tab. It also forces that layer's thickness and
    ''' Poisson values to zero and disables them, so the user cannot edit them while the layer is
    ''' drainage.
    ''' </summary>
    Private Sub FaireApparaitreCaseDrainante(Tab As String)

        ' Every lookup is done by name. ControlCollection returns Nothing for an unknown key, so
        ' the next line that sets Visible throws a NullReferenceException. A control of a
        ' different type makes DirectCast throw an InvalidCastException.
        Dim GroupBoxProp As GroupBox = DirectCast(DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox)
        DirectCast(GroupBoxProp.Controls("LabelAvgSR_SRref" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("TextAvgSR_SRref" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_FP" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_Ete" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_Aut" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_Temps" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_SRref" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_SRdef" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_Gain" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_FactorS_sdr" & Tab), Label).Visible = True
        DirectCast(GroupBoxProp.Controls("Label_FactorS_dr" & Tab), Label).Visible = True
        ' The time and reference rows are NumericUpDown controls, while the derived rows are
        ' TextBoxes. Each cast must match the type the control really has.
        DirectCast(GroupBoxProp.Controls("Text_Temps_FP" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_Temps_Ete" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_Temps_Aut" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRref_FP" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRref_Ete" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRref_Aut" & Tab), NumericUpDown).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRdef_FP" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRdef_Ete" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_SRdef_Aut" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_Gain_FP" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_Gain_Ete" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_Gain_Aut" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_FP" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_Ete" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_Aut" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_FP" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_Ete" & Tab), TextBox).Visible = True
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_Aut" & Tab), TextBox).Visible = True

        ' This label sits inside a nested information group box, so it has to be looked up in two
        ' steps.
        DirectCast(DirectCast(GroupBoxProp.Controls("GroupBoxInformation" & Tab), GroupBox).Controls("LabelInformationDrenajeLigne1" & Tab), Label).Visible = True

        ' For a tab named "Tab2", Substring(3) gives "2", so Idx is 2. If the remainder is not
        ' numeric, CInt throws.
        Dim Idx As Integer = CInt(Tab.Substring(3))
        ' Me.Controls searches only the form's direct children, so GroupBoxMateriau must sit
        ' directly on the form.
        Dim GroupMateriaux As GroupBox = DirectCast(Me.Controls("GroupBoxMateriau"), GroupBox)
        Dim NUDE As NumericUpDown = DirectCast(GroupMateriaux.Controls("NumericUpDownEpaisseur" & CStr(Idx)), NumericUpDown)
        ' Minimum is lowered before Value is set. Assigning 0 while Minimum is still higher, such
        ' as the 25 set on hide, would throw an ArgumentOutOfRangeException.
        NUDE.Minimum = 0
        NUDE.Value = 0
        NUDE.Enabled = False

        ' The Poisson control uses the same index and the same order: lower the Minimum, zero the
        ' Value, then disable it.
        Dim NUDPois As NumericUpDown = DirectCast(GroupMateriaux.Controls("NumericUpDownPoisson" & CStr(Idx)), NumericUpDown)
        NUDPois.Minimum = 0
        NUDPois.Value = 0
        NUDPois.Enabled = False

    End Sub

    ''' <summary>
    ''' Reverses FaireApparaitreCaseDrainante for the same tab by hiding the same controls. It then
    ''' re-enables thickness and Poisson with values of 25 and 0.35.
    ''' </summary>
    Private Sub FaireDisparaitreCaseDrainante(Tab As String)

        Dim GroupBoxProp As GroupBox = DirectCast(DirectCast(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteCoucheAutre" & Tab), GroupBox)
        DirectCast(GroupBoxProp.Controls("LabelAvgSR_SRref" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("TextAvgSR_SRref" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_FP" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_Ete" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_Aut" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_Temps" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_SRref" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_SRdef" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_Gain" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_FactorS_sdr" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Label_FactorS_dr" & Tab), Label).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Temps_FP" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Temps_Ete" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Temps_Aut" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRref_FP" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRref_Ete" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRref_Aut" & Tab), NumericUpDown).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRdef_FP" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRdef_Ete" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_SRdef_Aut" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Gain_FP" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Gain_Ete" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_Gain_Aut" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_FP" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_Ete" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_sdr_Aut" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_FP" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_Ete" & Tab), TextBox).Visible = False
        DirectCast(GroupBoxProp.Controls("Text_FactorS_dr_Aut" & Tab), TextBox).Visible = False

        ' Hides the nested information label that the show method made visible.
        DirectCast(DirectCast(GroupBoxProp.Controls("GroupBoxInformation" & Tab), GroupBox).Controls("LabelInformationDrenajeLigne1" & Tab), Label).Visible = False

        Dim Idx As Integer = CInt(Tab.Substring(3))
        Dim GroupMateriaux As GroupBox = DirectCast(Me.Controls("GroupBoxMateriau"), GroupBox)
        Dim NUDE As NumericUpDown = DirectCast(GroupMateriaux.Controls("NumericUpDownEpaisseur" & CStr(Idx)), NumericUpDown)
        ' Value is raised to 25 before Minimum is set to 25. The old value of 0 is still within
        ' range while the Minimum is 0, provided Maximum is at least 25. Once the Minimum is 25,
        ' the user cannot enter a smaller thickness.
        NUDE.Value = 25
        NUDE.Minimum = 25
        NUDE.Enabled = True

        Dim NUDPois As NumericUpDown = DirectCast(GroupMateriaux.Controls("NumericUpDownPoisson" & CStr(Idx)), NumericUpDown)
        ' Only the Value is changed here. The Poisson Minimum keeps whatever it was, 0 after the
        ' show method, so 0.35 stays above it.
        NUDPois.Value = 0.35D
        NUDPois.Enabled = True

    End Sub
End Class
