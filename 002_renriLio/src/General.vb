''' <summary>
''' Holds the program's shared state as global fields: project and report details, truck load and
''' position, pavement layer properties, computed stress, strain and stress-path results, form input
''' values, and module-level counters and flags. Every field is Shared or declared directly in the
''' Module, so one copy exists for the whole program and any code can read or overwrite it without
''' passing it along. The order in which forms and calculations fill these fields therefore decides
''' what later code sees. Most arrays start unallocated and must be sized with ReDim before any
''' element is used.
''' </summary>
Module General
    ''' <summary>
    ''' All fields are Shared, so every form reads the same values with no instance; an object made
    ''' with New Info() would carry no data of its own.
    ''' </summary>
    Public Class Info
        Public Shared ReportID As String
        Public Shared ProjName As String
        ''' <summary>
        ''' Date fields hold the Date type's default minimum value until assigned, and String fields
        ''' hold Nothing.
        ''' </summary>
        Public Shared ProjDate As Date
        Public Shared ProjResp As String
        Public Shared License As String
        Public Shared FileFolder As String

        Public Shared Ville As String
        Public Shared Secteur As String
        Public Shared NomRue As String
        Public Shared Chainage As String
        Public Shared DivisionTerr As String
        Public Shared Otro As String
        Public Shared Note As String

        Public Shared date_Report As Date
    End Class

    Public Class Truck
        Public Shared Load As Double
        Public Shared Pressure As Double
        Public Shared X_coordinate As Double
        Public Shared Y_coordinate As Double
        Public Shared Z_coordinate As Double
        Public Shared X_evaluation As Double
        Public Shared Y_evaluation As Double

        ''' <summary>
        ''' Declared without bounds, disDx and disDy are Nothing until some code sizes them with
        ''' ReDim, and indexing them before that throws NullReferenceException.
        ''' </summary>
        Public Shared disDx() As Double
        Public Shared disDy() As Double
    End Class

    Public Class Pavement
        ''' <summary>
        ''' Each array has upper bound 10, giving 11 slots at indices 0 to 10. Typed As Object,
        ''' elements can hold numbers, strings or Nothing, and any arithmetic on them is resolved at
        ''' run time, which Option Strict On would reject.
        ''' </summary>
        Public Shared Thicknees(10) As Object
        Public Shared Modulus(10) As Object
        Public Shared Poisson(10) As Object
        Public Shared Inter(10) As Object
    End Class

    Public Class FinalResp
        ''' <summary>
        ''' Upper bound 10 gives 11 evaluation slots, indices 0 to 10.
        ''' </summary>
        Public Shared Zeval(10) As Double

        ''' <summary>
        ''' With upper bound 0, each of these starts as a one-element array holding 0 at index 0;
        ''' growing it while keeping that element needs ReDim Preserve.
        ''' </summary>
        Public Shared PEval_Critico(0) As Integer
        Public Shared PEval_Mr(0) As Integer
        Public Shared PEval_Transv(0) As Integer

        ''' <summary>
        ''' The two-dimensional result grids are left unallocated, so their sizes come from
        ''' whichever ReDim allocates them, and a later ReDim without Preserve discards results
        ''' already stored.
        ''' </summary>
        Public Shared StressX(,) As Double
        Public Shared StressY(,) As Double
        Public Shared StressZ(,) As Double

        Public Shared StrainX(,) As Double
        Public Shared StrainY(,) As Double
        Public Shared StrainZ(,) As Double

        Public Shared StressPrin1(,) As Double
        Public Shared StressPrin2(,) As Double
        Public Shared StressPrin3(,) As Double

        Public Shared q_limite(,) As Double
        Public Shared p_limite(,) As Double

        Public Shared q_minimo() As Double

        Public Shared StressPath_q(,) As Double
        Public Shared StressPath_p(,) As Double
        Public Shared StressPath_s3(,) As Double
        Public Shared StressPath_ep(,) As Double
        Public Shared Transversal_ep(,) As Double

        Public Shared q_limite_Soil() As Double
        Public Shared p_limite_Soil() As Double
        Public Shared q_minimo_Soil As Double

        Public Shared StressPath_q_Soil() As Double
        Public Shared StressPath_p_Soil() As Double
        Public Shared StressPath_s3_Soil() As Double
        Public Shared StressPath_ep_Soil() As Double
        Public Shared Transversal_ep_Soil() As Double

        Public Shared criticalStrain() As Double

        ''' <summary>
        ''' In a VB declarator list the trailing As Double applies to every name, so Nr and Nr_AC
        ''' are both Double and start at 0.
        ''' </summary>
        Public Shared Nr, Nr_AC As Double
        Public Shared Nf As Double
    End Class

    ''' <summary>
    ''' Has the same fields as FinalResp except PEval_Critico, so a second set of results can be
    ''' kept beside the first. The two classes are separate Shared storage, so filling one never
    ''' changes the other.
    ''' </summary>
    Public Class FinalResp_Reference
        Public Shared Zeval(10) As Double

        Public Shared PEval_Mr(0) As Integer
        Public Shared PEval_Transv(0) As Integer

        Public Shared StressX(,) As Double
        Public Shared StressY(,) As Double
        Public Shared StressZ(,) As Double

        Public Shared StrainX(,) As Double
        Public Shared StrainY(,) As Double
        Public Shared StrainZ(,) As Double

        Public Shared StressPrin1(,) As Double
        Public Shared StressPrin2(,) As Double
        Public Shared StressPrin3(,) As Double

        Public Shared q_limite(,) As Double
        Public Shared p_limite(,) As Double

        Public Shared q_minimo() As Double

        Public Shared StressPath_q(,) As Double
        Public Shared StressPath_p(,) As Double
        Public Shared StressPath_s3(,) As Double
        Public Shared StressPath_ep(,) As Double
        Public Shared Transversal_ep(,) As Double

        Public Shared q_limite_Soil() As Double
        Public Shared p_limite_Soil() As Double
        Public Shared q_minimo_Soil As Double

        Public Shared StressPath_q_Soil() As Double
        Public Shared StressPath_p_Soil() As Double
        Public Shared StressPath_s3_Soil() As Double
        Public Shared StressPath_ep_Soil() As Double
        Public Shared Transversal_ep_Soil() As Double

        Public Shared criticalStrain() As Double

        Public Shared Nr, Nr_AC As Double
        Public Shared Nf As Double
    End Class

    ''' <summary>
    ''' All fields here are Shared, so the structure works only as a named group of globals: values
    ''' are reached as StructureModule3.Valide and are not copied when a variable of this type is
    ''' assigned.
    ''' </summary>
    Public Structure StructureModule3
        Public Shared TextboxRayon As String
        Public Shared TextBoxCharge As String
        Public Shared TextBoxPression As String
        Public Shared NumericVitesse As String
        Public Shared FrequenceSollicitation As Double
        Public Shared IndicateurFrequenceSollicitation As Integer
        Public Shared Valide As Integer
        Public Shared IndicateurOuvertureParFichier As Double
    End Structure

    Public Structure StructureModule1
        Public Shared initialisationDonnee As Boolean
        Public Shared NomDuProjet As String
        Public Shared DateDuProjet As DateTime
        Public Shared ChargeDeProjet As String
        Public Shared DossierDeSauvegarde As String
        Public Shared Ville As String
        Public Shared Secteur As String
        Public Shared NomRue As String
        Public Shared DivisionTerritoriale As String
        Public Shared Chainage As String
        Public Shared AutreRepere As String
        Public Shared Note As String
        Public Shared Valide As Integer
        'EcritureResultat pour fichier Temp de Resultat
        Public Shared EcritureResultat As String
    End Structure
    Public Structure StructureHome
        Public Shared OuvrirNouveau As Boolean
        Public Shared NouveauProjet As Boolean
    End Structure
    Public Structure EcritureStructureChaussee
        'EcritureResultat pour fichier Temp de Resultat
        Public Shared EcritureStructure As String
        Public Shared EcritureStructureFeuilleResultat As String
    End Structure
    ''' <summary>
    ''' Unlike the structures above, these fields are instance members. Each variable of this type
    ''' holds its own values, and assigning one variable to another copies all four fields.
    ''' </summary>
    Public Structure StructureInformationSauvegardeProjet
        Public InformationValide As Integer
        Public DossierSauvegarde As String
        Public NomFichierProjet As String
        Public NomCompletFichierText As String
    End Structure
    Public Structure StructureIsolant
        Public Shared PresenceIsolantMethode1 As Boolean
        Public Shared PresenceIsolantMethode2 As Boolean
        Public Shared NbCoucheGranulaire As Integer
        Public Shared EpaisseurGranulaire() As Double
        Public Shared NumeroCoucheGranulaire() As Integer
        Public Shared epaisseurEnrobe As Double
        Public Shared ConductiviteThermique() As Double
        Public Shared TeneurEnEau() As Double
        Public Shared EpaisseurIsolant As Double
        Public Shared Tma As Double
        'Indicateur de validité 0 isolant non valider input et 1 isolant valider
        Public Shared valide As Boolean
    End Structure
    ''' <summary>
    ''' These are instance fields of a value type, so assignment copies the structure. The three
    ''' array fields copy only their references, however, so after the copy both variables share the
    ''' same array contents.
    ''' </summary>
    Public Structure StructureEcritureModule4
        Public TemperatureEnr() As String
        Public TemperatureAir() As String
        Public DureeSaison() As Double
        Public NomTab As String
        Public TypeTempérature As String
        Public NomBaseDeDonnee As String
        Public Valide As Integer
        Public DureeTotale As String
        Public EcartType As Double
    End Structure
    ''' <summary>
    ''' Most of these values are typed String, so any code doing arithmetic with them has to convert
    ''' them first.
    ''' </summary>
    Public Structure StructureEcritureObjectifConception
        Public TypeRoute As String
        Public ClasseRoute As String
        Public DJMA As String
        Public D As String
        Public V As String
        Public C As String
        Public CA As String
        Public J As String
        Public FA As String
        Public ParametreNBECAS As String
        Public Valide As Integer
        Public CheckboxCalcul As Boolean
        Public CheckboxSaisieEcas As Boolean
        Public TauxAccroissement As String
        Public NbVoix As String
        Public RadiobuttonOutilCalcul As Boolean
        Public RadiobuttonValeurDefault As Boolean
        Public RadiobuttonSaisie As Boolean
        Public CAoutilCalcul As String
        Public CAValeurDefault As String
        Public CASaisieDirect As String
        Public selectedindexType As Double
        Public selectedindexClasse As Double
        Public DureeVie As String
    End Structure

    ''' <summary>
    ''' Members of a Module can be reached from anywhere in the project without qualification, so
    ''' the names below act as program-wide variables. recalcularGel and Zcont start at 0.
    ''' </summary>
    Public recalcularGel As Integer = 0

    Public Zcont As Integer = 0

    Public defJALVETRA_defREF As Double
    Public defExt_defInt As Double
    Public max_def_JALVETRA As Double
    Public max_def_Reference As Double
    Public max_def_JALVETRA_Soil As Double
    Public max_def_Reference_Soil As Double

    Public NuevaCapa() As Integer

    ''' <summary>
    ''' The colon joins two declarations on one line. NAxle starts at 0 by default, and TruckLength
    ''' is set to 0 explicitly.
    ''' </summary>
    Public NAxle As Integer : Public TruckLength As Double = 0
    Public espesoresSubdividido() As Double
    Public radioTires() As Double

    ''' <summary>
    ''' Both arrays have 11 slots, indices 0 to 10, the same size as the Pavement arrays.
    ''' </summary>
    Public PoissonCorregido(10) As Integer
    Public espesoresOriginal(10) As Double
    ''' <summary>
    ''' A start value of -1 lies outside every 0-based index, so using one of these layer numbers as
    ''' an array index before it is set would throw IndexOutOfRangeException.
    ''' </summary>
    Public InsulationLayer As Integer = -1 : Public InsulationLayer0 As Integer = -1
    Public DrainingLayer As Integer = -1 : Public DrainingLayer0 As Integer = -1
    Public RemoverDrenante As Boolean = True
    Public FAS_Drenaje() As Double

    ''' <summary>
    ''' Upper bound 5 gives six slots each, at indices 0 to 5.
    ''' </summary>
    Public Nf_season(5) As Double : Public Nd_season(5) As Double
    ''' <summary>
    ''' Each three-dimensional array has 11 × 3 × 6 = 198 elements, indexed 0–10, 0–2 and 0–5. The
    ''' last dimension has the same six slots as Nf_season and Nd_season.
    ''' </summary>
    Public ex_Nf(10, 2, 5) As Double : Public ez_Nd(10, 2, 5) As Double
    ''' <summary>
    ''' Each holds 2 × 6 = 12 values, indexed 0–1 by 0–5.
    ''' </summary>
    Public ex_critico(1, 5) As Double : Public ez_critico(1, 5) As Double

    Public cierre As Boolean = False
    ''' <summary>
    ''' French starts True and the other two False, so French is the active language until code
    ''' changes these flags.
    ''' </summary>
    Public English As Boolean = False : Public French As Boolean = True : Public Spanish As Boolean = False
    Public changeLanguage As Boolean = False
    Public FirstTime_Language As Boolean = True : Public FirstTime_Conditions As Boolean = True
    Public PerformanceModel_AC_Nf As Boolean = False : Public PerformanceModel_Soil_Nr As Boolean = False
    Public PerformanceModel_AC_PermDef As Boolean = False : Public PerformanceModel_Granular_PermDef As Boolean = False : Public PerformanceModel_Soil_PermDef As Boolean = False

    Public i_AC As Integer = 0 : Public c_Granulares As Integer = 0 : Public i_Suelo As Integer = 0 : Public Ncapas As Integer = 0 : Public NGranulares As Integer = 0
    Public NbcoucheGel As Integer = 0 : Public calculoGel As Integer = 0
    ''' <summary>
    ''' NEvalPoints starts at 10, while the Zeval arrays have 11 slots.
    ''' </summary>
    Public NEvalPoints As Integer = 10
    Public IRI_IRI0 As Double

    Public IRI_h As Double : Public IRI_CVg As Double : Public IRI_age As Integer : Public IRI_Hbb As Double
    Public IRI_ECASa As Double : Public IRI_ECASda As Double
    Public IRI_acum(,) As Double : Public IRI_Suelo As String : Public IRI_W18(,) As Double : Public IRI_SN(,) As Double
    Public IRI_dIRI As Double
    ''' <summary>
    ''' The single As Double covers the whole list, so plotX and plotY are one-dimensional and plotZ
    ''' and plotZ_PerezModel two-dimensional Double arrays, all Nothing until allocated.
    ''' </summary>
    Public plotX(), plotY(), plotZ(,), plotZ_PerezModel(,) As Double
    Public Unpaved As Boolean = False : Public BD_Unpaved As Boolean = False
End Module
