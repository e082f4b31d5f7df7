''' <summary>
''' J5, Soto b helper: on a soil layer, the b button opens FParametreb (001's form, compiled into
''' renriLio); the line fitted through the typed stress-deflection points gives b, and Validate
''' writes it into that layer's Soto b box on frmStructure.
''' </summary>
Public Class SotoParameterBTests
    <Fact>
    Public Sub FittedInterceptLandsInTheSelectedSoilLayer()
        renriLio.General.English = True : renriLio.General.French = False : renriLio.General.Spanish = False
        Dim s = renriLio.My.MyProject.Forms.frmStructure
        s.Show()
        s.ComboBoxCouche1.SelectedIndex = 2 ' soil
        s.TabCouche.SelectedTab = s.Tab1
        ' The b button shows only for a soil class at level 2 with the Soto model.
        s.ComboBoxSolTab1.SelectedIndex = 0
        s.CheckBoxNiveau2SolTab1.Checked = True
        s.RadioButtonNiveau2SotoSolTab1.Checked = True
        s.ButtonNiveau2SolbSotoTab1.PerformClick()
        Application.DoEvents()

        Dim f = renriLio.My.MyProject.Forms.FParametreb
        Assert.Equal("Determination of parameter b", f.Text)
        ' Points on y = x + 15.
        f.TextBoxX1.Text = "10" : f.TextBoxY1.Text = "25"
        f.TextBoxX2.Text = "20" : f.TextBoxY2.Text = "35"
        f.TextBoxX3.Text = "30" : f.TextBoxY3.Text = "45"
        f.BoutonValider.PerformClick()

        Assert.Equal("15", s.TextBoNiveau2SolParametreBSotoTab1.Text)
        Assert.False(f.Visible)
        ' Closed for real (no prompt), so no later test finds this layer.
        renriLio.General.cierre = True : s.Close() : renriLio.General.cierre = False
        renriLio.General.French = True : renriLio.General.English = False
        ' frmStructure's language locked the menus of a start form it made; that form and the
        ' helper go too, so later tests start afresh.
        renriLio.My.MyProject.Forms.frmStart = Nothing
        renriLio.My.MyProject.Forms.FParametreb = Nothing
    End Sub
End Class
