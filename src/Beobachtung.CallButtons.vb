' Handles button clicks on an observation form that build a text entry from two selection slots,
' wahl1 and wahl2, plus bemerkung1, falsch and bemerkung2, and show it in TB_Vorschau. Most
' buttons fill the first free slot, hide the other button groups and reveal the next group to
' choose from. The B_Griff, B_Rolle and B_def handlers then append a suffix to a slot and show
' B_OK_Beob and B_FALSCH_Beob again. B_zs and B_Handz instead record a counted entry: they call
' positionsbestimmung and auswertung, then add to per-index counter arrays and mark colour arrays
' "Red" for the indices selected by KR_Wahl. All state lives in shared form fields, so the result
' of each click depends on which buttons were pressed before it.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the code held in wahl1 into a late-variant label, counts it against the indices chosen
    ''' by KR_Wahl, and finishes the entry through fortsetzung, zuweisung1 and OK_Prozedur. If wahl1
    ''' matches none of the codes below, wahl keeps whatever text it already held, and that earlier
    ''' text decides which counting block, if any, runs.
    ''' </summary>
    Private Sub B_zs_Click(sender As Object, e As EventArgs) Handles B_zs.Click
        ' Several codes share one label: "Osae w" and "Osae r" both become "Os zu spät", and "Tok
        ' w" and "Tok r" both become "Tok zu spät". "in" and "aus" keep their own text, so "in"
        ' becomes "in zu spät".
        If wahl1 = "Matte" Then wahl = "Mat zu spät"
        If wahl1 = "Osae w" Or wahl1 = "Osae r" Then wahl = "Os zu spät"
        If wahl1 = "Tok w" Or wahl1 = "Tok r" Then wahl = "Tok zu spät"
        If wahl1 = "in" Or wahl1 = "aus" Then wahl = wahl1 & " zu spät"
        ' falsch is set to "=" before counting, so any later five-part composition of wahl
        ' includes it. This handler itself ends by showing wahl alone in the preview.
        falsch = "="
        TB_Vorschau.ForeColor = Color.Red
        positionsbestimmung()
        auswertung()
        ' KR serves both as the first index and as the index into Kampf. This cell is marked red
        ' whatever KR_Wahl is, even when no counting block runs.
        Farbe(KR, Kampf(KR), Aktion) = "Red"

        ' The four blocks test different values of wahl, so at most one of them runs. KR_Wahl
        ' selects the indices: 1 gives HKR, 2 gives ARL, 3 gives ARR, 4 gives ARL and ARR, and 5
        ' gives all three. Any other value changes no counter. Each selected index gets its
        ' category counter, LF and R raised by one, and the Farbe_AK and FB column for the current
        ' Aktion (1 for HKR, 2 for ARL, 3 for ARR) set to "Red".
        If wahl = "Os zu spät" Then
            Select Case KR_Wahl
                Case 1
                    ' Example: with KR_Wahl = 1, OSZS(HKR), LF(HKR) and R(HKR) each go up by one,
                    ' and only column 1 is coloured.
                    OSZS(HKR) += 1
                    LF(HKR) += 1
                    R(HKR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                Case 2
                    OSZS(ARL) += 1
                    LF(ARL) += 1
                    R(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                Case 3
                    OSZS(ARR) += 1
                    LF(ARR) += 1
                    R(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 4
                    ' With KR_Wahl = 4, both ARL and ARR are counted and columns 2 and 3 are
                    ' coloured. HKR's counters and column 1 stay unchanged.
                    OSZS(ARL) += 1
                    OSZS(ARR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
                Case 5
                    ' KR_Wahl = 5 applies all three single cases at once: three counter entries
                    ' rise and columns 1 to 3 turn red.
                    OSZS(HKR) += 1
                    OSZS(ARL) += 1
                    OSZS(ARR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) += 1
                    R(HKR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
            End Select
        End If
        ' Uses the same index mapping as the block above, but counts into TOKZS.
        If wahl = "Tok zu spät" Then
            Select Case KR_Wahl
                Case 1
                    TOKZS(HKR) += 1
                    LF(HKR) += 1
                    R(HKR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                Case 2
                    TOKZS(ARL) += 1
                    LF(ARL) += 1
                    R(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                Case 3
                    TOKZS(ARR) += 1
                    LF(ARR) += 1
                    R(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 4
                    TOKZS(ARL) += 1
                    TOKZS(ARR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
                Case 5
                    TOKZS(HKR) += 1
                    TOKZS(ARL) += 1
                    TOKZS(ARR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) += 1
                    R(HKR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
            End Select
        End If
        ' Uses the same index mapping, but counts into MAZS.
        If wahl = "Mat zu spät" Then
            Select Case KR_Wahl
                Case 1
                    MAZS(HKR) += 1
                    LF(HKR) += 1
                    R(HKR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                Case 2
                    MAZS(ARL) += 1
                    LF(ARL) += 1
                    R(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                Case 3
                    MAZS(ARR) += 1
                    LF(ARR) += 1
                    R(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 4
                    MAZS(ARL) += 1
                    MAZS(ARR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
                Case 5
                    MAZS(HKR) += 1
                    MAZS(ARL) += 1
                    MAZS(ARR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) += 1
                    R(HKR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
            End Select
        End If
        ' Unlike the other three blocks, this one calls positionsbestimmung and auswertung again
        ' before counting, so both run twice for an "in" or "aus" late entry. The counts go into
        ' INAUSZS.
        If wahl = "aus zu spät" Or wahl = "in zu spät" Then
            positionsbestimmung()
            auswertung()
            Select Case KR_Wahl
                Case 1
                    INAUSZS(HKR) += 1
                    LF(HKR) += 1
                    R(HKR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                Case 2
                    INAUSZS(ARL) += 1
                    LF(ARL) += 1
                    R(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                Case 3
                    INAUSZS(ARR) += 1
                    LF(ARR) += 1
                    R(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                Case 4
                    INAUSZS(ARL) += 1
                    INAUSZS(ARR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
                Case 5
                    INAUSZS(HKR) += 1
                    INAUSZS(ARL) += 1
                    INAUSZS(ARR) += 1
                    Farbe_AK(Aktion, 1) = "Red"
                    FB(Kampf(0), 1, Aktion) = "Red"
                    LF(HKR) += 1
                    R(HKR) += 1
                    LF(ARL) += 1
                    Farbe_AK(Aktion, 2) = "Red"
                    FB(Kampf(0), 2, Aktion) = "Red"
                    R(ARL) += 1
                    LF(ARR) += 1
                    Farbe_AK(Aktion, 3) = "Red"
                    FB(Kampf(0), 3, Aktion) = "Red"
                    R(ARR) += 1
            End Select
        End If
        ' The preview gets only the label in wahl, not the five-part composition the other
        ' handlers use.
        TB_Vorschau.Text = wahl
        ' These three calls run only after all counters and colours are updated, so each of them
        ' sees the incremented values.
        fortsetzung()
        zuweisung1()
        OK_Prozedur()
    End Sub
    ''' <summary>
    ''' The first press fills wahl1. If wahl1 already holds a code, N goes into wahl2, and
    ''' B_FALSCH_Beob (shown just above) is hidden again, leaving only B_OK_Beob visible.
    ''' </summary>
    Private Sub B_N_Click(sender As Object, e As EventArgs) Handles B_N.Click
        B_OK_Beob.Visible = True
        B_FALSCH_Beob.Visible = True
        If wahl1 = "" Then
            wahl1 = "N"
        Else
            wahl2 = "N"
            B_FALSCH_Beob.Visible = False
        End If
        ' Every handler here uses the same order: wahl1, bemerkung1, falsch, wahl2, bemerkung2.
        ' Example: with wahl1 = "N" and the other four parts empty, the preview reads just "N".
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
        ' Once N is chosen, no further category can be picked: every selection group and single
        ' button is hidden.
        GB_Hgr_Zeit.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        B_Handz.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
    End Sub
    ''' <summary>
    ''' Hides the other categories and shows both detail groups, GB_Str_Det1 and GB_Str_Det2. OK and
    ''' FALSCH stay hidden until B_Griff, B_Rolle or B_def runs, because in this file only those
    ''' handlers show them again.
    ''' </summary>
    Private Sub B_Vw_Click(sender As Object, e As EventArgs) Handles B_Vw.Click
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        GB_Str_Det2.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        ' Only wahl1 is checked for emptiness, so once wahl1 is filled every further press
        ' overwrites wahl2 instead of adding a third slot.
        If wahl1 = "" Then
            wahl1 = "Vw"
        Else
            wahl2 = "Vw"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Same slot rule as B_Vw, but only GB_Str_Det1 is shown, so fewer detail choices are offered.
    ''' </summary>
    Private Sub B_Vr_Click(sender As Object, e As EventArgs) Handles B_Vr.Click
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        GB_Wertung.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        If wahl1 = "" Then
            wahl1 = "Vr"
        Else
            wahl2 = "Vr"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Same as B_Vr except for the stored code: only GB_Str_Det1 is shown and OK/FALSCH are hidden.
    ''' </summary>
    Private Sub B_Sw_Click(sender As Object, e As EventArgs) Handles B_Sw.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        If wahl1 = "" Then
            wahl1 = "Sw"
        Else
            wahl2 = "Sw"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Same pattern as B_Sw, storing "Sr".
    ''' </summary>
    Private Sub B_Sr_Click(sender As Object, e As EventArgs) Handles B_Sr.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        If wahl1 = "" Then
            wahl1 = "Sr"
        Else
            wahl2 = "Sr"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Like B_Vw, this shows both detail groups before OK/FALSCH can come back.
    ''' </summary>
    Private Sub B_Hw_Click(sender As Object, e As EventArgs) Handles B_Hw.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        GB_Str_Det2.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        If wahl1 = "" Then
            wahl1 = "Hw"
        Else
            wahl2 = "Hw"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Same pattern as B_Hw, storing "Hr".
    ''' </summary>
    Private Sub B_Hr_Click(sender As Object, e As EventArgs) Handles B_Hr.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        GB_Str_Det1.Visible = True
        GB_Str_Det2.Visible = True
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        If wahl1 = "" Then
            wahl1 = "Hr"
        Else
            wahl2 = "Hr"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Unlike the other code buttons, this one counts immediately instead of waiting for a later
    ''' confirm step. It writes "Hz" only into an empty wahl1 and never into wahl2, so when wahl1 is
    ''' already filled the entry text is unchanged, yet the counters still rise.
    ''' </summary>
    Private Sub B_Handz_Click(sender As Object, e As EventArgs) Handles B_Handz.Click
        GB_Str_Det1.Visible = True
        GB_Str_Det2.Visible = True
        B_N.Visible = False
        B_Handz.Visible = False
        GB_Hz_Det.Visible = True
        GB_Wertung.Visible = False
        GB_Strafen.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        B_Handz.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_OK_Beob.Visible = False
        B_FALSCH_Beob.Visible = False
        ' With wahl1 already set, say to "Vw", the text stays "Vw…", but HANDZ, LF and F are still
        ' incremented below.
        If wahl1 = "" Then
            wahl1 = "Hz"
        End If
        ' wahl is composed before counting and shown only at the end, after the colour and counter
        ' updates.
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.ForeColor = Color.Red
        positionsbestimmung()
        auswertung()
        Farbe(KR, Kampf(KR), Aktion) = "Red"
        ' Uses the same KR_Wahl mapping as in B_zs_Click, but adds to HANDZ, LF and F instead of a
        ' late counter, LF and R.
        Select Case KR_Wahl
            Case 1
                HANDZ(HKR) += 1
                LF(HKR) += 1
                F(HKR) += 1
                Farbe_AK(Aktion, 1) = "Red"
                FB(Kampf(0), 1, Aktion) = "Red"
            Case 2
                HANDZ(ARL) += 1
                LF(ARL) += 1
                F(ARL) += 1
                Farbe_AK(Aktion, 2) = "Red"
                FB(Kampf(0), 2, Aktion) = "Red"
            Case 3
                HANDZ(ARR) += 1
                LF(ARR) += 1
                F(ARR) += 1
                Farbe_AK(Aktion, 3) = "Red"
                FB(Kampf(0), 3, Aktion) = "Red"
            Case 4
                HANDZ(ARL) += 1
                HANDZ(ARR) += 1
                LF(ARL) += 1
                Farbe_AK(Aktion, 2) = "Red"
                FB(Kampf(0), 2, Aktion) = "Red"
                F(ARL) += 1
                LF(ARR) += 1
                Farbe_AK(Aktion, 3) = "Red"
                FB(Kampf(0), 3, Aktion) = "Red"
                F(ARR) += 1
            Case 5
                HANDZ(HKR) += 1
                HANDZ(ARL) += 1
                HANDZ(ARR) += 1
                Farbe_AK(Aktion, 1) = "Red"
                FB(Kampf(0), 1, Aktion) = "Red"
                LF(HKR) += 1
                F(HKR) += 1
                LF(ARL) += 1
                Farbe_AK(Aktion, 2) = "Red"
                FB(Kampf(0), 2, Aktion) = "Red"
                F(ARL) += 1
                LF(ARR) += 1
                Farbe_AK(Aktion, 3) = "Red"
                FB(Kampf(0), 3, Aktion) = "Red"
                F(ARR) += 1
        End Select
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Writes "I (Armh)" into the first free slot and hides the other categories. It shows no
    ''' detail group and leaves the OK/FALSCH buttons as they were.
    ''' </summary>
    Private Sub B_Armh_Click(sender As Object, e As EventArgs) Handles B_Armh.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        If wahl1 = "" Then
            wahl1 = "I (Armh)"
        Else
            wahl2 = "I (Armh)"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Same as B_Armh, storing "I (Wgr)".
    ''' </summary>
    Private Sub B_Wgr_Click(sender As Object, e As EventArgs) Handles B_Wgr.Click
        GB_Strafen.Visible = False
        GB_Wertung.Visible = False
        GB_Form.Visible = False
        B_N.Visible = False
        B_Mat.Visible = False
        GB_Sonst.Visible = False
        GB_Newaza.Visible = False
        B_Handz.Visible = False
        If wahl1 = "" Then
            wahl1 = "I (Wgr)"
        Else
            wahl2 = "I (Wgr)"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
    End Sub
    ''' <summary>
    ''' Appends " (Griff)" to wahl1 only while wahl2 is empty and wahl1 is still a bare code. A code
    ''' that already carries a suffix no longer matches the list, so pressing again adds nothing.
    ''' Example: wahl1 = "Vw" and wahl2 = "" give "Vw (Griff)". With wahl1 = "Vw" and wahl2 = "Sr",
    ''' wahl1 is left alone and wahl2 becomes "Sr (Griff)".
    ''' </summary>
    Private Sub B_Griff_Click(sender As Object, e As EventArgs) Handles B_Griff.Click
        If (wahl1 = "Hz" Or wahl1 = "Vw" Or wahl1 = "Vr" Or wahl1 = "Sw" Or wahl1 = "Sr" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 & " (Griff)"
        End If
        If wahl2 = "Hz" Or wahl2 = "Vw" Or wahl2 = "Vr" Or wahl2 = "Sw" Or wahl2 = "Sr" Or wahl2 = "Hw" Or wahl2 = "Hr" Then
            wahl2 = wahl2 & " (Griff)"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        ' Tests the first two characters of the composed text, which start with wahl1 when it is
        ' set. For an Hz entry only B_FALSCH_Beob is offered. falsch becomes "=" after wahl was
        ' composed, so the preview does not show it until another handler composes wahl again.
        If Strings.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
            Exit Sub
        Else
            ' For every non-Hz entry both confirm buttons come back, ending the detail step that
            ' the Vw…Hr handlers started.
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Uses the same slot and suffix rules as B_Griff_Click, appending " (Rol)". A slot already
    ''' ending in " (Griff)" is no longer a bare code, so it is left unchanged.
    ''' </summary>
    Private Sub B_Rolle_Click(sender As Object, e As EventArgs) Handles B_Rolle.Click
        If (wahl1 = "Hz" Or wahl1 = "Vw" Or wahl1 = "Vr" Or wahl1 = "Sw" Or wahl1 = "Sr" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 & " (Rol)"
        End If
        If wahl2 = "Hz" Or wahl2 = "Vw" Or wahl2 = "Vr" Or wahl2 = "Sw" Or wahl2 = "Sr" Or wahl2 = "Hw" Or wahl2 = "Hr" Then
            wahl2 = wahl2 & " (Rol)"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        ' Uses the same Hz test as in B_Griff_Click: Hz entries get only FALSCH, and falsch is set
        ' after the preview text was built.
        If Strings.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
            Exit Sub
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Uses the same slot and suffix rules as the two handlers above, appending " (Def)". Only one
    ''' of the three suffixes can attach to a given bare code.
    ''' </summary>
    Private Sub B_def_Click(sender As Object, e As EventArgs) Handles B_def.Click
        If (wahl1 = "Hz" Or wahl1 = "Vw" Or wahl1 = "Vr" Or wahl1 = "Sw" Or wahl1 = "Sr" Or wahl1 = "Hw" Or wahl1 = "Hr") And wahl2 = "" Then
            wahl1 = wahl1 & " (Def)"
        End If
        If wahl2 = "Hz" Or wahl2 = "Vw" Or wahl2 = "Vr" Or wahl2 = "Sw" Or wahl2 = "Sr" Or wahl2 = "Hw" Or wahl2 = "Hr" Then
            wahl2 = wahl2 & " (Def)"
        End If
        wahl = wahl1 & bemerkung1 & falsch & wahl2 & bemerkung2
        TB_Vorschau.Text = wahl
        GB_Str_Det1.Visible = False
        GB_Str_Det2.Visible = False
        ' Handles Hz the same way as the other two detail handlers: FALSCH only, with falsch set
        ' to "=" for the next composition.
        If Strings.Left(wahl, 2) = "Hz" Then
            B_FALSCH_Beob.Visible = True
            falsch = "="
            Exit Sub
        Else
            B_OK_Beob.Visible = True
            B_FALSCH_Beob.Visible = True
        End If
    End Sub
End Class
