Option Compare Text

''' <summary>
''' Edits the ConditionClimatique table in a grid and saves it through TableAdapterManager, tracking
''' unsaved edits so leaving can offer a save.
''' </summary>
Public Class FBaseDonneeClimatModifier
    ''' <summary>
    ''' 0 means no edit since the last save, 1 means the grid was edited; Sauverbasedonnee
    ''' resets it, as does declining to save on validate.
    ''' </summary>
    Dim verificationenregistrement As Integer
    ''' <summary>
    ''' Set to 1 by any validation or format error; a save runs only while it is 0.
    ''' </summary>
    Dim erreur As Integer = 0

    ''' <summary>
    ''' The close is cancelled only when the answer is Yes and the save is skipped by
    ''' validation or fails; otherwise the form closes and FClimat is shown.
    ''' </summary>
    Private Sub FBaseDonneeClimatModifier_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' renvoie sur la page de choix de la base de données à modifier et demande s'il faut sauvegarder avant avec un message si la base de données a déjà été modifié depuis le dernier enregistrement

        If verificationenregistrement = 0 Then
            FClimat.Show()
        Else
            Dim reponse As MsgBoxResult
            If FHome.ChangeToFrancais.Checked Then
                reponse = MsgBox("Voulez vous enregistrer les données avant de quitter?", MsgBoxStyle.YesNo, "Enregistrement des données")
            Else
                reponse = MsgBox("Do you want to save the data before leaving?", MsgBoxStyle.YesNo, "Data saving")
            End If
            If reponse = MsgBoxResult.Yes Then
                EnregistrerToolStripButton_Click(sender, e)
                If verificationenregistrement <> 0 Then
                    e.Cancel = True
                Else
                    FClimat.Show()
                End If
            Else
                FClimat.Show()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Loads the table before resizing so the grid is filled whatever happens to the size check.
    ''' </summary>
    Private Sub FBaseDonneeClimatModifier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ajuste automatiquement la taille de la fenetre selon l'écran si la résolution est trop petite
        Me.ConditionClimatiqueTableAdapter.Fill(Me.Donnee_logicielDataSet.ConditionClimatique)
        ' Any failure while reading screen sizes is ignored and the form keeps its designer size.
        Try
            'Récupère la dimension de l'écran et de la taille utilisable (sans la barre des taches)
            Dim PrimaryDim As Size = SystemInformation.PrimaryMonitorSize
            Dim WorkingDim As Rectangle = SystemInformation.WorkingArea
            'Récupère la dimension de la fenetre
            Dim FormDim As Size = Size()
            ' A working area 700 high gives a form 700 high; one only 500 high still gives 600, so
            ' 600 high and 800 wide are the floors.
            If WorkingDim.Height < FormDim.Height Then
                If WorkingDim.Height < 600 Then
                    Me.Size = New Size(FormDim.Width, 600)
                Else
                    Me.Size = New Size(FormDim.Width, WorkingDim.Height)
                End If
            End If
            If WorkingDim.Width < FormDim.Width Then
                If WorkingDim.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(WorkingDim.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception
        End Try
        language()
    End Sub

    ''' <summary>
    ''' Also fires when the save check writes 0 into an empty duration, so that sets the flag too.
    ''' </summary>
    Private Sub ConditionClimatiqueDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ConditionClimatiqueDataGridView.CellValueChanged

        ' renvoie 1 s'il y a une modification dans la base de donnee
        verificationenregistrement = 1

    End Sub

    Sub Sauverbasedonnee()
        ' Opening then closing the connection first sends an unreachable or read-only database
        ' into the catch before any edit is committed.
        Try
            ' disconnect to master file and write
            ConditionClimatiqueTableAdapter.Connection.Open()
            ConditionClimatiqueTableAdapter.Connection.Close()
            ' Commits the edit still pending in the current row so UpdateAll sees it.
            Me.ConditionClimatiqueBindingSource.EndEdit()
            ' Cleared only after UpdateAll succeeds, so if UpdateAll throws the flag stays 1 and
            ' closing still asks to save.
            Me.TableAdapterManager.UpdateAll(Donnee_logicielDataSet)
            verificationenregistrement = 0
        Catch ex As Exception
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que vous avez les autorisations pour modifier la base de données", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
            Else
                MsgBox("A problem occurred during the data recording. Please verify that you have the permissions to modify the database", MsgBoxStyle.Critical, "Error during saving")
            End If
            GoTo suite
        End Try
suite:
    End Sub

    ''' <summary>
    ''' Every row needs a name, and each non-zero duration needs its temperature; empty durations
    ''' become 0.
    ''' </summary>
    Private Sub EnregistrerToolStripButton_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripButton.Click
        ' verifie que tout est bien rempli avant d'enregistrer dans la base de données

        erreur = 0
        Dim longueur As Integer = ConditionClimatiqueDataGridView.RowCount
        Dim largeur As Integer = ConditionClimatiqueDataGridView.ColumnCount
        For i As Integer = 0 To longueur - 1
            ' A name that is Nothing blocks the save without a message; an empty name shows one.
            If IsNothing(ConditionClimatiqueDataGridView.Rows(i).Cells(0).Value) Then
                erreur = 1
            ElseIf ConditionClimatiqueDataGridView.Rows(i).Cells(0).Value.ToString = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    MsgBox("Il est nécessaire de rentrer un nom dans la première colonne", MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                Else
                    MsgBox("It is necessary to enter a name in the first column", MsgBoxStyle.Critical, "Error during data entry")
                End If
                erreur = 1
            End If

            ' Grid columns alternate after the name: 2*j gives the durations 2, 4, 6, 8, 10 and
            ' 2*j-1 the temperatures 1, 3, 5, 7, 9.
            For j As Integer = 1 To 5
                If IsNothing(ConditionClimatiqueDataGridView.Rows(i).Cells(2 * j).Value) Then
                    erreur = 1
                ElseIf ConditionClimatiqueDataGridView.Rows(i).Cells(2 * j).Value.ToString = "" Then
                    ConditionClimatiqueDataGridView.Rows(i).Cells(2 * j).Value = 0
                ElseIf (Not (ConditionClimatiqueDataGridView.Rows(i).Cells(2 * j).Value = 0)) AndAlso (ConditionClimatiqueDataGridView.Rows(i).Cells(2 * j - 1).Value.ToString = "") Then
                    erreur = 1
                    If FHome.ChangeToFrancais.Checked Then
                        ' 2*j is the temperature column counted from 1: for j=1 the message names
                        ' column 2, the autumn temperature.
                        MsgBox("Entrer une température à la colonne " & 2 * j & " et à ligne " & i + 1, MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                    Else
                        MsgBox("Enter a temperature in the column " & 2 * j & " and line " & i + 1, MsgBoxStyle.Critical, "Error during data entry")
                    End If
                End If
            Next
        Next
        If erreur = 0 Then
            Sauverbasedonnee()
        End If

    End Sub

    ''' <summary>
    ''' Shows column and row counted from 1 for a value the grid cannot convert to the column's
    ''' type.
    ''' </summary>
    Private Sub ConditionClimatiqueDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles ConditionClimatiqueDataGridView.DataError
        ' envoie un message d'erreur si une cellule n'a pas le bon format et annule l'enregistrement
        If FHome.ChangeToFrancais.Checked Then
            MessageBox.Show("La cellule située en colonne " & e.ColumnIndex + 1 & " et à la ligne " & e.RowIndex + 1 & " ne verifie pas le bon format", "Erreur lors de la saisie des données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("The cell in the column " & e.ColumnIndex + 1 & " and line " & e.RowIndex + 1 & " does not have the right format", "Error during data entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        erreur = 1
    End Sub

    ''' <summary>
    ''' Picks the labels from FHome.ChangeToFrancais each time it runs.
    ''' </summary>
    Public Function language()
        ' traduit si nécessaire
        If FHome.ChangeToFrancais.Checked Then
            Me.Text = "Gestion de la base de données climat"
            DataGridViewTextBoxColumn1.HeaderText = "Nom"
            DataGridViewTextBoxColumn2.HeaderText = "Température pour l'automne (°C)"
            DataGridViewTextBoxColumn3.HeaderText = "Duree de l'automne (jours)"
            DataGridViewTextBoxColumn4.HeaderText = "Température pour l'hiver (°C)"
            DataGridViewTextBoxColumn5.HeaderText = "Duree de l'hiver (jours)"
            DataGridViewTextBoxColumn6.HeaderText = "Température pour debut de printemps (°C)"
            DataGridViewTextBoxColumn7.HeaderText = "Duree du debut de printemps (jours)"
            DataGridViewTextBoxColumn8.HeaderText = "Température pour fin de printemps (°C)"
            DataGridViewTextBoxColumn9.HeaderText = "Duree de la fin de printemps (jours)"
            DataGridViewTextBoxColumn10.HeaderText = "Température pour l'été (°C)"
            DataGridViewTextBoxColumn11.HeaderText = "Dureede l'ete (jours)"
            DataGridViewCheckBoxColumn1.HeaderText = "A cocher si température d'enrobé"
            EcartTypeIG.HeaderText = "Ecart Type IG "
            BoutonValider.Text = "VALIDER"
        Else
            Me.Text = "Management of the climate database"
            DataGridViewTextBoxColumn1.HeaderText = "Name"
            DataGridViewTextBoxColumn2.HeaderText = "Temperature for the fall (°C)"
            DataGridViewTextBoxColumn3.HeaderText = "Fall duration (days)"
            DataGridViewTextBoxColumn4.HeaderText = "Temperature for winter (°C)"
            DataGridViewTextBoxColumn5.HeaderText = "Winter duration (days)"
            DataGridViewTextBoxColumn6.HeaderText = "Temperature for early spring (°C)"
            DataGridViewTextBoxColumn7.HeaderText = "Duration of early spring (days)"
            DataGridViewTextBoxColumn8.HeaderText = "Temperature for late spring(°C)"
            DataGridViewTextBoxColumn9.HeaderText = "Duration of late spring (days)"
            DataGridViewTextBoxColumn10.HeaderText = "Temperature for summer(°C)"
            DataGridViewTextBoxColumn11.HeaderText = "Summer duration (days)"
            DataGridViewCheckBoxColumn1.HeaderText = "Check if asphalt temperature"
            EcartTypeIG.HeaderText = "Standard deviation FI "
            BoutonValider.Text = "VALIDATE"
        End If

    End Function

    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click
        ' renvoie sur la page de choix de la base de données à modifier et demande s'il faut sauvegarder avant avec un message si la base de données a déjà été modifié depuis le dernier enregistrement

        If verificationenregistrement = 0 Then
            FClimat.Show()
            ' Me.Close raises FormClosing, which shows FClimat again and asks once more while the
            ' flag is still 1.
            Me.Close()
        Else
            If MsgBox("Voulez vous enregistrer les données avant de quitter?", MsgBoxStyle.YesNo, "Enregistrement des données") = vbYes Then
                EnregistrerToolStripButton_Click(sender, e)
                If verificationenregistrement <> 0 Then Exit Sub
                FClimat.Show()
                Me.Close()
            Else
                verificationenregistrement = 0
                FClimat.Show()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub ConditionClimatiqueBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles ConditionClimatiqueBindingSource.CurrentChanged

    End Sub
End Class
