' Part of the home form's code. One handler switches the window title, menus and tile labels to
' English. Another computes pavement roughness (IRI) growth: it builds cumulative layer
' coefficient sums and allowed loads per layer, takes the smallest, derives a yearly IRI increase
' and tabulates IRI over the design age. It needs the CalculSetup structures and the ModuleErdrick
' IRI inputs filled beforehand, and it reads the language menu's checked state to pick the
' result-list text. A third handler opens the data file through the shell.
Option Compare Text

Imports System.Data.OleDb
Imports System.IO
Imports System.Math
Imports System.Runtime.InteropServices

Partial Public Class FHome
    Inherits System.Windows.Forms.Form

    'Subrutina que permite traducir a inglés el contenido del software
    Private Sub AnglaisToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChangeToAnglais.Click
        ' Layout is suspended and resumed around all the text changes so the home panel is laid
        ' out once, not once per label.
        TableLayoutPanelAccueil.SuspendLayout()
        Me.ChangeToFrancais.Checked = False
        Me.ChangeToAnglais.Checked = True
        Me.Text = "zalbetor -Me: Software for mechanistic-empirical design of flexible pavement zalbetor"

        Me.FichierToolStripMenuItem.Text = "&File"
        Me.NouveauToolStripMenuItem.Text = "&New"
        Me.OuvrirToolStripMenuItem.Text = "&Open"
        Me.EnregistrerToolStripMenuItem.Text = "&Save"
        Me.EnregistrersousToolStripMenuItem.Text = "Save &As"
        Me.QuitterToolStripMenuItem.Text = "&Exit"
        Me.ModuleToolStripMenuItem.Text = "Module"
        Me.InformationGénéraleToolStripMenuItem.Text = "General information"
        Me.ObjectifsDeConceptionToolStripMenuItem.Text = "Design objectives"
        Me.DéfinitionDeLaChargeToolStripMenuItem.Text = "Definition of the load"
        Me.DonnéesClimatiquesToolStripMenuItem.Text = "Climate data"
        Me.StructureDeLaChausséeToolStripMenuItem.Text = "Pavement structure"
        Me.ModèlesDendommagementToolStripMenuItem.Text = "Performance models"
        Me.VérificationAuGelToolStripMenuItem.Text = "Frost analysis"
        Me.AideToolStripMenuItem.Text = "&Help"
        Me.SommaireToolStripMenuItem.Text = "User's Guide"

        Me.ÀproposdeToolStripMenuItem.Text = "About..."
        Me.LangageToolStripMenuItem.Text = "Language"
        Me.ChangeToFrancais.Text = "French"
        Me.ChangeToAnglais.Text = "English"

        ' vbCrLf breaks each tile caption onto two lines.
        Me.LabelInfo.Text = "GENERAL" & vbCrLf & "INFORMATION"
        Me.LabelObj.Text = "DESIGN" & vbCrLf & "OBJECTIVES"
        Me.LabelLoad.Text = "DEFINITION" & vbCrLf & "OF THE LOAD"
        Me.LabelClima.Text = "CLIMATE" & vbCrLf & "DATA"
        Me.LabelPavem.Text = "PAVEMENT" & vbCrLf & "STRUCTURE"
        Me.LabelDamage.Text = "PERFORMANCE" & vbCrLf & "MODELS"
        Me.LabelGel.Text = "FROST" & vbCrLf & "ANALYSIS"
        Me.LabelCalcul.Text = "START" & vbCrLf & "CALCULATIONS"
        TableLayoutPanelAccueil.ResumeLayout()
    End Sub




    'Subrutina que calcula la evolución de IRI del pavimento 
    Public Sub CalculoIRI_Erdrick()

        ' Eleven rows (0 to 10) hold the IRI curve at tenths of the design age; column 0 is the
        ' age, column 1 the IRI.
        ReDim ModuleErdrick.IRI_acum(0 To 10, 0 To 1)

        ModuleErdrick.IRI_dIRI = 0
        FLoiEndommagement.refresh_IRI()

        Dim E_Couche As Double
        Dim W18 As Double = 0
        ' Fixed value used only in the Log10(CVs / 2.7) term of the allowed-load equation below.
        Dim CVs As Double = 1.75
        Dim E As Double
        Dim a As Double
        Dim m As Double
        Dim acum As Double
        Dim v As Boolean = True
        Dim NC As Integer
        Dim i As Integer

        ' Both arrays are sized from the frost structure's layer count, and NC indexes them and
        ' EpaisseurCouche. The number of layers flagged by NuevaCapa must therefore not exceed
        ' that count.
        ReDim ModuleErdrick.IRI_W18(0 To CalculSetup.StructureGel.NCouche, 0 To 2)
        ReDim ModuleErdrick.IRI_SN(0 To CalculSetup.StructureGel.NCouche, 0 To 3)

        NC = 0
        i = 1
        FFeuilleResultat.ListBox1.Items.Clear()
        If ChangeToFrancais.Checked = True Then
            FFeuilleResultat.ListBox1.Items.Add("Couche" & vbTab & vbTab & "Ép.(po)" & vbTab & " m" & vbTab & " a" & vbTab & "SN" & vbTab & "ECASda(1E+3)")
        Else
            FFeuilleResultat.ListBox1.Items.Add("Layer" & vbTab & vbTab & "Thk.(in)" & vbTab & " m" & vbTab & " a" & vbTab & "SN" & vbTab & "ECASda(1E+3)")
        End If


        ' The loop stops before the last layer because each pass reads the modulus of layer i + 1
        ' as the support below.
        Do While i < CalculSetup.StructureChaussee.NCouche

            If NuevaCapa(i) = 1 Then
                NC = NC + 1

                'module: de Chausse
                E = 145.038 * Val(CalculSetup.StructureChaussee.ModuleE(i, 5, 1))

                If CalculSetup.StructureChaussee.MateriauCouche(i) = "Enrobé bitumineux" Or CalculSetup.StructureChaussee.MateriauCouche(i) = "Asphalt mixture" Then
                    m = 1.0
                    ' Log is the natural logarithm. For 3000 MPa, E = 435114 psi, ln E = 12.98,
                    ' giving a = 0.1796 × 12.98 − 1.896 ≈ 0.44.
                    a = 0.1796 * Log(E) - 1.896
                    ' Thickness in mm divided by 25.4 gives inches.
                    acum = CalculSetup.StructureGel.EpaisseurCouche(NC) / 25.4
                Else
                    m = 0.8
                    acum = CalculSetup.StructureGel.EpaisseurCouche(NC) / 25.4
                    ' Only the first non-bituminous layer uses the 0.1085 / 0.9798 coefficients;
                    ' every later one uses 0.0896 / 0.7509.
                    If v = True Then
                        v = False
                        a = 0.1085 * Log(E) - 0.9798
                    Else
                        a = 0.0896 * Log(E) - 0.7509
                    End If
                End If

                ' W18 accumulates a × m × thickness over all layers so far, and it is what the
                ' list prints under "SN". For example, 4 in of asphalt with a = 0.44 and m = 1
                ' gives 1.76.
                W18 = W18 + a * m * acum
                E_Couche = 145.038 * Val(CalculSetup.StructureChaussee.ModuleE(i + 1, 5, 1))
                ModuleErdrick.IRI_SN(NC, 0) = E_Couche
                ModuleErdrick.IRI_SN(NC, 1) = a
                ModuleErdrick.IRI_SN(NC, 2) = m
                ModuleErdrick.IRI_SN(NC, 3) = acum

                ' E is reused here to hold the allowed load repetitions. These are computed from
                ' the cumulative sum W18 and the modulus of the layer beneath, both in log10 form.
                E = 10 ^ (9.36 * Log10(W18 + 1) - 0.2 + Log10(CVs / 2.7) / (0.4 + 1094 / (W18 + 1) ^ 5.19) + 2.32 * Log10(E_Couche) - 8.07)

                ModuleErdrick.IRI_W18(NC, 1) = W18
                ' Dividing by IRI_age turns the total into a yearly figure. The list shows it
                ' divided by 1000, matching the "(1E+3)" header.
                ModuleErdrick.IRI_W18(NC, 2) = E / IRI_age

                If ChangeToFrancais.Checked = True Then
                    FFeuilleResultat.ListBox1.Items.Add("Couche " & NC & ":" & vbTab & Format(acum, "00.0") & vbTab & Format(m, "0.0") & vbTab & Format(a, "0.00") & vbTab & Format(W18, "0.00") & vbTab & "  " & Format(ModuleErdrick.IRI_W18(NC, 2) / 1000, "0.00"))
                Else
                    FFeuilleResultat.ListBox1.Items.Add("Layer " & NC & ":" & vbTab & vbTab & Format(acum, "00.0") & vbTab & Format(m, "0.0") & vbTab & Format(a, "0.00") & vbTab & Format(W18, "0.00") & vbTab & "  " & Format(ModuleErdrick.IRI_W18(NC, 2) / 1000, "0.00"))
                End If
            End If
            i = i + 1
        Loop

        ' A very large starting value lets the first Min take the first real entry.
        ModuleErdrick.IRI_ECASda = 9.999 * 10 ^ 100

        ' The governing allowance is the smallest yearly value among the rows.
        For NC = 1 To CalculSetup.StructureGel.NCouche - 1
            ModuleErdrick.IRI_ECASda = Min(ModuleErdrick.IRI_ECASda, ModuleErdrick.IRI_W18(NC, 2))
        Next

        ' The yearly IRI increase grows with the square of IRI0 and with the ratio ECASa² /
        ' ECASda. A smaller allowance therefore raises the rate.
        ModuleErdrick.IRI_dIRI =
            0.6 * (0.001 * ModuleErdrick.IRI_IRI0 ^ 2 +
            0.399 * ModuleErdrick.IRI_h ^ 0.164 * ModuleErdrick.IRI_CVg ^ 0.055 +
            0.07 * Log10(ModuleErdrick.IRI_age ^ 3 / ModuleErdrick.IRI_Hbb ^ 0.5) +
            0.00000001813 * (ModuleErdrick.IRI_ECASa ^ 2 / ModuleErdrick.IRI_ECASda) - 0.648)

        ModuleErdrick.IRI_acum(0, 0) = 0
        ModuleErdrick.IRI_acum(0, 1) = ModuleErdrick.IRI_IRI0
        ' The growth is linear in age. With an age of 20, row 5 is at 10 years, with IRI = IRI0 +
        ' dIRI × 10.
        For NC = 1 To 10
            ModuleErdrick.IRI_acum(NC, 0) = NC / 10 * ModuleErdrick.IRI_age
            ModuleErdrick.IRI_acum(NC, 1) = ModuleErdrick.IRI_IRI0 + ModuleErdrick.IRI_dIRI * ModuleErdrick.IRI_acum(NC, 0)
        Next


    End Sub

    Private Sub OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OuvrirLaBaseDeDonnéesI3cmeToolStripMenuItem.Click

        ' The data file is opened through its Windows file association, not read by this program.
        ' Where no program can open it, a message tells where it is.
        Dim fichier As String = My.Application.Info.DirectoryPath + "\donnee_logiciel.mdb"
        Try
            Process.Start(fichier)
        Catch ex As Exception
            ' The message language follows the checked state of the French menu item.
            If ChangeToFrancais.Checked Then
                MsgBox("La base de données se trouve dans : " & fichier, MsgBoxStyle.Information, "Base de données")
            Else
                MsgBox("The database is in: " & fichier, MsgBoxStyle.Information, "Database")
            End If
        End Try

    End Sub

    Private Sub FichierToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FichierToolStripMenuItem.Click


    End Sub
End Class
