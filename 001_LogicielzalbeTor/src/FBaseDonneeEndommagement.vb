''' <summary>
''' Form that shows the damage-law table, saves edits made to it, and hands over to other forms. On
''' load it fills LoiEndommagement from the database, fits the window to the screen's working area
''' with minimums of 600 high and 800 wide, then sets captions through language(). Saving commits
''' the pending grid edit and writes every changed table of the dataset back. Each button opens
''' another form and closes this one.
''' </summary>
Public Class FBaseDonneeEndommagement

    Private Sub FBaseDonneeEndommagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoiEndommagementTableAdapter.Fill(Me.Donnee_logicielDataSet.LoiEndommagement)
        Try
            Dim screen_size As Size = System.Windows.Forms.SystemInformation.PrimaryMonitorSize
            Dim screen_working_size As Rectangle = System.Windows.Forms.SystemInformation.WorkingArea
            Dim form_size As Size = Me.Size
            ' Height changes only when the form is taller than the working area; if that area is
            ' under 600, for example 500, the form gets 600 and still overflows the screen.
            If screen_working_size.Height < form_size.Height Then
                If screen_working_size.Height < 600 Then
                    Me.Size = New Size(form_size.Width, 600)
                Else
                    Me.Size = New Size(form_size.Width, screen_working_size.Height)
                End If
            End If

            ' Width follows the same rule with an 800 minimum, and Me.Size.Height keeps the height
            ' set above.
            If screen_working_size.Width < form_size.Width Then
                If screen_working_size.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(screen_working_size.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception

        End Try
        language()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        FBaseDonneeEndommagementAjout.Show()
        Me.Close()
    End Sub

    Private Sub EnregistrerToolStripButton_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripButton.Click
        Try
            ' If the connection cannot open, the exception goes to the error message before
            ' anything is written.
            LoiEndommagementTableAdapter.Connection.Open()
            LoiEndommagementTableAdapter.Connection.Close()
            ' EndEdit moves the row being edited into the dataset so UpdateAll includes it.
            Me.LoiEndommagementBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
        Catch ex As Exception
            MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que vous avez les autorisations pour modifier la base de données", 16, "Erreur lors de l'enregistrement")
        End Try

    End Sub

    Private Sub ButtonValider_Click(sender As Object, e As EventArgs) Handles ButtonValider.Click
        FLoiEndommagement.Show()
        Me.Close()

    End Sub

    Public Function language()
        ' French captions come only from the checked option on FHome; otherwise English is used.
        If FHome.ChangeToFrancais.Checked Then
            Me.Text = "Gestion de la base de données des lois d'endommagement"
            ToolStripButton1.Text = "Ajouter Nouveau"
            NomLoiDataGridViewTextBoxColumn.HeaderText = "NomLoi"
            CategorieDataGridViewTextBoxColumn.HeaderText = "Categorie"
            ButtonValider.Text = "Fermer"

        Else
            Me.Text = "Management of the database of damage laws"
            ToolStripButton1.Text = "Add New"
            NomLoiDataGridViewTextBoxColumn.HeaderText = "NameLaw"
            CategorieDataGridViewTextBoxColumn.HeaderText = "Categorie"
            ButtonValider.Text = "Close"
        End If

    End Function
End Class
