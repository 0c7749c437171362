Imports Xunit

Public Class ZylinderTest
    Inherits Fenster

    <Fact>
    Public Sub KreiszylinderComputesFromRAndH()
        ' Kreiszylinder is the starting body, so the inner radius and the inner wall fields are
        ' hidden.
        Assert.Equal({True, False, False, False}, {f.pbKreiszylinder.Visible, f.pbHohlzylinder.Visible, f.txtZKR.Visible, f.txtZIAi.Visible})
        ' Setting Text raises TextChanged, which recalculates, so results appear without pressing
        ' the start button.
        f.txtZGR.Text = "2"
        f.txtZH.Text = "3"
        Assert.Equal({"12,5664", "12,5664", "37,6991", "62,8319", "37,6991"},
                     {f.txtZAg.Text, f.txtZAd.Text, f.txtZAm.Text, f.txtZAo.Text, f.txtZV.Text})
    End Sub

    <Fact>
    Public Sub HohlzylinderComputesAndCEmptiesAllResultsWithAi()
        f.cbZKoerper.SelectedItem = "Hohlzylinder"
        Assert.Equal({False, True, True, True}, {f.pbKreiszylinder.Visible, f.pbHohlzylinder.Visible, f.txtZKR.Visible, f.txtZIAi.Visible})
        f.txtZGR.Text = "3"
        f.txtZKR.Text = "1"
        f.txtZH.Text = "2"
        Assert.Equal({"25,1327", "37,6991", "12,5664", "100,5310", "50,2655"},
                     {f.txtZAg.Text, f.txtZAm.Text, f.txtZIAi.Text, f.txtZAo.Text, f.txtZV.Text})
        ' C must also empty the inner wall box Ai, besides the three inputs and the five shared
        ' results.
        f.btZC.PerformClick()
        Assert.Equal({"", "", "", "", "", "", "", "", ""},
                     {f.txtZGR.Text, f.txtZKR.Text, f.txtZH.Text, f.txtZAg.Text, f.txtZAd.Text, f.txtZAm.Text, f.txtZAo.Text, f.txtZV.Text, f.txtZIAi.Text})
    End Sub
End Class
