' Adds three fields starting at zero or False, and a constructor that builds the form's designer
' controls.
Partial Class frmLoad
    Dim boucle As Integer = 0
    Dim CaseDeverouiller As Integer = 0
    Dim ToucheTextBox As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
