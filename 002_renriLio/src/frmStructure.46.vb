' Guards the closing of this form: unless cierre is set or the pavement data is already validated,
' the user must confirm in the active language, where Yes marks the main form's pavement panel
' yellow and No cancels the close.
Imports System.ComponentModel
Partial Class frmStructure
    Inherits Form

    Private Sub FStructure_closing(sender As Object, e As CancelEventArgs) Handles Me.FormClosing
        Dim result As MsgBoxResult
        Dim f As frmMain
        ' The pavement panel recoloured below belongs to whichever child of frmStart is active.
        f = frmStart.ActiveMdiChild
        If cierre = False Then
            If CalculSetup.StrChaussee.Valide = False Then
                If French = True Then
                    result = MsgBox("Si vous quittez le formulaire sans valider, l'ensemble des informations seront effacées." & vbCrLf & "Etez vous sur de vouloir quitter le module?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmation")
                ElseIf English = True Then
                    result = MsgBox("If you leave the form without validating, all information will be deleted." & vbCrLf & "Are you sure you want to leave the module?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmation")
                ElseIf Spanish = True Then
                    result = MsgBox("Si deja el formulario sin validar, toda la información será borrada." & vbCrLf & "¿Estás seguro de que quieres dejar el módulo?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Confirmación")
                End If
                ' With no language flag set, result keeps its default, which is not Yes, so
                ' closing is cancelled.
                If result = MsgBoxResult.Yes Then
                    f.pnlPavement.BackColor = Color.Yellow
                    CalculSetup.StrChaussee.Valide = False
                    Me.Hide()
                Else
                    ' Keeps the form open with the unvalidated entries still in place.
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If
    End Sub


End Class
