' Designer-side declarations for the load form's menu item and its save and open file dialogs.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLoad
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

    Friend WithEvents ContentsToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these dialogs' events.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog

End Class
