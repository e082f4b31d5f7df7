' Gathers per-layer pavement data for the form into temporary arrays, then splits selected layers
' into thinner sub-layers. EnregistrerParametreEnrobe reads one bituminous layer's inputs from the
' controls on a tab page into row i of the level, sub-level, parameter and factor arrays.
' Subdivision_Erdrick then walks layers 1 to General.Ncapas and copies each one into the SD
' arrays, either once or once per slice returned by subdivide. It then puts the subdivided data
' back into the temporary arrays and updates NBCouche, General.NuevaCapa,
' General.PoissonCorregido, General.espesoresSubdividido and the shifted draining and insulation
' layer indices. The layer loops fill from index 1, so they never write index 0.
Partial Class frmStructure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-layer working arrays, indexed by layer number from 1. In the two-dimensional ones the
    ''' layer is the first dimension.
    ''' </summary>
    Private EpaisseurCoucheTemporaire() As Double
    ''' <summary>
    ''' Indexed (layer, 1..5), the same shape as FASTemporaire.
    ''' </summary>
    Private PoissonCoucheTemporaire(,) As Double
    Private InterfaceCoucheTemporaire() As Double
    Private MateriauCoucheTemporaire() As String
    Private NiveauCoucheTemporaire() As Double
    Private SousNiveauCoucheTemporaire() As Double
    ''' <summary>
    ''' Indexed (layer, parameter); after subdivision the parameter dimension spans 0..12.
    ''' </summary>
    Private ParametreTemporaire(,) As Double
    Private FASTemporaire(,) As Double
    Private TypecoucheTemporaire() As String
    ''' <summary>
    ''' Running count of output layers, one per sub-layer, built up while Subdivision_Erdrick runs.
    ''' </summary>
    Private NBCoucheSD As Integer
    Private EpaisseurCoucheTemporaireSD() As Double
    ''' <summary>
    ''' The SD two-dimensional arrays hold the layer in the last dimension, because ReDim Preserve
    ''' can only grow the last dimension. They are transposed back into the layer-first arrays at
    ''' the end of Subdivision_Erdrick.
    ''' </summary>
    Private PoissonCoucheTemporaireSD(,) As Double
    Private InterfaceCoucheTemporaireSD() As Double
    Private MateriauCoucheTemporaireSD() As String
    Private NiveauCoucheTemporaireSD() As Double
    Private SousNiveauCoucheTemporaireSD() As Double
    Private ParametreTemporaireSD(,) As Double
    Private FASTemporaireSD(,) As Double
    Private TypeCoucheTemporaireSD() As String
    ''' <summary>
    ''' Rebuilds the layer list so that bituminous layers at level 1 or 2 and granular layers at
    ''' level 1 become several sub-layers, each a copy of its parent's properties. Example: with
    ''' three layers where only layer 1 splits into 3 slices, the output has 5 layers. Layer 1
    ''' becomes 1..3, layer 2 becomes 4 and layer 3 becomes 5.
    ''' </summary>
    Private Sub Subdivision_Erdrick() 'fonction pour subdiviser
        Dim SubdivisionCouche() As Double
        Dim SousFin As Integer
        Dim IndiceCapaItem As Integer
        Dim Subdiviserune As Integer 'determine si la couche se subdivise
        Dim IncrementNumeroCouche As Integer 'incrémmente le numéro de couches
        Dim CoucheIndice As Integer 'Couche subdivisée
        Dim IndiceSousFin As Integer 'Rang de sous-couche
        Dim PoissonCorregidoSD() As Object

        'intialisation des tableaux
        ReDim EpaisseurCoucheTemporaireSD(0) 'épaisseur
        ReDim PoissonCoucheTemporaireSD(5, 0) 'Tableau recuperant les données d'entrée
        ReDim InterfaceCoucheTemporaireSD(0)
        ReDim MateriauCoucheTemporaireSD(0)
        ReDim NiveauCoucheTemporaireSD(0)
        ReDim SousNiveauCoucheTemporaireSD(0)
        ReDim ParametreTemporaireSD(12, 0)
        ReDim FASTemporaireSD(5, 0) 'facteur selon l'âge
        ReDim PoissonCorregidoSD(0)
        ReDim TypeCoucheTemporaireSD(0) 'type de couches
        NBCoucheSD = 0
        ' Uses the original layer count and original indexing. The temporary arrays are only
        ' replaced after this loop.
        For IndiceCapaItem = 1 To General.Ncapas 'loop pour toutes les couches

            Subdiviserune = 0
            ' Material is compared in both its French and English spelling. Any other material, or
            ' another level, is copied unsplit.
            If (MateriauCoucheTemporaire(IndiceCapaItem) = "Enrobé bitumineux" Or MateriauCoucheTemporaire(IndiceCapaItem) = "Asphalt mixture") And (NiveauCoucheTemporaire(IndiceCapaItem) = 1 Or NiveauCoucheTemporaire(IndiceCapaItem) = 2) Then
                Subdiviserune = 1
                'si ENROBE avec niveau 1et 2
            ElseIf (MateriauCoucheTemporaire(IndiceCapaItem) = "Matériaux granulaire" Or MateriauCoucheTemporaire(IndiceCapaItem) = "Granular material") And NiveauCoucheTemporaire(IndiceCapaItem) = 1 Then
                Subdiviserune = 1
                'granulaire niv1
            End If
            If Subdiviserune = 1 Then 'Subdivision de la couche

                ' subdivide returns the sub-layer thicknesses as a zero-based array. Its length is
                ' the number of sub-layers.
                SubdivisionCouche = subdivide(Convert.ToDouble(EpaisseurCoucheTemporaire(IndiceCapaItem)), MateriauCoucheTemporaire(IndiceCapaItem))

                ' CoucheIndice is the last filled index, and the new sub-layers go at
                ' CoucheIndice+1 onward. Before any layer is written the arrays have length 1, so
                ' 0 is used directly. After that, Length-1 is the last filled slot, e.g. 3 after a
                ' first layer split into 3.
                If IndiceCapaItem = 1 Then
                    CoucheIndice = 0
                Else
                    CoucheIndice = Int(EpaisseurCoucheTemporaireSD.Length) - 1
                End If
                SousFin = Int(SubdivisionCouche.Length)
                ' The draining layer is shifted by the extra slices of every split layer above its
                ' original position DrainingLayer0; -1 means there is none. Example:
                ' DrainingLayer0 = 3 and layer 1 splits into 3, so DrainingLayer grows by 2.
                If General.DrainingLayer <> -1 And IndiceCapaItem < General.DrainingLayer0 Then
                    General.DrainingLayer = General.DrainingLayer + (SousFin - 1) 'pour déterminer le level couche draingante
                End If
                If General.InsulationLayer <> -1 And IndiceCapaItem < General.InsulationLayer0 Then
                    General.InsulationLayer = General.InsulationLayer + (SousFin - 1)
                End If

                ' Grow every SD array together so that they all keep the same upper bound,
                ' CoucheIndice + SousFin.
                ReDim Preserve EpaisseurCoucheTemporaireSD(CoucheIndice + SousFin) 'Subdivision de l'épaisseur
                ReDim Preserve General.NuevaCapa(CoucheIndice + SousFin)
                ReDim Preserve PoissonCoucheTemporaireSD(5, CoucheIndice + SousFin)
                ReDim Preserve FASTemporaireSD(5, CoucheIndice + SousFin)
                ReDim Preserve InterfaceCoucheTemporaireSD(CoucheIndice + SousFin)
                ReDim Preserve MateriauCoucheTemporaireSD(CoucheIndice + SousFin)
                ReDim Preserve NiveauCoucheTemporaireSD(CoucheIndice + SousFin)
                ReDim Preserve SousNiveauCoucheTemporaireSD(CoucheIndice + SousFin)
                ReDim Preserve TypeCoucheTemporaireSD(CoucheIndice + SousFin)
                ReDim Preserve ParametreTemporaireSD(12, CoucheIndice + SousFin)
                ReDim Preserve PoissonCorregidoSD(CoucheIndice + SousFin)
                ' Each slice copies all the parent's properties and differs only in its thickness.
                For IndiceSousFin = 1 To SousFin ' loop for the sub-layers
                    NBCoucheSD += 1
                    EpaisseurCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = SubdivisionCouche(IndiceSousFin - 1)
                    ' NuevaCapa marks with 1 the first sub-layer of each original layer, and its
                    ' following slices with 0.
                    If IndiceSousFin = 1 Then
                        General.NuevaCapa(CoucheIndice + IndiceSousFin) = 1
                    Else
                        General.NuevaCapa(CoucheIndice + IndiceSousFin) = 0
                    End If
                    For j = 1 To 5

                        PoissonCoucheTemporaireSD(j, CoucheIndice + IndiceSousFin) = PoissonCoucheTemporaire(IndiceCapaItem, j)
                        FASTemporaireSD(j, CoucheIndice + IndiceSousFin) = FASTemporaire(IndiceCapaItem, j)
                    Next
                    InterfaceCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = InterfaceCoucheTemporaire(IndiceCapaItem)
                    MateriauCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = MateriauCoucheTemporaire(IndiceCapaItem)
                    NiveauCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = NiveauCoucheTemporaire(IndiceCapaItem)
                    SousNiveauCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = SousNiveauCoucheTemporaire(IndiceCapaItem)
                    TypeCoucheTemporaireSD(CoucheIndice + IndiceSousFin) = TypecoucheTemporaire(IndiceCapaItem)
                    PoissonCorregidoSD(CoucheIndice + IndiceSousFin) = General.PoissonCorregido(IndiceCapaItem)
                    For k = 1 To 12
                        ParametreTemporaireSD(k, CoucheIndice + IndiceSousFin) = ParametreTemporaire(IndiceCapaItem, k)
                    Next
                Next

            Else ' si pas subdivisée
                ' Length, not Length-1: the next free slot follows the last filled one. For
                ' example, after sub-layers 1..3 the unsplit layer goes to index 4.
                CoucheIndice = Int(EpaisseurCoucheTemporaireSD.Length)
                ReDim Preserve EpaisseurCoucheTemporaireSD(CoucheIndice) 'Sous-couche pas sudvisée on garde le même num
                ReDim Preserve General.NuevaCapa(CoucheIndice)
                ReDim Preserve PoissonCoucheTemporaireSD(5, CoucheIndice)
                ReDim Preserve FASTemporaireSD(5, CoucheIndice)
                ReDim Preserve InterfaceCoucheTemporaireSD(CoucheIndice)
                ReDim Preserve MateriauCoucheTemporaireSD(CoucheIndice)
                ReDim Preserve NiveauCoucheTemporaireSD(CoucheIndice)
                ReDim Preserve SousNiveauCoucheTemporaireSD(CoucheIndice)
                ReDim Preserve ParametreTemporaireSD(12, CoucheIndice)
                ReDim Preserve PoissonCorregidoSD(CoucheIndice)
                ReDim Preserve TypeCoucheTemporaireSD(CoucheIndice)
                NBCoucheSD += 1
                EpaisseurCoucheTemporaireSD(CoucheIndice) = EpaisseurCoucheTemporaire(IndiceCapaItem)
                ' An unsplit layer is always the start of an original layer.
                General.NuevaCapa(CoucheIndice) = 1
                For j = 1 To 5
                    PoissonCoucheTemporaireSD(j, CoucheIndice) = PoissonCoucheTemporaire(IndiceCapaItem, j)
                    FASTemporaireSD(j, CoucheIndice) = FASTemporaire(IndiceCapaItem, j)
                Next
                InterfaceCoucheTemporaireSD(CoucheIndice) = InterfaceCoucheTemporaire(IndiceCapaItem)
                MateriauCoucheTemporaireSD(CoucheIndice) = MateriauCoucheTemporaire(IndiceCapaItem)
                NiveauCoucheTemporaireSD(CoucheIndice) = NiveauCoucheTemporaire(IndiceCapaItem)
                SousNiveauCoucheTemporaireSD(CoucheIndice) = SousNiveauCoucheTemporaire(IndiceCapaItem)
                TypeCoucheTemporaireSD(CoucheIndice) = TypecoucheTemporaire(IndiceCapaItem)
                PoissonCorregidoSD(CoucheIndice) = General.PoissonCorregido(IndiceCapaItem)
                For k = 1 To 12
                    ParametreTemporaireSD(k, CoucheIndice) = ParametreTemporaire(IndiceCapaItem, k)
                Next
            End If
        Next
        ' From here on NBCouche is the subdivided count. The plain ReDims below allocate new
        ' zero-filled arrays, so they keep none of the old values.
        NBCouche = NBCoucheSD
        ReDim EpaisseurCoucheTemporaire(NBCouche) 'Update table summary 'redim the table to the real number of layers
        ReDim PoissonCoucheTemporaire(NBCouche, 5)
        ReDim InterfaceCoucheTemporaire(NBCouche)
        ReDim MateriauCoucheTemporaire(NBCouche)
        ReDim NiveauCoucheTemporaire(NBCouche)
        ReDim SousNiveauCoucheTemporaire(NBCouche)
        ReDim ParametreTemporaire(NBCouche, 12)
        ReDim FASTemporaire(NBCouche, 5)
        ReDim General.PoissonCorregido(NBCouche)
        ReDim General.espesoresSubdividido(NBCouche)
        ReDim TypecoucheTemporaire(NBCouche)
        ' ParametreTemporaireSD and PoissonCorregidoSD are copied from index 0, with all 13
        ' parameter columns. The transpose turns (parameter, layer) back into (layer, parameter).
        For k = 0 To NBCouche
            For l = 0 To 12
                ParametreTemporaire(k, l) = ParametreTemporaireSD(l, k)
            Next
            General.PoissonCorregido(k) = PoissonCorregidoSD(k)
        Next
        ' Poisson and FAS values are only transposed for layers 1..NBCouche and columns 1..5.
        For k = 1 To NBCouche
            For l = 1 To 5
                PoissonCoucheTemporaire(k, l) = PoissonCoucheTemporaireSD(l, k)
                FASTemporaire(k, l) = FASTemporaireSD(l, k)
            Next
        Next
        ' Array assignment copies the reference. General.espesoresSubdividido,
        ' EpaisseurCoucheTemporaire and the SD field therefore share one array, and the same holds
        ' for the other one-dimensional pairs below. The next call gives the SD fields new arrays
        ' through ReDim, so it does not alter these.
        General.espesoresSubdividido = EpaisseurCoucheTemporaireSD
        EpaisseurCoucheTemporaire = EpaisseurCoucheTemporaireSD
        InterfaceCoucheTemporaire = InterfaceCoucheTemporaireSD
        MateriauCoucheTemporaire = MateriauCoucheTemporaireSD
        NiveauCoucheTemporaire = NiveauCoucheTemporaireSD
        SousNiveauCoucheTemporaire = SousNiveauCoucheTemporaireSD
        TypecoucheTemporaire = TypeCoucheTemporaireSD
    End Sub
    ''' <summary>
    ''' Reads the mechanical properties of the bituminous layer on tab page Tab into layer row i.
    ''' The level 1, 2 and 3 checkboxes are tested in that order, so if several are checked the last
    ''' one wins the level. Any control name not found, or any text that CDbl cannot convert, raises
    ''' an exception.
    ''' </summary>
    Private Sub EnregistrerParametreEnrobe(Tab As String, i As Integer)
        Dim CheckBox As CheckBox
        Dim GroupBox As GroupBox
        Dim BoutonWit As RadioButton
        Dim Input As TextBox
        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" + Tab)
        CheckBox = GroupBox.Controls("CheckBoxNiveau1" + Tab)
        ' If level 1 is checked but neither radio button is, only the level is set. Sub-level and
        ' parameters keep their previous values.
        If CheckBox.Checked Then
            BoutonWit = GroupBox.Controls("RadioButtonNiveau1Wit" + Tab)
            NiveauCoucheTemporaire(i) = 1
            ' Sub-level 1 reads six entered parameters into slots 1..6. Slots 7 and 8 get fixed
            ' values here, while level 2 fills the same slots from Vb and Va.
            If BoutonWit.Checked Then
                SousNiveauCoucheTemporaire(i) = 1
                Input = GroupBox.Controls("TextBoxNiveau1Delta" + Tab)
                ParametreTemporaire(i, 1) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Alpha" + Tab)
                ParametreTemporaire(i, 2) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Beta" + Tab)
                ParametreTemporaire(i, 3) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Gamma" + Tab)
                ParametreTemporaire(i, 4) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Coeffa1" + Tab)
                ParametreTemporaire(i, 5) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Coeffa2" + Tab)
                ParametreTemporaire(i, 6) = CDbl(Input.Text)
                ParametreTemporaire(i, 7) = 11
                ParametreTemporaire(i, 8) = 4.5
            ElseIf CType(GroupBox.Controls("RadioButtonNiveau1HS" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 2
                Input = GroupBox.Controls("TextBoxNiveau1EoHS" + Tab)
                ParametreTemporaire(i, 1) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1EinfHS" + Tab)
                ParametreTemporaire(i, 2) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1DeltaHS" + Tab)
                ParametreTemporaire(i, 3) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1kHS" + Tab)
                ParametreTemporaire(i, 4) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1hHS" + Tab)
                ParametreTemporaire(i, 5) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1TauHS" + Tab)
                ParametreTemporaire(i, 6) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Coeffa1HS" + Tab)
                ParametreTemporaire(i, 7) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau1Coeffa2HS" + Tab)
                ParametreTemporaire(i, 8) = CDbl(Input.Text)
                ParametreTemporaire(i, 9) = 11
                ParametreTemporaire(i, 10) = 4.5
            End If
        End If
        ' The group box is looked up again by the same name, so each level block stands alone.
        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" + Tab)
        CheckBox = GroupBox.Controls("CheckBoxNiveau2" + Tab)
        If CheckBox.Checked Then
            NiveauCoucheTemporaire(i) = 2
            If CType(GroupBox.Controls("RadioButtonNiveau2Wit" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 1
                Input = GroupBox.Controls("TextBoxNiveau2Delta" + Tab)
                ParametreTemporaire(i, 1) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau2Alpha" + Tab)
                ParametreTemporaire(i, 2) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau2Beta" + Tab)
                ParametreTemporaire(i, 3) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau2Gamma" + Tab)
                ParametreTemporaire(i, 4) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau2Coeffa1" + Tab)
                ParametreTemporaire(i, 5) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxNiveau2Coeffa2" + Tab)
                ParametreTemporaire(i, 6) = CDbl(Input.Text)
                ' The per-layer Vb(i) and Va(i) take the slots that level 1 fills with fixed
                ' numbers.
                ParametreTemporaire(i, 7) = Vb(i)
                ParametreTemporaire(i, 8) = Va(i)
            ElseIf CType(GroupBox.Controls("RadioButtonNiveau2HS" + Tab), RadioButton).Checked Then
                SousNiveauCoucheTemporaire(i) = 2
                ' These control names use a lowercase "niveau2". Lookups by name must match the
                ' names the controls were given.
                Input = GroupBox.Controls("TextBoxniveau2EoHS" + Tab)
                ParametreTemporaire(i, 1) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2EinfHS" + Tab)
                ParametreTemporaire(i, 2) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2DeltaHS" + Tab)
                ParametreTemporaire(i, 3) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2kHS" + Tab)
                ParametreTemporaire(i, 4) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2hHS" + Tab)
                ParametreTemporaire(i, 5) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2TauHS" + Tab)
                ParametreTemporaire(i, 6) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2Coeffa1HS" + Tab)
                ParametreTemporaire(i, 7) = CDbl(Input.Text)
                Input = GroupBox.Controls("TextBoxniveau2Coeffa2HS" + Tab)
                ParametreTemporaire(i, 8) = CDbl(Input.Text)
                ParametreTemporaire(i, 9) = Vb(i)
                ParametreTemporaire(i, 10) = Va(i)
            End If
        End If
        GroupBox = CType(TabCouche.Controls(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" + Tab)
        CheckBox = GroupBox.Controls("CheckBoxNiveau3" + Tab)
        ' Level 3 reads no text boxes. It sets sub-level 0 and stores the fixed pair in slots 1
        ' and 2.
        If CheckBox.Checked Then
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0
            ParametreTemporaire(i, 1) = 11
            ParametreTemporaire(i, 2) = 4.5
        End If
        ' All five FAS factors are reset to 1 for this layer, whatever level is chosen.
        FASTemporaire(i, 1) = 1
        FASTemporaire(i, 2) = 1
        FASTemporaire(i, 3) = 1
        FASTemporaire(i, 4) = 1
        FASTemporaire(i, 5) = 1
    End Sub
End Class
