' Declares the start window as a Windows Forms form: several menu groups for file,
' undo/redo/select-all, language and help commands, a status strip with progress bars, open and
' save file dialogs, and a field for an iTextSharp PDF writer. The OxyPlot and iTextSharp imports
' let the rest of the class use chart series, axes and PDF types without qualification. The
' constructor runs InitializeComponent, which is needed before the control fields are used.
' Dispose releases the components container before the base form.
Imports OxyPlot.Series
Imports OxyPlot.Axes
Imports iTextSharp.text
Imports iTextSharp.text.pdf

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents field below is Nothing, so it must run
    ''' before any other code touches the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, so other managed objects
            ' are left alone. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base form disposes its own child controls and window handle, so this call must
            ' always run last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls with Handles clauses. Assigning a new
    ''' control to one of these fields moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator As ToolStripSeparator
    Friend WithEvents toolStripSeparator1 As ToolStripSeparator
    Friend WithEvents toolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' The status strip holds the progress bar items declared in this class.
    ''' </summary>
    Friend WithEvents StatusStrip1 As StatusStrip
    ''' <summary>
    ''' The two dialogs are fields, so the same instances and their last chosen paths are reused
    ''' across calls.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    ''' <summary>
    ''' Prueba is Spanish for "test". The names ending in 1 and 2 form further parallel menu sets.
    ''' </summary>
    Friend WithEvents PruebaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator4 As ToolStripSeparator
    Friend WithEvents toolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents toolStripSeparator9 As ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents toolStripSeparator7 As ToolStripSeparator
    Friend WithEvents toolStripSeparator8 As ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar As ToolStripProgressBar
    Friend WithEvents FileToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents toolStripSeparator10 As ToolStripSeparator
    Friend WithEvents toolStripSeparator11 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents SpanishToolStripMenuItem2 As ToolStripMenuItem

    ''' <summary>
    ''' A class-level Dim is Private, so this PDF writer is shared state visible only inside
    ''' frmStart. It starts as Nothing until some code assigns it.
    ''' </summary>
    Dim pdfWrite As PdfWriter
End Class
