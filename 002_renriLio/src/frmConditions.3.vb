' Drives the fatigue-law part of the conditions form. Picking a law in cbAC_Fatigue chooses which
' panel shows and rebinds or replaces the Kf1 box. For some laws it also copies two volume values
' of an asphalt-mixture layer out of StrChaussee into two text boxes. Edits to either box, and the
' selection handler itself, call CalculerCoefficient, which computes Kf1 only for the Asphalt
' Institute and AASHTO MEPDG 2002 laws and writes it as unbound text. For the other laws Kf1 shows
' the value bound from LoiEndommagement.KF1 in climaDS, unless a placeholder replaces it. Two
' small handlers mark selected tabs green and open the help file for the current language.
Partial Public Class frmConditions
    Inherits System.Windows.Forms.Form

    Private Sub cbAC_Fatigue_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbAC_Fatigue.SelectedIndexChanged

        ' The warning is hidden on every change, so only the Norwegian and Sweden cases, which set
        ' it again, leave it showing.
        LabelWarning.Visible = False
        ' Homsi uses its own panel and leaves Kf1 and the volume boxes untouched.
        If cbAC_Fatigue.Text = "Homsi et al. (2012)" Then
            pnlKF1.Visible = False
            pnlHomsi.Visible = True
        Else
            pnlHomsi.Visible = False

            Select Case cbAC_Fatigue.Text
                Case "Asphalt Institute"
                    ' Rebinding first restores the stored KF1 value; CalculerCoefficient below
                    ' then clears this binding and overwrites the text with the computed factor.
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    Dim x As Integer
                    ' Index 0 is never read. Each matching layer, in French or English material
                    ' name, overwrites both boxes, so the last one in order wins. Level 1 or 2
                    ' layers take columns 7 and 8 for sublevel 1 and columns 9 and 10 otherwise;
                    ' any other level takes columns 1 and 2.
                    For x = 1 To (StrChaussee.MateriauCouche.Length - 1)
                        If StrChaussee.MateriauCouche(x) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(x) = "Asphalt mixture" Then
                            If StrChaussee.NiveauCouche(x) = 1 Or StrChaussee.NiveauCouche(x) = 2 Then
                                If StrChaussee.SousNiveauCouche(x) = 1 Then
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 7)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 8)
                                Else
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 9)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 10)
                                End If
                            Else
                                TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 1)
                                TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 2)
                            End If
                        End If
                    Next
                    pnlKF1.Visible = True
                    ' Called directly because TextChanged fires only when a box's text actually
                    ' changes; if the copied values equal the old ones, nothing else would replace
                    ' the value just restored by the binding.
                    CalculerCoefficient()
                Case "ILLI-Pave"
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    ' Kf1 keeps the bound stored value, its panel is hidden and no layer values
                    ' are read.
                    pnlKF1.Visible = False
                Case "AASHTO MEPDG 2002"
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    Dim x As Integer
                    Dim Epsilon As Double = 0.0#
                    ' Same layer scan as above, but bounded by Ncapas rather than by the array
                    ' length.
                    For x = 1 To Ncapas
                        If StrChaussee.MateriauCouche(x) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(x) = "Asphalt mixture" Then
                            If StrChaussee.NiveauCouche(x) = 1 Or StrChaussee.NiveauCouche(x) = 2 Then
                                If StrChaussee.SousNiveauCouche(x) = 1 Then
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 7)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 8)
                                Else
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 9)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 10)
                                End If
                            Else
                                TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 1)
                                TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 2)
                            End If
                            Epsilon = Epsilon + StrChaussee.EpaisseurCouche(x)
                        End If
                    Next
                    pnlKF1.Visible = True
                    CalculerCoefficient()
                Case "NCAT 2005"
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    pnlKF1.Visible = False
                Case "Norwegian fatigue criteria"
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    Dim x As Integer
                    ' The boxes are filled, but CalculerCoefficient has no case for this law, so
                    ' the TextChanged events they raise leave Kf1 alone.
                    For x = 1 To Ncapas
                        If StrChaussee.MateriauCouche(x) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(x) = "Asphalt mixture" Then
                            If StrChaussee.NiveauCouche(x) = 1 Or StrChaussee.NiveauCouche(x) = 2 Then
                                If StrChaussee.SousNiveauCouche(x) = 1 Then
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 7)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 8)
                                Else
                                    TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 9)
                                    TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 10)
                                End If
                            Else
                                TextBoxVolumeAsphalt.Text = StrChaussee.Parametre(x, 1)
                                TextBoxVolumeVide.Text = StrChaussee.Parametre(x, 2)
                            End If
                        End If
                    Next
                    With LabelWarning
                        ' If none of the three language flags is set, the label keeps its previous
                        ' text but is still shown.
                        If French Then
                            .Text = " Le parametre Kf1 est dépendant des modules des couches granulaires et sera calculé ultèrieurement"
                        ElseIf English Then
                            .Text = " The parameter Kf1 Is dependent On the modules Of the granular layers And will be calculated later"
                        ElseIf Spanish Then
                            .Text = " El parámetro Kf1 depende de los módulos de las capas granulares, por lo que se calculará más tarde"
                        End If
                        .Visible = True
                    End With

                    pnlKF1.Visible = True
                    ' Clearing the binding makes the placeholder text plain text, detached from
                    ' LoiEndommagement.KF1; the panel stays visible with it.
                    Kf1.DataBindings.Clear()
                    Kf1.Text = "Kf1"

                Case "Sweden PMS Objekt"
                    Kf1.DataBindings.Clear()
                    Kf1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.climaDS, "LoiEndommagement.KF1", True))
                    With LabelWarning
                        If French Then
                            .Text = " Le parametre Kf1 est dépendant des températures des couches d'enrobé, il dépend donc de la saison"
                        ElseIf English Then
                            .Text = " The parameter Kf1 is dependent on the temperatures of the asphalt layers, so it depends on the season"
                        ElseIf Spanish Then
                            .Text = " El parámetro Kf1 depende de las temperaturas de las capas de asfalto, por lo que se calculará más tarde"
                        End If
                        .Visible = True
                    End With

                    ' Unlike the Norwegian case, no layer values are copied and the Kf1 panel is
                    ' hidden.
                    pnlKF1.Visible = False
                    Kf1.DataBindings.Clear()
                    Kf1.Text = "Kf1"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless both volume boxes parse as numbers and the combo text names one of two
    ''' laws; both laws detach Kf1 from its binding before writing a value rounded to three
    ''' decimals.
    ''' </summary>
    Private Sub CalculerCoefficient()
        Dim LaCondition As String
        Dim CoefKF1 As Double
        Dim h1 As Double
        Dim Vv1 As Double
        Dim Faca1 As Double
        Dim X1 As Double = 1
        Dim X2 As Double = 1
        Dim FacteurAjust As Double

        LaCondition = cbAC_Fatigue.Text


        If IsNumeric(TextBoxVolumeAsphalt.Text) AndAlso IsNumeric(TextBoxVolumeVide.Text) Then

            Select Case LaCondition
                Case "Asphalt Institute"
                    h1 = CDbl(TextBoxVolumeAsphalt.Text)
                    Vv1 = CDbl(TextBoxVolumeVide.Text)

                    ' At a ratio of 0.69 the exponent is zero and the factor is 1. Example: h1 =
                    ' 11 and Vv1 = 5 give 0.6875, an exponent of 4.84 × −0.0025 = −0.0121 and a
                    ' factor of 10^−0.0121 ≈ 0.9725, shown as 0.973. If both values are 0, the
                    ' ratio is 0/0, which is NaN for Double.
                    Faca1 = 4.84 * ((h1 / (Vv1 + h1)) - 0.69)

                    FacteurAjust = 10 ^ Faca1

                    Kf1.DataBindings.Clear()
                    Kf1.Text = Format(FacteurAjust, "0.000")

                Case "AASHTO MEPDG 2002"
                    Dim Epsilon_i As Double
                    ' The thickness comes from General.IRI_Hbb, not from the layers scanned in the
                    ' selection handler.
                    Epsilon_i = General.IRI_Hbb

                    Dim X3i As Double
                    ' For a non-negative thickness, X3i falls from about 2513 to 250 as the
                    ' thickness rises. With 254, the exponent is 11.02 − 34.9 = −23.88, Exp is
                    ' near 0 and X3i = 1/0.004 = 250. With 0, Exp(11.02) ≈ 61,000, leaving X3i ≈
                    ' 1/0.000398 ≈ 2513.
                    X3i = 1 / (0.000398 + 0.003602 / (1 + Math.Exp(11.02 - (3.49 * (Epsilon_i) / 25.4))))

                    h1 = CDbl(TextBoxVolumeAsphalt.Text)
                    Vv1 = CDbl(TextBoxVolumeVide.Text)

                    Faca1 = 4.84 * ((h1 / (Vv1 + h1)) - 0.69)

                    X1 = 10 ^ Faca1
                    X2 = X3i
                    ' With the 0.9725 factor from the example above and X3i = 250, Kf1 is about
                    ' 243.13.
                    CoefKF1 = X1 * X2
                    Kf1.DataBindings.Clear()
                    Kf1.Text = Format(CoefKF1, "0.000")
            End Select
        End If
    End Sub

    Private Sub TextBoxVolumeAsphalt_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxVolumeVide.TextChanged, TextBoxVolumeAsphalt.TextChanged
        ' Shared by both boxes. The selection handler's copies raise it once per changed box, so
        ' the coefficient can briefly be computed from one new value and one old value before the
        ' second box is set.
        If IsNumeric(TextBoxVolumeVide.Text) AndAlso IsNumeric(TextBoxVolumeAsphalt.Text) Then
            CalculerCoefficient()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' This handler only turns labels green and never restores them, so a green label marks a
        ' tab that has been selected at least once.
        If TabControl1.SelectedIndex() = 0 Then
            lbl_AC.ForeColor = Color.Green
        ElseIf TabControl1.SelectedIndex() = 1 Then
            lbl_Granular.ForeColor = Color.Green
        ElseIf TabControl1.SelectedIndex() = 2 Then
            lbl_Subgrade.ForeColor = Color.Green
        End If
    End Sub

    Private Sub ContentToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ContentToolStripMenuItem.Click
        Dim helpFile As String
        ' Any language other than English, Spanish included, opens the French help file.
        If English = True Then
            helpFile = IO.Path.Combine(Application.StartupPath, "renriLio_EN.chm")
        Else
            helpFile = IO.Path.Combine(Application.StartupPath, "renriLio_FR.chm")
        End If
        ' Opens the named topic inside the compiled help file found in the application's startup
        ' folder.
        Help.ShowHelp(Me.ParentForm, helpFile, HelpNavigator.Topic, "ModuleAnalysisparameters.htm")
    End Sub

End Class
