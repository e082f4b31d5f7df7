' Partial form class whose constructor builds the designer layout and whose Dispose frees the
' designer's components, plus form-wide counters, a file path, a combobox flag and four Double
' arrays.
Partial Class FStructure
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'Variable globale
    Dim IStructure As Integer = 1 'Compteur
    Dim NumeroLabelErreur As Integer = 1
    ''' <summary>
    ''' In Visual Basic, a bound of 10 gives indices 0 to 10, so each of these arrays holds 11
    ''' values.
    ''' </summary>
    Dim EpaisseurCoucheMini(10) As Double
    Dim EpaisseurCoucheMax(10) As Double
    Dim Va(10) As Double
    Dim Vb(10) As Double
    Dim AdressFichier As String = ""
    Dim ToucheCombobox As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, the base form is disposed even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
