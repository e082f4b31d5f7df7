' Drives the layer-structure part of the form for up to ten layers. For tabs 2 to 10, handlers
' react to the layer-kind radio buttons by showing or hiding the insulating or draining input
' boxes and the AVenir label and picture. They also copy the insulating thickness into the layer's
' main thickness box and refresh other-material parameters from the data set numbered like the
' tab. VerifierEpaisseurCouche counts the filled layers running from layer 1 into NBCouche, zeroes
' the thickness of empty layers and reports any filled layer that follows a gap through a rotating
' set of error labels. VerifierCouche resets two insulation flags in CalculSetup, then runs the
' parameter check that matches each layer's selected material type.
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by VerifierEpaisseurCouche to the number of filled layers counted upward from layer 1
    ''' before the first empty one, so it ranges from 0 to 10; as an Integer field it is 0 until
    ''' that method runs.
    ''' </summary>
    Private NBCouche As Integer
#Region "Bouton Radio Couche Isolante"
    ''' <summary>
    ''' Handles both edges of the Tab2 insulating option: becoming checked sets up the insulating
    ''' inputs, and losing the check hides them again.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab2.CheckedChanged
        ' Hiding the AVenir label and picture here undoes what the reinforcement handler shows,
        ' since that handler never hides them itself when it loses its check.
        If RadioButtonCoucheIsolanteTab2.Checked Then
            LabelAVenirTab2.Visible = False
            PictureBoxAVenirTab2.Visible = False
            FaireApparaitreCaseIsolant("Tab2")
            ' Each tab is paired with the data set of the same number, so Tab2 reads its
            ' other-material parameters from Donnee_logicielDataSet2, after the insulating boxes
            ' have been made visible.
            DeterminerParametreAutreMateriau("Tab2", Donnee_logicielDataSet2)
        Else
            ' Losing the check hides the insulating boxes only; the AVenir label and picture are
            ' not touched on this edge.
            FaireDisparaitreCaseIsolant("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' The draining option loads nothing from a data set, unlike the insulating one; it only brings
    ''' the draining boxes in or out.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab2.CheckedChanged
        If RadioButtonCoucheDrainanteTab2.Checked Then
            LabelAVenirTab2.Visible = False
            PictureBoxAVenirTab2.Visible = False
            FaireApparaitreCaseDrainante("Tab2")
        Else
            FaireDisparaitreCaseDrainante("Tab2")
        End If
    End Sub

    ''' <summary>
    ''' Only the checked edge is handled; once this option loses its check, the AVenir label and
    ''' picture stay visible until the insulating or draining handler of the same tab hides them.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab2.CheckedChanged
        If RadioButtonCoucheRenforcementTab2.Checked Then
            LabelAVenirTab2.Visible = True
            PictureBoxAVenirTab2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the insulating thickness into the layer's main thickness box, which is the box
    ''' VerifierEpaisseurCouche zeroes for empty layers. For example, 12 entered here sets
    ''' NumericUpDownEpaisseur2 to 12. Setting Value throws ArgumentOutOfRangeException if the
    ''' number lies outside the target's Minimum to Maximum.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab2.ValueChanged
        NumericUpDownEpaisseur2.Value = NumericUpDownEpaisseurIsolantTab2.Value
    End Sub

    ''' <summary>
    ''' Fires on every change of the selected other material, including a change to index -1, and
    ''' each time re-reads the Tab2 parameters from Donnee_logicielDataSet2.
    ''' </summary>
    Private Sub ComboBoxAutreMateriauTab2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab2.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab2", Donnee_logicielDataSet2)
    End Sub

    ''' <summary>
    ''' Tab 3 repeats the Tab2 pattern; the only difference is the control suffix and
    ''' Donnee_logicielDataSet3.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab3.CheckedChanged
        If RadioButtonCoucheIsolanteTab3.Checked Then
            LabelAVenirTab3.Visible = False
            PictureBoxAVenirTab3.Visible = False
            FaireApparaitreCaseIsolant("Tab3")
            DeterminerParametreAutreMateriau("Tab3", Donnee_logicielDataSet3)
        Else
            FaireDisparaitreCaseIsolant("Tab3")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab3.CheckedChanged
        If RadioButtonCoucheDrainanteTab3.Checked Then
            LabelAVenirTab3.Visible = False
            PictureBoxAVenirTab3.Visible = False
            FaireApparaitreCaseDrainante("Tab3")
        Else
            FaireDisparaitreCaseDrainante("Tab3")
        End If
    End Sub

    ''' <summary>
    ''' Same one-sided handling as on Tab2: nothing happens here when this option is unchecked.
    ''' </summary>
    Private Sub RadioButtonCoucheRenforcementTab3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab3.CheckedChanged
        If RadioButtonCoucheRenforcementTab3.Checked Then
            LabelAVenirTab3.Visible = True
            PictureBoxAVenirTab3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Copies into NumericUpDownEpaisseur3, the main thickness box of layer 3, under the same range
    ''' rule as on Tab2.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab3.ValueChanged
        NumericUpDownEpaisseur3.Value = NumericUpDownEpaisseurIsolantTab3.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab3.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab3", Donnee_logicielDataSet3)
    End Sub

    ''' <summary>
    ''' Tab 4 pairs with Donnee_logicielDataSet4; the order of steps (show the insulating boxes,
    ''' then load parameters) is the same as on the other tabs.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab4.CheckedChanged
        If RadioButtonCoucheIsolanteTab4.Checked Then
            LabelAVenirTab4.Visible = False
            PictureBoxAVenirTab4.Visible = False
            FaireApparaitreCaseIsolant("Tab4")
            DeterminerParametreAutreMateriau("Tab4", Donnee_logicielDataSet4)
        Else
            FaireDisparaitreCaseIsolant("Tab4")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab4.CheckedChanged
        If RadioButtonCoucheDrainanteTab4.Checked Then
            LabelAVenirTab4.Visible = False
            PictureBoxAVenirTab4.Visible = False
            FaireApparaitreCaseDrainante("Tab4")
        Else
            FaireDisparaitreCaseDrainante("Tab4")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab4.CheckedChanged
        If RadioButtonCoucheRenforcementTab4.Checked Then
            LabelAVenirTab4.Visible = True
            PictureBoxAVenirTab4.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDownEpaisseur4 equal to the insulating thickness of layer 4.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab4.ValueChanged
        NumericUpDownEpaisseur4.Value = NumericUpDownEpaisseurIsolantTab4.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab4.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab4", Donnee_logicielDataSet4)
    End Sub

    ''' <summary>
    ''' Tab 5 follows the same pattern, with Donnee_logicielDataSet5 as its data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab5.CheckedChanged
        If RadioButtonCoucheIsolanteTab5.Checked Then
            LabelAVenirTab5.Visible = False
            PictureBoxAVenirTab5.Visible = False
            FaireApparaitreCaseIsolant("Tab5")
            DeterminerParametreAutreMateriau("Tab5", Donnee_logicielDataSet5)
        Else
            FaireDisparaitreCaseIsolant("Tab5")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab5.CheckedChanged
        If RadioButtonCoucheDrainanteTab5.Checked Then
            LabelAVenirTab5.Visible = False
            PictureBoxAVenirTab5.Visible = False
            FaireApparaitreCaseDrainante("Tab5")
        Else
            FaireDisparaitreCaseDrainante("Tab5")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab5.CheckedChanged
        If RadioButtonCoucheRenforcementTab5.Checked Then
            LabelAVenirTab5.Visible = True
            PictureBoxAVenirTab5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The copy goes one way only: a change made directly in NumericUpDownEpaisseur5 is not sent
    ''' back to this box.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab5.ValueChanged
        NumericUpDownEpaisseur5.Value = NumericUpDownEpaisseurIsolantTab5.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab5.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab5", Donnee_logicielDataSet5)
    End Sub

    ''' <summary>
    ''' Tab 6 follows the same pattern, with Donnee_logicielDataSet6 as its data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab6.CheckedChanged
        If RadioButtonCoucheIsolanteTab6.Checked Then
            LabelAVenirTab6.Visible = False
            PictureBoxAVenirTab6.Visible = False
            FaireApparaitreCaseIsolant("Tab6")
            DeterminerParametreAutreMateriau("Tab6", Donnee_logicielDataSet6)
        Else
            FaireDisparaitreCaseIsolant("Tab6")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab6.CheckedChanged
        If RadioButtonCoucheDrainanteTab6.Checked Then
            LabelAVenirTab6.Visible = False
            PictureBoxAVenirTab6.Visible = False
            FaireApparaitreCaseDrainante("Tab6")
        Else
            FaireDisparaitreCaseDrainante("Tab6")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab6.CheckedChanged
        If RadioButtonCoucheRenforcementTab6.Checked Then
            LabelAVenirTab6.Visible = True
            PictureBoxAVenirTab6.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownEpaisseurIsolantTab6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab6.ValueChanged
        NumericUpDownEpaisseur6.Value = NumericUpDownEpaisseurIsolantTab6.Value
    End Sub

    ''' <summary>
    ''' The other-material parameters of layer 6 come from Donnee_logicielDataSet6, the same data
    ''' set used when the insulating option is checked.
    ''' </summary>
    Private Sub ComboBoxAutreMateriauTab6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab6.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab6", Donnee_logicielDataSet6)
    End Sub

    ''' <summary>
    ''' Tab 7 follows the same pattern, with Donnee_logicielDataSet7 as its data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab7.CheckedChanged
        If RadioButtonCoucheIsolanteTab7.Checked Then
            LabelAVenirTab7.Visible = False
            PictureBoxAVenirTab7.Visible = False
            FaireApparaitreCaseIsolant("Tab7")
            DeterminerParametreAutreMateriau("Tab7", Donnee_logicielDataSet7)
        Else
            FaireDisparaitreCaseIsolant("Tab7")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab7.CheckedChanged
        If RadioButtonCoucheDrainanteTab7.Checked Then
            LabelAVenirTab7.Visible = False
            PictureBoxAVenirTab7.Visible = False
            FaireApparaitreCaseDrainante("Tab7")
        Else
            FaireDisparaitreCaseDrainante("Tab7")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab7.CheckedChanged
        If RadioButtonCoucheRenforcementTab7.Checked Then
            LabelAVenirTab7.Visible = True
            PictureBoxAVenirTab7.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDownEpaisseur7 equal to the insulating thickness of layer 7.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab7.ValueChanged
        NumericUpDownEpaisseur7.Value = NumericUpDownEpaisseurIsolantTab7.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab7.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab7", Donnee_logicielDataSet7)
    End Sub

    ''' <summary>
    ''' Tab 8 follows the same pattern, with Donnee_logicielDataSet8 as its data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab8.CheckedChanged
        If RadioButtonCoucheIsolanteTab8.Checked Then
            LabelAVenirTab8.Visible = False
            PictureBoxAVenirTab8.Visible = False
            FaireApparaitreCaseIsolant("Tab8")
            DeterminerParametreAutreMateriau("Tab8", Donnee_logicielDataSet8)
        Else
            FaireDisparaitreCaseIsolant("Tab8")
        End If
    End Sub

    ''' <summary>
    ''' The draining handler for layer 8 shows and hides the draining boxes with the same two calls
    ''' as the other tabs.
    ''' </summary>
    Private Sub RadioButtonCoucheDrainanteTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab8.CheckedChanged
        If RadioButtonCoucheDrainanteTab8.Checked Then
            LabelAVenirTab8.Visible = False
            PictureBoxAVenirTab8.Visible = False
            FaireApparaitreCaseDrainante("tab8")
        Else
            FaireDisparaitreCaseDrainante("tab8")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab8.CheckedChanged
        If RadioButtonCoucheRenforcementTab8.Checked Then
            LabelAVenirTab8.Visible = True
            PictureBoxAVenirTab8.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDownEpaisseur8 equal to the insulating thickness of layer 8.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab8_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab8.ValueChanged
        NumericUpDownEpaisseur8.Value = NumericUpDownEpaisseurIsolantTab8.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab8.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab8", Donnee_logicielDataSet8)
    End Sub

    ''' <summary>
    ''' Tab 9 follows the same pattern, with Donnee_logicielDataSet9 as its data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab9.CheckedChanged
        If RadioButtonCoucheIsolanteTab9.Checked Then
            LabelAVenirTab9.Visible = False
            PictureBoxAVenirTab9.Visible = False
            FaireApparaitreCaseIsolant("Tab9")
            DeterminerParametreAutreMateriau("Tab9", Donnee_logicielDataSet9)
        Else
            FaireDisparaitreCaseIsolant("Tab9")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab9.CheckedChanged
        If RadioButtonCoucheDrainanteTab9.Checked Then
            LabelAVenirTab9.Visible = False
            PictureBoxAVenirTab9.Visible = False
            FaireApparaitreCaseDrainante("Tab9")
        Else
            FaireDisparaitreCaseDrainante("Tab9")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab9.CheckedChanged
        If RadioButtonCoucheRenforcementTab9.Checked Then
            LabelAVenirTab9.Visible = True
            PictureBoxAVenirTab9.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDownEpaisseur9 equal to the insulating thickness of layer 9.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab9.ValueChanged
        NumericUpDownEpaisseur9.Value = NumericUpDownEpaisseurIsolantTab9.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab9.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab9", Donnee_logicielDataSet9)
    End Sub

    ''' <summary>
    ''' Tab 10 is the last layer and follows the same pattern, with Donnee_logicielDataSet10 as its
    ''' data source.
    ''' </summary>
    Private Sub RadioButtonCoucheIsolanteTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheIsolanteTab10.CheckedChanged
        If RadioButtonCoucheIsolanteTab10.Checked Then
            LabelAVenirTab10.Visible = False
            PictureBoxAVenirTab10.Visible = False
            FaireApparaitreCaseIsolant("Tab10")
            DeterminerParametreAutreMateriau("Tab10", Donnee_logicielDataSet10)
        Else
            FaireDisparaitreCaseIsolant("Tab10")
        End If
    End Sub

    Private Sub RadioButtonCoucheDrainanteTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheDrainanteTab10.CheckedChanged
        If RadioButtonCoucheDrainanteTab10.Checked Then
            LabelAVenirTab10.Visible = False
            PictureBoxAVenirTab10.Visible = False
            FaireApparaitreCaseDrainante("Tab10")
        Else
            FaireDisparaitreCaseDrainante("Tab10")
        End If
    End Sub

    Private Sub RadioButtonCoucheRenforcementTab10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonCoucheRenforcementTab10.CheckedChanged
        If RadioButtonCoucheRenforcementTab10.Checked Then
            LabelAVenirTab10.Visible = True
            PictureBoxAVenirTab10.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps NumericUpDownEpaisseur10 equal to the insulating thickness of layer 10.
    ''' </summary>
    Private Sub NumericUpDownEpaisseurIsolantTab10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseurIsolantTab10.ValueChanged
        NumericUpDownEpaisseur10.Value = NumericUpDownEpaisseurIsolantTab10.Value
    End Sub

    Private Sub ComboBoxAutreMateriauTab10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAutreMateriauTab10.SelectedIndexChanged
        ActualiserParametreAutreMateriau("Tab10", Donnee_logicielDataSet10)
    End Sub
#End Region

    ''' <summary>
    ''' Checks that layers are filled from 1 upward with no gap. ComboBoxCouche1 to 10 and
    ''' NumericUpDownEpaisseur1 to 10 must be direct children of GroupBoxMateriau, and the numbered
    ''' LabelErreur controls must be direct children of GroupBoxInformation. A missing name gives
    ''' Nothing, and the next member access then throws NullReferenceException.
    ''' </summary>
    Private Sub VerifierEpaisseurCouche()
        ' The string indexer of Controls looks only at direct children, so every layer control has
        ' to sit directly inside this GroupBoxMateriau box; DirectCast throws InvalidCastException
        ' if the control is of another type.
        Dim TabControl1 As GroupBox = DirectCast(Controls("GroupBoxMateriau"), GroupBox)
        Dim LabelErreur1 As Label


        ' Starts from the full count, so with every combo box filled nothing lowers it and the gap
        ' loop below runs zero times (11 To 10).
        NBCouche = 10

        ' Walks downward, so the last assignment to NBCouche comes from the lowest empty layer.
        ' Example: layers 1 to 3 and 5 filled, 4 and 6 to 10 empty; NBCouche goes 9, 8, 7, 6, then
        ' 3 at layer 4, and ends at 3.
        For c = 10 To 1 Step -1
            Dim Couche As ComboBox = DirectCast(TabControl1.Controls("ComboBoxCouche" & c), ComboBox)
            If Couche.SelectedIndex = -1 Then
                ' Il n'y a pas de couche.
                Dim NumericUpDown As NumericUpDown = DirectCast(TabControl1.Controls("NumericUpDownEpaisseur" & c), NumericUpDown)
                ' Every empty layer gets thickness 0, even one lying below a filled layer; filled
                ' layers keep their thickness.
                NumericUpDown.Value = 0
                ' An empty layer 1 makes this 0, so the next loop then inspects all ten layers.
                NBCouche = c - 1
            End If
        Next

        ' Any layer above NBCouche that still has a selection comes after a gap. In the example
        ' above, layer 5 is reported while layers 4 and 6 to 10 pass. Each such layer produces its
        ' own message.
        For c = NBCouche + 1 To 10
            Dim Couche As ComboBox = DirectCast(TabControl1.Controls("ComboBoxCouche" & c), ComboBox)
            If Not (Couche.SelectedIndex = -1) Then
                'Une couche inf à est NB couche a été remplit Erreur /!\
                LabelErreur1 = DirectCast(DirectCast(Controls.Item("GroupBoxInformation"), GroupBox).Controls.Item("LabelErreur" & NumeroLabelErreur), Label)
                ' LabelErreur, without a number, is a separate control that is made visible
                ' together with the numbered label.
                LabelErreur.Visible = True
                LabelErreur1.Visible = True

                ' If neither language option is checked, the label keeps its earlier text, yet it
                ' is still shown and turned red.
                If FHome.ChangeToFrancais.Checked = True Then
                    LabelErreur1.Text = "- Couche" & c & "- Veuillez remplir la Structure de la couches N°1 à 10 sans laisser d'espace vide"
                ElseIf FHome.ChangeToAnglais.Checked = True Then
                    LabelErreur1.Text = "- Layer" & c & "- Please fill in the Structure of Layers 1 to 10 without leaving any empty space"
                End If

                LabelErreur1.ForeColor = Color.Red
                ' Moves to the next numbered label, so two layers after a gap write to two
                ' different labels.
                NumeroLabelErreur += 1

                ' The counter wraps back to 1 on reaching 9, so only labels 1 to 8 are used and a
                ' ninth message overwrites the first. Example: at 8, label 8 is written, the
                ' counter becomes 9 and is reset to 1.
                If NumeroLabelErreur = 9 Then
                    NumeroLabelErreur = 1
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs the parameter check matching each layer's material type for all ten layers, whatever
    ''' NBCouche holds, so a filled layer after a gap is still checked. A layer with SelectedIndex
    ''' -1 or above 3 gets no check. Each check receives its tab name and a display label such as
    ''' "Couche 4".
    ''' </summary>
    Private Sub VerifierCouche()
        ' Vide les informations biblio
        CalculSetup.Structureisolant.PresenceIsolantMethode1 = False
        ' Both flags are set to False at the start of every pass, so a True left by an earlier
        ' pass does not carry over into this one.
        CalculSetup.Structureisolant.PresenceIsolantMethode2 = False

        ' Parcours des onglets
        If ComboBoxCouche1.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab1", "Couche 1")
        ElseIf ComboBoxCouche1.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab1", "Couche 1")
        End If


        ' Nothing between the layer blocks tests the result of the previous check, so each layer
        ' is dispatched in turn, from layer 1 to layer 10.
        If ComboBoxCouche2.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab2", "Couche 2")
        ElseIf ComboBoxCouche2.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab2", "Couche 2")
        End If


        ' Layer 3 is checked on Tab3 whether or not layer 2 has a selection.
        If ComboBoxCouche3.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab3", "Couche 3")
        ElseIf ComboBoxCouche3.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab3", "Couche 3")
        End If


        ' The index tested is the position in the ComboBoxCouche4 list, so reordering that list's
        ' items would send layer 4 to a different check.
        If ComboBoxCouche4.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab4", "Couche 4")
        ElseIf ComboBoxCouche4.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab4", "Couche 4")
        End If


        ' Layer 5 with no selection (index -1) matches none of the four branches and is skipped.
        If ComboBoxCouche5.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab5", "Couche 5")
        ElseIf ComboBoxCouche5.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab5", "Couche 5")
        End If


        ' Layer 6 is passed as "Couche 6", the label text the check receives for this layer.
        If ComboBoxCouche6.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab6", "Couche 6")
        ElseIf ComboBoxCouche6.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab6", "Couche 6")
        End If


        ' Layer 7 uses the same four indices, 0 to 3, as every other layer.
        If ComboBoxCouche7.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab7", "Couche 7")
        ElseIf ComboBoxCouche7.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab7", "Couche 7")
        End If


        ' Layer 8 is checked on Tab8, the tab whose handlers above fill its insulating and
        ' draining inputs.
        If ComboBoxCouche8.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab8", "Couche 8")
        ElseIf ComboBoxCouche8.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab8", "Couche 8")
        End If


        ' Layer 9 is dispatched like the others; an index of 4 or more would also be skipped here.
        If ComboBoxCouche9.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab9", "Couche 9")
        ElseIf ComboBoxCouche9.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab9", "Couche 9")
        End If


        ' Layer 10 is the last one checked; VerifierEpaisseurCouche looks at no layer beyond it
        ' either.
        If ComboBoxCouche10.SelectedIndex = 0 Then
            ' Enrobe
            VerifierParametreEnrobe("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 1 Then
            'Granulaire
            VerifierParametreGranulaire("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 2 Then
            'SOl
            VerifierParametreSol("Tab10", "Couche 10")
        ElseIf ComboBoxCouche10.SelectedIndex = 3 Then
            '179
            VerifierParametreAutreCouche("Tab10", "Couche 10")
        End If
    End Sub

End Class
