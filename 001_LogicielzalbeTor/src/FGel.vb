' Declares the designer-generated side of a Windows Forms form: its controls, held WithEvents so
' that Handles clauses anywhere in the class can bind to their events, and a few private fields of
' state shared by every partial part of the class.
Imports System.Math
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FGel
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each NumericUpDown keeps a Decimal Value that stays within its Minimum and Maximum.
    ''' </summary>
    Friend WithEvents TextBoxEpaisseur10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxEpaisseur2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelCapaDrenante As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts as Nothing until some code assigns a DataTable to it.
    ''' </summary>
    Private TableauValeur As System.Data.DataTable
    ''' <summary>
    ''' Like any Integer field, this one and the next start at 0.
    ''' </summary>
    Private VerificationErreur As Integer
    Private VerificateurChangementCase As Integer
    ''' <summary>
    ''' One slot per layer, 1 to 10 (slot 0 unused).
    ''' </summary>
    Private VerificationErreurKersten(10) As Integer

End Class
