Option Compare Text

Imports System.Data.DataTableExtensions
Imports System.IO
Imports System.Reflection.Emit

''' <summary>
''' With Option Compare Text, every string = and &lt;&gt; here ignores case. Header lines, "No
''' Data", "Tair" and the tab name therefore match regardless of letter case.
''' </summary>
Module EnregistrementFichierText

    Public EcritureObjectifConception As ClassFichierText.StructureEcritureObjectifConception
    Public EcritureStructureChaussee As ClassFichierText.StructureEcritureStructureChaussee
    Public StructureInformationSauvegardeProjet As ClassFichierText.StructureInformationSauvegardeProjet

    ''' <summary>
    ''' Saves the five modules in order into the file named by NomCompletFichierText. A module whose
    ''' Valide is not 1 gets a "no save" marker instead of its data.
    ''' </summary>
    Public Sub SauvegarderProjetEntier()
        With StructureInformationSauvegardeProjet

        End With
        With StructureInformationSauvegardeProjet
        End With

        ' The whole file is rebuilt on every save. Module 1 gets an empty text, so anything left
        ' from a previous save is erased, and each later module rewrites everything saved before
        ' it plus its own section.
        Dim FichierDestination As String = StructureInformationSauvegardeProjet.NomCompletFichierText
        Dim TexteSauvegarde As String
        Dim NbModuleSauvegardees As Double                  'info modules disponibles

        'Sauvegarde du module 1------------------------------------------------------------------------------------------
        If CalculSetup.StructureModule1.Valide = 1 Then     'si poss donnée sauvegarde
            ' Sections must be written in the order 1 to 5. The loader splits the file by
            ' searching for each next header in that same order.
            SauvegarderModule1_InformationGenerale(FichierDestination, "")
        Else
            SauvegarderModule1_PasDeDonnee(FichierDestination, "")
        End If
        ' The file is re-read after each step because the next module must rewrite the whole text.
        ' If the read fails, the next module starts from an empty text and writes only its own
        ' section.
        Try                                                 'recup texte existant
            TexteSauvegarde = File.ReadAllText(FichierDestination)
        Catch
            TexteSauvegarde = ""
        End Try

        'Sauvegarde du module 2------------------------------------------------------------------------------------------
        If CalculSetup.StructureObjectifConception.Valide = 1 Then     'si poss donnée sauvegarde
            SauvegarderModule2(FichierDestination, TexteSauvegarde)
        Else
            SauvegarderModule2_PasDeDonnee(FichierDestination, TexteSauvegarde)
        End If
        Try                                                 'recup texte existant
            TexteSauvegarde = ""
            TexteSauvegarde = File.ReadAllText(FichierDestination)
        Catch
            TexteSauvegarde = ""
        End Try

        'Sauvegarde du module 3------------------------------------------------------------------------------------------
        If CalculSetup.StructureModule3.Valide = 1 Then     'si poss donnée sauvegarde
            SauvegarderModule3_Charge(FichierDestination, TexteSauvegarde)
        Else
            SauvegarderModule3_PasDeDonnee(FichierDestination, TexteSauvegarde)
        End If
        Try                                                 'recup texte existant
            TexteSauvegarde = ""
            TexteSauvegarde = File.ReadAllText(FichierDestination)
        Catch
            TexteSauvegarde = ""
        End Try

        'Sauvegarde du module 4------------------------------------------------------------------------------------------
        If CalculSetup.StructureTemperature.Valide = 1 Then    'si poss donnée sauvegarde
            SauvegarderModule4_Temperature(FichierDestination, TexteSauvegarde)
        Else
            SauvegarderModule4__PasDeDonnee(FichierDestination, TexteSauvegarde)
        End If
        Try                                                 'recup texte existant
            TexteSauvegarde = ""
            TexteSauvegarde = File.ReadAllText(FichierDestination)
        Catch
            TexteSauvegarde = ""
        End Try

        'Sauvegarde du module 5------------------------------------------------------------------------------------------
        If CalculSetup.StructureChaussee.Valide = 1 Then   'si poss donnée sauvegarde
            SauvegarderModule5_Structure(FichierDestination, TexteSauvegarde)
        Else
            SauvegarderModule5__PasDeDonnee(FichierDestination, TexteSauvegarde)
        End If
        Try                                                 'recup texte existant
            TexteSauvegarde = ""
            TexteSauvegarde = File.ReadAllText(FichierDestination)
        Catch
            TexteSauvegarde = ""
        End Try

    End Sub

    ''' <summary>
    ''' Writes the module 1 header followed by eleven value lines. The ten text fields use "No Data"
    ''' when empty, and the date is always written.
    ''' </summary>
    Public Sub SauvegarderModule1_InformationGenerale(FichierDestination As String, TexteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 1_Informations générales" & Chr(13) + Chr(10)

        'ajout des nouvelles donnée trouver dans le module 1 
        With CalculSetup.StructureModule1
            If .NomDuProjet = "" Then
                ' "No Data" stands for an empty field so that every field keeps exactly one line.
                ' The loader reads fields by fixed index and turns "No Data" back into an empty
                ' box.
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .NomDuProjet + Chr(13) + Chr(10)
            End If
            ' The date is always written through the default string conversion, with no "No Data"
            ' case. The loader assigns Lignes(2) straight to the date picker, so the text must
            ' convert back under the same culture.
            WritingText = WritingText & .DateDuProjet & Chr(13) + Chr(10)

            If .ChargeDeProjet = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .ChargeDeProjet & Chr(13) + Chr(10)
            End If

            If .DossierDeSauvegarde = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .DossierDeSauvegarde & Chr(13) + Chr(10)
            End If

            If .Ville = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .Ville & Chr(13) + Chr(10)
            End If

            If .Secteur = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .Secteur & Chr(13) + Chr(10)
            End If

            If .NomRue = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .NomRue + Chr(13) + Chr(10)
            End If

            If .DivisionTerritoriale = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .DivisionTerritoriale + Chr(13) + Chr(10)
            End If

            If .Chainage = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .Chainage + Chr(13) + Chr(10)
            End If

            If .AutreRepere = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText + .AutreRepere + Chr(13) + Chr(10)
            End If

            If .Note = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                ' The note is written last because its text can hold line breaks and span several
                ' lines. The loader joins everything from index 11 onward into the note.
                WritingText = WritingText + .Note + Chr(13) + Chr(10)
            End If
        End With
        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            ' Exclusion holds the same lines as LignesTexte, and each Remove drops one matching
            ' occurrence, so the list always ends up empty. Writing it back truncates the file.
            ' The full content, earlier sections included, is then rewritten from WritingText.
            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        ' The append writer creates the file when it does not exist yet. That is why a missing
        ' file in the Try above is simply skipped.
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        ' WriteLine adds one more line break after text that already ends with one, so each
        ' section on disk ends with a blank line.
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    ''' <summary>
    ''' The marker line sits at index 1 of the section, the same place the loader checks.
    ''' </summary>
    Public Sub SauvegarderModule1_PasDeDonnee(FichierDestination As String, TexteSauvegarde As String)
        'Sauvegarde qui indique que le fichier ne contient aucune sauvegarde module 1. Tailler pour le logiciel 1

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 1_Informations générales" & Chr(13) + Chr(10)
        WritingText = WritingText & "Aucune Sauvegarde Module1" & Chr(13) + Chr(10)

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule2(FichierDestination As String, TexteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 2_Objectif de conception" & Chr(13) + Chr(10)

        'ajout des nouvelles donnée trouver dans le module 2
        With EcritureObjectifConception 'mis en type string 
            If .TypeRoute = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .TypeRoute + Chr(13) + Chr(10)
            End If
            If .ClasseRoute = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .ClasseRoute + Chr(13) + Chr(10)
            End If
            If .DureeVie = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .DureeVie + Chr(13) + Chr(10)
            End If


            ' The number of lines after this flag depends on the branch. Checked writes nine
            ' values: DJMA, D, NbVoix, C, the CA level label, the CA value, J, TauxAccroissement
            ' and ParametreNBECAS. UnChecked writes one more flag, plus ParametreNBECAS only when
            ' that flag is Checked. A reader must branch on the same flags to find each value.
            If .CheckboxCalcul = True Then
                WritingText = WritingText & "Checked" + Chr(13) + Chr(10)

                'donnée DJMA
                If .DJMA = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .DJMA + Chr(13) + Chr(10)
                End If
                If .D = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .D + Chr(13) + Chr(10)
                End If
                If .NbVoix = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .NbVoix + Chr(13) + Chr(10)
                End If
                If .C = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .C + Chr(13) + Chr(10)
                End If

                'donnee Ca
                If .RadiobuttonOutilCalcul = True Then
                    ' The level label line comes before its CA value, so the reader can tell which
                    ' of the three values follows.
                    WritingText = WritingText & "CA Niveau 1" + Chr(13) + Chr(10)
                    WritingText = WritingText & .CAoutilCalcul + Chr(13) + Chr(10)

                ElseIf .RadiobuttonValeurDefault = True Then
                    WritingText = WritingText & "CA Niveau 2" + Chr(13) + Chr(10)
                    WritingText = WritingText & .CAValeurDefault + Chr(13) + Chr(10)

                ElseIf .RadiobuttonSaisie = True Then
                    WritingText = WritingText & "CA Niveau 3" + Chr(13) + Chr(10)
                    WritingText = WritingText & .CASaisieDirect + Chr(13) + Chr(10)
                Else
                    ' Two placeholder lines keep the same line count as the level branches, so J
                    ' and TauxAccroissement stay at the same positions.
                    WritingText = WritingText + "No Data" + Chr(13) + Chr(10)
                    WritingText = WritingText + "No Data" + Chr(13) + Chr(10)
                End If

                'donnee sup J et Tx 
                If .J = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .J + Chr(13) + Chr(10)
                End If
                If .TauxAccroissement = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .TauxAccroissement + Chr(13) + Chr(10)
                End If

                'ecriture de Necas
                If .ParametreNBECAS = "" Then
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .ParametreNBECAS + Chr(13) + Chr(10)
                End If

            Else
                WritingText = WritingText & "UnChecked" + Chr(13) + Chr(10)
                'donnée saisie Necas
                If .CheckboxSaisieEcas = True Then
                    ' In this branch ParametreNBECAS is written only when the direct-entry box is
                    ' checked, so the line count changes with that flag.
                    WritingText = WritingText & "Checked" + Chr(13) + Chr(10)
                    If .ParametreNBECAS = "" Then
                        WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                    Else
                        WritingText = WritingText & .ParametreNBECAS + Chr(13) + Chr(10)
                    End If
                Else
                    WritingText = WritingText & "UnChecked" + Chr(13) + Chr(10)
                End If
            End If
        End With


        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'ajouter toutes les donnée
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule2_PasDeDonnee(FichierDestination As String, TexteSauvegarde As String)
        'Sauvegarde qui indique que le fichier ne contient aucune sauvegarde module 2. Tailler pour le logiciel Ecas

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 2_Objectif de conception" & Chr(13) + Chr(10)
        WritingText = WritingText & "Aucune Sauvegarde Module2" & Chr(13) + Chr(10)

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule3_Charge(FichierDestination As String, TexteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 3_Parametre de charge" & Chr(13) + Chr(10)

        'ajout des nouvelles donnée trouver dans le module 3
        With CalculSetup.StructureModule3 'mis en type string 
            If .TextboxRayon = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .TextboxRayon + Chr(13) + Chr(10)
            End If
            If .TextBoxCharge = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .TextBoxCharge + Chr(13) + Chr(10)
            End If
            If .TextBoxPression = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .TextBoxPression + Chr(13) + Chr(10)
            End If
            If .NumericVitesse = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .NumericVitesse + Chr(13) + Chr(10)
            End If
            If .IndicateurFrequenceSollicitation = 2 Then
                WritingText = WritingText & "2" + Chr(13) + Chr(10)
                WritingText = WritingText & .FrequenceSollicitation & Chr(13) + Chr(10)
            Else
                WritingText = WritingText & "1" + Chr(13) + Chr(10)
            End If

        End With


        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule3_PasDeDonnee(FichierDestination As String, TexteSauvegarde As String)
        'Sauvegarde qui indique que le fichier ne contient aucune sauvegarde module 3

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 3_Parametre de charge" & Chr(13) + Chr(10)
        WritingText = WritingText & "Aucune Sauvegarde Module3" & Chr(13) + Chr(10)

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()

    End Sub

    Public Sub SauvegarderModule4_Temperature(FichierDestination As String, TexteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 4_Donnee Climatique" & Chr(13) + Chr(10)

        'ajout des nouvelles donnée trouver dans le module 4
        With CalculSetup.StructureEcritureModule4
            'onglet selectionner
            If .NomTab = "" Then
                WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
            Else
                WritingText = WritingText & .NomTab + Chr(13) + Chr(10)
            End If
            '  ============================================================================  Manuelle
            If .NomTab = "Entrée manuelle des températures" Then

                ' The manual layout is fixed: tab name, five season durations, the total, the
                ' temperature type, then either ten air and surface values plus the standard
                ' deviation ("Tair") or five surface values. The loader reads indexes 1 to 19 or 1
                ' to 13 to match.
                WritingText = WritingText & .DureeSaison(1) & Chr(13) + Chr(10)
                WritingText = WritingText & .DureeSaison(2) & Chr(13) + Chr(10)
                WritingText = WritingText & .DureeSaison(3) & Chr(13) + Chr(10)
                WritingText = WritingText & .DureeSaison(4) & Chr(13) + Chr(10)
                WritingText = WritingText & .DureeSaison(5) & Chr(13) + Chr(10)
                WritingText = WritingText & .DureeTotale + Chr(13) + Chr(10)

                ' The type line is written in both branches. The loader checks it at index 8 to
                ' know whether ten or five temperature lines follow.
                If .TypeTempérature = "Tair" Then

                    WritingText = WritingText & .TypeTempérature + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureAir(1) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureAir(2) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureAir(3) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureAir(4) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureAir(5) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(1) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(2) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(3) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(4) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(5) + Chr(13) + Chr(10)
                    WritingText = WritingText & .EcartType & Chr(13) + Chr(10)
                Else

                    WritingText = WritingText & .TypeTempérature + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(1) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(2) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(3) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(4) + Chr(13) + Chr(10)
                    WritingText = WritingText & .TemperatureEnr(5) + Chr(13) + Chr(10)
                End If
            Else
                '  ============================================================================   Base de donnée de température

                If .NomBaseDeDonnee = "" Then
                    ' The database branch writes only the tab name and the database name, which
                    ' the loader reads as Lignes(2).
                    WritingText = WritingText & "No Data" + Chr(13) + Chr(10)
                Else
                    WritingText = WritingText & .NomBaseDeDonnee + Chr(13) + Chr(10)
                End If

            End If

        End With

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'ajouter toutes les donnée
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule4__PasDeDonnee(FichierDestination As String, TexteSauvegarde As String)
        'Sauvegarde qui indique que le fichier ne contient aucune sauvegarde module 4

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If TexteSauvegarde = "" Then
            WritingText = TexteSauvegarde
        Else
            WritingText = TexteSauvegarde & Chr(13) + Chr(10)
        End If
        WritingText = WritingText & "Module 4_Donnee Climatique" & Chr(13) + Chr(10)
        WritingText = WritingText & "Aucune Sauvegarde Module4" & Chr(13) + Chr(10)

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub

    Public Sub SauvegarderModule5_Structure(FichierDestination As String, texteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If texteSauvegarde = "" Then
            WritingText = texteSauvegarde
        Else
            WritingText = texteSauvegarde & Chr(13) + Chr(10)
        End If

        With EcritureStructureChaussee
            ' No header line is added here, so EcritureStructure must itself begin with the line
            ' "Module 5_Structure de chaussee". Otherwise the loader finds no module 5 header and
            ' leaves this section inside the module 4 list.
            WritingText = WritingText & .EcritureStructure & Chr(13) + Chr(10)
        End With

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()

    End Sub

    Public Sub SauvegarderModule5__PasDeDonnee(FichierDestination As String, texteSauvegarde As String)

        Dim LignesTexte As List(Of String)
        Dim Exclusion As List(Of String)
        Dim TexteConserve As String
        Dim WritingText As String

        'ajout des choses existante dans fichier (si ya)
        If texteSauvegarde = "" Then
            WritingText = texteSauvegarde
        Else
            WritingText = texteSauvegarde & Chr(13) + Chr(10)
        End If
        ' The placeholder branch, unlike the data branch, writes its own header so the loader can
        ' find the section.
        WritingText = WritingText & "Module 5_Structure de chaussee" & Chr(13) + Chr(10)
        WritingText = WritingText & "Aucune Sauvegarde Module5" & Chr(13) + Chr(10)

        'effacement du texte existant ========================================================================
        Try
            'anciens test 
            LignesTexte = File.ReadAllLines(FichierDestination).ToList()

            'Nouvelle méthode: 
            'Récuperer tous liste puis recup liste a enlever et faire exclusion partout
            Exclusion = File.ReadAllLines(FichierDestination).ToList()

            For Each X In Exclusion 'supprime tous les éléments du premier qui sont etablit dans le 2e
                LignesTexte.Remove(X)
            Next
            File.WriteAllLines(FichierDestination, LignesTexte)
        Catch
            'on continue surtout qu'il n'existe deja pas
        End Try

        'conserver/écriture a la fin seulement
        Dim Fichier2 As StreamWriter
        Fichier2 = My.Computer.FileSystem.OpenTextFileWriter(FichierDestination, True)
        Fichier2.WriteLine(WritingText)
        Fichier2.Close()


    End Sub


    ''' <summary>
    ''' Reads a project file, splits it into the five module sections by their header lines, and
    ''' loads each one into its form. Every section is marked as loaded, and the user is asked to
    ''' open each module to validate it.
    ''' </summary>
    Public Sub OuvrirProjetEntier(AdresseFichier As String)
        'Ouverture complee des donnee du projet se trouvant dans le dossier
        Dim nbLigne As Integer
        Dim Texte As String = ""
        Dim Fin As String = " Fichier non valide"

        Dim Lines As List(Of String)

        Dim ModuleListe1 As New List(Of String)
        Dim ModuleListe2 As New List(Of String)
        Dim ModuleListe3 As New List(Of String)
        Dim ModuleListe4 As New List(Of String)
        Dim ModuleListe5 As New List(Of String)
        Dim num As Integer = 0

        'lecture du fichier
        Lines = File.ReadAllLines(AdresseFichier).ToList()
        ' Line breaks inside a field, such as a multi-line note, become separate lines here. Only
        ' the note, written last in its section, is rebuilt from several lines.
        nbLigne = Lines.Count()

        'on verifi si le fichier en question contient les bases du fichier text
        If 0 < nbLigne Then
            ' A file is accepted only if its first line is the module 1 header. An empty file is
            ' ignored with no message. Read errors from ReadAllLines are not caught here and reach
            ' the caller.
            If Lines(0) = "Module 1_Informations générales" Then
                'verifi que fichier contient text de base
                '====================================================================================================
                '====================================================================================================
                'on le sépare en 5 liste
                '====================================================================================================
                '====================================================================================================
                If 0 < nbLigne Then
                    'recuperation liste module1
                    For i = 0 To nbLigne - 1
                        ' Each section runs from its own header up to, but not including, the next
                        ' header. Setting i to the last index ends the loop once the Next
                        ' increments it. num keeps the header index, so the next list starts with
                        ' its header at index 0 and its first value at index 1.
                        If Lines(i) = "Module 2_Objectif de conception" Then
                            'detection que cest le prochain module
                            num = i
                            i = (nbLigne - 1)
                        Else
                            ModuleListe1.Add(Lines(i))
                        End If
                    Next
                    'recuperation liste module2
                    For i = num To nbLigne - 1
                        ' If a header is never found, num keeps its previous value. The next loop
                        ' then restarts from the earlier header, and the missing section's lines
                        ' stay in the previous list.
                        If Lines(i) = "Module 3_Parametre de charge" Then
                            'detection que cest le prochain module
                            num = i
                            i = (nbLigne - 1)
                        Else
                            ModuleListe2.Add(Lines(i))
                        End If
                    Next
                    For i = num To nbLigne - 1
                        If Lines(i) = "Module 4_Donnee Climatique" Then
                            'detection que cest le prochain module
                            num = i
                            i = (nbLigne - 1)
                        Else
                            ModuleListe3.Add(Lines(i))
                        End If
                    Next
                    For i = num To nbLigne - 1
                        If Lines(i) = "Module 5_Structure de chaussee" Then
                            'detection que cest le prochain module
                            num = i
                            i = (nbLigne - 1)
                        Else
                            ModuleListe4.Add(Lines(i))
                        End If
                    Next
                    ' Module 5 takes everything from its header to the end of the file. No further
                    ' header is searched for.
                    For i = num To nbLigne - 1
                        ModuleListe5.Add(Lines(i))
                    Next

                End If

                ' Each module is loaded in its own Try so that one bad section does not stop the
                ' others. A section with too few lines ends in an index error, which is reported
                ' by this message.
                Try
                    OuvrirModule1(ModuleListe1)
                Catch ex As Exception
                    MsgBox("Erreur survenue lors du chargement du module 1",
                           vbExclamation, "Erreur d'ouverture")
                End Try
                ' Hide and opacity are reset here even when loading failed or the section was
                ' empty, because the module reader leaves the form shown and transparent in those
                ' cases.
                FInformationGenerale.Hide()
                FInformationGenerale.Opacity = 100

                Try
                    OuvrirModule2(ModuleListe2)
                Catch ex As Exception
                    MsgBox("Erreur survenue lors du chargement du module 2",
                           vbExclamation, "Erreur d'ouverture")
                End Try
                FNbEcas.Hide()
                FNbEcas.Opacity = 100

                Try
                    OuvrirModule3(ModuleListe3)
                Catch ex As Exception
                    MsgBox("Erreur survenue lors du chargement du module 3",
                           vbExclamation, "Erreur d'ouverture")
                End Try
                FCharge.Hide()
                FCharge.Opacity = 100

                Try
                    OuvrirModule4(ModuleListe4)
                Catch ex As Exception
                    MsgBox("Erreur survenue lors du chargement du module 4",
                           vbExclamation, "Erreur d'ouverture")
                End Try
                FClimat.Hide()
                FClimat.Opacity = 100

                Try
                    OuvrirModule5(ModuleListe5)
                Catch ex As Exception
                    MsgBox("Erreur survenue lors du chargement du module 5",
                           vbExclamation, "Erreur d'ouverture")
                End Try
                FStructure.Hide()
                FStructure.Opacity = 100

                ' The reminder is shown in the language chosen on the home form.
                If FHome.ChangeToFrancais.Checked Then
                    MsgBox("Il est nécessaire d'ouvrir chaque module afin de valider les informations chargées dans les formulaires", vbInformation, "Confirmation ouverture")
                Else
                    MsgBox("It is necessary to open each module in order to validate the information loaded in the forms", vbInformation, "Confirm opening")
                End If

            Else
                'si le fichier ne contient pas les template, esnnue 
                If FHome.ChangeToFrancais.Checked Then
                    Texte = "Le fichier n'est pas valide"
                Else
                    Texte = "The file is not valid"
                End If

                MsgBox(Texte, vbExclamation, Fin)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is the header. Indexes 1 to 10 are single fields, and the note starts at index 11.
    ''' </summary>
    Public Sub OuvrirModule1(Lignes As List(Of String))
        'lire les informations du module 1
        Dim NbLigneDisponible As Integer = Lignes.Count
        Dim TexteNote As String = ""
        'Lignes(1) = nom du projet
        'Lignes(11) = Note, jusqu'à la fin

        FInformationGenerale.Opacity = 0
        FInformationGenerale.Show()

        ' The header is at index 0, so index 1 is either the "no save" marker or the first field.
        If Lignes(1) = "Aucune Sauvegarde Module1" Then
            'fichier en question ne contient aucune sauvegarde ===================================
        Else
            'mise en marche donnée====================================================================
            If Lignes(1) = "No Data" Then
                FInformationGenerale.TextBoxNomProjet.Text = ""
            Else
                FInformationGenerale.TextBoxNomProjet.Text = Lignes(1)
            End If
            'le reste
            FInformationGenerale.DateTimePickerProjet.Value = Lignes(2)
            If Lignes(3) = "No Data" Then
                FInformationGenerale.TextBoxChargeProjet.Text = ""
            Else
                FInformationGenerale.TextBoxChargeProjet.Text = Lignes(3)
            End If

            If Lignes(4) = "No Data" Then
                FInformationGenerale.TextBoxDossier.Text = ""
            Else
                FInformationGenerale.TextBoxDossier.Text = Lignes(4)
            End If

            If Lignes(5) = "No Data" Then
                FInformationGenerale.TextBoxVille.Text = ""
            Else
                FInformationGenerale.TextBoxVille.Text = Lignes(5)
            End If

            If Lignes(6) = "No Data" Then
                FInformationGenerale.TextBoxSecteur.Text = ""
            Else
                FInformationGenerale.TextBoxSecteur.Text = Lignes(6)
            End If

            If Lignes(7) = "No Data" Then
                FInformationGenerale.TextBoxNomRue.Text = ""
            Else
                FInformationGenerale.TextBoxNomRue.Text = Lignes(7)
            End If

            If Lignes(8) = "No Data" Then
                FInformationGenerale.TextBoxDT.Text = ""
            Else
                FInformationGenerale.TextBoxDT.Text = Lignes(8)
            End If

            If Lignes(9) = "No Data" Then
                FInformationGenerale.TextBoxChainage.Text = ""
            Else
                FInformationGenerale.TextBoxChainage.Text = Lignes(9)
            End If

            If Lignes(10) = "No Data" Then
                FInformationGenerale.TextBoxAutreRepere.Text = ""
            Else
                FInformationGenerale.TextBoxAutreRepere.Text = Lignes(10)
            End If

            If Lignes(11) = "No Data" Then
                FInformationGenerale.TextBoxNote.Text = ""
            Else
                ' The loop starts at the note's first line and stops before the two blank lines
                ' that end the section list, joining the lines with CRLF. For a 16-line list this
                ' takes indexes 11 to 13.
                For i = 11 To (NbLigneDisponible - 3)
                    If i > 11 Then TexteNote = TexteNote & (Chr(13) & Chr(10))
                    TexteNote = TexteNote + Lignes(i)
                Next
                FInformationGenerale.TextBoxNote.Text = TexteNote
            End If

            FInformationGenerale.Hide()
            FInformationGenerale.Opacity = 100
        End If
        'changer image => les information ont ete envoyer
        FHome.PictureBoxFeuxInformation.Image = My.Resources.FeuJaune
    End Sub

    ''' <summary>
    ''' The form is shown at zero opacity so that it is created and loaded without appearing, and
    ''' then filled.
    ''' </summary>
    Public Sub OuvrirModule2(Lignes As List(Of String))
        'lire les informations du module 2
        Dim NbLigneDisponible As Integer = Lignes.Count

        'lancement de la step start
        FNbEcas.Opacity = 0
        FNbEcas.Show()

        ' The whole list, header included, is handed to the form. The form picks its own values by
        ' position.
        If Lignes(1) = "Aucune Sauvegarde Module2" Then

        Else
            'pas besoin de faire exclusion dans la liste car on choisie quel donnée on veut afficher
            FNbEcas.abrir_objetivo_Zalreno(Lignes)
            'fin step start
            FNbEcas.Hide()
            FNbEcas.Opacity = 100
        End If
        ' The yellow light marks the section as loaded from file but not yet validated in its
        ' form.
        FHome.PictureBoxFeuxObjectifs.Image = My.Resources.FeuJaune
    End Sub

    Public Sub OuvrirModule3(Lignes As List(Of String))
        'lire les informations du module 3
        FCharge.Opacity = 0
        FCharge.Show()

        If Lignes(1) = "Aucune Sauvegarde Module3" Then
            'ne recupere rien. probleme de sauvegarde

        Else
            If Lignes(1) = "No Data" Then
                FCharge.TextBoxRayon.Text = ""
            Else
                FCharge.TextBoxRayon.Text = Lignes(1)
            End If
            If Lignes(2) = "No Data" Then
                FCharge.TextBoxCharge.Text = ""
            Else
                FCharge.TextBoxCharge.Text = Lignes(2)
            End If
            If Lignes(3) = "No Data" Then
                FCharge.TextBoxPression.Text = ""
            Else
                FCharge.TextBoxPression.Text = Lignes(3)
            End If
            If Lignes(4) = "No Data" Then
                FCharge.NumericUpDownVitesseCharge.Value = 0
            Else
                ' A saved speed assigned to the NumericUpDown must fall within its Minimum and
                ' Maximum. Otherwise the assignment throws, and the module 3 load ends with an
                ' error message.
                FCharge.NumericUpDownVitesseCharge.Value = Lignes(4)
            End If
            ' Partie Fréquence de sollicitation

            If Lignes(5) = "1" Then 'au lieu de donnée scéance de radiobutton
                '  Pas de sollicitation
                CalculSetup.StructureModule3.IndicateurOuvertureParFichier = 1
            Else
                'Mise en place de l'interface de SollicitationFrequence
                CalculSetup.StructureModule3.IndicateurOuvertureParFichier = 2
                FFrequenceSollicitation.activerChoixFrequence(Lignes(6))

            End If
            FCharge.Hide()
            FCharge.Opacity = 100
        End If
        FHome.PictureBoxFeuxCharge.Image = My.Resources.FeuJaune
    End Sub

    Public Sub OuvrirModule4(Lignes As List(Of String))
        'lire les informations du module 4
        FHome.PictureBoxFeuxClimat.Image = My.Resources.FeuJaune
        ' The status light is set before loading here, so it turns yellow even if this section
        ' fails. Modules 1 to 3 set it only after reading succeeds.
        FClimat.Opacity = 0
        FClimat.Show()

        If Lignes(1) = "Aucune Sauvegarde Module4" Then
            'ne rien faire
        Else
            ' Any first line other than the manual tab name, including "No Data", is treated as
            ' the database case and passed Lignes(2).
            If Lignes(1) = "Entrée manuelle des températures" Then
                'ouvrir onglet entrer les temperature
                '========================temperature saisonniere (onglet 1)

                If Lignes(2) <> "0" Then
                    ' A saved "0" leaves the control at its current value instead of setting it. A
                    ' non-zero value outside the control's range throws.
                    FClimat.NumericUpDownAutomne.Value = Lignes(2)
                End If
                If Lignes(3) <> "0" Then
                    FClimat.NumericUpDownHivers.Value = Lignes(3)
                End If
                If Lignes(4) <> "0" Then
                    FClimat.NumericUpDownDebutPrintemps.Value = Lignes(4)
                End If
                If Lignes(5) <> "0" Then
                    FClimat.NumericUpDownFinPrintemps.Value = Lignes(5)
                End If
                If Lignes(6) <> "0" Then
                    FClimat.NumericUpDownEte.Value = Lignes(6)
                End If
                If Lignes(7) <> "0" Then
                    FClimat.TextBoxTotal.Text = Lignes(7)
                End If

                '=========================temperature de l'air ou revetement
                ' dans le cas ou la temerature est Tair
                If Lignes(8) = "Tair" Then
                    ' Surface-only files store their five surface temperatures at indexes 9 to 13.
                    ' Tair files store the air values there and the surface values at indexes 14
                    ' to 18.
                    FClimat.RadioButtonAir.Checked = True
                    If Lignes(9) <> "" Then
                        FClimat.TextBoxTAutomne.Text = Lignes(9)
                    End If
                    If Lignes(10) <> "" Then
                        FClimat.TextBoxTHivers.Text = Lignes(10)
                    End If
                    If Lignes(11) <> "" Then
                        FClimat.TextBoxTDPrintemps.Text = Lignes(11)
                    End If
                    If Lignes(12) <> "" Then
                        FClimat.TextBoxTFPrintemps.Text = Lignes(12)
                    End If
                    If Lignes(13) <> "" Then
                        FClimat.TextBoxTEte.Text = Lignes(13)
                    End If
                    If Lignes(14) <> "" Then
                        FClimat.TextBoxTAutomneEnr.Text = Lignes(14)
                    End If
                    If Lignes(15) <> "" Then
                        FClimat.TextBoxTHiversEnr.Text = Lignes(15)
                    End If
                    If Lignes(16) <> "" Then
                        FClimat.TextBoxTDPrintempsEnr.Text = Lignes(16)
                    End If
                    If Lignes(17) <> "" Then
                        FClimat.TextBoxTFPrintempsEnr.Text = Lignes(17)
                    End If
                    If Lignes(18) <> "" Then
                        FClimat.TextBoxTEteEnr.Text = Lignes(18)
                    End If
                    '=========================ecart type

                    If Lignes(19) <> "0" Then
                        ' A standard deviation of "0" is skipped, so the control keeps its current
                        ' value.
                        FClimat.NumericUpDownEcartTypeIG.Value = Lignes(19)
                    End If

                Else
                    ' dans le cas ou la temerature est Trev
                    FClimat.RadioButtonRevetement.Checked = True

                    If Lignes(9) <> "" Then
                        FClimat.TextBoxTAutomneEnr.Text = Lignes(9)
                    End If
                    If Lignes(10) <> "" Then
                        FClimat.TextBoxTHiversEnr.Text = Lignes(10)
                    End If
                    If Lignes(11) <> "" Then
                        FClimat.TextBoxTDPrintempsEnr.Text = Lignes(11)
                    End If
                    If Lignes(12) <> "" Then
                        FClimat.TextBoxTFPrintempsEnr.Text = Lignes(12)
                    End If
                    If Lignes(13) <> "" Then
                        FClimat.TextBoxTEteEnr.Text = Lignes(13)
                    End If

                End If
                'FIN such manuelle
                FClimat.Hide()
                FClimat.Opacity = 100
            Else
                'cas avec base de donnée
                'ouvrir onglet BD

                FClimat.OuvrirFichierBaseDeDonnee(Lignes(2))
                FClimat.Hide()
                FClimat.Opacity = 100
            End If

        End If

    End Sub

    Public Sub OuvrirModule5(Lignes As List(Of String))
        ' As in module 4, the light is changed before any line is read.
        FHome.PictureBoxFeuxStructure.Image = My.Resources.FeuJaune
        FStructure.Opacity = 0
        FStructure.Show()

        'lire les informations du module 5
        Dim NbLigneDisponible As Integer = Lignes.Count

        ' Index 1 holds the marker only when this list starts with the module 5 header, which
        ' depends on EcritureStructure beginning with that header.
        If Lignes(1) = "Aucune Sauvegarde Module5" Then
            'ne rien faire

        Else
            FStructure.abrir_estructura_Zalreno(Lignes)
            FStructure.Hide()
            FStructure.Opacity = 100
        End If

    End Sub

End Module
