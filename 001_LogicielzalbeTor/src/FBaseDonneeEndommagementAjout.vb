' Lets the user define a new damage law, with a name, a failure mechanism and its coefficients,
' and appends it as a row to the LoiEndommagement table, which is then saved to the database. On
' load the table is filled, the window is fitted to the screen and the captions are set in French
' or English. Picking a mechanism in the combo box decides which coefficient boxes are shown. Each
' edit to a coefficient box turns that box red when its text is not numeric. The validate button
' refuses to save while any box is red, checks again, builds the row and closes the form, which
' brings FBaseDonneeEndommagement back into view. Option Compare Text makes string comparisons
' such as Mecanisme = "Fatigue" ignore case.
Option Compare Text

Public Class FBaseDonneeEndommagementAjout

    Private Sub ComboBoxMecanisme_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBoxMecanisme.SelectedIndexChanged

        ' Index 0 is the fatigue layout, with C and three coefficients labelled F1 to F3. Any
        ' other index gives the permanent deformation layout, with C, R1 and R2 and the third box
        ' hidden. The combo box keeps this order because language replaces its items by index.
        If ComboBoxMecanisme.SelectedIndex = 0 Then

            LabelAttention.Visible = False
            LabelEntreeValeurFatigue.Visible = True
            LabelEntrerNomLoi.Visible = True
            LabelNomLoi.Visible = True
            LabelFatigueC.Visible = True
            LabelR.Visible = False

            LabelK1.Visible = True
            LabelK2.Visible = True
            LabelK3.Visible = True

            LabelF1.Text = "F1"
            LabelF1.Visible = True

            LabelF2.Text = "F2"
            LabelF2.Visible = True

            LabelF3.Visible = True
            ' Clearing a box fires its TextChanged handler, and VerifierSiNumerique then sets an
            ' empty box back to black. This clears any red error state left from the previous
            ' mechanism.
            TextBoxFatigueC.Text = ""
            TextBoxFatigueKF1.Text = ""
            TextBoxFatigueKF2.Text = ""
            TextBoxFatigueKF3.Text = ""

            TextBoxFatigueC.Visible = True
            TextBoxFatigueKF1.Visible = True
            TextBoxFatigueKF2.Visible = True
            TextBoxFatigueKF3.Visible = True

            TextBoxNomLoi.Visible = True

        Else

            LabelAttention.Visible = False
            LabelEntreeValeurFatigue.Visible = True
            LabelEntrerNomLoi.Visible = True
            LabelNomLoi.Visible = True
            LabelFatigueC.Visible = True
            LabelR.Visible = True

            LabelK1.Visible = True
            LabelK2.Visible = True
            LabelK3.Visible = False

            LabelF1.Text = "R1"
            LabelF1.Visible = True

            LabelF2.Text = "R2"
            LabelF2.Visible = True

            LabelF3.Visible = False
            TextBoxFatigueC.Visible = True
            TextBoxFatigueKF1.Visible = True
            TextBoxFatigueKF2.Visible = True
            TextBoxFatigueKF3.Visible = False

            TextBoxFatigueC.Text = ""
            TextBoxFatigueKF1.Text = ""
            TextBoxFatigueKF2.Text = ""
            ' The hidden third box is cleared too, so an earlier red state in it cannot block
            ' saving in ButtonValider_Click while the user cannot see it.
            TextBoxFatigueKF3.Text = ""

            TextBoxNomLoi.Visible = True

        End If

    End Sub

    Private Sub TextBoxFatigueC_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFatigueC.TextChanged
        VerifierSiNumerique(TextBoxFatigueC)
    End Sub

    Private Sub TextBoxFatigueKF1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFatigueKF1.TextChanged
        VerifierSiNumerique(TextBoxFatigueKF1)
    End Sub

    Private Sub TextBoxFatigueKF2_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFatigueKF2.TextChanged
        VerifierSiNumerique(TextBoxFatigueKF2)
    End Sub

    Private Sub TextBoxFatigueKF3_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFatigueKF3.TextChanged
        VerifierSiNumerique(TextBoxFatigueKF3)
    End Sub

    ''' <summary>
    ''' Gives each checked box one of three states. An empty box is black and hides the warning.
    ''' Non-numeric text is red and shows the warning. Numeric text is black and hides the warning.
    ''' ButtonValider_Click reads the red colour as the error flag.
    ''' </summary>
    Private Sub VerifierSiNumerique(ByVal Averifier As TextBox)

        If IsNumeric(Averifier.Text) = False Then
            If Averifier.Text = "" Then
                LabelAttention.Visible = False
                Averifier.ForeColor = Color.Black
            Else
                LabelAttention.Visible = True
                LabelAttention.Text = "Attention: Entrer une valeur numérique."
                Averifier.ForeColor = Color.Red
            End If
        Else
            Dim a = CDbl(Averifier.Text)
            LabelAttention.Visible = False
            Averifier.ForeColor = Color.Black
        End If

    End Sub

    Private Sub ButtonValider_Click(sender As Object, e As EventArgs) Handles ButtonValider.Click

        Dim i As Integer
        Dim NomLoi = "defaut"
        Dim Mecanisme = ""
        Dim Fatigue_C As Double
        Dim FatigueKF1 As Double
        Dim FatigueKF2 As Double
        Dim FatigueKF3 As Double
        Dim OrnierageC As Double
        Dim OrnierageKF1 As Double
        Dim OrnierageKF2 As Double
        Dim Load = 0

        Dim Nouvelle_ligne As DataRow = Donnee_logicielDataSet.LoiEndommagement.NewRow

        ' With no mechanism selected, the form closes without saving anything.
        If ComboBoxMecanisme.SelectedIndex = -1 Then
            Me.Close()
            Exit Sub
        End If

        ' A red ForeColor is the only per-box error marker, and it is set by VerifierSiNumerique.
        ' The warning label alone does not block saving, since it may still show an earlier message.
        If TextBoxFatigueC.ForeColor = Color.Red Or TextBoxFatigueKF1.ForeColor = Color.Red Or TextBoxFatigueKF2.ForeColor = Color.Red Or TextBoxFatigueKF3.ForeColor = Color.Red Then
            LabelAttention.Visible = True
            LabelAttention.Text = "Attention: Corriger les erreurs avant de valider"
        Else

            If ComboBoxMecanisme.SelectedIndex = 0 Then  ' fatigue
                If TextBoxNomLoi.Text = "" Then
                    LabelAttention.Visible = True
                    LabelAttention.Text = "Attention: Entrer un nom pour la loi."
                ElseIf Not (IsNumeric(TextBoxFatigueC.Text) And IsNumeric(TextBoxFatigueKF1.Text) And IsNumeric(TextBoxFatigueKF2.Text) And IsNumeric(TextBoxFatigueKF3.Text)) Then
                    LabelAttention.Visible = True
                    LabelAttention.Text = "Attention: Entrer une valeur numérique."
                Else
                    NomLoi = TextBoxNomLoi.Text
                    Mecanisme = "Fatigue"
                    Fatigue_C = CDbl(TextBoxFatigueC.Text)
                    FatigueKF1 = CDbl(TextBoxFatigueKF1.Text)
                    FatigueKF2 = CDbl(TextBoxFatigueKF2.Text)
                    FatigueKF3 = CDbl(TextBoxFatigueKF3.Text)
                    Load = 1
                End If
            Else
                If TextBoxNomLoi.Text = "" Then
                    LabelAttention.Visible = True
                    LabelAttention.Text = "Attention: Entrer un nom pour la loi."
                ElseIf Not (IsNumeric(TextBoxFatigueC.Text) And IsNumeric(TextBoxFatigueKF1.Text) And IsNumeric(TextBoxFatigueKF2.Text)) Then
                    LabelAttention.Visible = True
                    LabelAttention.Text = "Attention: Entrer une valeur numérique."
                Else
                    NomLoi = TextBoxNomLoi.Text
                    Mecanisme = "Ornierage"
                    OrnierageC = CDbl(TextBoxFatigueC.Text)
                    OrnierageKF1 = CDbl(TextBoxFatigueKF1.Text)
                    OrnierageKF2 = CDbl(TextBoxFatigueKF2.Text)
                    Load = 1
                End If
            End If

            ' Load stays 0 when the name or a value was rejected. The form then stays open and
            ' shows the warning set above.
            If Load = 1 Then


                'Telecharger la table sql si pas encore fait
                Try
                    ' Opening and closing the connection checks that the database can be reached
                    ' first. A failure goes to the Catch block, shows the error message, and the
                    ' form still closes without saving.
                    LoiEndommagementTableAdapter.Connection.Open()
                    LoiEndommagementTableAdapter.Connection.Close()

                    'Telechargement du tableau dans visual
                    i = Donnee_logicielDataSet.LoiEndommagement.Count + 2
                    ' Column 0 holds the ID.
                    For Each LigneExistante As DataRow In Donnee_logicielDataSet.LoiEndommagement.Rows
                        If CInt(LigneExistante(0)) >= i Then i = CInt(LigneExistante(0)) + 1
                    Next


                    ' The new ID is the number of rows loaded plus two, raised above any existing
                    ' ID. For example, 5 rows loaded gives ID 7 unless an ID of 7 or more exists.
                    ' The rows come from the Fill done when the form loads, so that Fill must run
                    ' before this point.
                    Nouvelle_ligne(0) = i  'ID a la fin de la table sql
                    Nouvelle_ligne(1) = NomLoi

                    Nouvelle_ligne(2) = Mecanisme

                    ' Only the columns of the chosen mechanism are filled: 3 to 6 for fatigue and
                    ' 7 to 9 for permanent deformation. The other columns keep the values NewRow
                    ' gave them.
                    If Mecanisme = "Fatigue" Then
                        Nouvelle_ligne(3) = Fatigue_C
                        Nouvelle_ligne(4) = FatigueKF1
                        Nouvelle_ligne(5) = FatigueKF2
                        Nouvelle_ligne(6) = FatigueKF3
                    Else
                        Nouvelle_ligne(7) = OrnierageC
                        Nouvelle_ligne(8) = OrnierageKF1
                        Nouvelle_ligne(9) = OrnierageKF2
                    End If

                    ' Adding the row marks it as new, so UpdateAll inserts it into the database.
                    ' The Fill that follows reloads the table from the database.
                    Me.Donnee_logicielDataSet.LoiEndommagement.Rows.Add(Nouvelle_ligne)


                    Me.TableAdapterManager.UpdateAll(Me.Donnee_logicielDataSet)
                    Me.LoiEndommagementTableAdapter.Fill(Me.Donnee_logicielDataSet.LoiEndommagement)

                Catch ex As Exception

                    MsgBox("Un problème est survenu lors de l'enregistrement des données. Vérifier que vous avez les autorisations pour modifier la base de données ", vbCritical, "Erreur lors de l'enregistrement")

                End Try

                ' The form closes both after a save and after an error. Closing runs the
                ' FormClosing handler, which shows the list form again.
                Me.Close()

            End If

        End If


    End Sub



    Private Sub FBaseDonneeEndommagementAjout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Fill is outside the Try block, so an error while loading is not caught here.
        Me.LoiEndommagementTableAdapter.Fill(Me.Donnee_logicielDataSet.LoiEndommagement)

        Try
            'graphique adapté a la résolution de l'ecran
            Dim MonitorSize As Size = SystemInformation.PrimaryMonitorSize
            Dim WorkingArea As Rectangle = SystemInformation.WorkingArea    'taille de la zone de travail d'ecran utilisable
            Dim FormDimension As Size = Me.Size
            ' The form is shrunk to fit the usable screen area, but never below 600 high or 800
            ' wide. For example, a form 700 high in a work area 500 high becomes 600 high. A form
            ' 1000 high in a work area 900 high becomes 900 high. Any error while resizing is
            ' ignored and the form keeps its designed size.
            If WorkingArea.Height < FormDimension.Height Then
                If WorkingArea.Height < 600 Then
                    Me.Size = New Size(FormDimension.Width, 600)  'hauteur minimal de 600
                Else
                    Me.Size = New Size(FormDimension.Width, WorkingArea.Height)
                End If
            End If
            If WorkingArea.Width < FormDimension.Width Then
                If WorkingArea.Width < 800 Then
                    Me.Size = New Size(800, Me.Size.Height)  'largeur minimal de 800
                Else
                    Me.Size = New Size(WorkingArea.Width, Me.Size.Height)
                End If
            End If
        Catch ex As Exception
        End Try

        ' The captions are set after the sizing and overwrite the designer text, including the
        ' warning label's text.
        language()

    End Sub

    ''' <summary>
    ''' Handles every way the form can close: after validation, after an error, with no mechanism
    ''' selected, or by the window's close button.
    ''' </summary>
    Private Sub FBaseDonneeEndommagementAjout_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosing
        FBaseDonneeEndommagement.Show()
    End Sub

    Public Function language()
        ' The checked state of the ChangeToFrancais control on FHome chooses French; anything else
        ' gives English. The combo box items are replaced by index, so the box must already hold
        ' at least two items. Index 0 stays fatigue and index 1 stays the deformation mechanism in
        ' both languages, which the SelectedIndex checks depend on.
        If FHome.ChangeToFrancais.Checked = True Then   ' francais

            Me.Text = "Ajouter une nouvelle loi d'endommagement"


            Label1.Text = "Selectionner le mécanisme de rupture:"

            LabelEntreeValeurFatigue.Text = "Veuillez compléter les paramètres associées a la nouvelle loi:"

            LabelEntrerNomLoi.Text = "Veuillez entrer un nom pour définir la loi:"

            LabelNomLoi.Text = "Nom de la loi:"

            LabelAttention.Text = "Attention: Entrer une valeur numérique."

            ButtonValider.Text = "Valider l'enregistrement"

            ComboBoxMecanisme.Items(0) = "Fatigue"
            ComboBoxMecanisme.Items(1) = "Déformation permanente"
        Else
            Me.Text = "Add a new damage law"

            Label1.Text = "Select the failure mechanism:"

            LabelEntreeValeurFatigue.Text = "Please complete the parameters associated with the new law:"

            LabelEntrerNomLoi.Text = "Please enter a name to define the law:"

            LabelNomLoi.Text = "Name of the law:"

            LabelAttention.Text = "Attention: Enter a numerical value."

            ButtonValider.Text = "Validate the registration"


            ComboBoxMecanisme.Items(0) = "Fatigue"
            ComboBoxMecanisme.Items(1) = "Permanent deformation"

        End If


    End Function

End Class
