''' <summary>
''' Text helpers for the fixed-width LEAF listings. 002 compiles this same file (renriLio.vbproj),
''' where it is renriLio.modNumerical.
''' </summary>
Module modNumerical
#Region "depreciated"
    ''' <summary>
    ''' Pads SS on the left with spaces to width N. N is ByRef: when SS is longer, the caller's N is
    ''' raised to Len(SS) and SS comes back unchanged. Example: N = 5 and "ab" give "   ab".
    ''' </summary>
    Function LPad(ByRef N As Integer, ByRef SS As String) As String
        Dim L As Integer

        L = Len(SS)
        If L > N Then N = L
        LPad = Space(N - L) + SS
    End Function
#End Region
End Module
