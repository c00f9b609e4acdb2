' Continues an observation session after a fight ends. fortsetzung records the finished fight's
' referee letters, time and a radio-button code under the fight counter Kampf(0), then advances
' the counters, resets the per-action input grid and writes an autosave. Referee positions share
' one index scheme across fortsetzung, setkr and the correction panel: HKR holds 1 to 8, and ARL
' and ARR hold 9 to 16. In each range the values map in order to the eight names VEinstellungen.A
' to H. The correction panel's open handler takes one fight off each current position's counter,
' and its OK handler adds it back after positionsbestimmung, so the two work as a pair. The
' remaining click handlers extend the pending choice text in wahl1, wahl2 and wahl and decide
' which confirm buttons show.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only once Aktion has reached 11; earlier calls return without changing anything. The
    ''' recording steps all index by the current Kampf(0), so they must come before Kampf(0) is
    ''' incremented, otherwise the data would land in the next fight's slot.
    ''' </summary>
    Public Sub fortsetzung()
        'Fortsetzung der Beobachtung, wenn der Link zur Info-Seite "Kampfrichter" nach einer Zeitstoppung geschlossen wurde

        If Aktion < 11 Then Exit Sub

        'KR als Buchstaben in "Beobachtungsfeld" übertragen
        Select Case HKR
            ' Position numbers become letters: HKR 1 gives "A" and so on up to 8, which gives "H".
            ' A value outside 1 to 8 matches no case and leaves the stored letter unchanged.
            Case 1
                BEOB_HKR(Kampf(0)) = "A"
            Case 2
                BEOB_HKR(Kampf(0)) = "B"
            Case 3
                BEOB_HKR(Kampf(0)) = "C"
            Case 4
                BEOB_HKR(Kampf(0)) = "D"
            Case 5
                BEOB_HKR(Kampf(0)) = "E"
            Case 6
                BEOB_HKR(Kampf(0)) = "F"
            Case 7
                BEOB_HKR(Kampf(0)) = "G"
            Case 8
                BEOB_HKR(Kampf(0)) = "H"
        End Select
        Select Case ARL
            ' The side referees use 9 to 16, so for example ARL = 11 gives "C", the same letter
            ' whose name setkr takes from VEinstellungen.C.
            Case 9
                BEOB_ARL(Kampf(0)) = "A"
            Case 10
                BEOB_ARL(Kampf(0)) = "B"
            Case 11
                BEOB_ARL(Kampf(0)) = "C"
            Case 12
                BEOB_ARL(Kampf(0)) = "D"
            Case 13
                BEOB_ARL(Kampf(0)) = "E"
            Case 14
                BEOB_ARL(Kampf(0)) = "F"
            Case 15
                BEOB_ARL(Kampf(0)) = "G"
            Case 16
                BEOB_ARL(Kampf(0)) = "H"
        End Select
        Select Case ARR
            Case 9
                BEOB_ARR(Kampf(0)) = "A"
            Case 10
                BEOB_ARR(Kampf(0)) = "B"
            Case 11
                BEOB_ARR(Kampf(0)) = "C"
            Case 12
                BEOB_ARR(Kampf(0)) = "D"
            Case 13
                BEOB_ARR(Kampf(0)) = "E"
            Case 14
                BEOB_ARR(Kampf(0)) = "F"
            Case 15
                BEOB_ARR(Kampf(0)) = "G"
            Case 16
                BEOB_ARR(Kampf(0)) = "H"
        End Select

        'Kampfzeit (KAMPFZEIT) für den aktuellen Kampf (Kampfstand: Kampf(0)) eintragen
        If TB_SEK.Text < 10 Then TB_SEK.Text = "0" & TB_SEK.Text
        ' The minute text gets a leading "0" below 10. Example: 3 min 5 s gives "03" and "05", and
        ' KAMPFZEIT stores "03:05".
        If TB_MIN.Text < 10 Then TB_MIN.Text = "0" & TB_MIN.Text

        KAMPFZEIT(Kampf(0)) = TB_MIN.Text & ":" & TB_SEK.Text
        ' Only the checked radio button writes SWG; if none is checked, the slot keeps whatever it
        ' held before.
        If RB_LK.Checked Then SWG(Kampf(0)) = "L"
        If RB_NK.Checked Then SWG(Kampf(0)) = "N"
        If RB_SK.Checked Then SWG(Kampf(0)) = "S"

        '--------- Kampfstand einen Kampf weiter setzen  ---------
        Kampf(0) += 1

        '--------- Position-KR (HKR) einen Kampf weiter setzen  ---------
        Kampf(HKR) += 1

        '--------- Position-KR (ARL) einen Kampf weiter setzen  ---------
        Kampf(ARL) += 1

        '--------- Position-KR (ARR) einen Kampf weiter setzen  ---------
        Kampf(ARR) += 1

        ' Aktion restarts at 1, and the 10 by 3 colour arrays for the action grid go back to black
        ' text on white cells.
        Aktion = 1
        For i = 1 To 10
            For j = 1 To 3
                Farbe_AK(i, j) = "Black"
                Zellenfarbe_AK(i, j) = "White"
            Next
        Next

        '--------- MIN + SEK - SUMME für jeden Beobachter (HKR, ARR, ARL) zählen  ---------
        min(HKR) += TB_MIN.Text
        ' These running totals use the padded text before it is reset to "0" and "00" further
        ' down; the strings convert to numbers, so "03" and "05" add 3 and 5. Moving them after
        ' the reset would add zero. Minutes and seconds are summed separately, with no carry from
        ' seconds into minutes here.
        sek(HKR) += TB_SEK.Text
        min(ARL) += TB_MIN.Text
        sek(ARL) += TB_SEK.Text

        min(ARR) += TB_MIN.Text
        sek(ARR) += TB_SEK.Text

        '--------- aktuellen Kampf (Kampf(0):= Kampfstand) + aktionen löschen  ---------
        TB_aktK_HKR_A1.Text = ""
        ' The ten action boxes of each of the three referees are emptied and, below, set back to a
        ' white background.
        TB_aktK_HKR_A2.Text = ""
        TB_aktK_HKR_A3.Text = ""
        TB_aktK_HKR_A4.Text = ""
        TB_aktK_HKR_A5.Text = ""
        TB_aktK_HKR_A6.Text = ""
        TB_aktK_HKR_A7.Text = ""
        TB_aktK_HKR_A8.Text = ""
        TB_aktK_HKR_A9.Text = ""
        TB_aktK_HKR_A10.Text = ""

        TB_aktK_ARL_A1.Text = ""
        TB_aktK_ARL_A2.Text = ""
        TB_aktK_ARL_A3.Text = ""
        TB_aktK_ARL_A4.Text = ""
        TB_aktK_ARL_A5.Text = ""
        TB_aktK_ARL_A6.Text = ""
        TB_aktK_ARL_A7.Text = ""
        TB_aktK_ARL_A8.Text = ""
        TB_aktK_ARL_A9.Text = ""
        TB_aktK_ARL_A10.Text = ""

        TB_aktK_ARR_A1.Text = ""
        TB_aktK_ARR_A2.Text = ""
        TB_aktK_ARR_A3.Text = ""
        TB_aktK_ARR_A4.Text = ""
        TB_aktK_ARR_A5.Text = ""
        TB_aktK_ARR_A6.Text = ""
        TB_aktK_ARR_A7.Text = ""
        TB_aktK_ARR_A8.Text = ""
        TB_aktK_ARR_A9.Text = ""
        TB_aktK_ARR_A10.Text = ""

        TB_aktK_HKR_A1.BackColor = Color.White
        TB_aktK_ARL_A1.BackColor = Color.White
        TB_aktK_ARR_A1.BackColor = Color.White

        TB_aktK_HKR_A2.BackColor = Color.White
        TB_aktK_ARL_A2.BackColor = Color.White
        TB_aktK_ARR_A2.BackColor = Color.White

        TB_aktK_HKR_A3.BackColor = Color.White
        TB_aktK_ARL_A3.BackColor = Color.White
        TB_aktK_ARR_A3.BackColor = Color.White

        TB_aktK_HKR_A4.BackColor = Color.White
        TB_aktK_ARL_A4.BackColor = Color.White
        TB_aktK_ARR_A4.BackColor = Color.White

        TB_aktK_HKR_A5.BackColor = Color.White
        TB_aktK_ARL_A5.BackColor = Color.White
        TB_aktK_ARR_A5.BackColor = Color.White

        TB_aktK_HKR_A6.BackColor = Color.White
        TB_aktK_ARL_A6.BackColor = Color.White
        TB_aktK_ARR_A6.BackColor = Color.White

        TB_aktK_HKR_A7.BackColor = Color.White
        TB_aktK_ARL_A7.BackColor = Color.White
        TB_aktK_ARR_A7.BackColor = Color.White

        TB_aktK_HKR_A8.BackColor = Color.White
        TB_aktK_ARL_A8.BackColor = Color.White
        TB_aktK_ARR_A8.BackColor = Color.White

        TB_aktK_HKR_A9.BackColor = Color.White
        TB_aktK_ARL_A9.BackColor = Color.White
        TB_aktK_ARR_A9.BackColor = Color.White

        TB_aktK_HKR_A10.BackColor = Color.White
        TB_aktK_ARL_A10.BackColor = Color.White
        TB_aktK_ARR_A10.BackColor = Color.White

        TB_MIN.Text = "0"
        TB_SEK.Text = "00"

        ' Assigning the integer 0 to Text relies on VB's implicit conversion to the string "0".
        TB_Ki_R.Text = 0
        TB_Ki_W.Text = 0
        TB_Ang_R.Text = 0
        TB_Ang_W.Text = 0

        TB_Kampf.Text = Kampf(0) & ". Kampf" 'Kampfstand
        TB_Aktion.Text = Aktion.ToString & ". Aktion"

        ' Restores the buttons for starting a new action, and the two Hantei buttons are hidden
        ' again.
        B_GS.Visible = True
        B_H.Visible = True
        B_Hantei_r.Visible = False
        B_Hantei_w.Visible = False

        ' wahl is saved, set to "Fortsetz." while zuweisung1 runs, then restored. zuweisung1
        ' therefore sees that marker, and the caller's pending choice survives the call.
        Dim wahl_ As String
        wahl_ = wahl
        wahl = "Fortsetz."
        zuweisung1()

        '*** Aktionszähler Aktion um 1 erhöhen - bedeutet, dass der erste Aktionsdurchgang (Aktion : 1) beendet und keine Aktion vorhanden ist
        Aktion += 1

        wahl = wahl_

        '******************** AUTOSAVE ****************************
        Dim autosave As String = Form1.savepfad & "autosave_" & VEinstellungen.DATUM.Year.ToString & "_" _
        & VEinstellungen.Veran.ToString _
        & "_M" & VEinstellungen.Matte & "_" _
        & "Beob_" & VEinstellungen.Beobachter _
        & "-" & Form1.offen.ToString & ".krs"

        ' The file name joins savepfad, the event year, the event, the mat, the observer and
        ' Form1.offen, so each continued fight overwrites the same autosave file as long as those
        ' values stay the same.
        speicher.speichern(autosave)

    End Sub

    ''' <summary>
    ''' Shows the names for the current positions in the three observer combo boxes, using the same
    ''' index order as the letter mapping in fortsetzung. An index outside its range sets nothing,
    ''' so that box keeps its old text.
    ''' </summary>
    Public Sub setkr()
        If HKR = 1 Then CB_Beob_HKR.Text = VEinstellungen.A
        If HKR = 2 Then CB_Beob_HKR.Text = VEinstellungen.B
        If HKR = 3 Then CB_Beob_HKR.Text = VEinstellungen.C
        If HKR = 4 Then CB_Beob_HKR.Text = VEinstellungen.D
        If HKR = 5 Then CB_Beob_HKR.Text = VEinstellungen.EE
        If HKR = 6 Then CB_Beob_HKR.Text = VEinstellungen.F
        If HKR = 7 Then CB_Beob_HKR.Text = VEinstellungen.G
        If HKR = 8 Then CB_Beob_HKR.Text = VEinstellungen.H

        If ARL = 9 Then CB_Beob_AR_L.Text = VEinstellungen.A
        If ARL = 10 Then CB_Beob_AR_L.Text = VEinstellungen.B
        If ARL = 11 Then CB_Beob_AR_L.Text = VEinstellungen.C
        If ARL = 12 Then CB_Beob_AR_L.Text = VEinstellungen.D
        If ARL = 13 Then CB_Beob_AR_L.Text = VEinstellungen.EE
        If ARL = 14 Then CB_Beob_AR_L.Text = VEinstellungen.F
        If ARL = 15 Then CB_Beob_AR_L.Text = VEinstellungen.G
        If ARL = 16 Then CB_Beob_AR_L.Text = VEinstellungen.H

        If ARR = 9 Then CB_Beob_AR_R.Text = VEinstellungen.A
        If ARR = 10 Then CB_Beob_AR_R.Text = VEinstellungen.B
        If ARR = 11 Then CB_Beob_AR_R.Text = VEinstellungen.C
        If ARR = 12 Then CB_Beob_AR_R.Text = VEinstellungen.D
        If ARR = 13 Then CB_Beob_AR_R.Text = VEinstellungen.EE
        If ARR = 14 Then CB_Beob_AR_R.Text = VEinstellungen.F
        If ARR = 15 Then CB_Beob_AR_R.Text = VEinstellungen.G
        If ARR = 16 Then CB_Beob_AR_R.Text = VEinstellungen.H

    End Sub

    ''' <summary>
    ''' Opens the correction panel. The guard stops a second click from clearing the lists and
    ''' subtracting the counters again while the panel is open.
    ''' </summary>
    Private Sub B_Korr_KR_Paarung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Korr_KR_Paarung.Click
        If GB_Korr_KR.Visible Then Exit Sub
        GB_Korr_KR.Visible = True
        CB_Korr_KR_HKR.Items.Clear()
        CB_Korr_KR_AR_L.Items.Clear()
        CB_Korr_KR_AR_R.Items.Clear()
        ' Each list gets only the non-empty names, in order A to H. A list can therefore hold
        ' fewer than eight entries, and list positions need not match position numbers.
        If VEinstellungen.A <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.A)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.A)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.A)
        End If
        If VEinstellungen.B <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.B)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.B)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.B)
        End If
        If VEinstellungen.C <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.C)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.C)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.C)
        End If
        If VEinstellungen.D <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.D)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.D)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.D)
        End If
        If VEinstellungen.EE <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.EE)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.EE)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.EE)
        End If
        If VEinstellungen.F <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.F)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.F)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.F)
        End If
        If VEinstellungen.G <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.G)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.G)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.G)
        End If
        If VEinstellungen.H <> "" Then
            CB_Korr_KR_HKR.Items.Add(VEinstellungen.H)
            CB_Korr_KR_AR_L.Items.Add(VEinstellungen.H)
            CB_Korr_KR_AR_R.Items.Add(VEinstellungen.H)
        End If
        ' Preselects the names currently shown, so pressing OK without changes keeps the pairing.
        CB_Korr_KR_HKR.Text = CB_Beob_HKR.Text
        CB_Korr_KR_AR_L.Text = CB_Beob_AR_L.Text
        CB_Korr_KR_AR_R.Text = CB_Beob_AR_R.Text

        ' Takes back the fight just credited to the current positions. B_Korr_KR_OK_Click adds it
        ' back to whichever positions are current after positionsbestimmung.
        Kampf(HKR) -= 1
        Kampf(ARR) -= 1
        Kampf(ARL) -= 1
    End Sub

    Private Sub B_Korr_KR_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Korr_KR_OK.Click

        CB_Beob_HKR.Text = CB_Korr_KR_HKR.Text
        CB_Beob_AR_L.Text = CB_Korr_KR_AR_L.Text
        CB_Beob_AR_R.Text = CB_Korr_KR_AR_R.Text
        ' Duplicate names only raise a warning; the handler still goes on and applies the pairing.
        If CB_Beob_HKR.Text = CB_Beob_AR_R.Text Or CB_Beob_HKR.Text = CB_Beob_AR_L.Text Or CB_Beob_AR_R.Text = CB_Beob_AR_L.Text Then
            MsgBox("Achtung: KR doppelt eingetragen - Bitte korrigieren !!!")
        End If
        positionsbestimmung()

        ' These increments read HKR, ARR and ARL after positionsbestimmung has run, so if it
        ' changed them, the count moves to the new positions.
        Kampf(HKR) += 1
        Kampf(ARR) += 1
        Kampf(ARL) += 1
        GB_Korr_KR.Visible = False
    End Sub

    Private Sub B_KAnsehen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_KAnsehen.Click
        OOexport.exportieren()
    End Sub

    Private Sub B_OK_Beob_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK_Beob.VisibleChanged
        ' ChB_Lob follows the OK button's visibility, except when falsch is "=". In that case it
        ' stays hidden even while the OK button shows.
        If falsch <> "=" Then
            ChB_Lob.Visible = B_OK_Beob.Visible
        Else
            ChB_Lob.Visible = False
        End If

    End Sub

    Private Sub B_Gr_u_G_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Gr_u_G.Click
        ' wahl1 is tagged only when there is no second choice; otherwise the tag goes on wahl2 if
        ' it is Hz, Hw or Hr. Example: wahl1 = "Hw" and wahl2 = "" gives "Hw (Gr.u.G.)". The tests
        ' need an exact match, so a second click adds nothing more.
        If (wahl1 = "Hz" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then wahl1 = wahl1 & " (Gr.u.G.)"
        If wahl2 = "Hz" Or wahl2 = "Hw" Or wahl2 = "Hr" Then wahl2 = wahl2 & " (Gr.u.G.)"

        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl

        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False

        ' falsch is set to "=" only after wahl was built, so the preview does not contain it yet.
        ' This branch does not make B_OK_Beob visible.
        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as B_Gr_u_G_Click with the tag " (Judogi)". A choice already tagged by
    ''' the other button no longer equals Hz, Hw or Hr and is left as it is.
    ''' </summary>
    Private Sub B_Judogi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Judogi.Click
        If (wahl1 = "Hz" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then wahl1 = wahl1 & " (Judogi)"
        If wahl2 = "Hz" Or wahl2 = "Hw" Or wahl2 = "Hr" Then wahl2 = wahl2 & " (Judogi)"

        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl

        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False

        If Microsoft.VisualBasic.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub

    Private Sub B_Klord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Klord.Click
        ' wahl1 is replaced only when it is exactly "Form", and the preview shows wahl1 alone
        ' rather than the combined wahl. Only the FALSCH button is made visible here.
        If wahl1 = "Form" Then wahl1 = "Kleid ordn"
        TB_Vorschau.Text = wahl1
        GB_Form.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_Aufm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Aufm.Click
        ' Works like B_Klord_Click, with "unaufmerks" as the replacement text.
        If wahl1 = "Form" Then wahl1 = "unaufmerks"
        TB_Vorschau.Text = wahl1
        GB_Form.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

    Private Sub B_SON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SON.Click
        ' Works like B_Klord_Click, with "Form (sonst)" as the replacement text.
        If wahl1 = "Form" Then wahl1 = "Form (sonst)"
        TB_Vorschau.Text = wahl1
        GB_Form.Visible = False
        B_FALSCH_Beob.Visible = True
    End Sub

End Class
