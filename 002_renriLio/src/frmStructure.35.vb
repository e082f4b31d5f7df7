' Validates the settings of the structure layers on this form and reports problems to the user.
' Each layer's controls are found by joining the tab name, or its numeric suffix, onto fixed
' control names, so control and tab names must follow that pattern. Errors go into a rotating set
' of numbered labels inside GroupBoxInformation, chosen by the shared NumeroLabelErreur counter,
' in French or English depending on the language flags. The protective-layer check passes control
' to the granular protection thickness check, which sums granular thickness from layer 1 down to
' the current layer.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the "other" layer on tab Tab; Couche is the layer label placed at the start of each
    ''' message. Only the insulating and reinforcement choices lead to further messages, and a
    ''' drainage choice passes with no further check.
    ''' </summary>
    Private Sub VerifierParametreAutreCouche(Tab As String, Couche As String)
        Dim TabStructuration = CType(TabCouche.Controls(Tab), TabPage)
        Dim RadioButtonIsolante As RadioButton = TabStructuration.Controls("GroupBoxTypeCoucheAutre" & Tab).Controls("RadioButtonCoucheIsolante" & Tab)
        Dim RadioButtonDrainante As RadioButton = TabStructuration.Controls("GroupBoxTypeCoucheAutre" & Tab).Controls("RadioButtonCoucheDrainante" & Tab)
        Dim RadioButtonRenforcement As RadioButton = TabStructuration.Controls("GroupBoxTypeCoucheAutre" & Tab).Controls("RadioButtonCoucheRenforcement" & Tab)
        Dim LabelErreur As Label

        If RadioButtonIsolante.Checked = True Then
            Dim GroupBoxProprieteCoucheAutre As GroupBox = TabStructuration.Controls("GroupBoxProprieteCoucheAutre" & Tab)
            Dim ComboboxAutreMateriau As ComboBox = GroupBoxProprieteCoucheAutre.Controls("ComboBoxAutreMateriau" & Tab)
            Dim RadioButtonMethode1 As RadioButton = GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode1" & Tab)
            Dim RadioButtonMethode2 As RadioButton = GroupBoxProprieteCoucheAutre.Controls("RadioButtonMethode2" & Tab)

            ' A SelectedIndex of -1 means no material is picked, so the method check waits until
            ' one is chosen.
            If ComboboxAutreMateriau.SelectedIndex = -1 Then
                ' NumeroLabelErreur selects which numbered label receives this message, and the
                ' form-level LabelErreur is made visible along with it.
                LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & CStr(NumeroLabelErreur))
                Me.LabelErreur.Visible = True
                LabelErreur.Visible = True
                ' If neither language flag is set, the label is shown with whatever text it
                ' already held.
                If French = True Then
                    LabelErreur.Text = "- " & Couche & "- Selectionner un matériau dans la liste disponible"
                ElseIf English = True Then
                    LabelErreur.Text = "- " & Couche & "- Select a material from the available list"
                End If
                LabelErreur.ForeColor = Color.Red
                ' Advances the slot and wraps after 8: from 8 it becomes 9 and resets to 1, so at
                ' most eight messages stay visible and the ninth overwrites the first.
                NumeroLabelErreur = NumeroLabelErreur + 1
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If
            Else
                ' Leaving both method radios unchecked is an error, but Methode2 alone passes with
                ' no further check.
                If RadioButtonMethode1.Checked = False And RadioButtonMethode2.Checked = False Then
                    LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & CStr(NumeroLabelErreur))
                    Me.LabelErreur.Visible = True
                    LabelErreur.Visible = True
                    If French = True Then
                        LabelErreur.Text = "- " & Couche & "- Choisir au moins une méthode de protection"
                    ElseIf English = True Then
                        LabelErreur.Text = "- " & Couche & "- Choose at least one method of protection"
                    End If
                    LabelErreur.ForeColor = Color.Red
                    NumeroLabelErreur = NumeroLabelErreur + 1
                    If NumeroLabelErreur = 9 Then
                        NumeroLabelErreur = 1
                    End If
                End If
                ' Only method 1 has a thickness rule: it needs enough granular cover from layer 1
                ' down to this layer.
                If RadioButtonMethode1.Checked = True Then
                    VerifierEpaisseurProtectionMethode1(Tab)
                End If
            End If
        End If

        ' Reinforcement is rejected every time as not yet available.
        If RadioButtonRenforcement.Checked = True Then
            LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & CStr(NumeroLabelErreur))
            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True
            If French = True Then
                LabelErreur.Text = "- " & Couche & "- Cette option n'est pas encore disponible, selectionner un autre matériau"
            ElseIf English = True Then
                LabelErreur.Text = "- " & Couche & "- This option is not yet available, select another material"
            End If
            LabelErreur.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If

        ' This message appears when none of the three layer types is chosen.
        If RadioButtonIsolante.Checked = False And RadioButtonDrainante.Checked = False And RadioButtonRenforcement.Checked = False Then
            LabelErreur = CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & CStr(NumeroLabelErreur))
            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True
            If French = True Then
                LabelErreur.Text = "- " & Couche & "- Selectionner un type de matériau"
            ElseIf English = True Then
                LabelErreur.Text = "- " & Couche & "- Select a type of material"
            End If
            LabelErreur.ForeColor = Color.Red
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the spinner step by layer kind. It colours the layer's thickness box red and bold when
    ''' its value lies outside EpaisseurCoucheMini..EpaisseurCoucheMax for that index, and black and
    ''' regular otherwise.
    ''' </summary>
    Private Sub VerifierEpaisseurLimiteCouche(Tab As String)
        Dim NumericUpDownEpaisseur As NumericUpDown
        Dim Index As Integer
        Dim Epaisseur(10) As Double

        ' Mid from position 4 takes the tab name's suffix and converts it implicitly, so a tab
        ' named "Tab3" gives 3 and "Tab10" gives 10; a non-numeric suffix throws.
        Index = Mid(Tab, 4)

        NumericUpDownEpaisseur = GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & Index)

        ' Only this layer's slot of the 0..10 array is filled.
        Epaisseur(Index) = Convert.ToDouble(NumericUpDownEpaisseur.Value)

        Dim GroupBoxProprieteCouche As GroupBox = GroupBoxMateriau.Controls("GroupBoxPropriété" & Tab)
        Dim ComboboxChoixCouche As ComboBox = GroupBoxMateriau.Controls("ComboBoxCouche" & Index)

        ' The layer kind is matched on either language's display text, so the combobox items must
        ' match these literals exactly.
        If ComboboxChoixCouche.Text = "Enrobé bitumineux" Or ComboboxChoixCouche.Text = "Asphalt mixture" Then
            Dim GroupBoxPropriéteTab As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéTab" & Index)
            Dim ComboboxTypeEnrobeTab As ComboBox = GroupBoxPropriéteTab.Controls("ComboBoxEnrobéTab" & Index)

            ' Asphalt steps by 5, while every other kind steps by 10.
            NumericUpDownEpaisseur.Increment = 5

            ' The range check waits until a mix type is chosen, and until then the box keeps its
            ' previous style.
            If ComboboxTypeEnrobeTab.Text <> "" Then
                ' Both bounds are inclusive: with Mini 50 and Max 100, the values 50 and 100 show
                ' black and 105 shows red.
                If Epaisseur(Index) <= EpaisseurCoucheMax(Index) And Epaisseur(Index) >= EpaisseurCoucheMini(Index) Then
                    NumericUpDownEpaisseur.ForeColor = Color.Black
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Else
                    NumericUpDownEpaisseur.ForeColor = Color.Red
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                End If
            End If
        Else
            NumericUpDownEpaisseur.Increment = 10
        End If

        ' Granular layers run the same check, but their property controls are suffixed with the
        ' full tab name rather than the index.
        If ComboboxChoixCouche.Text = "Matériaux granulaire" Or ComboboxChoixCouche.Text = "Granular material" Then
            Dim GroupBoxPropriéteGran As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxPropriétéGranulaire" & Tab)
            Dim GranularTypeCombo As ComboBox = GroupBoxPropriéteGran.Controls("ComboBoxGranulaire" & Tab)

            If GranularTypeCombo.Text <> "" Then
                If Epaisseur(Index) <= EpaisseurCoucheMax(Index) And Epaisseur(Index) >= EpaisseurCoucheMini(Index) Then
                    NumericUpDownEpaisseur.ForeColor = Color.Black
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Else
                    NumericUpDownEpaisseur.ForeColor = Color.Red
                    NumericUpDownEpaisseur.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sums the thickness of granular layers from this layer up to layer 1, this layer included,
    ''' and reports an error when the total is below 450.
    ''' </summary>
    Private Sub VerifierEpaisseurProtectionMethode1(Tab As String)
        Dim Index As Integer
        Dim NumericUpDownEpaisseur As NumericUpDown
        Dim Epaisseur(10) As Double
        Dim ChargeGran As Double = 0

        Index = Mid(Tab, 4)

        ' Reads all ten thickness boxes, so NumericUpDownEpaisseur1 through
        ' NumericUpDownEpaisseur10 must all exist.
        For i = 1 To 10
            NumericUpDownEpaisseur = GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & i)
            Epaisseur(i) = Convert.ToDouble(NumericUpDownEpaisseur.Value)
        Next

        ' Example: layer 1 is asphalt at 100 and layers 2 and 3 are granular at 200 each. Called
        ' for layer 4, the total is 400, which is below 450, so the error is shown. An Index of 0
        ' skips the loop and leaves the total at 0.
        For i = Index To 1 Step -1
            Dim ComboboxStructure As ComboBox = GroupBoxMateriau.Controls("ComboBoxCouche" & i)

            If ComboboxStructure.Text = "Matériaux granulaire" Or ComboboxStructure.Text = "Granular material" Then
                ChargeGran = ChargeGran + Epaisseur(i)
            End If
        Next

        ' The comparison is strict, so a total of exactly 450 passes.
        If ChargeGran < 450 Then
            Dim GroupBoxProtectionMethode1 As GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("ThenGroupBoxTypeCoucheAutre" & Tab)
            Dim LabelErreur As Label
            LabelErreur = Me.Controls("GroupBoxInformation").Controls("LabelErreur" & CStr(NumeroLabelErreur))

            Me.LabelErreur.Visible = True
            LabelErreur.Visible = True

            If French = True Then
                LabelErreur.Text = "- Couche " & CStr(Index) & "- Epaisseur de protection granulaire insuffisante"
            ElseIf English = True Then
                LabelErreur.Text = "- Couche " & CStr(Index) & "- Insufficient granular protection thickness"
            End If
            LabelErreur.ForeColor = Color.Red
            ' Uses the same slot rotation as the other checks, wrapping from 9 back to 1.
            NumeroLabelErreur = NumeroLabelErreur + 1
            If NumeroLabelErreur = 9 Then
                NumeroLabelErreur = 1
            End If
        End If
    End Sub

End Class
