' Keeps the ten material layer slots of the form in order as layers are added or removed, and
' sends edits on any of ten tabs to a shared recalculation. Each AddN or RemoveN button passes its
' slot number to AddLayer or RemoveLayer. RemoveLayer closes the gap by shifting each later slot
' up one place among the combo boxes ComboBoxCouche1 to ComboBoxCouche10 inside GroupBoxMateriau,
' calls PasarDatos for every move, and empties slot 10. The interface check box hides or shows the
' interface label and its ten numeric boxes together. Every value control on a tab calls
' actualizarDrenaje with that tab's name suffix.
Imports System.Data.OleDb
Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------
    '---------SUPPRESSION DES COUCHES-------------------------
    '-----------------------------------------------------------------
    '-------------------------------------
    Private Sub RemoveLayer(N As Integer)
        ' Deletes slot N by moving slots N+1 to 10 up one place and blanking slot 10, so the
        ' remaining layers stay contiguous. The group box and each ComboBoxCoucheK are found by
        ' name, so GroupBoxMateriau must be a direct child of the form and the combo boxes direct
        ' children of it. A renamed or nested control makes the lookup return Nothing, and the
        ' next property access throws.
        Dim Combo1 As ComboBox
        Dim Combo2 As ComboBox
        Dim NextNumber As Integer
        Dim GroupBox As GroupBox = CType(Me.Controls("GroupBoxMateriau"), GroupBox)
        ' The loop must run upward, because slot i+1 is read before the next pass overwrites it. A
        ' downward loop would copy slot 10 into every slot. With N = 8, slot 8 takes slot 9's
        ' text, slot 9 takes slot 10's text, and slot 10 is cleared. N = 10 only clears slot 10,
        ' and an N above 10 runs no pass at all.
        For i As Integer = N To 10
            If i < 10 Then
                NextNumber = i + 1
                Combo1 = CType(GroupBox.Controls("ComboBoxCouche" & NextNumber), ComboBox)
                Combo2 = CType(GroupBox.Controls("ComboBoxCouche" & i), ComboBox)
                ' The text is set before PasarDatos runs, so the destination combo already shows
                ' the moved layer when that call receives it. The last argument is False for every
                ' shift.
                Combo2.Text = Combo1.Text
                PasarDatos(i, Combo1, Combo2, False)
            ElseIf i = 10 Then
                ' Slot 10 has no successor to copy from, so it is only deselected. Within the
                ' loop's range, this branch is reached exactly when i is 10.
                Combo2 = CType(GroupBox.Controls("ComboBoxCouche" & i), ComboBox)
                Combo2.SelectedIndex = -1
            End If
        Next
    End Sub
    '-----------------------------------------
    Private Sub Add1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add1.Click
        ' Each AddN button forwards only its own number, 1 to 10, to AddLayer.
        AddLayer(1)
    End Sub
    Private Sub Add2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add2.Click
        AddLayer(2)
    End Sub
    Private Sub Add3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add3.Click
        AddLayer(3)
    End Sub
    Private Sub Add4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add4.Click
        AddLayer(4)
    End Sub
    Private Sub Add5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add5.Click
        AddLayer(5)
    End Sub
    Private Sub Add6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add6.Click
        AddLayer(6)
    End Sub
    Private Sub Add7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add7.Click
        AddLayer(7)
    End Sub
    Private Sub Add8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add8.Click
        AddLayer(8)
    End Sub
    Private Sub Add9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add9.Click
        AddLayer(9)
    End Sub
    Private Sub Add10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add10.Click
        AddLayer(10)
    End Sub
    '-----------------------------------------
    Private Sub Remove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove1.Click
        ' Each RemoveN button passes its own number to RemoveLayer. Remove3 deletes slot 3 and
        ' moves slots 4 to 10 up one place, while Remove10 only clears the last slot.
        RemoveLayer(1)
    End Sub
    Private Sub Remove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove2.Click
        RemoveLayer(2)
    End Sub
    Private Sub Remove3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove3.Click
        RemoveLayer(3)
    End Sub
    Private Sub Remove4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove4.Click
        RemoveLayer(4)
    End Sub
    Private Sub Remove5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove5.Click
        RemoveLayer(5)
    End Sub
    Private Sub Remove6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove6.Click
        RemoveLayer(6)
    End Sub
    Private Sub Remove7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove7.Click
        RemoveLayer(7)
    End Sub
    Private Sub Remove8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove8.Click
        RemoveLayer(8)
    End Sub
    Private Sub Remove9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove9.Click
        RemoveLayer(9)
    End Sub
    Private Sub Remove10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Remove10.Click
        RemoveLayer(10)
    End Sub

    '-----------------------------------------------------------------
    '---------------FIN-SUPPRESSION DES COUCHES-------------------------
    '-----------------------------------------------------------------
    '------------------------------------------------------------------
    '-------------EVENT-FORM---------------------------------
    '------------------------------------------------------------------
    Private Sub GroupBoxInformation_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBoxInformation.Enter
    End Sub

    Private Sub CheckInterface_CheckedChanged(sender As Object, e As EventArgs) Handles CheckInterface.CheckedChanged
        ' The visibility of the label and of all ten interface boxes always ends as the inverse of
        ' Checked, whatever it was before. The values in the boxes are left untouched while they
        ' are hidden.
        If CheckInterface.Checked = True Then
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



    '---------------------------------------
    Private Sub Text_Temps_FPTab1_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab1.ValueChanged, Text_Temps_EteTab1.ValueChanged, Text_Temps_AutTab1.ValueChanged, Text_SRref_FPTab1.ValueChanged, Text_SRref_EteTab1.ValueChanged, Text_SRref_AutTab1.ValueChanged, TextAvgSR_SRrefTab1.TextChanged
        ' There is one handler per tab. A change to any of the tab's six ValueChanged inputs, or
        ' to its TextAvgSR_SRref text box, calls actualizarDrenaje with the suffix those controls
        ' carry, here "Tab1". A control newly added to a tab needs to join that tab's Handles list
        ' to trigger the call.
        actualizarDrenaje("Tab1")
    End Sub
    Private Sub Text_Temps_FPTab2_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab2.ValueChanged, Text_Temps_EteTab2.ValueChanged, Text_Temps_AutTab2.ValueChanged, Text_SRref_FPTab2.ValueChanged, Text_SRref_EteTab2.ValueChanged, Text_SRref_AutTab2.ValueChanged, TextAvgSR_SRrefTab2.TextChanged
        actualizarDrenaje("Tab2")
    End Sub
    Private Sub Text_Temps_FPTab3_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab3.ValueChanged, Text_Temps_EteTab3.ValueChanged, Text_Temps_AutTab3.ValueChanged, Text_SRref_FPTab3.ValueChanged, Text_SRref_EteTab3.ValueChanged, Text_SRref_AutTab3.ValueChanged, TextAvgSR_SRrefTab3.TextChanged
        actualizarDrenaje("Tab3")
    End Sub
    Private Sub Text_Temps_FPTab4_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab4.ValueChanged, Text_Temps_EteTab4.ValueChanged, Text_Temps_AutTab4.ValueChanged, Text_SRref_FPTab4.ValueChanged, Text_SRref_EteTab4.ValueChanged, Text_SRref_AutTab4.ValueChanged, TextAvgSR_SRrefTab4.TextChanged
        actualizarDrenaje("Tab4")
    End Sub
    Private Sub Text_Temps_FPTab5_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab5.ValueChanged, Text_Temps_EteTab5.ValueChanged, Text_Temps_AutTab5.ValueChanged, Text_SRref_FPTab5.ValueChanged, Text_SRref_EteTab5.ValueChanged, Text_SRref_AutTab5.ValueChanged, TextAvgSR_SRrefTab5.TextChanged
        actualizarDrenaje("Tab5")
    End Sub
    Private Sub Text_Temps_FPTab6_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab6.ValueChanged, Text_Temps_EteTab6.ValueChanged, Text_Temps_AutTab6.ValueChanged, Text_SRref_FPTab6.ValueChanged, Text_SRref_EteTab6.ValueChanged, Text_SRref_AutTab6.ValueChanged, TextAvgSR_SRrefTab6.TextChanged
        actualizarDrenaje("Tab6")
    End Sub
    Private Sub Text_Temps_FPTab7_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab7.ValueChanged, Text_Temps_EteTab7.ValueChanged, Text_Temps_AutTab7.ValueChanged, Text_SRref_FPTab7.ValueChanged, Text_SRref_EteTab7.ValueChanged, Text_SRref_AutTab7.ValueChanged, TextAvgSR_SRrefTab7.TextChanged
        actualizarDrenaje("Tab7")
    End Sub
    Private Sub Text_Temps_FPTab8_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab8.ValueChanged, Text_Temps_EteTab8.ValueChanged, Text_Temps_AutTab8.ValueChanged, Text_SRref_FPTab8.ValueChanged, Text_SRref_EteTab8.ValueChanged, Text_SRref_AutTab8.ValueChanged, TextAvgSR_SRrefTab8.TextChanged
        actualizarDrenaje("Tab8")
    End Sub
    Private Sub Text_Temps_FPTab9_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab9.ValueChanged, Text_Temps_EteTab9.ValueChanged, Text_Temps_AutTab9.ValueChanged, Text_SRref_FPTab9.ValueChanged, Text_SRref_EteTab9.ValueChanged, Text_SRref_AutTab9.ValueChanged, TextAvgSR_SRrefTab9.TextChanged
        actualizarDrenaje("Tab9")
    End Sub
    Private Sub Text_Temps_FPTab10_ValueChanged(sender As Object, e As EventArgs) Handles Text_Temps_FPTab10.ValueChanged, Text_Temps_EteTab10.ValueChanged, Text_Temps_AutTab10.ValueChanged, Text_SRref_FPTab10.ValueChanged, Text_SRref_EteTab10.ValueChanged, Text_SRref_AutTab10.ValueChanged, TextAvgSR_SRrefTab10.TextChanged
        ' TextChanged fires on every edit, including each typed character and each assignment from
        ' code. A ValueChanged input fires on each step, so actualizarDrenaje can run many times
        ' during one entry. No check of the tab's values is made before the call.
        actualizarDrenaje("Tab10")
    End Sub


End Class
