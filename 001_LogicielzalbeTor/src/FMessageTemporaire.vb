''' <summary>
''' Short notice shown when a module form is closed by its X: the form is only hidden, its entries
''' are kept, and the module must be validated again. The notice closes itself after a few seconds
''' or on a click.
''' </summary>
Public Class FMessageTemporaire

    Private Sub FMessageTemporaire_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Pour traduction
        If FHome.ChangeToFrancais.Checked = True Then
            Me.Text = "Module non validé"
            Me.LabelMessage.Text = "Le module a été fermé sans être validé. Les données saisies sont conservées ; validez le module pour qu'elles soient prises en compte dans les calculs."
        Else
            Me.Text = "Module not validated"
            Me.LabelMessage.Text = "The module was closed without being validated. The data entered are kept; validate the module so that they are used in the calculations."
        End If
    End Sub

    Private Sub FMessageTemporaire_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TimerFermeture.Start()
    End Sub

    Private Sub Fermer(sender As Object, e As EventArgs) Handles TimerFermeture.Tick, LabelMessage.Click
        TimerFermeture.Stop()
        Me.Close()
    End Sub

End Class
