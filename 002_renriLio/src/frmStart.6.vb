' Loads a saved project file chosen by the user and replays its contents into the application's
' input forms and shared layer data. The file is read whole and split into lines, and one cursor,
' A, walks those lines in a fixed order: project information, load inputs, pavement layers, then
' analysis conditions. Each form section is shown minimized so that its controls can be set, then
' filled, restored and hidden. After each section the progress bar advances a quarter and the
' matching status panel on the active MDI child turns from red to yellow. Fields are found only by
' position, so this reading order must match exactly the order in which the file was written.
Option Explicit On
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both language menu items are enabled before the dialog opens, so they stay enabled even if
    ''' the user cancels. All loading happens only when the dialog returns OK.
    ''' </summary>
    Private Sub OpenToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem1.Click
        'Lancer le fichier.renriLio created par JALVETRA
        EnglishToolStripMenuItem2.Enabled = True
        FrenchToolStripMenuItem2.Enabled = True
        ' The dialog starts in a subfolder of the application's own directory, and the filter
        ' shows only files with the .renriLio extension.
        OpenFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath & "\Projets zalbeTor"
        OpenFileDialog1.Filter = "zalbeTor-JALVETRA files (*.renriLio)|*.renriLio"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' These two settings are applied after the dialog has already returned, so they affect
            ' only later uses of this dialog, not the file just picked.
            OpenFileDialog1.DefaultExt = "renriLio"
            OpenFileDialog1.AddExtension = True
            ' The whole file is read into one string, and all parsing below works on that string.
            Dim S = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)

            ' A is the shared read cursor: it holds the index of the next unread line in SplitStr,
            ' and every read is followed by A = A + 1. f is a scratch Boolean reused for each
            ' checkbox flag.
            Dim A As Integer
            Dim f As Boolean
            'Obtenir les informations du Fichier chaussée
            Dim mdiParent As frmMain = Me.ActiveMdiChild
            Me.Cursor = Cursors.WaitCursor
            ToolStripProgressBar.Value = 0
            ' All four status panels are set to red first. Each one turns yellow only once its
            ' section has been read, so if a load stops partway, the colors show which sections
            ' were reached.
            With mdiParent
                .pnlButtomInfo.BackColor = Color.Red
                .pnlLoad.BackColor = Color.Red
                .pnlPavement.BackColor = Color.Red

                .pnlCondition.BackColor = Color.Red
            End With
            ' Removing LF and then splitting on CR gives one element per line for CRLF files. For
            ' example, "a" CR LF "b" becomes "a" CR "b" and then {"a","b"}. A file whose lines end
            ' in LF only would become a single element. A file shorter than the reads below throws
            ' IndexOutOfRangeException at the first missing line, after the earlier forms have
            ' already been filled. Lines left over after the last conditions value are ignored.
            Dim SplitStr As String() = S.Replace(Chr(10), "").Split(Chr(13)) 'Eviter LF
            A = 0
            'Menu Information
            Info.ReportID = SplitStr(A) : A = A + 1
            Info.ProjDate = SplitStr(A) : A = A + 1 'Pour Setter une valeur date et non String il faut convertir:string to date
            Info.ProjName = SplitStr(A) : A = A + 1
            Info.ProjResp = SplitStr(A) : A = A + 1
            Info.License = SplitStr(A) : A = A + 1
            Info.Ville = SplitStr(A) : A = A + 1
            Info.NomRue = SplitStr(A) : A = A + 1
            Info.Chainage = SplitStr(A) : A = A + 1
            Info.License = SplitStr(A) : A = A + 1
            Info.Secteur = SplitStr(A) : A = A + 1
            Info.DivisionTerr = SplitStr(A) : A = A + 1
            Info.Otro = SplitStr(A) : A = A + 1
            Info.Note = SplitStr(A) : A = A + 1
            'refresh pour affichage
            refresh_frmInfo()
            ' The first of four sections is done, so the bar is set to 25.
            ToolStripProgressBar.Value = 25
            mdiParent.pnlButtomInfo.BackColor = Color.Yellow
            'Menu Load Inputs
            frmLoad.WindowState = FormWindowState.Minimized
            frmLoad.Show()
            ' The line is converted implicitly to the TrackBar's Integer value, so non-numeric
            ' text throws. The scroll handler is then called directly, so any logic tied to moving
            ' the slider runs for the loaded value.
            frmLoad.TrackBar1.Value = SplitStr(A) : A = A + 1
            frmLoad.TrackBar1_Scroll()
            ' The flag is checked only when the line is exactly the text True. Any other text,
            ' including an empty line, leaves the box unchecked.
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmLoad.CheckBoxPresion.Checked = f : A = A + 1
            ' Assigning a NumericUpDown a value outside its Minimum..Maximum range throws
            ' ArgumentOutOfRangeException.
            frmLoad.NumericUpDownVitesseCharge.Value = SplitStr(A) : A = A + 1
            ' There are 24 axle rows, each taking four lines: tire-count index, tire-type index,
            ' inflation text and axle-load text, for 96 lines in all. Controls are found by name
            ' plus row number; for example, row 3 uses Ntires3, TireType3, Inflation3 and
            ' axleLoad3. A name with no matching control returns Nothing and fails on first use.
            For i = 1 To 24
                Dim ntire As ComboBox = frmLoad.Panel1.Controls("Ntires" & i)
                Dim ntiretype As ComboBox = frmLoad.Panel1.Controls("TireType" & i)
                Dim TirePress As NumericUpDown = frmLoad.Panel1.Controls("Inflation" & i)
                Dim TireLoad As MaskedTextBox = frmLoad.Panel1.Controls("axleLoad" & i)
                ' Val turns non-numeric or blank text into 0, so such a line selects the first
                ' item. An index past the end of the list throws ArgumentOutOfRangeException.
                ntire.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                ntiretype.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                ' The inflation and load values are copied as raw text, with no range check here.
                TirePress.Text = SplitStr(A) : A = A + 1
                TireLoad.Text = SplitStr(A) : A = A + 1
            Next
            frmLoad.WindowState = FormWindowState.Normal
            frmLoad.Hide()
            ' The load section is done, so the bar is set to 50.
            ToolStripProgressBar.Value = 50
            mdiParent.pnlLoad.BackColor = Color.Yellow
            'Menu Pavement Structure
            frmStructure.WindowState = FormWindowState.Minimized
            frmStructure.Show()
            ' Ncapas is the shared layer count read from the file. It drives the array sizes and
            ' the number of loop passes below.
            Ncapas = SplitStr(A) : A = A + 1
            'The following command must be called after ineratively changing the number of layer
            ReDim StrChaussee.MateriauCouche(Ncapas) : ReDim StrChaussee.EpaisseurCouche(Ncapas) : ReDim StrChaussee.PoissonCouche(Ncapas, 1)
            ReDim StrChaussee.InterfaceCouche(Ncapas) : ReDim StrChaussee.NiveauCouche(Ncapas) : ReDim StrChaussee.SousNiveauCouche(Ncapas) : ReDim StrChaussee.Parametre(Ncapas, 9)
            ' NoTab rises in step with Couche and so always equals it. Control lookups use either
            ' one, and both produce the same numeric suffix, such as Tab2 for layer 2.
            Dim NoTab As Integer = 0
            ' Each layer first takes six fixed lines: material, thickness, Poisson ratio,
            ' interface, level and sublevel. It then takes a variable number of lines chosen by
            ' material, level and sublevel. The cursor must advance by exactly that count, or
            ' every later layer and the conditions section are read from the wrong lines.
            For Couche As Integer = 1 To Ncapas
                NoTab = NoTab + 1
                ' DirectCast of Nothing yields Nothing, so a missing tab fails only later, when
                ' its controls are looked up.
                Dim Tab As TabPage = DirectCast(frmStructure.TabCouche.Controls("Tab" & NoTab), TabPage)
                StrChaussee.MateriauCouche(Couche) = SplitStr(A) : A = A + 1
                StrChaussee.EpaisseurCouche(Couche) = SplitStr(A) : A = A + 1
                StrChaussee.PoissonCouche(Couche, 1) = SplitStr(A) : A = A + 1
                StrChaussee.InterfaceCouche(Couche) = SplitStr(A) : A = A + 1
                StrChaussee.NiveauCouche(Couche) = SplitStr(A) : A = A + 1
                StrChaussee.SousNiveauCouche(Couche) = SplitStr(A) : A = A + 1
                ' These three controls are looked up here but written only at the end of the
                ' layer, after the material branch.
                Dim TextPoisson As NumericUpDown = frmStructure.GroupBoxMateriau.Controls("NumericUpDownPoisson" & Couche)
                Dim TextEpaisseur As NumericUpDown = frmStructure.GroupBoxMateriau.Controls("NumericUpDownEpaisseur" & Couche)
                Dim TextInterface As NumericUpDown = frmStructure.GroupBoxMateriau.Controls("NumericUpDownInterface" & Couche)

                ' The material is matched against both its French and its English name, so files
                ' saved in either language load. A material text that matches none of the three
                ' branches reads no extra lines and leaves the layer's controls unchanged.
                If StrChaussee.MateriauCouche(Couche) = "Enrobé bitumineux" Or StrChaussee.MateriauCouche(Couche) = "Asphalt mixture" Then
                    Dim m_groupbox As GroupBox
                    Dim comboBoxEnrobe As ComboBox
                    Dim comboBoxBitume As ComboBox
                    Dim ComboBoxCouche As ComboBox = frmStructure.GroupBoxMateriau.Controls("ComboBoxCouche" & NoTab)
                    ' This loader maps index 0 to asphalt, 1 to granular and 2 to soil in the
                    ' layer's material list.
                    ComboBoxCouche.SelectedIndex = 0
                    m_groupbox = DirectCast(Tab.Controls("GroupBoxPropriétéTab" & NoTab), GroupBox) 'Type of asphalt Continuous or discontinuous
                    comboBoxEnrobe = DirectCast(m_groupbox.Controls("ComboBoxEnrobéTab" & NoTab), ComboBox)
                    ' An asphalt layer always reads two index lines, the mix type and then the
                    ' binder.
                    comboBoxEnrobe.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                    comboBoxBitume = DirectCast(m_groupbox.Controls("ComboBoxBitumeTab" & Couche), ComboBox)
                    comboBoxBitume.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                    ' For level 1, sublevel 1 reads six parameters and sublevel 2 reads eight. For
                    ' example, an asphalt layer at level 1, sublevel 1 consumes 6 fixed + 2 index
                    ' + 6 parameter lines, which is 14 lines.
                    If StrChaussee.NiveauCouche(Couche) = 1 Then 'Level1
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NoTab), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau1Tab" & NoTab), CheckBox).Checked = True
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then 'by WSDOT
                            CType(m_groupbox.Controls("RadioButtonNiveau1WitTab" & Couche), RadioButton).Checked = True
                            ' Each value is stored in the shared Parametre row and then mirrored
                            ' into the matching text box. Columns 1 to 6 map to Delta, Alpha,
                            ' Beta, Gamma, Coeffa1 and Coeffa2.
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 4) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 5) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 6) = SplitStr(A) : A = A + 1
                            Dim TextBoxParam As TextBox
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1DeltaTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1AlphaTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1BetaTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1GammaTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 4)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1Coeffa1Tab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 5)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1Coeffa2Tab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 6)
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then 'by Hirsh and Solomon
                            CType(m_groupbox.Controls("RadioButtonNiveau1HSTab" & Couche), RadioButton).Checked = True
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 4) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 5) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 6) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 7) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 8) = SplitStr(A) : A = A + 1
                            Dim TextBoxParam As TextBox
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1EoHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1EinfHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1DeltaHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1kHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 4)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1hHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 5)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1TauHSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 6)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1Coeffa1HSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 7)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1Coeffa2HSTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 8)
                        End If
                    ElseIf StrChaussee.NiveauCouche(Couche) = 2 Then 'Level2
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau2Tab" & Couche), CheckBox).Checked = True
                        comboBoxEnrobe = DirectCast(m_groupbox.Controls("ComboBoxNiveau2NomEnrobeTab" & NoTab), ComboBox)
                        comboBoxEnrobe.SelectedIndex = Val(SplitStr(A)) : A = A + 1 'Type of asphalt Continuous or discontinuous
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then
                            CType(m_groupbox.Controls("RadioButtonNiveau2WitTab" & Couche), RadioButton).Checked = True 'by WSDOT
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then
                            CType(m_groupbox.Controls("RadioButtonNiveau2HSTab" & Couche), RadioButton).Checked = True 'by Hirsh
                        End If
                    Else 'Level3
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueEnrobeTab" & NoTab), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau3Tab" & NoTab), CheckBox).Checked = True
                    End If
                ElseIf StrChaussee.MateriauCouche(Couche) = "Matériaux granulaire" Or StrChaussee.MateriauCouche(Couche) = "Granular material" Then
                    Dim m_groupbox As GroupBox
                    Dim comboBoxGranulaire As ComboBox
                    Dim ComboBoxCouche As ComboBox = frmStructure.GroupBoxMateriau.Controls("ComboBoxCouche" & NoTab)
                    ComboBoxCouche.SelectedIndex = 1
                    m_groupbox = DirectCast(Tab.Controls("GroupBoxPropriétéGranulaireTab" & NoTab), GroupBox) 'GRAVEL type
                    comboBoxGranulaire = DirectCast(m_groupbox.Controls("ComboBoxGranulaireTab" & NoTab), ComboBox)
                    ' A granular layer always reads one material-type index line before its
                    ' level-specific data.
                    comboBoxGranulaire.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                    ' Level 1, sublevel 1 reads three lab parameters (K1, K2, K3). Sublevel 2
                    ' checks the level-2 box, selects the user-data radio button and reads one
                    ' list index.
                    If StrChaussee.NiveauCouche(Couche) = 1 Then
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau1GranulaireTab" & Couche), CheckBox).Checked = True
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then 'by lab
                            CType(m_groupbox.Controls("RadioButtonNiveau1LabGranulaireTab" & Couche), RadioButton).Checked = True 'by lab
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                            Dim TextBoxParam As TextBox
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1GranulaireK1LabTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1GranulaireK2LabTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1GranulaireK3LabTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then ' Approach by user E(Mpa) given
                            CType(m_groupbox.Controls("CheckBoxNiveau2GranulaireTab" & Couche), CheckBox).Checked = True 'Level2
                            CType(m_groupbox.Controls("RadioButtonNiveau1DonneeGranulaireTab" & Couche), RadioButton).Checked = True
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Couche), GroupBox)
                            comboBoxGranulaire = DirectCast(m_groupbox.Controls("ComboBoxNiveau1GranulaireTab" & Couche), ComboBox)
                            comboBoxGranulaire.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                        End If
                    ElseIf StrChaussee.NiveauCouche(Couche) = 2 Then 'Level 2
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau2GranulaireTab" & Couche), CheckBox).Checked = True
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then 'by user give CBR
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau2MellizoGranulaireTab" & Couche), RadioButton).Checked = True
                            comboBoxGranulaire = DirectCast(m_groupbox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Couche), ComboBox)
                            ' The text is assigned to SelectedIndex without Val, so non-numeric
                            ' text throws. The text -1 clears the selection and sends the load
                            ' down the manual-values branch. Worked example: a "-1" line consumes
                            ' 1 + 9 lines, while "2" consumes 3 lines (index, skipped line,
                            ' index).
                            comboBoxGranulaire.SelectedIndex = SplitStr(A) : A = A + 1
                            If comboBoxGranulaire.SelectedIndex = -1 Then
                                StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1 'common for all ComboBoxIndex
                                StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 4) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 5) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 6) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 7) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 8) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 9) = SplitStr(A) : A = A + 1
                                comboBoxGranulaire = DirectCast(m_groupbox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Couche), ComboBox)
                                ' The list is set back to -1 after the parameters are stored, so
                                ' it shows no preset while the text boxes hold the loaded values.
                                comboBoxGranulaire.SelectedIndex = -1 'Phase d'affichage de recordset
                                Dim TextBoxParam As TextBox
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireFineTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 1) 'Micro-fines compris entre 0 et 100%
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireCuTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 2) 'Coefficient d'uniformité
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireWoptTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 3) 'Wopt
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireSatTab" & Couche), TextBox) 'Degree than saturation>=0.7
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 4)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireWTab" & Couche), TextBox) 'Gravimetric moisture W(%)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 5)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireDensiteTab" & Couche), TextBox) 'Apparent density (t/m3)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 6)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireDensiteGrainTab" & Couche), TextBox) 'Density of grains (t/m3)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 7)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireDensiteSecheTab" & Couche), TextBox) 'Dry Density (t/m3)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 8)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2GranulaireAbsTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 9)
                            Else
                                ' This line is passed over unread. The list is then set again from
                                ' the following line, so that later value is the selection that
                                ' remains.
                                A = A + 1
                                comboBoxGranulaire = DirectCast(m_groupbox.Controls("ComboBoxNiveau2GranulaireDonneeTab" & Couche), ComboBox)
                                comboBoxGranulaire.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then ' By Index LL/IP
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                        End If
                    ElseIf StrChaussee.NiveauCouche(Couche) = 3 Then 'Level 3
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueGranulaireTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau3GranulaireTab" & Couche), CheckBox).Checked = True
                        CType(m_groupbox.Controls("NumericUpDownNiveau3GranulaireTab" & NoTab), NumericUpDown).Value = SplitStr(A) : A = A + 1
                    End If
                ElseIf StrChaussee.MateriauCouche(Couche) = "Sol" Or StrChaussee.MateriauCouche(Couche) = "Soil" Then
                    Dim m_groupbox As GroupBox
                    Dim comboBoxSol As ComboBox

                    Dim ComboBoxCouche As ComboBox = frmStructure.GroupBoxMateriau.Controls("ComboBoxCouche" & NoTab)
                    ComboBoxCouche.SelectedIndex = 2
                    m_groupbox = DirectCast(Tab.Controls("GroupBoxPropriétéSolTab" & NoTab), GroupBox) 'Sol type
                    comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxSolTab" & NoTab), ComboBox)
                    ' A soil layer always reads one soil-type index line first. That list stays in
                    ' comboBoxSol until a branch below reassigns it.
                    comboBoxSol.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                    ' Level 1, sublevel 1: an index line of -1 is followed by three lab parameters
                    ' (K1, K2, K3). Any other index skips one line and sets the list again from
                    ' the next.
                    If StrChaussee.NiveauCouche(Couche) = 1 Then
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau1SolTab" & Couche), CheckBox).Checked = True
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then 'by lab
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau1LabSolTab" & Couche), RadioButton).Checked = True
                            comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxNiveau1SolLabTab" & NoTab), ComboBox)
                            comboBoxSol.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                            If comboBoxSol.SelectedIndex = -1 Then
                                StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                                Dim TextBoxParam As TextBox
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1SolK1LabTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1SolK2LabTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1SolK3LabTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                            Else
                                A = A + 1
                                comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxNiveau1SolLabTab" & Couche), ComboBox)
                                comboBoxSol.SelectedIndex = Val(SplitStr(A)) : A = A + 1 'represente son ID
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then 'By user
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau1TerrainSolTab" & Couche), RadioButton).Checked = True
                            comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & Couche), ComboBox)
                            comboBoxSol.SelectedIndex = SplitStr(A) : A = A + 1
                            If comboBoxSol.SelectedIndex = -1 Then
                                Dim TextBoxParam As TextBox
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau1SolTerrainTab" & Couche), TextBox)
                                StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1 'Not combo box index
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 1) ' Command is cause calculSetting will not work later
                            Else
                                A = A + 1
                                comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxNiveau1SolTerrainDonneeTab" & Couche), ComboBox)
                                comboBoxSol.SelectedIndex = Val(SplitStr(A)) : A = A + 1 'represente son ID
                            End If
                        End If
                    ElseIf StrChaussee.NiveauCouche(Couche) = 2 Then 'Level 2
                        ' Level 2, sublevel 1 reads no index line of its own. The -1 test uses
                        ' comboBoxSol as it stands, which in this branch is the soil-type list set
                        ' above. With -1, seven parameters follow; otherwise one line is skipped
                        ' and an index is read into the George list.
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau2SolTab" & Couche), CheckBox).Checked = True
                        If StrChaussee.SousNiveauCouche(Couche) = 1 Then 'Level2
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau2GeorgeSolTab" & Couche), RadioButton).Checked = True
                            If comboBoxSol.SelectedIndex = -1 Then
                                StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1 'common for all ComboBoxIndex
                                StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 4) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 5) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 6) = SplitStr(A) : A = A + 1
                                StrChaussee.Parametre(Couche, 7) = SplitStr(A) : A = A + 1

                                Dim TextBoxParam As TextBox
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolFineGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolWoptGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolWGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolCuGeorgeTab" & Couche), TextBox)
                                ' A stored "0" in column 4 is shown as an empty box. Any other
                                ' value is shown as stored.
                                If StrChaussee.Parametre(Couche, 4) = "0" Then
                                    TextBoxParam.Text = ""
                                Else
                                    TextBoxParam.Text = StrChaussee.Parametre(Couche, 4)
                                End If
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolRhodmaxGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 5)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolRhodGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 6)
                                TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolILGeorgeTab" & Couche), TextBox)
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 7)
                            Else
                                A = A + 1
                                comboBoxSol = DirectCast(m_groupbox.Controls("ComboBoxNiveau2SolGeorgeTab" & Couche), ComboBox)
                                comboBoxSol.SelectedIndex = Val(SplitStr(A)) : A = A + 1
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 2 Then 'By Soto
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau2SotoSolTab" & Couche), RadioButton).Checked = True
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 2) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 3) = SplitStr(A) : A = A + 1
                            StrChaussee.Parametre(Couche, 4) = SplitStr(A) : A = A + 1
                            Dim TextBoxParam As TextBox
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolFineSotoTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolSatSotoTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 2)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolModuleSotoTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 3)
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoNiveau2SolParametreBSotoTab" & Couche), TextBox)
                            If StrChaussee.Parametre(Couche, 4) = "0" Then
                                TextBoxParam.Text = ""
                            Else
                                TextBoxParam.Text = StrChaussee.Parametre(Couche, 4)
                            End If
                        ElseIf StrChaussee.SousNiveauCouche(Couche) = 3 Then 'By CBR
                            m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                            CType(m_groupbox.Controls("RadioButtonNiveau2CBRSolTab" & Couche), RadioButton).Checked = True
                            StrChaussee.Parametre(Couche, 1) = SplitStr(A) : A = A + 1
                            Dim TextBoxParam As TextBox
                            TextBoxParam = DirectCast(m_groupbox.Controls("TextBoxNiveau2SolCBRTab" & Couche), TextBox)
                            TextBoxParam.Text = StrChaussee.Parametre(Couche, 1)
                        End If
                    ElseIf StrChaussee.NiveauCouche(Couche) = 3 Then 'Level 3
                        m_groupbox = DirectCast(Tab.Controls("GroupBoxProprieteMecaniqueSolTab" & Couche), GroupBox)
                        CType(m_groupbox.Controls("CheckBoxNiveau3SolTab" & Couche), CheckBox).Checked = True
                        ' Val turns unreadable text into 0, but a value outside the box's range
                        ' still throws ArgumentOutOfRangeException.
                        CType(m_groupbox.Controls("NumericUpDownNiveau3SolModuleTab" & Couche), NumericUpDown).Value = Val(SplitStr(A)) : A = A + 1
                    End If
                End If
                ' Set after the material, whose change puts the default thickness and Poisson ratio.
                ' A stored value outside the control's Minimum..Maximum throws
                ' ArgumentOutOfRangeException, and the load stops partway.
                TextEpaisseur.Value = StrChaussee.EpaisseurCouche(Couche)
                TextPoisson.Value = StrChaussee.PoissonCouche(Couche, 1)
                TextInterface.Value = StrChaussee.InterfaceCouche(Couche)
            Next

            frmStructure.WindowState = FormWindowState.Normal
            frmStructure.Hide()
            ' The structure section is done, so the bar is set to 75.
            ToolStripProgressBar.Value = 75
            mdiParent.pnlPavement.BackColor = Color.Yellow
            'Menu Conditions
            ' Shown like the other forms, so that its lists are bound to their data before they are set.
            frmConditions.WindowState = FormWindowState.Minimized
            frmConditions.Show()
            frmConditions.updateConditions()
            ' The conditions section is 15 lines in fixed order: database flag, station, season,
            ' air temperature, and then a flag, plus list indexes where present, for each of the
            ' asphalt, granular and soil checks.
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckDataBase.Checked = f : A = A + 1
            ' Val turns blank text into 0. An index beyond the list's item count throws
            ' ArgumentOutOfRangeException.
            frmConditions.cbStation.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            frmConditions.cbSeason.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            ' The air temperature is copied as raw text.
            frmConditions.AirTemp.Text = SplitStr(A) : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckAC.Checked = f : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckAC_Fatigue.Checked = f : A = A + 1
            frmConditions.cbAC_Fatigue.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckAC_PD.Checked = f : A = A + 1
            frmConditions.cbAC_PD.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckGranular.Checked = f : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckGranular_PD.Checked = f : A = A + 1
            frmConditions.cbGranular_PD.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckSoil.Checked = f : A = A + 1
            f = False
            If SplitStr(A) = "True" Then
                f = True
            End If
            frmConditions.ckSoil_PD.Checked = f : A = A + 1
            frmConditions.cbSoil_PD.SelectedIndex = Val(SplitStr(A)) : A = A + 1
            frmConditions.WindowState = FormWindowState.Normal
            frmConditions.Hide()
            'End of Data
            ToolStripProgressBar.Value = 100
            mdiParent.pnlCondition.BackColor = Color.Yellow
            Me.Cursor = Cursors.Default
            ToolStripProgressBar.Value = 0

        End If
    End Sub

End Class
