' Computes a circular or hollow cylinder on this form and checks what can be typed into its input
' boxes. Every change to the height or radius boxes recalculates through btZStart_Click, and any
' entry that cannot be read as a number empties the result boxes. The body choice decides which
' radius and lateral-area controls are shown. The unit choice relabels lengths, areas (²) and
' volume (³). A shared filter, GedruecktesZeichen, limits input to digits and one comma.
Imports System.Math

Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the character only for digits or a comma, otherwise Nothing; callers assign this to
    ''' KeyChar, where Nothing becomes Chr(0) and the key adds no text.
    ''' </summary>
    Private Function GedruecktesZeichen(Zeichen As String) As String
        Select Case Zeichen
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", ","
                Return Zeichen
            Case Else
                Return Nothing
        End Select
    End Function

    Private Sub btHelp_Click(sender As System.Object, e As System.EventArgs) Handles btHelp.Click
        MsgBox("In jedem Teil den Körper und die Einheit aus den Listen wählen." & vbCrLf &
               "Die gegebenen Größen eintippen; ein Punkt wird zum Komma." & vbCrLf &
               "Die Ergebnisse folgen jedem Tastendruck; C leert den Teil." & vbCrLf &
               "Kugel: so viele gegebene Größen ankreuzen, wie die Zeile neben den Kästchen sagt;" & vbCrLf &
               "die anderen werden berechnet. ""h>R"" wählt die größere der beiden möglichen Höhen.",
               MsgBoxStyle.OkOnly, "Hilfe")
    End Sub
    Private Sub btInfo_Click(sender As System.Object, e As System.EventArgs) Handles btInfo.Click
        MsgBox(Me.Text & vbCrLf & lblCR.Text, MsgBoxStyle.Information, "Info")
    End Sub

#Region "Zylinder"
#Region "Berechnen"
    ''' <summary>
    ''' Any failure, such as CDbl on an empty or partly typed box, jumps to Fehler and leaves every
    ''' result box empty. CDbl reads the text with the current culture's number format.
    ''' </summary>
    Private Sub btZStart_Click(sender As System.Object, e As System.EventArgs) Handles btZStart.Click
        txtZAg.Text = ""
        txtZAd.Text = ""
        txtZAm.Text = ""
        txtZAo.Text = ""
        txtZV.Text = ""
        txtZIAi.Text = ""
        On Error GoTo Fehler
        'Kreiszylinder
        Dim G, M, O, K As Double
        Dim V As Double
        ' Example with radius 1 and height 2: G = π ≈ 3.1416, M = 4π ≈ 12.5664, O = 6π ≈ 18.8496,
        ' V = 2π ≈ 6.2832. Top and bottom areas are equal, so K is G.
        If cbZKoerper.Text = "Kreiszylinder" Then
            G = PI * CDbl(txtZGR.Text) * CDbl(txtZGR.Text)
            K = G
            M = 2 * PI * CDbl(txtZGR.Text) * CDbl(txtZH.Text)
            O = 2 * G + M
            V = PI * CDbl(txtZGR.Text) * CDbl(txtZGR.Text) * CDbl(txtZH.Text)

            txtZAg.Text = Format(G, "0.0000")
            txtZAd.Text = Format(K, "0.0000")
            txtZAm.Text = Format(M, "0.0000")
            txtZAo.Text = Format(O, "0.0000")
            txtZV.Text = Format(V, "0.0000")
        End If

        'Hohlzylinder
        Dim I As Double
        ' Example with outer radius 2, inner radius 1 and height 1: G = 3π ≈ 9.4248, M = 4π ≈
        ' 12.5664, I = 2π ≈ 6.2832, O = 12π ≈ 37.6991, V = 3π ≈ 9.4248. An inner radius larger
        ' than the outer one is not rejected and gives negative base area and volume.
        If cbZKoerper.Text = "Hohlzylinder" Then
            G = PI * (CDbl(txtZGR.Text) * CDbl(txtZGR.Text) - CDbl(txtZKR.Text) * CDbl(txtZKR.Text))
            K = G
            M = 2 * PI * CDbl(txtZGR.Text) * CDbl(txtZH.Text)
            I = 2 * PI * CDbl(txtZKR.Text) * CDbl(txtZH.Text)
            O = 2 * G + M + I

            V = PI * CDbl(txtZH.Text) * (CDbl(txtZGR.Text) * CDbl(txtZGR.Text) - CDbl(txtZKR.Text) * CDbl(txtZKR.Text))

            txtZAg.Text = Format(G, "0.0000")
            txtZAd.Text = Format(K, "0.0000")
            txtZIAi.Text = Format(I, "0.0000")
            txtZAm.Text = Format(M, "0.0000")
            txtZAo.Text = Format(O, "0.0000")
            txtZV.Text = Format(V, "0.0000")
        End If
        Exit Sub
' The boxes are cleared again here because a failure can occur after some results were already
' written.
Fehler:
        txtZAg.Text = ""
        txtZAd.Text = ""
        txtZAm.Text = ""
        txtZAo.Text = ""
        txtZV.Text = ""
        txtZIAi.Text = ""
    End Sub
    Private Sub cbZEinheit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbZEinheit.SelectedIndexChanged
        lblZEgR.Text = cbZEinheit.Text
        lblZEkR.Text = cbZEinheit.Text
        lblZEAo.Text = cbZEinheit.Text + "²"
        lblZEAg.Text = cbZEinheit.Text + "²"
        lblZEAd.Text = cbZEinheit.Text + "²"
        lblZEIAi.Text = cbZEinheit.Text + "²"
        lblZEAm.Text = cbZEinheit.Text + "²"
        lblZEV.Text = cbZEinheit.Text + "³"
    End Sub
    ''' <summary>
    ''' Click and TextChanged are forwarded so the layout also follows a typed body name, not only a
    ''' list selection.
    ''' </summary>
    Private Sub cbZKoerper_Click(sender As System.Object, e As System.EventArgs) Handles cbZKoerper.Click
        cbZKoerper_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub cbZKoerper_TextChanged(sender As Object, e As System.EventArgs) Handles cbZKoerper.TextChanged
        cbZKoerper_SelectedIndexChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Only the two known body names change visibility. Any other text clears the results and
    ''' leaves the layout as it was.
    ''' </summary>
    Private Sub cbZKoerper_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbZKoerper.SelectedIndexChanged
        txtZAg.Text = ""
        txtZAd.Text = ""
        txtZAm.Text = ""
        txtZAo.Text = ""
        txtZV.Text = ""


        If cbZKoerper.Text = "Kreiszylinder" Then
            lblZRkR.Visible = False
            txtZKR.Visible = False
            lblZEkR.Visible = False
            lblZBIAi.Visible = False
            txtZIAi.Visible = False
            lblZEIAi.Visible = False
            pbKreiszylinder.Visible = True
            pbHohlzylinder.Visible = False
        ElseIf cbZKoerper.Text = "Hohlzylinder" Then
            lblZRkR.Visible = True
            txtZKR.Visible = True
            lblZEkR.Visible = True
            lblZBIAi.Visible = True
            txtZIAi.Visible = True
            lblZEIAi.Visible = True
            pbHohlzylinder.Visible = True
            pbKreiszylinder.Visible = False
        Else

        End If

    End Sub
    ''' <summary>
    ''' A lone comma is turned into "0," and the caret is put at the end. Setting Text re-enters
    ''' this handler once with "0,", which does not match again, so the recalculation runs twice.
    ''' </summary>
    Private Sub txtZH_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZH.TextChanged
        If txtZH.Text = "," Then
            txtZH.Text = "0,"
            txtZH.Select(Len(txtZH.Text), 1)
        End If
        btZStart_Click(sender, e)
    End Sub
    Private Sub txtZGR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZGR.TextChanged
        ' The handler does nothing while bolZGD is True. bolZGR is True for as long as this
        ' handler may rewrite the text.
        If bolZGD = True Then Exit Sub
        bolZGR = True
        If txtZGR.Text = "," Then
            txtZGR.Text = "0,"
            txtZGR.Select(Len(txtZGR.Text), 1)
        End If
        bolZGR = False
        btZStart_Click(sender, e)
    End Sub
    Private Sub txtZKR_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtZKR.TextChanged
        ' Same pattern as the outer radius: bolZKD blocks the handler, and bolZKR is True during
        ' the possible rewrite.
        If bolZKD = True Then Exit Sub
        bolZKR = True
        If txtZKR.Text = "," Then
            txtZKR.Text = "0,"
            txtZKR.Select(Len(txtZKR.Text), 1)
        End If
        bolZKR = False
        btZStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The result boxes refuse typed characters by replacing each one with Chr(0).
    ''' </summary>
    Private Sub txtZAg_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZAg.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZAd_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZAd.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZIAi_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZIAi.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZAm_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZAm.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZAo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZAo.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZV_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZV.KeyPress
        e.KeyChar = Chr(0)
    End Sub
    Private Sub txtZH_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZH.KeyPress
        ' Codes 3 and 22 are Ctrl+C and Ctrl+V, and they pass unchanged. Pasted text therefore
        ' skips the filter and is only checked when CDbl parses it.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            ' A period is turned into a comma before the duplicate check, so a second separator is
            ' dropped either way. For example, "3,5" followed by "." stays "3,5".
            If Asc(e.KeyChar) = 46 Then
                e.KeyChar = ","
            End If
            If InStr(1, txtZH.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            ' Backspace first moves the caret to the end, so it deletes from the end rather than
            ' at the cursor. Every other key goes through GedruecktesZeichen, which also turns an
            ' already dropped Chr(0) back into Chr(0).
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtZH.Select(Len(txtZH.Text), 1)
            Else
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub
    Private Sub txtZGR_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtZGR.KeyPress
        ' Same filter as the height box: the copy and paste codes pass, a period becomes a comma,
        ' only one comma is allowed, and Backspace works at the end of the text.
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            e.KeyChar = e.KeyChar
        Else
            If Asc(e.KeyChar) = 46 Then
                e.KeyChar = ","
            End If
            If InStr(1, txtZGR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                e.KeyChar = Chr(0)
            End If
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                txtZGR.Select(Len(txtZGR.Text), 1)
            Else
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub
#End Region
#End Region
End Class
