' Resets and guards the per-layer input controls of a structure form with ten numbered layer tabs.
' Each layer has a combo box that picks its layer type. When that combo's text becomes empty, its
' TextChanged handler empties the matching tab page and returns its thickness, Poisson and
' interface spinners to a hidden zero state. The KeyDown and KeyPress handlers share the
' ToucheCombobox flag, which KeyDown sets and the following KeyPress reads, so the only edit a
' user can type into a layer combo is deleting its whole text, and that is what triggers the
' reset. Thickness changes are routed by layer type: they go either to
' VerifierEpaisseurLimiteCouche with the tab name or, for an insulating other layer, into that
' tab's insulation thickness spinner. Option Compare Text makes every string equality here
' case-insensitive, so the French and English layer names match whatever their letter case.
Option Compare Text

Partial Friend Class FStructure
    Inherits Form

#Region "Declaration variables"

#End Region

#Region "Combobratio"
    ''' <summary>
    ''' Runs on every text change but acts only when the text is empty, which the KeyDown filter
    ''' allows only by deleting the whole text. TabCouche must hold a TabPage named Tab1; otherwise
    ''' Controls.Item returns Nothing and the Clear call fails.
    ''' </summary>
    Private Sub ComboBoxCouche1_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche1.TextChanged
        If ComboBoxCouche1.Text = "" Then
            CType(TabCouche.Controls.Item("Tab1"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur1 pour la mise en place sur l'interface
            NumericUpDownEpaisseur1.Increment = 10
            ' Minimum and Maximum are set before Value because NumericUpDown rejects a Value
            ' outside its range with an ArgumentOutOfRangeException; setting the 0 to 3000 range
            ' first guarantees the 0 is accepted.
            NumericUpDownEpaisseur1.Minimum = 0
            NumericUpDownEpaisseur1.Maximum = 3000
            ' This assignment raises NumericUpDownEpaisseur1_ValueChanged, but the combo text is
            ' already empty, so none of its layer-type branches match and no limit check runs.
            NumericUpDownEpaisseur1.Value = 0
            ' ReadOnly blocks typing into the spinner, while its up and down buttons can still
            ' step it by the Increment of 10.
            NumericUpDownEpaisseur1.ReadOnly = True
            ' Painting the digits in the control background colour hides the zero without removing
            ' the spinner from the layout.
            NumericUpDownEpaisseur1.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson1 pour la mise en place sur l'interface
            NumericUpDownPoisson1.Value = 0
            ' The Value assignment above leaves the Poisson spinner's own Minimum and Maximum
            ' untouched, so it relies on 0 already lying within them.
            NumericUpDownPoisson1.ForeColor = SystemColors.Control
            NumericUpDownPoisson1.ReadOnly = True
            ' With zero decimal places the hidden value shows as a plain 0 rather than 0.00.
            NumericUpDownPoisson1.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface1 pour la mise en place sur l'interface
            NumericUpDownInterface1.Value = 0
            NumericUpDownInterface1.ReadOnly = True
            NumericUpDownInterface1.ForeColor = SystemColors.Control
            ' DecimalPlaces is reset only on the Poisson spinner; NumericUpDownInterface1 keeps
            ' whatever decimal setting it had.
            NumericUpDownPoisson1.DecimalPlaces = 0

            ' Drops any selected item so SelectedIndex reads -1 alongside the empty text, leaving
            ' the combo in a no-layer-chosen state.
            ComboBoxCouche1.SelectedIndex = -1


        End If
    End Sub


    ''' <summary>
    ''' Same reset as layer 1, applied to Tab2 and the second set of spinners; TabCouche must
    ''' contain a page named Tab2 or the Clear call fails on Nothing.
    ''' </summary>
    Private Sub ComboBoxCouche2_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche2.TextChanged
        If ComboBoxCouche2.Text = "" Then
            CType(TabCouche.Controls.Item("Tab2"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur2 pour la mise en place sur l'interface
            NumericUpDownEpaisseur2.Increment = 10
            NumericUpDownEpaisseur2.Minimum = 0
            NumericUpDownEpaisseur2.Maximum = 3000
            ' The range is already set to 0 to 3000 at this point, so assigning 0 cannot throw.
            NumericUpDownEpaisseur2.Value = 0
            NumericUpDownEpaisseur2.ReadOnly = True
            NumericUpDownEpaisseur2.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson2 pour la mise en place sur l'interface
            NumericUpDownPoisson2.Value = 0
            NumericUpDownPoisson2.ForeColor = SystemColors.Control
            NumericUpDownPoisson2.ReadOnly = True
            NumericUpDownPoisson2.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface2 pour la mise en place sur l'interface
            NumericUpDownInterface2.Value = 0
            NumericUpDownInterface2.ReadOnly = True
            NumericUpDownInterface2.ForeColor = SystemColors.Control
            NumericUpDownPoisson2.DecimalPlaces = 0


            ' Clearing the selection happens last, after every spinner for layer 2 is zeroed and
            ' hidden.
            ComboBoxCouche2.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Resets layer 3 once ComboBoxCouche3 is emptied: Tab3 loses all its child controls and its
    ''' three spinners return to zero, hidden and read-only.
    ''' </summary>
    Private Sub ComboBoxCouche3_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche3.TextChanged
        If ComboBoxCouche3.Text = "" Then
            CType(TabCouche.Controls.Item("Tab3"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur3 pour la mise en place sur l'interface
            NumericUpDownEpaisseur3.Increment = 10
            NumericUpDownEpaisseur3.Minimum = 0
            NumericUpDownEpaisseur3.Maximum = 3000
            ' Raises NumericUpDownEpaisseur3_ValueChanged, which does nothing because the layer
            ' text no longer matches any layer type.
            NumericUpDownEpaisseur3.Value = 0
            NumericUpDownEpaisseur3.ReadOnly = True
            NumericUpDownEpaisseur3.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson3 pour la mise en place sur l'interface
            NumericUpDownPoisson3.Value = 0
            NumericUpDownPoisson3.ForeColor = SystemColors.Control
            NumericUpDownPoisson3.ReadOnly = True
            NumericUpDownPoisson3.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface3 pour la mise en place sur l'interface
            NumericUpDownInterface3.Value = 0
            NumericUpDownInterface3.ReadOnly = True
            NumericUpDownInterface3.ForeColor = SystemColors.Control
            NumericUpDownPoisson3.DecimalPlaces = 0


            ComboBoxCouche3.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 4 version of the reset; it touches only Tab4 and the spinners numbered 4, so other
    ''' layers keep their values.
    ''' </summary>
    Private Sub ComboBoxCouche4_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche4.TextChanged
        If ComboBoxCouche4.Text = "" Then
            CType(TabCouche.Controls.Item("Tab4"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur4 pour la mise en place sur l'interface
            NumericUpDownEpaisseur4.Increment = 10
            NumericUpDownEpaisseur4.Minimum = 0
            NumericUpDownEpaisseur4.Maximum = 3000
            ' Value is set after Minimum and Maximum for the same reason as on layer 1: a value
            ' outside the range would throw.
            NumericUpDownEpaisseur4.Value = 0
            NumericUpDownEpaisseur4.ReadOnly = True
            NumericUpDownEpaisseur4.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson4 pour la mise en place sur l'interface
            NumericUpDownPoisson4.Value = 0
            NumericUpDownPoisson4.ForeColor = SystemColors.Control
            NumericUpDownPoisson4.ReadOnly = True
            NumericUpDownPoisson4.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface4 pour la mise en place sur l'interface
            NumericUpDownInterface4.Value = 0
            NumericUpDownInterface4.ReadOnly = True
            NumericUpDownInterface4.ForeColor = SystemColors.Control
            NumericUpDownPoisson4.DecimalPlaces = 0


            ComboBoxCouche4.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 5 version of the reset, triggered only by an empty ComboBoxCouche5 text.
    ''' </summary>
    Private Sub ComboBoxCouche5_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche5.TextChanged
        If ComboBoxCouche5.Text = "" Then
            CType(TabCouche.Controls.Item("Tab5"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur5 pour la mise en place sur l'interface
            NumericUpDownEpaisseur5.Increment = 10
            NumericUpDownEpaisseur5.Minimum = 0
            NumericUpDownEpaisseur5.Maximum = 3000
            NumericUpDownEpaisseur5.Value = 0
            NumericUpDownEpaisseur5.ReadOnly = True
            ' Hiding the digits by colour keeps the spinner's position and size on the tab layout
            ' unchanged.
            NumericUpDownEpaisseur5.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson5 pour la mise en place sur l'interface
            NumericUpDownPoisson5.Value = 0
            NumericUpDownPoisson5.ForeColor = SystemColors.Control
            NumericUpDownPoisson5.ReadOnly = True
            NumericUpDownPoisson5.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface5 pour la mise en place sur l'interface
            NumericUpDownInterface5.Value = 0
            NumericUpDownInterface5.ReadOnly = True
            NumericUpDownInterface5.ForeColor = SystemColors.Control
            NumericUpDownPoisson5.DecimalPlaces = 0


            ComboBoxCouche5.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 6 version of the reset; a missing Tab6 page in TabCouche would make the Clear call
    ''' fail.
    ''' </summary>
    Private Sub ComboBoxCouche6_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche6.TextChanged
        If ComboBoxCouche6.Text = "" Then
            CType(TabCouche.Controls.Item("Tab6"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur6 pour la mise en place sur l'interface
            NumericUpDownEpaisseur6.Increment = 10
            NumericUpDownEpaisseur6.Minimum = 0
            NumericUpDownEpaisseur6.Maximum = 3000
            NumericUpDownEpaisseur6.Value = 0
            NumericUpDownEpaisseur6.ReadOnly = True
            NumericUpDownEpaisseur6.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson6 pour la mise en place sur l'interface
            NumericUpDownPoisson6.Value = 0
            NumericUpDownPoisson6.ForeColor = SystemColors.Control
            NumericUpDownPoisson6.ReadOnly = True
            NumericUpDownPoisson6.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface6 pour la mise en place sur l'interface
            NumericUpDownInterface6.Value = 0
            NumericUpDownInterface6.ReadOnly = True
            NumericUpDownInterface6.ForeColor = SystemColors.Control
            NumericUpDownPoisson6.DecimalPlaces = 0


            ComboBoxCouche6.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 7 version of the reset, zeroing the thickness, Poisson and interface spinners numbered
    ''' 7.
    ''' </summary>
    Private Sub ComboBoxCouche7_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche7.TextChanged
        If ComboBoxCouche7.Text = "" Then
            CType(TabCouche.Controls.Item("Tab7"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur7 pour la mise en place sur l'interface
            NumericUpDownEpaisseur7.Increment = 10
            NumericUpDownEpaisseur7.Minimum = 0
            NumericUpDownEpaisseur7.Maximum = 3000
            ' Fires NumericUpDownEpaisseur7_ValueChanged with an empty layer text, so that handler
            ' makes no call.
            NumericUpDownEpaisseur7.Value = 0
            NumericUpDownEpaisseur7.ReadOnly = True
            NumericUpDownEpaisseur7.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson7 pour la mise en place sur l'interface
            NumericUpDownPoisson7.Value = 0
            NumericUpDownPoisson7.ForeColor = SystemColors.Control
            NumericUpDownPoisson7.ReadOnly = True
            NumericUpDownPoisson7.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface7 pour la mise en place sur l'interface
            NumericUpDownInterface7.Value = 0
            NumericUpDownInterface7.ReadOnly = True
            NumericUpDownInterface7.ForeColor = SystemColors.Control
            NumericUpDownPoisson7.DecimalPlaces = 0


            ComboBoxCouche7.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 8 version of the reset for Tab8 and the spinners numbered 8.
    ''' </summary>
    Private Sub ComboBoxCouche8_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche8.TextChanged
        If ComboBoxCouche8.Text = "" Then
            CType(TabCouche.Controls.Item("Tab8"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur8 pour la mise en place sur l'interface
            NumericUpDownEpaisseur8.Increment = 10
            NumericUpDownEpaisseur8.Minimum = 0
            NumericUpDownEpaisseur8.Maximum = 3000
            NumericUpDownEpaisseur8.Value = 0
            NumericUpDownEpaisseur8.ReadOnly = True
            NumericUpDownEpaisseur8.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson8 pour la mise en place sur l'interface
            NumericUpDownPoisson8.Value = 0
            NumericUpDownPoisson8.ForeColor = SystemColors.Control
            NumericUpDownPoisson8.ReadOnly = True
            NumericUpDownPoisson8.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface8 pour la mise en place sur l'interface
            NumericUpDownInterface8.Value = 0
            NumericUpDownInterface8.ReadOnly = True
            NumericUpDownInterface8.ForeColor = SystemColors.Control
            NumericUpDownPoisson8.DecimalPlaces = 0


            ComboBoxCouche8.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 9 version of the reset for Tab9 and the spinners numbered 9.
    ''' </summary>
    Private Sub ComboBoxCouche9_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche9.TextChanged
        If ComboBoxCouche9.Text = "" Then
            CType(TabCouche.Controls.Item("Tab9"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur9 pour la mise en place sur l'interface
            NumericUpDownEpaisseur9.Increment = 10
            NumericUpDownEpaisseur9.Minimum = 0
            NumericUpDownEpaisseur9.Maximum = 3000
            NumericUpDownEpaisseur9.Value = 0
            NumericUpDownEpaisseur9.ReadOnly = True
            NumericUpDownEpaisseur9.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson9 pour la mise en place sur l'interface
            NumericUpDownPoisson9.Value = 0
            NumericUpDownPoisson9.ForeColor = SystemColors.Control
            NumericUpDownPoisson9.ReadOnly = True
            NumericUpDownPoisson9.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface9 pour la mise en place sur l'interface
            NumericUpDownInterface9.Value = 0
            NumericUpDownInterface9.ReadOnly = True
            NumericUpDownInterface9.ForeColor = SystemColors.Control
            NumericUpDownPoisson9.DecimalPlaces = 0


            ComboBoxCouche9.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Layer 10 version of the reset; the tab key Tab10 is matched against the page's Name within
    ''' TabCouche.
    ''' </summary>
    Private Sub ComboBoxCouche10_TextChanged(sender As Object, e As EventArgs) Handles ComboBoxCouche10.TextChanged
        If ComboBoxCouche10.Text = "" Then
            CType(TabCouche.Controls.Item("Tab10"), TabPage).Controls.Clear()
            ' Mise à zéro de NumericUpDownEpaisseur10 pour la mise en place sur l'interface
            NumericUpDownEpaisseur10.Increment = 10
            NumericUpDownEpaisseur10.Minimum = 0
            NumericUpDownEpaisseur10.Maximum = 3000
            NumericUpDownEpaisseur10.Value = 0
            NumericUpDownEpaisseur10.ReadOnly = True
            NumericUpDownEpaisseur10.ForeColor = SystemColors.Control
            ' Mise à zéro de NumericUpDownPoisson10 pour la mise en place sur l'interface
            NumericUpDownPoisson10.Value = 0
            NumericUpDownPoisson10.ForeColor = SystemColors.Control
            NumericUpDownPoisson10.ReadOnly = True
            NumericUpDownPoisson10.DecimalPlaces = 0
            ' Mise à zéro de NumericUpDownInterface10 pour la mise en place sur l'interface
            NumericUpDownInterface10.Value = 0
            NumericUpDownInterface10.ReadOnly = True
            NumericUpDownInterface10.ForeColor = SystemColors.Control
            NumericUpDownPoisson10.DecimalPlaces = 0


            ' Unselecting the item is the final step, so SelectedIndex is -1 once all of layer
            ' 10's controls are reset.
            ComboBoxCouche10.SelectedIndex = -1

        End If

    End Sub

    ''' <summary>
    ''' Decides whether this keystroke may edit ComboBoxCouche1 and stores the decision in
    ''' ToucheCombobox for the KeyPress that follows. Example: with the text fully selected,
    ''' Backspace leaves the flag False, the text becomes empty and TextChanged resets Tab1; with
    ''' only part of the text selected, the flag is True and nothing is deleted.
    ''' </summary>
    Private Sub ComboBoxCouche1_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche1.KeyDown
        ' The flag is cleared at the start of every keystroke, so a decision left over from
        ' another layer's combo, which shares this flag, never carries over.
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            ' Deletion is allowed only when the selection covers the entire text, so a layer name
            ' is kept whole or removed whole. An already empty combo also passes, because both
            ' strings are empty.
            If ComboBoxCouche1.SelectedText = ComboBoxCouche1.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                ' Delete raises no KeyPress, so setting Handled here is what blocks it; for
                ' Backspace the flag also makes KeyPress discard the character.
                e.Handled = True
            End If
        Else
            ' Every other key is marked so that KeyPress discards its character, which means
            ' nothing can be typed. Keys such as the arrows raise no KeyPress and are not blocked.
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Discards the character when the KeyDown of the same keystroke set the flag, so this handler
    ''' depends on KeyDown running first.
    ''' </summary>
    Private Sub ComboBoxCouche1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche1.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Same filter as layer 1, applied to ComboBoxCouche2: only a full-text Delete or Backspace
    ''' gets through, and that empties the combo and triggers its reset.
    ''' </summary>
    Private Sub ComboBoxCouche2_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche2.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            ' Partial deletion is refused, for example removing a few letters of a layer name, so
            ' the text is always either a complete entry or empty.
            If ComboBoxCouche2.SelectedText = ComboBoxCouche2.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the shared flag set by ComboBoxCouche2_KeyDown for this keystroke.
    ''' </summary>
    Private Sub ComboBoxCouche2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche2.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 3. It has the same rules as layer 1 and writes the same shared
    ''' flag.
    ''' </summary>
    Private Sub ComboBoxCouche3_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche3.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche3.SelectedText = ComboBoxCouche3.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks typed characters on layer 3 whenever its KeyDown marked the key as disallowed.
    ''' </summary>
    Private Sub ComboBoxCouche3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche3.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 4; the flag is reset first so the decision depends only on this
    ''' key and this combo's selection.
    ''' </summary>
    Private Sub ComboBoxCouche4_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche4.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche4.SelectedText = ComboBoxCouche4.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 4, paired with the KeyDown just above.
    ''' </summary>
    Private Sub ComboBoxCouche4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche4.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 5; only a Delete or Backspace with the whole text selected leaves
    ''' the flag False.
    ''' </summary>
    Private Sub ComboBoxCouche5_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche5.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche5.SelectedText = ComboBoxCouche5.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 5, driven by the flag its KeyDown set.
    ''' </summary>
    Private Sub ComboBoxCouche5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche5.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 6, with the same whole-text deletion rule.
    ''' </summary>
    Private Sub ComboBoxCouche6_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche6.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche6.SelectedText = ComboBoxCouche6.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 6.
    ''' </summary>
    Private Sub ComboBoxCouche6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche6.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 7; when the selection is partial, Handled is set here as well as
    ''' the flag.
    ''' </summary>
    Private Sub ComboBoxCouche7_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche7.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche7.SelectedText = ComboBoxCouche7.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 7.
    ''' </summary>
    Private Sub ComboBoxCouche7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche7.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 8.
    ''' </summary>
    Private Sub ComboBoxCouche8_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche8.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche8.SelectedText = ComboBoxCouche8.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 8.
    ''' </summary>
    Private Sub ComboBoxCouche8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche8.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 9.
    ''' </summary>
    Private Sub ComboBoxCouche9_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche9.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche9.SelectedText = ComboBoxCouche9.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 9.
    ''' </summary>
    Private Sub ComboBoxCouche9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche9.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Keystroke filter for layer 10, the last of the ten combos that share ToucheCombobox.
    ''' </summary>
    Private Sub ComboBoxCouche10_KeyDown(sender As Object, e As KeyEventArgs) Handles ComboBoxCouche10.KeyDown
        ToucheCombobox = False
        If (e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back) Then
            If ComboBoxCouche10.SelectedText = ComboBoxCouche10.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                e.Handled = True
            End If
        Else
            ToucheCombobox = True
        End If
    End Sub

    ''' <summary>
    ''' Character gate for layer 10; any key other than a full-text deletion leaves the flag True,
    ''' so its character is dropped here.
    ''' </summary>
    Private Sub ComboBoxCouche10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ComboBoxCouche10.KeyPress
        If ToucheCombobox = True Then e.Handled = True
    End Sub
#End Region

#Region "Epaisseur"

    ''' <summary>
    ''' Routes a thickness change on layer 1 by the layer type shown in ComboBoxCouche1. Empty or
    ''' unrecognised text does nothing, which is what happens during the TextChanged reset.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur1.ValueChanged

        ' Bituminous and granular layers, in either language, both send the tab name to
        ' VerifierEpaisseurLimiteCouche; the two branches make the same call.
        If (ComboBoxCouche1.Text = "Enrobé bitumineux") Or (ComboBoxCouche1.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab1")
        ElseIf (ComboBoxCouche1.Text = "Matériaux granulaire") Or (ComboBoxCouche1.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab1")
        ElseIf (ComboBoxCouche1.Text = "Autre Couche") Or (ComboBoxCouche1.Text = "Other layer") Then
            ' The thickness is copied only when the insulating-layer radio button is checked and a
            ' material has been picked, so an other layer without a chosen material leaves the
            ' insulation spinner alone.
            If (RadioButtonCoucheIsolanteTab1.Checked) And Not (ComboBoxAutreMateriauTab1.SelectedIndex = -1) Then
                ' Example: with both conditions met, moving the thickness to 150 sets the
                ' insulation spinner to 150 as well. The copied value must fit that spinner's
                ' range, or the assignment throws.
                NumericUpDownEpaisseurIsolantTab1.Value = NumericUpDownEpaisseur1.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 2 thickness routing. It reads ComboBoxCouche2's text and acts on Tab2 only.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur2.ValueChanged

        If (ComboBoxCouche2.Text = "Enrobé bitumineux") Or (ComboBoxCouche2.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab2")
        ElseIf (ComboBoxCouche2.Text = "Matériaux granulaire") Or (ComboBoxCouche2.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab2")
        ElseIf (ComboBoxCouche2.Text = "Autre Couche") Or (ComboBoxCouche2.Text = "Other layer") Then
            ' Needs both the insulating radio button for Tab2 and a selected material in
            ' ComboBoxAutreMateriauTab2 before mirroring the thickness.
            If (RadioButtonCoucheIsolanteTab2.Checked) And Not (ComboBoxAutreMateriauTab2.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab2.Value = NumericUpDownEpaisseur2.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 3 thickness routing; the text comparisons ignore letter case because of Option Compare
    ''' Text.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur3.ValueChanged

        If (ComboBoxCouche3.Text = "Enrobé bitumineux") Or (ComboBoxCouche3.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab3")
        ElseIf (ComboBoxCouche3.Text = "Matériaux granulaire") Or (ComboBoxCouche3.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab3")
        ElseIf (ComboBoxCouche3.Text = "Autre Couche") Or (ComboBoxCouche3.Text = "Other layer") Then
            ' For an insulating other layer on Tab3, the main thickness drives the insulation
            ' thickness one way only.
            If (RadioButtonCoucheIsolanteTab3.Checked) And Not (ComboBoxAutreMateriauTab3.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab3.Value = NumericUpDownEpaisseur3.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 4 thickness routing; the limit check receives Tab4 as its tab key.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur4.ValueChanged

        If (ComboBoxCouche4.Text = "Enrobé bitumineux") Or (ComboBoxCouche4.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab4")
        ElseIf (ComboBoxCouche4.Text = "Matériaux granulaire") Or (ComboBoxCouche4.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab4")
        ElseIf (ComboBoxCouche4.Text = "Autre Couche") Or (ComboBoxCouche4.Text = "Other layer") Then
            ' The material combo must have an item selected (SelectedIndex not -1) before the Tab4
            ' insulation thickness follows the main value.
            If (RadioButtonCoucheIsolanteTab4.Checked) And Not (ComboBoxAutreMateriauTab4.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab4.Value = NumericUpDownEpaisseur4.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 5 thickness routing, following the same three-way choice by layer type.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur5.ValueChanged

        If (ComboBoxCouche5.Text = "Enrobé bitumineux") Or (ComboBoxCouche5.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab5")
        ElseIf (ComboBoxCouche5.Text = "Matériaux granulaire") Or (ComboBoxCouche5.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab5")
        ElseIf (ComboBoxCouche5.Text = "Autre Couche") Or (ComboBoxCouche5.Text = "Other layer") Then
            ' Copies the thickness into NumericUpDownEpaisseurIsolantTab5 only for a checked
            ' insulating layer with a material chosen.
            If (RadioButtonCoucheIsolanteTab5.Checked) And Not (ComboBoxAutreMateriauTab5.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab5.Value = NumericUpDownEpaisseur5.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 6 thickness routing. When the reset sets this spinner to 0, the combo text is already
    ''' empty, so nothing runs.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur6_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur6.ValueChanged

        If (ComboBoxCouche6.Text = "Enrobé bitumineux") Or (ComboBoxCouche6.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab6")
        ElseIf (ComboBoxCouche6.Text = "Matériaux granulaire") Or (ComboBoxCouche6.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab6")
        ElseIf (ComboBoxCouche6.Text = "Autre Couche") Or (ComboBoxCouche6.Text = "Other layer") Then
            ' The Tab6 insulation thickness is synchronised only under the insulating-layer
            ' conditions.
            If (RadioButtonCoucheIsolanteTab6.Checked) And Not (ComboBoxAutreMateriauTab6.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab6.Value = NumericUpDownEpaisseur6.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Layer 7 thickness routing; bituminous and granular layers send Tab7 to the limit check.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur7_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDownEpaisseur7.ValueChanged

        If (ComboBoxCouche7.Text = "Enrobé bitumineux") Or (ComboBoxCouche7.Text = "Asphalt mixture") Then
            Call VerifierEpaisseurLimiteCouche("Tab7")
        ElseIf (ComboBoxCouche7.Text = "Matériaux granulaire") Or (ComboBoxCouche7.Text = "Granular material") Then
            Call VerifierEpaisseurLimiteCouche("Tab7")
        ElseIf (ComboBoxCouche7.Text = "Autre Couche") Or (ComboBoxCouche7.Text = "Other layer") Then
            ' Mirrors the Tab7 thickness into its insulation spinner only when the insulating
            ' option is checked and a material is selected.
            If (RadioButtonCoucheIsolanteTab7.Checked) And Not (ComboBoxAutreMateriauTab7.SelectedIndex = -1) Then
                NumericUpDownEpaisseurIsolantTab7.Value = NumericUpDownEpaisseur7.Value
            End If
        End If

    End Sub


#End Region

End Class
