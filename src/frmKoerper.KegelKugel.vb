' Computes surface areas, volumes and slant heights for cones, cone frustums and a set of solids
' derived from the sphere, and filters keystrokes in the form's numeric input boxes. The key
' filters turn a period into a comma, allow one comma only, and pass other keys through
' GedruecktesZeichen. TextChanged on the cone inputs reruns btKStart_Click, so the cone results
' follow every edit. The body combo boxes switch which fields are visible and clear old results.
' The unit combo boxes relabel fields with the unit, its square or its cube, and any failed number
' conversion in a calculation clears all of its result boxes.
Option Explicit On
Option Strict On
Imports System.Math

Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form

    '* Platz

    Private Sub txtPGL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPGL.KeyPress
        ' Character codes 3 and 22 are Ctrl+C and Ctrl+V; they are left untouched so copy and
        ' paste still work in the box.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            ' A period (46) becomes a comma, so either key enters the decimal separator, and the
            ' duplicate check below treats it as a comma.
            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","c
            ' Only one comma is allowed: if the text already has one, a further comma (44) becomes
            ' Chr(0) and is not inserted.
            If InStr(1, txtPGL.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            ' On Backspace (8) the caret moves to the end of the text, so the key removes the last
            ' character wherever the caret was. Every other key, including the Chr(0) set above,
            ' is replaced by what GedruecktesZeichen returns for it.
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtPGL.Select(Len(txtPGL.Text), 1)
            Else
                e.KeyChar = CChar(GedruecktesZeichen(e.KeyChar))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as txtPGL_KeyPress, applied to txtPKL.
    ''' </summary>
    Private Sub txtPKL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPKL.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else

            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","c
            If InStr(1, txtPKL.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtPKL.Select(Len(txtPKL.Text), 1)
            Else
                e.KeyChar = CChar(GedruecktesZeichen(e.KeyChar))
            End If
        End If
    End Sub


    ''' <summary>
    ''' Empties the five input boxes of this group.
    ''' </summary>
    Private Sub btPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPC.Click

        txtPGB.Text = ""
        txtPKB.Text = ""
        txtPGL.Text = ""
        txtPKL.Text = ""
        txtPH.Text = ""
        Exit Sub

    End Sub

    '* Körper

    Private Sub btKStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btKStart.Click

        ' KAd is assigned only for Kegelstumpf; for Kreiskegel it keeps its default 0 and is
        ' written as 0.0000 into the hidden top-area box.
        Dim KAg, KAd, KAm, KAo, KV, KMLS As Double
        txtKAg.Text = ""
        txtKAd.Text = ""
        txtKAm.Text = ""
        txtKAo.Text = ""
        txtKV.Text = ""
        txtKMLS.Text = ""


        ' Any failed CDbl, such as on an empty or half-typed box, jumps to ZC, which leaves every
        ' result box empty instead of showing partial output. CDbl parses with the current
        ' culture, so the comma from the key filters is read as a decimal separator only where
        ' that culture uses one.
        On Error GoTo ZC
        ' Cone with base radius r (txtKGR) and height h (txtKH): slant s = √(r²+h²), lateral area
        ' πrs, total area is base plus lateral, and volume is πr²h/3. Example r=3, h=4: s=5,
        ' Ag=9π≈28.2743, Am=15π≈47.1239, Ao=24π≈75.3982, V=12π≈37.6991.
        If cbKKoerper.Text = "Kreiskegel" Then

            KAg = PI * CDbl(txtKGR.Text) * CDbl(txtKGR.Text)
            KMLS = Sqrt((CDbl(txtKGR.Text) * CDbl(txtKGR.Text)) + (CDbl(txtKH.Text) * CDbl(txtKH.Text)))
            KAm = PI * KMLS * CDbl(txtKGR.Text)
            KAo = KAg + KAm
            KV = PI * CDbl(txtKGR.Text) * CDbl(txtKGR.Text) * CDbl(txtKH.Text) / 3

            txtKAg.Text = Format(KAg, "0.0000")
            txtKAd.Text = Format(KAd, "0.0000")
            txtKAm.Text = Format(KAm, "0.0000")
            txtKAo.Text = Format(KAo, "0.0000")
            txtKV.Text = Format(KV, "0.0000")
            txtKMLS.Text = Format(KMLS, "0.0000")
        End If

        ' Frustum with radii R (txtKGR) and r (txtKKR): slant s = √((R−r)²+h²), lateral area
        ' π·s·(R+r), volume πh(R²+r²+Rr)/3. Example R=4, r=1, h=4: s=5, Am=25π≈78.5398,
        ' Ag=16π≈50.2655, Ad=π≈3.1416, V=28π≈87.9646. If the combo text matches neither body, the
        ' boxes stay as cleared above.
        If cbKKoerper.Text = "Kegelstumpf" Then

            KAg = PI * (CDbl(txtKGR.Text) * CDbl(txtKGR.Text))
            KAd = PI * (CDbl(txtKKR.Text) * CDbl(txtKKR.Text))
            KMLS = Sqrt((CDbl(txtKGR.Text) - CDbl(txtKKR.Text)) ^ 2 + (CDbl(txtKH.Text) * CDbl(txtKH.Text)))
            KAm = (PI * KMLS) * (CDbl(txtKGR.Text) + CDbl(txtKKR.Text))
            KAo = KAg + KAd + KAm
            KV = (PI * CDbl(txtKH.Text) * ((CDbl(txtKGR.Text) * CDbl(txtKGR.Text)) + (CDbl(txtKKR.Text) * CDbl(txtKKR.Text)) + (CDbl(txtKGR.Text) * CDbl(txtKKR.Text)))) / 3

            txtKAg.Text = Format(KAg, "0.0000")
            txtKAd.Text = Format(KAd, "0.0000")
            txtKAm.Text = Format(KAm, "0.0000")
            txtKAo.Text = Format(KAo, "0.0000")
            txtKV.Text = Format(KV, "0.0000")
            txtKMLS.Text = Format(KMLS, "0.0000")
        End If
        Exit Sub

' Reached only through On Error; the cleared results show that the input could not be used.
ZC:
        txtKAg.Text = ""
        txtKAd.Text = ""
        txtKAm.Text = ""
        txtKAo.Text = ""
        txtKV.Text = ""
        txtKMLS.Text = ""
    End Sub
    ''' <summary>
    ''' Length fields get the unit as is, area fields get ² appended and the volume gets ³, so
    ''' choosing cm gives cm² and cm³.
    ''' </summary>
    Private Sub cbKEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbKEinheit.SelectedIndexChanged

        lblKEGR.Text = cbKEinheit.Text
        lblKEKR.Text = cbKEinheit.Text
        lblKEAo.Text = cbKEinheit.Text + "²"
        lblKEAg.Text = cbKEinheit.Text + "²"
        lblKEAd.Text = cbKEinheit.Text + "²"
        lblKEAm.Text = cbKEinheit.Text + "²"
        lblKEV.Text = cbKEinheit.Text + "³"
        lblKEMLS.Text = cbKEinheit.Text
        Exit Sub

    End Sub

    ''' <summary>
    ''' Click and TextChanged both forward to SelectedIndexChanged, so typing a body name or
    ''' clicking the box refreshes the layout just as choosing an item does.
    ''' </summary>
    Private Sub cbKKoerper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbKKoerper.Click
        cbKKoerper_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub cbKKoerper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbKKoerper.TextChanged
        cbKKoerper_SelectedIndexChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Results are cleared but not recomputed, so they stay empty until an input box changes or the
    ''' start button is pressed. Kreiskegel hides the small-radius and top-area fields and
    ''' Kegelstumpf shows them; each branch also swaps the matching picture. Any other text only
    ''' clears the results.
    ''' </summary>
    Private Sub cbKKoerper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbKKoerper.SelectedIndexChanged

        txtKAg.Text = ""
        txtKAd.Text = ""
        txtKAm.Text = ""
        txtKAo.Text = ""
        txtKV.Text = ""
        txtKMLS.Text = ""

        If cbKKoerper.Text = "Kreiskegel" Then

            lblKBKR.Visible = False
            txtKKR.Visible = False
            lblKEKR.Visible = False
            pbKreiskegel.Visible = True
            pbKegelstumpf.Visible = False
            lblKBAd.Visible = False
            txtKAd.Visible = False
            lblKEAd.Visible = False
            Exit Sub
        End If

        If cbKKoerper.Text = "Kegelstumpf" Then
            lblKBKR.Visible = True
            txtKKR.Visible = True
            lblKEKR.Visible = True
            pbKegelstumpf.Visible = True
            pbKreiskegel.Visible = False
            lblKBAd.Visible = True
            txtKAd.Visible = True
            lblKEAd.Visible = True
            Exit Sub
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' A lone comma is expanded to 0, and the caret is moved past it so typing continues at the
    ''' end. Setting Text raises TextChanged again; that nested call sees 0, and leaves it alone, so
    ''' the rewrite does not loop. Every edit then reruns btKStart_Click.
    ''' </summary>
    Private Sub txtKH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKH.TextChanged
        If txtKH.Text = "," Then
            txtKH.Text = "0,"
            txtKH.Select(Len(txtKH.Text), 1)
        End If
        btKStart_Click(sender, e)
        Exit Sub
    End Sub

    ''' <summary>
    ''' While bolKGD is True this handler does nothing, not even recalculate. bolKGR is True only
    ''' while the lone comma is rewritten, a span that includes the nested TextChanged the rewrite
    ''' raises.
    ''' </summary>
    Private Sub txtKGR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKGR.TextChanged
        If bolKGD = True Then Exit Sub
        bolKGR = True
        If txtKGR.Text = "," Then
            txtKGR.Text = "0,"
            txtKGR.Select(Len(txtKGR.Text), 1)
        End If
        bolKGR = False

        btKStart_Click(sender, e)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same as txtKGR_TextChanged for the small radius, guarded by bolKKD and flagged by bolKKR.
    ''' </summary>
    Private Sub txtKKR_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKKR.TextChanged
        If bolKKD = True Then Exit Sub
        bolKKR = True
        If txtKKR.Text = "," Then
            txtKKR.Text = "0,"
            txtKKR.Select(Len(txtKKR.Text), 1)
        End If
        bolKKR = False

        btKStart_Click(sender, e)
        Exit Sub

    End Sub

    ''' <summary>
    ''' The result boxes accept no typed characters: each key press is replaced with Chr(0).
    ''' </summary>
    Private Sub txtKAg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKAg.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtKAd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKAd.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtKAm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKAm.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtKAo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKAo.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Handles both the volume box and the slant-height box.
    ''' </summary>
    Private Sub txtKV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKV.KeyPress, txtKMLS.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    ''' <summary>
    ''' Same key filter as txtPGL_KeyPress, used for the cone height box here and for the large and
    ''' small radius boxes below.
    ''' </summary>
    Private Sub txtKH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKH.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else

            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","c
            If InStr(1, txtKH.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtKH.Select(Len(txtKH.Text), 1)
            Else
                e.KeyChar = CChar(GedruecktesZeichen(e.KeyChar))
            End If
        End If
    End Sub
    Private Sub txtKGR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKGR.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else

            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","c
            If InStr(1, txtKGR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtKGR.Select(Len(txtKGR.Text), 1)
            Else
                e.KeyChar = CChar(GedruecktesZeichen(e.KeyChar))
            End If
        End If
    End Sub
    Private Sub txtKKR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKKR.KeyPress
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else

            If Asc(e.KeyChar) = 46 Then e.KeyChar = ","c
            If InStr(1, txtKKR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtKKR.Select(Len(txtKKR.Text), 1)
            Else
                e.KeyChar = CChar(GedruecktesZeichen(e.KeyChar))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each assignment raises TextChanged, which reruns btKStart_Click; CDbl fails on the empty
    ''' text, so the results are cleared as well.
    ''' </summary>
    Private Sub btKC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btKC.Click

        txtKGR.Text = ""
        txtKKR.Text = ""
        txtKH.Text = ""
        Exit Sub
    End Sub

    ''' <summary>
    ''' Each body writes only the result boxes it computes; the others keep the empty text set just
    ''' below.
    ''' </summary>
    Private Sub btUStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUStart.Click
        Dim UAg, UAd, UAm, UAi, UAo, UV, Us, Ualpha, UKZw, Udr, UH, UR, UKR, UGR, URr, Usek, USeitenflaeche As Double
        txtUAg.Text = ""
        txtUAd.Text = ""
        txtUAm.Text = ""
        txtUInnenzylinderAz.Text = ""
        txtUSeitenflaecheAs.Text = ""
        txtUKZweieck.Text = ""
        txtUAo.Text = ""
        txtUV.Text = ""
        txtUAi.Text = ""

        ' A failed CDbl, an out-of-range wedge angle or an unknown body jumps to Err, which
        ' empties every result box.
        On Error GoTo Err
        Select Case cbUKoerper.Text
            Case "Kugel"
                ' Sphere with radius r: area 4πr², volume 4πr³/3. Example r=3: both come to
                ' 36π≈113.0973.
                UAo = 4 * PI * CDbl(txtUGR.Text) * CDbl(txtUGR.Text)
                UV = (4 * PI * CDbl(txtUGR.Text) * CDbl(txtUGR.Text) * CDbl(txtUGR.Text)) / 3
                txtUAo.Text = Format(UAo, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Kugelsektor (Kugelausschnitt)"
                ' Ad is 2π·R·h from radius txtUGR and height txtUH, Am is π·a·R with a taken from
                ' txtUKR, and the volume is 2πR²h/3.
                UAd = 2 * PI * (CDbl(txtUGR.Text) * CDbl(txtUH.Text))
                UAm = PI * (CDbl(txtUKR.Text) * CDbl(txtUGR.Text))
                UAo = UAd + UAm
                UV = (2 * PI * CDbl(txtUH.Text) * CDbl(txtUGR.Text) * CDbl(txtUGR.Text)) / 3
                txtUAd.Text = Format(UAd, "0.0000")
                txtUAm.Text = Format(UAm, "0.0000")
                txtUAo.Text = Format(UAo, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Kugelabschnitt (Kugelsegment)"
                UH = CDbl(txtUH.Text)
                UKR = CDbl(txtUKR.Text)
                UGR = CDbl(txtUGR.Text)
                ' Segment with height h, base radius a (txtUKR) and sphere radius R: V =
                ' πh(3a²+h²)/6, cap area 2πRh and base area πa².
                UV = PI * UH * (3 * UKR * UKR + UH * UH) / 6
                UAd = 2 * PI * UGR * UH
                UAg = PI * (UKR * UKR)
                UAo = UAg + UAd
                txtUAg.Text = Format(UAg, "0.0000")
                txtUAd.Text = Format(UAd, "0.0000")
                txtUAo.Text = Format(UAo, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Kugelschicht (Kugelscheibe)"
                UH = CDbl(txtUH.Text)
                Udr = CDbl(txtUr1.Text)
                URr = CDbl(txtUr2.Text)
                UGR = CDbl(txtUGR.Text)
                ' Zone between circle radii r1 and r2 at distance h: V = πh(3r1²+3r2²+h²)/6, the
                ' two circles become Ag and Ad, and the curved band 2πRh becomes Am.
                UV = (PI * UH / 6) * ((3 * Udr * Udr) + (3 * URr * URr) + (UH * UH))
                UAg = PI * Udr * Udr
                UAd = PI * URr * URr
                UAm = 2 * PI * UGR * UH
                UAo = UAg + UAd + UAm
                txtUAd.Text = Format(UAd, "0.0000")
                txtUAg.Text = Format(UAg, "0.0000")
                txtUAm.Text = Format(UAm, "0.0000")
                txtUAo.Text = Format(UAo, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Kugelschale (Hohlkugel)"
                UGR = CDbl(txtUGR.Text)
                UR = CDbl(txtUKR.Text)
                ' Shell from outer radius R (txtUGR) and inner radius r (txtUKR): the volume is
                ' the outer sphere minus the inner one, and the total area adds the inner and
                ' outer sphere surfaces.
                UV = 4 * PI * UGR * UGR * UGR / 3 - 4 * PI * UR * UR * UR / 3
                UAi = 4 * PI * UR * UR
                UAm = 4 * PI * UGR * UGR
                UAo = UAi + UAm
                txtUAi.Text = Format(UAi, "0.0000")
                txtUAm.Text = Format(UAm, "0.0000")
                txtUAo.Text = Format(UAo, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Kugelkeil"
                Ualpha = CDbl(txtUalpha.Text)
                Usek = CDbl(txtUGR.Text)
                ' Angles outside 0 to 360 degrees clear the results through Err.
                If Ualpha > 360 Or Ualpha < 0 Then GoTo Err
                ' The two flat half-disc faces together make one full circle πr² for any angle
                ' strictly between 0 and 360. At exactly 0 or 360 they vanish and Us is 0.
                If Ualpha < 360 Then
                    Us = PI * Usek * Usek
                End If
                If Ualpha = 360 Then
                    Us = 0
                End If
                If Ualpha = 0 Then
                    Us = 0
                End If

                ' The curved lune is the angle's share of 4πr², and V is the same share of 4πr³/3,
                ' since 4α/1080 = α/360 · 4/3. Example α=90, r=2: Us=4π≈12.5664, UKZw=4π≈12.5664,
                ' Ao=8π≈25.1327, V=8π/3≈8.3776.
                UKZw = (Ualpha * 4 * PI * Usek * Usek) / 360
                UAo = Us + UKZw
                UV = (4 * Ualpha * PI * Usek * Usek * Usek) / 1080

                txtUSeitenflaecheAs.Text = Format(Us, "0.0000")
                txtUKZweieck.Text = Format(UKZw, "0.0000")
                txtUAo.Text = Format(UKZw + Us, "0.0000")
                txtUV.Text = Format(UV, "0.0000")
                Exit Sub

            Case "Kugelring"
                ' Kugelring
                UGR = CDbl(txtUGR.Text)
                UKR = CDbl(txtUKR.Text)
                UH = CDbl(txtUH.Text)
                ' The volume depends only on h, as πh³/6. Am is 2πhR, the inner band 2π·r·h goes
                ' to the inner-cylinder box, and Ao is the sum of the two.
                UV = (PI * UH * UH * UH) / 6
                USeitenflaeche = 2 * PI * UKR * UH
                UAo = 2 * PI * UH * (UGR + UKR)
                UAm = 2 * PI * UH * UGR
                txtUAm.Text = Format(UAm, "0.0000")
                txtUAo.Text = Format(UAo, "0.0000")
                txtUInnenzylinderAz.Text = Format(USeitenflaeche, "0.0000")
                txtUV.Text = Format(UV, "0.0000")

            Case "Torus"
                ' A tube radius r (txtUKR) larger than the centre radius R (txtUGR) puts a warning
                ' text in both boxes instead of numbers. Otherwise Ao = 4π²rR and V = 2π²r²R;
                ' example r=1, R=2: Ao=8π²≈78.9568, V=4π²≈39.4784.
                If CDbl(txtUKR.Text) > CDbl(txtUGR.Text) Then
                    txtUAo.Text = "!! r > R !!    "
                    txtUV.Text = "!! r > R !!    "
                Else
                    UAo = 4 * PI * PI * CDbl(txtUKR.Text) * CDbl(txtUGR.Text)
                    UV = 2 * PI * PI * CDbl(txtUKR.Text) * CDbl(txtUKR.Text) * CDbl(txtUGR.Text)
                    txtUAo.Text = Format(UAo, "0.0000")
                    txtUV.Text = Format(UV, "0.0000")
                End If

            ' Unknown body names end in the cleared state.
            Case Else
                GoTo Err
        End Select
        Exit Sub

Err:
        txtUAg.Text = ""
        txtUAd.Text = ""
        txtUAm.Text = ""
        txtUInnenzylinderAz.Text = ""
        txtUSeitenflaecheAs.Text = ""
        txtUKZweieck.Text = ""
        txtUAo.Text = ""
        txtUV.Text = ""
        txtUAi.Text = ""
        Exit Sub
    End Sub
    ''' <summary>
    ''' Same relabelling as cbKEinheit_SelectedIndexChanged for the sphere fields, with ² on every
    ''' area box and ³ on the volume.
    ''' </summary>
    Private Sub cbUEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUEinheit.SelectedIndexChanged

        lblUEGR.Text = cbUEinheit.Text
        lblUEKR.Text = cbUEinheit.Text
        lblUEr1.Text = cbUEinheit.Text
        lblUEr2.Text = cbUEinheit.Text
        lblUEAg.Text = cbUEinheit.Text + "²"
        lblUEAd.Text = cbUEinheit.Text + "²"
        lblUEAm.Text = cbUEinheit.Text + "²"
        lblUEAo.Text = cbUEinheit.Text + "²"
        lblUEV.Text = cbUEinheit.Text + "³"
        lblUESeitenflaecheAs.Text = cbUEinheit.Text + "²"
        lblUEInnenzylinder.Text = cbUEinheit.Text + "²"
        lblUEKZweieck.Text = cbUEinheit.Text + "²"
        lblUEAi.Text = cbUEinheit.Text + "²"
        Exit Sub
    End Sub

    ''' <summary>
    ''' Click and TextChanged forward to SelectedIndexChanged, as they do for cbKKoerper.
    ''' </summary>
    Private Sub cbUKoerper_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUKoerper.Click
        cbUKoerper_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub cbUKoerper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUKoerper.TextChanged
        cbUKoerper_SelectedIndexChanged(sender, e)
    End Sub
End Class
