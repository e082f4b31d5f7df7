''' <summary>
''' NumericUpDown whose arrows are hidden until the control has the focus (QuandFocus), or has the
''' focus or the mouse over it (QuandFocusOuQuandSouris).
''' </summary>
Public Class NumericUpDownNoArrow
    Inherits NumericUpDown

    Public Enum ModeAffichageFleche
        QuandFocus
        QuandFocusOuQuandSouris
    End Enum

    Private _affichageFleches As ModeAffichageFleche = ModeAffichageFleche.QuandFocusOuQuandSouris
    Private _focus As Boolean

    Public Property AffichageFleches As ModeAffichageFleche
        Get
            Return _affichageFleches
        End Get
        Set(value As ModeAffichageFleche)
            _affichageFleches = value
            MettreAJourFleches()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' The mouse events of the child controls (the text box and the arrow part) fire on the
        ' children themselves, so each child is hooked to recompute visibility on enter and leave.
        For Each c As Control In Controls
            AddHandler c.MouseEnter, AddressOf Survol
            AddHandler c.MouseLeave, AddressOf Survol
        Next
        ' With no handle yet and no focus, this starts the arrows hidden.
        MettreAJourFleches()
    End Sub

    Private Sub Survol(sender As Object, e As EventArgs)
        MettreAJourFleches()
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        _focus = True
        MettreAJourFleches()
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        MyBase.OnLeave(e)
        _focus = False
        MettreAJourFleches()
    End Sub

    Protected Overrides Sub OnMouseEnter(e As EventArgs)
        MyBase.OnMouseEnter(e)
        MettreAJourFleches()
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        MettreAJourFleches()
    End Sub

    ''' <summary>
    ''' The arrows are the child control that is not the text box.
    ''' </summary>
    Private Sub MettreAJourFleches()
        ' The cursor's current position is tested, not the event, so moving from this control onto
        ' a child still counts as inside. Before the handle exists, the mouse counts as outside.
        Dim souris As Boolean = IsHandleCreated AndAlso ClientRectangle.Contains(PointToClient(Control.MousePosition))
        ' Focus shows the arrows in either mode; hovering shows them only in
        ' QuandFocusOuQuandSouris.
        Dim visible As Boolean = _focus OrElse
            (_affichageFleches = ModeAffichageFleche.QuandFocusOuQuandSouris AndAlso souris)
        For Each c As Control In Controls
            If Not TypeOf c Is TextBox Then c.Visible = visible
        Next
    End Sub

End Class
