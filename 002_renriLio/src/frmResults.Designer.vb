<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmResults
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxDepthDamageGranular As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTypeDamage As System.Windows.Forms.ComboBox
    Friend WithEvents Plot_Performance As OxyPlot.WindowsForms.PlotView
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PlotDeformTransv_Granular As OxyPlot.WindowsForms.PlotView
    Friend WithEvents tablePavement As System.Windows.Forms.DataGridView
    Friend WithEvents LabelDepth As System.Windows.Forms.Label
    Friend WithEvents LabelResponse As System.Windows.Forms.Label
    Friend WithEvents LabelStressType As System.Windows.Forms.Label
    Friend WithEvents ck_reference As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxDepth As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxStressType As System.Windows.Forms.ComboBox
    Friend WithEvents PlotView1 As OxyPlot.WindowsForms.PlotView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelCrossSection As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEqDamage As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlDeformGranulares As System.Windows.Forms.Panel
    Friend WithEvents Plot_ep_t As OxyPlot.WindowsForms.PlotView
    Friend WithEvents LabelPBD As Label
    Friend WithEvents PlotLimitState As OxyPlot.WindowsForms.PlotView
    Friend WithEvents Plot_s3_t As OxyPlot.WindowsForms.PlotView
    Friend WithEvents Plot_q_t As OxyPlot.WindowsForms.PlotView
	Friend WithEvents Panel6 As Panel
	Friend WithEvents Panel5 As Panel
	Friend WithEvents lblDepthDamage As Label
	Friend WithEvents LabelTypeDamage As Label
	Friend WithEvents CheckBoxReferenceDamage As CheckBox
	Friend WithEvents DataGridXYZ_Granular As DataGridView
	Friend WithEvents X As DataGridViewTextBoxColumn
	Friend WithEvents Y As DataGridViewTextBoxColumn
	Friend WithEvents Z As DataGridViewTextBoxColumn
	Friend WithEvents Damage As DataGridViewTextBoxColumn
	Friend WithEvents JALVETRA As DataGridViewTextBoxColumn
	Friend WithEvents Reference As DataGridViewTextBoxColumn
	Friend WithEvents Equivalent_Damage As DataGridViewTextBoxColumn
	Friend WithEvents PlotDeformTransv_Suelo As OxyPlot.WindowsForms.PlotView
	Friend WithEvents DataGridXYZ_Suelo As DataGridView
	Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
	Friend WithEvents CriticalStrain As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
	Friend WithEvents MenuStrip1 As MenuStrip
	Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents PrintPreviewToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents toolStripSeparator2 As ToolStripSeparator
	Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents ContentsToolStripMenuItem As ToolStripMenuItem
	Friend WithEvents cb_CrossSection As ComboBox
	Friend WithEvents PlotDeformTransv_Total As OxyPlot.WindowsForms.PlotView
	Friend WithEvents TabPage1 As TabPage
	Friend WithEvents NumericUpDownAnneePass As NumericUpDown
	Friend WithEvents Label2 As Label
	Friend WithEvents NumericUpDownAnneeConstr As NumericUpDown
	Friend WithEvents Label1 As Label
	Friend WithEvents PlotViewDP_Prob As OxyPlot.WindowsForms.PlotView
	Friend WithEvents Chart1 As DataVisualization.Charting.Chart
	Friend WithEvents NumericUpDownS0 As NumericUpDown
	Friend WithEvents LabelS0 As Label
	Friend WithEvents TextBoxECASconcep As TextBox
	Friend WithEvents LabelECASr As Label
	Friend WithEvents TextBoxECASconsom As TextBox
	Friend WithEvents Label3 As Label
	Friend WithEvents Label4 As Label
	Friend WithEvents NumericUpDownR As NumericUpDown
	Friend WithEvents Label5 As Label
	Friend WithEvents TabControl2 As TabControl
	Friend WithEvents TabPage3 As TabPage
	Friend WithEvents DPadm As NumericUpDown
	Friend WithEvents Label7 As Label
	Friend WithEvents TextBoxDL As TextBox
	Friend WithEvents Label9 As Label
	Friend WithEvents Label8 As Label
	Friend WithEvents TextBoxNess As TextBox
	Friend WithEvents TextBoxL As TextBox
	Friend WithEvents LabelDureeVie As Label
	Friend WithEvents TextBoxTauxAccr As TextBox
	Friend WithEvents LabelTauxAccr As Label
	Friend WithEvents TextBoxDureeVie As NumericUpDown
	Friend WithEvents Label6 As Label
	Friend WithEvents TextBoxDPcrit As TextBox
	Friend WithEvents Label_pss As Label
    Friend WithEvents Panel7 As Panel
End Class
