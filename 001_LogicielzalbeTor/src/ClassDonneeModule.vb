Public Class ClassDonneeModule

    Structure StructureHome
        Dim OuvrirNouveau As Boolean
        Dim NouveauProjet As Boolean

    End Structure

    Structure StructureModule1

        Dim initialisationDonnee As Boolean
        Dim NomDuProjet As String 'Variable du nom du projet
        ''' <summary>
        ''' An unset Date holds the minimum Date value (1/1/0001), never Nothing, so test for that
        ''' value to detect a missing date.
        ''' </summary>
        Dim DateDuProjet As Date 'Variable de la date de creation du projet
        Dim ChargeDeProjet As String 'Variable qui contient le nom de la personne realisant le projet
        Dim DossierDeSauvegarde As String 'Variable qui contient le chemin du dossier de sauvegarde
        Dim Ville As String 'Variable du nom de la ville
        Dim Secteur As String 'Variable du nom du secteur
        Dim NomRue As String 'Variable du nom de la rue
        Dim DivisionTerritoriale As String 'Variable de la division territoriale de la rue
        Dim Chainage As String 'Variable du chainage de la rue
        Dim AutreRepere As String 'Variable pour avoir un complément de repère pour la rue
        Dim Note As String 'Variable pour avoir un commentaire 
        Dim Valide As Integer 'Etat: 0 non validée, 1 : valider
        Dim EcritureResultat As String 'Variable pour ecrire sur la feuille Resultat Module 1

    End Structure


    ''' <summary>
    ''' Value type whose arrays are shared between copies; size them before indexing, as they start
    ''' as Nothing.
    ''' </summary>
    Structure StructureIsolant
        Dim PresenceIsolantMethode1 As Boolean 'Variable qui permet de savoir si il y a présence d'isolant grace à la méthode 1 du Guide français
        Dim PresenceIsolantMethode2 As Boolean 'Variable qui permet de savoir si il y a présence d'isolant grace à la méthode 2 du Guide français
        Dim NbCoucheGranulaire As Integer
        Dim EpaisseurGranulaire() As Double 'Epaisseur des couches granulaires
        Dim NumeroCoucheGranulaire() As Integer
        Dim epaisseurEnrobe As Double
        Dim ConductiviteThermique() As Double 'Conductivité thermique de chaque matériau
        Dim TeneurEnEau() As Double 'Teneur en eau de chaque materiau
        Dim EpaisseurIsolant As Double 'Epaisseur d'Isolant Calculee ou Saisi
        Dim Tma As Double 'Température moyenne annuel
        ''' <summary>
        ''' Unlike the Integer Valide fields elsewhere, this flag is Boolean and defaults to False.
        ''' </summary>
        Dim valide As Boolean

    End Structure


    ''' <summary>
    ''' Radius, load, pressure and speed are kept as text and need parsing before use.
    ''' </summary>
    Structure StructureModule3

        Dim TextboxRayon As String 'Rayon de chargement 
        Dim TextBoxCharge As String
        Dim TextBoxPression As String 'Pression 
        Dim NumericVitesse As String 'Vitesse 
        Dim FrequenceSollicitation As Double 'Frequence de sollicitation 
        Dim IndicateurFrequenceSollicitation As Integer 'Indicateur pour savoir si la fréquence de sollicitation à été rentrer au sauvegarde
        Dim Valide As Integer 'Etat: 0 non validée, 1 : valider
        Dim IndicateurOuvertureParFichier As Double


    End Structure


End Class
