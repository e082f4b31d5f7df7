Public Class ClassFichierText

    ''' <summary>
    ''' Value type: a copy duplicates the scalar fields but shares the three arrays, which start as
    ''' Nothing and must be sized before use.
    ''' </summary>
    Structure StructureEcritureModule4
        Public TemperatureEnr() As String 'Donnée de la température enrobé
        Public TemperatureAir() As String 'Donnée de la température de l'air
        Public DureeSaison() As Double 'Donnée pour la durée de chaque saison
        Dim NomTab As String 'Titre de l'Onglet Feuille de calcul
        Dim TypeTempérature As String 'Type de température par sol ou air
        Dim NomBaseDeDonnee As String 'Base de donnée utiliser can calcul
        Dim Valide As Integer 'Etat: 0 non validée, 1 : valider
        Dim DureeTotale As String
        Dim EcartType As Double


    End Structure


    ''' <summary>
    ''' Most values are text, so parse them before arithmetic; unset strings are Nothing.
    ''' </summary>
    Structure StructureEcritureObjectifConception
        Dim TypeRoute As String 'Type de route
        Dim ClasseRoute As String 'Classe de la route
        Dim DJMA As String 'Debit journalier Moyen Annuel
        Dim D As String 'Durée de vie
        Dim V As String 'Taux de croissance (<1base=0,07 autres=0,05>)
        Dim C As String 'Coefficient (0.05*d)
        Dim CA As String 'Cumul affecté (C*DJMA)
        Dim J As String 'Durée (jour) (365*D)
        Dim FA As String ' Facteur affecté (&C*&CA/&J)
        Dim ParametreNBECAS As String ' Nb et type de véhicule (Poids lourd ou véhicule léger)
        Dim Valide As Integer
        Dim CheckboxCalcul As Boolean 'récupère le statut du check box calculer si oui ou non on calcul l'ECAS
        Dim CheckboxSaisieEcas As Boolean 'récupération du checkbox si oui ou non on saisi l'ECAS

        Dim TauxAccroissement As String
        Dim NbVoix As String
        Dim RadiobuttonOutilCalcul As Boolean
        Dim RadiobuttonValeurDefault As Boolean
        Dim RadiobuttonSaisie As Boolean
        Dim CAoutilCalcul As String
        Dim CAValeurDefault As String
        Dim CASaisieDirect As String
        ''' <summary>
        ''' Stored as Double, so convert to Integer before using as a list index.
        ''' </summary>
        Dim selectedindexType As Double
        Dim selectedindexClasse As Double
        Dim DureeVie As String


    End Structure

    Structure StructureEcritureStructureChaussee
        Dim EcritureStructure As String 'Ecriture des couches granulaires dans le fichier text
        Dim EcritureStructureFeuilleResultat As String 'Ecriture des couches granulaires dans le fichier text

    End Structure

    ''' <summary>
    ''' A new instance has InformationValide = 0, so it reads as not a project file until set to 1.
    ''' </summary>
    Structure StructureInformationSauvegardeProjet
        Dim InformationValide As Integer 'variable qui permet de savoir si le fichier est un fichier projet ici =1
        Dim DossierSauvegarde As String 'Dossier de sauvegarde du projet
        Dim NomFichierProjet As String 'Nom du Projet
        Dim NomCompletFichierText As String 'Nom completement de la sauvegarde avec chemin et nom du projet
    End Structure

End Class
