Partial Friend Class frmStructure
    Inherits Form

    ''' <summary>
    ''' Fills the structure form from the lines of a saved file, one list entry per line. Layers are
    ''' read in order into the tabs Tab1, Tab2 and so on, and into their named controls. Nothing is
    ''' cleared first, so any control the file does not address keeps its current value.
    ''' </summary>
    Public Sub abrir_estructura_Zalreno(lignes As List(Of String))


        ' Declaration des variables

        Dim nbCouche As Integer                 ' Nombre de couche
        Dim cComboBox As ComboBox               ' Combobox dans la groupbox de choix du materiau et/ou dans les GroupBox de proprietes des materiaux
        Dim cTextBox As TextBox                 ' TextBox dans les GroupBox de proprietes des materiaux
        Dim cTabPage As TabPage                 ' Onglet
        Dim cGroupBox As GroupBox               ' GroupBox contenant le type de materiaux et leur propriete
        ' Holds the layer count from the second line and serves as the loop's upper bound.
        Dim type As Double                      ' Type de couche
        Dim Compteur As Integer                 ' Compteur determinant si la ligne correspond a une couche de materiau/sol
        ' This is the length of the current record, counted from its material-name line, so it
        ' includes the five common lines. For example, 7 means the name line, lines +1 to +4, the
        ' name at +5 and one value at +6.
        Dim Increment As Double                 ' Nombre de ligne pour passer a la couche suivante (depend du niveau et sous-niveau)
        Dim StrSplit() As String = New String(2) {}  ' Tableau de string permettant de separer les donnees presentes sur la meme ligne
        Dim Niveau As Double()
        Dim sNiveau As Double()
        Dim NomFicStr As String = ""   ' Initialisation du nom du fichier a vide lors de l'ouverture de la fenetre
        Dim sTitre As String = " Fichier non valide"
        Dim i As Integer = 0                    ' Increment

        ' Layout is suspended while many controls change, and ResumeLayout at the end applies a
        ' single layout pass. Failures inside layer records are caught within the loop, so that
        ' call is still reached.
        Me.SuspendLayout()

        ' Initialisation du tableau de niveau et sous-niveau
        ReDim Niveau(10)
        ' Level and sub-level are kept per layer and indexed by layer number 1 to 10. Slot 0 is
        ' not used.
        ReDim sNiveau(10)

        ' Determination du nombre de ligne/couche
        nbCouche = lignes.Count

        ' Affichage suivant le fichier si le nombre de ligne/couche a analyser est superieur a 0
        If nbCouche > 0 Then

            ' Verification de la premiere ligne si elle correspond bien a Module 5_Structure de chaussee
            If lignes(0) = "Module 5_Structure de chaussee" Then

                ' Determination du nombre de couche
                If 1 < nbCouche Then
                    Try
                        type = Convert.ToDouble(lignes(1))
                    Catch ex As Exception
                        type = 10 ' nombre de couche par defaut: 10
                        NomFicStr += "Le nombre de couche n'a pu être déterminé" + vbNewLine
                        MsgBox(NomFicStr, MsgBoxStyle.Exclamation, sTitre)
                    End Try
                End If

                ' Index 0 holds the header and index 1 the layer count, so the first layer record
                ' starts at index 2. Every record begins with the material name, then thickness
                ' (+1), Poisson ratio (+2), interface (+3), "level sub-level" (+4) and the mix,
                ' material or soil name (+5). Model fields follow from +6.
                Compteur = 2

                ' There is one pass per layer, and i is the tab suffix in every control name.
                ' Compteur advances by the record length held in Increment. Increment is set only
                ' inside the recognized level and sub-level branches and is not reset per layer,
                ' so a combination that matches no branch advances by the previous layer's length.
                ' Worked example: an asphalt layer at index 2 with level 1 and sub-level 1 spans
                ' indexes 2 to 14 (Increment 13), so the next record starts at index 15.
                For i = 1 To type Step 1
                    Try
                        ' Controls are found by name with the layer number appended. An unknown
                        ' name makes Controls.Item return Nothing, and the next member access
                        ' throws NullReferenceException, which is caught below. A record that runs
                        ' past the end of lignes throws ArgumentOutOfRangeException and is handled
                        ' the same way. When Compteur is already past the last line, the tab is
                        ' left untouched.
                        If Compteur < nbCouche Then

                            ' Selection du tab de la couche, de la groupbox de materiaux
                            cTabPage = TabCouche.Controls.Item("Tab" & CStr(i))
                            ' This is fetched again on every layer because cGroupBox is reassigned
                            ' below to the property group boxes of the tab.
                            cGroupBox = Me.Controls.Item("GroupBoxMateriau")
                            ' Selection de la combobox de la couche
                            cComboBox = cGroupBox.Controls.Item("ComboBoxCouche" & CStr(i))

                            ' Selection du materiau de la couche
                            If lignes(Compteur) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(Compteur) = "Asphalt mixture" Then
                                ' The index order 0 asphalt, 1 granular, 2 soil, 3 insulating
                                ' layer must match the items of every ComboBoxCouche. A name
                                ' matching none of them leaves the selection as it was, and no
                                ' property lines are read for that layer.
                                cComboBox.SelectedIndex = 0
                            ElseIf lignes(Compteur) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(Compteur) = "Granular material" Then
                                cComboBox.SelectedIndex = 1
                            ElseIf lignes(Compteur) = "Sol" Or lignes(Compteur) = "Soil" Then
                                cComboBox.SelectedIndex = 2
                            ElseIf lignes(Compteur) = "Couche isolante" Or lignes(Compteur) = "Insulating layer" Then
                                cComboBox.SelectedIndex = 3
                            End If

                            ' Determination des variables utilisant la NumericUpDown
                            Dim cNumericUpDown As NumericUpDown
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownEpaisseur" & CStr(i))
                            ' CDbl parses with the current culture, so the file's decimal
                            ' separator must match it. A value outside the control's Minimum and
                            ' Maximum throws ArgumentOutOfRangeException, which abandons the rest
                            ' of this layer.
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 1))
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownPoisson" & CStr(i))
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 2))
                            cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownInterface" & CStr(i))
                            cNumericUpDown.Value = CDbl(lignes(Compteur + 3))

                            ' Line +4 must hold two numbers separated by exactly one space, for
                            ' example "1 2" for level 1 and sub-level 2. A missing second value or
                            ' a double space makes the index or the string-to-Double conversion
                            ' throw, and the catch block moves on to the next material line.
                            ' Niveau has slots 0 to 10, so a layer number above 10 also throws
                            ' here.
                            StrSplit = lignes(Compteur + 4).Split(New [Char]() {" "c})
                            Niveau(i) = StrSplit(0)
                            sNiveau(i) = StrSplit(1)

                            ' Traitement des lignes suivant le niveau et sous-niveau si la couche est en enrobe bitumineux
                            If lignes(Compteur) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(Compteur) = "Asphalt mixture" Then

                                ' Selection du tab de la couche, de la groupbox des proprietes et determination des comboxboxs souhaites
                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Tab" & CStr(i))
                                ' Line +5 holds the mix name and +6 the binder name, so an asphalt
                                ' layer's model fields start at +7.
                                cComboBox = cGroupBox.Controls.Item("ComboBoxEnrob" + ChrW(233) + "Tab" & CStr(i))
                                ' Determination du materiau de la couche
                                cComboBox.Text = lignes(Compteur + 5)
                                cComboBox = cGroupBox.Controls.Item("ComboBoxBitume" & "Tab" & CStr(i))
                                cComboBox.Text = lignes(Compteur + 6)

                                ' Lorsque niveau = 1
                                If Niveau(i) = 1 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de l'enrobe, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Lorsque sous-niveau = 1
                                    If sNiveau(i) = 1 Then

                                        ' Selction du tab de la couche, de la groupbox des proprietes de l'enrobe, du radiobutton et selection de la radiobutton souhaite
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Wit" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Determination des textbox souhaitees
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Delta" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Alpha" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Beta" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 9)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Gamma" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 10)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa1" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 11)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa2" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 12)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:13 compteure par rapport a la fin d'enrobe)
                                        Increment = 13
                                        ' Lorsque sous-niveau = 2
                                    ElseIf sNiveau(i) = 2 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes de l'enrobe, du radiobutton et selection de la radiobutton souhaite
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1HS" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Determination des textbox souhaitees
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1EoHS" & "Tab" & CStr(i))
                                        ' In sub-level 2, eight values occupy +7 to +14, which
                                        ' gives a 15-line record.
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1EinfHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1DeltaHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 9)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1kHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 10)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1hHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 11)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1TauHS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 12)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa1HS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 13)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Coeffa2HS" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 14)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:15 compteure par rapport a la fin d'enrobe)
                                        Increment = 15

                                    End If

                                    ' Lorsque niveau = 2
                                ElseIf Niveau(i) = 2 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de l'enrobe, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Determination du nom de l'enrobe dans la combobox
                                    cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2NomEnrobe" + "Tab" & CStr(i))
                                    ' Level 2 stores only a mix name at +7 whatever the sub-level,
                                    ' giving an 8-line record. The sub-level only decides which
                                    ' radio button is checked.
                                    cComboBox.Text = lignes(Compteur + 7)

                                    ' Lorsque sous-niveau = 1 (Module dynamique du materiau)
                                    If sNiveau(i) = 1 Then

                                        ' Selction du tab de la couche, de la groupbox des proprietes de l'enrobe, du radiobutton et selection de la radiobutton souhait
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2Wit" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                    ElseIf sNiveau(i) = 2 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes de l'enrobe, du radiobutton et selection de la radiobutton souhait
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2HS" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If
                                    ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:8 compteure par rapport a la fin d'enrobe)
                                    Increment = 8
                                    ' Lorsque niveau = 3
                                ElseIf Niveau(i) = 3 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de l'enrobe, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" & "Enrobe" + "Tab" & CStr(i))
                                    ' Level 3 reads nothing past line +5, yet the record counts 7
                                    ' lines, so line +6 is passed over.
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True
                                    ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                    Increment = 7

                                End If

                                ' Traitement des lignes suivant le niveau et sous-niveau si la couche est en granulaire
                            ElseIf lignes(Compteur) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(Compteur) = "Granular material" Then

                                ' Selection du tab de la couche, de la groupbox des proprietes et determination des comboxboxs souhaites
                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Granulaire" + "Tab" & CStr(i))
                                ' A granular record has a single name line at +5, so its model
                                ' fields start at +6, one line earlier than for asphalt.
                                cComboBox = cGroupBox.Controls.Item("ComboBoxGranulaire" & "Tab" & CStr(i))
                                ' Determination du materiau de la couche
                                cComboBox.Text = lignes(Compteur + 5)


                                ' Lorsque niveau = 1
                                If Niveau(i) = 1 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes granulaire, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Lorsque sous-niveau = 1
                                    If sNiveau(i) = 1 Then

                                        ' Selction du tab de la couche, de la groupbox des proprietes granulaire, du radiobutton et selection de la radiobutton souhaite
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Lab" + "Granulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Determination des textbox souhaitees
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K1Lab" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 6)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K2Lab" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1Granulaire" + "K3Lab" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:9 compteure par rapport a la fin d'enrobe)
                                        Increment = 9

                                    ElseIf sNiveau(i) = 2 Then

                                        ' Cochage de la checkbox du niveau/sous-niveau
                                        cCheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" + "Granulaire" & "Tab" & CStr(i))
                                        cCheckBox.Checked = True

                                        ' Cochage de la radiobutton des donnees
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Donnee" + "Granulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Selecton de la groupbox et du combobox aproprie
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "Granulaire" & "Tab" & CStr(i))
                                        ' Determination de l'indice CBR/Module
                                        cComboBox.Text = lignes(Compteur + 6)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                        Increment = 7
                                    End If

                                    ' Lorsque niveau = 2
                                ElseIf Niveau(i) = 2 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes granulaire, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBox" + "Niveau2" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Lorsque sous-niveau = 1
                                    ' Base de donnees si on choisit un sol ou granulaire de la base de donnee ou si on donne les parametres
                                    If sNiveau(i) = 1 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes granulaire, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2Mellizo" + "Granulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' "Base de Donnees" at +6 marks a database choice: the
                                        ' entry name follows at +7 and the record is 8 lines. Any
                                        ' other text at +6 is taken as the first of nine
                                        ' parameters at +6 to +14, giving 15 lines.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2Granulaire" + "Donnee" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2Granulaire" + "Donnee" & "Tab" & CStr(i))
                                            ' The database choice is cleared whenever explicit
                                            ' parameters are loaded.
                                            cComboBox.SelectedIndex = -1
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Fine" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Cu" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Wopt" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Sat" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 9)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "W" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 10)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Densite" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 11)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "DensiteGrain" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 12)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "DensiteSeche" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 13)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2Granulaire" + "Abs" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 14)

                                            Increment = 15

                                        End If


                                    ElseIf sNiveau(i) = 2 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes granulaire, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "CBRGranulaire" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "Granulaire" + "CBR" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 6)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                        Increment = 7

                                    End If

                                    ' Lorsque niveau = 3
                                ElseIf Niveau(i) = 3 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes granulaire, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Granulaire" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" + "Granulaire" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Determination des numericupdown souhaitees
                                    cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownNiveau3" + "Granulaire" & "Tab" & CStr(i))
                                    ' The text is converted to Decimal implicitly using the
                                    ' current culture. Non-numeric or out-of-range text throws,
                                    ' and the layer is abandoned.
                                    cNumericUpDown.Value = lignes(Compteur + 6)

                                    ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                    Increment = 7

                                End If

                                ' Traitement des lignes suivant le niveau et sous-niveau si la couche est en sol
                            ElseIf lignes(Compteur) = "Sol" Or lignes(Compteur) = "Soil" Then

                                ' Selection du tab de la couche, de la groupbox des proprietes et determination des comboxboxs souhaites
                                cGroupBox = cTabPage.Controls.Item("GroupBoxPropri" + ChrW(233) + "t" + ChrW(233) + "Sol" + "Tab" & CStr(i))
                                cComboBox = cGroupBox.Controls.Item("ComboBoxSol" & "Tab" & CStr(i))
                                ' Determination du sol de la couche
                                cComboBox.Text = lignes(Compteur + 5)

                                ' Lorsque niveau = 1
                                If Niveau(i) = 1 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de sol, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau1" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Lorsque sous-niveau = 1
                                    If sNiveau(i) = 1 Then

                                        ' Selction du tab de la couche, de la groupbox des proprietes de sol, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Lab" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Determination des textbox ou des combobox souhaitees
                                        ' Lorsque le choix de donnees est sur la base de donnees
                                        If lignes(Compteur + 6) = "Base de Donnees" Then

                                            ' This uses the same marker rule: a database entry
                                            ' gives 8 lines, while K1 to K3 at +6 to +8 give 9
                                            ' lines.
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "Sol" + "Lab" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            ' Lorsque le choix de donnees est entre par l'utilisateur
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K1Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K2Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "Sol" + "K3Lab" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:9 compteure par rapport a la fin d'enrobe)
                                            Increment = 9
                                        End If

                                    ElseIf sNiveau(i) = 2 Then

                                        ' Selction du tab de la couche, de la groupbox des proprietes de sol, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau1Terrain" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' With the database marker the name is at +7 and the
                                        ' record is 8 lines. Otherwise a single value sits at +6
                                        ' and the record is 7 lines.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau1" + "SolTerrain" + "Donnee" & "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:8 compteure par rapport a la fin d'enrobe)
                                            Increment = 8
                                        Else
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau1" + "SolTerrain" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)
                                            ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                            Increment = 7
                                        End If
                                    End If

                                    ' Lorsque niveau = 2
                                ElseIf Niveau(i) = 2 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de sol, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau2" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    If sNiveau(i) = 1 Then

                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "George" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' With the database marker the record is 8 lines.
                                        ' Otherwise seven values sit at +6 to +12, giving 13
                                        ' lines.
                                        If lignes(Compteur + 6) = "Base de Donnees" Then
                                            cComboBox = cGroupBox.Controls.Item("ComboBoxNiveau2" + "SolGeorge" + "Tab" & CStr(i))
                                            cComboBox.Text = lignes(Compteur + 7)
                                            Increment = 8
                                        Else
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolFine" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 6)

                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolWopt" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 7)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolW" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 8)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolCu" & "George" & "Tab" & CStr(i))
                                            ' A stored "0" for Cu is shown as an empty box rather
                                            ' than as zero.
                                            If lignes(Compteur + 9) = "0" Then
                                                cTextBox.Text = ""
                                            Else
                                                cTextBox.Text = lignes(Compteur + 9)
                                            End If
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolRhodmax" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 10)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolRhod" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 11)
                                            cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolIL" & "George" & "Tab" & CStr(i))
                                            cTextBox.Text = lignes(Compteur + 12)

                                            ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:13 compteure par rapport a la fin d'enrobe)
                                            Increment = 13

                                        End If
                                    ElseIf sNiveau(i) = 2 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes de sol, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "Soto" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        ' Determination des textbox ou des combobox souhaitees
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolFine" + "Soto" & "Tab" & CStr(i))
                                        ' This sub-level has no database variant. Four values at
                                        ' +6 to +9 give a 10-line record.
                                        cTextBox.Text = lignes(Compteur + 6)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolSat" + "Soto" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 7)
                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "SolModule" + "Soto" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 8)

                                        cTextBox = cGroupBox.Controls.Item("TextBo" + "Niveau2" + "SolParametreBSoto" & "Tab" & CStr(i))
                                        ' A stored "0" is shown as an empty box rather than as
                                        ' zero.
                                        If lignes(Compteur + 9) = "0" Then
                                            cTextBox.Text = ""
                                        Else
                                            cTextBox.Text = lignes(Compteur + 9)
                                        End If

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:10 compteure par rapport a la fin d'enrobe)
                                        Increment = 10

                                    ElseIf sNiveau(i) = 3 Then

                                        ' Selection du tab de la couche, de la groupbox des proprietes de sol, du radiobutton et selection de la radiobutton souhaite
                                        cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                        Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonNiveau2" + "CBR" + "Sol" & "Tab" & CStr(i))
                                        cRadioButton.Checked = True

                                        cTextBox = cGroupBox.Controls.Item("TextBoxNiveau2" + "Sol" + "CBR" & "Tab" & CStr(i))
                                        cTextBox.Text = lignes(Compteur + 6)

                                        ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                        Increment = 7

                                    End If

                                    ' Lorsque niveau = 3
                                ElseIf Niveau(i) = 3 Then

                                    ' Selection du tab de la couche, de la groupbox des proprietes de sol, de la checkbox et detection du niveau souhaite
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteMecanique" + "Sol" + "Tab" & CStr(i))
                                    Dim cCheckBox As CheckBox = cGroupBox.Controls.Item("CheckBoxNiveau3" + "Sol" & "Tab" & CStr(i))
                                    cCheckBox.Checked = True

                                    ' Determination des numericupdown souhaitees
                                    cNumericUpDown = cGroupBox.Controls.Item("NumericUpDownNiveau3" + "SolModule" & "Tab" & CStr(i))
                                    ' The value is parsed with the current culture and then
                                    ' assigned as a Decimal. A value out of the control's range
                                    ' throws, and the layer is abandoned.
                                    cNumericUpDown.Value = Convert.ToDouble(lignes(Compteur + 6))
                                    ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                    Increment = 7
                                End If

                                ' Traitement des lignes suivant si la couche est une couche isolante
                                ' Lorsque la couche est une couche isolante, il n'y a pas de niveau/sous-niveau d'ou la condition
                            ElseIf lignes(Compteur) = "Couche isolante" Or lignes(Compteur) = "Insulating layer" Then
                                ' An insulating layer is read only when its level line is "1 0".
                                ' Any other pair fills nothing for this layer and leaves Increment
                                ' as it was.
                                If Niveau(i) = 1 AndAlso sNiveau(i) = 0 Then

                                    ' Cochage de la radiobutton couche isolante
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxTypeCoucheAutre" + "Tab" & CStr(i))
                                    Dim cRadioButton As RadioButton = cGroupBox.Controls.Item("RadioButtonCoucheIsolante" + "Tab" & CStr(i))
                                    cRadioButton.Checked = True

                                    ' Selection de la combobox correspondant a la propriete de la couche isolante
                                    cGroupBox = cTabPage.Controls.Item("GroupBoxProprieteCoucheAutre" + "Tab" & CStr(i))
                                    cComboBox = cGroupBox.Controls.Item("ComboBoxAutreMateriau" + "Tab" & CStr(i))
                                    cComboBox.Text = lignes(Compteur + 5)

                                    ' Determination de la methode d'analyse de couche isolante
                                    ' 1 -> Epaisseur du sol indique dans la structure
                                    If lignes(Compteur + 6) = 1 Then
                                        cRadioButton = cGroupBox.Controls.Item("RadioButtonMethode1" + "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If

                                    ' 2 -> Epaisseur du sol fixe avec alea sur la nature (sol 1 ou sol 2)
                                    If lignes(Compteur + 6) = 2 Then
                                        cRadioButton = cGroupBox.Controls.Item("RadioButtonMethode2" + "Tab" & CStr(i))
                                        cRadioButton.Checked = True
                                    End If


                                    ' Variable permettant de determiner l'incrementation pour l'analyse de la prochaine couche (dependant du niveau:7 compteure par rapport a la fin d'enrobe)
                                    Increment = 7

                                End If
                            End If

                        End If
                    Catch ex As Exception
                        ' This is recovery after any failure inside a layer. It scans forward from
                        ' the line after the current record start for the next line naming
                        ' asphalt, granular material or soil, in French or English. Only those six
                        ' strings mark a restart point. If none is found, Compteur stays where it
                        ' was.
                        For h As Integer = Compteur + 1 To nbCouche - 1
                            If lignes(h) = "Sol" Or lignes(h) = "Mat" + ChrW(233) + "riaux granulaire" Or lignes(h) = "Enrob" + ChrW(233) + " bitumineux" Or lignes(h) = "Soil" Or lignes(h) = "Granular material" Or lignes(h) = "Asphalt mixture" Then
                                Compteur = h
                                ' Increment is zeroed so that the Compteur += Increment after the
                                ' Try leaves Compteur on the material line just found. Because i
                                ' still advances, that record is read into the next tab.
                                Increment = 0
                                Exit For
                            End If
                        Next
                    End Try
                    'incrementation afin d'evaluer la prochaine couche
                    Compteur += Increment
                Next


            Else
                ' The header must match exactly, including case and spacing. Otherwise no layer is
                ' loaded and only this warning is shown.
                NomFicStr = "Le fichier doit commencer par la ligne: Module 5_Structure de chaussee"
                MsgBox(NomFicStr, MsgBoxStyle.Exclamation, sTitre)
            End If
        End If
        ' This pairs with the SuspendLayout at the start of the method.
        Me.ResumeLayout()
    End Sub
End Class
