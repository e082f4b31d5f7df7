' Declares the designer part of a Windows Forms window with a file menu, a help entry, two numeric
' inputs, labels, a text box, a check box and a validate button, plus private fields. The
' constructor builds the controls first, and Dispose releases the component container before the
' base form cleans up.
Imports GMap.NET
Imports GMap.NET.MapProviders

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FNbEcas
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers marked with Handles attach to whichever control is
    ''' assigned here.
    ''' </summary>
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrersousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripGuideUtilisateur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoutonValiderNbEcas As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownS0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownR As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBoxFiabilite As System.Windows.Forms.GroupBox
    Friend WithEvents LabelECASr As System.Windows.Forms.Label
    Friend WithEvents LabelS0 As System.Windows.Forms.Label
    Friend WithEvents LabelR As System.Windows.Forms.Label
    Friend WithEvents TextBoxECASr As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

    Private EcasSauvegarde As Double
    Private workingDir As String
    Private AdressFichier As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any other code reads these control fields, otherwise
    ''' they are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if releasing the components throws.
        Try
            ' The container is only released on an explicit Dispose call, and only if one was
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
