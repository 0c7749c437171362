Imports Xunit

''' <summary>The sphere part's given fields: which may be ticked, and what the ticked ones yield.</summary>
Public Class KugelFelderTest
    Inherits Fenster


    <Fact>
    Public Sub KugelsektorTakesBackATickPastTheTwoThatLblImaxShows()
        f.cbUKoerper.SelectedItem = "Kugelsektor (Kugelausschnitt)"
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
        Assert.Equal({True, True, True, False}, {f.cbUGR.Checked, f.cbUH.Checked, f.cbUr1.Checked, f.cbUr2.Checked})
    End Sub

    <Fact>
    Public Sub PresetsStayTickedThroughEveryBodySwitch()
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
        tippen.Text = "Kugelkeil"
        Assert.Equal({True, True}, {f.cbUGR.Checked, f.cbUAlpha.Checked})
    End Sub

    <Fact>
    Public Sub KugelsektorDerivesRFromRAndH()
        f.cbUKoerper.SelectedItem = "Kugelsektor (Kugelausschnitt)"
        f.cbUGR.Checked = True
        f.cbUH.Checked = True
        f.txtUGR.Text = "5"
        f.txtUH.Text = "2"
        Assert.Equal({"4,0000", "62,8319", "62,8319", "104,7198"}, {f.txtUKR.Text, f.txtUAd.Text, f.txtUAm.Text, f.txtUV.Text})
    End Sub
End Class
