' Opens the seasonal-factor form from the menu and, on closing, asks for confirmation only when
' the pavement structure is marked valid; confirming clears that flag and turns the home indicator
' yellow.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

    Private Sub FacteurSaisonnierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FacteurSaisonnierToolStripMenuItem.Click
        FFacteurSaisonnier.Show()
    End Sub 'Ouverture du formulaire FFacteurSaisonnier

    Private Sub FStructure_closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' When the structure is not marked valid, the form closes without prompting.
        If CalculSetup.StructureChaussee.Valide = False Then
        Else
            If MsgBox("Si vous quittez le formulaire sans valider, l'ensemble des informations seront effacées." & vbCrLf & vbLf & "Etez vous sur de vouloir quitter le module 1?", MsgBoxStyle.YesNo, "Confirmation") = MsgBoxResult.Yes Then
                FHome.PictureBoxFeuxStructure.Image = My.Resources.FeuJaune
                CalculSetup.StructureChaussee.Valide = False
            Else
                ' Answering No cancels the close and leaves the flag and indicator unchanged.
                e.Cancel = True
            End If
        End If
    End Sub

End Class
