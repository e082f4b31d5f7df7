' Stand-in for OxyPlot.Wpf.PngExporter and ExporterExtensions.ExportToFile: writes a PNG picture
' of the exporter's size, a white surface with the model's title (see PlotPicture.vb), not the
' plot itself.

Imports System.Runtime.CompilerServices
Imports OxyPlot

Namespace Global.OxyPlot.Wpf

    ''' <summary>Exports a plot model to a PNG picture of Width x Height pixels.</summary>
    Public Class PngExporter
        Public Property Width As Integer = 600
        Public Property Height As Integer = 400
    End Class

    Public Module ExporterExtensions

        ''' <summary>Writes the model as a PNG file at path, replacing any file there.</summary>
        <Extension>
        Public Sub ExportToFile(exporter As PngExporter, model As PlotModel, path As String)
            Using bmp As New Bitmap(exporter.Width, exporter.Height)
                Using g = Graphics.FromImage(bmp)
                    Using font As New Font("Arial", 12, FontStyle.Bold)
                        PlotPicture.Draw(g, model, New Rectangle(0, 0, bmp.Width, bmp.Height), Color.White, font)
                    End Using
                End Using
                bmp.Save(path, Imaging.ImageFormat.Png)
            End Using
        End Sub

    End Module

End Namespace
