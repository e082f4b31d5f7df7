' Fills the pavement-design inputs with default values, then holds the Load handler in a DoEvents
' loop until the Activated event has fired. Only after that does it create the linear-calculation
' object, which is stored in CalculSetup.DemarrerCalcul. The calculate button hands the work to
' RunLEAFResponses. Option Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend Class Accueil
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set only by the Activated handler. The Load handler polls it to know when it may continue.
	''' </summary>
	Dim AccueilActivated As Boolean
	''' <summary>
	''' WithEvents lets this form handle events raised by the object. The same instance is shared
	''' through CalculSetup.DemarrerCalcul.
	''' </summary>
	Dim WithEvents RunCalculLinEvent As CalculLineaireClassLib.clsCalculLineaire
	Dim StructureDir As String
	Dim NTabIndex As Integer
	Dim IStructure As Integer = 1
	
	''' <summary>
	''' Defaults are written before the form is shown, so the first visible state already holds
	''' them.
	''' </summary>
	Private Sub Accueil_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		StartupDefaultsLoad()
		' Makes relative file paths resolve against the application folder.
		ChDir(My.Application.Info.DirectoryPath)
		Dim tempRefParam2 As String = My.Application.Info.DirectoryPath
		' Appends a backslash only when the path lacks one. For example, "...\App" becomes
		' "...\App\".
		If VB.Right(tempRefParam2, 1) <> "\" Then tempRefParam2 = tempRefParam2 & "\"

		Me.Show()
		
		' DoEvents keeps messages flowing so that Activated can fire. If the form never activates,
		' Load never gets past this loop.
		Do 
			System.Windows.Forms.Application.DoEvents()
		Loop Until AccueilActivated = True 
		
		' Created only after activation. CalculSetup receives this same instance.
		RunCalculLinEvent = New CalculLineaireClassLib.clsCalculLineaire
		CalculSetup.DemarrerCalcul = RunCalculLinEvent
		
		Me.Text = "Logiciel  de conception de chaussée flexible"
		
	End Sub
	
	Public Sub StartupDefaultsLoad()
		
		' ReDim sets the upper bound to NLayersMax, giving NLayersMax+1 elements, and discards any
		' earlier contents.
		ReDim YoungsDefault(NLayersMax)
		ReDim PoissonsDefault(NLayersMax)
		ReDim InterfaceParmDefault(NLayersMax)
		ReDim LayerChangeableDefault(NLayersMax)
		ReDim HLayerDefault(NLayersMax)
		
		MinimumLayerThickness = 0.001
		
		'Défautis de la chargement à prendre
		TextBoxRayon.Text = Format( 150, "0.0")
		' Format uses the current culture's decimal separator. With "0.000", 48.645 becomes
		' "48.645".
		TextBoxCharge.Text = Format( 48.645      , "0.000")
		TextBoxPression.Text = Format(689, "0.0")
		
		'Défautis des coordonnees en x et y ainsi que en z pour le calcul des contraintes et deformations sour l'axe de sollicitation
		TextBoxCoordonneeX.Text = Format( 0.0      , "0.00")
		TextBoxCoordonneeY.Text = Format( 0.0      , "0.00")

		TextBoxCalculCoordonneeX.Text = Format( 0.0      , "0.00")
		TextBoxCalculCoordonneeY.Text = Format( 0.0      , "0.00")
		TextBoxCalculCoordonneeZ.Text = Format( 635      , "0.0")
		
		'Défautis des coefficients de poisson
		TextBoxPoisson1.Text = Format( 0.35      , "0.00")
		TextBoxPoisson2.Text = Format( 0.35      , "0.00")
		TextBoxPoisson3.Text = Format( 0.35      , "0.00")
		TextBoxPoisson4.Text = Format( 0.35      , "0.00")
		TextBoxPoisson5.Text = Format( 0.35      , "0.00")
		' Layers 6–10 default to zero for every property. Layer 5 also starts with zero thickness.
		TextBoxPoisson6.Text = Format( 0.0      , "0.00")
		TextBoxPoisson7.Text = Format( 0.0      , "0.00")
		TextBoxPoisson8.Text = Format( 0.0      , "0.00")
		TextBoxPoisson9.Text = Format( 0.0      , "0.00")
		TextBoxPoisson10.Text = Format( 0.0      , "0.00")
		
		'Défautis des modules
		TextBoxModule1.Text = Format( 1379      , "0.00")
		TextBoxModule2.Text = Format( 517.11      , "0.00")
		TextBoxModule3.Text = Format( 275.8      , "0.00")
		TextBoxModule4.Text = Format( 62.05      , "0.00")
		TextBoxModule5.Text = Format( 413.7      , "0.00")
		TextBoxModule6.Text = Format( 0.0     , "0.00")
		TextBoxModule7.Text = Format( 0.0      , "0.00")
		TextBoxModule8.Text = Format( 0.0      , "0.00")
		TextBoxModule9.Text = Format( 0.0      , "0.00")
		TextBoxModule10.Text = Format( 0.0      , "0.00")

		'Défautis des épaisseurs de chaque couche
		TextBoxEpaisseur1.Text = Format( 127      , "0")
		TextBoxEpaisseur2.Text = Format( 203      , "0")
		TextBoxEpaisseur3.Text = Format( 304      , "0")
		TextBoxEpaisseur4.Text = Format(2413 , "0")
		TextBoxEpaisseur5.Text = Format( 0 , "0")
		TextBoxEpaisseur6.Text = Format( 0.0      , "0")
		TextBoxEpaisseur7.Text = Format( 0.0      , "0")
		TextBoxEpaisseur8.Text = Format( 0.0      , "0")
		TextBoxEpaisseur9.Text = Format( 0.0      , "0")
		TextBoxEpaisseur10.Text = Format( 0.0      , "0")

		'Défautis des interface de chaque couche
		TextBoxInterface1.Text = Format( 1     , "0.00")
		TextBoxInterface2.Text = Format( 1      , "0.00")
		TextBoxInterface3.Text = Format( 1     , "0.00")
		TextBoxInterface4.Text = Format( 1      , "0.00")
		TextBoxInterface5.Text = Format( 1     , "0.00")
		TextBoxInterface6.Text = Format( 0      , "0.00")
		TextBoxInterface7.Text = Format( 0      , "0.00")
		TextBoxInterface8.Text = Format( 0     , "0.00")
		TextBoxInterface9.Text = Format( 0      , "0.00")
		TextBoxInterface10.Text = Format( 0      , "0.00")
		
	End Sub
	
	Private Sub cmdCalcul_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcul.Click
		RunLEAFResponses()
	End Sub
	
	
	''' <summary>
	''' Releases the wait loop in Accueil_Load.
	''' </summary>
	Private Sub frmStartup_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		AccueilActivated = True
	End Sub
	
	
End Class
