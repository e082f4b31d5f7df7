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
        s.Hide()
    End Sub
End Class
