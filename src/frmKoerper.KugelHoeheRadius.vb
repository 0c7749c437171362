' Partial form code with TextChanged handlers for the height, angle and sphere radius inputs of
' sphere-related solids chosen in cbUKoerper. Each handler reads the values whose checkbox (cbUGR,
' cbUH, cbUKR, cbUr1, cbUr2) marks them as given, derives the missing lengths and writes them into
' the other text boxes. A handler then calls btUStart_Click to redraw. Shared Boolean flags guard
' against re-entry: a handler sets its own flag, and any handler that finds another's flag set
' exits at once, so derived values written into boxes do not start a second calculation. cbUHgR
' carries between handlers which of two geometric solutions applies.
Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Derives lengths from a new height H; bolUH is set so the txtUGR and txtUalpha handlers
    ''' ignore the text written here.
    ''' </summary>
    Private Sub txtUH_TextChanged(sender As Object, e As EventArgs) Handles txtUH.TextChanged
        ' A conversion or other runtime error jumps to L1, which clears bolUH and skips the
        ' redraw.
        On Error GoTo L1
        If bolCBUHgR Then Exit Sub
        If bolUGR Then Exit Sub
        If bolUKR Then Exit Sub
        If bolUGD Then Exit Sub
        If bolUKD Then Exit Sub
        If bolUr1 Then Exit Sub
        If bolUr2 Then Exit Sub
        If bolUalpha Then Exit Sub
        bolUH = True
        Dim R, kr, H As Double

        ' A lone comma becomes "0," and the caret is moved to the end, so typing continues after
        ' the inserted zero.
        If txtUH.Text = "," Then
            txtUH.Text = "0,"
            txtUH.Select(Len(txtUH.Text), 1)
        End If

        ' The combo text must match an item exactly; unmatched or empty cases leave all boxes
        ' unchanged.
        Select Case cbUKoerper.Text
            Case "Kugel"

            Case "Kugelsektor (Kugelausschnitt)"
                'aus H und R Kreisausschnittradius berechnen
                If txtUGR.Text <> "" And txtUH.Text <> "" And cbUGR.Checked And cbUH.Checked Then
                    H = txtUH.Text
                    R = txtUGR.Text
                    kr = Math.Sqrt(2 * H * R - H * H)
                    ' cbUHgR records whether the height exceeds the radius; txtUGR_TextChanged
                    ' reads it to pick the larger of the two possible heights.
                    If H > R Then
                        cbUHgR.Checked = True
                    Else
                        cbUHgR.Checked = False
                    End If
                    txtUKR.Text = Format(kr, "0.0000")
                Else
                    'aus r und H Kugelradius berechnen
                    If txtUKR.Text <> "" And txtUH.Text <> "" And cbUKR.Checked And cbUH.Checked Then
                        kr = txtUKR.Text
                        H = txtUH.Text
                        R = (kr * kr + H * H) / (2 * H)
                        If H > R Then
                            cbUHgR.Checked = True
                        Else
                            cbUHgR.Checked = False
                        End If
                        txtUGR.Text = Format(R, "0.0000")
                    End If
                End If
            ' Same formulas as the sector case, since both solids share R, H and the base circle
            ' radius.
            Case "Kugelabschnitt (Kugelsegment)"
                'aus H und R Kreisausschnittradius berechnen
                If txtUGR.Text <> "" And txtUH.Text <> "" And cbUGR.Checked And cbUH.Checked Then
                    H = txtUH.Text
                    R = txtUGR.Text
                    kr = Math.Sqrt(2 * H * R - H * H)
                    If H > R Then
                        cbUHgR.Checked = True
                    Else
                        cbUHgR.Checked = False
                    End If
                    txtUKR.Text = Format(kr, "0.0000")
                Else
                    'aus r und H Kugelradius berechnen
                    If txtUKR.Text <> "" And txtUH.Text <> "" And cbUKR.Checked And cbUH.Checked Then
                        kr = txtUKR.Text
                        H = txtUH.Text
                        R = (kr * kr + H * H) / (2 * H)
                        If H > R Then
                            cbUHgR.Checked = True
                        Else
                            cbUHgR.Checked = False
                        End If
                        txtUGR.Text = Format(R, "0.0000")
                    End If
                End If

            Case "Kugelschicht (Kugelscheibe)"
                If txtUr1.Text <> "" And txtUr2.Text <> "" And txtUH.Text <> "" And cbUr1.Checked And cbUr2.Checked And cbUH.Checked Then
                    'Kugelradius aus r1, r2 und h
                    Dim r1, r2 As Double
                    r1 = txtUr1.Text
                    r2 = txtUr2.Text
                    H = txtUH.Text
                    ' Kugelradius from both circle radii and H. With d = (r1² - r2² + H²) / (2H),
                    ' R = sqrt(r2² + d²). Example: r1=4, r2=3, H=1 gives d=4 and R=5. H=0 divides
                    ' by zero. The circles lie on opposite sides of the centre when |r1² - r2²| < H².
                    R = Math.Sqrt(r2 * r2 + ((r1 * r1 - r2 * r2 + H * H) * (r1 * r1 - r2 * r2 + H * H)) / (4 * H * H))
                    If Math.Abs(r1 * r1 - r2 * r2) < H * H Then
                        cbUHgR.Checked = True
                    Else
                        cbUHgR.Checked = False
                    End If
                    txtUGR.Text = Format(R, "0.0000")
                End If
                ' This If is independent of the one above, so with cbUGR also checked it reads the
                ' R just written into txtUGR and rewrites txtUr1.
                If txtUGR.Text <> "" And txtUr2.Text <> "" And txtUH.Text <> "" And cbUGR.Checked And cbUr2.Checked And cbUH.Checked Then
                    'r1 berrechnen aus gr,r2,h
                    Dim r1, r2 As Double
                    R = txtUGR.Text
                    r2 = txtUr2.Text
                    H = txtUH.Text
                    ' Example: R=5, r2=3, H=1 gives sqrt(9 - 1 + 2·1·4) = 4. If r2 > R, the inner
                    ' root is NaN. r1 lies on the other side of the centre when H exceeds the
                    ' distance of r2's circle.
                    r1 = Math.Sqrt(r2 * r2 - H * H + 2 * H * Math.Sqrt(R * R - r2 * r2))
                    txtUr1.Text = Format(r1, "0.0000")
                    If H > Math.Sqrt(R * R - r2 * r2) Then
                        cbUHgR.Checked = True
                    Else
                        cbUHgR.Checked = False
                    End If
                End If
                If txtUGR.Text <> "" And txtUr1.Text <> "" And txtUH.Text <> "" And cbUGR.Checked And cbUr1.Checked And cbUH.Checked Then
                    'r2 berechnen aus gr,r1,h
                    Dim r1, r2 As Double
                    R = txtUGR.Text
                    r1 = txtUr1.Text
                    H = txtUH.Text
                    ' Where r1's distance from the centre plus H is at most R, r2 is the farther
                    ' circle on the same side. Example: R=5, r1=4, H=1 gives sqrt(16 - 1 - 6) = 3.
                    ' Else r2 lies nearer the centre or on its other side.
                    If H + Math.Sqrt(R * R - r1 * r1) <= R Then
                        r2 = Math.Sqrt(r1 * r1 - H * H - 2 * H * Math.Sqrt(R * R - r1 * r1))
                    Else
                        r2 = Math.Sqrt(r1 * r1 - H * H + 2 * H * Math.Sqrt(R * R - r1 * r1))
                    End If

                    ' This is the exact negation of the test above, so cbUHgR is checked precisely
                    ' when the plus branch was taken.
                    If H + Math.Sqrt(R * R - r1 * r1) > R Then
                        cbUHgR.Checked = True
                    Else
                        cbUHgR.Checked = False
                    End If
                    txtUr2.Text = Format(r2, "0.0000")
                End If
            ' The hollow sphere and the wedge derive nothing from H here.
            Case "Kugelschale (Hohlkugel)"
                'erfolgt alles hier Aufbau mit dynamischen Koerper
            Case "Kugelkeil"
                'erfolgt alles hier Aufbau mit dynamischen Koerper
            Case "Kugelring"
                ' Ring left when a cylinder of height H is bored out of the sphere: bore radius kr
                ' = sqrt(R² - H²/4); R=5, H=6 gives sqrt(25 - 9) = 4.
                If txtUGR.Text <> "" And txtUH.Text <> "" And cbUGR.Checked And cbUH.Checked Then
                    'Ring aus H und Kugelradius R

                    R = txtUGR.Text
                    H = txtUH.Text
                    kr = Math.Sqrt(R * R - (H * H / 4))
                    txtUKR.Text = Format(kr, "0.0000")

                Else

                    ' Inverse: R = sqrt(kr² + H²/4); kr=4, H=6 gives sqrt(16 + 9) = 5.
                    If txtUKR.Text <> "" And txtUH.Text <> "" And cbUKR.Checked And cbUH.Checked Then
                        'Ring aus H und Ringradius r
                        kr = txtUKR.Text
                        H = txtUH.Text
                        R = Math.Sqrt(kr * kr + H * H / 4)
                        txtUGR.Text = Format(R, "0.0000")

                    End If
                End If

            Case "Torus"
        End Select
        ' The flag is cleared only after every derived box is written; the redraw then gets the
        ' original sender and args.
        bolUH = False
        btUStart_Click(sender, e)
        Exit Sub
' Reached only on error: clears the flag so later input is not blocked, without redrawing.
L1:
        bolUH = False

    End Sub

    ''' <summary>
    ''' Same guard pattern, also testing bolUH. Every Select Case branch is empty, so after the
    ''' comma fix its only effect is calling btUStart_Click.
    ''' </summary>
    Private Sub txtUalpha_TextChanged(sender As Object, e As EventArgs) Handles txtUalpha.TextChanged
        On Error GoTo L1
        If bolCBUHgR Then Exit Sub
        If bolUGR Then Exit Sub
        If bolUKR Then Exit Sub
        If bolUGD Then Exit Sub
        If bolUKD Then Exit Sub
        If bolUr1 Then Exit Sub
        If bolUr2 Then Exit Sub
        If bolUH Then Exit Sub
        bolUalpha = True
        If txtUalpha.Text = "," Then
            txtUalpha.Text = "0,"
            txtUalpha.Select(Len(txtUalpha.Text), 1)
        End If
        Select Case cbUKoerper.Text
            Case "Kugel"

            Case "Kugelsektor (Kugelausschnitt)"
            Case "Kugelabschnitt (Kugelsegment)"
            Case "Kugelschicht (Kugelscheibe)"
            Case "Kugelschale (Hohlkugel)"
            Case "Kugelkeil"
            Case "Kugelring"
            Case "Torus"
        End Select

        bolUalpha = False
        btUStart_Click(sender, e)
        Exit Sub
L1:
        bolUalpha = False
    End Sub

    ''' <summary>
    ''' Derives lengths from a new sphere radius R. bolUGR is tested by the txtUH and txtUalpha
    ''' handlers, so the txtUH writes below do not trigger a calculation back from H.
    ''' </summary>
    Private Sub txtUGR_TextChanged(sender As Object, e As EventArgs) Handles txtUGR.TextChanged
        On Error GoTo L1
        If bolCBUHgR Then Exit Sub
        If bolUKR Then Exit Sub
        If bolUKD Then Exit Sub
        If bolUGD Then Exit Sub
        If bolUH Then Exit Sub
        If bolUr1 Then Exit Sub
        If bolUr2 Then Exit Sub
        If bolUalpha Then Exit Sub
        bolUGR = True

        If txtUGR.Text = "," Then
            txtUGR.Text = "0,"
            txtUGR.Select(Len(txtUGR.Text), 1)
        End If
        Dim H, kr, R As Double
        Select Case cbUKoerper.Text
            Case "Kugel"

            Case "Kugelsektor (Kugelausschnitt)"
                'aus r und R Hoehe berechnen
                If txtUKR.Text <> "" And txtUGR.Text <> "" And cbUKR.Checked And cbUGR.Checked Then


                    kr = txtUKR.Text
                    R = txtUGR.Text
                    If cbUHgR.Checked = False Then H = R - Math.Sqrt(R * R - kr * kr)
                    If cbUHgR.Checked = False Then txtUH.Text = Format(H, "0.0000")
                    If cbUHgR.Checked = True Then H = R + Math.Sqrt(R * R - kr * kr)
                    If cbUHgR.Checked = True Then txtUH.Text = Format(H, "0.0000")

                Else
                    'aus H und R Kreisausschnittradius berechnen
                    If txtUH.Text <> "" And txtUGR.Text <> "" And cbUH.Checked And cbUGR.Checked Then

                        H = txtUH.Text
                        R = txtUGR.Text
                        If H > R Then
                            cbUHgR.Checked = True
                            txtUH.Text = H
                        End If
                        If H <= R Then
                            cbUHgR.Checked = False
                            txtUH.Text = H
                        End If
                        kr = Math.Sqrt(2 * R * H - H * H)
                        txtUKR.Text = Format(kr, "0.0000")
                    End If
                End If
            ' Same as the sector case above.
            Case "Kugelabschnitt (Kugelsegment)"
                'aus r und R Hoehe berechnen

                If txtUKR.Text <> "" And txtUGR.Text <> "" And cbUKR.Checked And cbUGR.Checked Then


                    kr = txtUKR.Text
                    R = txtUGR.Text
                    If cbUHgR.Checked = False Then H = R - Math.Sqrt(R * R - kr * kr)
                    If cbUHgR.Checked = False Then txtUH.Text = Format(H, "0.0000")
                    If cbUHgR.Checked = True Then H = R + Math.Sqrt(R * R - kr * kr)
                    If cbUHgR.Checked = True Then txtUH.Text = Format(H, "0.0000")

                Else
                    'aus H und R Kreisausschnittradius berechnen
                    If txtUH.Text <> "" And txtUGR.Text <> "" And cbUH.Checked And cbUGR.Checked Then

                        H = txtUH.Text
                        R = txtUGR.Text
                        If H > R Then
                            cbUHgR.Checked = True
                            txtUH.Text = H
                        End If
                        If H <= R Then
                            cbUHgR.Checked = False
                            txtUH.Text = H
                        End If
                        kr = Math.Sqrt(2 * R * H - H * H)
                        txtUKR.Text = Format(kr, "0.0000")
                    End If
                End If

            Case "Kugelschicht (Kugelscheibe)"


                ' Height of the layer from both circle radii: the difference of their distances
                ' from the centre, or their sum when cbUHgR is checked. R=5, r1=4, r2=3 gives
                ' distances 3 and 4, so H=1 or 7.
                If txtUr1.Text <> "" And txtUr2.Text <> "" And txtUGR.Text <> "" And cbUr1.Checked And cbUr2.Checked And cbUGR.Checked Then

                    'h aus gr,r1, r2

                    Dim r1, r2 As Double
                    r1 = txtUr1.Text
                    r2 = txtUr2.Text

                    R = txtUGR.Text
                    If cbUHgR.Checked = False Then H = Math.Abs(Math.Sqrt(R * R - r2 * r2) - Math.Sqrt(R * R - r1 * r1))
                    If cbUHgR.Checked = False Then txtUH.Text = Format(H, "0.0000")
                    If cbUHgR.Checked = True Then H = Math.Sqrt(R * R - r1 * r1) + Math.Sqrt(R * R - r2 * r2)
                    If cbUHgR.Checked = True Then txtUH.Text = Format(H, "0.0000")

                Else

                    'r2 berrechnen aus gr,r1,h
                    Dim r1, r2 As Double
                    If txtUH.Text <> "" And txtUr1.Text <> "" And txtUGR.Text <> "" And cbUH.Checked And cbUr1.Checked And cbUGR.Checked Then

                        H = txtUH.Text
                        r1 = txtUr1.Text
                        R = txtUGR.Text
                        ' The cbUHgR setting chooses the sign, as in txtUH_TextChanged: minus for
                        ' circles on the same side of the centre, where r2's circle fits there.
                        If cbUHgR.Checked = False And H + Math.Sqrt(R * R - r1 * r1) <= R Then
                            r2 = Math.Sqrt(r1 * r1 - H * H - 2 * H * Math.Sqrt(R * R - r1 * r1))
                            txtUr2.Text = Format(r2, "0.0000")
                        Else
                            r2 = Math.Sqrt(r1 * r1 - H * H + 2 * H * Math.Sqrt(R * R - r1 * r1))
                            txtUr2.Text = Format(r2, "0.0000")
                        End If
                    Else

                        ' r1 from r2 always uses the plus-sign formula whatever cbUHgR holds, and
                        ' unlike txtUH_TextChanged it leaves cbUHgR unchanged.
                        If txtUH.Text <> "" And txtUr2.Text <> "" And txtUGR.Text <> "" And cbUH.Checked And cbUr2.Checked And cbUGR.Checked Then

                            'r1 berechnen aus gr,r2,h
                            H = txtUH.Text
                            r2 = txtUr2.Text
                            R = txtUGR.Text

                            r1 = Math.Sqrt(r2 * r2 - H * H + 2 * H * Math.Sqrt(R * R - r2 * r2))
                            txtUr1.Text = Format(r1, "0.0000")

                        End If
                    End If
                End If



            ' The hollow sphere and the wedge derive nothing from R here.
            Case "Kugelschale (Hohlkugel)"

            Case "Kugelkeil"

            Case "Kugelring"
                ' With H and R given, kr uses the same bore-radius formula as in
                ' txtUH_TextChanged.
                If txtUH.Text <> "" And txtUGR.Text <> "" And cbUH.Checked And cbUGR.Checked Then


                    'Ringradius aus gr und hoehe
                    H = txtUH.Text
                    R = txtUGR.Text
                    kr = Math.Sqrt(R * R - H * H / 4) 'kreisradius des ringes
                    txtUKR.Text = Format(kr, "0.0000")
                Else

                    ' With kr and R given, the height is H = 2·sqrt(R² - kr²); R=5, kr=4 gives 6.
                    If txtUKR.Text <> "" And txtUGR.Text <> "" And cbUKR.Checked And cbUGR.Checked Then


                        'Hoehe aus kr und gr
                        kr = txtUKR.Text
                        R = txtUGR.Text
                        H = 2 * Math.Sqrt(R * R - kr * kr)
                        txtUH.Text = Format(H, "0.0000")
                    End If
                End If
            Case "Torus"
        End Select

        ' Cleared before the redraw, as in txtUH_TextChanged.
        bolUGR = False
        btUStart_Click(sender, e)

        Exit Sub
' On error, only the flag is reset and no redraw happens.
L1:
        bolUGR = False

    End Sub

End Class
