''' <summary>
''' A dialog that collects a project's general information, localizes its own captions and filters
''' what can be typed into the project name. Validating requires a non-blank name, copies every
''' field into the shared Info record and shows the key values in the header of the active main
''' window. The shared Valide flag records whether validation passed, and the closing handler reads
''' it to color the main window's info panel yellow or green. Closing normally only hides the
''' dialog, so its entered values survive until the next time it is shown.
''' </summary>
Public Class frmInfo
    Private WorkingDir As String

    ''' <summary>
    ''' Whitelist for the project name box, checked against both typed keys and pasted clipboard
    ''' text; the final character is a space, so spaces are accepted.
    ''' </summary>
    Private ReadOnly AllowedKeys As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789,'.Ééà;!$%&()-_+=[]{}# "

    ''' <summary>
    ''' Unless cierre is already True, the close is cancelled and the form is hidden instead. cierre
    ''' is then reset to False, so the next close will hide again.
    ''' </summary>
    Public Sub FInformationGenerale_closing(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If StructureModule1.Valide = 0 Then
            frmMain.pnlButtomInfo.BackColor = Color.Yellow
        Else
            frmMain.pnlButtomInfo.BackColor = Color.LightGreen
        End If

        If cierre = False Then
            eventArgs.Cancel = True
            Me.Hide() 'la hace invisible
        End If
        cierre = False
    End Sub

    Private Sub TextBoxNomProjet_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxNomProjet.KeyPress

        Dim keyCode As Char = e.KeyChar
        Select Case keyCode
            'Enter is pressed do not beep
            Case Convert.ToChar(Keys.Enter)
            Case Convert.ToChar(Keys.Back)
                e.Handled = False
            ' Ctrl+V arrives as character 22. Handled is set when any clipboard character falls
            ' outside AllowedKeys, so text such as "Rue@1" is refused as a whole because "@" is
            ' not listed.
            Case Convert.ToChar(22)
                'Get the clipboard data and check each character in the string for validity.
                e.Handled = Not Clipboard.GetText().All(Function(c As Char) AllowedKeys.Contains(c))
                Exit Sub
            ' Every other character not in the whitelist is marked handled, including control
            ' characters such as Ctrl+C (character 3).
            Case Else
                ' Ignore the keypress and Beep by setting Handled to true.
                e.Handled = Not AllowedKeys.Contains(e.KeyChar)
        End Select
    End Sub

    ''' <summary>
    ''' Copies every control's current value into the shared Info record with no checks of its own.
    ''' It is called only after btnValidate_Click has accepted the project name.
    ''' </summary>
    Private Sub SaveInformation()
        Info.ReportID = txtReportID.Text
        Info.ProjName = TextBoxNomProjet.Text
        Info.ProjDate = DateTimePickerProjet.Value
        Info.ProjResp = TextBoxChargeProjet.Text
        Info.License = txtLicense.Text
        Info.Ville = TextBoxVille.Text
        Info.Secteur = TextBoxSecteur.Text
        Info.NomRue = TextBoxNomRue.Text
        Info.Chainage = TextBoxChainage.Text
        Info.Note = TextBoxNote.Text
        Info.DivisionTerr = TextBoxDT.Text
        Info.Otro = TextBoxAutreRepere.Text
    End Sub

    ''' <summary>
    ''' The language flags are tested in the order French, English, Spanish, and only the first True
    ''' one applies. If none is set, the captions keep their designer values.
    ''' </summary>
    Public Sub language_Info()

        If French Then

            Text = "Information générale du projet"
            GroupBoxCaracteristique.Text = "Caractéristique du projet"
            lblReportId.Text = "Rapport d'expertise (Id)"
            LabelNom.Text = "Nom du projet"
            LabelChargeProjet.Text = "Chargé de projet"
            LabelDate.Text = "Date du projet"
            LabelLicence.Text = "Licence professionnelle"
            GroupBoxLocalisationProjet.Text = "Localisation du projet"
            LabelVille.Text = "Ville"
            LabelNomRue.Text = "Nom ou n° de la route"
            LabelChaînage.Text = "Chainage"
            LabelSecteur.Text = "Secteur"
            LabelDivisionTerritoriale.Text = "Division territoriale"
            LabelAutreRepere.Text = "Autre repère au projet"
            btnValidate.Text = "Validate"
            GroupBoxNote.Text = "Notes"


        ElseIf English Then

            Text = "General information about the project"
            GroupBoxCaracteristique.Text = "Characteristic of the project"
            lblReportId.Text = "Expertise report (Id) "
            LabelNom.Text = "Project name"
            LabelChargeProjet.Text = "Project Manager"
            LabelDate.Text = "Project date"
            LabelLicence.Text = "Professional license"
            GroupBoxLocalisationProjet.Text = "Project location"
            LabelVille.Text = "City"
            LabelNomRue.Text = "Route name or number"
            LabelChaînage.Text = "Progressive"
            LabelSecteur.Text = "Sector"
            LabelDivisionTerritoriale.Text = "Territorial division"
            LabelAutreRepere.Text = "Other project milestones"
            btnValidate.Text = "Validate"
            GroupBoxNote.Text = "Notes"

        ElseIf Spanish Then

            Text = "Información general sobre el proyecto"
            GroupBoxCaracteristique.Text = "Características del proyecto"
            lblReportId.Text = "Informe Nro. (Id)"
            LabelNom.Text = "Proyecto"
            LabelChargeProjet.Text = "Responsable"
            LabelDate.Text = "Fecha del proyecto"
            LabelLicence.Text = "Licencia profesional"
            GroupBoxLocalisationProjet.Text = "Ubicación"
            LabelVille.Text = "Ciudad"
            LabelNomRue.Text = "Nombre o número de la ruta"
            LabelChaînage.Text = "Progresiva"
            LabelSecteur.Text = "Sector"
            LabelDivisionTerritoriale.Text = "División territorial"
            LabelAutreRepere.Text = "Otras referencias"
            btnValidate.Text = "Validar"
            GroupBoxNote.Text = "Notas"

        End If

        ' These two menu items on frmStart are disabled whichever language branch ran.
        frmStart.EnglishToolStripMenuItem2.Enabled = False
        frmStart.FrenchToolStripMenuItem2.Enabled = False

    End Sub

    Private Sub btnValidate_Click(sender As Object, e As EventArgs) Handles btnValidate.Click

        Dim projName = ""
        projName = TextBoxNomProjet.Text
        ' Only an empty name or one to three spaces is rejected. A name of four spaces passes this
        ' check.
        If projName = "" Or projName = " " Or projName = "  " Or projName = "   " Then

            Dim line = ""
            ' Only French gets its own message; Spanish and English both get the English text.
            If French Then
                line = "Remarque : Il est nécessaire d'entrer au moins un nom au projet pour valider le formulaire"
            Else
                line = "Note: It is necessary to enter at least one name to the project to validate the form"
            End If
            ' Clearing Valide makes the closing handler paint the panel yellow.
            StructureModule1.Valide = 0
            MsgBox(line, vbCritical)
            Exit Sub

        End If

        SaveInformation()
        StructureModule1.Valide = 1

        ' The active MDI child of frmStart is used as a frmMain. The project manager is shown with
        ' the license in parentheses, so "Manager" with license "123" becomes "Manager (123)".
        Dim activeChild As frmMain = frmStart.ActiveMdiChild
        activeChild.txtReportId.Text = Info.ReportID
        activeChild.txtDate.Text = Info.ProjDate
        activeChild.txtNomProjet.Text = Info.ProjName
        activeChild.txtChargeProjet.Text = Info.ProjResp & " (" & Info.License & ")"
        activeChild.pnlButtomInfo.BackColor = Color.LightGreen

        ' Hide does not raise FormClosing, so the panel color is set to green directly above
        ' instead of through the closing handler.
        Me.Hide()

    End Sub

End Class
