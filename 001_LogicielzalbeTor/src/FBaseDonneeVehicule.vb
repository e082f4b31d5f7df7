' Lets the user edit the vehicle class table in a grid bound to a typed dataset, and writes it
' back to the database through the table adapter manager. Load fills the table, fits the window to
' the screen and applies the French or English texts chosen by FHome.ChangeToFrancais. Any cell
' edit sets a pending-changes flag. The save button checks each row for a name before writing.
' Closing the form or pressing the validate button asks to save pending edits first. Leaving
' normally returns to FECAS, while the new-vehicle label closes this form and opens
' FBaseDonneeVehiculeAjout instead.
Option Compare Text

Public Class FBaseDonneeVehicule

    ''' <summary>
    ''' 0 when there is nothing to save, 1 after any cell edit. It is cleared on load, after a
    ''' successful UpdateAll and when the user declines to save from the validate button. If it is
    ''' still 1 after a save attempt, the close is refused.
    ''' </summary>
    Private verificationenregistrement As Integer
    ''' <summary>
    ''' True while the form closes to open the add window, so the close path skips showing FECAS.
    ''' FormClosing sets it back to False when a failed save cancels the close.
    ''' </summary>
    Private OuvrirNouveauVehicule As Boolean = False
    ''' <summary>
    ''' erreur est égal à 1 si les conditions d'enregistrement ne sont pas respectée
    ''' </summary>
    ''' <remarks></remarks>
    Private erreur As Integer = 0

    Private Sub FBaseDonneeVehicule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet.ClassesVehicule)

        'Verifie que la taille de l'ecran n'est pas inferieur a la fenetre Windows
        Try
            Dim screenSize As Size = System.Windows.Forms.SystemInformation.PrimaryMonitorSize
            Dim formSize As Rectangle = System.Windows.Forms.SystemInformation.WorkingArea
            ' Height is clamped to the working area but never below 600. With a 700 px high
            ' working area and a 900 px form, the form becomes 700. With a 500 px working area it
            ' becomes 600, still taller than the area.
            If formSize.Height < Me.Size.Height Then
                If formSize.Height < 600 Then
                    Me.Size = New Size(Me.Size.Width, 600)
                Else
                    Me.Size = New Size(Me.Size.Width, formSize.Height)
                End If

            End If
            ' Same clamp for width with an 800 px floor. A 1000 px wide form on a 900 px working
            ' area becomes 900.
            If formSize.Width < Me.Size.Width Then
                If formSize.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)
                Else
                    Me.Size = New Size(formSize.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception

        End Try

        'La congignation des données est commme effectué
        verificationenregistrement = 0


        language()

    End Sub

    Private Sub FBaseDonneeVehicule_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim reponse As MsgBoxResult

        'On verifie que les données n'ont pas été modifiées afin de savoir si on enregistre des données ou non
        If verificationenregistrement = 0 Then
            ' No pending edits: close at once and go back to FECAS, unless the add window is about
            ' to replace this form.
            If OuvrirNouveauVehicule = False Then
                FECAS.Show()
            End If
        Else

            'Si oui, on demande confirmation que l'on veut enregistrer
            If FHome.ChangeToFrancais.Checked Then
                reponse = MsgBox("Voulez vous enregistrer les données avant de quitter?", vbYesNo, "Enregistrement des données")
            Else
                reponse = MsgBox("Do you want to save the data before leaving?", vbYesNo, "Data saving")
            End If

            'Si on veut enregistrer les valeurs, la procedure est lancée pour réaliser un test de validits des données

            If reponse = vbYes Then
                EnregistrerToolStripButton_Click(sender, e)

                ' The save handler leaves the flag at 1 when a row fails the name check or
                ' UpdateAll throws. Cancelling keeps the form open with its edits. Clearing
                ' OuvrirNouveauVehicule stops ToolStripLabelNouveau_Click from opening the add
                ' window after Close returns.
                If verificationenregistrement <> 0 Then
                    e.Cancel = True
                    OuvrirNouveauVehicule = False
                    Return
                End If

                If OuvrirNouveauVehicule = False Then
                    FECAS.Show()

                End If
            Else
                ' Declining closes the form without writing the edits to the database.
                If OuvrirNouveauVehicule = False Then
                    FECAS.Show()
                End If
            End If
        End If

    End Sub


    Private Sub DataGridViewVehicule_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewVehicule.CellValueChanged
        'Nouvelles valeurs pour les données du véhicules
        verificationenregistrement = 1
    End Sub

    Public Sub Sauverbasedonnee()
        Try
            ' Opening and closing the connection first makes an unreachable or read-only database
            ' fail here. The catch is then reached before EndEdit commits the current grid edit to
            ' the dataset.
            Me.ClassesVehiculeTableAdapter.Connection.Open()
            Me.ClassesVehiculeTableAdapter.Connection.Close()

            Me.ClassesVehiculeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
            ' Only reached when UpdateAll succeeds, so after a failed save the flag stays at 1 and
            ' both close paths keep the form open.
            verificationenregistrement = 0

        Catch ex As Exception
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que vous avez les autorisations pour modifier la base de données", MsgBoxStyle.Critical, "Erreur lors de l'enregistrement")
            Else
                MsgBox("A problem occurred during the data saving. Please verify that you have the permissions to modify the database", MsgBoxStyle.Critical, "Error during saving")
            End If
        End Try

    End Sub

    Private Sub EnregistrerToolStripButton_Click(sender As Object, e As EventArgs) Handles EnregistrerToolStripButton.Click
        Dim i As Integer
        Dim nombrelignes As Integer
        Dim nombrecolonnes As Integer

        ' Reset on every attempt, so a format error reported earlier by DataError does not by
        ' itself block this save.
        erreur = 0
        'On verifie que toutes les cases sont remplies dans chaque ligne
        nombrelignes = DataGridViewVehicule.RowCount
        nombrecolonnes = DataGridViewVehicule.ColumnCount
        ' A row whose first cell holds Nothing blocks the save without any message. A row whose
        ' name converts to an empty string shows a message, once for each such row.
        For i = 0 To nombrelignes - 1
            If IsNothing(DataGridViewVehicule.Rows(i).Cells(0).Value) Then
                erreur = 1
            ElseIf DataGridViewVehicule.Rows(i).Cells(0).Value.ToString = "" Then
                If FHome.ChangeToFrancais.Checked Then
                    MsgBox("Il est nécessaire de rentrer un nom dans la première colonne", MsgBoxStyle.Critical, "Erreur lors de la saisie des données")
                Else
                    MsgBox("It is necessary to enter a name in the first column", MsgBoxStyle.Critical, "Error during data entrys")
                End If
                erreur = 1
            End If
        Next

        'Verifie si les controles sont ok
        If erreur = 0 Then
            'Enregistre les valeurs dans la base de donnees
            Sauverbasedonnee()

        End If


    End Sub

    Private Sub DataGridViewVehicule_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridViewVehicule.DataError
        If FHome.ChangeToFrancais.Checked Then
            MessageBox.Show("La cellule située en colonne " + CStr(e.ColumnIndex + 1) + " et à la ligne " + CStr(e.RowIndex + 1) + " ne verifie pas le bon format", "Erreur lors de la saisie des données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("The cell in the column " + CStr(e.ColumnIndex + 1) + " and the line " + CStr(e.RowIndex + 1) + " does not use the correct format", "Error during data entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' This only lasts until the next save attempt, which resets erreur before checking names.
        erreur = 1
    End Sub

    Private Sub ToolStripLabelNouveau_Click(sender As Object, e As EventArgs) Handles ToolStripLabelNouveau.Click
        'open the window to add a vehicul
        OuvrirNouveauVehicule = True
        ' Close runs FormClosing first, which may ask to save pending edits. The add window is
        ' shown afterwards, unless a failed save cancelled the close.
        Me.Close()
        If OuvrirNouveauVehicule Then FBaseDonneeVehiculeAjout.Show()
    End Sub

    ''' <summary>
    ''' Sets the window title, the add label, every column header and the validate button from the
    ''' language checkbox on FHome. It returns no value, and Load ignores the result. The English
    ''' header of the ECAS column reads ESAL.
    ''' </summary>
    Public Function language()
        If FHome.ChangeToFrancais.Checked = True Then

            Me.Text = "Gestion de la base de données des véhicules"

            ToolStripLabelNouveau.Text = "Ajouter nouveau véhicule"

            NomDuVéhiculeDataGridViewTextBoxColumn.HeaderText = "Nom du véhicule"
            ECASDataGridViewTextBoxColumn.HeaderText = "ECAS"
            NombreDeGroupeDessieuDataGridViewTextBoxColumn.HeaderText = "Nombre de groupe d'essieu"
            TypeEssieu1DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°1"
            ChargeEssieu1DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°1"
            TypeEssieu2DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°2"
            ChargeEssieu2DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°2"
            TypeEssieu3DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°3"
            ChargeEssieu3DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°3"
            TypeEssieu4DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°4"
            ChargeEssieu4DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°4"
            TypeEssieu5DataGridViewTextBoxColumn.HeaderText = "Type de l'essieu N°5"
            ChargeEssieu5DataGridViewTextBoxColumn.HeaderText = "Charge au groupe d'essieu N°5"
            BoutonValider.Text = "VALIDER"
        Else

            Me.Text = "Vehicle database management"

            ToolStripLabelNouveau.Text = "Add new vehicle"

            NomDuVéhiculeDataGridViewTextBoxColumn.HeaderText = "Vehicle name"
            ECASDataGridViewTextBoxColumn.HeaderText = "ESAL"
            NombreDeGroupeDessieuDataGridViewTextBoxColumn.HeaderText = "Number of axle groups"
            TypeEssieu1DataGridViewTextBoxColumn.HeaderText = "Axle type  N°1"
            ChargeEssieu1DataGridViewTextBoxColumn.HeaderText = "Axle group load N°1"
            TypeEssieu2DataGridViewTextBoxColumn.HeaderText = "Axle type N°2"
            ChargeEssieu2DataGridViewTextBoxColumn.HeaderText = "Axle group load  N°2"
            TypeEssieu3DataGridViewTextBoxColumn.HeaderText = "Axle type N°3"
            ChargeEssieu3DataGridViewTextBoxColumn.HeaderText = "Axle group load  N°3"
            TypeEssieu4DataGridViewTextBoxColumn.HeaderText = "Axle type N°4"
            ChargeEssieu4DataGridViewTextBoxColumn.HeaderText = "Axle group load N°4"
            TypeEssieu5DataGridViewTextBoxColumn.HeaderText = "Axle type N°5"
            ChargeEssieu5DataGridViewTextBoxColumn.HeaderText = "Axle group load N°5"
            BoutonValider.Text = "VALIDATE"
        End If

    End Function

    ''' <summary>
    ''' Leaves directly when nothing is pending, otherwise asks whether to save first. After a
    ''' failed save the form stays open. After a successful save the flag is already 0, and on
    ''' refusal it is cleared here, so the FormClosing raised by Me.Close does not ask the same
    ''' question again.
    ''' </summary>
    Private Sub BoutonValider_Click_1(sender As Object, e As EventArgs) Handles BoutonValider.Click
        If verificationenregistrement = 0 Then
            ' FormClosing also calls FECAS.Show when the flag is 0, so FECAS is shown from both
            ' places on this path.
            FECAS.Show()
            Me.Close()
        Else

            'Si oui, on demande confirmation que l'on veut enregistrer
            Dim reponse As MsgBoxResult
            If FHome.ChangeToFrancais.Checked Then
                reponse = MsgBox("Voulez vous enregistrer les données avant de quitter?", vbYesNo, "Enregistrement des données")
            Else
                reponse = MsgBox("Do you want to save the data before leaving?", vbYesNo, "Data saving")
            End If


            If reponse = vbYes Then
                EnregistrerToolStripButton_Click(sender, e)

                If verificationenregistrement <> 0 Then
                    Exit Sub
                End If

                FECAS.Show()

                Me.Close()
            Else
                verificationenregistrement = 0
                FECAS.Show()

                Me.Close()
            End If
        End If

    End Sub
End Class
