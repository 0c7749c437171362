Imports Xunit

Public Class KegelTest
    Inherits Fenster

    <Fact>
    Public Sub KreiskegelComputesAndCEmptiesThePart()
        ' Kreiskegel is the starting body, so the frustum picture, the top radius and the top area
        ' stay hidden before any input.
        Assert.Equal({True, False, False, False}, {f.pbKreiskegel.Visible, f.pbKegelstumpf.Visible, f.txtKKR.Visible, f.txtKAd.Visible})
        f.txtKGR.Text = "3"
        f.txtKH.Text = "4"
        ' R = 3, h = 4 give slant s = √(9+16) = 5, G = π·9 = 28,2743, M = π·3·5 = 47,1239, O = G +
        ' M = 75,3982 and V = G·4/3 = 37,6991.
        Assert.Equal({"5,0000", "28,2743", "47,1239", "75,3982", "37,6991"},
                     {f.txtKMLS.Text, f.txtKAg.Text, f.txtKAm.Text, f.txtKAo.Text, f.txtKV.Text})
        f.btKC.PerformClick()
        Assert.Equal({"", "", "", "", "", "", "", ""},
                     {f.txtKGR.Text, f.txtKH.Text, f.txtKMLS.Text, f.txtKAg.Text, f.txtKAd.Text, f.txtKAm.Text, f.txtKAo.Text, f.txtKV.Text})
    End Sub

    <Fact>
    Public Sub KegelstumpfComputesAndHalfTypedEmptiesOnlyTheConesResults()
        f.txtZGR.Text = "2"
        f.txtZH.Text = "3"
        f.cbKKoerper.SelectedItem = "Kegelstumpf"
        Assert.Equal({False, True, True, True}, {f.pbKreiskegel.Visible, f.pbKegelstumpf.Visible, f.txtKKR.Visible, f.txtKAd.Visible})
        f.txtKGR.Text = "4"
        f.txtKKR.Text = "1"
        f.txtKH.Text = "4"
        ' R = 4, r = 1, h = 4 give slant √(3²+4²) = 5, M = π·(4+1)·5 = 78,5398 and V =
        ' π·4/3·(16+4+1) = 87,9646.
        Assert.Equal({"50,2655", "3,1416", "78,5398", "131,9469", "87,9646"},
                     {f.txtKAg.Text, f.txtKAd.Text, f.txtKAm.Text, f.txtKAo.Text, f.txtKV.Text})
        ' Emptying h blanks every cone result. The cylinder volume from r = 2, h = 3 stays, so the
        ' cone's error path leaves the other part untouched.
        f.txtKH.Text = ""
        Assert.Equal({"", "", "", "", "", ""}, {f.txtKAg.Text, f.txtKAd.Text, f.txtKAm.Text, f.txtKAo.Text, f.txtKV.Text, f.txtKMLS.Text})
        Assert.Equal("37,6991", f.txtZV.Text)
    End Sub
End Class
