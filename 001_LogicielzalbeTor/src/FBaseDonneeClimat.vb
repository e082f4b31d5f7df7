''' <summary>
''' A Windows Forms window that fills the ConditionClimatique table of its dataset on load, sizes
''' itself to fit the screen's working area, and then labels its grid columns in French or English.
''' The load handler first fills the data, then resizes inside a Try block, and calls language last.
''' The language routine reads the ChangeToFrancais checkbox on FHome, so the labels follow that
''' form's current choice. The validate button closes the window.
''' </summary>
Public Class FBaseDonneeClimat
    Private verificationenregistrement As Integer

    Private Sub FBaseDonneeClimat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fill runs before the Try block, so an error while loading the data is not caught by the
        ' empty Catch below.
        Me.ConditionClimatiqueTableAdapter.Fill(Me.Donnee_logicielDataSet.ConditionClimatique)
        Try
            Dim PrimaryScreenSize As Size = SystemInformation.PrimaryMonitorSize

            Dim WorkingAreaRectangle As Rectangle = SystemInformation.WorkingArea


            'AREA SIZE ASSESMENT
            Dim MyWindowsSize = Me.Size

            ' The height is clamped to the working area but never below 600. For example, a
            ' 700-pixel form on a 650-pixel working area becomes 650 high, while on a 560-pixel
            ' area it becomes 600. A form that already fits keeps its size.
            If WorkingAreaRectangle.Height < MyWindowsSize.Height Then
                If WorkingAreaRectangle.Height < 600 Then
                    Me.Size = New Size(MyWindowsSize.Width, 600)
                Else
                    Me.Size = New Size(MyWindowsSize.Width, WorkingAreaRectangle.Height)

                End If
            End If

            ' Width follows the same rule with a floor of 800. It reuses Me.Size.Height so that
            ' any height set just above is kept.
            If WorkingAreaRectangle.Width < MyWindowsSize.Width Then
                If WorkingAreaRectangle.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)

                Else
                    Me.Size = New Size(WorkingAreaRectangle.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception
        End Try


        ' Called after sizing. Because it reads FHome's checkbox each time it runs, calling it
        ' again relabels the open form.
        language()

    End Sub

    Public Function language()
        ' Any state other than checked, including unchecked, gives the English labels.
        If FHome.ChangeToFrancais.Checked = True Then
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


            BoutonValider.Text = "Valider"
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

            BoutonValider.Text = "Validate"
        End If
    End Function

    Private Sub BoutonValider_Click(sender As Object, e As EventArgs) Handles BoutonValider.Click
        ' This only closes the window; no TableAdapter Update call is made in this handler.
        Me.Close()
    End Sub
End Class
