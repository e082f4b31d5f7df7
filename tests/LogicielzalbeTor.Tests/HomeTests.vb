Imports Logiciel_zalbeTor
Imports System.Reflection

''' <summary>What the tests of FHome, the frost module and the project files share: clicks, message boxes and file dialogs.</summary>
Friend Module Ui

    Friend Function Home() As FHome
        Dim h = Logiciel_zalbeTor.My.MyProject.Forms.FHome
        h.Show()
        Application.DoEvents()
        Return h
    End Function

    ''' <summary>FHome in English or French, with the language items enabled (as after File, New).</summary>
    Friend Function Home(francais As Boolean) As FHome
        Dim h = Home()
        h.ChangeToFrancais.Checked = francais : h.ChangeToAnglais.Checked = Not francais
        Return h
    End Function

    ''' <summary>A click on a picture-box tile or icon, as the mouse gives it.</summary>
    Friend Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Friend Function Ctl(Of T As Control)(f As Control, name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Runs action on timer ticks until it returns True: from inside a modal dialog's loop.</summary>
    Friend Sub WhenShown(action As Func(Of Boolean))
        Dim t As New Timer With {.Interval = 200}
        Dim n = 0
        AddHandler t.Tick, Sub()
                               n += 1
                               If action() OrElse n > 50 Then t.Stop() : t.Dispose()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next message box with button (its text: OK, Yes, No...); its text lands in the list.</summary>
    Friend Function NextMessage(Optional button As String = "") As List(Of String)
        Dim texts As New List(Of String)
        WhenShown(Function()
                      For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                          If f.GetType().Name = "MessageBoxForm" Then
                              texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                              Dim b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = button)
                              If b Is Nothing Then f.Close() Else b.PerformClick()
                              Return True
                          End If
                      Next
                      Return False
                  End Function)
        Return texts
    End Function

    ''' <summary>Types path into the next open or save dialog and presses its Open/Save button.</summary>
    Friend Sub NextFileDialog(path As String)
        WhenShown(Function()
                      For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                          Dim ok = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = "Open" OrElse x.Text = "Save")
                          Dim name = f.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(x) x.DropDownStyle = ComboBoxStyle.DropDown)
                          If ok IsNot Nothing AndAlso name IsNot Nothing Then
                              name.Text = path
                              ok.PerformClick()
                              Return True
                          End If
                      Next
                      Return False
                  End Function)
    End Sub

    ''' <summary>Module 5: asphalt 100 mm, granular 300 mm, silt; typical values; validated.</summary>
    Friend Sub ValidStructure()
        Dim s = Logiciel_zalbeTor.My.MyProject.Forms.FStructure
        s.Show()
        For i = 1 To 10
            Ctl(Of ComboBox)(s, "ComboBoxCouche" & i).SelectedIndex = -1
        Next
        Ctl(Of ComboBox)(s, "ComboBoxCouche1").SelectedIndex = 0 : s.NumericUpDownEpaisseur1.Value = 100
        Ctl(Of ComboBox)(s, "ComboBoxEnrobéTab1").SelectedIndex = 0
        Ctl(Of ComboBox)(s, "ComboBoxBitumeTab1").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3Tab1").Checked = True
        Ctl(Of ComboBox)(s, "ComboBoxCouche2").SelectedIndex = 1 : s.NumericUpDownEpaisseur2.Value = 300
        Ctl(Of ComboBox)(s, "ComboBoxGranulaireTab2").SelectedIndex = 0
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3GranulaireTab2").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3GranulaireTab2").Value = 250
        Ctl(Of ComboBox)(s, "ComboBoxCouche3").SelectedIndex = 2 : s.NumericUpDownEpaisseur3.Value = 0
        Ctl(Of ComboBox)(s, "ComboBoxSolTab3").SelectedIndex = 1
        Ctl(Of CheckBox)(s, "CheckBoxNiveau3SolTab3").Checked = True
        Ctl(Of NumericUpDown)(s, "NumericUpDownNiveau3SolModuleTab3").Value = 40
        Application.DoEvents()
        s.BoutonValiderStructure.PerformClick()
        Assert.Equal(1, CalculSetup.StructureChaussee.Valide)
    End Sub

    ''' <summary>Module 4: the first climate of the database.</summary>
    Friend Sub ValidClimate()
        Dim c = Logiciel_zalbeTor.My.MyProject.Forms.FClimat
        c.Show()
        c.TabControlTemperature.SelectTab("TabPageBaseDonnee")
        c.CleComboBox.SelectedIndex = 0
        c.BoutonValider.PerformClick()
        Assert.Equal(1, CalculSetup.StructureTemperature.Valide)
    End Sub

    ''' <summary>File, New: every module form closed, every flag reset (as a new user starts).</summary>
    Friend Sub NewProject()
        Dim h = Home()
        h.NouveauToolStripMenuItem.PerformClick()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "FMessageTemporaire").ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub
End Module

''' <summary>
''' J1, J24-J26 and issue 6/9: FHome's tiles open the module forms, a module closed by its X
''' shows FMessageTemporaire and turns its light yellow, every form of 001 opens, the help icons
''' hand their guide, About, and the language menu.
''' </summary>
Public Class HomeTests

    <Fact>
    Public Sub Scratch()
        NewProject()
    End Sub
End Class
