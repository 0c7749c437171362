' Keeps the entered and computed values of the form consistent: when the KR, r1 or r2 box changes,
' the branch for the body chosen in cbUKoerper computes the one missing value among GR, KR, H, r1
' and r2 from the filled, ticked boxes, writes it with four decimals and then calls
' btUStart_Click. Writing a text box or the cbUHgR checkbox raises further change events, so each
' handler sets its own bol flag while it works and exits at once when another handler's flag is
' set. The cbUHgR tick picks between the minus and the plus root, that is, which of two heights or
' circle positions belongs to the same radii. KeyPress handlers block typing into the result boxes
' and limit the input boxes to one decimal comma. GegebeneGroesse caps how many values may be
' ticked as given and enables only the ticked boxes.
Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form


#Region "Kugelsegment"

    '*****************************************************************************
    '*****************************************************************************
    '
    '           A    Kugelsegment
    '
    '*****************************************************************************
    '*****************************************************************************

    'Gleichungen durch Eingabeanpassung überprüfen


    '*****************************************************************************
    '
    '           Kugelsegment Umfang Kugelkreisradius
    '
    '*****************************************************************************
    Private Sub txtUKR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUKR.TextChanged
        'For Analyse des Inputs
        'sets error action
        On Error GoTo L1
        'to prevent circling
        If bolCBUHgR = True Then Exit Sub
        ' Each of these flags is set by another calculation handler while it writes text boxes;
        ' leaving here keeps that write from starting a second calculation that would write back
        ' in turn.
        If bolUGR = True Then Exit Sub
        If bolUKD = True Then Exit Sub
        If bolUGD = True Then Exit Sub
        If bolUH = True Then Exit Sub
        If bolUr1 = True Then Exit Sub
        If bolUr2 = True Then Exit Sub
        If bolUalpha = True Then Exit Sub
        'sets bool for input anaylsis
        bolUKR = True
        'Sets input comma back (I found out to causing problems)
        If txtUKR.Text = "," Then
            ' A lone comma does not convert to a number. Turning it into "0," lets the conversions
            ' below succeed, and the TextChanged this write raises sees "0," rather than a lone
            ' comma, so it does not repeat the rewrite. Select then puts the caret after the
            ' comma.
            txtUKR.Text = "0" & ","
            txtUKR.Select(Len(txtUKR.Text), 1)
        End If
        'declares variables
        Dim dblUh As Double
        Dim dblUGR As Double
        Dim dblUKR As Double

        ' Only the sector, segment and ring entries use KR; for the other bodies nothing is
        ' computed, yet btUStart_Click still runs.
        Select Case cbUKoerper.Text
            Case "Kugel"

            Case "Kugelsektor (Kugelausschnitt)"
                ' GR and KR given, so H follows. Both boxes must be filled and ticked; text that
                ' does not convert to Double jumps to L1, which skips btUStart_Click.
                If txtUKR.Text <> "" And txtUGR.Text <> "" And cbUKR.Checked = True And cbUGR.Checked = True Then
                    dblUGR = txtUGR.Text
                    dblUKR = txtUKR.Text
                    If cbUHgR.Checked = False Then
                        ' The minus root gives the lower height and the plus root the height
                        ' reaching past the centre. Example: GR = 5, KR = 3 gives sqrt(25 - 9) =
                        ' 4, so H = 1 unticked and H = 9 ticked. KR above GR makes the root NaN
                        ' without raising an error.
                        dblUh = dblUGR - Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                        txtUH.Text = Format(dblUh, "0.0000")
                    Else
                        dblUh = dblUGR + Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                        txtUH.Text = Format(dblUh, "0.0000")
                    End If
                ElseIf txtUKR.Text <> "" And txtUH.Text <> "" And cbUKR.Checked = True And cbUH.Checked = True Then
                    dblUKR = txtUKR.Text
                    dblUh = txtUH.Text
                    dblUGR = (dblUKR ^ 2 + dblUh ^ 2) / (2 * dblUh)
                    ' Changing the tick raises cbUHgR_CheckedChanged, which rewrites H from KR and
                    ' the GR text still in the box, so the typed H is put back on the next line
                    ' before GR is written.
                    If dblUh > dblUGR Then cbUHgR.Checked = True Else cbUHgR.Checked = False
                    txtUH.Text = dblUh
                    txtUGR.Text = Format(dblUGR, "0.0000")
                End If
            ' Same formulas and order of writes as the sector case above.
            Case "Kugelabschnitt (Kugelsegment)"
                If txtUKR.Text <> "" And txtUGR.Text <> "" And cbUKR.Checked = True And cbUGR.Checked = True Then
                    dblUGR = txtUGR.Text
                    dblUKR = txtUKR.Text
                    If cbUHgR.Checked = False Then
                        dblUh = dblUGR - Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                        txtUH.Text = Format(dblUh, "0.0000")
                    Else
                        dblUh = dblUGR + Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                        txtUH.Text = Format(dblUh, "0.0000")
                    End If
                ElseIf txtUKR.Text <> "" And txtUH.Text <> "" And cbUKR.Checked = True And cbUH.Checked = True Then
                    dblUKR = txtUKR.Text
                    dblUh = txtUH.Text
                    dblUGR = (dblUKR ^ 2 + dblUh ^ 2) / (2 * dblUh)
                    If dblUh > dblUGR Then cbUHgR.Checked = True Else cbUHgR.Checked = False
                    txtUH.Text = dblUh
                    txtUGR.Text = Format(dblUGR, "0.0000")
                End If

            Case "Kugelschicht (Kugelscheibe)"

            Case "Kugelschale (Hohlkugel)"

            Case "Kugelkeil"

            Case "Kugelring"
                ' For the ring, H spans both sides of the centre: H = 2·sqrt(GR² - KR²). Example:
                ' GR = 5, KR = 3 gives 2 · 4 = 8. The cbUHgR tick plays no part here.
                If txtUGR.Text <> "" And txtUKR.Text <> "" And cbUGR.Checked = True And cbUKR.Checked = True Then
                    dblUGR = txtUGR.Text
                    dblUKR = txtUKR.Text
                    dblUh = 2 * Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                ElseIf txtUH.Text <> "" And txtUKR.Text <> "" And cbUH.Checked = True And cbUKR.Checked = True Then
                    dblUh = txtUH.Text
                    dblUKR = txtUKR.Text
                    ' Inverse of the formula above: KR = 3, H = 8 gives sqrt(9 + 16) = 5.
                    dblUGR = Math.Sqrt(dblUKR ^ 2 + dblUh ^ 2 / 4)
                    txtUGR.Text = Format(dblUGR, "0.0000")
                End If

            Case "Torus"


        End Select
        ' The flag is cleared before btUStart_Click, so the other handlers are no longer held back
        ' by it while that call runs.
        bolUKR = False
        btUStart_Click(sender, e)
        Exit Sub
' Any run-time error, such as text that is not a number, lands here. The flag is cleared so later
' changes are not locked out, and no recalculation is started.
L1:
        bolUKR = False
    End Sub

    '*****************************************************************************
    '
    '           Kugelsegment Umfang Deckenradius 1
    '
    '*****************************************************************************
    Private Sub txtUr1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUr1.TextChanged
        'For Analyse des Inputs
        'sets error action
        On Error GoTo L0
        'to prevent circling
        If bolCBUHgR = True Then Exit Sub
        ' Same guard as in txtUKR_TextChanged, with bolUKR taking the place of this handler's own
        ' flag.
        If bolUGR = True Then Exit Sub
        If bolUKR = True Then Exit Sub
        If bolUGD = True Then Exit Sub
        If bolUKD = True Then Exit Sub
        If bolUH = True Then Exit Sub
        If bolUalpha = True Then Exit Sub
        If bolUr2 = True Then Exit Sub
        'sets bool for input anaylsis
        bolUr1 = True
        'Sets input comma back (I found out to causing problems)
        If txtUr1.Text = "," Then
            txtUr1.Text = "0" & ","
            txtUr1.Select(Len(txtUr1.Text), 1)
        End If
        'declares variables
        Dim dblUGR As Double
        Dim dblUh As Double
        Dim dblUr1 As Double
        Dim dblUr2 As Double
        Select Case cbUKoerper.Text
            ' Only the layer entry uses r1 and r2; for any other body nothing is computed before
            ' btUStart_Click.
            Case "Kugelschicht (Kugelscheibe)"

                ' r1, r2 and GR given: each circle lies at distance sqrt(GR² - r²) from the
                ' centre, and H is the difference or the sum of these distances. Example: GR = 5,
                ' r1 = 4, r2 = 3 gives distances 3 and 4, so H = 1 unticked (same side) and H = 7
                ' ticked (opposite sides).
                If txtUGR.Text <> "" And txtUr2.Text <> "" And txtUr1.Text <> "" And cbUGR.Checked = True And cbUr2.Checked = True And cbUr1.Checked = True Then
                    dblUGR = txtUGR.Text
                    dblUr2 = txtUr2.Text
                    dblUr1 = txtUr1.Text
                    If cbUHgR.Checked = False Then
                        dblUh = Math.Abs(Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) - Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                    End If
                    If cbUHgR.Checked = True Then
                        dblUh = Math.Abs(Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) + Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                    End If
                    txtUH.Text = Format(dblUh, "0.0000")

                ElseIf txtUH.Text <> "" And txtUGR.Text <> "" And txtUr1.Text <> "" And cbUH.Checked = True And cbUGR.Checked = True And cbUr1.Checked = True Then
                    dblUh = txtUH.Text
                    dblUGR = txtUGR.Text
                    dblUr1 = txtUr1.Text
                    ' The minus form, r2 farther on the same side, is taken where that circle fits
                    ' (r1's distance plus h at most R), and the checkbox is set to match.
                    ' That raises CheckedChanged, which rewrites a non-empty H from GR, r1 and the
                    ' old r2, so H is written back below.
                    If dblUh + Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2) <= dblUGR Then
                        ' Minus form: r2 = sqrt(GR² - (d1 + H)²), with d1 the distance of the r1
                        ' circle. Example: GR = 5, r1 = 4 gives d1 = 3, and H = 1 gives sqrt(16 -
                        ' 1 - 6) = 3.
                        dblUr2 = Math.Sqrt(dblUr1 ^ 2 - dblUh ^ 2 - 2 * dblUh * Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                        cbUHgR.Checked = False
                    Else
                        ' Example: R = 5, r1 = 4, h = 7 gives sqrt(16 - 49 + 42) = 3; R = 5,
                        ' r1 = 3, h = 2 gives sqrt(9 - 4 + 16) = 4,5826.
                        dblUr2 = Math.Sqrt(dblUr1 ^ 2 - dblUh ^ 2 + 2 * dblUh * Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                        cbUHgR.Checked = True
                    End If
                    txtUH.Text = dblUh
                    txtUr2.Text = Format(dblUr2, "0.0000")

                ElseIf txtUH.Text <> "" And txtUr2.Text <> "" And txtUr1.Text <> "" And cbUH.Checked = True And cbUr2.Checked = True And cbUr1.Checked = True Then
                    dblUh = txtUH.Text
                    dblUr2 = txtUr2.Text
                    dblUr1 = txtUr1.Text
                    ' The fraction's root is the distance of the r2 circle from the centre.
                    ' Example: r1 = 4, r2 = 3, h = 1 gives sqrt(9 + 64 / 4) = 5. h = 0 divides by
                    ' zero. The circles lie on opposite sides of the centre when |r1² - r2²| < h².
                    dblUGR = Math.Sqrt(dblUr2 ^ 2 + ((dblUr1 ^ 2 - dblUr2 ^ 2 + dblUh ^ 2) * (dblUr1 ^ 2 - dblUr2 ^ 2 + dblUh ^ 2)) / (4 * dblUh ^ 2))
                    If Math.Abs(dblUr1 ^ 2 - dblUr2 ^ 2) < dblUh ^ 2 Then cbUHgR.Checked = True Else cbUHgR.Checked = False
                    ' H is put back for the same reason as in the branch above; the checkbox event
                    ' read the GR text from before this calculation.
                    txtUH.Text = dblUh
                    txtUGR.Text = Format(dblUGR, "0.0000")
                End If

        End Select
        bolUr1 = False
        btUStart_Click(sender, e)
        Exit Sub
L0:
        bolUr1 = False
    End Sub

    '*****************************************************************************
    '
    '           Kugelsegment Umfang Deckenradius 2
    '
    '*****************************************************************************
    Private Sub txtUr2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUr2.TextChanged
        'For Analyse des Inputs
        'sets error action
        On Error GoTo L0
        'to prevent circling
        If bolCBUHgR = True Then Exit Sub
        ' Same guard as in txtUKR_TextChanged, with bolUr1 taking the place of this handler's own
        ' flag.
        If bolUGR = True Then Exit Sub
        If bolUKR = True Then Exit Sub
        If bolUGD = True Then Exit Sub
        If bolUKD = True Then Exit Sub
        If bolUH = True Then Exit Sub
        If bolUalpha = True Then Exit Sub
        If bolUr1 = True Then Exit Sub
        'sets bool for input anaylsis
        bolUr2 = True
        'Sets input comma back (I found out to causing problems)
        If txtUr2.Text = "," Then
            txtUr2.Text = "0" & ","
            txtUr2.Select(Len(txtUr2.Text), 1)
        End If
        'declares variables
        Dim dblUGR As Double
        Dim dblUh As Double
        Dim dblUr1 As Double
        Dim dblUr2 As Double
        Select Case cbUKoerper.Text
            Case "Kugelschicht (Kugelscheibe)"

                ' H, GR and r2 given: r1 = sqrt(GR² - (d2 - H)²), with d2 = sqrt(GR² - r2²). The
                ' r1 circle therefore always lies H nearer the centre than r2's and crosses it
                ' when H > d2, which is what the tick records. Example: GR = 5, r2 = 3 gives d2 =
                ' 4; H = 1 gives r1 = sqrt(9 - 1 + 8) = 4 unticked, and H = 7 gives sqrt(9 - 49 +
                ' 56) = 4 ticked.
                If txtUH.Text <> "" And txtUGR.Text <> "" And txtUr2.Text <> "" And cbUH.Checked = True And cbUGR.Checked = True And cbUr2.Checked = True Then
                    dblUr2 = txtUr2.Text
                    dblUh = txtUH.Text
                    dblUGR = txtUGR.Text
                    dblUr1 = Math.Sqrt(dblUr2 ^ 2 - dblUh ^ 2 + 2 * dblUh * Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2))
                    If dblUh > Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) Then cbUHgR.Checked = True Else cbUHgR.Checked = False
                    ' H is put back because the tick change above went through
                    ' cbUHgR_CheckedChanged, which rewrote H from the old r1 text.
                    txtUH.Text = dblUh
                    txtUr1.Text = Format(dblUr1, "0.0000")

                ElseIf txtUr1.Text <> "" And txtUGR.Text <> "" And txtUr2.Text <> "" And cbUr1.Checked = True And cbUGR.Checked = True And cbUr2.Checked = True Then
                    dblUr1 = txtUr1.Text
                    dblUGR = txtUGR.Text
                    dblUr2 = txtUr2.Text
                    If cbUHgR.Checked = False Then
                        dblUh = Math.Abs(Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) - Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                        txtUH.Text = Format(dblUh, "0.0000")
                    Else
                        dblUh = Math.Abs(Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) + Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                        txtUH.Text = Format(dblUh, "0.0000")
                    End If

                ElseIf txtUr1.Text <> "" And txtUH.Text <> "" And txtUr2.Text <> "" And cbUr1.Checked = True And cbUH.Checked = True And cbUr2.Checked = True Then
                    dblUr1 = txtUr1.Text
                    dblUh = txtUH.Text
                    dblUr2 = txtUr2.Text
                    dblUGR = Math.Sqrt(dblUr2 ^ 2 + ((dblUr1 ^ 2 - dblUr2 ^ 2 + dblUh ^ 2) * (dblUr1 ^ 2 - dblUr2 ^ 2 + dblUh ^ 2)) / (4 * dblUh ^ 2))
                    txtUGR.Text = Format(dblUGR, "0.0000")
                    If Math.Abs(dblUr1 ^ 2 - dblUr2 ^ 2) >= dblUh ^ 2 Then cbUHgR.Checked = False Else cbUHgR.Checked = True
                    txtUH.Text = dblUh
                End If

        End Select
        bolUr2 = False
        btUStart_Click(sender, e)
        Exit Sub
L0:
        bolUr2 = False
    End Sub

    ''' <summary>
    ''' Result box: replacing the key with Chr(0) drops each typed character, so these boxes are
    ''' filled only by the calculations.
    ''' </summary>
    Private Sub txtUAg_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUAg.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUAd_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUAd.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUAm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUAm.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUAo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUAo.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' One handler serves both txtUV and txtUAi.
    ''' </summary>
    Private Sub txtUV_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUV.KeyPress, txtUAi.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUSeitenflaecheAs_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUSeitenflaecheAs.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUKZweieck_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUKZweieck.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUInnenzylinderAz_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUInnenzylinderAz.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub txtUH_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUH.KeyPress
        ' Codes 3 and 22 are Ctrl+C and Ctrl+V; they pass unchanged and skip the checks below, so
        ' copy and paste still work.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        ' A period (46) is turned into a comma (44), so both keys type the comma.
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        ' A second comma is dropped. As this test follows the conversion, a period typed after an
        ' existing comma is dropped too.
        If InStr(1, txtUH.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        ' Backspace (8) first moves the caret to the end, so it deletes the last character
        ' wherever the caret was.
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUH.Select(Len(txtUH.Text), 1)
        Else
            ' Any other key is replaced by whatever GedruecktesZeichen returns for it.
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtUH_KeyPress.
    ''' </summary>
    Private Sub txtUGR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUGR.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        If InStr(1, txtUGR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUGR.Select(Len(txtUGR.Text), 1)
        Else
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Same filter as txtUH_KeyPress; the handlers for txtUr1, txtUr2 and txtUalpha below repeat it
    ''' for their boxes.
    ''' </summary>
    Private Sub txtUKR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUKR.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        If InStr(1, txtUKR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUKR.Select(Len(txtUKR.Text), 1)
        Else
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    Private Sub txtUr1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUr1.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        If InStr(1, txtUr1.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUr1.Select(Len(txtUr1.Text), 1)
        Else
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    Private Sub txtUr2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUr2.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        If InStr(1, txtUr2.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUr2.Select(Len(txtUr2.Text), 1)
        Else
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    Private Sub txtUalpha_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUalpha.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
            Exit Sub
        End If
        If Asc(e.KeyChar) = 46 Then e.KeyChar = ","
        If InStr(1, txtUalpha.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
            txtUalpha.Select(Len(txtUalpha.Text), 1)
        Else
            e.KeyChar = GedruecktesZeichen(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the tick first raises cbUHgR_CheckedChanged if the box was set, which may write an
    ''' H that the next lines clear again. Each cleared box raises its TextChanged; the KR, r1 and
    ''' r2 handlers then find empty boxes and compute nothing. The given-value ticks and iCBU are
    ''' left as they are.
    ''' </summary>
    Private Sub btUC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUC.Click
        cbUHgR.Checked = False
        txtUGR.Text = ""
        txtUKR.Text = ""
        txtUH.Text = ""
        txtUr1.Text = ""
        txtUr2.Text = ""
        txtUalpha.Text = ""
    End Sub

    ''' <summary>
    ''' Only a change made while H is typed is skipped, as H is then given; every other change,
    ''' including those set by the other calculations, runs this.
    ''' </summary>
    Private Sub cbUHgR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUHgR.CheckedChanged
        On Error GoTo L0
        If bolUH = True Then Exit Sub
        ' While this flag is set, the KR, r1 and r2 TextChanged handlers exit at once, so the H
        ' written below starts no further calculation from them.
        bolCBUHgR = True
        Dim dblUr1, dblUr2, dblUh, dblUGR, dblUKR As Double
        Select Case cbUKoerper.Text
            Case "Kugelsektor (Kugelausschnitt)"
                ' An empty box leaves its value at 0. With GR empty the root of a negative number
                ' is NaN, and with both boxes empty H becomes 0.
                If txtUKR.Text <> "" Then dblUKR = txtUKR.Text
                If txtUGR.Text <> "" Then dblUGR = txtUGR.Text
                If cbUHgR.Checked = False Then
                    dblUh = dblUGR - Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                Else
                    dblUh = dblUGR + Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                End If
            Case "Kugelabschnitt (Kugelsegment)"
                If txtUKR.Text <> "" Then dblUKR = txtUKR.Text
                If txtUGR.Text <> "" Then dblUGR = txtUGR.Text
                If cbUHgR.Checked = False Then
                    dblUh = dblUGR - Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                Else
                    dblUh = dblUGR + Math.Sqrt(dblUGR ^ 2 - dblUKR ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                End If
            Case "Kugelschicht (Kugelscheibe)"
                If txtUGR.Text <> "" Then dblUGR = txtUGR.Text
                If txtUr1.Text <> "" Then dblUr1 = txtUr1.Text
                If txtUr2.Text <> "" Then dblUr2 = txtUr2.Text
                ' For the layer, H is rewritten only when it already holds a value; the tick
                ' switches between the difference and the sum of the two circle distances.
                If cbUHgR.Checked = False And txtUH.Text <> "" Then
                    dblUh = Math.Abs(Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2) - Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2))
                    txtUH.Text = Format(dblUh, "0.0000")
                ElseIf cbUHgR.Checked = True And txtUH.Text <> "" Then
                    ' No Math.Abs is needed here, as both roots are at least 0.
                    dblUh = Math.Sqrt(dblUGR ^ 2 - dblUr1 ^ 2) + Math.Sqrt(dblUGR ^ 2 - dblUr2 ^ 2)
                    txtUH.Text = Format(dblUh, "0.0000")
                End If

            Case "Kugelschale (Hohlkugel)"

            Case "Kugelkeil"

            Case "Kugelring"

            Case "Torus"


        End Select
        ' There is no Exit Sub before L0, so the success path also falls through and clears the
        ' flag; an error skips btUStart_Click.
        btUStart_Click(sender, e)
L0:
        bolCBUHgR = False
    End Sub

    '*****************************************************************************
    '
    '           Gegebene Größen ankreuzen
    '
    '*****************************************************************************
    Private Sub cbUGR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUGR.CheckedChanged
        ' Each checkbox passes its own flag field by reference, so GegebeneGroesse can set and
        ' clear that field.
        GegebeneGroesse(cbUGR, txtUGR, bolCBUGR)
    End Sub

    Private Sub cbUKR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUKR.CheckedChanged
        GegebeneGroesse(cbUKR, txtUKR, bolCBUKR)
    End Sub

    Private Sub cbUH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUH.CheckedChanged
        GegebeneGroesse(cbUH, txtUH, bolCBUH)
    End Sub

    Private Sub cbUAlpha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUAlpha.CheckedChanged
        GegebeneGroesse(cbUAlpha, txtUalpha, bolCBUAlpha)
    End Sub

    Private Sub cbUr1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUr1.CheckedChanged
        GegebeneGroesse(cbUr1, txtUr1, bolCBUR1)
    End Sub

    Private Sub cbUr2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUr2.CheckedChanged
        GegebeneGroesse(cbUr2, txtUr2, bolCBUR2)
    End Sub

    ''' <summary>
    ''' iCBU counts the ticked boxes. A tick that would take it past iCBUmax, the count that lblImax
    ''' shows, is taken back at once; the box's flag keeps that taking back from being counted.
    ''' Only a ticked value can be typed into its box.
    ''' </summary>
    Private Sub GegebeneGroesse(ByVal cb As System.Windows.Forms.CheckBox, ByVal txt As System.Windows.Forms.TextBox, ByRef bolCB As Boolean)
        If bolCB = True Then Exit Sub
        If cb.Checked = True Then
            ' Example: with iCBUmax = 3 and three boxes ticked, a fourth tick finds iCBU = 3, is
            ' unticked at once, and the count stays 3.
            If iCBU < iCBUmax Then
                iCBU = iCBU + 1
            Else
                bolCB = True
                cb.Checked = False
                bolCB = False
            End If
        Else
            ' Every untick that gets this far lowers the count; a rejected tick never reaches
            ' here, so the count stays paired with the ticks.
            iCBU = iCBU - 1
        End If
        ' This also runs after a rejected tick: the nested call returned early, so this outer call
        ' keeps the box disabled once its tick is removed.
        txt.Enabled = cb.Checked
    End Sub

#End Region

End Class
