Imports System.Windows.Forms
Imports Xunit

Public Class KugelTest
    Inherits Fenster

    <Theory>
    <InlineData("Kugel", "pbKugel", "1 Feld auswählen")>
    <InlineData("Kugelsektor (Kugelausschnitt)", "txtUH txtUKR txtUAd txtUAm cbUHgR pbKugelausschnitt", "2 Felder auswählen")>
    <InlineData("Kugelabschnitt (Kugelsegment)", "txtUH txtUKR txtUAg txtUAd cbUHgR pbKugelabschnitt", "2 Felder auswählen")>
    <InlineData("Kugelschicht (Kugelscheibe)", "txtUH txtUr1 txtUr2 txtUAg txtUAd txtUAm cbUHgR pbKugelschicht", "3 Felder auswählen")>
    <InlineData("Kugelkeil", "txtUalpha txtUKZweieck txtUSeitenflaecheAs pbKugelkeil", "2 Felder auswählen")>
    <InlineData("Kugelring", "txtUH txtUKR txtUAm txtUInnenzylinderAz pbKugelring", "2 Felder auswählen")>
    <InlineData("Kugelschale (Hohlkugel)", "txtUKR txtUAm txtUAi pbKugelschale", "2 Felder auswählen")>
    <InlineData("Torus", "txtUKR pbToroid", "2 Felder auswählen")>
    Public Sub EachBodyShowsItsFields(koerper As String, sichtbar As String, imax As String)
        f.cbUKoerper.SelectedItem = koerper
        Dim felder As Control() = {f.txtUH, f.txtUKR, f.txtUalpha, f.txtUr1, f.txtUr2, f.txtUAg, f.txtUAd, f.txtUAm,
            f.txtUKZweieck, f.txtUSeitenflaecheAs, f.txtUInnenzylinderAz, f.txtUAi, f.cbUHgR, f.pbKugel, f.pbKugelausschnitt,
            f.pbKugelabschnitt, f.pbKugelschicht, f.pbKugelkeil, f.pbKugelring, f.pbKugelschale, f.pbToroid}
        ' Visible controls are joined in the array's order, so the expected string lists exactly
        ' the extra fields, check box and picture each body shows. R, Ao and V show for every
        ' body.
        Assert.Equal(sichtbar, String.Join(" ", felder.Where(Function(c) c.Visible).Select(Function(c) c.Name)))
        Assert.Equal(imax, f.lblImax.Text)
        Assert.True(f.txtUGR.Visible And f.txtUAo.Visible And f.txtUV.Visible)
    End Sub

    <Fact>
    Public Sub KugelComputesFromRAndCEmptiesThePart()
        Dim eingaben = {f.txtUH, f.txtUKR, f.txtUr1, f.txtUr2, f.txtUalpha, f.txtUGR}
        For Each box In eingaben
            ' Every input box gets "3", but Kugel uses only R. At R = 3, 4π·9 and 4/3·π·27 both
            ' equal 36π = 113,0973. C must then empty all six inputs and both results.
            box.Text = "3"
        Next
        Assert.Equal({"113,0973", "113,0973"}, {f.txtUAo.Text, f.txtUV.Text})
        f.btUC.PerformClick()
        Assert.Equal({"", "", "", "", "", "", "", ""}, eingaben.Select(Function(b) b.Text).Concat({f.txtUAo.Text, f.txtUV.Text}))
    End Sub

    <Fact>
    Public Sub KugelkeilComputesOnlyForAnAngleFrom0To360()
        f.cbUKoerper.SelectedItem = "Kugelkeil"
        f.txtUGR.Text = "3"
        f.txtUalpha.Text = "90"
        ' R = 3, α = 90 give a quarter of the sphere: V = 36π/4 = 28,2743, the curved face 36π/4 =
        ' 28,2743 and the side faces π·9 = 28,2743, so Ao = 56,5487. An angle of 400 blanks all
        ' four results.
        Assert.Equal({"28,2743", "28,2743", "56,5487", "28,2743"}, {f.txtUSeitenflaecheAs.Text, f.txtUKZweieck.Text, f.txtUAo.Text, f.txtUV.Text})
        f.txtUalpha.Text = "400"
        Assert.Equal({"", "", "", ""}, {f.txtUSeitenflaecheAs.Text, f.txtUKZweieck.Text, f.txtUAo.Text, f.txtUV.Text})
    End Sub

    <Fact>
    Public Sub TorusComputesAndWarnsWhenRExceedsR()
        f.cbUKoerper.SelectedItem = "Torus"
        f.txtUKR.Text = "1"
        f.txtUGR.Text = "2"
        ' R = 2, r = 1 give Ao = 4π²·2·1 = 78,9568 and V = 2π²·2·1² = 39,4784. Once r exceeds R,
        ' both boxes hold the warning, trailing spaces included.
        Assert.Equal({"78,9568", "39,4784"}, {f.txtUAo.Text, f.txtUV.Text})
        f.txtUKR.Text = "3"
        Assert.Equal({"!! r > R !!    ", "!! r > R !!    "}, {f.txtUAo.Text, f.txtUV.Text})
    End Sub

    <Fact>
    Public Sub KugelschaleComputesFromBothRadii()
        f.cbUKoerper.SelectedItem = "Kugelschale (Hohlkugel)"
        f.txtUGR.Text = "3"
        f.txtUKR.Text = "2"
        ' R = 3, r = 2 give Ai = 4π·4 = 50,2655, Am = 4π·9 = 113,0973, Ao = Ai + Am and V =
        ' 4/3·π·(27 − 8) = 79,5870.
        Assert.Equal({"50,2655", "113,0973", "163,3628", "79,5870"}, {f.txtUAi.Text, f.txtUAm.Text, f.txtUAo.Text, f.txtUV.Text})
    End Sub
End Class
