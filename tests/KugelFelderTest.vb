Imports Xunit

''' <summary>The sphere part's given fields: which may be ticked, and what the ticked ones yield.</summary>
Public Class KugelFelderTest
    Inherits Fenster

    <Fact>
    Public Sub KugelsektorTakesBackATickPastTheTwoThatLblImaxShows()
        f.cbUKoerper.SelectedItem = "Kugelsektor (Kugelausschnitt)"
        ' The label allows two fields. A third tick is taken back and its box stays disabled, and
        ' unticking h frees the slot for r.
        Assert.Equal("2 Felder auswählen", f.lblImax.Text)
        f.cbUGR.Checked = True
        f.cbUH.Checked = True
        f.cbUKR.Checked = True
        Assert.Equal({True, True, False}, {f.cbUGR.Checked, f.cbUH.Checked, f.cbUKR.Checked})
        Assert.Equal({True, True, False}, {f.txtUGR.Enabled, f.txtUH.Enabled, f.txtUKR.Enabled})
        f.cbUH.Checked = False
        f.cbUKR.Checked = True
        Assert.Equal({True, False, True}, {f.cbUGR.Checked, f.cbUH.Checked, f.cbUKR.Checked})
    End Sub

    <Fact>
    Public Sub KugelschichtTakesThreeOfFour()
        f.cbUKoerper.SelectedItem = "Kugelschicht (Kugelscheibe)"
        f.cbUGR.Checked = True
        f.cbUH.Checked = True
        f.cbUr1.Checked = True
        f.cbUr2.Checked = True
        ' Kugelschicht allows three of R, h, r1 and r2, so the fourth tick, on r2, is undone.
        Assert.Equal({True, True, True, False}, {f.cbUGR.Checked, f.cbUH.Checked, f.cbUr1.Checked, f.cbUr2.Checked})
    End Sub

    <Fact>
    Public Sub PresetsStayTickedThroughEveryBodySwitch()
        ' R starts ticked with its box enabled. Each switch keeps R and sets the body's own
        ' presets: alpha for Kugelkeil, and r for Kugelschale and Torus. Ticks left from the body
        ' before are cleared.
        Assert.True(f.cbUGR.Checked And f.txtUGR.Enabled)
        f.cbUKoerper.SelectedItem = "Kugelsektor (Kugelausschnitt)"
        f.cbUH.Checked = True
        f.cbUKR.Checked = True
        f.cbUKoerper.SelectedItem = "Kugel"
        Assert.Equal({True, False, False}, {f.cbUGR.Checked, f.cbUH.Checked, f.cbUKR.Checked})
        f.cbUKoerper.SelectedItem = "Kugelkeil"
        Assert.Equal({True, True}, {f.cbUGR.Checked, f.cbUAlpha.Checked})
        Assert.True(f.txtUalpha.Enabled)
        f.cbUKoerper.SelectedItem = "Kugelschale (Hohlkugel)"
        Assert.Equal({True, True, False}, {f.cbUGR.Checked, f.cbUKR.Checked, f.cbUAlpha.Checked})
        f.cbUKoerper.SelectedItem = "Torus"
        Assert.Equal({True, True}, {f.cbUGR.Checked, f.cbUKR.Checked})
        f.cbUKoerper.SelectedItem = "Kugel"
        Assert.Equal({True, False}, {f.cbUGR.Checked, f.cbUKR.Checked})
        ' Typing a name into the list's edit box raises TextChanged alone, so the switch runs once.
        Dim tippen = CType(f.cbUKoerper.GetType().GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.cbUKoerper), Windows.Forms.TextBox)
        ' Reaching Kugelkeil by typing into the list must give the same ticks as selecting it.
        tippen.Text = "Kugelkeil"
        Assert.Equal({True, True}, {f.cbUGR.Checked, f.cbUAlpha.Checked})
    End Sub

    Private Function Box(name As String) As Windows.Forms.TextBox
        ' The short names R, r, h, r1 and r2 map to boxes by their position in the two arrays. Any
        ' other name gives index −1, and the array access throws.
        Return {f.txtUGR, f.txtUKR, f.txtUH, f.txtUr1, f.txtUr2}(Array.IndexOf({"R", "r", "h", "r1", "r2"}, name))
    End Function

    Private Function Haken(name As String) As Windows.Forms.CheckBox
        Return {f.cbUGR, f.cbUKR, f.cbUH, f.cbUr1, f.cbUr2}(Array.IndexOf({"R", "r", "h", "r1", "r2"}, name))
    End Function

    ''' <summary>Ticks the given fields, types them in this order and reads the field worked out.</summary>
    Private Sub Gegeben(koerper As String, eingaben As String)
        f.cbUKoerper.SelectedItem = koerper
        ' "R=5 h=2" splits into the pairs ("R","5") and ("h","2"). An entry "h=" gives an empty
        ' value, which leaves that box blank.
        Dim paare = eingaben.Split(" "c).Select(Function(p) p.Split("="c)).ToList()
        ' All ticks come before any typing, because only ticked fields have enabled boxes.
        For Each p In paare
            Haken(p(0)).Checked = True
        Next
        For Each p In paare
            Box(p(0)).Text = p(1)
        Next
    End Sub

    ''' <summary>
    ''' Sector: r = 4, h = 2 give R = (16+4)/(2·2) = 5 and V = ⅔·π·25·2 = 104,7198. Segment: V =
    ''' π·4·(15−2)/3 = 54,4543. Layer: R = 5 with r1 = 3 lies 4 from the centre, and h = 2 gives r2
    ''' = √(25−4) = 4,5826. Ring: R = 5, h = 6 give r = √(25−9) = 4 and V = π·216/6 = 113,0973. The
    ''' three r1=3 layer rows type the same values in different orders and must agree.
    ''' </summary>
    <Theory>
    <InlineData("Kugelsektor (Kugelausschnitt)", "r=4 h=2", "R", "5,0000", "104,7198")>
    <InlineData("Kugelsektor (Kugelausschnitt)", "R=5 r=4", "h", "2,0000", "104,7198")>
    <InlineData("Kugelabschnitt (Kugelsegment)", "R=5 h=2", "r", "4,0000", "54,4543")>
    <InlineData("Kugelabschnitt (Kugelsegment)", "r=4 h=2", "R", "5,0000", "54,4543")>
    <InlineData("Kugelabschnitt (Kugelsegment)", "R=5 r=4", "h", "2,0000", "54,4543")>
    <InlineData("Kugelschicht (Kugelscheibe)", "r1=4 r2=3 h=1", "R", "5,0000", "39,7935")>
    <InlineData("Kugelschicht (Kugelscheibe)", "R=5 r1=4 h=1", "r2", "3,0000", "39,7935")>
    <InlineData("Kugelschicht (Kugelscheibe)", "R=5 r2=3 h=1", "r1", "4,0000", "39,7935")>
    <InlineData("Kugelschicht (Kugelscheibe)", "R=5 r1=3 h=2", "r2", "4,5826", "98,4373")>
    <InlineData("Kugelschicht (Kugelscheibe)", "R=5 h=2 r1=3", "r2", "4,5826", "98,4373")>
    <InlineData("Kugelschicht (Kugelscheibe)", "r1=3 h=2 R=5", "r2", "4,5826", "98,4373")>
    <InlineData("Kugelring", "R=5 h=6", "r", "4,0000", "113,0973")>
    <InlineData("Kugelring", "r=4 h=6", "R", "5,0000", "113,0973")>
    <InlineData("Kugelring", "R=5 r=4", "h", "6,0000", "113,0973")>
    Public Sub GivenFieldsYieldTheOther(koerper As String, eingaben As String, gesucht As String, wert As String, volumen As String)
        Gegeben(koerper, eingaben)
        Assert.Equal({wert, volumen}, {Box(gesucht).Text, f.txtUV.Text})
    End Sub

    <Theory>
    <InlineData("Kugelsektor (Kugelausschnitt)", "R=5 r=4", "2,0000", "8,0000")>
    <InlineData("Kugelschicht (Kugelscheibe)", "R=5 r1=4 r2=3", "1,0000", "7,0000")>
    Public Sub HgRSwitchesToTheOtherHeight(koerper As String, eingaben As String, h As String, hGroesserR As String)
        Gegeben(koerper, eingaben)
        Assert.Equal(h, f.txtUH.Text)
        f.cbUHgR.Checked = True
        Assert.Equal(hGroesserR, f.txtUH.Text)
    End Sub

    <Theory>
    <InlineData("R=5", "6,5")>
    <InlineData("r=4", "2,5")>
    Public Sub KugelsektorKeepsHAsTyped(andere As String, h As String)
        Gegeben("Kugelsektor (Kugelausschnitt)", andere & " h=")
        ' h is typed one character at a time through SelectedText, so the box passes through "6"
        ' and "6," on the way to "6,5". The typed text must survive each step, including the one
        ' ending in a comma and, with R = 5, a height above R.
        For Each zeichen In h
            f.txtUH.SelectedText = zeichen
        Next
        Assert.Equal(h, f.txtUH.Text)
    End Sub

    <Fact>
    Public Sub KugelsektorDerivesRFromRAndH()
        ' R = 5, h = 2 give r = √(2·5·2 − 4) = 4. Ad and Am both come to 20π = 62,8319, as π·4·5
        ' and as 2π·5·2.
        Gegeben("Kugelsektor (Kugelausschnitt)", "R=5 h=2")
        Assert.Equal({"4,0000", "62,8319", "62,8319", "104,7198"}, {f.txtUKR.Text, f.txtUAd.Text, f.txtUAm.Text, f.txtUV.Text})
    End Sub
End Class
