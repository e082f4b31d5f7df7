' Copies every grid cell, with column headers, to the clipboard, writes that clipboard text to
' SSR.txt in the temp folder, and opens the file.
Partial Public Class FGel
    Inherits System.Windows.Forms.Form

    Private Sub ButtonExport_Click(sender As Object, e As EventArgs) Handles ButtonExport.Click
        Clipboard.Clear()

        DataGridView1.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridView1.SelectAll()
        Dim gridContent As DataObject = DataGridView1.GetClipboardContent()
        ' With no cells to copy, the content is Nothing and the clipboard stays cleared, so an
        ' empty file is written.
        If gridContent IsNot Nothing Then Clipboard.SetDataObject(gridContent)

        Dim get_temp_path = My.Computer.FileSystem.SpecialDirectories.Temp
        Dim strFilePath As String = get_temp_path & "\SSR.txt"
        Dim oFileStream As System.IO.FileStream
        ' File.Create overwrites any earlier SSR.txt, so each export replaces the last one.
        oFileStream = System.IO.File.Create(strFilePath)
        Dim myEncoder As New System.Text.UTF8Encoding(True)
        Dim GetEncodedDataChar() As Byte = _
        myEncoder.GetBytes(Clipboard.GetText())
        oFileStream.Write(GetEncodedDataChar, 0, GetEncodedDataChar.Length)
        oFileStream.Close()
        ' Where no viewer can open the file, a message tells where it was written.
        Try
            Process.Start(strFilePath)
        Catch ex As Exception
            ' The message language follows the French checkbox on FHome.
            If FHome.ChangeToFrancais.Checked Then
                MsgBox("Le fichier SSR a été enregistré dans : " & strFilePath, MsgBoxStyle.Information, "SSR")
            Else
                MsgBox("The SSR file was saved in: " & strFilePath, MsgBoxStyle.Information, "SSR")
            End If
        End Try
    End Sub
End Class
