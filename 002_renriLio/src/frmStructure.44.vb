' Clears all ten layer combo boxes, reads the given file as lines, and passes them to
' abrir_estructura_Zalreno.
Imports System.IO

Partial Friend Class frmStructure
    Inherits System.Windows.Forms.Form

    Private Sub OuvrirStructureChaussée(AdresseFichier As String)
        ' Index -1 leaves each box with no selection before the file's lines are applied.
        ComboBoxCouche1.SelectedIndex = -1
        ComboBoxCouche2.SelectedIndex = -1
        ComboBoxCouche3.SelectedIndex = -1
        ComboBoxCouche4.SelectedIndex = -1
        ComboBoxCouche5.SelectedIndex = -1
        ComboBoxCouche6.SelectedIndex = -1
        ComboBoxCouche7.SelectedIndex = -1
        ComboBoxCouche8.SelectedIndex = -1
        ComboBoxCouche9.SelectedIndex = -1
        ComboBoxCouche10.SelectedIndex = -1

        ' A missing or unreadable file throws here, after the boxes are already cleared.
        Dim AllLines As List(Of String) = File.ReadAllLines(AdresseFichier).ToList

        abrir_estructura_Zalreno(AllLines)

    End Sub

End Class
