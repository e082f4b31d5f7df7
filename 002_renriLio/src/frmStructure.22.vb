' Handles user edits on the layer rows of this form, up to ten layers, each with its own tab, type
' combo and numeric fields. Each combo's KeyDown and KeyPress handlers share the ToucheCombobox
' flag: KeyDown decides whether a keystroke may pass, and the KeyPress for the same key reads that
' decision, so a layer type can be wiped whole but not typed or partly erased. When a combo's text
' becomes empty, its TextChanged handler empties that layer's tab and sets its thickness, Poisson
' and interface fields back to a read-only zero. Thickness changes on layers 1 to 7 go either to
' VerifierEpaisseurLimiteCouche or into an insulation thickness field.
#Region "Imports"

Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.Diagnostics.Process
Imports System.ComponentModel.ListSortDirection

Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html

Imports OxyPlot
Imports OxyPlot.Axes
Imports OxyPlot.Wpf
Imports OxyPlot.Series
Imports OxyPlot.WindowsForms
Imports System.Windows.Forms.DataVisualization.Charting

#End Region ' Imports

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

#Region "Propriétés des contrôles ------------------------------------------------------------------------------------------------------------------------------"

#Region "Couche 1"

#Region "ComboBoxCouche1 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche1.TextChanged

        ' Acts only on a fully empty text; any other text, including a partial or unknown label,
        ' leaves the tab alone. From the keyboard this is reached by erasing a fully selected
        ' entry, which ComboBoxCouche1_KeyDown allows.
        If ComboBoxCouche1.Text = "" Then

            ' The tab page named Tab1 must exist in TabCouche: a failed lookup by name returns
            ' Nothing, and the Controls call chained on it would then throw. Clearing takes every
            ' child control off the page.
            CType(TabCouche.Controls("Tab1"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 1
            With NumericUpDownEpaisseur1
                ' Arrow clicks step by 10, so from 0 the value goes 10, 20, 30, and 300 clicks
                ' reach the 3000 maximum set just below.
                .Increment = 10
                ' Minimum is set before Value, so the zero assigned next is always inside the
                ' range; NumericUpDown throws when Value falls outside Minimum to Maximum.
                .Minimum = 0
                .Maximum = 3000
                ' If the value was not already 0, this raises ValueChanged and runs
                ' NumericUpDownEpaisseur1_ValueChanged. The combo text is empty by now, so none of
                ' its type branches match and no limit check runs.
                .Value = 0
                ' With ReadOnly set, the number can no longer be typed in, but the up and down
                ' buttons can still change it.
                .ReadOnly = True
                ' The digits are drawn in the system control colour rather than the usual text
                ' colour, so the reset zero shows faded.
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson1
                ' Minimum is not set here, so this zero relies on the field's existing Minimum
                ' being 0 or lower; otherwise the assignment throws.
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                ' With no decimal places, the reset value is shown as a plain 0.
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface1
                ' As with Poisson, the zero must lie within the field's current range, or the
                ' assignment throws.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson1
                .DecimalPlaces = 0
            End With

            ' Drops any selected list item so the combo holds no selection once its entry has been
            ' erased.
            ComboBoxCouche1.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche1

#End Region ' Couche 1

#Region "Couche 2"

#Region "ComboBoxCouche2 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche2.TextChanged

        ' Same reset as layer 1, applied to Tab2 and to the fields numbered 2.
        If ComboBoxCouche2.Text = "" Then

            ' Tab2 must exist under that name in TabCouche, or the lookup returns Nothing and this
            ' line throws.
            CType(TabCouche.Controls("Tab2"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 2
            With NumericUpDownEpaisseur2
                .Increment = 10
                ' Minimum goes to 0 ahead of the value assignment, which keeps the zero in range.
                .Minimum = 0
                .Maximum = 3000
                ' Zeroing may raise ValueChanged on NumericUpDownEpaisseur2; with the combo empty,
                ' neither the limit check nor the insulation copy in that handler runs.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson2
                ' Relies on this field's Minimum already allowing 0.
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface2
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson2
                .DecimalPlaces = 0
            End With

            ' Leaves ComboBoxCouche2 with no selected item after its text was erased.
            ComboBoxCouche2.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche2

#End Region ' Couche 2

#Region "Couche 3"

#Region "ComboBoxCouche3 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche3.TextChanged

        ' Layer 3 version of the reset; it targets Tab3 and the fields numbered 3.
        If ComboBoxCouche3.Text = "" Then

            ' Needs a page named Tab3 in TabCouche; every control on it is removed.
            CType(TabCouche.Controls("Tab3"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 3
            With NumericUpDownEpaisseur3
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                ' Safe within range because Minimum was just set to 0. The ValueChanged this may
                ' raise finds an empty combo and does nothing.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson3
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface3
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson3
                .DecimalPlaces = 0
            End With

            ' Clears the selection left in ComboBoxCouche3.
            ComboBoxCouche3.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche3

#End Region ' Couche 3

#Region "Couche 4"

#Region "ComboBoxCouche4 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche4.TextChanged

        ' Layer 4 reset, on Tab4 and the fields numbered 4.
        If ComboBoxCouche4.Text = "" Then

            ' The page must be named Tab4, or this lookup yields Nothing and throws.
            CType(TabCouche.Controls("Tab4"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 4
            With NumericUpDownEpaisseur4
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                ' Any ValueChanged raised here reaches NumericUpDownEpaisseur4_ValueChanged while
                ' the combo is empty, so no branch there fires.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson4
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface4
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson4
                .DecimalPlaces = 0
            End With

            ' No list item stays selected in ComboBoxCouche4.
            ComboBoxCouche4.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche4

#End Region ' Couche 4

#Region "Couche 5"

#Region "ComboBoxCouche5 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche5.TextChanged

        ' Layer 5 reset, on Tab5 and the fields numbered 5.
        If ComboBoxCouche5.Text = "" Then

            ' Removes all controls from the page named Tab5, which must exist.
            CType(TabCouche.Controls("Tab5"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 5
            With NumericUpDownEpaisseur5
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                ' Zero lies within the 0 to 3000 range set just above.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson5
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface5
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson5
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche5.
            ComboBoxCouche5.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche5

#End Region ' Couche 5

#Region "Couche 6"

#Region "ComboBoxCouche6 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche6.TextChanged

        ' Layer 6 reset, on Tab6 and the fields numbered 6.
        If ComboBoxCouche6.Text = "" Then

            ' Page Tab6 must exist in TabCouche for this to run without error.
            CType(TabCouche.Controls("Tab6"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 6
            With NumericUpDownEpaisseur6
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                ' The ValueChanged this may raise sees an empty type and skips both the limit
                ' check and the insulation copy.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson6
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface6
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson6
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche6.
            ComboBoxCouche6.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche6

#End Region ' Couche 6

#Region "Couche 7"

#Region "ComboBoxCouche7 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche7.TextChanged

        ' Layer 7 reset, on Tab7 and the fields numbered 7.
        If ComboBoxCouche7.Text = "" Then

            ' Page Tab7 must exist; all of its child controls are removed.
            CType(TabCouche.Controls("Tab7"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 7
            With NumericUpDownEpaisseur7
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                ' Zero is in range because Minimum was set to 0 one line earlier.
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson7
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface7
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson7
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche7.
            ComboBoxCouche7.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche7

#End Region ' Couche 7

#Region "Couche 8"

#Region "ComboBoxCouche8 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche8.TextChanged

        ' Layer 8 reset, on Tab8 and the fields numbered 8; no thickness ValueChanged handler for
        ' layer 8 appears here.
        If ComboBoxCouche8.Text = "" Then

            ' Page Tab8 must exist under that name.
            CType(TabCouche.Controls("Tab8"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 8
            With NumericUpDownEpaisseur8
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson8
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface8
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson8
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche8.
            ComboBoxCouche8.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche8

#End Region ' Couche 8

#Region "Couche 9"

#Region "ComboBoxCouche9 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche9.TextChanged

        ' Layer 9 reset, on Tab9 and the fields numbered 9.
        If ComboBoxCouche9.Text = "" Then

            ' Page Tab9 must exist under that name.
            CType(TabCouche.Controls("Tab9"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche 9
            With NumericUpDownEpaisseur9
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson9
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface9
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson9
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche9.
            ComboBoxCouche9.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche9

#End Region ' Couche 9

#Region "Couche 10"

#Region "ComboBoxCouche10 ----------------------------------------------------------------------------"

    ' Suppression de tous les contrôles s'ils sont efffacés
    Private Sub ComboBoxCouche10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCouche10.TextChanged

        ' Layer 10 reset, on Tab10 and the fields numbered 10.
        If ComboBoxCouche10.Text = "" Then

            ' The key is "Tab10", so the page name must match exactly.
            CType(TabCouche.Controls("Tab10"), TabPage).Controls.Clear()

            ' Propriétés des contrôles du TabPage Couche10
            With NumericUpDownEpaisseur10
                .Increment = 10
                .Minimum = 0
                .Maximum = 3000
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With

            With NumericUpDownPoisson10
                .Value = 0
                .ForeColor = SystemColors.Control
                .ReadOnly = True
                .DecimalPlaces = 0
            End With

            With NumericUpDownInterface10
                .Value = 0
                .ReadOnly = True
                .ForeColor = SystemColors.Control
            End With
            With NumericUpDownPoisson10
                .DecimalPlaces = 0
            End With

            ' Clears the selection in ComboBoxCouche10.
            ComboBoxCouche10.SelectedIndex = -1

        End If

    End Sub

#End Region ' ComboBoxCouche10

#End Region ' Couche 10

#Region "ComboBoxCouche ------------------------------------------------------------------------------"

#Region "Couche 1"

#Region "ComboBoxCouche1"

    ''' <summary>
    ''' Decides, per key, whether the layer 1 combo may take the keystroke, and leaves that decision
    ''' in ToucheCombobox for the KeyPress that follows. Delete and Backspace pass only when the
    ''' selection covers the whole text, so an entry can be cleared but not partly edited or
    ''' retyped.
    ''' </summary>
    Private Sub ComboBoxCouche1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche1.KeyDown

        ' Reset on every key, so a value left by an earlier key, possibly in another layer's combo
        ' sharing this flag, can't decide this one.
        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Example: with "Granular material" fully selected, SelectedText equals Text and the
            ' key passes; the text empties and TextChanged resets Tab1. With only "material"
            ' selected, the two differ and the key is refused. An empty box also passes, since
            ' both sides are "".
            If ComboBoxCouche1.SelectedText = ComboBoxCouche1.Text Then
                ToucheCombobox = False
            Else
                ToucheCombobox = True
                ' Handled stops Delete at the KeyDown stage. Backspace also produces a character,
                ' which KeyPress then blocks through the flag.
                e.Handled = True
            End If

        Else

            ' Every other key is marked for blocking. Only keys that produce a character reach
            ' KeyPress, though, so arrows and other navigation keys still work.
            ToucheCombobox = True

        End If

    End Sub

    ''' <summary>
    ''' KeyPress arrives after KeyDown for the same keystroke, so the flag reflects the key just
    ''' pressed; Handled keeps the character out of the text.
    ''' </summary>
    Private Sub ComboBoxCouche1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche1.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 2"

#Region "ComboBoxCouche2"

    ''' <summary>
    ''' Same keystroke filter as layer 1, applied to ComboBoxCouche2 and sharing the single
    ''' ToucheCombobox flag.
    ''' </summary>
    Private Sub ComboBoxCouche2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche2.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Whole-text selection lets the erase through, which empties the text and fires the
            ' layer 2 reset.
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
    ''' Drops the character when KeyDown flagged the key.
    ''' </summary>
    Private Sub ComboBoxCouche2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche2.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 3"

#Region "ComboBoxCouche3"

    ''' <summary>
    ''' Layer 3 keystroke filter; the flag is reset first so that no earlier key affects this one.
    ''' </summary>
    Private Sub ComboBoxCouche3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche3.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' A partial selection blocks the erase here, in KeyDown, and again in KeyPress.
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
    ''' Suppresses the character of any key that KeyDown flagged.
    ''' </summary>
    Private Sub ComboBoxCouche3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche3.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 4"

#Region "ComboBoxCouche4"

    ''' <summary>
    ''' Layer 4 keystroke filter, paired with the KeyPress handler below through ToucheCombobox.
    ''' </summary>
    Private Sub ComboBoxCouche4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche4.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Erasing passes only when SelectedText equals Text; for example, "Asphalt mixture"
            ' fully selected clears to "".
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
    ''' Suppresses typed characters for ComboBoxCouche4.
    ''' </summary>
    Private Sub ComboBoxCouche4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche4.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 5"

#Region "ComboBoxCouche5"

    ''' <summary>
    ''' Layer 5 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche5.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Partial selections are refused, so a label can't be cut down to an unknown value.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche5.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 6"

#Region "ComboBoxCouche6"

    ''' <summary>
    ''' Layer 6 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche6.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Only a full-text erase passes.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche6.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 7"

#Region "ComboBoxCouche7"

    ''' <summary>
    ''' Layer 7 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche7.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Only a full-text erase passes.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche7.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 8"

#Region "ComboBoxCouche8"

    ''' <summary>
    ''' Layer 8 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche8.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Only a full-text erase passes.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche8.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 9"

#Region "ComboBoxCouche9"

    ''' <summary>
    ''' Layer 9 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche9.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Only a full-text erase passes.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche9.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#Region "Couche 10"

#Region "ComboBoxCouche10"

    ''' <summary>
    ''' Layer 10 keystroke filter, same rules as layer 1.
    ''' </summary>
    Private Sub ComboBoxCouche10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxCouche10.KeyDown

        ToucheCombobox = False

        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then

            ' Only a full-text erase passes.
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
    ''' Blocks the character when the flag is set.
    ''' </summary>
    Private Sub ComboBoxCouche10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxCouche10.KeyPress

        If ToucheCombobox = True Then
            e.Handled = True
        End If

    End Sub

#End Region

#End Region

#End Region ' ComboBoxCouche

#Region "Couche 1"

#Region "NumericUpDownEpaisseur1"

    ''' <summary>
    ''' Routes a new layer 1 thickness by the layer type label, which is matched in both French and
    ''' English. Either recognised type hands "Tab1" to VerifierEpaisseurLimiteCouche; any other
    ''' text, including empty, does nothing. Unlike layers 2 to 7, this handler has no other-layer
    ''' branch.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur1.ValueChanged

        ' Labels must match exactly; a list item with different wording would skip the check. Or
        ' evaluates both comparisons, which is harmless here.
        If ComboBoxCouche1.Text = "Enrobé bitumineux" Or ComboBoxCouche1.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab1")

        ElseIf ComboBoxCouche1.Text = "Matériaux granulaire" Or ComboBoxCouche1.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab1")

        End If


    End Sub

#End Region

#End Region ' Couche 1

#Region "Couche 2"

#Region "NumericUpDownEpaisseur2"

    ''' <summary>
    ''' Layer 2 thickness: asphalt and granular types send "Tab2" to VerifierEpaisseurLimiteCouche,
    ''' and an other-layer type may copy the thickness into the insulation field.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur2.ValueChanged

        If ComboBoxCouche2.Text = "Enrobé bitumineux" Or ComboBoxCouche2.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab2")

        ElseIf ComboBoxCouche2.Text = "Matériaux granulaire" Or ComboBoxCouche2.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab2")

        ElseIf ComboBoxCouche2.Text = "Autre Couche" Or ComboBoxCouche2.Text = "Other layer" Then

            ' The copy needs the insulating radio button checked and a material picked;
            ' SelectedIndex -1 means none has been picked.
            If RadioButtonCoucheIsolanteTab2.Checked = True Then

                ' Example: a thickness of 150 puts 150 in NumericUpDownEpaisseurIsolantTab2. The
                ' value must fit that field's Minimum and Maximum, or the assignment throws.
                If ComboBoxAutreMateriauTab2.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que  Epaisseur 2
                    NumericUpDownEpaisseurIsolantTab2.Value = NumericUpDownEpaisseur2.Value

                End If

            End If

        End If

    End Sub

#End Region

#End Region ' Couche 2

#Region "Couche 3"

#Region "NumericUpDownEpaisseur3"

    ''' <summary>
    ''' Layer 3 thickness, same routing as layer 2, using Tab3 and the layer 3 controls.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur3.ValueChanged

        If ComboBoxCouche3.Text = "Enrobé bitumineux" Or ComboBoxCouche3.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab3")

        ElseIf ComboBoxCouche3.Text = "Matériaux granulaire" Or ComboBoxCouche3.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab3")

        ElseIf ComboBoxCouche3.Text = "Autre Couche" Or ComboBoxCouche3.Text = "Other layer" Then

            ' With an other-layer type that is not marked insulating, the new thickness goes
            ' nowhere.
            If RadioButtonCoucheIsolanteTab3.Checked = True Then

                ' Example: 200 in NumericUpDownEpaisseur3 gives 200 in the insulation field,
                ' provided it is within that field's range.
                If ComboBoxAutreMateriauTab3.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que  Epaisseur 3

                    NumericUpDownEpaisseurIsolantTab3.Value = NumericUpDownEpaisseur3.Value

                End If

            End If

        End If

    End Sub

#End Region

#End Region ' Couche 3

#Region "Couche 4"

#Region "NumericUpDownEpaisseur4"

    ''' <summary>
    ''' Layer 4 thickness, same routing as layer 2, using Tab4 and the layer 4 controls.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur4.ValueChanged

        If ComboBoxCouche4.Text = "Enrobé bitumineux" Or ComboBoxCouche4.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab4")

        ElseIf ComboBoxCouche4.Text = "Matériaux granulaire" Or ComboBoxCouche4.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab4")

        ElseIf ComboBoxCouche4.Text = "Autre Couche" Or ComboBoxCouche4.Text = "Other layer" Then

            ' Both the radio button and a chosen material are needed before copying.
            If RadioButtonCoucheIsolanteTab4.Checked = True Then

                If ComboBoxAutreMateriauTab4.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que  Epaisseur 4
                    NumericUpDownEpaisseurIsolantTab4.Value = NumericUpDownEpaisseur4.Value

                End If

            End If

        End If

    End Sub

#End Region

#End Region ' Couche 4

#Region "Couche 5"

#Region "NumericUpDownEpaisseur5"

    ''' <summary>
    ''' Layer 5 thickness, same routing as layer 2, using Tab5 and the layer 5 controls.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur5.ValueChanged

        If ComboBoxCouche5.Text = "Enrobé bitumineux" Or ComboBoxCouche5.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab5")

        ElseIf ComboBoxCouche5.Text = "Matériaux granulaire" Or ComboBoxCouche5.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab5")

        ElseIf ComboBoxCouche5.Text = "Autre Couche" Or ComboBoxCouche5.Text = "Other layer" Then

            ' The copy runs only for an insulating other layer that has a material chosen.
            If RadioButtonCoucheIsolanteTab5.Checked = True Then

                If ComboBoxAutreMateriauTab5.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que  Epaisseur 5
                    NumericUpDownEpaisseurIsolantTab5.Value = NumericUpDownEpaisseur5.Value

                End If
            End If

        End If

    End Sub

#End Region

#End Region ' Couche 5

#Region "Couche 6"

#Region "NumericUpDownEpaisseur6"

    ''' <summary>
    ''' Layer 6 thickness, same routing as layer 2, using Tab6 and the layer 6 controls.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur6.ValueChanged

        If ComboBoxCouche6.Text = "Enrobé bitumineux" Or ComboBoxCouche6.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab6")

        ElseIf ComboBoxCouche6.Text = "Matériaux granulaire" Or ComboBoxCouche6.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab6")

        ElseIf ComboBoxCouche6.Text = "Autre Couche" Or ComboBoxCouche6.Text = "Other layer" Then

            ' The copy runs only for an insulating other layer that has a material chosen.
            If RadioButtonCoucheIsolanteTab6.Checked = True Then

                If ComboBoxAutreMateriauTab6.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que Epaisseur 6
                    NumericUpDownEpaisseurIsolantTab6.Value = NumericUpDownEpaisseur6.Value

                End If

            End If

        End If

    End Sub

#End Region

#End Region ' Couche 6

#Region "Couche 7"

#Region "NumericUpDownEpaisseur7"

    ''' <summary>
    ''' Layer 7 thickness, same routing as layer 2, using Tab7 and the layer 7 controls.
    ''' </summary>
    Private Sub NumericUpDownEpaisseur7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownEpaisseur7.ValueChanged

        If ComboBoxCouche7.Text = "Enrobé bitumineux" Or ComboBoxCouche7.Text = "Asphalt mixture" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab7")

        ElseIf ComboBoxCouche7.Text = "Matériaux granulaire" Or ComboBoxCouche7.Text = "Granular material" Then

            ' Limite de l'épaisseur de la couche
            VerifierEpaisseurLimiteCouche("Tab7")

        ElseIf ComboBoxCouche7.Text = "Autre Couche" Or ComboBoxCouche7.Text = "Other layer" Then

            ' The copy runs only for an insulating other layer that has a material chosen.
            If RadioButtonCoucheIsolanteTab7.Checked = True Then

                If ComboBoxAutreMateriauTab7.SelectedIndex <> -1 Then

                    ' On assigne dans Epaisseur Isolant la même valeur que  Epaisseur 7
                    NumericUpDownEpaisseurIsolantTab7.Value = NumericUpDownEpaisseur7.Value

                End If


            End If

        End If

    End Sub

#End Region

#End Region ' Couche 7

#End Region ' Propriétés des contrôles

End Class
