Option Compare Text

Imports System.IO

Partial Friend Class FStructure
    Inherits System.Windows.Forms.Form

    Private Sub OuvrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OuvrirToolStripMenuItem.Click
        Dim fenetreOuvrir As OpenFileDialog = New OpenFileDialog
        ' Changes the process's current directory as well as the dialog's starting folder.
        ChDir(My.Application.Info.DirectoryPath)
        workingDir = My.Application.Info.DirectoryPath
        ' Ensures workingDir ends with a separator, so "C:\App" becomes "C:\App\".
        If Strings.Right(workingDir, 1) <> "\" Then
            workingDir = workingDir + "\"
        End If

        fenetreOuvrir.InitialDirectory = workingDir
        fenetreOuvrir.Filter = "zalbetor-me Structure files (*.zalbetorM5)|*.zalbetorM5"
        fenetreOuvrir.FilterIndex = 1
        fenetreOuvrir.RestoreDirectory = True

        If fenetreOuvrir.ShowDialog() = DialogResult.OK Then

            AdressFichier = fenetreOuvrir.FileName
            OuvrirStructureChaussée(AdressFichier)

        End If
        ' A cancelled dialog leaves AdressFichier unchanged, so the title still shows any
        ' previously opened file.
        If AdressFichier <> "" Then
            If FHome.ChangeToFrancais.Checked Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches | Adresse de fichier: " & AdressFichier
            Else
                Me.Text = "Pavement structure and mechanical properties of layers | File address : " & AdressFichier
            End If
        Else
            If FHome.ChangeToFrancais.Checked Then
                Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"
            Else
                Me.Text = "Pavement structure and mechanical properties of layers"
            End If
        End If
    End Sub
    Private Sub OuvrirStructureChaussée(ByVal AdresseFichier As String)

        ' Clearing first means any combo the loader does not set starts empty instead of keeping
        ' the previous structure's choice.
        ComboBoxCouche1.SelectedIndex = -1
        ComboBoxCouche2.SelectedIndex = -1
        ComboBoxCouche3.SelectedIndex = -1
        ComboBoxCouche4.SelectedIndex = -1
        ComboBoxCouche5.SelectedIndex = -1
        ComboBoxCouche6.SelectedIndex = -1
        ComboBoxCouche7.SelectedIndex = -1
        ComboBoxCouche8.SelectedIndex = -1
        ComboBoxCouche9.SelectedIndex = -1
        ComboBoxCouche10.SelectedIndex = -1


        ' ReadAllLines throws if the file cannot be read; nothing here catches it.
        Dim lines As List(Of String) = File.ReadAllLines(AdresseFichier).ToList

        abrir_estructura_Zalreno(lines)


    End Sub


    Private Sub NouveauToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NouveauToolStripMenuItem.Click
        ComboBoxCouche1.SelectedIndex = -1
        ComboBoxCouche2.SelectedIndex = -1
        ComboBoxCouche3.SelectedIndex = -1
        ComboBoxCouche4.SelectedIndex = -1
        ComboBoxCouche5.SelectedIndex = -1
        ComboBoxCouche6.SelectedIndex = -1
        ComboBoxCouche7.SelectedIndex = -1
        ComboBoxCouche8.SelectedIndex = -1
        ComboBoxCouche9.SelectedIndex = -1
        ComboBoxCouche10.SelectedIndex = -1
        ' With the path emptied, a later cancelled Open shows the title without a file address.
        AdressFichier = ""

        If FHome.ChangeToFrancais.Checked Then
            Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches"
        Else
            Me.Text = "Pavement structure and mechanical properties of layers"
        End If
    End Sub

End Class
