Partial Public Class frmKoerper
    Inherits System.Windows.Forms.Form

    Private Sub txtZKR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZKR.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtZKR.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtZKR.Select(Len(txtZKR.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub btZC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btZC.Click
        'WENN AUF den ClearButton GEKLICKT WIRD, DANN WIRD FOLGENDER CODE AUSGEFÜHRT:
        txtZGR.Text = ""
        txtZKR.Text = ""
        txtZH.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every edit of txtQA, txtQB or txtQC, and on the button. The outputs are cleared
    ''' first, so a failed calculation never leaves old results behind.
    ''' </summary>
    Private Sub btQStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btQStart.Click
        ' The field texts are multiplied directly, so each is converted to Double with the current
        ' culture. That is why the input needs a decimal comma. An empty or partial field fails to
        ' convert and jumps to L0.
        txtQAg.Text = ""
        txtQAd.Text = ""
        txtQAm.Text = ""
        txtQAo.Text = ""
        txtQV.Text = ""
        txtQRDe.Text = ""
        'WENN ETWAS FALSCH RECHNET, GEHT ER ZUR LETZTEN LINIE OBERHALB
        'UND NICHT GLEICH ZUR UNTERSTEN, FALLS KEIN FEHLER AUFTRITT.
        On Error GoTo L0
        Dim Ad As Double 'Deckfläche
        Dim Ag As Double 'Grundfläche
        Dim Am As Double 'Mantelfläche
        Dim Ao As Double 'Oberfläche
        Dim RDe As Double 'Raumdiagonale
        Dim V As Double 'Volumen

        ' The body name is compared as exact text, so a typed or misspelled name matches neither
        ' branch and the outputs stay empty.
        If cbQKoerper.Text = "Quader" Then
            ' The base is B times C and the lateral faces use A, so A acts as the height. Example
            ' A=2, B=3, C=4 gives Ag=12, Am=2*(6+8)=28, Ao=52, V=24, RDe=Sqrt(29)=5,3852.
            Ag = Me.txtQB.Text * Me.txtQC.Text
            Ad = Ag
            Am = 2 * (Me.txtQA.Text * Me.txtQB.Text + Me.txtQA.Text * Me.txtQC.Text)
            Ao = 2 * Ag + Am
            V = Me.txtQA.Text * Me.txtQB.Text * Me.txtQC.Text
            ' The square root of zero is 0. An error here, as from a non-numeric field, lands at
            ' L0.
            RDe = Math.Sqrt(Me.txtQA.Text * Me.txtQA.Text + Me.txtQB.Text * Me.txtQB.Text + Me.txtQC.Text * Me.txtQC.Text)
            'AUSGABE: 4 NACHKOMMASTELLEN RUNDEN
            Me.txtQAg.Text = Format(Ag, "0.0000")
            Me.txtQAd.Text = Format(Ad, "0.0000")
            Me.txtQAm.Text = Format(Am, "0.0000")
            Me.txtQAo.Text = Format(Ao, "0.0000")
            Me.txtQV.Text = Format(V, "0.0000")
            Me.txtQRDe.Text = Format(RDe, "0.0000")
        End If
        ' For the cube only txtQA is read, so the hidden B and C fields do not matter. Example A=2
        ' gives Ag=4, Am=16, Ao=24, V=8, RDe=3,4641.
        If cbQKoerper.Text = "Würfel" Then
            Ag = Me.txtQA.Text * Me.txtQA.Text
            Ad = Ag
            Am = 4 * Me.txtQA.Text * Me.txtQA.Text
            Ao = 2 * Ag + Am
            V = Me.txtQA.Text * Me.txtQA.Text * Me.txtQA.Text
            RDe = Math.Sqrt(3) * Me.txtQA.Text
            'AUSGABE: 4 NACHKOMMASTELLEN RUNDEN
            Me.txtQAg.Text = Format(Ag, "0.0000")
            Me.txtQAd.Text = Format(Ad, "0.0000")
            Me.txtQAm.Text = Format(Am, "0.0000")
            Me.txtQAo.Text = Format(Ao, "0.0000")
            Me.txtQV.Text = Format(V, "0.0000")
            Me.txtQRDe.Text = Format(RDe, "0.0000")
        End If
        'FALLS IRGENDETWAS FALSCH RECHNET, DANN GEHT ER ZUR UNTERSTEN LINIE
        Exit Sub
' Reached only through the error handler, because the success path leaves by Exit Sub just above.
L0:
        Me.txtQAg.Text = ""
        Me.txtQAd.Text = ""
        Me.txtQAm.Text = ""
        Me.txtQAo.Text = ""
        Me.txtQV.Text = ""
        Me.txtQRDe.Text = ""
    End Sub

    ''' <summary>
    ''' Lengths take the plain unit, areas get "²" and the volume gets "³".
    ''' </summary>
    Private Sub cbQEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbQEinheit.SelectedIndexChanged
        Me.lblQEb.Text = cbQEinheit.Text
        Me.lblQEc.Text = cbQEinheit.Text
        Me.lblQEAo.Text = cbQEinheit.Text + "²"
        Me.lblQEAg.Text = cbQEinheit.Text + "²"
        Me.lblQEAd.Text = cbQEinheit.Text + "²"
        Me.lblQEAm.Text = cbQEinheit.Text + "²"
        Me.lblQEV.Text = cbQEinheit.Text + "³"
        Me.lblQERDe.Text = cbQEinheit.Text
    End Sub

    ''' <summary>
    ''' Clicking the box alone, without choosing another entry, also resets all fields.
    ''' </summary>
    Private Sub cbQKoerper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbQKoerper.Click
        'SOLL IMMER DASSELBE BEWIRKEN WIE cbQKoerperSelectIndexChanged
        cbQKoerper_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Typing in the combo box also resets on every keystroke, so a body name typed out by hand
    ''' clears the inputs repeatedly.
    ''' </summary>
    Private Sub cbQKoerper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbQKoerper.TextChanged
        'IMMER DIE ALL WIE cbQKoerper_SelectedIndexChanged AUSFÜHREN
        cbQKoerper_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Clearing the inputs here fires their TextChanged handlers, which recalculate with empty
    ''' fields and end at L0. The outputs therefore stay empty.
    ''' </summary>
    Private Sub cbQKoerper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbQKoerper.SelectedIndexChanged
        'WENN MAN DEN KÖRPER WECHSELT, DANN SOLL ALLES ZURÜCKGESETZT WERDEN
        Me.txtQAg.Text = ""
        Me.txtQAd.Text = ""
        Me.txtQAm.Text = ""
        Me.txtQAo.Text = ""
        Me.txtQV.Text = ""
        Me.txtQRDe.Text = ""
        Me.txtQA.Text = ""
        Me.txtQB.Text = ""
        Me.txtQC.Text = ""

        If cbQKoerper.Text = "Quader" Then
            Me.pbQuader.Visible = True
            Me.pbWuerfel.Visible = False
            Me.lblQBb.Visible = True
            Me.lblQBc.Visible = True
            Me.txtQB.Visible = True
            Me.txtQC.Visible = True
            Me.lblQEb.Visible = True
            Me.lblQEc.Visible = True
        ElseIf cbQKoerper.Text = "Würfel" Then
            Me.pbQuader.Visible = False
            Me.pbWuerfel.Visible = True
            Me.lblQBb.Visible = False
            Me.lblQBc.Visible = False
            Me.txtQB.Visible = False
            Me.txtQC.Visible = False
            Me.lblQEb.Visible = False
            Me.lblQEc.Visible = False
        Else 'sonst, wird momentan nichts gemacht.
        End If
    End Sub

    ''' <summary>
    ''' Setting Text again raises this handler a second time. The second pass sees "0," and only
    ''' recalculates.
    ''' </summary>
    Private Sub txtQA_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQA.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtQA.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtQA.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtQA.Select(Len(txtQA.Text), 1)
        End If

        ' Recalculates after every change, so results follow the input without pressing the start
        ' button.
        btQStart_Click(sender, e)
    End Sub

    Private Sub txtQB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQB.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtQB.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtQB.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtQB.Select(Len(txtQB.Text), 1)
        End If

        btQStart_Click(sender, e)
    End Sub

    Private Sub txtQC_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQC.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtQC.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtQC.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtQC.Select(Len(txtQC.Text), 1)
        End If

        btQStart_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Swallows every typed key so the result fields can only be filled by code.
    ''' </summary>
    Private Sub txtQAg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQAg.KeyPress
        'KEINE EINGABE IN QAg's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtQAd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQAd.KeyPress
        'KEINE EINGABE IN QAd's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtQAm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQAm.KeyPress
        'KEINE EINGABE IN QAm's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtQAo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQAo.KeyPress
        'KEINE EINGABE IN QAo's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtQV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQV.KeyPress, txtQRDe.KeyPress
        'KEINE EINGABE IN QV's TEXTFELD
        e.KeyChar = ""
    End Sub

    ''' <summary>
    ''' The same key filter is used for every input field. Ctrl+C (3) and Ctrl+V (22) pass
    ''' unchanged. A period (46) becomes a comma (44), and a second comma is dropped.
    ''' </summary>
    Private Sub txtQA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQA.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtQA.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtQA.Select(Len(txtQA.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                ' Whatever GedruecktesZeichen returns replaces the typed character, so that
                ' function decides which keys reach the field.
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub txtQB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQB.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtQB.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtQB.Select(Len(txtQB.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub txtQC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQC.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtQC.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtQC.Select(Len(txtQC.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each cleared field raises its TextChanged handler, which recalculates and clears the outputs
    ''' as well.
    ''' </summary>
    Private Sub btQC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btQC.Click
        Me.txtQA.Text = ""
        Me.txtQB.Text = ""
        Me.txtQC.Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every edit of the pyramid inputs. The outputs are cleared first, and any conversion
    ''' error jumps to L0.
    ''' </summary>
    Private Sub btPStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPStart.Click
        Me.txtPAG.Text = ""
        Me.txtPAD.Text = ""
        Me.txtPAM.Text = ""
        Me.txtPAO.Text = ""
        Me.txtPV.Text = ""
        Me.txtPSHHB.Text = ""
        Me.txtPSHHL.Text = ""
        'WENN ETWAS FALSCH RECHNET, GEHT ER ZUR LETZTEN LINIE OBERHALB
        'UND NICHT GLEICH ZUR UNTERSTEN, FALLS KEIN FEHLER AUFTRITT.
        On Error GoTo L0
        Dim G As Double 'Grundfläche
        Dim K As Double 'Kopffläche
        Dim O As Double 'Oberfläche
        Dim M As Double 'Mantelfläche
        Dim V As Double 'Volumen
        Dim GB As Double 'Breite der Grundfläche
        Dim GL As Double 'Länge der Grundfläche
        Dim KB As Double 'Breite der Kopffläche
        Dim KL As Double 'Länge der Kopffläche
        Dim H As Double 'Höhe
        Dim SHHB As Double 'Seitenhöhe Breite
        Dim SHHL As Double 'Seitenhöhe Länge

        ' The pyramid never sets K, so it stays 0 and the hidden top-area field shows 0,0000.
        If cbPKoerper.Text = "Pyramide" Then
            G = Me.txtPGL.Text * Me.txtPGB.Text
            ' SHHL is the height of the faces standing on the length edges, so half of the width
            ' enters. Example GL=4, GB=6, H=4 gives SHHL=Sqrt(16+9)=5 and SHHB=Sqrt(16+4)=4,4721.
            SHHL = Math.Sqrt(Me.txtPH.Text * Me.txtPH.Text + 0.25 * Me.txtPGB.Text * Me.txtPGB.Text)
            SHHB = Math.Sqrt(Me.txtPH.Text * Me.txtPH.Text + 0.25 * Me.txtPGL.Text * Me.txtPGL.Text)
            ' These are two triangles of each kind, each with area base times face height over 2.
            ' The formula is GL*SHHL + GB*SHHB. With the numbers above, M=20+26,8328=46,8328 and
            ' O=70,8328.
            M = Me.txtPGL.Text * Math.Sqrt(Me.txtPH.Text * Me.txtPH.Text + 0.25 * Me.txtPGB.Text * Me.txtPGB.Text) + Me.txtPGB.Text * Math.Sqrt(Me.txtPH.Text * Me.txtPH.Text + 0.25 * Me.txtPGL.Text * Me.txtPGL.Text)
            O = G + M
            ' Example GL=4, GB=6, H=4 gives V=96/3=32.
            V = Me.txtPGL.Text * Me.txtPGB.Text * Me.txtPH.Text / 3
            'AUSGABE: 4 NACHKOMMASTELLEN RUNDEN
            Me.txtPAG.Text = Format(G, "0.0000")
            Me.txtPAD.Text = Format(K, "0.0000")
            Me.txtPAM.Text = Format(M, "0.0000")
            Me.txtPAO.Text = Format(O, "0.0000")
            Me.txtPV.Text = Format(V, "0.0000")
            Me.txtPSHHB.Text = Format(SHHB, "0.0000")
            Me.txtPSHHL.Text = Format(SHHL, "0.0000")
        End If
        ' The frustum reads the top-face fields KL and KB as well. An empty one sends the whole
        ' calculation to L0.
        If cbPKoerper.Text = "Pyramidenstumpf" Then
            ' Each text is converted to Double once here and then reused in the formulas.
            GL = Me.txtPGL.Text
            KL = Me.txtPKL.Text
            GB = Me.txtPGB.Text
            KB = Me.txtPKB.Text
            H = Me.txtPH.Text
            G = GL * GB
            K = KL * KB
            ' The face height on the length edges uses half the difference of the widths. Example
            ' GL=GB=4, KL=KB=2, H=1 gives SHHL=SHHB=Sqrt(1+1)=1,4142.
            SHHL = Math.Sqrt(0.25 * (GB - KB) * (GB - KB) + H * H)
            SHHB = Math.Sqrt(0.25 * (GL - KL) * (GL - KL) + H * H)
            ' These are two trapezoids of each kind, each with area (bottom+top)/2 times face
            ' height. With the numbers above, M=2*(6*1,4142/2+6*1,4142/2)=16,9706 and
            ' O=16+4+M=36,9706.
            M = 2 * ((GL + KL) * SHHL / 2 + (GB + KB) * SHHB / 2)
            O = G + K + M
            ' This is the frustum volume H/3*(G+Sqrt(G*K)+K). Example G=16, K=4, H=1 gives
            ' (16+8+4)/3=9,3333. txtPH.Text holds the same value as H.
            V = Me.txtPH.Text * (G + Math.Sqrt(G * K) + K) / 3
            'AUSGABE: 4 NACHKOMMASTELLEN RUNDEN
            Me.txtPAG.Text = Format(G, "0.0000")
            Me.txtPAD.Text = Format(K, "0.0000")
            Me.txtPAM.Text = Format(M, "0.0000")
            Me.txtPAO.Text = Format(O, "0.0000")
            Me.txtPV.Text = Format(V, "0.0000")
            Me.txtPSHHB.Text = Format(SHHB, "0.0000")
            Me.txtPSHHL.Text = Format(SHHL, "0.0000")
        End If
        'FALLS IRGENDETWAS FALSCH RECHNET, DANN GEHT ER ZUR UNTERSTEN LINIE
        Exit Sub
' Reached only through the error handler. All seven output fields are emptied.
L0:
        Me.txtPAG.Text = ""
        Me.txtPAD.Text = ""
        Me.txtPAM.Text = ""
        Me.txtPAO.Text = ""
        Me.txtPV.Text = ""
        Me.txtPSHHB.Text = ""
        Me.txtPSHHL.Text = ""
    End Sub

    ''' <summary>
    ''' Lengths and face heights take the plain unit, areas get "²" and the volume gets "³".
    ''' </summary>
    Private Sub cbPEinheit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPEinheit.SelectedIndexChanged
        Me.lblPEGB.Text = cbPEinheit.Text
        Me.lblPEKB.Text = cbPEinheit.Text
        Me.lblPEGL.Text = cbPEinheit.Text
        Me.lblPEKL.Text = cbPEinheit.Text
        Me.lblPEAo.Text = cbPEinheit.Text + "²"
        Me.lblPEAg.Text = cbPEinheit.Text + "²"
        Me.lblPEAd.Text = cbPEinheit.Text + "²"
        Me.lblPEAm.Text = cbPEinheit.Text + "²"
        Me.lblPEV.Text = cbPEinheit.Text + "³"
        Me.lblPESHHB.Text = cbPEinheit.Text
        Me.lblPESHHL.Text = cbPEinheit.Text
    End Sub

    Private Sub cbPKoerper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPKoerper.Click
        'SOLL IMMER DASSELBE BEWIRKEN WIE PKoerperSelectIndexChanged
        cbPKoerper_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub cbPKoerper_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPKoerper.TextChanged
        'IMMER DIE ALL WIE cbPKoerper_SelectedIndexChanged AUSFÜHREN
        cbPKoerper_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Only the outputs are cleared here, and the entered dimensions are kept.
    ''' Hiding the top-face inputs for the pyramid does not clear them.
    ''' </summary>
    Private Sub cbPKoerper_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPKoerper.SelectedIndexChanged
        'WENN MAN DEN KÖRPER WECHSELT, DANN SOLL ALLES ZURÜCKGESETZT WERDEN
        Me.txtPAG.Text = ""
        Me.txtPAD.Text = ""
        Me.txtPAM.Text = ""
        Me.txtPAO.Text = ""
        Me.txtPV.Text = ""
        Me.txtPSHHB.Text = ""
        Me.txtPSHHL.Text = ""

        ' The top-face inputs and the top-area output are shown only for the frustum. The pyramid
        ' does not read them.
        If cbPKoerper.Text = "Pyramide" Then
            Me.lblPBKL.Visible = False
            Me.txtPKL.Visible = False
            Me.lblPEKL.Visible = False
            Me.lblPBKB.Visible = False
            Me.txtPKB.Visible = False
            Me.lblPEKB.Visible = False
            Me.lblPBAd.Visible = False
            Me.txtPAD.Visible = False
            Me.lblPEAd.Visible = False
            Me.pbPyramide.Visible = True
            Me.pbPyramidenstumpf.Visible = False
        ElseIf cbPKoerper.Text = "Pyramidenstumpf" Then
            Me.lblPBKL.Visible = True
            Me.txtPKL.Visible = True
            Me.lblPEKL.Visible = True
            Me.lblPBKB.Visible = True
            Me.txtPKB.Visible = True
            Me.lblPEKB.Visible = True
            Me.lblPBAd.Visible = True
            Me.txtPAD.Visible = True
            Me.lblPEAd.Visible = True
            Me.pbPyramidenstumpf.Visible = True
            Me.pbPyramide.Visible = False
        Else 'sonst, wird momentan nichts gemacht
        End If
    End Sub

    ''' <summary>
    ''' Replaces a lone comma with "0," and moves the caret to the end. Setting Text raises this
    ''' handler once more before recalculating.
    ''' </summary>
    Private Sub txtPH_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPH.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtPH.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtPH.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtPH.Select(Len(txtPH.Text), 1)
        End If

        ' Recalculates on every change. An incomplete entry, as "0,", still converts, while an
        ' empty field clears the outputs.
        btPStart_Click(sender, e)
    End Sub

    Private Sub txtPGB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPGB.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtPGB.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtPGB.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtPGB.Select(Len(txtPGB.Text), 1)
        End If

        btPStart_Click(sender, e)
    End Sub

    Private Sub txtPKB_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPKB.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtPKB.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtPKB.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtPKB.Select(Len(txtPKB.Text), 1)
        End If

        btPStart_Click(sender, e)
    End Sub

    Private Sub txtPGL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPGL.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtPGL.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtPGL.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtPGL.Select(Len(txtPGL.Text), 1)
        End If

        btPStart_Click(sender, e)
    End Sub

    Private Sub txtPKL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPKL.TextChanged
        'WENN IM TEXTFELD NUR EINE KOMMA STEHT,
        If Me.txtPKL.Text = "," Then
            '...DANN KOMMA ZUR "0" GEMACHT
            Me.txtPKL.Text = "0,"
            'en Cursor nachher am Ende des Textfeldes plazieren
            Me.txtPKL.Select(Len(txtPKL.Text), 1)
        End If

        btPStart_Click(sender, e)
    End Sub

    Private Sub txtPAg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPAG.KeyPress
        'KEINE EINGABE IN PAG's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtPAd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPAD.KeyPress
        'KEINE EINGABE IN PAD's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtPAm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPAM.KeyPress
        'KEINE EINGABE IN PAM TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtPAo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPAO.KeyPress
        'KEINE EINGABE IN PAO's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtPV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPV.KeyPress, txtPSHHB.KeyPress, txtPSHHL.KeyPress
        'KEINE EINGABE IN PV's TEXTFELD
        e.KeyChar = ""
    End Sub

    Private Sub txtPH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPH.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtPH.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtPH.Select(Len(txtPH.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub txtPGB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPGB.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtPGB.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtPGB.Select(Len(txtPGB.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub

    Private Sub txtPKB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPKB.KeyPress
        'WENN STRG+C ODER STRG+V GEDRÜCKT WIRD,
        If Asc(e.KeyChar) = 3 Or Asc(e.KeyChar) = 22 Then
            'DANN WIRD DAS GEDRÜCKTE ZEICHEN UNVERÄNDERT ÜBERNOMMEN
            e.KeyChar = e.KeyChar
        Else
            'WENN DIE TASTE FÜR DEN PUNKT GEDRÜCKT WIRD,
            If Asc(e.KeyChar) = 46 Then
                'DANN WIRD STATT DES PUNKTES EIN KOMMA INS TEXTFELD EINGEGEBEN
                e.KeyChar = ","
            End If
            'WENN IM TEXTFELD SCHON EIN KOMMA VORHANDEN IST, UND DIE KOMMATASTE GEDRÜCKT WIRD,
            If InStr(1, txtPKB.Text, ",") > 0 And Asc(e.KeyChar) = 44 Then
                'DANN WIRD DAS GEDRÜCKTE KOMMA NICHT INS TEXTFELD EINGEGEBEN
                e.KeyChar = ""
            End If
            'WENN DIE BACKSPACE TASTE BETÄTIGT WIRD,
            If Asc(e.KeyChar) = 8 And e.KeyChar <> "" Then
                'DANN WIRD DIE ZULETZT EINGEGEBENE ZAHL GELÖSCHT
                txtPKB.Select(Len(txtPKB.Text), 1)
            Else
                'SONST WIRD DAS GEDRÜCKTE ZEICHEN AN DIE FUNKTION ÜBERGEBEN
                'UND DEREN RÜCKGABEWERT INS TEXTFELD EINGEGEBEN
                e.KeyChar = GedruecktesZeichen(e.KeyChar)
            End If
        End If
    End Sub
End Class
