''' <summary>
''' Waiting screen: on load it sets the progress bar's foreground colour, and clicking its link
''' label opens a web page through the default handler.
''' </summary>
Public Class frmWait

    Private Sub frmWait_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ProgressBar_Parcial.ForeColor = Color.Aqua
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://research-chair.example")
    End Sub


End Class
