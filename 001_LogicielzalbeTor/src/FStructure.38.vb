' Splits pavement layers into thinner sublayers and reads the mechanical parameters of an asphalt
' layer from its tab into per-layer working arrays. The ...Temporaire arrays hold one entry per
' layer from index 1, with two-dimensional ones laid out as (layer, field), and
' EnregistrerParametreEnrobe fills row i of them from the controls of one tab page.
' Subdivision_Zalreno then rebuilds every one of those arrays through the ...SD copies, which are
' laid out as (field, layer), sets NBCouche to the new layer count and shifts the drain and
' insulation layer indices. Option Compare Text makes the material name tests below
' case-insensitive.
Option Compare Text

Imports System.Windows.Forms
Imports System.Drawing.Printing

Partial Class FStructure
    Inherits System.Windows.Forms.Form
    Dim EpaisseurCoucheTemporaire() As Double ' Thickness
    Dim PoissonCoucheTemporaire(,) As Double ' Poisson ratio
    Dim InterfaceCoucheTemporaire() As Double ' Interface slip
    Dim MateriauCoucheTemporaire() As String 'Materials
    Dim NiveauCoucheTemporaire() As Double ' levels
    Dim SousNiveauCoucheTemporaire() As Double
    ''' <summary>
    ''' Slots 1 to 12 per layer; what each slot holds depends on the level and sublevel chosen in
    ''' EnregistrerParametreEnrobe.
    ''' </summary>
    Dim ParametreTemporaire(,) As Double ' Parameters
    ''' <summary>
    ''' Five factors per layer; EnregistrerParametreEnrobe sets all five to 1 for an asphalt layer.
    ''' </summary>
    Dim FASTemporaire(,) As Double ' FAS

    ''' <summary>
    ''' Running count of layers written by Subdivision_Zalreno, copied into NBCouche at the end.
    ''' </summary>
    Dim NBCoucheSD As Integer
    ''' <summary>
    ''' The SD arrays put the layer index in the last dimension because ReDim Preserve can only
    ''' resize the last dimension, which lets them grow one layer or one group of sublayers at a
    ''' time.
    ''' </summary>
    Dim EpaisseurCoucheTemporaireSD() As Double ' Thickness After SD
    Dim PoissonCoucheTemporaireSD(,) As Double ' Poisson ratio After SD
    Dim InterfaceCoucheTemporaireSD() As Double ' Interface slip After SD
    Dim MateriauCoucheTemporaireSD() As String 'Materials After SD
    Dim NiveauCoucheTemporaireSD() As Double ' levels After SD
    Dim SousNiveauCoucheTemporaireSD() As Double
    Dim ParametreTemporaireSD(,) As Double ' Parameters After SD
    Dim FASTemporaireSD(,) As Double 'FAS After SD

    ''' <summary>
    ''' Walks the original layers 1 to Ncapas in order and appends either the sublayers returned by
    ''' subdivide or a single copy of the layer to the SD arrays, so sublayers stay in place of
    ''' their parent. Every property except thickness is copied unchanged into each sublayer. The SD
    ''' results are then written back into the working arrays, transposing the two-dimensional ones
    ''' back to (layer, field).
    ''' </summary>
    Private Sub Subdivision_Zalreno()
        ' Each SD array starts with only index 0, which stays unused; the first layer is written
        ' at index 1.
        ReDim EpaisseurCoucheTemporaireSD(0)
        ReDim PoissonCoucheTemporaireSD(5, 0)
        ReDim InterfaceCoucheTemporaireSD(0)
        ReDim MateriauCoucheTemporaireSD(0)
        ReDim NiveauCoucheTemporaireSD(0)
        ReDim SousNiveauCoucheTemporaireSD(0)
        ReDim ParametreTemporaireSD(12, 0)
        ReDim FASTemporaireSD(5, 0)
        ' PoissonCorregido is cleared by the ReDim without Preserve further down, so its values
        ' are buffered here until then.
        Dim TempPoisson(0) As Object
        Dim d() As Double
        Dim NombreSD As Integer
        Dim ReferentielFAS As Integer

        NBCoucheSD = 0
        For Boucle0 As Integer = 1 To Ncapas
            ReferentielFAS = 0
            ' Only asphalt at level 1 or 2 and granular material at level 1 are subdivided; any
            ' other layer is copied as one layer.
            If (MateriauCoucheTemporaire(Boucle0) = "Enrobé Bitumineux" Or MateriauCoucheTemporaire(Boucle0) = "Asphalt mixture") And (NiveauCoucheTemporaire(Boucle0) = 1 Or NiveauCoucheTemporaire(Boucle0) = 2) Then
                ReferentielFAS = 1
            ElseIf (MateriauCoucheTemporaire(Boucle0) = "Matériaux granulaire" Or MateriauCoucheTemporaire(Boucle0) = "Granular material") And NiveauCoucheTemporaire(Boucle0) = 1 Then
                ReferentielFAS = 1
            End If

            If ReferentielFAS = 1 Then
                ' d holds the sublayer thicknesses with a zero-based index, so d.Length is the
                ' number of sublayers.
                d = subdivide(EpaisseurCoucheTemporaire(Boucle0), MateriauCoucheTemporaire(Boucle0))
                ' NombreSD is the last index already filled, so the new sublayers go at NombreSD +
                ' 1 onward. Example: after a first layer split into 3, Length is 4 and NombreSD is
                ' 3.
                If Boucle0 = 1 Then
                    NombreSD = 0
                Else
                    NombreSD = Int(EpaisseurCoucheTemporaireSD.Length) - 1
                End If
                Dim NombreSD1 = Int(d.Length)
                'Drain or insulation layer:
                If DrainingLayer <> -1 And Boucle0 < DrainingLayer0 Then
                    DrainingLayer += NombreSD1 - 1
                End If
                If InsulationLayer <> -1 And Boucle0 < InsulationLayer0 Then
                    InsulationLayer += NombreSD1 - 1
                End If
                ' NuevaCapa grows with the SD arrays so its entries stay aligned with the new
                ' layer indices.
                ReDim Preserve EpaisseurCoucheTemporaireSD(NombreSD + NombreSD1)
                ReDim Preserve NuevaCapa(NombreSD + NombreSD1)
                ReDim Preserve PoissonCoucheTemporaireSD(5, NombreSD + NombreSD1)
                ReDim Preserve FASTemporaireSD(5, NombreSD + NombreSD1)
                ReDim Preserve InterfaceCoucheTemporaireSD(NombreSD + NombreSD1)
                ReDim Preserve MateriauCoucheTemporaireSD(NombreSD + NombreSD1)
                ReDim Preserve NiveauCoucheTemporaireSD(NombreSD + NombreSD1)
                ReDim Preserve SousNiveauCoucheTemporaireSD(NombreSD + NombreSD1)
                ReDim Preserve ParametreTemporaireSD(12, NombreSD + NombreSD1)
                ReDim Preserve TempPoisson(NombreSD + NombreSD1)

                For Boucle = 1 To NombreSD1

                    NBCoucheSD = NBCoucheSD + 1
                    EpaisseurCoucheTemporaireSD(NombreSD + Boucle) = d(Boucle - 1)
                    ' NuevaCapa is 1 on the first sublayer of each original layer and 0 on the
                    ' following ones; an unsplit layer also gets 1.
                    If Boucle = 1 Then
                        NuevaCapa(NombreSD + Boucle) = 1
                    Else
                        NuevaCapa(NombreSD + Boucle) = 0
                    End If

                    For Boucle1 = 1 To 5
                        PoissonCoucheTemporaireSD(Boucle1, NombreSD + Boucle) = PoissonCoucheTemporaire(Boucle0, Boucle1)
                        FASTemporaireSD(Boucle1, NombreSD + Boucle) = FASTemporaire(Boucle0, Boucle1)
                    Next
                    InterfaceCoucheTemporaireSD(NombreSD + Boucle) = InterfaceCoucheTemporaire(Boucle0)
                    MateriauCoucheTemporaireSD(NombreSD + Boucle) = MateriauCoucheTemporaire(Boucle0)
                    NiveauCoucheTemporaireSD(NombreSD + Boucle) = NiveauCoucheTemporaire(Boucle0)
                    SousNiveauCoucheTemporaireSD(NombreSD + Boucle) = SousNiveauCoucheTemporaire(Boucle0)
                    'PoissonCorregido debe corresponder al poisson de la capa subdividida
                    TempPoisson(NombreSD + Boucle) = PoissonCorregido(Boucle0)
                    For Boucle1 = 1 To 12
                        ParametreTemporaireSD(Boucle1, NombreSD + Boucle) = ParametreTemporaire(Boucle0, Boucle1)
                    Next
                Next
            Else
                ' Length is one past the last filled index, so this appends exactly one slot.
                ' Example: with indices 1 to 3 filled, Length is 4 and the layer goes at index 4.
                NombreSD = Int(EpaisseurCoucheTemporaireSD.Length)

                ReDim Preserve EpaisseurCoucheTemporaireSD(NombreSD)
                ReDim Preserve NuevaCapa(NombreSD)
                ReDim Preserve PoissonCoucheTemporaireSD(5, NombreSD)
                ReDim Preserve FASTemporaireSD(5, NombreSD)
                ReDim Preserve InterfaceCoucheTemporaireSD(NombreSD)
                ReDim Preserve MateriauCoucheTemporaireSD(NombreSD)
                ReDim Preserve NiveauCoucheTemporaireSD(NombreSD)
                ReDim Preserve SousNiveauCoucheTemporaireSD(NombreSD)
                ReDim Preserve ParametreTemporaireSD(12, NombreSD)
                ReDim Preserve TempPoisson(NombreSD)

                NBCoucheSD = NBCoucheSD + 1
                EpaisseurCoucheTemporaireSD(NombreSD) = EpaisseurCoucheTemporaire(Boucle0)
                NuevaCapa(NombreSD) = 1
                For Boucle1 = 1 To 5
                    PoissonCoucheTemporaireSD(Boucle1, NombreSD) = PoissonCoucheTemporaire(Boucle0, Boucle1)
                    FASTemporaireSD(Boucle1, NombreSD) = FASTemporaire(Boucle0, Boucle1)
                Next
                InterfaceCoucheTemporaireSD(NombreSD) = InterfaceCoucheTemporaire(Boucle0)
                MateriauCoucheTemporaireSD(NombreSD) = MateriauCoucheTemporaire(Boucle0)
                NiveauCoucheTemporaireSD(NombreSD) = NiveauCoucheTemporaire(Boucle0)
                SousNiveauCoucheTemporaireSD(NombreSD) = SousNiveauCoucheTemporaire(Boucle0)
                'PoissonCorregido debe corresponder al poisson de la capa subdividida
                TempPoisson(NombreSD) = PoissonCorregido(Boucle0)
                For Boucle1 = 1 To 12
                    ParametreTemporaireSD(Boucle1, NombreSD) = ParametreTemporaire(Boucle0, Boucle1)
                Next

            End If
        Next
        ' ReDim without Preserve clears the working arrays, which is why every value needed
        ' afterwards was copied into the SD arrays or TempPoisson first.
        NBCouche = NBCoucheSD
        ReDim EpaisseurCoucheTemporaire(NBCouche)
        ReDim PoissonCoucheTemporaire(NBCouche, 5)
        ReDim InterfaceCoucheTemporaire(NBCouche)
        ReDim MateriauCoucheTemporaire(NBCouche)
        ReDim NiveauCoucheTemporaire(NBCouche)
        ReDim SousNiveauCoucheTemporaire(NBCouche)
        ReDim ParametreTemporaire(NBCouche, 12)
        ReDim FASTemporaire(NBCouche, 5)
        ReDim PoissonCorregido(NBCouche)
        ReDim espesoresSubdividido(NBCouche)


        ' This loop also covers index 0 and slot 0, both left at zero by the SD arrays.
        For Boucle0 = 0 To NBCouche
            For Boucle1 = 0 To 12
                ParametreTemporaire(Boucle0, Boucle1) = ParametreTemporaireSD(Boucle1, Boucle0)
            Next
            ' CInt converts each buffered value to Integer before it is stored.
            PoissonCorregido(Boucle0) = CInt(TempPoisson(Boucle0))
        Next


        ' Transposes (field, layer) back to (layer, field) for the Poisson and FAS arrays.
        For Boucle0 = 1 To NBCouche
            For Boucle1 = 1 To 5
                PoissonCoucheTemporaire(Boucle0, Boucle1) = PoissonCoucheTemporaireSD(Boucle1, Boucle0)
                FASTemporaire(Boucle0, Boucle1) = FASTemporaireSD(Boucle1, Boucle0)
            Next
        Next

        ' Array assignment shares the array object, so espesoresSubdividido and
        ' EpaisseurCoucheTemporaire become the same array, and the arrays made by the ReDims above
        ' for these names are replaced.
        espesoresSubdividido = EpaisseurCoucheTemporaireSD
        EpaisseurCoucheTemporaire = EpaisseurCoucheTemporaireSD
        InterfaceCoucheTemporaire = InterfaceCoucheTemporaireSD
        MateriauCoucheTemporaire = MateriauCoucheTemporaireSD
        NiveauCoucheTemporaire = NiveauCoucheTemporaireSD
        SousNiveauCoucheTemporaire = SousNiveauCoucheTemporaireSD


    End Sub
#Region "Enregistrer"
    ''' <summary>
    ''' Reads the asphalt parameters of layer i from the tab page named Tab inside TabCouche and
    ''' writes them into row i of the working arrays. Controls are found by name built from a prefix
    ''' plus Tab, so a name missing on that page gives Nothing and the following member access
    ''' throws.
    ''' </summary>
    Private Sub EnregistrerParametreEnrobe(ByVal Tab As String, ByVal i As Integer)
        Dim GroupBoxProprieteMeca As GroupBox
        Dim TextBoxDelta As TextBox
        Dim TextBoxAlpha As TextBox
        Dim TextBoxBeta As TextBox
        Dim TextBoxGamma As TextBox
        Dim TextBoxa1 As TextBox
        Dim TextBoxa2 As TextBox
        Dim TextBoxEo As TextBox
        Dim TextBoxEinf As TextBox
        Dim TextBoxk As TextBox
        Dim TextBoxh As TextBox
        Dim TextBoxTau As TextBox

        GroupBoxProprieteMeca = DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        ' Level 1 with the Wit option uses six slots from the text boxes; with the HS option it
        ' uses eight. If neither option is checked, only the level is set.
        If DirectCast(GroupBoxProprieteMeca.Controls("CheckBoxNiveau1" & Tab), CheckBox).Checked = True Then
            Dim RadioButtonWit As RadioButton = DirectCast(GroupBoxProprieteMeca.Controls("RadioButtonNiveau1Wit" & Tab), RadioButton)
            NiveauCoucheTemporaire(i) = 1
            If RadioButtonWit.Checked = True Then
                SousNiveauCoucheTemporaire(i) = 1
                TextBoxDelta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Delta" & Tab), TextBox)
                ' Text is converted implicitly to Double, so an entry that is not a number makes
                ' this assignment throw.
                ParametreTemporaire(i, 1) = TextBoxDelta.Text
                TextBoxAlpha = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Alpha" & Tab), TextBox)
                ParametreTemporaire(i, 2) = TextBoxAlpha.Text
                TextBoxBeta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Beta" & Tab), TextBox)
                ParametreTemporaire(i, 3) = TextBoxBeta.Text
                TextBoxGamma = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Gamma" & Tab), TextBox)
                ParametreTemporaire(i, 4) = TextBoxGamma.Text
                TextBoxa1 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Coeffa1" & Tab), TextBox)
                ParametreTemporaire(i, 5) = TextBoxa1.Text
                TextBoxa2 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Coeffa2" & Tab), TextBox)
                ParametreTemporaire(i, 6) = TextBoxa2.Text
                ' The Wit branch stores the fixed pair 11 and 4.5 right after the six model
                ' values, where level 2 stores Vb(i) and Va(i) in the same slots.
                ParametreTemporaire(i, 7) = 11
                ParametreTemporaire(i, 8) = 4.5
            ElseIf (DirectCast(GroupBoxProprieteMeca.Controls("RadioButtonNiveau1HS" & Tab), RadioButton).Checked = True) Then
                SousNiveauCoucheTemporaire(i) = 2
                TextBoxEo = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1EoHS" & Tab), TextBox)
                ParametreTemporaire(i, 1) = TextBoxEo.Text
                TextBoxEinf = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1EinfHS" & Tab), TextBox)
                ParametreTemporaire(i, 2) = TextBoxEinf.Text
                TextBoxDelta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1DeltaHS" & Tab), TextBox)
                ParametreTemporaire(i, 3) = TextBoxDelta.Text
                TextBoxk = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1kHS" & Tab), TextBox)
                ParametreTemporaire(i, 4) = TextBoxk.Text
                TextBoxh = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1hHS" & Tab), TextBox)
                ParametreTemporaire(i, 5) = TextBoxh.Text
                TextBoxTau = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1TauHS" & Tab), TextBox)
                ParametreTemporaire(i, 6) = TextBoxTau.Text
                TextBoxa1 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Coeffa1HS" & Tab), TextBox)
                ParametreTemporaire(i, 7) = TextBoxa1.Text
                TextBoxa2 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau1Coeffa2HS" & Tab), TextBox)
                ParametreTemporaire(i, 8) = TextBoxa2.Text
                ParametreTemporaire(i, 9) = 11
                ParametreTemporaire(i, 10) = 4.5
            End If
        End If
        GroupBoxProprieteMeca = DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        ' The level blocks are separate If statements, so if more than one level box is checked
        ' the later block overwrites the level and the slots it writes.
        If DirectCast(GroupBoxProprieteMeca.Controls("CheckBoxNiveau2" & Tab), CheckBox).Checked = True Then
            NiveauCoucheTemporaire(i) = 2
            If DirectCast(GroupBoxProprieteMeca.Controls("RadioButtonNiveau2Wit" & Tab), RadioButton).Checked = True Then
                SousNiveauCoucheTemporaire(i) = 1


                TextBoxDelta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Delta" & Tab), TextBox)
                ParametreTemporaire(i, 1) = TextBoxDelta.Text
                TextBoxAlpha = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Alpha" & Tab), TextBox)
                ParametreTemporaire(i, 2) = TextBoxAlpha.Text
                TextBoxBeta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Beta" & Tab), TextBox)
                ParametreTemporaire(i, 3) = TextBoxBeta.Text
                TextBoxGamma = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Gamma" & Tab), TextBox)
                ParametreTemporaire(i, 4) = TextBoxGamma.Text
                TextBoxa1 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Coeffa1" & Tab), TextBox)
                ParametreTemporaire(i, 5) = TextBoxa1.Text
                TextBoxa2 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxNiveau2Coeffa2" & Tab), TextBox)
                ParametreTemporaire(i, 6) = TextBoxa2.Text
                ' Level 2 takes the last two slots from the per-layer values Vb(i) and Va(i)
                ' instead of the fixed 11 and 4.5.
                ParametreTemporaire(i, 7) = Vb(i)
                ParametreTemporaire(i, 8) = Va(i)
            ElseIf (DirectCast(GroupBoxProprieteMeca.Controls("RadioButtonNiveau2HS" & Tab), RadioButton).Checked = True) Then

                SousNiveauCoucheTemporaire(i) = 2

                ' These names use a lowercase "niveau2"; the string lookup on a control collection
                ' ignores case, so they match the same way as the others.
                TextBoxEo = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2EoHS" & Tab), TextBox)
                ParametreTemporaire(i, 1) = TextBoxEo.Text
                TextBoxEinf = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2EinfHS" & Tab), TextBox)
                ParametreTemporaire(i, 2) = TextBoxEinf.Text
                TextBoxDelta = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2DeltaHS" & Tab), TextBox)
                ParametreTemporaire(i, 3) = TextBoxDelta.Text
                TextBoxk = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2kHS" & Tab), TextBox)
                ParametreTemporaire(i, 4) = TextBoxk.Text
                TextBoxh = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2hHS" & Tab), TextBox)
                ParametreTemporaire(i, 5) = TextBoxh.Text
                TextBoxTau = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2TauHS" & Tab), TextBox)
                ParametreTemporaire(i, 6) = TextBoxTau.Text
                TextBoxa1 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2Coeffa1HS" & Tab), TextBox)
                ParametreTemporaire(i, 7) = TextBoxa1.Text
                TextBoxa2 = DirectCast(GroupBoxProprieteMeca.Controls("TextBoxniveau2Coeffa2HS" & Tab), TextBox)
                ParametreTemporaire(i, 8) = TextBoxa2.Text
                ParametreTemporaire(i, 9) = Vb(i)
                ParametreTemporaire(i, 10) = Va(i)
            End If
        End If
        GroupBoxProprieteMeca = DirectCast(TabCouche.Controls.Item(Tab), TabPage).Controls("GroupBoxProprieteMecaniqueEnrobe" & Tab)
        ' Level 3 reads no text boxes; it sets sublevel 0 and writes only slots 1 and 2, leaving
        ' the other slots as they were.
        If DirectCast(GroupBoxProprieteMeca.Controls("CheckBoxNiveau3" & Tab), CheckBox).Checked = True Then
            NiveauCoucheTemporaire(i) = 3
            SousNiveauCoucheTemporaire(i) = 0
            ParametreTemporaire(i, 1) = 11
            ParametreTemporaire(i, 2) = 4.5
        End If
        'Fatigue:
        FASTemporaire(i, 1) = 1
        ' All five FAS factors of layer i are set to 1 whatever level was chosen.
        FASTemporaire(i, 2) = 1
        FASTemporaire(i, 3) = 1
        FASTemporaire(i, 4) = 1
        FASTemporaire(i, 5) = 1
    End Sub

#End Region

End Class
