''' <summary>
''' Globals shared by the modules: subdivided layers, drainage and insulation layers, strains per
''' season, frost and IRI values. The name ModuleErdrick is an alias of this module (project
''' imports).
''' </summary>
Public Module ModuleZalreno

    Public NuevaCapa() As Integer
    Public espesoresSubdividido() As Double
    ''' <summary>Tyre radius, in mm.</summary>
    Public radioTires As Double

    Public PoissonCorregido(10) As Integer
    ''' <summary>-1 means no such layer.</summary>
    Public InsulationLayer As Integer = -1 : Public InsulationLayer0 As Integer = -1
    Public DrainingLayer As Integer = -1 : Public DrainingLayer0 As Integer = -1
    Public FAS_Drenaje() As Double

    Public Nf_season(5) As Double : Public Nd_season(5) As Double
    Public ex_Nf(10, 2, 5) As Double : Public ez_Nd(10, 2, 5) As Double
    Public ex_critico(1, 5) As Double : Public ez_critico(1, 5) As Double

    Public Ncapas As Integer = 0
    Public NbcoucheGel As Integer = 0 : Public calculoGel As Integer = 0
    Public NEvalPoints As Integer = 10

    Public IRI_IRI0 As Double
    Public IRI_h As Double : Public IRI_CVg As Double : Public IRI_age As Integer : Public IRI_Hbb As Double
    Public IRI_ECASa As Double : Public IRI_ECASda As Double
    Public IRI_acum(,) As Double : Public IRI_W18(,) As Double : Public IRI_SN(,) As Double
    Public IRI_dIRI As Double

    Public Unpaved As Boolean = False : Public BD_Unpaved As Boolean = False
    Public loadClima As Boolean = False

End Module
