' Keeps ten vehicle lists on the FECAS form in step with their tabs and text boxes, giving each
' list its own copy of the ClassesVehicule table. When a list's selection changes, its handler may
' create the matching tab, rebinds that list's CAM box and tab boxes to its own dataset, shows its
' tab, enables the next list, and sets its TextBoxQ box to "0". Every change ends with
' VerifierTousLesVehicules, which clears all warnings and compares each list's position with the
' other nine. Option Compare Text makes the list-name comparisons in VerifierVehicule ignore case.
Option Compare Text
Partial Public Class FECAS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one list from the ClassesVehicule table of the dataset passed in, shows the vehicle
    ''' names, clears the selection and leaves the list disabled.
    ''' </summary>
    Private Sub ActiverComboxEtTextBox(ByVal ComboxEntree As ComboBox, ByVal DatasourceEntree As donnee_logicielDataSet, ByVal textboxEntree As TextBox)
        ComboxEntree.Enabled = True
        ' Each list gets its own dataset, so each has its own current row. Lists sharing one
        ' dataset would all move together, along with every text box bound to it. The list is
        ' bound to the table itself, as Mono lists no rows through a "Table.Column" member.
        ComboxEntree.DataSource = DatasourceEntree.ClassesVehicule
        ComboxEntree.DisplayMember = "Nom du véhicule"
        ' Setting a data source selects the first row, so -1 is needed for the list to start with
        ' nothing chosen.
        ComboxEntree.SelectedIndex = -1
        ' Lists 2 to 10 are enabled only by the handler of the list before them, so the user fills
        ' them in order.
        ComboxEntree.Enabled = False
    End Sub


    ''' <summary>
    ''' Binds one text box to the ECAS column of the dataset's ClassesVehicule table.
    ''' </summary>
    Private Sub ActiverTextBox(ByVal DatasourceEntree As donnee_logicielDataSet, ByVal textboxEntree As TextBox)
        ' The handlers call this on every selection change, and adding a second binding to the
        ' same Text property raises an ArgumentException, so the old binding is removed first.
        textboxEntree.DataBindings.Clear()
        ' This uses the same ClassesVehicule table as the list, so the text box
        ' follows the row selected in that list. True turns on formatting, so DBNull shows as an
        ' empty box.
        textboxEntree.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "ECAS", True))
    End Sub

    ''' <summary>
    ''' Binds the twelve boxes of one tab to the five axle types, the five axle loads, the name and
    ''' the Ecas column of the same table. Because this is the table the list is bound to, every box
    ''' follows the row selected in that list.
    ''' </summary>
    Private Sub ActiverTextBoxTab(ByVal ComboboxEntree As ComboBox, ByVal DatasourceEntree As donnee_logicielDataSet, ByVal textboxEssieu1 As TextBox, ByVal textboxEssieu2 As TextBox, ByVal textboxEssieu3 As TextBox, ByVal textboxEssieu4 As TextBox, ByVal textboxEssieu5 As TextBox, ByVal textboxPoids1 As TextBox, ByVal textboxPoids2 As TextBox, ByVal textboxPoids3 As TextBox, ByVal textboxPoids4 As TextBox, ByVal textboxPoids5 As TextBox, ByVal textboxnom As TextBox, ByVal textboxECAS As TextBox)
        ' All twelve bindings are cleared before any is added again, because a property can hold
        ' only one binding.
        textboxEssieu1.DataBindings.Clear()
        textboxEssieu2.DataBindings.Clear()
        textboxEssieu3.DataBindings.Clear()
        textboxEssieu4.DataBindings.Clear()
        textboxEssieu5.DataBindings.Clear()
        textboxPoids1.DataBindings.Clear()
        textboxPoids2.DataBindings.Clear()
        textboxPoids3.DataBindings.Clear()
        textboxPoids4.DataBindings.Clear()
        textboxPoids5.DataBindings.Clear()
        textboxnom.DataBindings.Clear()
        textboxECAS.DataBindings.Clear()
        ' True turns on formatting, so a DBNull cell shows as an empty box.
        textboxEssieu1.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Type essieu 1", True))
        textboxEssieu2.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Type essieu 2", True))
        textboxEssieu3.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Type essieu 3", True))
        textboxEssieu4.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Type essieu 4", True))
        textboxEssieu5.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Type essieu 5", True))
        textboxPoids1.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Charge essieu 1", True))
        textboxPoids2.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Charge essieu 2", True))
        textboxPoids3.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Charge essieu 3", True))
        textboxPoids4.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Charge essieu 4", True))
        textboxPoids5.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Charge essieu 5", True))
        textboxnom.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Nom du véhicule", True))
        textboxECAS.DataBindings.Add(New Binding("Text", DatasourceEntree.ClassesVehicule, "Ecas", True))
    End Sub


    ''' <summary>
    ''' Flags the list passed in when any other list sits at the same position. Two lists count as a
    ''' duplicate by index, not by name, so this relies on every list showing its rows in the same
    ''' order. Example: ComboBox3 and ComboBox7 both at index 2 make the warning visible; Label3
    ''' turns red on the call for ComboBox3 and Label7 on the call for ComboBox7.
    ''' </summary>
    Private Sub VerifierVehicule(ByVal ComboxEntree As ComboBox, ByVal labelEntree As Label)
        ' SelectedIndex is an Integer held here as a Double; whole numbers in this range convert
        ' exactly, so the equality tests below still work.
        Dim indexSelectionne As Double = ComboxEntree.SelectedIndex
        ' A list with no selection is never checked. A selected list never matches an empty one
        ' either, since its own index is not -1.
        If Not indexSelectionne = -1 Then
            ' The name test stops a list from matching itself. Under Option Compare Text,
            ' "combobox1" would also count as a match here.
            If indexSelectionne = ComboBox1.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox1" Then
                Labelwarningvehicule.Visible = True
                ' Only the label of the list checked here turns red. The label of the other
                ' duplicate turns red when its own list is checked.
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox2.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox2" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox3.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox3" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox4.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox4" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox5.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox5" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox6.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox6" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox7.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox7" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox8.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox8" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox9.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox9" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
            If indexSelectionne = ComboBox10.SelectedIndex AndAlso Not ComboxEntree.Name = "ComboBox10" Then
                Labelwarningvehicule.Visible = True
                labelEntree.ForeColor = Color.Red
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears every red label and the shared warning before checking, so a duplicate that no longer
    ''' exists leaves no mark. All ten lists are then checked, and each call can only set marks,
    ''' never clear them.
    ''' </summary>
    Private Sub VerifierTousLesVehicules()
        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label7.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Labelwarningvehicule.Visible = False
        VerifierVehicule(ComboBox1, Label1)
        VerifierVehicule(ComboBox2, Label2)
        VerifierVehicule(ComboBox3, Label3)
        VerifierVehicule(ComboBox4, Label4)
        VerifierVehicule(ComboBox5, Label5)
        VerifierVehicule(ComboBox6, Label6)
        VerifierVehicule(ComboBox7, Label7)
        VerifierVehicule(ComboBox8, Label8)
        VerifierVehicule(ComboBox9, Label9)
        VerifierVehicule(ComboBox10, Label10)
    End Sub
    ''' <summary>
    ''' Runs only while initialisation equals 2. Unlike the other nine handlers, it does nothing at
    ''' all when the selection is cleared to -1.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If initialisation = 2 And Not ComboBox1.SelectedIndex = -1 Then

            ' The first tab is created only when the control holds exactly one tab.
            If TabControl1.TabCount = 1 Then
                CreerTab1()
            End If
            ' Rebinding makes the CAM box and the tab boxes follow Donnee_logicielDataSet1, the
            ' dataset ComboBox1 is bound to.
            ActiverTextBox(Donnee_logicielDataSet1, TextBoxCAM1)
            ActiverTextBoxTab(ComboBox1, Donnee_logicielDataSet1, TextBoxconfig1tab1, TextBoxconfig2tab1, TextBoxconfig3tab1, TextBoxconfig4tab1, TextBoxconfig5tab1, TextBoxPoids1tab1, TextBoxPoids2tab1, TextBoxPoids3tab1, TextBoxPoids4tab1, TextBoxPoids5tab1, TextBoxNomTab1, TextBoxEcasTab1)
            TabControl1.SelectedTab = TabPage1
            ' Choosing a vehicle in list 1 unlocks list 2, the next step in the chain.
            ComboBox2.Enabled = True
            Label1.ForeColor = Color.Black
            ' Labelwarningvehicule is shared by all ten lists. After any change every list is
            ' checked again, so a duplicate between two other lists is still shown.
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            ' The TextBoxQ1 box goes back to "0" after every selection change in this list.
            TextBoxQ1.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' The -1 test here guards only the tab creation. With no selection, the rebinding, tab switch,
    ''' checks and reset to "0" still run.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If initialisation = 2 Then

            ' Tab 2 is created only while the control holds one tab. Once a second tab exists,
            ' choosing again does not add another.
            If TabControl1.TabCount = 1 And Not ComboBox2.SelectedIndex = -1 Then
                CreerTab2()
            End If
            ActiverTextBox(Donnee_logicielDataSet2, TextBoxCAM2)
            ActiverTextBoxTab(ComboBox2, Donnee_logicielDataSet2, TextBoxconfig1Tab2, TextBoxconfig2Tab2, TextBoxconfig3Tab2, TextBoxconfig4Tab2, TextBoxconfig5Tab2, TextBoxPoids1Tab2, TextBoxPoids2Tab2, TextBoxPoids3Tab2, TextBoxPoids4Tab2, TextBoxPoids5Tab2, TextBoxNomTab2, TextBoxEcasTab2)
            TabControl1.SelectedTab = TabPage2
            ComboBox3.Enabled = True
            ' Handlers 2 to 10 also enable their own TextBoxQ box, while list 1's handler leaves
            ' TextBoxQ1 as it is.
            TextBoxQ2.Enabled = True
            Label2.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ2.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as list 2, using Donnee_logicielDataSet3 and tab 3.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If initialisation = 2 Then

            ' Tab 3 is made only when exactly two tabs exist, that is, once tabs 1 and 2 are
            ' there.
            If TabControl1.TabCount = 2 And Not ComboBox3.SelectedIndex = -1 Then
                CreerTab3()
            End If
            ActiverTextBox(Donnee_logicielDataSet3, TextBoxCAM3)
            ActiverTextBoxTab(ComboBox3, Donnee_logicielDataSet3, TextBoxconfig1Tab3, TextBoxconfig2Tab3, TextBoxconfig3Tab3, TextBoxconfig4Tab3, TextBoxconfig5Tab3, TextBoxPoids1Tab3, TextBoxPoids2Tab3, TextBoxPoids3Tab3, TextBoxPoids4Tab3, TextBoxPoids5Tab3, TextBoxNomTab3, TextBoxEcasTab3)
            TabControl1.SelectedTab = TabPage3
            ' List 4 opens only after a vehicle is chosen here.
            ComboBox4.Enabled = True
            TextBoxQ3.Enabled = True
            Label3.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ3.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Same steps for list 4, using its own dataset so its current row does not move the other
    ''' lists.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If initialisation = 2 Then
            ' Requires exactly three tabs, so choosing again in this list does not add a second
            ' tab 4.
            If TabControl1.TabCount = 3 And Not ComboBox4.SelectedIndex = -1 Then
                CreerTab4()
            End If
            ActiverTextBox(Donnee_logicielDataSet4, TextBoxCAM4)
            ActiverTextBoxTab(ComboBox4, Donnee_logicielDataSet4, TextBoxconfig1Tab4, TextBoxconfig2Tab4, TextBoxconfig3Tab4, TextBoxconfig4Tab4, TextBoxconfig5Tab4, TextBoxPoids1Tab4, TextBoxPoids2Tab4, TextBoxPoids3Tab4, TextBoxPoids4Tab4, TextBoxPoids5Tab4, TextBoxNomTab4, TextBoxEcasTab4)
            TabControl1.SelectedTab = TabPage4
            ComboBox5.Enabled = True
            TextBoxQ4.Enabled = True
            Label4.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ4.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Same steps for list 5, bound to Donnee_logicielDataSet5.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        If initialisation = 2 Then
            ' Tab 5 follows only when four tabs exist.
            If TabControl1.TabCount = 4 And Not ComboBox5.SelectedIndex = -1 Then
                CreerTab5()
            End If
            ActiverTextBox(Donnee_logicielDataSet5, TextBoxCAM5)
            ActiverTextBoxTab(ComboBox5, Donnee_logicielDataSet5, TextBoxconfig1Tab5, TextBoxconfig2Tab5, TextBoxconfig3Tab5, TextBoxconfig4Tab5, TextBoxconfig5Tab5, TextBoxPoids1Tab5, TextBoxPoids2Tab5, TextBoxPoids3Tab5, TextBoxPoids4Tab5, TextBoxPoids5Tab5, TextBoxNomTab5, TextBoxEcasTab5)
            TabControl1.SelectedTab = TabPage5
            ComboBox6.Enabled = True
            TextBoxQ5.Enabled = True
            Label5.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ5.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Same steps for list 6.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        If initialisation = 2 Then
            ' Tab 6 is created at a count of five tabs.
            If TabControl1.TabCount = 5 And Not ComboBox6.SelectedIndex = -1 Then
                CreerTab6()
            End If
            ActiverTextBox(Donnee_logicielDataSet6, TextBoxCAM6)
            ActiverTextBoxTab(ComboBox6, Donnee_logicielDataSet6, TextBoxconfig1Tab6, TextBoxconfig2Tab6, TextBoxconfig3Tab6, TextBoxconfig4Tab6, TextBoxconfig5Tab6, TextBoxPoids1Tab6, TextBoxPoids2Tab6, TextBoxPoids3Tab6, TextBoxPoids4Tab6, TextBoxPoids5Tab6, TextBoxNomTab6, TextBoxEcasTab6)
            TabControl1.SelectedTab = TabPage6
            ComboBox7.Enabled = True
            TextBoxQ6.Enabled = True
            Label6.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ6.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same steps for list 7.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        If initialisation = 2 Then
            ' Tab 7 is created at a count of six tabs.
            If TabControl1.TabCount = 6 And Not ComboBox7.SelectedIndex = -1 Then
                CreerTab7()
            End If
            ActiverTextBox(Donnee_logicielDataSet7, TextBoxCAM7)
            ActiverTextBoxTab(ComboBox7, Donnee_logicielDataSet7, TextBoxconfig1Tab7, TextBoxconfig2Tab7, TextBoxconfig3Tab7, TextBoxconfig4Tab7, TextBoxconfig5Tab7, TextBoxPoids1Tab7, TextBoxPoids2Tab7, TextBoxPoids3Tab7, TextBoxPoids4Tab7, TextBoxPoids5Tab7, TextBoxNomTab7, TextBoxEcasTab7)
            TabControl1.SelectedTab = TabPage7
            ComboBox8.Enabled = True
            TextBoxQ7.Enabled = True
            Label7.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ7.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Same steps for list 8.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        If initialisation = 2 Then
            ' Tab 8 is created at a count of seven tabs.
            If TabControl1.TabCount = 7 And Not ComboBox8.SelectedIndex = -1 Then
                CreerTab8()
            End If
            ActiverTextBox(Donnee_logicielDataSet8, TextBoxCAM8)
            ActiverTextBoxTab(ComboBox8, Donnee_logicielDataSet8, TextBoxconfig1Tab8, TextBoxconfig2Tab8, TextBoxconfig3Tab8, TextBoxconfig4Tab8, TextBoxconfig5Tab8, TextBoxPoids1Tab8, TextBoxPoids2Tab8, TextBoxPoids3Tab8, TextBoxPoids4Tab8, TextBoxPoids5Tab8, TextBoxNomTab8, TextBoxEcasTab8)
            TabControl1.SelectedTab = TabPage8
            ComboBox9.Enabled = True
            TextBoxQ8.Enabled = True
            Label8.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ8.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' Same steps for list 9. It enables list 10, the last list in the chain.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        If initialisation = 2 Then
            ' Tab 9 is created at a count of eight tabs.
            If TabControl1.TabCount = 8 And Not ComboBox9.SelectedIndex = -1 Then
                CreerTab9()
            End If
            ActiverTextBox(Donnee_logicielDataSet9, TextBoxCAM9)
            ActiverTextBoxTab(ComboBox9, Donnee_logicielDataSet9, TextBoxconfig1Tab9, TextBoxconfig2Tab9, TextBoxconfig3Tab9, TextBoxconfig4Tab9, TextBoxconfig5Tab9, TextBoxPoids1Tab9, TextBoxPoids2Tab9, TextBoxPoids3Tab9, TextBoxPoids4Tab9, TextBoxPoids5Tab9, TextBoxNomTab9, TextBoxEcasTab9)
            TabControl1.SelectedTab = TabPage9
            ComboBox10.Enabled = True
            TextBoxQ9.Enabled = True
            Label9.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            VerifierTousLesVehicules()
            TextBoxQ9.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Last list: it creates tab 10 at a count of nine tabs and, with no list after it, enables
    ''' only TextBoxQ10.
    ''' </summary>
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        If initialisation = 2 Then
            If TabControl1.TabCount = 9 And Not ComboBox10.SelectedIndex = -1 Then
                CreerTab10()
            End If
            ActiverTextBox(Donnee_logicielDataSet10, TextBoxCAM10)
            ActiverTextBoxTab(ComboBox10, Donnee_logicielDataSet10, TextBoxconfig1Tab10, TextBoxconfig2Tab10, TextBoxconfig3Tab10, TextBoxconfig4Tab10, TextBoxconfig5Tab10, TextBoxPoids1Tab10, TextBoxPoids2Tab10, TextBoxPoids3Tab10, TextBoxPoids4Tab10, TextBoxPoids5Tab10, TextBoxNomTab10, TextBoxEcasTab10)
            TabControl1.SelectedTab = TabPage10
            TextBoxQ10.Enabled = True
            Label10.ForeColor = Color.Black
            Labelwarningvehicule.Visible = False
            ' The check still covers all ten lists, so a duplicate between two earlier lists stays
            ' marked after this change.
            VerifierTousLesVehicules()
            TextBoxQ10.Text = "0"
        End If
    End Sub
End Class
