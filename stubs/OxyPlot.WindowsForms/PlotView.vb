' Stand-in for OxyPlot.WindowsForms.PlotView: a control that holds its plot model and repaints
' when the model is set or InvalidatePlot is called. It draws a plain surface with the model's
' title (see PlotPicture.vb), not the plot itself. The cursors are kept for the designer code.

Imports OxyPlot

Namespace Global.OxyPlot.WindowsForms

    Public Class PlotView
        Inherits Control

        Private _model As PlotModel

        Public Property PanCursor As Cursor
        Public Property ZoomHorizontalCursor As Cursor
        Public Property ZoomRectangleCursor As Cursor
        Public Property ZoomVerticalCursor As Cursor

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            BackColor = Color.White
        End Sub

        ''' <summary>The plot model shown by the view.</summary>
        Public Property Model As PlotModel
            Get
                Return _model
            End Get
            Set(value As PlotModel)
                _model = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Asks the view to redraw its model.</summary>
        Public Sub InvalidatePlot(Optional updateData As Boolean = True)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            PlotPicture.Draw(e.Graphics, _model, ClientRectangle, BackColor, Font)
        End Sub
    End Class

End Namespace
