' Moves data between 30 text boxes on the Beobachtung form and three three-dimensional arrays, and
' handles two buttons. backstore copies each box's text into BEOB at the slice chosen by Kampf(0).
' It then paints the same boxes from colour names held at that slice in ZFB (background) and FB
' (text colour). The B_H click switches the form to the "Hantei" choice and swaps which buttons
' are visible. It then runs fortsetzung, zuweisung1 and OK_Prozedur in a fixed order, with Aktion
' advanced between the last two. The PB_Stopuhr click toggles Stoppuhr on and off, recording a
' whole-second timestamp at each start and stop.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text flows from the form into BEOB, while colours flow from ZFB and FB onto the form.
    ''' Nothing here writes ZFB or FB, so the colours shown are whatever those arrays already held.
    ''' All three arrays are touched only at first index Kampf(0), second index 1 to 3 and third
    ''' index 1 to 10. Kampf(0) must therefore hold a valid first index before the call, or the
    ''' first assignment throws.
    ''' </summary>
    Public Sub backstore()
        ' Second index 1 takes the HKR boxes, and each box's A-number is the third index, so
        ' TB_aktK_HKR_A7 lands in BEOB(Kampf(0), 1, 7).
        BEOB(Kampf(0), 1, 1) = TB_aktK_HKR_A1.Text
        BEOB(Kampf(0), 1, 2) = TB_aktK_HKR_A2.Text
        BEOB(Kampf(0), 1, 3) = TB_aktK_HKR_A3.Text
        BEOB(Kampf(0), 1, 4) = TB_aktK_HKR_A4.Text
        BEOB(Kampf(0), 1, 5) = TB_aktK_HKR_A5.Text
        BEOB(Kampf(0), 1, 6) = TB_aktK_HKR_A6.Text
        BEOB(Kampf(0), 1, 7) = TB_aktK_HKR_A7.Text
        BEOB(Kampf(0), 1, 8) = TB_aktK_HKR_A8.Text
        BEOB(Kampf(0), 1, 9) = TB_aktK_HKR_A9.Text
        BEOB(Kampf(0), 1, 10) = TB_aktK_HKR_A10.Text
        ' Second index 2 takes the ARL boxes in the same A1 to A10 order.
        BEOB(Kampf(0), 2, 1) = TB_aktK_ARL_A1.Text
        BEOB(Kampf(0), 2, 2) = TB_aktK_ARL_A2.Text
        BEOB(Kampf(0), 2, 3) = TB_aktK_ARL_A3.Text
        BEOB(Kampf(0), 2, 4) = TB_aktK_ARL_A4.Text
        BEOB(Kampf(0), 2, 5) = TB_aktK_ARL_A5.Text
        BEOB(Kampf(0), 2, 6) = TB_aktK_ARL_A6.Text
        BEOB(Kampf(0), 2, 7) = TB_aktK_ARL_A7.Text
        BEOB(Kampf(0), 2, 8) = TB_aktK_ARL_A8.Text
        BEOB(Kampf(0), 2, 9) = TB_aktK_ARL_A9.Text
        BEOB(Kampf(0), 2, 10) = TB_aktK_ARL_A10.Text
        ' Second index 3 takes the ARR boxes.
        BEOB(Kampf(0), 3, 1) = TB_aktK_ARR_A1.Text
        BEOB(Kampf(0), 3, 2) = TB_aktK_ARR_A2.Text
        BEOB(Kampf(0), 3, 3) = TB_aktK_ARR_A3.Text
        BEOB(Kampf(0), 3, 4) = TB_aktK_ARR_A4.Text
        BEOB(Kampf(0), 3, 5) = TB_aktK_ARR_A5.Text
        BEOB(Kampf(0), 3, 6) = TB_aktK_ARR_A6.Text
        BEOB(Kampf(0), 3, 7) = TB_aktK_ARR_A7.Text
        BEOB(Kampf(0), 3, 8) = TB_aktK_ARR_A8.Text
        BEOB(Kampf(0), 3, 9) = TB_aktK_ARR_A9.Text
        BEOB(Kampf(0), 3, 10) = TB_aktK_ARR_A10.Text
        ' An empty ZFB entry resets the box to White rather than leaving an earlier colour in
        ' place. So does Nothing, because VB compares it equal to an empty string. A non-empty
        ' entry is used as a colour name, so "Yellow" gives a yellow background. Each box keeps
        ' the same row and column mapping as in the text copy above.
        If ZFB(Kampf(0), 1, 1) <> "" Then TB_aktK_HKR_A1.BackColor = Color.FromName(ZFB(Kampf(0), 1, 1)) Else TB_aktK_HKR_A1.BackColor = Color.White
        If ZFB(Kampf(0), 1, 2) <> "" Then TB_aktK_HKR_A2.BackColor = Color.FromName(ZFB(Kampf(0), 1, 2)) Else TB_aktK_HKR_A2.BackColor = Color.White
        If ZFB(Kampf(0), 1, 3) <> "" Then TB_aktK_HKR_A3.BackColor = Color.FromName(ZFB(Kampf(0), 1, 3)) Else TB_aktK_HKR_A3.BackColor = Color.White
        If ZFB(Kampf(0), 1, 4) <> "" Then TB_aktK_HKR_A4.BackColor = Color.FromName(ZFB(Kampf(0), 1, 4)) Else TB_aktK_HKR_A4.BackColor = Color.White
        If ZFB(Kampf(0), 1, 5) <> "" Then TB_aktK_HKR_A5.BackColor = Color.FromName(ZFB(Kampf(0), 1, 5)) Else TB_aktK_HKR_A5.BackColor = Color.White
        If ZFB(Kampf(0), 1, 6) <> "" Then TB_aktK_HKR_A6.BackColor = Color.FromName(ZFB(Kampf(0), 1, 6)) Else TB_aktK_HKR_A6.BackColor = Color.White
        If ZFB(Kampf(0), 1, 7) <> "" Then TB_aktK_HKR_A7.BackColor = Color.FromName(ZFB(Kampf(0), 1, 7)) Else TB_aktK_HKR_A7.BackColor = Color.White
        If ZFB(Kampf(0), 1, 8) <> "" Then TB_aktK_HKR_A8.BackColor = Color.FromName(ZFB(Kampf(0), 1, 8)) Else TB_aktK_HKR_A8.BackColor = Color.White
        If ZFB(Kampf(0), 1, 9) <> "" Then TB_aktK_HKR_A9.BackColor = Color.FromName(ZFB(Kampf(0), 1, 9)) Else TB_aktK_HKR_A9.BackColor = Color.White
        If ZFB(Kampf(0), 1, 10) <> "" Then TB_aktK_HKR_A10.BackColor = Color.FromName(ZFB(Kampf(0), 1, 10)) Else TB_aktK_HKR_A10.BackColor = Color.White
        If ZFB(Kampf(0), 2, 1) <> "" Then TB_aktK_ARL_A1.BackColor = Color.FromName(ZFB(Kampf(0), 2, 1)) Else TB_aktK_ARL_A1.BackColor = Color.White
        If ZFB(Kampf(0), 2, 2) <> "" Then TB_aktK_ARL_A2.BackColor = Color.FromName(ZFB(Kampf(0), 2, 2)) Else TB_aktK_ARL_A2.BackColor = Color.White
        If ZFB(Kampf(0), 2, 3) <> "" Then TB_aktK_ARL_A3.BackColor = Color.FromName(ZFB(Kampf(0), 2, 3)) Else TB_aktK_ARL_A3.BackColor = Color.White
        If ZFB(Kampf(0), 2, 4) <> "" Then TB_aktK_ARL_A4.BackColor = Color.FromName(ZFB(Kampf(0), 2, 4)) Else TB_aktK_ARL_A4.BackColor = Color.White
        If ZFB(Kampf(0), 2, 5) <> "" Then TB_aktK_ARL_A5.BackColor = Color.FromName(ZFB(Kampf(0), 2, 5)) Else TB_aktK_ARL_A5.BackColor = Color.White
        If ZFB(Kampf(0), 2, 6) <> "" Then TB_aktK_ARL_A6.BackColor = Color.FromName(ZFB(Kampf(0), 2, 6)) Else TB_aktK_ARL_A6.BackColor = Color.White
        If ZFB(Kampf(0), 2, 7) <> "" Then TB_aktK_ARL_A7.BackColor = Color.FromName(ZFB(Kampf(0), 2, 7)) Else TB_aktK_ARL_A7.BackColor = Color.White
        If ZFB(Kampf(0), 2, 8) <> "" Then TB_aktK_ARL_A8.BackColor = Color.FromName(ZFB(Kampf(0), 2, 8)) Else TB_aktK_ARL_A8.BackColor = Color.White
        If ZFB(Kampf(0), 2, 9) <> "" Then TB_aktK_ARL_A9.BackColor = Color.FromName(ZFB(Kampf(0), 2, 9)) Else TB_aktK_ARL_A9.BackColor = Color.White
        If ZFB(Kampf(0), 2, 10) <> "" Then TB_aktK_ARL_A10.BackColor = Color.FromName(ZFB(Kampf(0), 2, 10)) Else TB_aktK_ARL_A10.BackColor = Color.White
        If ZFB(Kampf(0), 3, 1) <> "" Then TB_aktK_ARR_A1.BackColor = Color.FromName(ZFB(Kampf(0), 3, 1)) Else TB_aktK_ARR_A1.BackColor = Color.White
        If ZFB(Kampf(0), 3, 2) <> "" Then TB_aktK_ARR_A2.BackColor = Color.FromName(ZFB(Kampf(0), 3, 2)) Else TB_aktK_ARR_A2.BackColor = Color.White
        If ZFB(Kampf(0), 3, 3) <> "" Then TB_aktK_ARR_A3.BackColor = Color.FromName(ZFB(Kampf(0), 3, 3)) Else TB_aktK_ARR_A3.BackColor = Color.White
        If ZFB(Kampf(0), 3, 4) <> "" Then TB_aktK_ARR_A4.BackColor = Color.FromName(ZFB(Kampf(0), 3, 4)) Else TB_aktK_ARR_A4.BackColor = Color.White
        If ZFB(Kampf(0), 3, 5) <> "" Then TB_aktK_ARR_A5.BackColor = Color.FromName(ZFB(Kampf(0), 3, 5)) Else TB_aktK_ARR_A5.BackColor = Color.White
        If ZFB(Kampf(0), 3, 6) <> "" Then TB_aktK_ARR_A6.BackColor = Color.FromName(ZFB(Kampf(0), 3, 6)) Else TB_aktK_ARR_A6.BackColor = Color.White
        If ZFB(Kampf(0), 3, 7) <> "" Then TB_aktK_ARR_A7.BackColor = Color.FromName(ZFB(Kampf(0), 3, 7)) Else TB_aktK_ARR_A7.BackColor = Color.White
        If ZFB(Kampf(0), 3, 8) <> "" Then TB_aktK_ARR_A8.BackColor = Color.FromName(ZFB(Kampf(0), 3, 8)) Else TB_aktK_ARR_A8.BackColor = Color.White
        If ZFB(Kampf(0), 3, 9) <> "" Then TB_aktK_ARR_A9.BackColor = Color.FromName(ZFB(Kampf(0), 3, 9)) Else TB_aktK_ARR_A9.BackColor = Color.White
        If ZFB(Kampf(0), 3, 10) <> "" Then TB_aktK_ARR_A10.BackColor = Color.FromName(ZFB(Kampf(0), 3, 10)) Else TB_aktK_ARR_A10.BackColor = Color.White
        ' Foreground follows the same pattern from FB, defaulting to Black, so a cell with both
        ' its ZFB and FB entries empty shows black text on white.
        If FB(Kampf(0), 1, 1) <> "" Then TB_aktK_HKR_A1.ForeColor = Color.FromName(FB(Kampf(0), 1, 1)) Else TB_aktK_HKR_A1.ForeColor = Color.Black
        If FB(Kampf(0), 1, 2) <> "" Then TB_aktK_HKR_A2.ForeColor = Color.FromName(FB(Kampf(0), 1, 2)) Else TB_aktK_HKR_A2.ForeColor = Color.Black
        If FB(Kampf(0), 1, 3) <> "" Then TB_aktK_HKR_A3.ForeColor = Color.FromName(FB(Kampf(0), 1, 3)) Else TB_aktK_HKR_A3.ForeColor = Color.Black
        If FB(Kampf(0), 1, 4) <> "" Then TB_aktK_HKR_A4.ForeColor = Color.FromName(FB(Kampf(0), 1, 4)) Else TB_aktK_HKR_A4.ForeColor = Color.Black
        If FB(Kampf(0), 1, 5) <> "" Then TB_aktK_HKR_A5.ForeColor = Color.FromName(FB(Kampf(0), 1, 5)) Else TB_aktK_HKR_A5.ForeColor = Color.Black
        If FB(Kampf(0), 1, 6) <> "" Then TB_aktK_HKR_A6.ForeColor = Color.FromName(FB(Kampf(0), 1, 6)) Else TB_aktK_HKR_A6.ForeColor = Color.Black
        If FB(Kampf(0), 1, 7) <> "" Then TB_aktK_HKR_A7.ForeColor = Color.FromName(FB(Kampf(0), 1, 7)) Else TB_aktK_HKR_A7.ForeColor = Color.Black
        If FB(Kampf(0), 1, 8) <> "" Then TB_aktK_HKR_A8.ForeColor = Color.FromName(FB(Kampf(0), 1, 8)) Else TB_aktK_HKR_A8.ForeColor = Color.Black
        If FB(Kampf(0), 1, 9) <> "" Then TB_aktK_HKR_A9.ForeColor = Color.FromName(FB(Kampf(0), 1, 9)) Else TB_aktK_HKR_A9.ForeColor = Color.Black
        If FB(Kampf(0), 1, 10) <> "" Then TB_aktK_HKR_A10.ForeColor = Color.FromName(FB(Kampf(0), 1, 10)) Else TB_aktK_HKR_A10.ForeColor = Color.Black
        If FB(Kampf(0), 2, 1) <> "" Then TB_aktK_ARL_A1.ForeColor = Color.FromName(FB(Kampf(0), 2, 1)) Else TB_aktK_ARL_A1.ForeColor = Color.Black
        If FB(Kampf(0), 2, 2) <> "" Then TB_aktK_ARL_A2.ForeColor = Color.FromName(FB(Kampf(0), 2, 2)) Else TB_aktK_ARL_A2.ForeColor = Color.Black
        If FB(Kampf(0), 2, 3) <> "" Then TB_aktK_ARL_A3.ForeColor = Color.FromName(FB(Kampf(0), 2, 3)) Else TB_aktK_ARL_A3.ForeColor = Color.Black
        If FB(Kampf(0), 2, 4) <> "" Then TB_aktK_ARL_A4.ForeColor = Color.FromName(FB(Kampf(0), 2, 4)) Else TB_aktK_ARL_A4.ForeColor = Color.Black
        If FB(Kampf(0), 2, 5) <> "" Then TB_aktK_ARL_A5.ForeColor = Color.FromName(FB(Kampf(0), 2, 5)) Else TB_aktK_ARL_A5.ForeColor = Color.Black
        If FB(Kampf(0), 2, 6) <> "" Then TB_aktK_ARL_A6.ForeColor = Color.FromName(FB(Kampf(0), 2, 6)) Else TB_aktK_ARL_A6.ForeColor = Color.Black
        If FB(Kampf(0), 2, 7) <> "" Then TB_aktK_ARL_A7.ForeColor = Color.FromName(FB(Kampf(0), 2, 7)) Else TB_aktK_ARL_A7.ForeColor = Color.Black
        If FB(Kampf(0), 2, 8) <> "" Then TB_aktK_ARL_A8.ForeColor = Color.FromName(FB(Kampf(0), 2, 8)) Else TB_aktK_ARL_A8.ForeColor = Color.Black
        If FB(Kampf(0), 2, 9) <> "" Then TB_aktK_ARL_A9.ForeColor = Color.FromName(FB(Kampf(0), 2, 9)) Else TB_aktK_ARL_A9.ForeColor = Color.Black
        If FB(Kampf(0), 2, 10) <> "" Then TB_aktK_ARL_A10.ForeColor = Color.FromName(FB(Kampf(0), 2, 10)) Else TB_aktK_ARL_A10.ForeColor = Color.Black
        If FB(Kampf(0), 3, 1) <> "" Then TB_aktK_ARR_A1.ForeColor = Color.FromName(FB(Kampf(0), 3, 1)) Else TB_aktK_ARR_A1.ForeColor = Color.Black
        If FB(Kampf(0), 3, 2) <> "" Then TB_aktK_ARR_A2.ForeColor = Color.FromName(FB(Kampf(0), 3, 2)) Else TB_aktK_ARR_A2.ForeColor = Color.Black
        If FB(Kampf(0), 3, 3) <> "" Then TB_aktK_ARR_A3.ForeColor = Color.FromName(FB(Kampf(0), 3, 3)) Else TB_aktK_ARR_A3.ForeColor = Color.Black
        If FB(Kampf(0), 3, 4) <> "" Then TB_aktK_ARR_A4.ForeColor = Color.FromName(FB(Kampf(0), 3, 4)) Else TB_aktK_ARR_A4.ForeColor = Color.Black
        If FB(Kampf(0), 3, 5) <> "" Then TB_aktK_ARR_A5.ForeColor = Color.FromName(FB(Kampf(0), 3, 5)) Else TB_aktK_ARR_A5.ForeColor = Color.Black
        If FB(Kampf(0), 3, 6) <> "" Then TB_aktK_ARR_A6.ForeColor = Color.FromName(FB(Kampf(0), 3, 6)) Else TB_aktK_ARR_A6.ForeColor = Color.Black
        If FB(Kampf(0), 3, 7) <> "" Then TB_aktK_ARR_A7.ForeColor = Color.FromName(FB(Kampf(0), 3, 7)) Else TB_aktK_ARR_A7.ForeColor = Color.Black
        If FB(Kampf(0), 3, 8) <> "" Then TB_aktK_ARR_A8.ForeColor = Color.FromName(FB(Kampf(0), 3, 8)) Else TB_aktK_ARR_A8.ForeColor = Color.Black
        If FB(Kampf(0), 3, 9) <> "" Then TB_aktK_ARR_A9.ForeColor = Color.FromName(FB(Kampf(0), 3, 9)) Else TB_aktK_ARR_A9.ForeColor = Color.Black
        If FB(Kampf(0), 3, 10) <> "" Then TB_aktK_ARR_A10.ForeColor = Color.FromName(FB(Kampf(0), 3, 10)) Else TB_aktK_ARR_A10.ForeColor = Color.Black
    End Sub 'Backstore
    ''' <summary>
    ''' Records the Hantei choice, changes the visible buttons, then runs the continuation steps.
    ''' </summary>
    Private Sub B_H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_H.Click
        ' wahl is set before the calls below, so any of them that reads it sees "Hantei"; the
        ' preview box shows the same value.
        wahl = "Hantei"
        TB_Vorschau.Text = wahl
        ' Hiding B_H and B_GS and showing the two Hantei buttons means no second choice can be
        ' made through B_H or B_GS until other code makes them visible again.
        B_H.Visible = False
        B_GS.Visible = False
        B_Hantei_r.Visible = True
        B_Hantei_w.Visible = True
        ' fortsetzung runs before zuweisung1, and both run after the button changes, so the form
        ' already shows the Hantei state while they execute.
        fortsetzung()
        zuweisung1()
        ' Aktion is advanced after zuweisung1 and before OK_Prozedur, so zuweisung1 sees the old
        ' count and OK_Prozedur the new one. Moving this line changes which value each call
        ' observes.
        Aktion = Aktion + 1
        OK_Prozedur()
    End Sub
    ''' <summary>
    ''' Each click flips the stopwatch between running and stopped and stamps the moment of the
    ''' change.
    ''' </summary>
    Private Sub PB_Stopuhr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Stopuhr.Click
        ' zeit_läuft, not the current Enabled value, decides the toggle: a stopped watch becomes
        ' enabled and a running one disabled. The branch below then sets the flag to match Enabled
        ' again.
        If zeit_läuft = False Then Stoppuhr.Enabled = True Else Stoppuhr.Enabled = False
        ' Both branches set the button colour, the flag and one timestamp, so each click leaves
        ' all three consistent with Stoppuhr.Enabled.
        If Stoppuhr.Enabled Then
            PB_Stopuhr.BackColor = Color.Green
            zeit_läuft = True
            ' DateAndTime.Timer gives seconds since midnight as a Double, and CInt rounds it to a
            ' whole number. A start at 3725.6 seconds is stored as 3726. testtime1 keeps this
            ' value until the next start overwrites it.
            testtime1 = CInt(DateAndTime.Timer)
        Else
            ' Red marks the stopped state.
            PB_Stopuhr.BackColor = Color.Red
            zeit_läuft = False
            ' testtime2 takes the stop time in the same rounded whole-second form as testtime1, so
            ' both stamps use one unit.
            testtime2 = CInt(DateAndTime.Timer)
        End If

    End Sub
End Class
