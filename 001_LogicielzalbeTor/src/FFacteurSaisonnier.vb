Option Compare Text

'''<summary>
''' Formulaire permettant aux utilisateurs experts de modifier les facteurs saisonniers stockées dans la base de données
''' </summary>
Public Class FFacteurSaisonnier

    ''' <summary>
    ''' A value of 0 means there are no changes since loading or since the last successful save, and
    ''' 1 means there are unsaved changes.
    ''' </summary>
    Private verificationenregistrement As Integer
    ''' <summary>
    ''' A value of 1 means the last check found a problem, and the save is skipped.
    ''' </summary>
    Dim erreur As Integer = 0

    Private Sub FFacteurSaisonnier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter clears the table before filling it, so each load shows only the stored rows.
        FacteurSaisonnierTableAdapter.Fill(Me.Donnee_logicielDataSet.FacteurSaisonnier)

        ' dimension du formulaire adapté à l'ordinateur de l'utilisateur
        Try
            Dim size1 As Size = System.Windows.Forms.SystemInformation.PrimaryMonitorSize
            Dim rect As Rectangle = System.Windows.Forms.SystemInformation.WorkingArea
            Dim originalFormSize As Size = Me.Size

            ' Height follows the work area but never goes below 600. For example, a 540 high work
            ' area gives 600 and a 700 high one gives 700.
            If rect.Height < originalFormSize.Height Then
                If rect.Height < 600 Then
                    Me.Size = New Size(originalFormSize.Width, 600)
                Else
                    Me.Size = New Size(originalFormSize.Width, rect.Height)
                End If
            End If

            ' Width follows the same rule with a floor of 800.
            If rect.Width < originalFormSize.Width Then
                If rect.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(rect.Width, Me.Size.Height)
                End If
            End If

        Catch ex As Exception

        End Try
        ' language
        language()
    End Sub

    ''' <summary>
    ''' Fonction permettant de verifier que les données sont correctement entrées dans la base de données avant de les enregistrer
    ''' </summary>
    Private Sub EnregistrerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripButton.Click

        ' This is cleared on every save attempt, so a flag left by an earlier DataError does not
        ' carry over. Only problems found by this pass stop the save.
        erreur = 0

        ' verifie que les données sont entrée dans chaque colonne avant d'enregistrer la base de données

        Dim lignes As Integer = FacteurSaisonnierBindingSource.Count
        Dim colonnes As Integer = DataGridViewFAS.ColumnCount
        Dim i As Integer
        Dim j As Integer

        ' Moving the current cell ends any edit in progress, so a value still being typed is in
        ' the cell before the checks read it.
        DataGridViewFAS.CurrentCell = DataGridViewFAS.Rows(0).Cells(0)
        ' The grid has no new-row line (rows are added with the navigator), so every row of the
        ' table is checked; under Mono, the move above leaves an empty extra line after a row just
        ' added, which is not counted.
        For i = 0 To lignes - 1
            If IsNothing(DataGridViewFAS.Rows(i).Cells(0).Value) Then
                erreur = 1
            Else
                If DataGridViewFAS.Rows(i).Cells(0).Value.ToString = "" Then
                    MsgBox("Il est nécessaire de rentrer un nom dans la première colonne", MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                    erreur = 1
                End If
            End If
            ' Columns 1 to 5 are the five seasonal factor columns in designer order. Messages add
            ' 1 to give the position the user sees, for example j = 1 and i = 0 give "colonne 2"
            ' and "ligne 1".
            For j = 1 To 5
                If IsNothing(DataGridViewFAS.Rows(i).Cells(j).Value) Then
                    erreur = 1
                Else
                    If DataGridViewFAS.Rows(i).Cells(j).Value.ToString = "" Then
                        erreur = 1
                        MsgBox("Entrer un facteur non nul à la colonne " & j + 1 & " et à ligne " & i + 1, MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                    ElseIf DataGridViewFAS.Rows(i).Cells(j).Value = 0 Then
                        MsgBox("Entrer un facteur non nul à la colonne " & j + 1 & " et à ligne " & i + 1, MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                        erreur = 1
                    ElseIf DataGridViewFAS.Rows(i).Cells(j).Value.ToString = "" Then
                        erreur = 1
                        MsgBox("Entrer un facteur non nul à la colonne " & j + 1 & " et à ligne " & i + 1, MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                    End If
                End If
            Next

        Next

        If erreur = 0 Then
            Sauverbasedonnee()
        End If

    End Sub

    ''' <summary>
    ''' Fonction qui sauvegarde la base de données
    ''' </summary>
    Public Sub Sauverbasedonnee()

        Try
            ' Opening and closing the connection first sends an unreachable database to the Catch
            ' before any row is committed or written.
            FacteurSaisonnierTableAdapter.Connection.Open()
            FacteurSaisonnierTableAdapter.Connection.Close()

            ' This commits the pending edit of the current row to the DataTable; without it
            ' UpdateAll would not see that row's changes.
            Me.FacteurSaisonnierBindingSource.EndEdit()

            ' Only the FacteurSaisonnier adapter is set on the manager, so only that table is
            ' written, with inserts first, then updates, then deletes.
            Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
            ' Redraws the grid from the table: under Mono, a row added with the navigator leaves an
            ' empty extra line in the grid once saved.
            Me.FacteurSaisonnierBindingSource.ResetBindings(False)
            ' This is reset only after a successful write, so a failed save still leads to the
            ' prompt on closing.
            verificationenregistrement = 0
        Catch ex As Exception
            MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que vous avez les autorisations pour modifier la base de données ", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
        End Try

    End Sub

    ''' <summary>
    ''' Fonction qui verifie que les données sont bien saisies
    ''' </summary>
    Private Sub DataGridViewFAS_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewFAS.DataError
        'code pour valider les valeurs saisies par l'utilisatuer. Un message s'affiche s'il y a une erreur  
        MessageBox.Show("La cellule située en colonne " & e.ColumnIndex + 1 & " et à la ligne " & e.RowIndex + 1 & " ne verifie pas le bon format", "Erreur lors de la saisie des données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        erreur = 1
    End Sub

    ''' <summary>
    ''' Fonction que active lorsque le bouton + est activé
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        verificationenregistrement = 1
    End Sub

    ''' <summary>
    ''' Fonction qui se déclenche lorsque les données sont modifiées (entrées dand la base de données)
    ''' </summary>
    Private Sub DataGridViewFAS_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFAS.CellValueChanged
        verificationenregistrement = 1
    End Sub

    ''' <summary>
    ''' Fonction qui change la langue de l'affichage selon la langue choisie
    ''' </summary>
    Public Function language()

        ' Any state other than checked shows English.
        If FHome.ChangeToFrancais.Checked = True Then 'si francais

            Me.Text = "Facteurs saisonniers des matériaux de chaussée"

            GroupBoxBaseDeDonnee.Text = "Base de données des facteurs saisonniers"
            GroupBoxRemarque.Text = "Commentaires"

            Label1.Text = "- Les facteurs saisonniers sont calculés par rapport au module d'été du matériau. Le facteur d'été est donc égal à 1 pour tous les matériaux"
            ' The line break puts the fixed winter moduli on a second line of the label.
            Label2.Text = "- Les facteurs saisonniers pour l'hiver sont donnés à titre d'information. Une valeur fixe de module est utilisée pour la saison hivernale en fonction du matériau: " & vbCrLf & "  Module de 800 MPa pour la fondation et la sous fondation et module de 500 MPa pour les sols."
            Label3.Text = "- Au début du dégel, la fondation n'est plus considérée gelée contrairement aux sols."
            Label4.Text = "- A la fin du dégel, la fondation et les sols sont considérés dégelés."

            ClasseMateriauDataGridViewTextBoxColumn.HeaderText = "Classe du matériau"
            FASAutomneDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Automne"
            FASHiverDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Hiver"
            FASDebutDegelDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Debut du dégel"
            FASFinDegelDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Fin du dégel"
            FASEteDataGridViewTextBoxColumn.HeaderText = "Facteur saisonnier Été"

            BoutonValider.Text = "VALIDER"

        Else

            Me.Text = "Seasonal factors of pavement materials"

            GroupBoxBaseDeDonnee.Text = "Database of seasonal factors"
            GroupBoxRemarque.Text = "Comments "

            Label1.Text = "- Seasonal factors are calculated in relation to the summer module of the material. The summer factor is therefore equal to 1 for all materials"
            Label2.Text = "- Seasonal factors for winter are provided for information purposes. A fixed module value is used for the winter season depending on the material: " & vbCrLf & "  800 MPa module for foundation and subfoundation and 500 MPa module for soils."
            Label3.Text = "- At the beginning of thawing, the foundation is no longer considered frozen, unlike the soil."
            Label4.Text = "- At the end of thawing, the foundation and soil are considered thawed."

            ClasseMateriauDataGridViewTextBoxColumn.HeaderText = "Material class"
            FASAutomneDataGridViewTextBoxColumn.HeaderText = "Seasonal factor Fall"
            FASHiverDataGridViewTextBoxColumn.HeaderText = "Seasonal factor Winter"
            FASDebutDegelDataGridViewTextBoxColumn.HeaderText = "Seasonal factor Start of thaw"
            FASFinDegelDataGridViewTextBoxColumn.HeaderText = "Seasonal factor End of thaw"
            FASEteDataGridViewTextBoxColumn.HeaderText = "Seasonal factor Summer"

            BoutonValider.Text = "VALIDATE"

        End If
    End Function

    ''' <summary>
    ''' une fenêtre avec un message qui apparaît automatiquement lorsque l'utilisateur quitte le formulaire s'il n'a pas enregistré.
    ''' Si l'utilisateur a cliqué sur enregistrer dans le menu avant de quitter alors le message n'apparaît pas et le formulaire se ferme.
    ''' </summary>
    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click

        ' With nothing unsaved, the form closes without asking.
        If verificationenregistrement = 0 Then
            Me.Close()
        Else
            If MsgBox("Voulez vous enregistrer les données avant de quitter?", MsgBoxStyle.YesNo, "Enregistrement des données") = MsgBoxResult.Yes Then
                EnregistrerToolStripButton_Click(sender, e)
                If verificationenregistrement = 0 Then Me.Close()
            Else
                Me.Close()
            End If
        End If
    End Sub
End Class
