' The home form prepares the working directory and shared calculation object on load, opens one
' form per input module from its picture boxes, and turns the launch light green once the required
' module flags are valid. Load waits for the window to exist, creates the calculation object and
' hands the same instance to CalculSetup, then resets every module flag to 0. The frost click
' copies the pavement layers into the frost module and requires the climate flag first. Helpers
' remove draining layers from StructureChaussee by shifting later layers down and shrinking its
' arrays. Option Compare Text makes string comparisons here case-insensitive.
Option Compare Text

Partial Public Class FHome
    Inherits System.Windows.Forms.Form

    Private WithEvents RunCalculLinEvent As CalculLineaireClassLib.clsCalculLineaire

    Private Sub FHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ChDir makes relative paths resolve against the executable's folder, and WorkingDir keeps
        ' the same folder for building paths.
        ChDir(My.Application.Info.DirectoryPath)
        WorkingDir = My.Application.Info.DirectoryPath
        ' A trailing backslash is added only when missing, so "C:\App" becomes "C:\App\" and a
        ' file name can be appended directly.
        If Strings.Right(WorkingDir, 1) <> "\" Then WorkingDir = WorkingDir + "\"
        ' The form is shown before the wait loop so its handle is created and the HandleCreated or
        ' Activated handler can end the loop.
        Me.Show()
        ' Pumps the message queue until Activated or HandleCreated sets FHomeActivated, so the
        ' calculation object is only created once the form's window exists. Under Mono the window
        ' is mapped only after Load returns, so Activated alone would never end this loop.
        Do
            System.Windows.Forms.Application.DoEvents()
        Loop Until FHomeActivated
        ' Because the field is declared WithEvents, assigning it attaches any Handles clauses on
        ' it in this class, and CalculSetup receives this same instance.
        RunCalculLinEvent = New CalculLineaireClassLib.clsCalculLineaire()
        CalculSetup.DemarrerCalcul = RunCalculLinEvent
        Me.CenterToScreen()
        ' Setting TopMost and clearing it at once brings the form to the front without leaving it
        ' pinned above other windows.
        Me.TopMost = True
        Me.TopMost = False

        'ajout_08-2019_flechissement
        StructureModule1.Valide = 0
        StructureChaussee.Valide = 0
        StructureLoiEndommagement.Valide = 0
        StructureTemperature.Valide = 0
        StructureObjectifConception.Valide = 0
        StructureModule3.Valide = 0
        StructureGel.Valide = 0
        ''ajout_sauvegarde_projet_v2.1
        StructureInformationSauvegardeProjet.InformationValide = 0
    End Sub

    Private Sub FHome_Focus(eventSender As Object, eventArgs As System.EventArgs) Handles Me.GotFocus, TableLayoutPanelAccueil.MouseEnter
        ' The light turns green only when all six flags equal 1. StructureGel.Valide is not
        ' checked, so the frost analysis is not needed to start the calculation. The pointer
        ' coming back onto the home screen also runs this check, since under Mono a window
        ' manager without activation messages never gives the form focus back.
        If StructureModule1.Valide = 1 And StructureChaussee.Valide = 1 And StructureLoiEndommagement.Valide = 1 And StructureTemperature.Valide = 1 And StructureObjectifConception.Valide = 1 And StructureModule3.Valide = 1 Then
            PictureBoxFeuxCalcul.Image = My.Resources.FeuVert
            PictureBoxLancerCalcul.Enabled = True
        Else
            PictureBoxFeuxCalcul.Image = My.Resources.FeuxRouge
            PictureBoxLancerCalcul.Enabled = False
        End If
    End Sub

    Private Sub FHome_Activated(eventSender As Object, eventArgs As System.EventArgs) Handles Me.Activated, Me.HandleCreated
        ' Nothing in this class resets this flag, so the load loop ends at the first Activated or
        ' HandleCreated.
        FHomeActivated = True
    End Sub

    ' ao clikar en menu modulo informaçao do projeto
    Private Sub PictureBoxModuleInformation_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleInformation.Click
        FInformationGenerale.Show()
        FInformationGenerale.Focus()
    End Sub

    ' ao clikar en menu modulo objetivo de concepçao
    Private Sub PictureBoxModuleObjectifs_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleObjectifs.Click
        FNbEcas.Show()
        FNbEcas.Focus()
    End Sub

    ' ao clikar en menu modulo carga
    Private Sub PictureBoxModuleCharge_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleCharge.Click
        FCharge.Show()
        FCharge.Focus()
    End Sub

    ' ao clikar en menu modulo climat
    Private Sub PictureBoxModuleClimat_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleClimat.Click
        ' loadClima is true only while the map loads and the form is shown, and is cleared before
        ' the handler returns.
        ModuleZalreno.loadClima = True
        FClimat.load_map()
        FClimat.Show()
        FClimat.Focus()
        ModuleZalreno.loadClima = False
    End Sub

    ' al cliccar en Estuctura modulo
    Private Sub PictureBoxModuleStructure_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleStructure.Click
        ' The wait cursor covers only Show and is restored before Focus.
        Me.Cursor = Cursors.WaitCursor
        FStructure.Show()
        Me.Cursor = Cursors.Default
        FStructure.Focus()
    End Sub

    ' al cliccar en endommagement
    Private Sub PictureBoxModuleEndommagement_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleEndommagement.Click
        FLoiEndommagement.LabelWarning.Visible = False
        ' The test is true exactly when Unpaved and BD_Unpaved differ; when they match,
        ' actualizarBD is skipped.
        If (Unpaved = True And BD_Unpaved = False) Or (Unpaved = False And BD_Unpaved = True) Then
            FLoiEndommagement.actualizarBD()
        End If
        ' The first tab is reselected every time, whatever tab was left open before.
        FLoiEndommagement.TabControl1.SelectedTab = FLoiEndommagement.TabControl1.TabPages(0)
        FLoiEndommagement.Show()
        FLoiEndommagement.Focus()

    End Sub

    ' al cliccar en gel
    Private Sub PictureBoxModuleGel_Click(sender As Object, e As EventArgs) Handles PictureBoxModuleGel.Click
        Me.Cursor = Cursors.WaitCursor
        ' The layers are copied into the frost module before the climate check, so the copy
        ' happens even when the form is not opened.
        FStructure.EnregistrerStructureDansModuleGel(NbcoucheGel)

        ' Any value other than -1 shows the draining layer label.
        If DrainingLayer <> -1 Then
            FGel.LabelCapaDrenante.Visible = True
        Else
            FGel.LabelCapaDrenante.Visible = False
        End If

        ' Only the temperature flag is required here; calculoGel is reset to 0 before the
        ' calculations are refreshed.
        If (StructureTemperature.Valide = 1) Then
            calculoGel = 0
            FGel.ActualiserlesCalculs()
            FGel.Show()
            FGel.Focus()
        Else
            Me.Cursor = Cursors.Arrow
            ' The message language follows whether the French menu item is checked.
            If ChangeToFrancais.Checked Then
                MsgBox("Attention : Vous devez indiquer les données climatiques avant d'effectuer cette analyse.", MsgBoxStyle.Critical, "Information insuffisante")
            Else
                MsgBox("Attention: You must indicate the climatic data before performing this analysis.", MsgBoxStyle.Critical, "Insufficient information")
            End If
        End If
        ' The cursor is reset on both branches, including after the message box.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub verificarCapaDrenante()
        ' Going from the last layer down keeps unvisited indices stable. With NCouche 4 and layers
        ' 2 and 3 draining, i=3 removes layer 3, then i=2 removes layer 2. Going upward would skip
        ' a layer shifted into a freed slot.
        For i As Integer = StructureChaussee.NCouche To 1 Step -1
            If StructureChaussee.MateriauCouche(i) = "Couche drainante" Or StructureChaussee.MateriauCouche(i) = "Draining layer" Then
                removerCapa(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Layers are 1-based up to NCouche. With NCouche 4 and i 2, layers 3 and 4 move to 2 and 3,
    ''' and NCouche becomes 3. With i equal to NCouche, only the count drops.
    ''' </summary>
    Public Sub removerCapa(i As Integer)

        For ii As Integer = i To StructureChaussee.NCouche - 1
            StructureChaussee.MateriauCouche(ii) = StructureChaussee.MateriauCouche(ii + 1)
            StructureChaussee.EpaisseurCouche(ii) = StructureChaussee.EpaisseurCouche(ii + 1)
            StructureChaussee.InterfaceCouche(ii) = StructureChaussee.InterfaceCouche(ii + 1)
            StructureChaussee.NiveauCouche(ii) = StructureChaussee.NiveauCouche(ii + 1)
            StructureChaussee.SousNiveauCouche(ii) = StructureChaussee.SousNiveauCouche(ii + 1)
            ' Poisson values use columns 1 to 5, while Parametre uses columns 0 to 12.
            For k As Integer = 1 To 5
                StructureChaussee.PoissonCouche(ii, k) = StructureChaussee.PoissonCouche(ii + 1, k)
            Next
            For k As Integer = 0 To 12
                StructureChaussee.Parametre(ii, k) = StructureChaussee.Parametre(ii + 1, k)
            Next
        Next
        StructureChaussee.NCouche -= 1

        ' Trimming each array to upper bound NCouche drops the duplicated last entry left by the
        ' shift, and index 0 is kept.
        ReDim Preserve StructureChaussee.MateriauCouche(StructureChaussee.NCouche), StructureChaussee.EpaisseurCouche(StructureChaussee.NCouche), StructureChaussee.InterfaceCouche(StructureChaussee.NCouche)
        ReDim Preserve StructureChaussee.EpaisseurCouche(StructureChaussee.NCouche), StructureChaussee.NiveauCouche(StructureChaussee.NCouche), StructureChaussee.SousNiveauCouche(StructureChaussee.NCouche)
        ' ReDim Preserve can only resize the last dimension of a two-dimensional array, so these
        ' layer-indexed arrays are rebuilt by copying instead.
        StructureChaussee.PoissonCouche = RedimCouches(StructureChaussee.PoissonCouche, StructureChaussee.NCouche)
        StructureChaussee.Parametre = RedimCouches(StructureChaussee.Parametre, StructureChaussee.NCouche)
    End Sub

    Private Function RedimCouches(Of T)(source As T(,), n As Integer) As T(,)
        ' The new array's first upper bound is n and its second matches the source. With source
        ' bounds (5,12) and n 4, rows 0 to 4 are copied and row 5 is dropped; a larger n leaves
        ' the extra rows at default values.
        Dim result(n, source.GetUpperBound(1)) As T
        For a As Integer = 0 To Math.Min(n, source.GetUpperBound(0))
            For b As Integer = 0 To source.GetUpperBound(1)
                result(a, b) = source(a, b)
            Next
        Next
        Return result
    End Function

End Class
