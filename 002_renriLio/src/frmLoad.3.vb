' Lets the user describe a truck of up to 24 axles and derives each axle's per-tire load and
' contact surface; for each axle it holds the tire count, tire type, inflation pressure and
' declared load, plus the spacings between axles. All per-axle controls sit in Panel1 and are
' found by a base name plus the axle number, so every loop builds names such as "Ntires" & i. One
' shared change handler recomputes the edited axle and copies the edited value to every later
' axle, and each copy re-enters that handler for that axle. Validation sums the visible spacings
' into TruckLength, sets the speed-based frequency and fills the axle table of the active main
' window. The configuration can also be saved to, and reloaded from, a line-based text file.
Imports System.IO
Imports System.ComponentModel

Partial Friend Class frmLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form before showing it, so each load starts with index 0 selected in every
    ''' tire-count and tire-type list.
    ''' </summary>
    Private Sub Fcharge_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) _
        Handles MyBase.Load

        refresh_frmLoad()
        Me.Show()

    End Sub

    ''' <summary>
    ''' Besides fitting the form to the screen, this resets all 24 axles. Each SelectedIndex change
    ''' can fire the shared change handler, which may put 4000 into an empty axle load and copy the
    ''' value onward to later axles.
    ''' </summary>
    Public Sub refresh_frmLoad()
        ' The frequency indicator is forced to 1 except when IndicateurOuvertureParFichier equals
        ' 2, where its current value is kept.
        If (StructureModule3.IndicateurOuvertureParFichier <> 2) Then
            StructureModule3.IndicateurFrequenceSollicitation = 1
        End If

        Dim largeur_ecran, hauteur_ecran As Integer
        Dim l_t, h_t As Integer
        Dim l_u, h_u As Integer

        Try
            largeur_ecran = System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Width
            hauteur_ecran = System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Height

            ' WorkingArea is the primary screen without the taskbar, so the checks below compare
            ' the form against the space it can actually use.
            l_t = SystemInformation.WorkingArea.Width
            h_t = SystemInformation.WorkingArea.Height

            l_u = Me.Size.Width
            h_u = Me.Size.Height

            ' The form only shrinks, never below 600 high: with a 700 working height and a 900
            ' form it becomes 700, but with a 500 working height it becomes 600 and still
            ' overflows.
            If (h_t < h_u) Then
                If (h_t < 600) Then
                    Me.Size = New Size(l_u, 600)
                Else
                    Me.Size = New Size(l_u, h_t)
                End If
            End If

            ' The same rule applies to width with an 800 minimum. Any exception while sizing is
            ' swallowed, leaving the size as it was.
            If (l_t < l_u) Then
                If (l_t < 800) Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(l_t, Me.Size.Height)
                End If
            End If

        Catch ex As Exception
        End Try

        Dim s As Integer

        ' This relies on controls named Ntires1..Ntires24 and TireType1..TireType24 existing
        ' directly in Panel1; a missing name yields Nothing and this loop has no Try.
        For s = 1 To 24
            Dim Ntires As ComboBox = CType(Panel1.Controls("Ntires" & s.ToString()), ComboBox)
            Dim TireType As ComboBox = CType(Panel1.Controls("TireType" & s.ToString()), ComboBox)
            Ntires.SelectedIndex = 0
            TireType.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' Closing is turned into hiding unless a new project is flagged or cierre is True. Hiding
    ''' marks the main window's load panel yellow and clears Valide, so the load data counts as not
    ''' validated.
    ''' </summary>
    Private Sub FCharge_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing

        If (Not (StructureHome.NouveauProjet)) Then
            If cierre = False Then
                eventArgs.Cancel = True
                frmMain.pnlLoad.BackColor = System.Drawing.Color.Yellow
                StructureModule3.Valide = 0
                Me.Hide()
            End If
        End If
        ' cierre is cleared on every close attempt, so setting it True lets exactly one close go
        ' through.
        cierre = False
    End Sub

    ''' <summary>
    ''' French is tested first, so it wins if several language flags are set, and with no flag set
    ''' the captions are left unchanged. The Spanish branch does not touch the menu captions.
    ''' </summary>
    Public Sub language_Load()

        If French Then
            Me.Text = "Paramètres de charge"
            GroupCaracteristicas.Text = "Caractéristiques du camion"
            GroupBoxCharge.Text = "Configuration des essieux de charge"
            LabelVitesseCharge.Text = "Vitesse (km/h):"
            CheckBoxPresion.Text = "Pression de gonflage égale dans tous les pneus"
            LabelNAxles.Text = "Nombre d'essieux :"

            FileToolStripMenuItem.Text = "Fichier"
            OpenToolStripMenuItem.Text = "Ouvrir"
            SaveToolStripMenuItem.Text = "Enregistrer"
            ExitToolStripMenuItem.Text = "Quitter"
            HelpToolStripMenuItem.Text = "Aide"
            ContentsToolStripMenuItem.Text = "Guide utilisateur"

            btnValidate.Text = "Valider"

            LabelNtires.Text = "Nombre de pneus"
            LabelTypePneu.Text = "Choisir le type de pneu"
            LabelInflation.Text = "Pression de gonflage (kPa)"
            LabelDistAxle.Text = "Distance entre les essieux (cm)"
            LabelLoadPerAxle.Text = "Charge par essieu déclarée (kg)"
            LabelLoadTire.Text = "Charge du pneu (kN)"
            LabelSurfContact.Text = "Surface de contact (cm2)"

        ElseIf English Then
            Me.Text = "Load parameters"
            GroupCaracteristicas.Text = "Truck characteristics"
            GroupBoxCharge.Text = "Load axle configuration"
            LabelVitesseCharge.Text = "Speed (km/h):"
            CheckBoxPresion.Text = "Equal inflation pressure in all tires"
            LabelNAxles.Text = "Number of axles :"

            FileToolStripMenuItem.Text = "File"
            OpenToolStripMenuItem.Text = "Open"
            SaveToolStripMenuItem.Text = "Save"
            ExitToolStripMenuItem.Text = "Exit"
            HelpToolStripMenuItem.Text = "Help"
            ContentsToolStripMenuItem.Text = "Contents"

            btnValidate.Text = "Validate"

            LabelNtires.Text = "Number of tires"
            LabelTypePneu.Text = "Choose the type of tire"
            LabelInflation.Text = "Tire pressure (kPa)"
            LabelDistAxle.Text = "Distance between axles (cm)"
            LabelLoadPerAxle.Text = "Declared axle load (kg)"
            LabelLoadTire.Text = "Tyre load (kN)"
            LabelSurfContact.Text = "Contact surface(cm2)"

        ElseIf Spanish Then
            Me.Text = "Parámetros de carga"
            GroupCaracteristicas.Text = "Características del camión"
            GroupBoxCharge.Text = "Configuración del eje de cargae"
            LabelVitesseCharge.Text = "Velocidad (km/h):"
            CheckBoxPresion.Text = "La misma presión de inflado en todos los neumáticos"
            LabelNAxles.Text = "Número de ejes:"

            btnValidate.Text = "Validar"

            LabelNtires.Text = "Nro. de neumáticos"
            LabelTypePneu.Text = "Tipo de neumático"
            LabelInflation.Text = "Presión de la inflación (kPa)"
            LabelDistAxle.Text = "Distancia entre ejes (cm)"
            LabelLoadPerAxle.Text = "Carga de eje declarada (kg)"
            LabelLoadTire.Text = "Carga de los neumáticos (kN)"
            LabelSurfContact.Text = "Superficie de contacto (cm2)"
        End If


        ' These two frmStart menu items are disabled on every call, whichever language branch ran.
        frmStart.EnglishToolStripMenuItem2.Enabled = False
        frmStart.FrenchToolStripMenuItem2.Enabled = False

    End Sub

    ''' <summary>
    ''' Reads one axle's controls and writes that axle's tire load (kN) and contact surface (cm2)
    ''' back into its two labels.
    ''' </summary>
    Private Sub recalcularAreaContacto(ByVal tireN As ComboBox, ByVal tireType As ComboBox, ByVal tirePress As NumericUpDown,
                                       ByVal AxleLoad As MaskedTextBox, ByVal tireLoad As Label, ByVal tireSurface As Label)
        ' Caculations for contact surface (cm2)
        Dim areaContact, perimeter As Double
        Dim nominalWidth, rimDiam, grooveWidth As Double

        ' Only the tire-type index picks the geometry constants. Index 0 or any unlisted index
        ' falls to the last set, which differs from index 1 only by rim diameter.
        If (tireType.SelectedIndex = 1) Then
            nominalWidth = 9.49
            rimDiam = 24.5
            grooveWidth = 11.0
        ElseIf (tireType.SelectedIndex = 2) Then
            nominalWidth = 9.85
            rimDiam = 22.5
            grooveWidth = 15.2
        ElseIf (tireType.SelectedIndex = 3) Then
            nominalWidth = 7.58
            rimDiam = 22.5
            grooveWidth = 10.9
        Else
            nominalWidth = 9.49
            rimDiam = 22.5
            grooveWidth = 11.0
        End If

        ' Converts kPa to psi; for example, 700 kPa gives about 101.53 psi.
        Dim pressPSI As Double = Val(tirePress.Value) * 0.145038

        ' The declared load in kg is shared over the tire count read from the list's text, not its
        ' index, and multiplied by 9.80665/1000 to get kN. For example, 4000 kg over 4 tires gives
        ' 9.80665, shown as "9.8".
        tireLoad.Text = Format((Val(AxleLoad.Text) / Val(tireN.Text)) * 0.00980665, "0.0")
        ' The load is read back from the rounded label text and converted from kN to pounds-force,
        ' so 9.8 kN gives about 2203.1. Val reads only a period as the decimal separator.
        Dim loadPounc As Double = Val(tireLoad.Text) * 224.81

        ' With the default constants, this term is pi × 31.99 × 11.0 × 9.49, about 10491.1.
        perimeter = Math.PI * (nominalWidth + rimDiam) * grooveWidth * nominalWidth

        ' Combines the psi, pound and geometry values linearly. Continuing the example (700 kPa,
        ' 4000 kg, 4 tires, index 0): 39.8 − 31.98 + 19.54 + 9.84 ≈ 37.20.
        areaContact = 39.8 - 0.315 * pressPSI + 0.00887 * loadPounc + 0.000938 * perimeter
        ' Multiplies by 6.4516 (cm2 per square inch), so 37.20 becomes "240.0".
        tireSurface.Text = Format(areaContact * 6.4516, "0.0")
    End Sub

    ''' <summary>
    ''' Mirrors the slider into the axle-count box that TableLoad_Main later reads. The open routine
    ''' also calls this directly, because setting Value in code does not raise Scroll.
    ''' </summary>
    Public Sub TrackBar1_Scroll() Handles TrackBar1.Scroll
        NAxles.Text = TrackBar1.Value

        Axle_visible(TrackBar1.Value)

    End Sub

    ''' <summary>
    ''' Shows the first j axles and hides the rest. Axle 1 is never touched, so it always stays as
    ''' designed.
    ''' </summary>
    Public Sub Axle_visible(ByVal j As Integer)

        ' Spacing AxleDist(i−1) lies in front of axle i, so with j axles exactly j−1 spacings are
        ' shown. For j = 3, axles 2–3 and AxleDist1–2 are shown and AxleDist3–23 are hidden.
        For i As Integer = 2 To 24
            Dim LabelIdentifiantEssieu As Label
            Dim Ntires, TireType As ComboBox
            Dim Inflation As NumericUpDown
            Dim axleLoad, AxleDist As System.Windows.Forms.MaskedTextBox
            Dim TireLoad, TireSurface As Label

            LabelIdentifiantEssieu = CType(Panel1.Controls("Id" & i.ToString()), Label)
            Ntires = CType(Panel1.Controls("Ntires" & i.ToString()), ComboBox)
            TireType = CType(Panel1.Controls("TireType" & i.ToString()), ComboBox)
            Inflation = CType(Panel1.Controls("Inflation" & i.ToString()), NumericUpDown)
            axleLoad = CType(Panel1.Controls("axleLoad" & i.ToString()), MaskedTextBox)
            TireLoad = CType(Panel1.Controls("TireLoad" & i.ToString()), Label)
            TireSurface = CType(Panel1.Controls("TireSurface" & i.ToString()), Label)
            ' String concatenation binds more loosely than subtraction, so this builds "AxleDist"
            ' & (i − 1).
            AxleDist = CType(Panel1.Controls("AxleDist" & i - 1), MaskedTextBox)

            If (i <= j) Then
                LabelIdentifiantEssieu.Visible = True
                Ntires.Visible = True
                TireType.Visible = True
                Inflation.Visible = True
                axleLoad.Visible = True
                TireLoad.Visible = True
                TireSurface.Visible = True
                AxleDist.Visible = True
            Else
                LabelIdentifiantEssieu.Visible = False
                Ntires.Visible = False
                TireType.Visible = False
                Inflation.Visible = False
                axleLoad.Visible = False
                TireLoad.Visible = False
                TireSurface.Visible = False
                AxleDist.Visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Serves every axle-load, tire-type, tire-count and inflation control of all 24 axles. It
    ''' recomputes the edited axle and then copies the edited field to that axle and every later
    ''' one; earlier axles are never changed.
    ''' </summary>
    Public Sub axleLoad1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles axleLoad1.TextChanged, axleLoad2.TextChanged, axleLoad3.TextChanged, axleLoad4.TextChanged, axleLoad5.TextChanged, _
        axleLoad6.TextChanged, axleLoad7.TextChanged, axleLoad8.TextChanged, axleLoad9.TextChanged, axleLoad10.TextChanged, _
        axleLoad11.TextChanged, axleLoad12.TextChanged, axleLoad13.TextChanged, axleLoad14.TextChanged, axleLoad15.TextChanged, _
        axleLoad16.TextChanged, axleLoad17.TextChanged, axleLoad18.TextChanged, axleLoad19.TextChanged, axleLoad20.TextChanged, _
        axleLoad21.TextChanged, axleLoad22.TextChanged, axleLoad23.TextChanged, axleLoad24.TextChanged, _
        TireType1.SelectedIndexChanged, TireType2.SelectedIndexChanged, TireType3.SelectedIndexChanged, TireType4.SelectedIndexChanged, _
        TireType5.SelectedIndexChanged, TireType6.SelectedIndexChanged, TireType7.SelectedIndexChanged, TireType8.SelectedIndexChanged, _
        TireType9.SelectedIndexChanged, TireType10.SelectedIndexChanged, TireType11.SelectedIndexChanged, TireType12.SelectedIndexChanged, _
        TireType13.SelectedIndexChanged, TireType14.SelectedIndexChanged, TireType15.SelectedIndexChanged, TireType16.SelectedIndexChanged, _
        TireType17.SelectedIndexChanged, TireType18.SelectedIndexChanged, TireType19.SelectedIndexChanged, TireType20.SelectedIndexChanged, _
        TireType21.SelectedIndexChanged, TireType22.SelectedIndexChanged, TireType23.SelectedIndexChanged, TireType24.SelectedIndexChanged, _
        Ntires1.SelectedIndexChanged, Ntires2.SelectedIndexChanged, Ntires3.SelectedIndexChanged, Ntires4.SelectedIndexChanged, _
        Ntires5.SelectedIndexChanged, Ntires6.SelectedIndexChanged, Ntires7.SelectedIndexChanged, Ntires8.SelectedIndexChanged, _
        Ntires9.SelectedIndexChanged, Ntires10.SelectedIndexChanged, Ntires11.SelectedIndexChanged, Ntires12.SelectedIndexChanged, _
        Ntires13.SelectedIndexChanged, Ntires14.SelectedIndexChanged, Ntires15.SelectedIndexChanged, Ntires16.SelectedIndexChanged, _
        Ntires17.SelectedIndexChanged, Ntires18.SelectedIndexChanged, Ntires19.SelectedIndexChanged, Ntires20.SelectedIndexChanged, _
        Ntires21.SelectedIndexChanged, Ntires22.SelectedIndexChanged, Ntires23.SelectedIndexChanged, Ntires24.SelectedIndexChanged, _
        Inflation1.ValueChanged, Inflation2.ValueChanged, Inflation3.ValueChanged, Inflation4.ValueChanged, Inflation5.ValueChanged, _
        Inflation6.ValueChanged, Inflation7.ValueChanged, Inflation8.ValueChanged, Inflation9.ValueChanged, Inflation10.ValueChanged, _
        Inflation11.ValueChanged, Inflation12.ValueChanged, Inflation13.ValueChanged, Inflation14.ValueChanged, Inflation15.ValueChanged, _
        Inflation16.ValueChanged, Inflation17.ValueChanged, Inflation18.ValueChanged, Inflation19.ValueChanged, Inflation20.ValueChanged, _
        Inflation21.ValueChanged, Inflation22.ValueChanged, Inflation23.ValueChanged, Inflation24.ValueChanged

        ' Runs first, so an edit to Inflation1 with equal pressure checked is spread to every axle
        ' before the recalculation.
        presion_verificar()

        Try
            ' The control name is read late-bound from the sender. Its trailing digits give the
            ' axle number and the rest gives the field name.
            Dim tagName As String = sender.name
            Dim nAxle, n, pos As Integer

            ' Takes the last two characters first. For "Ntires7", Val("s7") is 0, so the code
            ' falls back to the last character (axle 7, field "Ntires"). For "axleLoad12",
            ' Val("12") gives axle 12 and field "axleLoad".
            pos = Val(tagName.Substring(tagName.Length - 1))
            n = Val(tagName.Substring(tagName.Length - 2))
            If (n = 0) Then
                nAxle = pos
                tagName = tagName.Substring(0, tagName.Length - 1)
            Else
                nAxle = n
                tagName = tagName.Substring(0, tagName.Length - 2)
            End If

            Dim Ntires As ComboBox = CType(Panel1.Controls("Ntires" & nAxle.ToString()), ComboBox)
            Dim TireType As ComboBox = CType(Panel1.Controls("TireType" & nAxle.ToString()), ComboBox)
            Dim Inflation As NumericUpDown = CType(Panel1.Controls("Inflation" & nAxle.ToString()), NumericUpDown)
            Dim axleLoad As MaskedTextBox = CType(Panel1.Controls("axleLoad" & nAxle.ToString()), MaskedTextBox)
            Dim TireLoad As Label = CType(Panel1.Controls("TireLoad" & nAxle.ToString()), Label)
            Dim TireSurface As Label = CType(Panel1.Controls("TireSurface" & nAxle.ToString()), Label)

            ' An empty or zero load is replaced by 4000. Setting the text re-enters this handler
            ' for the same axle, which then finds a non-zero load.
            If (Val(axleLoad.Text) = 0) Then
                axleLoad.Text = 4000
            End If
            recalcularAreaContacto(Ntires, TireType, Inflation, axleLoad, TireLoad, TireSurface)

            ' The loop starts at the edited axle itself, where the assignment changes nothing.
            ' Each real change on a later axle fires this handler again for that axle, so its tire
            ' load and surface are recomputed too. Any exception in the whole chain is swallowed.
            For i As Integer = nAxle To 24
                If (tagName = "Ntires") Then CType(Panel1.Controls("Ntires" & i), ComboBox).SelectedIndex = Ntires.SelectedIndex
                If (tagName = "TireType") Then CType(Panel1.Controls("TireType" & i), ComboBox).SelectedIndex = TireType.SelectedIndex
                If (tagName = "Inflation") Then CType(Panel1.Controls("Inflation" & i), NumericUpDown).Value = Inflation.Value
                If (tagName = "axleLoad") Then CType(Panel1.Controls("axleLoad" & i), MaskedTextBox).Text = axleLoad.Text
                If (tagName = "TireLoad") Then CType(Panel1.Controls("TireLoad" & i), Label).Text = TireLoad.Text
                If (tagName = "TireSurface") Then CType(Panel1.Controls("TireSurface" & i), Label).Text = TireSurface.Text
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When equal pressure is checked, axles 2–24 take axle 1's pressure and are locked. When it is
    ''' unchecked, they are only unlocked and keep their current values.
    ''' </summary>
    Public Sub presion_verificar()
        Try
            If (CheckBoxPresion.Checked = True) Then
                For i As Integer = 2 To 24
                    Dim Inflation As NumericUpDown = CType(Panel1.Controls("Inflation" & i.ToString()), NumericUpDown)
                    ' A changed Value raises ValueChanged, which re-enters the shared handler and
                    ' this method. The nesting stops once the values already match, because an
                    ' unchanged value raises no event.
                    Inflation.Value = Inflation1.Value
                    Inflation.Enabled = False
                Next
            ElseIf (CheckBoxPresion.Checked = False) Then
                For i As Integer = 2 To 24
                    Dim Inflation As NumericUpDown = CType(Panel1.Controls("Inflation" & i.ToString()), NumericUpDown)
                    Inflation.Enabled = True
                Next
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Commits the configuration and hides the form. Any failure shows a generic message and leaves
    ''' the form open, even if TruckLength was already changed.
    ''' </summary>
    Private Sub btnValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValidate.Click
        Dim mainContainer As frmMain = CType(frmStart.ActiveMdiChild, frmMain)

        Try
            ' TruckLength becomes the sum of the visible spacings only. With 3 axles and spacings
            ' "130" and "120", it is 250.
            TruckLength = 0
            For i = 1 To 23
                Dim AxleDist As System.Windows.Forms.MaskedTextBox = CType(Panel1.Controls("AxleDist" & i.ToString()), MaskedTextBox)
                If AxleDist.Visible Then
                    TruckLength += Val(AxleDist.Text)
                End If
            Next

            EnregistrementCharge()
            ' The frequency is 0.46 times the speed, so 80 km/h gives 36.8. This runs after
            ' EnregistrementCharge and before the table is built.
            StructureModule3.FrequenceSollicitation = 0.46 * CDbl(NumericUpDownVitesseCharge.Value)

            TableLoad_Main()

            ' Green marks the load step as validated, the opposite of the yellow set when the form
            ' is closed by hiding.
            mainContainer.pnlLoad.BackColor = Color.LightGreen

            Me.Hide()
        Catch ex As Exception
            MsgBox("error")
        End Try
    End Sub

    ''' <summary>
    ''' Groups axles 1..NAxles by tire count into buckets 2, 4 and everything else (shown as 8).
    ''' Each bucket gets its axle count and average declared load, and all loads are summed into the
    ''' gross weight.
    ''' </summary>
    Sub TableLoad_Main()
        Dim mainContainer As frmMain = CType(frmStart.ActiveMdiChild, frmMain) 'the container is the active MDI Child
        Dim nAxle, axleClass2, axleClass4, axleClass8 As Integer

        axleClass2 = 0
        axleClass4 = 0
        axleClass8 = 0
        Dim avGVWAx2, avGVWAx4, avGVWAx8, LinAxleClass As Double
        Dim total_nAxles As Integer
        Dim axleGVWs As Double

        ' The axle count comes from the text box filled by TrackBar1_Scroll, not from the slider
        ' itself.
        total_nAxles = CInt(NAxles.Text)
        For nAxle = 1 To total_nAxles
            Dim Ntires_nAxle As System.Windows.Forms.ComboBox = CType(Panel1.Controls("Ntires" & nAxle.ToString()), ComboBox)
            Dim axleload_nAxle As MaskedTextBox = CType(Panel1.Controls("axleLoad" & nAxle.ToString()), MaskedTextBox)
            LinAxleClass = Val(axleload_nAxle.Text)
            axleGVWs = axleGVWs + LinAxleClass

            ' The list text is compared numerically with 2 and 4. Any other count, such as 6,
            ' lands in the 8 bucket.
            If (Ntires_nAxle.Text = 2) Then
                axleClass2 = axleClass2 + 1
                avGVWAx2 = avGVWAx2 + Val(axleload_nAxle.Text)
            ElseIf (Ntires_nAxle.Text = 4) Then
                axleClass4 = axleClass4 + 1
                avGVWAx4 = avGVWAx4 + Val(axleload_nAxle.Text)
            Else
                axleClass8 = axleClass8 + 1
                avGVWAx8 = avGVWAx8 + Val(axleload_nAxle.Text)
            End If
        Next

        ' An empty bucket gives 0/0 here, which is NaN in Double arithmetic rather than an error,
        ' and its row is skipped below.
        avGVWAx2 = avGVWAx2 / axleClass2
        avGVWAx4 = avGVWAx4 / axleClass4
        avGVWAx8 = avGVWAx8 / axleClass8

        ' Rows are rebuilt from scratch in the order 2, 4, 8, and nAxle is reused as the next row
        ' index. For example, loads of 5000 (2 tires), 9000 and 8000 (8 tires each) give rows (2,
        ' 1, 5000.0) and (8, 2, 8500.0) and a gross weight of 22000.0.
        mainContainer.tbl_Axles.Rows.Clear()
        mainContainer.tbl_Axles.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        nAxle = 0

        If Not axleClass2 = 0 Then
            mainContainer.tbl_Axles.Rows.Add()
            mainContainer.tbl_Axles.Rows(nAxle).Cells(0).Value = 2
            mainContainer.tbl_Axles.Rows(nAxle).Cells(1).Value = axleClass2
            mainContainer.tbl_Axles.Rows(nAxle).Cells(2).Value = Format(avGVWAx2, "0.0")
            nAxle = nAxle + 1
        End If
        If Not axleClass4 = 0 Then
            mainContainer.tbl_Axles.Rows.Add()
            mainContainer.tbl_Axles.Rows(nAxle).Cells(0).Value = 4
            mainContainer.tbl_Axles.Rows(nAxle).Cells(1).Value = axleClass4
            mainContainer.tbl_Axles.Rows(nAxle).Cells(2).Value = Format(avGVWAx4, "0.0")
            nAxle = nAxle + 1
        End If
        If Not axleClass8 = 0 Then
            mainContainer.tbl_Axles.Rows.Add()
            mainContainer.tbl_Axles.Rows(nAxle).Cells(0).Value = 8
            mainContainer.tbl_Axles.Rows(nAxle).Cells(1).Value = axleClass8
            mainContainer.tbl_Axles.Rows(nAxle).Cells(2).Value = Format(avGVWAx8, "0.0")
            nAxle = nAxle + 1
        End If

        mainContainer.txtGVW.Text = Format(axleGVWs, "0.0")
        mainContainer.txtSpeed.Text = Format(NumericUpDownVitesseCharge.Value, "0")
    End Sub

    ''' <summary>
    ''' Each time AxleDist23's mask rejects a character, AxleDist23's current text is copied into
    ''' AxleDist24.
    ''' </summary>
    Private Sub AxleDist23_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles AxleDist23.MaskInputRejected
        AxleDist24.Text = AxleDist23.Text

    End Sub

    ''' <summary>
    ''' Goes through FormClosing, which normally hides the form instead of closing it.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim doc As String = ""
        ' Every value is prefixed with CRLF, so the file starts with an empty line. After it come
        ' axle count, checkbox, speed, four lines per axle for all 24 axles, then the 23 axle
        ' spacings. The open routine reads in exactly this order.
        doc += vbCrLf & TrackBar1.Value
        doc += vbCrLf & CheckBoxPresion.Checked
        doc += vbCrLf & NumericUpDownVitesseCharge.Value

        For i As Integer = 1 To 24
            Dim Ntires As ComboBox = CType(Panel1.Controls("Ntires" & i.ToString()), ComboBox)
            Dim TireType As ComboBox = CType(Panel1.Controls("TireType" & i.ToString()), ComboBox)
            Dim Inflation As NumericUpDown = CType(Panel1.Controls("Inflation" & i.ToString()), NumericUpDown)
            Dim axleLoad As MaskedTextBox = CType(Panel1.Controls("axleLoad" & i.ToString()), MaskedTextBox)

            doc += vbCrLf & Ntires.SelectedIndex
            doc += vbCrLf & TireType.SelectedIndex
            doc += vbCrLf & Inflation.Text
            doc += vbCrLf & axleLoad.Text
        Next
        For i As Integer = 1 To 23
            doc += vbCrLf & CType(Panel1.Controls("AxleDist" & i.ToString()), MaskedTextBox).Text
        Next

        ' Both dialogs start in the "Projets zalbeTor" folder under the application directory.
        SaveFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\" & "Projets zalbeTor"
        SaveFileDialog1.Filter = "Axle configuration files (*.renriLio_M2)|*.renriLio_M2"

        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            SaveFileDialog1.DefaultExt = "renriLio_M2"
            SaveFileDialog1.AddExtension = True

            ' Overwrites the chosen file. Tire count and type are stored as list indices and
            ' pressure as displayed text, which is how the open routine reads them back.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, doc, False)
        End If
    End Sub

    ''' <summary>
    ''' Reads a file written by the save routine back into the controls, following the same line
    ''' order.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\" & "Projets zalbeTor"
        OpenFileDialog1.Filter = "Axle configuration files (*.renriLio_M2)|*.renriLio_M2"

        If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
            OpenFileDialog1.DefaultExt = "renriLio_M2"
            OpenFileDialog1.AddExtension = True

            Dim sFile As String = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)

            Cursor = Cursors.WaitCursor
            frmStart.ToolStripProgressBar1.Value = 0

            ' Removing LF and splitting on CR turns each CRLF into a separator; element 0 is the
            ' empty first line, so reading starts at index 1.
            Dim str() As String = sFile.Replace(vbLf, "").Split(vbCr)
            Dim p As Integer = 1

            TrackBar1.Value = str(p)
            p = p + 1
            ' Applies the axle visibility, since setting Value in code does not raise Scroll.
            TrackBar1_Scroll()

            Dim palett As Boolean = False
            ' Matches the "True" text that the Boolean checkbox state produces when saved.
            If (str(p) = "True") Then palett = True
            CheckBoxPresion.Checked = palett
            p = p + 1

            NumericUpDownVitesseCharge.Value = str(p)
            p = p + 1

            frmStart.ToolStripProgressBar1.Value = 0
            ' Each assignment can fire the shared handler, which copies the value onward to later
            ' axles. Axles are loaded in ascending order, so every later axle's saved value
            ' overwrites what was copied into it; with equal pressure checked, axle 1's pressure
            ' still ends up on every axle.
            For i As Integer = 1 To 24
                Dim Ntires As ComboBox = CType(Panel1.Controls("Ntires" & i.ToString()), ComboBox)
                Dim TireType As ComboBox = CType(Panel1.Controls("TireType" & i.ToString()), ComboBox)
                Dim Inflation As NumericUpDown = CType(Panel1.Controls("Inflation" & i.ToString()), NumericUpDown)
                Dim axleLoad As MaskedTextBox = CType(Panel1.Controls("axleLoad" & i.ToString()), MaskedTextBox)

                Ntires.SelectedIndex = Val(str(p))
                p = p + 1
                TireType.SelectedIndex = Val(str(p))
                p = p + 1
                Inflation.Text = str(p)
                p = p + 1
                axleLoad.Text = str(p)
                p = p + 1

                ' The progress value runs from about 4 to 100 as each of the 24 axles is loaded;
                ' for example, axle 12 gives 50.
                frmStart.ToolStripProgressBar1.Value = (i / 24) * 100
            Next

            ' The 23 axle spacings follow. A file saved before they were written ends after the
            ' axles, and the spacings on the form are then left as they are.
            For i As Integer = 1 To 23
                If p < str.Length Then CType(Panel1.Controls("AxleDist" & i.ToString()), MaskedTextBox).Text = str(p)
                p = p + 1
            Next

            Cursor = Cursors.Default
            frmStart.ToolStripProgressBar1.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Opens the axle-configuration topic in a compiled help file.
    ''' </summary>
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        Dim strHelpFilePath As String
        ' Any language other than English, Spanish included, gets the French help file.
        If Not English Then
            strHelpFilePath = System.IO.Path.Combine(Application.StartupPath, "renriLio_FR.chm")
        Else
            strHelpFilePath = System.IO.Path.Combine(Application.StartupPath, "renriLio_EN.chm")
        End If
        Dim strHelpTopic As String = "ModuleAxleconfiguration.htm"

        Help.ShowHelp(Me.ParentForm, strHelpFilePath, HelpNavigator.Topic, strHelpTopic)

    End Sub

End Class
