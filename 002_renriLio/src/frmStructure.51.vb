' Runs the pavement-structure editor. Per-row buttons add or remove material rows held in ten
' combo boxes found by name, and a checkbox shows or hides ten interface inputs. Edits to a tab's
' time and reference fields re-run actualizarDrenaje for that tab. The validate button calls
' ValidarEstructura and, only on success, rebuilds the main window's pavement grid from
' StrChaussee through TablaPavement_Main and hides this form. The main window is always reached
' through frmStart.ActiveMdiChild, so these handlers expect a frmMain to be the active MDI child.
Option Explicit On

Imports System.Math

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes row N by shifting every later row up one place. For example, with N = 3, box 3 takes
    ''' box 4's text, and so on until box 9 takes box 10's text; box 10 is then emptied. The boxes
    ''' are looked up by the names ComboBoxCouche1 to ComboBoxCouche10 inside GroupBoxMateriau,
    ''' which is itself searched only among the form's direct children.
    ''' </summary>
    Private Sub RemoveLayer(N As Integer)
        Dim Ci1 As Windows.Forms.ComboBox, Ci As Windows.Forms.ComboBox, i1 As Integer
        Dim PanelLayer As GroupBox = CType(Me.Controls("GroupBoxMateriau"), GroupBox)

        ' The loop must run upward: row i reads row i+1 before row i+1 is overwritten. Running
        ' downward would copy one value into every row.
        For i As Integer = N To 10
            If (i < 10) Then
                i1 = i + 1
                Ci1 = CType(PanelLayer.Controls("ComboBoxCouche" & i1), System.Windows.Forms.ComboBox)
                Ci = CType(PanelLayer.Controls("ComboBoxCouche" & i), System.Windows.Forms.ComboBox)
                Ci.Text = Ci1.Text
                ' PasarDatos runs after the text copy, so it gets the row index with Ci already
                ' holding the shifted text.
                PasarDatos(i, Ci1, Ci, False)
            ElseIf (i = 10) Then
                Ci = CType(PanelLayer.Controls("ComboBoxCouche" & i), System.Windows.Forms.ComboBox)
                ' The last row has nothing below it to copy, so its selection is cleared instead.
                ' When N = 10, this is the only step.
                Ci.SelectedIndex = -1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each AddN and RemoveN handler passes its own row number, 1 to 10. RemoveLayer builds control
    ''' names from that number, so it must match the digit in the ComboBoxCouche names.
    ''' </summary>
    Private Sub Add1_Click(sender As System.Object, e As System.EventArgs) Handles Add1.Click
        AddLayer(1)
    End Sub
    Private Sub Add2_Click(sender As System.Object, e As System.EventArgs) Handles Add2.Click
        AddLayer(2)
    End Sub
    Private Sub Add3_Click(sender As System.Object, e As System.EventArgs) Handles Add3.Click
        AddLayer(3)
    End Sub
    Private Sub Add4_Click(sender As System.Object, e As System.EventArgs) Handles Add4.Click
        AddLayer(4)
    End Sub
    Private Sub Add5_Click(sender As System.Object, e As System.EventArgs) Handles Add5.Click
        AddLayer(5)
    End Sub
    Private Sub Add6_Click(sender As System.Object, e As System.EventArgs) Handles Add6.Click
        AddLayer(6)
    End Sub
    Private Sub Add7_Click(sender As System.Object, e As System.EventArgs) Handles Add7.Click
        AddLayer(7)
    End Sub
    Private Sub Add8_Click(sender As System.Object, e As System.EventArgs) Handles Add8.Click
        AddLayer(8)
    End Sub
    Private Sub Add9_Click(sender As System.Object, e As System.EventArgs) Handles Add9.Click
        AddLayer(9)
    End Sub
    Private Sub Add10_Click(sender As System.Object, e As System.EventArgs) Handles Add10.Click
        AddLayer(10)
    End Sub
    Private Sub Remove1_Click(sender As System.Object, e As System.EventArgs) Handles Remove1.Click
        RemoveLayer(1)
    End Sub
    Private Sub Remove2_Click(sender As System.Object, e As System.EventArgs) Handles Remove2.Click
        RemoveLayer(2)
    End Sub
    Private Sub Remove3_Click(sender As System.Object, e As System.EventArgs) Handles Remove3.Click
        RemoveLayer(3)
    End Sub
    Private Sub Remove4_Click(sender As System.Object, e As System.EventArgs) Handles Remove4.Click
        RemoveLayer(4)
    End Sub
    Private Sub Remove5_Click(sender As System.Object, e As System.EventArgs) Handles Remove5.Click
        RemoveLayer(5)
    End Sub
    Private Sub Remove6_Click(sender As System.Object, e As System.EventArgs) Handles Remove6.Click
        RemoveLayer(6)
    End Sub
    Private Sub Remove7_Click(sender As System.Object, e As System.EventArgs) Handles Remove7.Click
        RemoveLayer(7)
    End Sub
    Private Sub Remove8_Click(sender As System.Object, e As System.EventArgs) Handles Remove8.Click
        RemoveLayer(8)
    End Sub
    Private Sub Remove9_Click(sender As System.Object, e As System.EventArgs) Handles Remove9.Click
        RemoveLayer(9)
    End Sub
    Private Sub Remove10_Click(sender As System.Object, e As System.EventArgs) Handles Remove10.Click
        RemoveLayer(10)
    End Sub

    Private Sub GroupBoxInformation_Enter(sender As System.Object, e As System.EventArgs) Handles GroupBoxInformation.Enter

    End Sub

    ''' <summary>
    ''' Visibility is always the opposite of Checked. A tick hides the interface label and all ten
    ''' interface spinners, and clearing it shows them again. The handler runs only when the state
    ''' changes, so the state at startup comes from the designer.
    ''' </summary>
    Private Sub CheckInterface_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckInterface.CheckedChanged
        'Interface conditions--------------------
        If CheckInterface.Checked Then
            LabelInterface.Visible = False
            NumericUpDownInterface1.Visible = False
            NumericUpDownInterface2.Visible = False
            NumericUpDownInterface3.Visible = False
            NumericUpDownInterface4.Visible = False
            NumericUpDownInterface5.Visible = False
            NumericUpDownInterface6.Visible = False
            NumericUpDownInterface7.Visible = False
            NumericUpDownInterface8.Visible = False
            NumericUpDownInterface9.Visible = False
            NumericUpDownInterface10.Visible = False
        Else
            LabelInterface.Visible = True
            NumericUpDownInterface1.Visible = True
            NumericUpDownInterface2.Visible = True
            NumericUpDownInterface3.Visible = True
            NumericUpDownInterface4.Visible = True
            NumericUpDownInterface5.Visible = True
            NumericUpDownInterface6.Visible = True
            NumericUpDownInterface7.Visible = True
            NumericUpDownInterface8.Visible = True
            NumericUpDownInterface9.Visible = True
            NumericUpDownInterface10.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Any of the seven time, reference or average-ratio fields of a tab calls actualizarDrenaje
    ''' with that tab's name suffix. Tab2 to Tab10 repeat this pattern, so a new field must be added
    ''' to the Handles list of its own tab's handler.
    ''' </summary>
    Private Sub Text_Temps_FPTab1_ValueChanged(sender As System.Object, e As System.EventArgs) _
        Handles Text_Temps_FPTab1.ValueChanged, Text_SRref_FPTab1.ValueChanged, Text_SRref_EteTab1.ValueChanged, Text_SRref_AutTab1.ValueChanged, Text_Temps_EteTab1.ValueChanged, Text_Temps_AutTab1.ValueChanged, TextAvgSR_SRrefTab1.TextChanged
        actualizarDrenaje("Tab1")
    End Sub
    Private Sub Text_Temps_FPTab2_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab2.ValueChanged, Text_SRref_FPTab2.ValueChanged, Text_SRref_EteTab2.ValueChanged, Text_SRref_AutTab2.ValueChanged, Text_Temps_EteTab2.ValueChanged, Text_Temps_AutTab2.ValueChanged, TextAvgSR_SRrefTab2.TextChanged
        actualizarDrenaje("Tab2")
    End Sub

    Private Sub Text_Temps_FPTab3_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab3.ValueChanged, Text_SRref_FPTab3.ValueChanged, Text_SRref_EteTab3.ValueChanged, Text_SRref_AutTab3.ValueChanged, Text_Temps_EteTab3.ValueChanged, Text_Temps_AutTab3.ValueChanged, TextAvgSR_SRrefTab3.TextChanged
        actualizarDrenaje("Tab3")
    End Sub

    Private Sub Text_Temps_FPTab4_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab4.ValueChanged, Text_SRref_FPTab4.ValueChanged, Text_SRref_EteTab4.ValueChanged, Text_SRref_AutTab4.ValueChanged, Text_Temps_EteTab4.ValueChanged, Text_Temps_AutTab4.ValueChanged, TextAvgSR_SRrefTab4.TextChanged
        actualizarDrenaje("Tab4")
    End Sub

    Private Sub Text_Temps_FPTab5_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab5.ValueChanged, Text_SRref_FPTab5.ValueChanged, Text_SRref_EteTab5.ValueChanged, Text_SRref_AutTab5.ValueChanged, Text_Temps_EteTab5.ValueChanged, Text_Temps_AutTab5.ValueChanged, TextAvgSR_SRrefTab5.TextChanged
        actualizarDrenaje("Tab5")
    End Sub

    Private Sub Text_Temps_FPTab6_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab6.ValueChanged, Text_SRref_FPTab6.ValueChanged, Text_SRref_EteTab6.ValueChanged, Text_SRref_AutTab6.ValueChanged, Text_Temps_EteTab6.ValueChanged, Text_Temps_AutTab6.ValueChanged, TextAvgSR_SRrefTab6.TextChanged
        actualizarDrenaje("Tab6")
    End Sub

    Private Sub Text_Temps_FPTab7_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab7.ValueChanged, Text_SRref_FPTab7.ValueChanged, Text_SRref_EteTab7.ValueChanged, Text_SRref_AutTab7.ValueChanged, Text_Temps_EteTab7.ValueChanged, Text_Temps_AutTab7.ValueChanged, TextAvgSR_SRrefTab7.TextChanged
        actualizarDrenaje("Tab7")
    End Sub

    Private Sub Text_Temps_FPTab8_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab8.ValueChanged, Text_SRref_FPTab8.ValueChanged, Text_SRref_EteTab8.ValueChanged, Text_SRref_AutTab8.ValueChanged, Text_Temps_EteTab8.ValueChanged, Text_Temps_AutTab8.ValueChanged, TextAvgSR_SRrefTab8.TextChanged
        actualizarDrenaje("Tab8")
    End Sub

    Private Sub Text_Temps_FPTab9_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab9.ValueChanged, Text_SRref_FPTab9.ValueChanged, Text_SRref_EteTab9.ValueChanged, Text_SRref_AutTab9.ValueChanged, Text_Temps_EteTab9.ValueChanged, Text_Temps_AutTab9.ValueChanged, TextAvgSR_SRrefTab9.TextChanged
        actualizarDrenaje("Tab9")
    End Sub

    Private Sub Text_Temps_FPTab10_ValueChanged(sender As System.Object, e As System.EventArgs) _
       Handles Text_Temps_FPTab10.ValueChanged, Text_SRref_FPTab10.ValueChanged, Text_SRref_EteTab10.ValueChanged, Text_SRref_AutTab10.ValueChanged, Text_Temps_EteTab10.ValueChanged, Text_Temps_AutTab10.ValueChanged, TextAvgSR_SRrefTab10.TextChanged
        actualizarDrenaje("Tab10")
    End Sub

    Private Sub btnValidate_Click(sender As System.Object, e As System.EventArgs) Handles btnValidate.Click

        ' The cast fails if the active MDI child is not a frmMain. If no child is active, frm is
        ' Nothing and the later pnlPavement access fails.
        Dim frm As frmMain = CType(frmStart.ActiveMdiChild, frmMain)
        Me.Cursor = Cursors.WaitCursor

        ' The grid is rebuilt only after ValidarEstructura succeeds, so the main window never
        ' shows a structure that failed validation.
        If ValidarEstructura() Then
            TablaPavement_Main()
            frm.pnlPavement.BackColor = Color.LightGreen
            ' Hide rather than Close keeps the form and its inputs alive, so the form can be shown
            ' again with the entered layers intact.
            Me.Hide()
        Else
            ' On failure the panel turns yellow and the form stays open for correction.
            frm.pnlPavement.BackColor = Color.Yellow
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds frmMain.tablePavement, with one row per layer of StrChaussee, from 1 to NCouche.
    ''' The columns hold the layer.sublayer number, the material, the cumulative depth, the
    ''' thickness, and a localized level label.
    ''' </summary>
    Sub TablaPavement_Main()

        Dim frm As frmMain = CType(frmStart.ActiveMdiChild, frmMain)
        Dim Somme As Double
        Dim Layer As String = ""
        Dim Sublayer As String = ""

        ' If none of the three language flags is set, Layer and Sublayer stay empty, and the level
        ' column then holds only numbers.
        If General.English Then
            Layer = "Level "
            Sublayer = ", Sublevel "
        ElseIf General.French Then
            Layer = "Niveau "
            Sublayer = ", Sous-niveau "
        ElseIf General.Spanish Then
            Layer = "Nivel "
            Sublayer = ", Subnivel "
        End If

        ' Clearing first keeps the grid row index equal to i - 1, because exactly one row is added
        ' per layer.
        frm.tablePavement.Rows.Clear()
        frm.tablePavement.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        With StrChaussee

            Dim NumeroCouche As Integer = 0
            Dim NumeroSousCouche As Integer = 0
            Dim CumulEpaisseur As Double = 0, Profondeur As String

            For i As Integer = 1 To .NCouche
                ' The last layer's thickness is never read. It is forced to 0, so its depth shows
                ' as ∞ and its thickness as 0.0.
                If i < .NCouche Then
                    Somme = .EpaisseurCouche(i)
                Else
                    Somme = 0
                End If
                ' Depth accumulates only over nonzero thicknesses; any zero-thickness layer also
                ' shows ∞. For example, thicknesses 5 and 10 followed by the last layer give
                ' depths 5.0, 15.0 and ∞.
                If Somme <> 0 Then
                    CumulEpaisseur += Somme
                    Profondeur = Format(CumulEpaisseur, "0.0")
                Else
                    Profondeur = "∞"
                End If
                ' A NuevaCapa value of 1 starts a new layer number and resets the sublayer
                ' counter. The counter is then incremented, so each layer's first sublayer is 1.
                ' For example, NuevaCapa values 1, 0, 1 give 1.1, 1.2 and 2.1.
                If NuevaCapa(i) = 1 Then
                    NumeroCouche += 1
                    NumeroSousCouche = 0
                End If
                NumeroSousCouche = NumeroSousCouche + 1
                frm.tablePavement.Rows.Add()
                frm.tablePavement.Rows(i - 1).Cells(0).Value = modNumerical.LPad(7, CType(NumeroCouche, String) & "." & CType(NumeroSousCouche, String))
                frm.tablePavement.Rows(i - 1).Cells(1).Value = StrChaussee.MateriauCouche(i)
                frm.tablePavement.Rows(i - 1).Cells(2).Value = Profondeur
                frm.tablePavement.Rows(i - 1).Cells(3).Value = Format(Somme, "0.0")

                ' The material name must match one of these two strings exactly. Granular rows at
                ' level 1 or 2 with sublevel 1 or 2 use a fixed relabelling: for example, level 1
                ' sublevel 2 shows as Level 2, Sublevel 1, and level 2 sublevel 2 shows as Level
                ' 2, Sublevel 3.
                If StrChaussee.MateriauCouche(i) = "Matériaux granulaire" Or
                    StrChaussee.MateriauCouche(i) = "Granular material" Then
                    If .NiveauCouche(i) = 1 And .SousNiveauCouche(i) = 1 Then
                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer & 1
                    ElseIf .NiveauCouche(i) = 1 And .SousNiveauCouche(i) = 2 Then
                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer & 2 & Sublayer & 1
                    ElseIf .NiveauCouche(i) = 2 And .SousNiveauCouche(i) = 1 Then
                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer & 2 & Sublayer & 1
                    ElseIf .NiveauCouche(i) = 2 And .SousNiveauCouche(i) = 2 Then
                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer & 2 & Sublayer & 3
                    Else
                        ' Other granular rows follow the general rule: a sublevel of 0 omits the
                        ' Sublevel part.
                        If (.SousNiveauCouche(i) = 0) Then
                            frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer &
                        .NiveauCouche(i).ToString

                        Else

                            frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer &
                        .NiveauCouche(i).ToString & Sublayer &
                         .SousNiveauCouche(i).ToString

                        End If
                    End If
                Else
                    ' For non-granular materials, the label is Level n, with ", Sublevel m"
                    ' appended only when m is nonzero.
                    If (.SousNiveauCouche(i) = 0) Then
                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer &
                        .NiveauCouche(i).ToString
                    Else


                        frm.tablePavement.Rows(i - 1).Cells(4).Value = Layer &
                    .NiveauCouche(i).ToString & Sublayer &
                     .SousNiveauCouche(i).ToString


                    End If

                End If

            Next
        End With

    End Sub
    ''' <summary>
    ''' Help is chosen by language: English uses the EN file, and every other setting, Spanish
    ''' included, uses the FR file. Both files are expected in the application's startup folder.
    ''' </summary>
    Private Sub AproposdeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AproposdeToolStripMenuItem.Click

        Dim JALVETRA_FR As String
        If General.English Then
            JALVETRA_FR = IO.Path.Combine(Application.StartupPath, "renriLio_EN.chm")
        Else
            JALVETRA_FR = IO.Path.Combine(Application.StartupPath, "renriLio_FR.chm")
        End If

        ' The viewer opens directly at the pavement and materials topic page inside the chosen
        ' help file.
        Help.ShowHelp(ParentForm, JALVETRA_FR, HelpNavigator.Topic, "ModulePavementandmaterials.htm")

    End Sub

End Class
