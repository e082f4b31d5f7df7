' Declares the designer-generated part of a Windows Forms form: the controls it holds as
' WithEvents fields, a constructor that calls InitializeComponent, and disposal of the designer's
' component container. The controls include a chart, a grid with id, name, latitude, longitude and
' distance columns, latitude, longitude and elevation text boxes, a binding source and a table
' adapter.
Imports System.ComponentModel
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices.ComTypes
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FClimat
    Inherits System.Windows.Forms.Form

    Dim Validation As Boolean = False
    Dim messageAlerte As String
    Dim ModificationClimat As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base form's disposal even if disposing the container throws.
        ' The container is disposed only when disposing is True, and is skipped when it is
        ' Nothing.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label15 As Label
    Friend WithEvents ConditionClimatique1TableAdapter1 As Logiciel_zalbeTor.donnee_logicielDataSetTableAdapters.ConditionClimatique1TableAdapter
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ChartTemp0 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents name0 As DataGridViewTextBoxColumn
    Friend WithEvents lat0 As DataGridViewTextBoxColumn
    Friend WithEvents lon0 As DataGridViewTextBoxColumn
    Friend WithEvents dist0 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The group box's labels and text boxes come in latitude, longitude and elevation pairs, apart
    ''' from the separate TextBoxLat and TextBoxLon below.
    ''' </summary>
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelLatSauvegarde As Label
    Friend WithEvents LabelLonSauvegarde As Label
    Friend WithEvents TextBoxLonSauvegarde As TextBox
    Friend WithEvents TextBoxLatSauvegarde As TextBox
    Friend WithEvents LabelElevSauvegarde As Label
    Friend WithEvents TextBoxElevSauvegarde As TextBox
    Friend WithEvents ConditionClimatiqueBindingSource As BindingSource
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents TextBoxLon As TextBox
    Friend WithEvents TextBoxLat As TextBox
End Class
