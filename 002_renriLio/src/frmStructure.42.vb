' A pavement-structure form with two menu handlers that share the module-level AdressFichier path
' and the window title built from it. Saving validates the layer structure, hides the error
' labels, asks for a path in the program's folder, forces the .zalbetorM5 extension and then calls
' EnregistrerNiveauCouche. Starting a new structure clears the ten layer choices and the path, so
' the title loses its file address.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the program folder with a trailing backslash; it is rebuilt on each save.
    ''' </summary>
    Private workingDir As String

    ''' <summary>
    ''' Nothing is written unless ValidarEstructura returns True and the user confirms the dialog.
    ''' </summary>
    Private Sub EnregistrersousToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim dialog As New SaveFileDialog
        Dim words() As String = {"\"}
        Dim Adress1(), Adress2 As String
        Dim mots As Integer
        Dim Address As String = ""
        NumeroLabelErreur = 1

        If ValidarEstructura() = True Then

            ' Hides the general LabelErreur and the numbered LabelErreur1 to LabelErreur8 inside
            ' GroupBoxInformation before saving.
            For i = 1 To 8 Step 1
                Dim Etiquette As Label = CType(CType(Me.Controls("GroupBoxInformation"), GroupBox).Controls("LabelErreur" & i), Label)
                LabelErreur.Visible = False
                Etiquette.Visible = False
            Next

            If LabelErreur.Visible = False Then


                ChDir(My.Application.Info.DirectoryPath)
                workingDir = (My.Application.Info.DirectoryPath)
                workingDir &= "\"

                dialog.InitialDirectory = workingDir
                dialog.Filter = "zalbetor-me Structure files (*.zalbetorM5)|*.zalbetorM5"
                dialog.FilterIndex = 1
                dialog.RestoreDirectory = True
                ' The default name "_" already carries the extension, so accepting it as is needs
                ' no correction below.
                dialog.FileName = "_.zalbetorM5"

                If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                    AdressFichier = dialog.FileName

                    ' Splits the chosen path on backslashes and rejoins all but the last piece to
                    ' get the folder: "C:\data\road.txt" gives "C:", "data" and "road.txt", so
                    ' mots is 3 and Address becomes "C:\data".
                    Adress1 = AdressFichier.Split(words, StringSplitOptions.None)
                    mots = Adress1.Length

                    Address = Adress1(0)

                    For i = 1 To mots - 2 Step 1

                        Address = Address + "\" + Adress1(i)

                    Next

                    Dim NombreLettre As Integer = Adress1(mots - 1).Length
                    ' Takes 11 characters, the length of ".zalbetorM5". For "road.txt", which is
                    ' shorter, the whole name comes back, so the check fails and the path becomes
                    ' "C:\data\road.zalbetorM5".
                    Dim ExtensionFichier As String = Strings.Right(Adress1(mots - 1), 11)
                    ' Only the chosen name's own extension is taken off, whatever its length.
                    Dim Name_ As String = Strings.Left(Adress1(mots - 1), NombreLettre - IO.Path.GetExtension(Adress1(mots - 1)).Length)

                    If ExtensionFichier <> ".zalbetorM5" Then

                        ' The file name is forced to carry the .zalbetorM5 extension.
                        AdressFichier = Address + "\" + Name_ + ".zalbetorM5"

                    End If

                    ' Called only after AdressFichier holds its final, corrected path.
                    EnregistrerNiveauCouche()

                End If

            Else

                Dim ErreurEnAnglais As String = "Correct all errors before saving "
                Dim ErreurEnFrançais As String = "Corriger l'ensemble des erreurs avant de sauvegarder "

                If General.French = True Then MsgBox(ErreurEnFrançais, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur lors de l'enregistrement") Else MsgBox(ErreurEnAnglais, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error during saving")

            End If

        Else

            Dim ErreurEnAnglais As String = "Invalid structure: " + vbCrLf + "Correct all errors before saving "
            Dim ErreurEnFrançais As String = "Structure invalide: " + vbCrLf + "Corriger l'ensemble des erreurs avant de sauvegarder "

            If General.French = True Then MsgBox(ErreurEnFrançais, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur lors de l'enregistrement") Else MsgBox(ErreurEnAnglais, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error during saving")

        End If

        ' Runs after every branch. If the dialog was cancelled, AdressFichier keeps its earlier
        ' value and the title still shows it.
        If AdressFichier <> "" Then

            If General.French = True Then Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches | Adresse de fichier: " + AdressFichier Else Me.Text = "Pavement structure and mechanical properties of layers | File address : " + AdressFichier

        Else

            If General.French = True Then Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches" Else Me.Text = "Pavement structure and mechanical properties of layers"

        End If


    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to -1 leaves each of the ten layer boxes with no selection.
    ''' </summary>
    Private Sub NouveauToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauToolStripMenuItem.Click

        ComboBoxCouche1.SelectedIndex = -1
        ComboBoxCouche2.SelectedIndex = -1
        ComboBoxCouche3.SelectedIndex = -1
        ComboBoxCouche4.SelectedIndex = -1
        ComboBoxCouche5.SelectedIndex = -1
        ComboBoxCouche6.SelectedIndex = -1
        ComboBoxCouche7.SelectedIndex = -1
        ComboBoxCouche8.SelectedIndex = -1
        ComboBoxCouche9.SelectedIndex = -1
        ComboBoxCouche10.SelectedIndex = -1

        AdressFichier = ""

        If General.French = True Then Me.Text = "Détermination de la structure de chaussée et des propriétés mécaniques des couches" Else Me.Text = "Pavement structure and mechanical properties of layers"

    End Sub

End Class
