Imports Xunit

Public Class KegelTest
    Inherits Fenster

    <Fact>
    Public Sub UnitShowsOnTheConeLabelsOnly()
        f.cbKEinheit.SelectedItem = "m"
        Assert.Equal({"m", "m", "m²", "m²", "m²", "m²", "m³", "m"},
                     {f.lblKEGR.Text, f.lblKEKR.Text, f.lblKEAg.Text, f.lblKEAd.Text, f.lblKEAm.Text, f.lblKEAo.Text, f.lblKEV.Text, f.lblKEMLS.Text})
        Assert.Equal("cm", f.lblZEkR.Text)
    End Sub

    <Fact>
    Public Sub HalfTypedConeEmptiesItsResultsAndLeavesTheCylinders()
        f.txtZGR.Text = "2"
        f.txtZH.Text = "3"
        f.cbKKoerper.SelectedItem = "Kegelstumpf"
        f.txtKGR.Text = "4"
        f.txtKKR.Text = "1"
        f.txtKH.Text = "4"
        f.txtKH.Text = ""
        Assert.Equal({"", "", "", "", "", ""}, {f.txtKAg.Text, f.txtKAd.Text, f.txtKAm.Text, f.txtKAo.Text, f.txtKV.Text, f.txtKMLS.Text})
        Assert.Equal("37,6991", f.txtZV.Text)
    End Sub
End Class
