' Computes, for one layer i of the frost structure form, the values Ku and Kf, a saturation
' percentage and an Lf value. It reads numeric boxes whose names end in the layer index and writes
' the results back into boxes in GroupBoxParametreCalculé. CalculerKuKfCouche is the public entry
' point: it picks a formula from CalculSetup.StructureGel.ModeleAUtiliser(i), delegates to
' CalculerKuKfKersten or CalculerKuKfCoteKonrad, and records in VerificationErreurKersten(i)
' whether a Kersten water-content check failed. CalculSrLfCouche reads that flag so its own
' warnings do not overwrite the Kersten message, and both routines end by calling
' ActualiserlesCalculs. Inputs to change are coloured orange and out-of-range results red, with
' warnings in French or English chosen by FHome.ChangeToFrancais, and Option Compare Text makes
' the string comparisons case-insensitive.
Option Compare Text

Imports System.Math

Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''LES FONCTIONS QUI DÉFINISSENT KU ET KF  POUR UNE COUCHE AVEC UN MATÉRIAU GEL ET AVEC LA FORMULE PRISE DANS L'ARTICLE
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    Private Sub CalculerKuKf(i As Integer, j As Integer)
        ' Unlike the other routines, this one reads its inputs as text from the TextBoxTeneurEau
        ' and TextBoxVolumique boxes of GroupBoxStructure. It writes Ku and Kf back as text
        ' formatted to two decimals, with no range checks or colouring.
        Dim GoupBoxParametreGeotechnique As GroupBox = Controls("GroupBoxStructure")
        Dim TeneurEau, PoidVolumique, Ku, Kf As Double

        ' The Text strings convert implicitly to Double, so a box that does not hold a number
        ' raises an InvalidCastException here.
        TeneurEau = CType(GoupBoxParametreGeotechnique.Controls("TextBoxTeneurEau" & i), TextBox).Text
        PoidVolumique = CType(GoupBoxParametreGeotechnique.Controls("TextBoxVolumique" & i), TextBox).Text

        If j = 1 Then
            LabelKu.Visible = True
            LabelKf.Visible = True
            ' Log(TeneurEau, 10) is the base-10 logarithm. Example: TeneurEau 10 and PoidVolumique
            ' 1800 give 0.1442 × (0.9 × 1 − 0.2) × 10^1.1237 ≈ 0.1442 × 0.7 × 13.30 ≈ 1.34.
            Ku = 0.1442 * (0.9 * Log(TeneurEau, 10) - 0.2) * 10 ^ (0.6243 * PoidVolumique / 1000)
            ' With the same inputs: 0.001442 × 10^2.471 ≈ 0.43, plus 0.1226 × 10^0.899 ≈ 0.97, so
            ' Kf ≈ 1.40.
            Kf = 0.001442 * 10 ^ (1.373 * PoidVolumique / 1000) + 0.01226 * TeneurEau * 10 ^ (0.4994 * PoidVolumique / 1000)


            CType(GoupBoxParametreGeotechnique.Controls("TextBoxKu" & i), TextBox).Text = FormatNumber(Ku, 2)
            CType(GoupBoxParametreGeotechnique.Controls("TextBoxKf" & i), TextBox).Text = FormatNumber(Kf, 2)

        End If

        If j = 2 Then
            LabelKu.Visible = True
            LabelKf.Visible = True
            ' Same shape as the j = 1 formula with other coefficients. The logarithm term stays
            ' positive for TeneurEau down to about 0.27, against about 1.67 for j = 1.
            Ku = 0.1442 * (0.7 * Log(TeneurEau, 10) + 0.4) * 10 ^ (0.6243 * PoidVolumique / 1000)
            Kf = 0.01096 * 10 ^ (0.8115 * PoidVolumique / 1000) + 0.00461 * TeneurEau * 10 ^ (0.9115 * PoidVolumique / 1000)
            CType(GoupBoxParametreGeotechnique.Controls("TextBoxKu" & i), TextBox).Text = FormatNumber(Ku, 2)
            CType(GoupBoxParametreGeotechnique.Controls("TextBoxKf" & i), TextBox).Text = FormatNumber(Kf, 2)
        End If

    End Sub

    ''' <summary>
    ''' Writes Ku and Kf for layer i into the NumericUpDownKu and NumericUpDownKf boxes, using the
    ''' same two coefficient sets as CalculerKuKf (j = 1 or 2). It reads from numeric boxes and
    ''' handles the zero and negative cases. CalculerKuKfCouche calls it with j = 1 for TypeSol 1
    ''' and with j = 2 for TypeSol 2 and 3, only after its water-content threshold check has passed.
    ''' </summary>
    Private Sub CalculerKuKfKersten(i As Integer, j As Integer)

        Dim GroupBoxParametreGeotechnique As GroupBox = Controls("GroupBoxParametreGeotechnique")
        Dim GroupBoxParametreCalcule As GroupBox = Controls("GroupBoxParametreCalculé")
        Dim TeneurEauNUD As NumericUpDownNoArrow = GroupBoxParametreGeotechnique.Controls("NumericUpDownTeneurEau" & i)
        Dim KuNUD As NumericUpDownNoArrow = GroupBoxParametreCalcule.Controls("NumericUpDownKu" & i)
        Dim KfNUD As NumericUpDownNoArrow = GroupBoxParametreCalcule.Controls("NumericUpDownKf" & i)
        Dim TeneurEau, PoidVolumique, Ku, Kf As Double

        TeneurEau = Convert.ToDouble(TeneurEauNUD.Value)
        PoidVolumique = Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow).Value)

        If j = 1 Then
            ' A zero water content would make the logarithm negative infinity, so Ku is set to 0
            ' directly and the water box is flagged orange.
            If TeneurEau = 0 Then
                Ku = 0.0
                TeneurEauNUD.BackColor = Color.Orange
            Else
                Ku = 0.1442 * (0.9 * Log(TeneurEau, 10) - 0.2) * 10 ^ (0.6243 * PoidVolumique / 1000)
                TeneurEauNUD.BackColor = SystemColors.Window
            End If

            ' Kf has no logarithm, so it is computed for any TeneurEau; at zero only the first
            ' term remains.
            Kf = 0.001442 * 10 ^ (1.373 * PoidVolumique / 1000) + 0.01226 * TeneurEau * 10 ^ (0.4994 * PoidVolumique / 1000)

            ' Ku drops below zero when 0.9 × log10(TeneurEau) < 0.2, that is, for TeneurEau below
            ' about 1.67. It is then floored at zero, with the result box turned red and the water
            ' box orange.
            If Ku < 0.0 Then
                Ku = 0.0
                KuNUD.BackColor = Color.Red
                TeneurEauNUD.BackColor = Color.Orange
                If FHome.ChangeToFrancais.Checked Then
                    LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                Else
                    LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                End If

                LabelWarningNumeriqueStructure.Visible = True
            Else
                KuNUD.BackColor = SystemColors.Control
                TeneurEauNUD.BackColor = SystemColors.Window
                If FHome.ChangeToFrancais.Checked Then
                    LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                Else
                    LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                End If

                LabelWarningNumeriqueStructure.Visible = True
            End If

            ' The range is reset on every call before the assignment. A Value outside
            ' Minimum..Maximum raises an exception, which the empty Catch absorbs, leaving the
            ' box's previous value in place.
            KuNUD.Minimum = 0
            KuNUD.Maximum = 1000
            KuNUD.DecimalPlaces = 2
            Try
                KuNUD.Value = Ku
            Catch ex As Exception
            End Try
            KfNUD.Minimum = 0
            KfNUD.Maximum = 1000
            KfNUD.DecimalPlaces = 2
            Try
                KfNUD.Value = Kf
            Catch ex As Exception
            End Try
        End If

        If j = 2 Then
            If TeneurEau = 0 Then
                Ku = 0.0
                TeneurEauNUD.BackColor = Color.Orange
            Else
                Ku = 0.1442 * (0.7 * Log(TeneurEau, 10) + 0.4) * 10 ^ (0.6243 * PoidVolumique / 1000)
                TeneurEauNUD.BackColor = SystemColors.Window
            End If

            Kf = 0.01096 * 10 ^ (0.8115 * PoidVolumique / 1000) + 0.00461 * TeneurEau * 10 ^ (0.9115 * PoidVolumique / 1000)

            ' Here the logarithm term is negative only for TeneurEau below about 0.27, which the
            ' caller's threshold of 1 already excludes.
            If Ku < 0.0 Then
                Ku = 0.0
                KuNUD.BackColor = Color.Red
                TeneurEauNUD.BackColor = Color.Orange
                If FHome.ChangeToFrancais.Checked Then
                    LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                Else
                    LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                End If
                LabelWarningNumeriqueStructure.Visible = True
            Else
                KuNUD.BackColor = SystemColors.Control
                TeneurEauNUD.BackColor = SystemColors.Window
                If FHome.ChangeToFrancais.Checked Then
                    LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                Else
                    LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                End If
                LabelWarningNumeriqueStructure.Visible = True
            End If

            KuNUD.Minimum = 0
            KuNUD.Maximum = 1000
            KuNUD.DecimalPlaces = 2
            Try
                KuNUD.Value = Ku
            Catch ex As Exception
            End Try
            KfNUD.Minimum = 0
            ' Kf for this coefficient set may go up to 2000, rather than the 1000 used for j = 1.
            KfNUD.Maximum = 2000
            KfNUD.DecimalPlaces = 2
            Try
                KfNUD.Value = Kf
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Computes Ku and Kf for layer i by interpolating between Ksr and two end values: Ksat for Ku
    ''' and KSratiowet for Kf. The weighting factors rise from 0 to 1 as the computed saturation Sr
    ''' goes from 0 to 100.
    ''' </summary>
    Private Sub CalculerKuKfCoteKonrad(i As Integer)

        Dim GroupBoxParametreGeotechnique As GroupBox = Controls("GroupBoxParametreGeotechnique")
        Dim KuNUD As NumericUpDownNoArrow
        Dim KfNUD As NumericUpDownNoArrow
        Dim VolumiqueSat, PoidVolumique, TeneurEau, SaturationReelle, Ks, WetRatio, Sr, AlphaU, AlphaF, Ku, Kf, rhod, Gs, Chi, Ca, Nu As Double

        PoidVolumique = Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow).Value)
        VolumiqueSat = Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumiqueS" & i), NumericUpDownNoArrow).Value)
        TeneurEau = Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow).Value)
        Gs = Convert.ToDouble(CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownSS" & i), NumericUpDownNoArrow).Value)

        Dim GroupBoxParametreThermique As GroupBox = Controls("GroupBoxParametreThermique")
        Ks = Convert.ToDouble(CType(GroupBoxParametreThermique.Controls("NumericUpDownKs" & i), NumericUpDownNoArrow).Value)
        Chi = Convert.ToDouble(CType(GroupBoxParametreThermique.Controls("NumericUpDownChi" & i), NumericUpDownNoArrow).Value)
        Nu = Convert.ToDouble(CType(GroupBoxParametreThermique.Controls("NumericUpDownNu" & i), NumericUpDownNoArrow).Value)
        AlphaU = Convert.ToDouble(CType(GroupBoxParametreThermique.Controls("NumericUpDownKappaU" & i), NumericUpDownNoArrow).Value)
        AlphaF = Convert.ToDouble(CType(GroupBoxParametreThermique.Controls("NumericUpDownKappaF" & i), NumericUpDownNoArrow).Value)

        Dim GroupBoxParametreCalcule As GroupBox = Controls("GroupBoxParametreCalculé")
        Sr = Convert.ToDouble(CType(GroupBoxParametreCalcule.Controls("NumericUpDownSr" & i), NumericUpDownNoArrow).Value)
        KuNUD = CType(GroupBoxParametreCalcule.Controls("NumericUpDownKu" & i), NumericUpDownNoArrow)
        KfNUD = CType(GroupBoxParametreCalcule.Controls("NumericUpDownKf" & i), NumericUpDownNoArrow)


        ' rhod is one minus the ratio of NumericUpDownVolumique to NumericUpDownVolumiqueS. It is
        ' zero when the two are equal and negative when the first exceeds the second; for example,
        ' 1800 and 2700 give 0.333.
        rhod = (1.0 - (PoidVolumique / VolumiqueSat))

        ' Sr is a percentage: TeneurEau 10, PoidVolumique 1800 and rhod 0.333 give (0.1 × 1800) /
        ' 333.3 × 100 ≈ 54. A zero rhod is replaced by 0.0001 to avoid dividing by zero, which
        ' makes Sr very large.
        If TeneurEau = 0.0 Then
            Sr = 0.0
        Else
            If rhod = 0 Then
                rhod = 0.0001
                Sr = ((TeneurEau / 100.0) * PoidVolumique) / (rhod * 1000) * 100
            Else
                Sr = ((TeneurEau / 100.0) * PoidVolumique) / (rhod * 1000) * 100
            End If
        End If

        ' A negative rhod yields a negative Sr, which is floored at 0 here. Sr is only a local, so
        ' this routine never updates the NumericUpDownSr box.
        If Sr < 0.0 Then
            Sr = 0.0
        Else

        End If

        Dim Ksr As Double
        Dim Ksat As Double

        ' Log and Exp are natural logarithm and exponential, so the exponential of the summed logs
        ' is a product of PoidVolumique, a power of Gs and fixed factors. Ca is then used as an
        ' exponent in KSratiowet.
        Ca = Exp(Log(PoidVolumique) + 0.5519 * Log(Gs) - 1.449 * Log(3.0) * Gs ^ -0.264 - 11.251)

        ' Ksr is Chi scaled by 10 to the power −Nu × rhod. Ku and Kf equal Ksr when their
        ' weighting factors are zero.
        Ksr = Chi * (10 ^ (-Nu * rhod))
        ' Ksat weights Ks and 0.6 geometrically by 1 − rhod and rhod: rhod 0 gives Ks, and rhod 1
        ' gives 0.6.
        Ksat = Ks ^ (1.0 - rhod) * (0.6 ^ rhod)

        ' KSratiowet further splits the rhod exponent between 2.24 and 0.6 according to Ca; with
        ' Ca 0 it reduces to Ks^(1−rhod) × 2.24^rhod.
        Dim KSratiowet As Double = Ks ^ (1.0 - rhod) * (2.24 ^ (rhod - Ca) * (0.6 ^ Ca))
        Dim KrU As Double
        Dim KrF As Double

        ' KrU = a·s / (1 + (a − 1)·s), with s = Sr/100, rises from 0 at s = 0 to 1 at s = 1; for
        ' example, a = 4 and s = 0.5 give 2 / 2.5 = 0.8. For a = 0 and s = 1 the denominator would
        ' be zero, so a zero coefficient sets the factor to 0 instead.
        If AlphaU = 0 Then
            KrU = 0.0
        Else
            KrU = (AlphaU * Sr / 100) / (1.0 + (AlphaU - 1) * Sr / 100)
        End If

        If AlphaF = 0 Then
            KrF = 0.0
        Else
            KrF = (AlphaF * Sr / 100) / (1.0 + (AlphaF - 1) * Sr / 100)
        End If

        ' Linear interpolation: a factor of 0 gives Ksr, and a factor of 1 gives Ksat for Ku and
        ' KSratiowet for Kf.
        Ku = (Ksat - Ksr) * (KrU) + Ksr
        Kf = (KSratiowet - Ksr) * (KrF) + Ksr

        KuNUD.Minimum = 0
        KuNUD.Maximum = 10000
        KuNUD.DecimalPlaces = 2
        ' NumericUpDown.Value throws outside Minimum..Maximum, and the Double-to-Decimal
        ' conversion throws for NaN or infinity. The Catch then leaves the previous value in the
        ' box, marks it red and shows a warning.
        Try
            KuNUD.Value = Ku
            KuNUD.BackColor = SystemColors.Control
        Catch ex As Exception
            SignalerCaseRouge(KuNUD)
        End Try

        KfNUD.Minimum = 0
        KfNUD.Maximum = 10000
        KfNUD.DecimalPlaces = 2
        Try
            KfNUD.Value = Kf
            KfNUD.BackColor = SystemColors.Control
        Catch ex As Exception
            SignalerCaseRouge(KfNUD)
        End Try

    End Sub

    ''' <summary>
    ''' Shared error display for one result box: it colours the box red and shows the shorter
    ''' warning, which mentions no orange boxes, in the language chosen by FHome.ChangeToFrancais.
    ''' </summary>
    Private Sub SignalerCaseRouge(nud As NumericUpDownNoArrow)
        nud.BackColor = Color.Red
        If FHome.ChangeToFrancais.Checked Then
            LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge"
        Else
            LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes"
        End If
        LabelWarningNumeriqueStructure.Visible = True
    End Sub

    ''' <summary>
    ''' Computes the saturation shown in NumericUpDownSr and the Lf value for layer i, colouring
    ''' inputs and results, then stores Lf in CalculSetup.StructureGel.Lf(i) and calls
    ''' ActualiserlesCalculs. Its warnings are skipped wherever VerificationErreurKersten(i) is 1,
    ''' so a Kersten water-content message set by CalculerKuKfCouche stays visible.
    ''' </summary>
    Private Sub CalculSrLfCouche(i As Integer)
        Dim SaturationReelleNUD As NumericUpDownNoArrow
        Dim PoidVolumiqueNUD As NumericUpDownNoArrow
        Dim VolumiqueSatureNUD As NumericUpDownNoArrow
        Dim TeneurEauNUD As NumericUpDownNoArrow
        Dim LfNUD As NumericUpDownNoArrow
        Dim EpaisseurTextBox As TextBox
        Dim PoidVolumique As Double
        Dim VolumiqueSat As Double
        Dim TeneurEau As Double
        Dim Epaisseur As Double
        Dim rhod As Double
        Dim SaturationReelle As Double
        Dim NombreErreurs As Integer = 0
        Dim GroupBoxParametreGeotechnique As GroupBox = Controls("GroupBoxParametreGeotechnique")
        PoidVolumiqueNUD = CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow)

        PoidVolumique = Convert.ToDouble(PoidVolumiqueNUD.Value)
        VolumiqueSatureNUD = CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownVolumiqueS" & i), NumericUpDownNoArrow)
        VolumiqueSat = Convert.ToDouble(VolumiqueSatureNUD.Value)
        TeneurEauNUD = CType(GroupBoxParametreGeotechnique.Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow)
        TeneurEau = Convert.ToDouble(TeneurEauNUD.Value)
        SaturationReelleNUD = CType(CType(Controls("GroupBoxParametreCalculé"), GroupBox).Controls("NumericUpDownSr" & i), NumericUpDownNoArrow)
        ' Same rhod and saturation formula as in CalculerKuKfCoteKonrad, including the 0.0001
        ' substitute for a zero rhod.
        rhod = 1.0 - (PoidVolumique / VolumiqueSat)
        If TeneurEau = 0.0 Then
            SaturationReelle = 0.0
        Else
            If rhod = 0 Then
                rhod = 0.0001
                SaturationReelle = ((TeneurEau / 100.0) * PoidVolumique) / (rhod * 1000) * 100
            Else
                SaturationReelle = ((TeneurEau / 100.0) * PoidVolumique) / (rhod * 1000) * 100
            End If
        End If
        ' rhod ≤ 0 means NumericUpDownVolumique is at least NumericUpDownVolumiqueS. When
        ' TeneurEau is nonzero and the two values are equal, rhod has already become 0.0001, so
        ' this branch is skipped and the resulting saturation is judged by the range checks below.
        If rhod <= 0 Then
            PoidVolumiqueNUD.BackColor = Color.Orange
            VolumiqueSatureNUD.BackColor = Color.Orange
            If VerificationErreurKersten(i) = 1 Then
            Else
                If FHome.ChangeToFrancais.Checked Then
                    LabelWarningNumeriqueStructure.Text = "Attention: Veuillez modifier les cases en orange"
                Else
                    LabelWarningNumeriqueStructure.Text = "Attention: Please change the orange boxes"
                End If
                LabelWarningNumeriqueStructure.Visible = True
                ' NombreErreurs records this orange-input state, so the in-range branch below does
                ' not clear the colours and warning just set.
                NombreErreurs = 1
            End If
        Else
            If VerificationErreurKersten(i) = 1 Then
            Else
                PoidVolumiqueNUD.BackColor = SystemColors.Window
                VolumiqueSatureNUD.BackColor = SystemColors.Window
                LabelWarningNumeriqueStructure.Visible = False
                NombreErreurs = 0
            End If
        End If

        ' In the in-range case, Minimum is reset to 0 because an earlier negative result may have
        ' lowered it to −100. Maximum is 100, or 99999 when FInformationGenerale.CheckBoxResearch
        ' is checked.
        If 0.0 <= SaturationReelle And SaturationReelle <= 100.0 Then
            SaturationReelleNUD.DecimalPlaces = 1
            SaturationReelleNUD.Minimum = 0.0
            If FInformationGenerale.CheckBoxResearch.Checked Then
                SaturationReelleNUD.Maximum = 99999
            Else
                SaturationReelleNUD.Maximum = 100
            End If

            ' Minimum and Maximum are set before Value so that the assignment fits the new range.
            SaturationReelleNUD.Value = SaturationReelle
            If VerificationErreurKersten(i) = 1 Then
            Else
                If NombreErreurs = 0 Then
                    SaturationReelleNUD.BackColor = SystemColors.Control
                    PoidVolumiqueNUD.BackColor = SystemColors.Window
                    VolumiqueSatureNUD.BackColor = SystemColors.Window
                    TeneurEauNUD.BackColor = SystemColors.Window
                    LabelWarningNumeriqueStructure.Visible = False
                Else
                End If
            End If

        Else
            ' A negative saturation arises when rhod is negative. It is clamped at −100 and
            ' Minimum is lowered to −100 so it can still be displayed, then marked red with all
            ' three inputs orange.
            If SaturationReelle < 0.0 Then
                If SaturationReelle < -100 Then
                    SaturationReelle = -100
                End If
                SaturationReelleNUD.Minimum = -100
                If FInformationGenerale.CheckBoxResearch.Checked Then
                    SaturationReelleNUD.Maximum = 99999
                Else
                    SaturationReelleNUD.Maximum = 100
                End If

                SaturationReelleNUD.Value = SaturationReelle
                SaturationReelleNUD.DecimalPlaces = 1
                SaturationReelleNUD.BackColor = Color.Red
                PoidVolumiqueNUD.BackColor = Color.Orange
                VolumiqueSatureNUD.BackColor = Color.Orange
                TeneurEauNUD.BackColor = Color.Orange
                If VerificationErreurKersten(i) = 1 Then
                Else
                    If FHome.ChangeToFrancais.Checked Then
                        LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                    Else
                        LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                    End If
                    LabelWarningNumeriqueStructure.Visible = True
                End If

            End If

            ' Above 100, the value is capped at 1000 to fit the Maximum of 1000 used outside
            ' research mode; for example, 1500 is shown as 1000.
            If SaturationReelle > 100.0 Then
                If SaturationReelle > 1000 Then
                    SaturationReelle = 1000
                End If
                SaturationReelleNUD.Minimum = 0
                If FInformationGenerale.CheckBoxResearch.Checked Then
                    SaturationReelleNUD.Maximum = 99999
                Else
                    SaturationReelleNUD.Maximum = 1000
                End If

                SaturationReelleNUD.Value = SaturationReelle
                SaturationReelleNUD.DecimalPlaces = 1
                SaturationReelleNUD.BackColor = Color.Red
                PoidVolumiqueNUD.BackColor = Color.Orange
                VolumiqueSatureNUD.BackColor = Color.Orange
                TeneurEauNUD.BackColor = Color.Orange
                If VerificationErreurKersten(i) = 1 Then
                Else
                    If FHome.ChangeToFrancais.Checked Then
                        LabelWarningNumeriqueStructure.Text = "Attention: Veuillez corriger les cases en rouge en modifiant les cases en orange"
                    Else
                        LabelWarningNumeriqueStructure.Text = "Attention: Please correct the red boxes by changing the orange boxes"
                    End If
                    LabelWarningNumeriqueStructure.Visible = True
                End If

            End If

        End If

        ' vitesse is proportional to TeneurEau and PoidVolumique: TeneurEau 10 and PoidVolumique
        ' 1800 give 0.1 × 92778 × 1.8 ≈ 16700.
        Dim vitesse As Double = TeneurEau / 100 * 92778 * PoidVolumique / 1000
        EpaisseurTextBox = CType(CType(Controls("GroupBoxStructure"), GroupBox).Controls("TextBoxCouche" & i), TextBox)
        LfNUD = CType(CType(Controls("GroupBoxParametreCalculé"), GroupBox).Controls("NumericUpDownLf" & i), NumericUpDownNoArrow)

        ' A layer whose TextBoxCouche text is the insulating-layer label in either language gets a
        ' floor of 180 instead of 1250. Both cases cap vitesse at 1,000,000, which keeps Value
        ' within the non-research Maximum.
        If EpaisseurTextBox.Text = "Couche Isolante" Or EpaisseurTextBox.Text = "Insulating Layer" Then
            If vitesse <= 180.0 Then
                vitesse = 180.0
            End If
            LfNUD.Minimum = 0
            If vitesse > 1000000 Then
                vitesse = 1000000
            End If
            If FInformationGenerale.CheckBoxResearch.Checked Then
                LfNUD.Maximum = 99999999
            Else
                LfNUD.Maximum = 1000000
            End If

            LfNUD.Value = vitesse
        Else

            If vitesse <= 1250.0 Then
                vitesse = 1250.0
            End If
            LfNUD.Minimum = 0
            If vitesse > 1000000 Then
                vitesse = 1000000
            End If
            If FInformationGenerale.CheckBoxResearch.Checked Then
                LfNUD.Maximum = 99999999
            Else
                LfNUD.Maximum = 1000000
            End If

            LfNUD.Value = vitesse
        End If

        ' Lf is read back from the box rather than taken from vitesse, so the stored value is the
        ' clamped, displayed one.
        CalculSetup.StructureGel.Lf(i) = Convert.ToDouble(LfNUD.Value)
        ActualiserlesCalculs()

    End Sub

    ''' <summary>
    ''' Public entry point for layer i: it sets VerificationErreurKersten(i), fills Ku and Kf
    ''' according to CalculSetup.StructureGel.ModeleAUtiliser(i), then calls ActualiserlesCalculs.
    ''' An index past the end of MateriauCouche returns at once, before any box lookup.
    ''' </summary>
    Public Sub CalculerKuKfCouche(i As Integer)
        If i > CalculSetup.StructureGel.MateriauCouche.Length - 1 Then
            Exit Sub
        End If

        Dim GroupBoxParametreCalcule As GroupBox = Controls("GroupBoxParametreCalculé")
        Dim KuNUD As NumericUpDownNoArrow = GroupBoxParametreCalcule.Controls("NumericUpDownKu" & i)
        Dim KfNUD As NumericUpDownNoArrow = GroupBoxParametreCalcule.Controls("NumericUpDownKf" & i)
        Dim Ku As Double
        Dim Kf As Double

        ' Model 0 uses only PoidVolumique and makes Kf equal to Ku; for example, 1800 gives (630 +
        ' 62) / (2585 − 1530) = 692 / 1055 ≈ 0.66. The denominator reaches zero near a
        ' PoidVolumique of 3041.
        If CalculSetup.StructureGel.ModeleAUtiliser(i) = 0 Then
            ' The value 2 marks models that skip the Kersten water-content checks.
            ' CalculSrLfCouche treats any value other than 1 as no Kersten error.
            VerificationErreurKersten(i) = 2

            Dim PoidVolumiqueNUD As NumericUpDownNoArrow
            Dim PoidVolumique As Double
            PoidVolumiqueNUD = CType(CType(Controls("GroupBoxParametreGeotechnique"), GroupBox).Controls("NumericUpDownVolumique" & i), NumericUpDownNoArrow)
            PoidVolumique = Convert.ToDouble(PoidVolumiqueNUD.Value)
            Ku = (0.35 * PoidVolumique + 62) / (2585 - 0.85 * PoidVolumique)
            Kf = Ku

            KuNUD = CType(CType(Controls("GroupBoxParametreCalculé"), GroupBox).Controls("NumericUpDownKu" & i), NumericUpDownNoArrow)
            KuNUD.Minimum = 0
            If FInformationGenerale.CheckBoxResearch.Checked Then
                KuNUD.Maximum = 99999
            Else
                KuNUD.Maximum = 1000
            End If
            KuNUD.DecimalPlaces = 2
            KuNUD.Value = Ku
            KfNUD = CType(CType(Controls("GroupBoxParametreCalculé"), GroupBox).Controls("NumericUpDownKf" & i), NumericUpDownNoArrow)
            KfNUD.Minimum = 0
            If FInformationGenerale.CheckBoxResearch.Checked Then
                KfNUD.Maximum = 99999
            Else
                KfNUD.Maximum = 1000
            End If
            KfNUD.DecimalPlaces = 2
            KfNUD.Value = Kf
        End If

        If CalculSetup.StructureGel.ModeleAUtiliser(i) = 1 Then
            VerificationErreurKersten(i) = 2
            ' CalculerKuKfCoteKonrad reads the layer boxes itself and writes Ku and Kf, turning a
            ' box red through SignalerCaseRouge when its value does not fit.
            CalculerKuKfCoteKonrad(i)
        End If

        If CalculSetup.StructureGel.ModeleAUtiliser(i) = 2 Then
            ' Model 2 starts with no error (0) and switches to 1 only when the water content is
            ' below the threshold for the soil type. A TypeSol other than 1, 2 or 3 leaves the
            ' flag at 0 and computes nothing.
            VerificationErreurKersten(i) = 0
            Dim TeneurEauNUD As NumericUpDownNoArrow

            If CalculSetup.StructureGel.TypeSol(i) = 1 Then 'Sol Fin
                TeneurEauNUD = CType(CType(Controls("GroupBoxParametreGeotechnique"), GroupBox).Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow)
                ' Fine soil needs TeneurEau strictly above 7, so 7 itself fails. On success, the
                ' warning that CalculerKuKfKersten always shows is hidden and the colours are
                ' reset; above 7 its Ku is never negative, since that needs TeneurEau below about
                ' 1.67.
                If Convert.ToDouble(TeneurEauNUD.Value) > 7 Then
                    CalculerKuKfKersten(i, 1)
                    LabelWarningNumeriqueStructure.Visible = False
                    TeneurEauNUD.BackColor = SystemColors.Window
                    KfNUD.BackColor = SystemColors.Control
                    KuNUD.BackColor = SystemColors.Control
                Else 'Teneur en eau <=7%
                    ' The flag value 1 makes CalculSrLfCouche leave this message and these colours
                    ' alone. Ku and Kf keep their previous values.
                    VerificationErreurKersten(i) = 1
                    If FHome.ChangeToFrancais.Checked Then
                        LabelWarningNumeriqueStructure.Text = "Le Modèle de Kersten pour les sols fins ne s'applique que si la teneur en eau est supérieure à 7%"
                    Else
                        LabelWarningNumeriqueStructure.Text = "The Kersten Model for Fine Soils only applies if the water content is greater than 7%"
                    End If
                    LabelWarningNumeriqueStructure.Visible = True
                    TeneurEauNUD.BackColor = Color.Orange
                    KfNUD.BackColor = Color.Red
                    KuNUD.BackColor = Color.Red
                End If
            End If

            If CalculSetup.StructureGel.TypeSol(i) = 2 Then 'Sable
                TeneurEauNUD = CType(CType(Controls("GroupBoxParametreGeotechnique"), GroupBox).Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow)
                ' Sand and the insulating layer (TypeSol 3) both use coefficient set 2 and accept
                ' TeneurEau from 1 upward, where the Ku logarithm term is positive.
                If Convert.ToDouble(TeneurEauNUD.Value) >= 1 Then
                    CalculerKuKfKersten(i, 2)
                    LabelWarningNumeriqueStructure.Visible = False
                    TeneurEauNUD.BackColor = SystemColors.Window
                    KfNUD.BackColor = SystemColors.Control
                    KuNUD.BackColor = SystemColors.Control
                Else
                    VerificationErreurKersten(i) = 1
                    If FHome.ChangeToFrancais.Checked Then
                        LabelWarningNumeriqueStructure.Text = "Le Modèle de Kersten pour les sols grossiers ne s'applique que si la teneur en eau est supérieure à 1%"
                    Else
                        LabelWarningNumeriqueStructure.Text = "The Kersten Model for coarse soils only applies if the water content is greater than 1%"
                    End If
                    LabelWarningNumeriqueStructure.Visible = True
                    TeneurEauNUD.BackColor = Color.Orange
                    KfNUD.BackColor = Color.Red
                    KuNUD.BackColor = Color.Red
                End If

            End If

            If CalculSetup.StructureGel.TypeSol(i) = 3 Then 'Couche Isolante
                TeneurEauNUD = CType(CType(Controls("GroupBoxParametreGeotechnique"), GroupBox).Controls("NumericUpDownTeneurEau" & i), NumericUpDownNoArrow)
                If Convert.ToDouble(TeneurEauNUD.Value) >= 1 Then
                    CalculerKuKfKersten(i, 2)
                    LabelWarningNumeriqueStructure.Visible = False
                    TeneurEauNUD.BackColor = SystemColors.Window
                    KfNUD.BackColor = SystemColors.Control
                    KuNUD.BackColor = SystemColors.Control
                Else
                    VerificationErreurKersten(i) = 1
                    If FHome.ChangeToFrancais.Checked Then
                        LabelWarningNumeriqueStructure.Text = "Entrer une teneur en eau est supérieure à 1% afin d'appliquer l'équation de Kersten"
                    Else
                        LabelWarningNumeriqueStructure.Text = "Enter a water content greater than 1% to apply the Kersten equation"
                    End If
                    LabelWarningNumeriqueStructure.Visible = True
                    TeneurEauNUD.BackColor = Color.Orange
                    KfNUD.BackColor = Color.Red
                    KuNUD.BackColor = Color.Red
                End If

            End If
        End If

        ' Model 3 computes nothing here, so Ku and Kf keep whatever the boxes already hold.
        If CalculSetup.StructureGel.ModeleAUtiliser(i) = 3 Then
            VerificationErreurKersten(i) = 2
        End If

        ActualiserlesCalculs()

    End Sub

End Class
