Imports System.Windows.Forms
Imports Xunit

Public Class EingabeTest
    Inherits Fenster

    ''' <summary>
    ''' Each label's name is paired with its text on both sides, so a failing assertion names the
    ''' label that did not follow its unit list. Lengths take the bare unit, areas take the unit
    ''' with "²" and the volume label takes it with "³".
    ''' </summary>
    Private Shared Sub Zeigt(einheit As String, laengen As Label(), flaechen As Label(), volumen As Label)
        Assert.Equal(laengen.Select(Function(l) l.Name & " " & einheit), laengen.Select(Function(l) l.Name & " " & l.Text))
        Assert.Equal(flaechen.Select(Function(l) l.Name & " " & einheit & "²"), flaechen.Select(Function(l) l.Name & " " & l.Text))
        Assert.Equal(einheit & "³", volumen.Text)
    End Sub

    <Fact>
    Public Sub EachUnitListShowsOnItsOwnPartsLabels()
        ' Neighbouring parts get different units, so a label tied to the wrong part's list would
        ' show a wrong unit. Only the cylinder and cuboid parts share "mm", and they are not
        ' neighbours.
        f.cbZEinheit.SelectedItem = "mm"
        f.cbPEinheit.SelectedItem = "dm"
        f.cbKEinheit.SelectedItem = "m"
        f.cbUEinheit.SelectedItem = "km"
        f.cbQEinheit.SelectedItem = "mm"
        Zeigt("mm", {f.lblZEgR, f.lblZEkR}, {f.lblZEAg, f.lblZEAd, f.lblZEIAi, f.lblZEAm, f.lblZEAo}, f.lblZEV)
        Zeigt("dm", {f.lblPEGL, f.lblPEGB, f.lblPEKL, f.lblPEKB, f.lblPESHHB, f.lblPESHHL}, {f.lblPEAg, f.lblPEAd, f.lblPEAm, f.lblPEAo}, f.lblPEV)
        Zeigt("m", {f.lblKEGR, f.lblKEKR, f.lblKEMLS}, {f.lblKEAg, f.lblKEAd, f.lblKEAm, f.lblKEAo}, f.lblKEV)
        Zeigt("km", {f.lblUEGR, f.lblUEKR, f.lblUEr1, f.lblUEr2},
              {f.lblUEAg, f.lblUEAd, f.lblUEAm, f.lblUEAo, f.lblUESeitenflaecheAs, f.lblUEKZweieck, f.lblUEInnenzylinder, f.lblUEAi}, f.lblUEV)
        Zeigt("mm", {f.lblQEb, f.lblQEc, f.lblQERDe}, {f.lblQEAg, f.lblQEAd, f.lblQEAm, f.lblQEAo}, f.lblQEV)
    End Sub

    <Fact>
    Public Sub InputBoxesTakeDigitsAndOneCommaAndResultBoxesNoKey()
        Dim eingaben As TextBox() = {f.txtZH, f.txtZGR, f.txtZKR, f.txtPGL, f.txtPGB, f.txtPKL, f.txtPKB, f.txtPH,
            f.txtKGR, f.txtKKR, f.txtKH, f.txtUGR, f.txtUKR, f.txtUH, f.txtUr1, f.txtUr2, f.txtUalpha, f.txtQA, f.txtQB, f.txtQC}
        ' A lone comma must come back as "0,". With "1" in the box, "." arrives as a comma (44),
        ' "7" as 55 and "a" as 0, which drops it. Ctrl+C (3), Ctrl+V (22) and Backspace (8) pass
        ' unchanged.
        For Each box In eingaben
            box.Text = ","
            Dim komma = box.Text
            box.Text = "1"
            Dim ohneKomma = {"."c, "7"c, "a"c, ChrW(3), ChrW(22), ChrW(8)}.Select(Function(z) AscW(Taste(box, z))).ToArray()
            ' With "1,5" already holding a comma, a second comma and a point both come back as 0.
            box.Text = "1,5"
            Dim mitKomma = {","c, "."c}.Select(Function(z) AscW(Taste(box, z))).ToArray()
            Assert.Equal(box.Name & " 0, 44 55 0 3 22 8 / 0 0", box.Name & " " & komma & " " & String.Join(" ", ohneKomma) & " / " & String.Join(" ", mitKomma))
        Next
        Dim ergebnisse As TextBox() = {f.txtZAg, f.txtZAd, f.txtZIAi, f.txtZAm, f.txtZAo, f.txtZV, f.txtPAG, f.txtPAD, f.txtPAM, f.txtPAO, f.txtPV,
            f.txtPSHHB, f.txtPSHHL, f.txtKAg, f.txtKAd, f.txtKAm, f.txtKAo, f.txtKV, f.txtKMLS, f.txtUAg, f.txtUAd, f.txtUAm, f.txtUAo, f.txtUV,
            f.txtUSeitenflaecheAs, f.txtUKZweieck, f.txtUInnenzylinderAz, f.txtUAi, f.txtQAg, f.txtQAd, f.txtQAm, f.txtQAo, f.txtQV, f.txtQRDe}
        ' Result boxes swallow every key, so typing "5" leaves KeyChar 0 in each of them.
        Assert.Equal(ergebnisse.Select(Function(b) b.Name & " 0"), ergebnisse.Select(Function(b) b.Name & " " & AscW(Taste(b, "5"c))))
    End Sub
End Class
