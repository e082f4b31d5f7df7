' Declares, as one partial part of the FECAS form, the controls the Windows Forms designer places
' on it: per-axle configuration and weight text boxes with their labels on tab pages, a name box
' on the tenth tab, a file and tools menu, a validate button and two form-level state fields.
' Because the controls are declared WithEvents, their events can be bound with Handles clauses
' anywhere in this class, so renaming a field here also requires renaming it in those clauses.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Names follow the pattern kind, field, row number, tab; each row pairs a config box and a
    ''' weight box with a type label and a weight label.
    ''' </summary>
    Friend WithEvents Labeltype5Tab9 As Label
    Friend WithEvents TextBoxPoids5Tab9 As TextBox
    Friend WithEvents TextBoxconfig5Tab9 As TextBox
    Friend WithEvents LabelPoids4Tab9 As Label
    Friend WithEvents Labeltype4Tab9 As Label
    Friend WithEvents TextBoxPoids4Tab9 As TextBox
    Friend WithEvents TextBoxconfig4Tab9 As TextBox
    Friend WithEvents LabelPoids3Tab9 As Label
    Friend WithEvents Labeltype3Tab9 As Label
    Friend WithEvents TextBoxPoids3Tab9 As TextBox
    Friend WithEvents TextBoxconfig3Tab9 As TextBox
    Friend WithEvents LabelPoids2Tab9 As Label
    Friend WithEvents Labeltype2Tab9 As Label
    Friend WithEvents TextBoxPoids2Tab9 As TextBox
    Friend WithEvents TextBoxconfig2Tab9 As TextBox
    Friend WithEvents TextBoxEcasTab9 As TextBox
    ''' <summary>
    ''' The tenth tab repeats the ninth tab's row layout for rows 1 to 5 and adds a name box and one
    ''' axle label per row.
    ''' </summary>
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents LabelEcasTab10 As Label
    Friend WithEvents TextBoxNomTab10 As TextBox
    Friend WithEvents LabelNomTab10 As Label
    Friend WithEvents LabelPoids1Tab10 As Label
    Friend WithEvents Labeltype1Tab10 As Label
    Friend WithEvents TextBoxPoids1Tab10 As TextBox
    Friend WithEvents TextBoxconfig1Tab10 As TextBox
    Friend WithEvents LabelEssieu5Tab10 As Label
    Friend WithEvents LabelEssieu4Tab10 As Label
    Friend WithEvents LabelEssieu3Tab10 As Label
    Friend WithEvents LabelEssieu2Tab10 As Label
    Friend WithEvents LabelEssieu1Tab10 As Label
    Friend WithEvents LabelPoids5Tab10 As Label
    Friend WithEvents Labeltype5Tab10 As Label
    Friend WithEvents TextBoxPoids5Tab10 As TextBox
    Friend WithEvents TextBoxconfig5Tab10 As TextBox
    Friend WithEvents LabelPoids4Tab10 As Label
    Friend WithEvents Labeltype4Tab10 As Label
    Friend WithEvents TextBoxPoids4Tab10 As TextBox
    Friend WithEvents TextBoxconfig4Tab10 As TextBox
    Friend WithEvents LabelPoids3Tab10 As Label
    Friend WithEvents Labeltype3Tab10 As Label
    Friend WithEvents TextBoxPoids3Tab10 As TextBox
    Friend WithEvents TextBoxconfig3Tab10 As TextBox
    Friend WithEvents LabelPoids2Tab10 As Label
    Friend WithEvents Labeltype2Tab10 As Label
    Friend WithEvents TextBoxPoids2Tab10 As TextBox
    Friend WithEvents TextBoxconfig2Tab10 As TextBox
    Friend WithEvents TextBoxEcasTab10 As TextBox
    Friend WithEvents LabelWarningQuantite As Label
    Friend WithEvents Labelintroduction As Label
    ''' <summary>
    ''' The File group holds new and quit entries split by a separator; the Tools group opens the
    ''' database and adds a new vehicle.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FichierToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OutilsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OuvrirLaBaseDeDonnéesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AjouterNouveauVéhiculeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BoutonValider As Button

    ''' <summary>
    ''' It has no initializer, so it holds 0 until code in the class assigns it.
    ''' </summary>
    Dim initialisation As Double
    ''' <summary>
    ''' It has no initializer, so it holds False until code in the class assigns it.
    ''' </summary>
    Dim ModifierVehicule As Boolean

End Class
