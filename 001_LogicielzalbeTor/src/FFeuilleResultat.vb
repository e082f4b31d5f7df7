' Shows the results of a pavement calculation on a tabbed form and lets the user save them as
' text. On load, the form is centred and brought to the front, then `language()` sets every
' caption in French or English from the two check boxes on `FHome`. `TexteResultats` joins the
' text of the results text boxes and labels into one block. Both the export button and the report
' button use that block, so the captions set by `language()` also decide the language of the saved
' text. `Option Compare Text` makes the string `=` and `<>` tests in this file ignore case.
Option Compare Text
Imports System.IO
Partial Public Class FFeuilleResultat
    Inherits System.Windows.Forms.Form

#Region "Partie exécutive du formulaire"
    Private Sub FFeuilleResultat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' `SelectTab` takes a zero-based index, so this opens the tenth tab page. It throws
        ' `ArgumentOutOfRangeException` if the control has fewer than ten pages.
        TabControlResultat.SelectTab(9)

        CenterToScreen()
        ' Turning `TopMost` on and straight back off raises the window above the others without
        ' keeping it pinned on top.
        TopMost = True
        TopMost = False

        ' Captions are set only here, on load. `TexteResultats` reads these same labels, so an
        ' export or report uses the language chosen in `FHome` when the form opened.
        language()


    End Sub
    Private Sub ButtonQuitter_Click(sender As Object, e As EventArgs) Handles ButtonQuitter.Click
        Close()
    End Sub

    'Ajoute les résultats à la fin au fichier de sauvegarde
    Private Sub ButtonExporter_Click(sender As Object, e As EventArgs) Handles ButtonExporter.Click

        Dim SaveFileD As New SaveFileDialog
        Dim filepath As String
        Dim ligsauv As String = ""
        Dim liste() As String = {"\"}


        ChDir(My.Application.Info.DirectoryPath)
        ' The default start folder for the dialog is the application folder. A project save folder
        ' replaces it when one is set.
        Dim CheminFichierSauvegarde As String = My.Application.Info.DirectoryPath

        ' `Strings.Right(..., 1)` gives the last character. For example, "C:\Appli" becomes
        ' "C:\Appli\", while "C:\Appli\" is left as it is.
        If Strings.Right(CheminFichierSauvegarde, 1) <> "\" Then
            CheminFichierSauvegarde = CheminFichierSauvegarde & "\"
        End If

        ' A non-empty save folder from the current project takes priority over the application
        ' folder. It is used exactly as stored, with no trailing separator added.
        If StructureInformationSauvegardeProjet.DossierSauvegarde <> "" Then
            CheminFichierSauvegarde = StructureInformationSauvegardeProjet.DossierSauvegarde
        End If


        SaveFileD.InitialDirectory = CheminFichierSauvegarde
        SaveFileD.Filter = "txt files (*.txt)|*.txt"
        SaveFileD.FilterIndex = 1
        ' `RestoreDirectory` makes the dialog put the process's current directory back after it
        ' closes. Browsing to another folder therefore does not change relative paths used
        ' elsewhere.
        SaveFileD.RestoreDirectory = True


        ' If the user cancels, nothing is written and no file is touched.
        If SaveFileD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            filepath = SaveFileD.FileName
            Try
                ' Errors while deleting or creating the file are shown and stop the export.
                If IO.File.Exists(filepath) Then
                    ' An existing file is deleted and recreated, so on both branches the export
                    ' starts from an empty file.
                    IO.File.Delete(filepath)
                    ' `File.Create` returns an open `FileStream`. Closing it at once releases the
                    ' handle so the later read and append calls can open the file.
                    IO.File.Create(filepath).Close()
                Else
                    IO.File.Create(filepath).Close()
                End If
            Catch ex As Exception
                ' The exception text is shown as is, and `Exit Sub` stops before any results are
                ' written.
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try

            'Ajoute les valeurs à la fin du fichier existant

            ligsauv = TexteResultats()

            'Essaye d'effacer les donnés précédentes
            Try
                ' The same file is read twice into two lists. Every line of the second list is
                ' removed from the first, and the remainder is written back before the results are
                ' appended. Any exception in this step is ignored and the append still runs.
                Dim linesTrafic As List(Of String) = File.ReadAllLines(filepath).ToList
                Dim linesBase As List(Of String) = File.ReadAllLines(filepath).ToList
                For Each line As String In linesBase
                    linesTrafic.Remove(line)
                Next
                File.WriteAllLines(filepath, linesTrafic)
            Catch
            End Try

            'Ajoute les données a la fin du fichier
            Dim FichierSauvegarde As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(filepath, True)
            ' The writer was opened in append mode, so the results block goes after whatever the
            ' file already holds. `WriteLine` adds one more line break after the block, which
            ' already ends with a blank line.
            FichierSauvegarde.WriteLine(ligsauv)
            ' Closing flushes the buffered text to disk and releases the file.
            FichierSauvegarde.Close()
        End If


    End Sub

    ''' <summary>
    ''' Text of the results sheet, as exported to a file and shown as the report.
    ''' </summary>
    Private Function TexteResultats() As String
        ' Builds the text in the same order as the form is read: project information, climate,
        ' loading and structure, then the five seasons, the mechanical summary and the frost
        ' criteria. Sections are separated by a blank line, made by two `vbNewLine` in a row.
        Dim ligsauv As String = ""
        ligsauv = ligsauv & TextBoxResultatInformation.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & TextBoxConditionClimatique.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & TextBoxConditionCharge.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & TextBoxCaracteristiqueStructure.Text & vbNewLine & vbNewLine

        ' Each season block is the season's text box, then two lines. Each line is a caption label
        ' set by `language()` followed by its companion label with no separator. The fatigue line
        ' comes first and the permanent-deformation line second. For example, in English the first
        ' line starts with "Useful life consumed in fatigue during this season:" and the companion
        ' label's text follows directly after the colon.
        ligsauv = ligsauv & TextBoxSaison1.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieFatigueSaison1.Text & LabeltexteVieFatigueSaison1.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieOrniereSaison1.Text & LabeltexteVieOrniereSaison1.Text & vbNewLine & vbNewLine

        ligsauv = ligsauv & TextBoxSaison2.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieFatigueSaison2.Text & LabeltexteVieFatigueSaison2.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieOrniereSaison2.Text & LabeltexteVieOrniereSaison2.Text & vbNewLine & vbNewLine

        ligsauv = ligsauv & TextBoxSaison3.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieFatigueSaison3.Text & LabeltexteVieFatigueSaison3.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieOrniereSaison3.Text & LabeltexteVieOrniereSaison3.Text & vbNewLine & vbNewLine

        ligsauv = ligsauv & TextBoxSaison4.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieFatigueSaison4.Text & LabeltexteVieFatigueSaison4.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieOrniereSaison4.Text & LabeltexteVieOrniereSaison4.Text & vbNewLine & vbNewLine

        ligsauv = ligsauv & TextBoxSaison5.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieFatigueSaison5.Text & LabeltexteVieFatigueSaison5.Text & vbNewLine
        ligsauv = ligsauv & LabelDureeVieOrniereSaison5.Text & LabeltexteVieOrniereSaison5.Text & vbNewLine & vbNewLine

        ' Mechanical summary: design objective, then admissible passes in fatigue, then in
        ' permanent deformation. Each line is a caption joined to its result label.
        ligsauv = ligsauv & LabelObjectifText.Text & LabelEcasDimensionnement.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & LabelEcasFatigueText.Text & LabelEcasFatigue.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & LabelEcasOrniereText.Text & LabelEcasOrniere.Text & vbNewLine & vbNewLine

        ' Frost criteria: frost penetration, heave, road type and allowable heave. Each is a
        ' caption joined to its result label, in that order.
        ligsauv = ligsauv & LabelPenetrationGel.Text & LabelResultatPenetration.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & LabelSoulevementtext.Text & LabelResultatSoulevement.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & LabeltypeRoute.Text & LabelResultatTypeDeRoute.Text & vbNewLine & vbNewLine
        ligsauv = ligsauv & LabelSoulevementAdmissible.Text & LabelResultatSoulevementAdmissible.Text & vbNewLine & vbNewLine
        ' The text is built again on every call from the current control values, so it always
        ' reflects what the form shows at that moment.
        Return ligsauv
    End Function

    ''' <summary>
    ''' The report is the exported text, written to the temporary folder and opened in the default
    ''' text viewer. The fixed name means each report replaces the previous one. Where no viewer
    ''' can open it, as with the help files, a message tells where the report was written.
    ''' </summary>
    Private Sub ButtonReport_Click(sender As Object, e As EventArgs) Handles ButtonReport.Click
        ' `Path.GetTempPath` returns the user's temporary folder. Combined with the fixed name,
        ' the report always lands at the same path.
        Dim fichier As String = Path.Combine(Path.GetTempPath(), "Rapport.txt")
        ' `UTF8Encoding(True)` writes a byte order mark, which lets viewers detect UTF-8 and show
        ' accented captions correctly. `WriteAllText` overwrites any earlier report. An error
        ' here, such as a locked file, is not caught by the `Try` below.
        File.WriteAllText(fichier, TexteResultats(), New System.Text.UTF8Encoding(True))
        Try
            ' Passing a document path to `Process.Start` asks the shell to open it with the
            ' program linked to `.txt` files. Any exception from that is caught below.
            Process.Start(fichier)
        Catch ex As Exception
            ' The message language depends only on the French box. If that box is not checked, the
            ' English text is shown, even when neither box is checked.
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Le rapport a été enregistré dans : " & fichier, MsgBoxStyle.Information, "Rapport")
            Else
                MsgBox("The report was saved in: " & fichier, MsgBoxStyle.Information, "Report")
            End If
        End Try
    End Sub

#End Region

#Region "Sous-Procédure"
    ''' <summary>
    ''' Sets every caption from the two check boxes on `FHome`. French is tested first, so it wins
    ''' if both are checked. If neither is checked, the controls keep their designer texts.
    ''' </summary>
    Private Sub language()

        If FHome.ChangeToFrancais.Checked = True Then

            Me.Text = "Résultat des calculs"
            ButtonQuitter.Text = "Fermer"
            ButtonExporter.Text = "Exporter résultats"
            ButtonReport.Text = "Générer un rapport"

            ' The two data tabs get the same caption in each language.
            TabPageDonnee1.Text = "Données"
            TabPageDonnee2.Text = "Données"

            ' `TabPageSaison1` to `TabPageSaison5` map, in order, to fall, winter, early spring,
            ' late spring and summer. The same numbering is used by the season labels below and by
            ' the season blocks in `TexteResultats`.
            TabPageSaison1.Text = "Automne"
            TabPageSaison2.Text = "Hiver"
            TabPageSaison3.Text = "Début printemps"
            TabPageSaison4.Text = "Fin printemps"
            TabPageSaison5.Text = "Été"

            TabPageResultat.Text = "Résultats"
            TabPageIRI.Text = "IRI"
            TabPageResume.Text = "Synthèse des résultats"

            GroupBoxResultatsInformations.Text = "Les informations sur le projet sont:"
            GroupBoxConditionsClimatiques.Text = "Les conditions climatiques sont:"
            GroupBoxConditionDeCharge.Text = "Les paramètres de charge sont:"
            GroupBoxCaractéristiquesStructures.Text = "Les caractéristiques de la structure sont:"

            ' `vbNewLine` splits each season introduction over two lines in the label.
            Labeltexteautomne.Text = "Pour la saison d'automne, les modules de chaque couche ainsi que les déformations " & vbNewLine &
                "et les contraintes associées au calcul de l'endommagement sont présentés ici: "

            Labeltextehiver.Text = "Pour la saison d'hiver, les modules de chaque couche ainsi que les déformations " & vbNewLine &
                "et les contraintes associées au calcul de l'endommagement sont présentés ici: "

            LabeltextePrintemps.Text = "Pour la saison du début de printemps, les modules de chaque couche ainsi que les déformations " & vbNewLine &
                "et les contraintes associées au calcul de l'endommagement sont présentés ici: "

            LabeltexteFinPrintemps.Text = "Pour la saison de fin du printemps, les modules de chaque couche ainsi que les déformations " & vbNewLine &
                "et les contraintes associées au calcul de l'endommagement sont présentés ici: "

            LabeltexteEte.Text = "Pour la saison d'été, les modules de chaque couche ainsi que les déformations " & vbNewLine &
                "et les contraintes associées au calcul de l'endommagement sont présentés ici: "

            ' These captions are the left half of the season lines in `TexteResultats`. Changing
            ' them changes the exported text as well as the form.
            LabelDuréeSaison1.Text = "Durée de la saison :"
            LabelEcasFatigueSaison1.Text = "Nombre de passage total admissible en fatigue pour la saison :"
            LabelEcasOrniereSaison1.Text = "Nombre de passage total admissible en défomation permanente :"
            LabelTraficSaison1.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie utile:"
            LabelDureeVieFatigueSaison1.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
            LabelDureeVieOrniereSaison1.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: "

            LabelDuréeSaison2.Text = "Durée de la saison :"
            LabelEcasFatigueSaison2.Text = "Nombre de passage total admissible en fatigue pour la saison :"
            LabelEcasOrniereSaison2.Text = "Nombre de passage total admissible en défomation permanente :"
            LabelTraficSaison2.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie utile:"
            LabelDureeVieFatigueSaison2.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
            LabelDureeVieOrniereSaison2.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: "

            LabelDuréeSaison3.Text = "Durée de la saison :"
            LabelEcasFatigueSaison3.Text = "Nombre de passage total admissible en fatigue pour la saison :"
            LabelEcasOrniereSaison3.Text = "Nombre de passage total admissible en défomation permanente :"
            LabelTraficSaison3.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie utile:"
            LabelDureeVieFatigueSaison3.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
            LabelDureeVieOrniereSaison3.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: "

            LabelDuréeSaison4.Text = "Durée de la saison :"
            LabelEcasFatigueSaison4.Text = "Nombre de passage total admissible en fatigue pour la saison :"
            LabelEcasOrniereSaison4.Text = "Nombre de passage total admissible en défomation permanente :"
            LabelTraficSaison4.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie utile:"
            LabelDureeVieFatigueSaison4.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
            LabelDureeVieOrniereSaison4.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: "

            LabelDuréeSaison5.Text = "Durée de la saison :"
            LabelEcasFatigueSaison5.Text = "Nombre de passage total admissible en fatigue pour la saison :"
            LabelEcasOrniereSaison5.Text = "Nombre de passage total admissible en défomation permanente :"
            LabelTraficSaison5.Text = "Nombre de passage de charge rencontré au cours de la saison sur la durée de vie utile:"
            LabelDureeVieFatigueSaison5.Text = "Durée de vie utile consommée en fatigue au cours de cette saison: "
            LabelDureeVieOrniereSaison5.Text = "Durée de vie utile consommée en déformation permanente au cours de cette saison: "

            GroupBoxResultatMecanique.Text = "Critères mécaniques"
            ' These captions are joined directly to their result labels in the export, so the
            ' trailing space or colon is what separates caption from value.
            LabelObjectifText.Text = "L'objectif de dimensionnement est : "
            LabelEcasFatigueText.Text = "Le nombre de passages admissibles en fatigue est : "
            LabelEcasOrniereText.Text = "Le nombre de passages admissibles en déformation permanente est:"

            GroupBoxResistanceauGel.Text = "Critères de gel"
            LabelPenetrationGel.Text = "La pénétration du gel est de : "
            LabelSoulevementtext.Text = "Le soulèvement engendré par le gel est de:"
            LabeltypeRoute.Text = "Le type de route est :"
            LabelSoulevementAdmissible.Text = "Le soulèvement admissible pour cette route est: "

            GroupBoxCommentaires.Text = "Commentaires"

            LabelTitulo0.Text = "Années nécessaires pour atteindre:"
            LabelDefMenor.Text = "Déficiences mineures :"
            LabelDefMayor.Text = "Déficiences majeures :"
            ' `Def_Menor` and `Def_Mayor` are reset to the "no data" text each time the captions
            ' are applied.
            Def_Menor.Text = "Pas de donnée"
            Def_Mayor.Text = "Pas de donnée"
            Label1.Text = "Valeurs utilisées dans le modèle IRI:"
            Label2.Text = "Détail du calcul de l'ECASda"

            ' Titles and series are looked up by their French names in both languages, and only
            ' the display text changes. The names "Title1", "Objectif", "Résultats" and the others
            ' must match the names given to these chart elements in the designer.
            Chart_Perf.Titles("Title1").Text = "Performances mécaniques et action du gel"
            Chart_Perf.Series("Objectif").LegendText = "Objectif"
            Chart_Perf.Series("Résultats").LegendText = "Résultats"

            Chart_session.Titles("Title1").Text = "Consommation de vie par saison"
            Chart_session.Series("Fatigue").LegendText = "Fatigue"
            Chart_session.Series("Orniérage").LegendText = "Orniérage"

            Chart_IRI.Titles("Title1").Text = "Projection de rugosité (IRI)"
            Chart_IRI.Series("Projection IRI").LegendText = "Projection IRI"
            Chart_IRI.Series("Déficience mineure").LegendText = "Déficience mineure"
            Chart_IRI.Series("Déficience majeure").LegendText = "Déficience majeure"

        ElseIf FHome.ChangeToAnglais.Checked = True Then

            ' The English branch sets the same controls as the French branch. A control added to
            ' one branch needs adding to the other too, or it keeps its previous text in that
            ' language.
            Me.Text = "Calculation results"
            ButtonQuitter.Text = "Close"
            ButtonExporter.Text = "Export results"
            ButtonReport.Text = "Generate a report"

            TabPageDonnee1.Text = "Data"
            TabPageDonnee2.Text = "Data"

            TabPageSaison1.Text = "Fall"
            TabPageSaison2.Text = "Winter"
            TabPageSaison3.Text = "Early spring"
            TabPageSaison4.Text = "Late spring"
            TabPageSaison5.Text = "Summer"

            TabPageResultat.Text = "Results"
            TabPageIRI.Text = "IRI"
            TabPageResume.Text = "Synthesis of the results"

            GroupBoxResultatsInformations.Text = "The information about the project is:"
            GroupBoxConditionsClimatiques.Text = "The climatic conditions are:"
            GroupBoxConditionDeCharge.Text = "The loading parameters are:"
            GroupBoxCaractéristiquesStructures.Text = "The characteristics of the structure are:"

            Labeltexteautomne.Text = "For the fall season, the modules of each layer as well as the deformations " & vbNewLine &
            "and the stresses associated with the damage calculation are presented here: "

            Labeltextehiver.Text = "For the winter season, the modules of each layer as well as the deformations " & vbNewLine &
            "and the stresses associated with the damage calculation are presented here: "

            LabeltextePrintemps.Text = "For the early spring season, the modules of each layer as well as the deformations " & vbNewLine &
            "and the stresses associated with the damage calculation are presented here: "

            LabeltexteFinPrintemps.Text = "For the late spring season, the moduli of each layer as well as the deformations " & vbNewLine &
            "and the stresses associated with the damage calculation are presented here: "

            LabeltexteEte.Text = "For the summer season, the modules of each layer as well as the deformations " & vbNewLine &
            "and the stresses associated with the damage calculation are presented here: "

            LabelDuréeSaison1.Text = "Season length:"
            LabelEcasFatigueSaison1.Text = "Total allowable number of passes for fatigue in the season:"
            LabelEcasOrniereSaison1.Text = "Total allowable number of passes for permanent deformation in the season:"
            LabelTraficSaison1.Text = "Number of load cycles during the season over the useful life:"
            LabelDureeVieFatigueSaison1.Text = "Useful life consumed in fatigue during this season:"
            LabelDureeVieOrniereSaison1.Text = "Useful life consumed in permanent deformation during this season:"

            LabelDuréeSaison2.Text = "Season length:"
            LabelEcasFatigueSaison2.Text = "Total allowable number of passes for fatigue in the season:"
            LabelEcasOrniereSaison2.Text = "Total allowable number of passes for permanent deformation in the season:"
            LabelTraficSaison2.Text = "Number of load cycles during the season over the useful life:"
            LabelDureeVieFatigueSaison2.Text = "Useful life consumed in fatigue during this season:"
            LabelDureeVieOrniereSaison2.Text = "Useful life consumed in permanent deformation during this season:"

            LabelDuréeSaison3.Text = "Season length:"
            LabelEcasFatigueSaison3.Text = "Total allowable number of passes for fatigue in the season:"
            LabelEcasOrniereSaison3.Text = "Total allowable number of passes for permanent deformation in the season:"
            LabelTraficSaison3.Text = "Number of load cycles during the season over the useful life:"
            LabelDureeVieFatigueSaison3.Text = "Useful life consumed in fatigue during this season:"
            LabelDureeVieOrniereSaison3.Text = "Useful life consumed in permanent deformation during this season:"


            LabelDuréeSaison4.Text = "Season length:"
            LabelEcasFatigueSaison4.Text = "Total allowable number of passes for fatigue in the season:"
            LabelEcasOrniereSaison4.Text = "Total allowable number of passes for permanent deformation in the season:"
            LabelTraficSaison4.Text = "Number of load cycles during the season over the useful life:"
            LabelDureeVieFatigueSaison4.Text = "Useful life consumed in fatigue during this season:"
            LabelDureeVieOrniereSaison4.Text = "Useful life consumed in permanent deformation during this season:"

            LabelDuréeSaison5.Text = "Season length:"
            LabelEcasFatigueSaison5.Text = "Total allowable number of passes for fatigue in the season:"
            LabelEcasOrniereSaison5.Text = "Total allowable number of passes for permanent deformation in the season:"
            LabelTraficSaison5.Text = "Number of load cycles during the season over the useful life:"
            LabelDureeVieFatigueSaison5.Text = "Useful life consumed in fatigue during this season:"
            LabelDureeVieOrniereSaison5.Text = "Useful life consumed in permanent deformation during this season:"

            GroupBoxResultatMecanique.Text = "Mechanistic criteria"
            LabelObjectifText.Text = "The design objective is:"
            LabelEcasFatigueText.Text = "The number of admissible passes in fatigue is:"
            LabelEcasOrniereText.Text = "The number of admissible passes in permanent deformation is:"

            GroupBoxResistanceauGel.Text = "Frost analysis criteria"
            LabelPenetrationGel.Text = "The frost penetration is: "
            LabelSoulevementtext.Text = "The frost heave is:"
            LabeltypeRoute.Text = "The type of road is:"
            LabelSoulevementAdmissible.Text = "The permissible heave for this road is:"

            GroupBoxCommentaires.Text = "Comments"

            LabelTitulo0.Text = "Years required to reach :"
            LabelDefMenor.Text = "Minor deficiencies :"
            LabelDefMayor.Text = "Major deficiencies :"
            Def_Menor.Text = "No data available"
            Def_Mayor.Text = "No data available"
            Label1.Text = "Values used in the IRI model:"
            Label2.Text = "Detail of ECASda calculation"

            ' The series keys stay in French here. Only `LegendText` is translated, so the keys
            ' still match the chart elements.
            Chart_Perf.Titles("Title1").Text = "Mechanical performance and frost action"
            Chart_Perf.Series("Objectif").LegendText = "Objective"
            Chart_Perf.Series("Résultats").LegendText = "Results"

            Chart_session.Titles("Title1").Text = "Life consumption by season"
            Chart_session.Series("Fatigue").LegendText = "Fatigue"
            Chart_session.Series("Orniérage").LegendText = "Rutting"

            Chart_IRI.Titles("Title1").Text = "Roughness projection (IRI)"
            Chart_IRI.Series("Projection IRI").LegendText = "IRI projection"
            Chart_IRI.Series("Déficience mineure").LegendText = "Minor deficiency"
            Chart_IRI.Series("Déficience majeure").LegendText = "Major deficiency"

        End If

    End Sub
#End Region

    Private Sub GroupBoxResultatsInformations_Enter(sender As Object, e As EventArgs) Handles GroupBoxResultatsInformations.Enter

    End Sub
End Class
