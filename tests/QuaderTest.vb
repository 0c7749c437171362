Imports Xunit

Public Class QuaderTest
    Inherits Fenster

    <Fact>
    Public Sub QuaderComputesFromABAndC()
        Assert.Equal({True, False, True, True}, {f.pbQuader.Visible, f.pbWuerfel.Visible, f.txtQB.Visible, f.txtQC.Visible})
        f.txtQA.Text = "2"
        f.txtQB.Text = "3"
        f.txtQC.Text = "4"
        ' a = 2, b = 3, c = 4 give Ag = Ad = 3·4 = 12, Am = 2·(2·3 + 2·4) = 28, O = 52, V = 24 and
        ' diagonal √(4+9+16) = 5,3852.
        Assert.Equal({"12,0000", "12,0000", "28,0000", "52,0000", "24,0000", "5,3852"},
                     {f.txtQAg.Text, f.txtQAd.Text, f.txtQAm.Text, f.txtQAo.Text, f.txtQV.Text, f.txtQRDe.Text})
    End Sub

    <Fact>
    Public Sub WuerfelComputesFromAAndCEmptiesThePart()
        f.txtQA.Text = "5"
        f.cbQKoerper.SelectedItem = "Würfel"
        ' Switching to Würfel hides b and c and empties the 5 typed in a. Then a = 2 gives M = 16,
        ' O = 24, V = 8 and diagonal 2√3 = 3,4641.
        Assert.Equal({False, True, False, False, ""}, {f.pbQuader.Visible, f.pbWuerfel.Visible, f.txtQB.Visible, f.txtQC.Visible, f.txtQA.Text})
        f.txtQA.Text = "2"
        Assert.Equal({"4,0000", "16,0000", "24,0000", "8,0000", "3,4641"},
                     {f.txtQAg.Text, f.txtQAm.Text, f.txtQAo.Text, f.txtQV.Text, f.txtQRDe.Text})
        f.btQC.PerformClick()
        Assert.Equal({"", "", "", "", "", "", ""},
                     {f.txtQA.Text, f.txtQAg.Text, f.txtQAd.Text, f.txtQAm.Text, f.txtQAo.Text, f.txtQV.Text, f.txtQRDe.Text})
    End Sub
End Class
