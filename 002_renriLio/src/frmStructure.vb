' Partial form class holding per-instance state and the designer's construction and disposal; the
' constructor builds the controls through InitializeComponent, and Dispose releases the component
' container before the base form cleans up.
Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

 Private IStructure As Int32 = 1
    Private NumeroLabelErreur As Int32 = 1
    ''' <summary>
    ''' Each array has upper bound 10, so it holds 11 Doubles, indices 0 to 10.
    ''' </summary>
    Private EpaisseurCoucheMini(10) As Double
    Private EpaisseurCoucheMax(10) As Double
    Private Va(10) As Double
    Private Vb(10) As Double

    Private AdressFichier As String = ""
    Private ToucheCombobox As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
