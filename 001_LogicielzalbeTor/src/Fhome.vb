' Main window of the application, declared as a partial designer-generated form. It holds the
' event-wired labels, the language menu items and a few state fields. The constructor builds the
' controls, and disposal releases the designer's component container before the base form cleans
' up.
Imports System.Globalization.CultureInfo
Imports CalculLineaireClassLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FHome
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' The container is only disposed on explicit disposal, and only if the designer
            ' created it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Labelecranaffichage As Label
    Friend WithEvents Labelaffichage2 As Label
    Friend WithEvents LangageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeToAnglais As ToolStripMenuItem
    Friend WithEvents ChangeToFrancais As ToolStripMenuItem
    Friend WithEvents LabelInfo As Label
    Friend WithEvents LabelObj As Label
    Friend WithEvents LabelLoad As Label
    Friend WithEvents LabelClima As Label
    Friend WithEvents LabelPavem As Label
    Friend WithEvents LabelDamage As Label
    Friend WithEvents LabelGel As Label
    Friend WithEvents LabelCalcul As Label
    Friend WithEvents OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripSeparator

    Dim FHomeActivated As Boolean

    Private StructureDir As String
    Private NTabIndex As Integer

    Private IStructure As Integer = 1

    Private WorkingDir As String

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls exist before other code uses
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
