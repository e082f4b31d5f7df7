' Draws lines and rectangle outlines at absolute page coordinates through the direct content of
' the form's pdfWrite writer, using iTextSharp.
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class frmStart
    Inherits Form

#Region "Variables"
#End Region

#Region "Funciones"
    Private Sub PintaLinea(ByVal numGrosor As Double, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        Dim cb As PdfContentByte
        cb = pdfWrite.DirectContent
        ' The width stays set on the shared content byte, so later strokes keep it until it is set
        ' again.
        cb.SetLineWidth(numGrosor)
        cb.MoveTo(x1, y1)
        cb.LineTo(x2, y2)
        cb.Stroke()
    End Sub

    ''' <summary>
    ''' (x1,y1) and (x2,y2) are opposite corners. Each edge is stroked on its own.
    ''' </summary>
    Private Sub PintaCuadrado(ByVal numGrosor As Double, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer, ByVal pdfDoc As Document)
        Dim cb As PdfContentByte
        cb = pdfWrite.DirectContent
        cb.SetLineWidth(numGrosor)

        cb.MoveTo(x1, y1)
        cb.LineTo(x2, y1)
        cb.Stroke()

        cb.MoveTo(x2, y1)
        cb.LineTo(x2, y2)
        cb.Stroke()

        cb.MoveTo(x2, y2)
        cb.LineTo(x1, y2)
        cb.Stroke()

        cb.MoveTo(x1, y2)
        cb.LineTo(x1, y1)
        cb.Stroke()

        ' This adds an empty line to the document's text flow. The box itself is not moved by it.
        pdfDoc.Add(Chunk.NEWLINE)
    End Sub
#End Region
End Class
