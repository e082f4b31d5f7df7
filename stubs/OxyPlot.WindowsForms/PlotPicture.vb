' Part of the OxyPlot renderer stand-in (PlotView, PngExporter): the plain picture both draw for
' a plot model, a background with the model's title at the top. Axes and series are not drawn.

Imports OxyPlot

Friend Module PlotPicture

    Friend Sub Draw(g As Graphics, model As PlotModel, bounds As Rectangle, back As Color, font As Font)
        Using b As New SolidBrush(back)
            g.FillRectangle(b, bounds)
        End Using
        If model Is Nothing OrElse String.IsNullOrEmpty(model.Title) Then Return
        Using f As New StringFormat() With {.Alignment = StringAlignment.Center}
            g.DrawString(model.Title, font, Brushes.Black, New RectangleF(bounds.X, bounds.Y + 4, bounds.Width, bounds.Height - 4), f)
        End Using
    End Sub

End Module
