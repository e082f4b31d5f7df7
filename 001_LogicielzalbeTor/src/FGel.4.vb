' Keeps the per-layer conductivity inputs of the form in step with user edits, and refreshes the
' graphs when climate parameters or the calculation tab change. Each of the ten layers has a row
' of numeric controls. Their ValueChanged handlers call CalculerKuKfCouche with the layer number
' hard-coded, and the Volumique, VolumiqueS and TeneurEau handlers also call CalculSrLfCouche; the
' A and SPo fields call ActualiserlesCalculs instead. The manual check boxes go through
' DeterminationdeKuKfManuel, which decides whether Ku and Kf are typed or computed and writes the
' layer's code into CalculSetup.StructureGel.ModeleAUtiliser. Controls are found by name plus
' layer number, and Option Compare Text makes every string equality test here ignore case.
Option Compare Text
'                   1         2         3         4         5         6         7        7        7        7        7        7        7        7        7
'          1234567890123456789012345678901234567890123456789012345678901234567890123456789012345678901234567890123456789012345678901234567890123456789012345
Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches layer i between typed and computed Ku/Kf and sets its model code. The three
    ''' controls are fetched by key from the group box's own Controls collection, which searches
    ''' only its direct children, and the group box must sit directly on the form. A missing name
    ''' yields Nothing, and the first property assignment below then throws NullReferenceException.
    ''' Each result is implicitly narrowed from Control, so a control of another type under that
    ''' name fails at the assignment.
    ''' </summary>
    Private Sub DeterminationdeKuKfManuel(i As Integer)
        'Avec i le numéro de la couche
        'Je récupére le numéric updown pour Ku et le Kf
        Dim GroupBox1 As GroupBox = Me.Controls("GroupBoxParametreCalculé")
        ' Keys are prefix plus layer number, so i = 3 looks up "NumericUpDownKu3",
        ' "NumericUpDownKf3" and "CheckBoxManuel3"; nothing here checks that i lies between 1 and
        ' 10.
        Dim NumericUpDownKu As NumericUpDownNoArrow = GroupBox1.Controls("NumericUpDownKu" + CStr(i))
        Dim NumericUpDownKf As NumericUpDownNoArrow = GroupBox1.Controls("NumericUpDownKf" + CStr(i))
        Dim CheckBoxManuelCouche As CheckBox = GroupBox1.Controls("CheckBoxManuel" + CStr(i))

        ' Read before branching but used only on the automatic path; an index outside the array
        ' raises here, before any control property is changed.
        Dim MateriauCouche As String = CalculSetup.StructureGel.MateriauCouche(i)

        ' Manual path: both fields become editable over 0 to 200 with two decimals and a 0.1 step.
        ' This path does not call CalculerKuKfCouche, so the displayed values are left as they
        ' were for the user to overwrite.
        If CheckBoxManuelCouche.Checked = True Then 'On calcule Ku et Kf manuellement
            NumericUpDownKu.Minimum = 0
            NumericUpDownKu.Maximum = 200
            NumericUpDownKu.DecimalPlaces = 2
            NumericUpDownKu.Increment = 0.1
            NumericUpDownKu.ReadOnly = False 'Je peux le modifier
            NumericUpDownKu.BackColor = SystemColors.Window
            ' Code 3 is the same value the automatic path gives insulating layers, so a manual
            ' layer and an insulating layer look alike to anything that reads ModeleAUtiliser.
            CalculSetup.StructureGel.ModeleAUtiliser(i) = 3

            NumericUpDownKf.Minimum = 0
            NumericUpDownKf.Maximum = 200
            NumericUpDownKf.DecimalPlaces = 2
            NumericUpDownKf.Increment = 0.1
            NumericUpDownKf.ReadOnly = False 'Je peux le modifier
            NumericUpDownKf.BackColor = SystemColors.Window
            CalculSetup.StructureGel.ModeleAUtiliser(i) = 3
        End If


        ' Written as a second If rather than Else; Checked is not changed in between, so exactly
        ' one of the two branches runs per call.
        If CheckBoxManuelCouche.Checked = False Then
            ' Range, precision and step are reset exactly as on the manual path, so the field
            ' format does not depend on which mode was active before.
            NumericUpDownKu.Minimum = 0
            NumericUpDownKu.Maximum = 200
            NumericUpDownKu.DecimalPlaces = 2
            NumericUpDownKu.Increment = 0.1
            ' ReadOnly only stops typing; code can still assign Value, and SystemColors.Control
            ' gives the greyed look that marks the field as computed.
            NumericUpDownKu.ReadOnly = True 'Les valeurs sont grisés, je ne peux pas les modifier
            NumericUpDownKu.BackColor = SystemColors.Control 'Couleur "grisé"

            NumericUpDownKf.Minimum = 0
            NumericUpDownKf.Maximum = 200
            NumericUpDownKf.DecimalPlaces = 2
            NumericUpDownKf.Increment = 0.1
            NumericUpDownKf.ReadOnly = True 'Les valeurs sont grisés, je ne peux pas les modifier
            NumericUpDownKf.BackColor = SystemColors.Control

            ' The model code depends on which method menu item is checked. Asphalt layers get 0
            ' and insulating layers get 3 under either method, while other materials get 1 under
            ' the Konrad item and 2 under the Kersten item. Both French and English material names
            ' match, and text comparison also accepts "ASPHALT MIXTURE". Example: a layer named
            ' "Sable" with the Kersten item checked ends up with code 2.
            If MéthodeDeCotéKonrad2009ToolStripMenuItem.Checked = True Then
                If MateriauCouche = "Enrobé Bitumineux" Or MateriauCouche = "Asphalt mixture" Then
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 0
                ElseIf MateriauCouche = "Couche Isolante" Or MateriauCouche = "Insulating Layer" Then
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 3
                Else
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 1
                End If
            End If

            ' Evaluated after the Konrad block, so if both items were checked the Kersten codes
            ' win. If neither is checked, ModeleAUtiliser(i) keeps its previous value, which can
            ' be the 3 written while the layer was manual.
            If MéthodeDeKerstenToolStripMenuItem.Checked = True Then
                If MateriauCouche = "Enrobé Bitumineux" Or MateriauCouche = "Asphalt mixture" Then
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 0
                ElseIf MateriauCouche = "Couche Isolante" Or MateriauCouche = "Insulating Layer" Then
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 3
                Else
                    CalculSetup.StructureGel.ModeleAUtiliser(i) = 2
                End If
            End If

            ' Runs only after the model code is written, so anything in CalculerKuKfCouche that
            ' reads ModeleAUtiliser(i) sees the new code rather than the stale one.
            CalculerKuKfCouche(i)
        End If
    End Sub

#Region "Gestion changement valeur par l'utilisateur Comportement auto des Ku/Kf"
    ''' <summary>
    ''' Layer 1 wiring, repeated for every layer with its own number. Volumique, VolumiqueS and
    ''' TeneurEau are the only inputs that also refresh CalculSrLfCouche, always after
    ''' CalculerKuKfCouche.
    ''' </summary>
    Private Sub NumericUpDownVolumique1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique1.ValueChanged
        CalculerKuKfCouche(1)
        CalculSrLfCouche(1)
    End Sub
    Private Sub NumericUpDownVolumiqueS1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS1.ValueChanged
        CalculerKuKfCouche(1)
        CalculSrLfCouche(1)
    End Sub
    Private Sub NumericUpDownTeneurEau1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau1.ValueChanged
        CalculerKuKfCouche(1)
        CalculSrLfCouche(1)
    End Sub
    ''' <summary>
    ''' SS, Ks, Chi, Nu, KappaU and KappaF feed only this layer's Ku/Kf recomputation; the Sr/Lf
    ''' values are not refreshed by them.
    ''' </summary>
    Private Sub NumericUpDownSS1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    Private Sub NumericUpDownKs1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    Private Sub NumericUpDownChi1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    Private Sub NumericUpDownNu1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    Private Sub NumericUpDownKappaU1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    Private Sub NumericUpDownKappaF1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF1.ValueChanged
        CalculerKuKfCouche(1)
    End Sub
    ''' <summary>
    ''' A and SPo do not target one layer. They call ActualiserlesCalculs, which takes no layer
    ''' number, so any layer's A or SPo change triggers the same refresh.
    ''' </summary>
    Private Sub NumericUpDownA1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA1.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo1_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo1.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 2 block: same handlers as layer 1 with index 2 hard-coded. The number passed must
    ''' match the digit in the control name, or an edit refreshes another layer.
    ''' </summary>
    Private Sub NumericUpDownVolumique2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique2.ValueChanged
        CalculerKuKfCouche(2)
        CalculSrLfCouche(2)
    End Sub
    Private Sub NumericUpDownVolumiqueS2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS2.ValueChanged
        CalculerKuKfCouche(2)
        CalculSrLfCouche(2)
    End Sub
    Private Sub NumericUpDownTeneurEau2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau2.ValueChanged
        CalculerKuKfCouche(2)
        CalculSrLfCouche(2)
    End Sub
    Private Sub NumericUpDownSS2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    Private Sub NumericUpDownKs2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    Private Sub NumericUpDownChi2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    Private Sub NumericUpDownNu2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    Private Sub NumericUpDownKappaU2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    Private Sub NumericUpDownKappaF2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF2.ValueChanged
        CalculerKuKfCouche(2)
    End Sub
    ''' <summary>
    ''' As for layer 1, A2 and SPo2 go through the layer-independent ActualiserlesCalculs.
    ''' </summary>
    Private Sub NumericUpDownA2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA2.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo2_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo2.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 3 block: the Volumique, VolumiqueS and TeneurEau handlers again refresh both Ku/Kf and
    ''' Sr/Lf for layer 3.
    ''' </summary>
    Private Sub NumericUpDownVolumique3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique3.ValueChanged
        CalculerKuKfCouche(3)
        CalculSrLfCouche(3)
    End Sub
    Private Sub NumericUpDownVolumiqueS3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS3.ValueChanged
        CalculerKuKfCouche(3)
        CalculSrLfCouche(3)
    End Sub
    Private Sub NumericUpDownTeneurEau3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau3.ValueChanged
        CalculerKuKfCouche(3)
        CalculSrLfCouche(3)
    End Sub
    ''' <summary>
    ''' The remaining layer 3 inputs recompute only Ku/Kf.
    ''' </summary>
    Private Sub NumericUpDownSS3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownKs3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownChi3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownNu3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownKappaU3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownKappaF3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF3.ValueChanged
        CalculerKuKfCouche(3)
    End Sub
    Private Sub NumericUpDownA3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA3.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo3_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo3.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 4 block, same pattern with index 4.
    ''' </summary>
    Private Sub NumericUpDownVolumique4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique4.ValueChanged
        CalculerKuKfCouche(4)
        CalculSrLfCouche(4)
    End Sub
    Private Sub NumericUpDownVolumiqueS4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS4.ValueChanged
        CalculerKuKfCouche(4)
        CalculSrLfCouche(4)
    End Sub
    Private Sub NumericUpDownTeneurEau4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau4.ValueChanged
        CalculerKuKfCouche(4)
        CalculSrLfCouche(4)
    End Sub
    Private Sub NumericUpDownSS4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownKs4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownChi4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownNu4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownKappaU4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownKappaF4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF4.ValueChanged
        CalculerKuKfCouche(4)
    End Sub
    Private Sub NumericUpDownA4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA4.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo4_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo4.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 5 block, same pattern with index 5.
    ''' </summary>
    Private Sub NumericUpDownVolumique5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique5.ValueChanged
        CalculerKuKfCouche(5)
        CalculSrLfCouche(5)
    End Sub
    Private Sub NumericUpDownVolumiqueS5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS5.ValueChanged
        CalculerKuKfCouche(5)
        CalculSrLfCouche(5)
    End Sub
    Private Sub NumericUpDownTeneurEau5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau5.ValueChanged
        CalculerKuKfCouche(5)
        CalculSrLfCouche(5)
    End Sub
    Private Sub NumericUpDownSS5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownKs5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownChi5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownNu5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownKappaU5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownKappaF5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF5.ValueChanged
        CalculerKuKfCouche(5)
    End Sub
    Private Sub NumericUpDownA5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA5.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo5_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo5.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 6 block, same pattern with index 6.
    ''' </summary>
    Private Sub NumericUpDownVolumique6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique6.ValueChanged
        CalculerKuKfCouche(6)
        CalculSrLfCouche(6)
    End Sub
    Private Sub NumericUpDownVolumiqueS6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS6.ValueChanged
        CalculerKuKfCouche(6)
        CalculSrLfCouche(6)
    End Sub
    Private Sub NumericUpDownTeneurEau6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau6.ValueChanged
        CalculerKuKfCouche(6)
        CalculSrLfCouche(6)
    End Sub
    Private Sub NumericUpDownSS6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownKs6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownChi6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownNu6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownKappaU6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownKappaF6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF6.ValueChanged
        CalculerKuKfCouche(6)
    End Sub
    Private Sub NumericUpDownA6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA6.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo6_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo6.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 7 block, same pattern with index 7.
    ''' </summary>
    Private Sub NumericUpDownVolumique7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique7.ValueChanged
        CalculerKuKfCouche(7)
        CalculSrLfCouche(7)
    End Sub
    Private Sub NumericUpDownVolumiqueS7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS7.ValueChanged
        CalculerKuKfCouche(7)
        CalculSrLfCouche(7)
    End Sub
    Private Sub NumericUpDownTeneurEau7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau7.ValueChanged
        CalculerKuKfCouche(7)
        CalculSrLfCouche(7)
    End Sub
    Private Sub NumericUpDownSS7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownKs7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownChi7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownNu7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownKappaU7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownKappaF7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF7.ValueChanged
        CalculerKuKfCouche(7)
    End Sub
    Private Sub NumericUpDownA7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA7.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo7_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo7.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 8 block, same pattern with index 8.
    ''' </summary>
    Private Sub NumericUpDownVolumique8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique8.ValueChanged
        CalculerKuKfCouche(8)
        CalculSrLfCouche(8)
    End Sub
    Private Sub NumericUpDownVolumiqueS8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS8.ValueChanged
        CalculerKuKfCouche(8)
        CalculSrLfCouche(8)
    End Sub
    Private Sub NumericUpDownTeneurEau8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau8.ValueChanged
        CalculerKuKfCouche(8)
        CalculSrLfCouche(8)
    End Sub
    Private Sub NumericUpDownSS8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownKs8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownChi8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownNu8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownKappaU8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownKappaF8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF8.ValueChanged
        CalculerKuKfCouche(8)
    End Sub
    Private Sub NumericUpDownA8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA8.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo8_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo8.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 9 block, same pattern with index 9.
    ''' </summary>
    Private Sub NumericUpDownVolumique9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique9.ValueChanged
        CalculerKuKfCouche(9)
        CalculSrLfCouche(9)
    End Sub
    Private Sub NumericUpDownVolumiqueS9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS9.ValueChanged
        CalculerKuKfCouche(9)
        CalculSrLfCouche(9)
    End Sub
    Private Sub NumericUpDownTeneurEau9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau9.ValueChanged
        CalculerKuKfCouche(9)
        CalculSrLfCouche(9)
    End Sub
    Private Sub NumericUpDownSS9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownKs9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownChi9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownNu9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownKappaU9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownKappaF9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF9.ValueChanged
        CalculerKuKfCouche(9)
    End Sub
    Private Sub NumericUpDownA9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA9.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo9_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo9.ValueChanged
        ActualiserlesCalculs()
    End Sub


    ''' <summary>
    ''' Layer 10 block. The handlers stop at 10, matching the ten CheckBoxManuel handlers below, so
    ''' a layer beyond 10 would need both sets added.
    ''' </summary>
    Private Sub NumericUpDownVolumique10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumique10.ValueChanged
        CalculerKuKfCouche(10)
        CalculSrLfCouche(10)
    End Sub
    Private Sub NumericUpDownVolumiqueS10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownVolumiqueS10.ValueChanged
        CalculerKuKfCouche(10)
        CalculSrLfCouche(10)
    End Sub
    Private Sub NumericUpDownTeneurEau10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTeneurEau10.ValueChanged
        CalculerKuKfCouche(10)
        CalculSrLfCouche(10)
    End Sub
    Private Sub NumericUpDownSS10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSS10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    Private Sub NumericUpDownKs10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKs10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    Private Sub NumericUpDownChi10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownChi10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    Private Sub NumericUpDownNu10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownNu10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    Private Sub NumericUpDownKappaU10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaU10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    Private Sub NumericUpDownKappaF10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownKappaF10.ValueChanged
        CalculerKuKfCouche(10)
    End Sub
    ''' <summary>
    ''' Layer 10 A and SPo also call the global refresh, like every other layer.
    ''' </summary>
    Private Sub NumericUpDownA10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownA10.ValueChanged
        ActualiserlesCalculs()
    End Sub
    Private Sub NumericUpDownSPo10_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownSPo10.ValueChanged
        ActualiserlesCalculs()
    End Sub
#End Region

#Region "Cochage des CheckBox pour lancer le calcul manuel ou automatique"

    ''' <summary>
    ''' CheckedChanged fires both on checking and on unchecking, and also whenever code assigns a
    ''' different Checked value. In every case DeterminationdeKuKfManuel runs and can overwrite
    ''' ModeleAUtiliser for that layer.
    ''' </summary>
    Private Sub CheckBoxManuel1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel1.CheckedChanged
        DeterminationdeKuKfManuel(1)
    End Sub
    Private Sub CheckBoxManuel2_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel2.CheckedChanged
        DeterminationdeKuKfManuel(2)
    End Sub
    Private Sub CheckBoxManuel3_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel3.CheckedChanged
        DeterminationdeKuKfManuel(3)
    End Sub
    Private Sub CheckBoxManuel4_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel4.CheckedChanged
        DeterminationdeKuKfManuel(4)
    End Sub
    Private Sub CheckBoxManuel5_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel5.CheckedChanged
        ' Each box passes its own layer number; the number must match the digit in the box's name,
        ' which DeterminationdeKuKfManuel uses to look that box up again.
        DeterminationdeKuKfManuel(5)
    End Sub
    Private Sub CheckBoxManuel6_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel6.CheckedChanged
        DeterminationdeKuKfManuel(6)
    End Sub
    Private Sub CheckBoxManuel7_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel7.CheckedChanged
        DeterminationdeKuKfManuel(7)
    End Sub
    Private Sub CheckBoxManuel8_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel8.CheckedChanged
        DeterminationdeKuKfManuel(8)
    End Sub
    Private Sub CheckBoxManuel9_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel9.CheckedChanged
        DeterminationdeKuKfManuel(9)
    End Sub
    Private Sub CheckBoxManuel10_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxManuel10.CheckedChanged
        ' Last layer; unchecking here rebuilds layer 10's model code from the material and the
        ' checked method menu item.
        DeterminationdeKuKfManuel(10)
    End Sub
#End Region

#Region "Tma Selection valeur par l'utilisateur"
    ''' <summary>
    ''' Rebuilds the active method's data by tab position: index 0 calls CreerFonctionSinus, 1 calls
    ''' CreerFonctionMensuelle and 2 calls Actualisergraphique. Any other index does nothing. These
    ''' tests rely on tab order, while TabMethodeCalculGelChange matches tab names, so reordering
    ''' tabs affects the two differently.
    ''' </summary>
    Private Sub NumericUpDownTma_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownTma.ValueChanged
        If TabMethodeCalculGel.SelectedIndex = 0 Then 'Sinus
            CreerFonctionSinus()
        End If

        If TabMethodeCalculGel.SelectedIndex = 1 Then 'Mensuel
            CreerFonctionMensuelle()
        End If

        If TabMethodeCalculGel.SelectedIndex = 2 Then 'Historique
            Actualisergraphique()
        End If
    End Sub
    ''' <summary>
    ''' Same dispatch as the Tma handler, so a change to either control refreshes the same way; a
    ''' new method tab has to be added to both.
    ''' </summary>
    Private Sub NumericUpDownCoefficientN_ValueChanged(sender As Object, e As System.EventArgs) Handles NumericUpDownCoefficientN.ValueChanged
        If TabMethodeCalculGel.SelectedIndex = 0 Then 'Sinus
            CreerFonctionSinus()
        End If

        If TabMethodeCalculGel.SelectedIndex = 1 Then 'Mensuel
            CreerFonctionMensuelle()
        End If

        If TabMethodeCalculGel.SelectedIndex = 2 Then 'Historique
            Actualisergraphique()
        End If
    End Sub
#End Region

#Region "Changement d'onglet"
    ''' <summary>
    ''' Empties the chart points first, then prepares the newly selected method by matching the
    ''' tab's name.
    ''' </summary>
    Private Sub TabMethodeCalculGelChange(sender As Object, e As System.EventArgs) Handles TabMethodeCalculGel.SelectedIndexChanged
        Dim TabCalcul As TabPage = TabMethodeCalculGel.SelectedTab

        'Supprimer tous les points du graphique
        If ChartGraphique.Series.Count <> 0 Then
            ' Series 0 is cleared outside the loop, which starts at 1. With one series the loop
            ' never runs and ChartSoulevement keeps its points. With two or more series,
            ' ChartSoulevement must have at least two series or the indexer throws, and its
            ' clearing then repeats once per extra series.
            ChartGraphique.Series(0).Points.Clear()
            For index1 = 1 To ChartGraphique.Series.Count - 1
                ChartGraphique.Series(index1).Points.Clear()
                ChartSoulevement.Series(1).Points.Clear()
                ChartSoulevement.Series(0).Points.Clear()
            Next
        End If

        ' Text comparison means the tab name matches regardless of case. For TabMethode1 the
        ' NumericUpDownIGnMethode1 handler is called directly with this event's sender and e to
        ' redraw from the stored inputs.
        If TabCalcul.Name = "TabMethode1" Then
            'Mettre â jour le graphique avec les valeurs sauvegardés
            NumericUpDownIGnMethode1_ValueChanged(sender, e)
        End If

        If TabCalcul.Name = "TabMethode2" Then
            ' Each visit to TabMethode2 replaces TableauValeur with a new table named
            ' "DonneeCalcul" holding one default row, so rows held before the tab change are not
            ' carried into this table.
            TableauValeur = New DataTable("DonneeCalcul")
            TableauValeur.Clear()
            Dim Colonne As DataColumn
            'Création des attributs
            Colonne = New DataColumn()
            ' "jour" is Int32 and Unique, so adding a second row with an existing day raises
            ' ConstraintException; the other columns allow repeated values.
            Colonne.DataType = Type.GetType("System.Int32")
            Colonne.ColumnName = "jour"
            Colonne.ReadOnly = False
            Colonne.Unique = True 'valeurs uniques
            TableauValeur.Columns.Add(Colonne)

            Colonne = New DataColumn()
            ' "heure", "Tair" and "Tp" are Double columns and can hold fractional values.
            Colonne.DataType = Type.GetType("System.Double")
            Colonne.ColumnName = "heure"
            Colonne.ReadOnly = False
            Colonne.Unique = False
            TableauValeur.Columns.Add(Colonne)

            Colonne = New DataColumn()
            Colonne.DataType = Type.GetType("System.Double")
            Colonne.ColumnName = "Tair"
            Colonne.ReadOnly = False
            Colonne.Unique = False
            TableauValeur.Columns.Add(Colonne)

            Colonne = New DataColumn()
            Colonne.DataType = Type.GetType("System.Double")
            Colonne.ColumnName = "Tp"
            Colonne.ReadOnly = False
            Colonne.Unique = False
            TableauValeur.Columns.Add(Colonne)

            'Insertion d'une ligne
            TableauValeur.Rows.Add()
            'Initialisation des valeurs par défaut
            TableauValeur.Rows(0)("jour") = 0
            ' The single starting row holds jour 0, heure 24, and Tair and Tp both 0.
            TableauValeur.Rows(0)("heure") = 24
            TableauValeur.Rows(0)("Tair") = 0
            TableauValeur.Rows(0)("Tp") = 0

            ' Calls the TextBoxIGairMois1 text-changed handler directly, so the tab refreshes as
            ' if that box had just been edited.
            TextBoxIGairMois1_TextChanged(sender, e)
        End If

        If TabCalcul.Name = "TabMethode3" Then
            ' TabMethode3 redraws with Actualisergraphique, the same call the Tma and N handlers
            ' use for tab index 2.
            Actualisergraphique()
        End If
    End Sub
#End Region

End Class
'   4         5         6         7        7        7        7        7        7        7        7
'1234567890123456789012345678901234567890123456789012345678901234567890123456789012345678901234567890
