Imports Xunit

Public Class PyramideTest
    Inherits Fenster

    <Fact>
    Public Sub PyramideComputesFromLBAndH()
        ' Pyramide is the starting body, so the frustum picture, the top lengths and the top area
        ' are hidden.
        Assert.Equal({True, False, False, False, False}, {f.pbPyramide.Visible, f.pbPyramidenstumpf.Visible, f.txtPKL.Visible, f.txtPKB.Visible, f.txtPAD.Visible})
        f.txtPGL.Text = "4"
        f.txtPGB.Text = "6"
        f.txtPH.Text = "4"
        ' l = 4, b = 6, h = 4 give G = 24 and side heights √(16+4) = 4,4721 and √(16+9) = 5. Then
        ' M = 4·5 + 6·4,4721 = 46,8328, O = G + M and V = 24·4/3 = 32.
        Assert.Equal({"24,0000", "46,8328", "70,8328", "32,0000", "4,4721", "5,0000"},
                     {f.txtPAG.Text, f.txtPAM.Text, f.txtPAO.Text, f.txtPV.Text, f.txtPSHHB.Text, f.txtPSHHL.Text})
    End Sub

    <Fact>
    Public Sub PyramidenstumpfComputesAndCEmptiesThePart()
        f.cbPKoerper.SelectedItem = "Pyramidenstumpf"
        Assert.Equal({False, True, True, True, True}, {f.pbPyramide.Visible, f.pbPyramidenstumpf.Visible, f.txtPKL.Visible, f.txtPKB.Visible, f.txtPAD.Visible})
        f.txtPGL.Text = "4"
        f.txtPGB.Text = "4"
        f.txtPKL.Text = "2"
        f.txtPKB.Text = "2"
        f.txtPH.Text = "1"
        ' A 4×4 base, a 2×2 top and h = 1 give each trapezoid a height of √2. So M = 4·(4+2)/2·√2
        ' = 16,9706 and V = (16 + 4 + √64)/3 = 9,3333.
        Assert.Equal({"16,0000", "4,0000", "16,9706", "36,9706", "9,3333"},
                     {f.txtPAG.Text, f.txtPAD.Text, f.txtPAM.Text, f.txtPAO.Text, f.txtPV.Text})
        ' C must empty the five inputs as well as all seven results.
        f.btPC.PerformClick()
        Assert.Equal({"", "", "", "", "", "", "", "", "", "", "", ""},
                     {f.txtPGL.Text, f.txtPGB.Text, f.txtPKL.Text, f.txtPKB.Text, f.txtPH.Text,
                      f.txtPAG.Text, f.txtPAD.Text, f.txtPAM.Text, f.txtPAO.Text, f.txtPV.Text, f.txtPSHHB.Text, f.txtPSHHL.Text})
    End Sub
End Class
