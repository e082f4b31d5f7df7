' Loads the vehicle-entry form: it sets the language, fills ten separate datasets with the vehicle
' classes, and pairs each of ten comboboxes with its own dataset and text box. Only the first row
' is left enabled. The window is then shrunk to fit the screen's working area.
Option Strict On
Option Explicit On
Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    Private Sub FECAS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        language()
        ' The flag stays at 1 for the whole fill-and-wire phase and only becomes 2 once all ten
        ' rows are set up.
        initialisation = 1 'Pour éviter que lespopups des bateries ne s'affiche au lancement


        'Remplir les boîtes de dialogues avec les type de véhicules
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet1.ClassesVehicule)
        ' One adapter fills ten distinct datasets, one per row, so each combobox gets its own copy
        ' of the ClassesVehicule table.
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet2.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet3.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet4.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet5.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet6.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet7.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet8.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet9.ClassesVehicule)
        Me.ClassesVehiculeTableAdapter.Fill(Me.Donnee_logicielDataSet10.ClassesVehicule)


        'Active les combobox et textbox pour la première ligne puisqu'au lancement du logiciel il faut que le premier véhicule soit entré par l'utilisateur
        ActiverComboxEtTextBox(ComboBox1, Donnee_logicielDataSet1, TextBoxCAM1)
        ActiverComboxEtTextBox(ComboBox2, Donnee_logicielDataSet2, TextBoxCAM2)
        ActiverComboxEtTextBox(ComboBox3, Donnee_logicielDataSet3, TextBoxCAM3)
        ActiverComboxEtTextBox(ComboBox4, Donnee_logicielDataSet4, TextBoxCAM4)
        ActiverComboxEtTextBox(ComboBox5, Donnee_logicielDataSet5, TextBoxCAM5)
        ActiverComboxEtTextBox(ComboBox6, Donnee_logicielDataSet6, TextBoxCAM6)
        ActiverComboxEtTextBox(ComboBox7, Donnee_logicielDataSet7, TextBoxCAM7)
        ActiverComboxEtTextBox(ComboBox8, Donnee_logicielDataSet8, TextBoxCAM8)
        ActiverComboxEtTextBox(ComboBox9, Donnee_logicielDataSet9, TextBoxCAM9)
        ActiverComboxEtTextBox(ComboBox10, Donnee_logicielDataSet10, TextBoxCAM10)
        ComboBox1.Enabled = True 'Active uniquement la première combobox

        initialisation = 2

        ' If anything in the sizing fails, the error is swallowed and the window keeps whatever
        ' size it had reached.
        Try
            Dim tailleEcran As Size = SystemInformation.PrimaryMonitorSize
            Dim zoneTravail As Rectangle = SystemInformation.WorkingArea
            Dim tailleFenetre As Size = Me.Size
            ' The height is reduced only when the working area is shorter than the window, and
            ' never below 600: a 500-pixel-tall area gives 600, while a 700-pixel area gives 700.
            If zoneTravail.Height < tailleFenetre.Height Then
                If zoneTravail.Height < 600 Then
                    Me.Size = New Size(tailleFenetre.Width, 600)
                Else
                    Me.Size = New Size(tailleFenetre.Width, zoneTravail.Height)
                End If
            End If
            ' The width follows the same rule with a floor of 800. Me.Height is used here so that
            ' any height already changed above is kept.
            If zoneTravail.Width < tailleFenetre.Width Then
                If zoneTravail.Width < 800 Then
                    Me.Size = New Size(800, Me.Height)
                Else
                    Me.Size = New Size(zoneTravail.Width, Me.Height)
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

End Class
