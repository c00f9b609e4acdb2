' Drives the fight-by-fight flow of a referee observation window: start, timing, entry of calls
' per action, and closing each fight. B_Start_KR_Click unlocks the controls once referees are
' chosen. The three sets of action boxes then feed BEOB through a shared click handler, while the
' radio handlers and that handler keep Aktion and Aktion_alt in step. B_nächstK_Click checks the
' fight, copies calls, time and result into the shared per-fight and per-referee arrays, and
' advances Kampf(0). It then clears the form and writes an autosave. HKR holds 1 to 8 and ARL and
' ARR hold 9 to 16, so letters and per-person counters depend on those ranges.
Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the current fight and prepares the next one; nothing is recorded unless all three
    ''' checks pass.
    ''' </summary>
    Private Sub B_nächstK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_nächstK.Click
        Dim dateipfad As String

        ' The stopwatch is halted first, so the time read below cannot move while it is stored.
        Stoppuhr.Enabled = False
        Test_KR_Zeit = True
        ' Any two referee boxes holding the same name block the save; for example HKR "X" and AR_R
        ' "X" fail even when AR_L differs.
        If (CB_Beob_HKR.Text = CB_Beob_AR_R.Text) Or (CB_Beob_HKR.Text = CB_Beob_AR_L.Text) Or (CB_Beob_AR_R.Text = CB_Beob_AR_L.Text) Then
            Call MsgBox("Achtung: KR doppelt eingetragen !!!")
            Test_KR_Zeit = False
        ElseIf TB_MIN.Text = 0 And TB_SEK.Text = 0 Then
            Call MsgBox("Achtung:  keine Kampfzeit eingetragen !!!")
            Test_KR_Zeit = False
        ElseIf TB_aktK_HKR_A1.Text = "" Then
            Call MsgBox("Achtung:  keine Beobachtung eingetragen !!!")
            Test_KR_Zeit = False
        End If

        ' Test_KR_Zeit carries the result of the checks above; every step from here on runs only
        ' after a passing check.
        If Test_KR_Zeit = True Then

            ' Maps the head referee's number to a letter: 1 gives "A" and 8 gives "H". A value
            ' outside 1 to 8 leaves the entry unchanged.
            Select Case HKR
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
            ' The side referees use 9 to 16 for the same letters, so ARL = 11 gives "C".
            Select Case ARL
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
            ' Each referee's calls of this fight under the letter number 1 to 8, whichever the seat (Bemerkungen "Kämpfe").
            For i = 1 To 10
                ' The side seats subtract 8 so their numbers land in the same 1 to 8 first index
                ' that HKR uses.
                b(HKR, Kampf(0), i) = BEOB(Kampf(0), 1, i)
                b(ARL - 8, Kampf(0), i) = BEOB(Kampf(0), 2, i)
                b(ARR - 8, Kampf(0), i) = BEOB(Kampf(0), 3, i)
            Next

            ' Seconds below ten get a leading zero, so "7" becomes "07" before the time string is
            ' built.
            If TB_SEK.Text < 10 Then 'Zusatz0 für MIN UND SEK !!!!
                TB_SEK.Text = "0" + TB_SEK.Text
            End If
            ' Minutes below ten get a leading zero, so "3" becomes "03" while "12" stays.
            If TB_MIN.Text < 10 Then
                TB_MIN.Text = "0" + TB_MIN.Text
            End If
            ' Stored as "mm:ss", for example minutes "03" and seconds "07" give "03:07".
            KAMPFZEIT(Kampf(0)) = TB_MIN.Text + ":" + TB_SEK.Text
            ' The checked result button sets SWG to "L", "N" or "S", and the matching counter
            ' rises for each of the three referee slots. If none is checked, neither is changed.
            If RB_LK.Checked = True Then
                SWG(Kampf(0)) = "L"
                ' HKR indexes slots 1 to 8 and ARL and ARR index 9 to 16, so head and side duties
                ' are counted in separate slots of the same array.
                LK(HKR) = LK(HKR) + 1
                LK(ARL) = LK(ARL) + 1
                LK(ARR) = LK(ARR) + 1
            End If
            If RB_NK.Checked = True Then
                SWG(Kampf(0)) = "N"
                MK(HKR) = MK(HKR) + 1
                MK(ARL) = MK(ARL) + 1
                MK(ARR) = MK(ARR) + 1
            End If
            If RB_SK.Checked = True Then
                SWG(Kampf(0)) = "S"
                SK(HKR) = SK(HKR) + 1
                SK(ARL) = SK(ARL) + 1
                SK(ARR) = SK(ARR) + 1
            End If

            ' Kampf(0) is the fight index shared by BEOB, SWG and KAMPFZEIT. Raising it here means
            ' every later write in this method goes to the next fight.
            Kampf(0) = Kampf(0) + 1
            Kampf(HKR) = Kampf(HKR) + 1
            Kampf(ARL) = Kampf(ARL) + 1
            Kampf(ARR) = Kampf(ARR) + 1
            ' The action count restarts at 1 for the new fight, and Aktion_alt follows so the
            ' radio handlers restore 1.
            Aktion = 1
            Aktion_alt = 1

            ' Resets the colour state of all 10 × 3 action cells so no highlight carries into the
            ' next fight.
            For i = 1 To 10
                For j = 1 To 3
                    Farbe_AK(i, j) = "Black"
                    Zellenfarbe_AK(i, j) = "White"
                Next
            Next

            ' This fight's time goes into min and sek of each of the three slots; seconds are not
            ' carried into minutes here.
            min(HKR) = min(HKR) + TB_MIN.Text
            sek(HKR) = sek(HKR) + TB_SEK.Text
            min(ARL) = min(ARL) + TB_MIN.Text
            sek(ARL) = sek(ARL) + TB_SEK.Text
            min(ARR) = min(ARR) + TB_MIN.Text
            sek(ARR) = sek(ARR) + TB_SEK.Text

            ' Runs after the fight index is raised, so the letters written below reflect what HKR,
            ' ARL and ARR hold after positionsbestimmung, under the new index.
            positionsbestimmung()
            Select Case HKR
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

            ' Empties all 30 action boxes; the next fight's first box must be filled again before
            ' the check above passes.
            TB_aktK_HKR_A1.Text = ""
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

            ' The time restarts as "0" minutes and "00" seconds.
            TB_MIN.Text = "0"
            TB_SEK.Text = "00"

            ' The four counter boxes that the mouse handler changes restart at zero.
            TB_Ki_R.Text = 0
            TB_Ki_W.Text = 0
            TB_Ang_R.Text = 0
            TB_Ang_W.Text = 0

            TB_Kampf.Text = Kampf(0) & ". Kampf"
            TB_Aktion.Text = Aktion.ToString & ". Aktion"
            ' Restores the buttons shown at the start of a fight and hides the two Hantei buttons.
            B_GS.Visible = True
            B_H.Visible = True
            B_Hantei_r.Visible = False
            B_Hantei_w.Visible = False
            ' The autosave name joins the save folder, event year, event, mat, observer and
            ' Form1.offen, so each fight overwrites the same file for that session.
            dateipfad = Form1.savepfad + "autosave_" + VEinstellungen.DATUM.Year.ToString + "_" + VEinstellungen.Veran.ToString + "_M" + VEinstellungen.Matte + "_Beob_" + VEinstellungen.Beobachter + "-" + Form1.offen.ToString + ".krs"
            ' Saving happens after every completed fight, so the file always holds the state
            ' including the fight just closed.
            speicher.speichern(dateipfad)
        End If
    End Sub


    ''' <summary>
    ''' Counts the stopwatch up one second per tick, with the text boxes as the only storage for the
    ''' time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stoppuhr.Tick
        ' Text and number are mixed through implicit conversion, for example "59" becomes 60 here.
        If TB_SEK.Text < 60 Then
            TB_SEK.Text = TB_SEK.Text + 1
        End If

        ' At 60 the seconds wrap to "0" and the minute rises, so 0:59 is followed by 1:0.
        If TB_SEK.Text = 60 Then
            TB_SEK.Text = 0
            TB_MIN.Text = TB_MIN.Text + 1
        End If
    End Sub

    ''' <summary>
    ''' Leaving the head-referee view restores the action number remembered in Aktion_alt.
    ''' </summary>
    Private Sub RB_Beob_AR_L_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Beob_AR_L.CheckedChanged
        Aktion = Aktion_alt
        TB_Aktion.Text = Aktion & ". Aktion"
    End Sub

    Private Sub RB_Beob_AR_R_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Beob_AR_R.CheckedChanged
        Aktion = Aktion_alt
        TB_Aktion.Text = Aktion & ". Aktion"
    End Sub

    Private Sub RB_Beob_beide_AR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Beob_beide_AR.CheckedChanged
        Aktion = Aktion_alt
        TB_Aktion.Text = Aktion & ". Aktion"
    End Sub

    ''' <summary>
    ''' Unlike the other radio handlers this one raises Aktion. CheckedChanged fires on both
    ''' checking and unchecking, so it also runs when this button loses its check.
    ''' </summary>
    Private Sub RB_Beob_HKR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Beob_HKR.CheckedChanged
        Aktion = Aktion + 1
        TB_Aktion.Text = Aktion & ". Aktion"
    End Sub

    Private Sub RB_Beob_alle_KR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Beob_alle_KR.CheckedChanged
        Aktion = Aktion_alt
        TB_Aktion.Text = Aktion & ". Aktion"
    End Sub

    ''' <summary>
    ''' Starts observation of the first fight once referees are entered: the input groups and
    ''' buttons become usable and the start button is hidden.
    ''' </summary>
    Private Sub B_Start_KR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Start_KR.Click
        ' Proceeds only when all three referee boxes are filled and the second group of
        ' comparisons holds.
        If (CB_Beob_HKR.Text <> "" And CB_Beob_AR_L.Text <> "" And CB_Beob_AR_R.Text <> "") And ((CB_Beob_HKR.Text <> CB_Beob_AR_R.Text) Or (CB_Beob_HKR.Text <> CB_Beob_AR_L.Text) Or (CB_Beob_AR_R.Text <> CB_Beob_AR_L.Text)) Then

            B_nächstK.Visible = True
            B_Start_KR.Visible = False
            GB_Wertung.Enabled = True
            GB_Strafen.Enabled = True
            GB_Form.Visible = False
            B_N.Enabled = True
            B_Mat.Enabled = True
            B_Handz.Enabled = True
            GB_Sonst.Enabled = True
            GB_Newaza.Enabled = True
            GB_Vor.Enabled = True
            B_OK_Beob.Enabled = True
            B_FALSCH_Beob.Enabled = True

            TB_Kampf.Text = Kampf(0) & ". Kampf"
            TB_Aktion.Text = Aktion & ". Aktion"

            ' Seat positions are set before the letters so that BEOB_HKR, BEOB_ARL and BEOB_ARR
            ' for the current fight use the current HKR, ARL and ARR.
            positionsbestimmung()

            Select Case HKR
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
        End If

    End Sub

    ''' <summary>
    ''' Exchanges the head referee and the right-hand referee through a temporary string.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim hilf As String = ""
        hilf = CB_Beob_HKR.Text
        CB_Beob_HKR.Text = CB_Beob_AR_R.Text
        CB_Beob_AR_R.Text = hilf
    End Sub

    ''' <summary>
    ''' Exchanges the head referee and the left-hand referee in the same way.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim hilf As String = ""
        hilf = CB_Beob_HKR.Text
        CB_Beob_HKR.Text = CB_Beob_AR_L.Text
        CB_Beob_AR_L.Text = hilf
    End Sub

    ''' <summary>
    ''' Shared by the four counter boxes: a left click adds one and a right click subtracts one. The
    ''' late-bound sender.Text relies on implicit conversion between text and number.
    ''' </summary>
    Private Sub TB_Ki_R_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TB_Ki_R.MouseDown, TB_Ang_R.MouseDown, TB_Ki_W.MouseDown, TB_Ang_W.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then sender.Text += 1
        ' The check keeps the count from going below zero, so "1" becomes 0 and a box at 0 stays
        ' at 0.
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso sender.text > 0 Then sender.Text -= 1
    End Sub

    ''' <summary>
    ''' Fills captions from the language table in optionen.sprache, one key per control.
    ''' </summary>
    Sub getlang()
        ' The window title starts with Form1.offen, matching the number used in the autosave name.
        Me.Text = Form1.offen.ToString & "| " & optionen.sprache("beobachtung")
        Me.GB_Vor.Text = optionen.sprache("vorschau")
        Me.B_LÖSCH_Vor.Text = optionen.sprache("del")
        Me.GB_Wertung.Text = optionen.sprache("wertung")
        Me.B_Handz.Text = optionen.sprache("handz")
        Me.GB_Stopuhr.Text = optionen.sprache("stuhr")
    End Sub

    ''' <summary>
    ''' Shared click handler for all 30 action boxes; the box's name alone tells which referee and
    ''' which action were clicked.
    ''' </summary>
    Private Sub TB_aktK_HKR_A1_Click(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.EventArgs) Handles TB_aktK_HKR_A8.Click, TB_aktK_HKR_A9.Click, TB_aktK_HKR_A10.Click, TB_aktK_HKR_A2.Click, TB_aktK_HKR_A4.Click, TB_aktK_HKR_A5.Click, TB_aktK_HKR_A6.Click, TB_aktK_HKR_A7.Click, TB_aktK_HKR_A3.Click, TB_aktK_ARR_A8.Click, TB_aktK_ARR_A9.Click, TB_aktK_ARR_A10.Click, TB_aktK_ARR_A2.Click, TB_aktK_ARR_A4.Click, TB_aktK_ARR_A5.Click, TB_aktK_ARR_A6.Click, TB_aktK_ARR_A7.Click, TB_aktK_ARR_A3.Click, TB_aktK_ARL_A8.Click, TB_aktK_ARL_A9.Click, TB_aktK_ARL_A10.Click, TB_aktK_ARL_A2.Click, TB_aktK_ARL_A4.Click, TB_aktK_ARL_A5.Click, TB_aktK_ARL_A6.Click, TB_aktK_ARL_A7.Click, TB_aktK_ARL_A3.Click, TB_aktK_ARR_A1.Click, TB_aktK_ARL_A1.Click, TB_aktK_HKR_A1.Click
        ' Dropping the first 13 characters leaves the action number, so "TB_aktK_ARR_A10" gives
        ' 10.
        Aktion = CInt(sender.Name.Remove(0, 13))

        ' Saved before any radio button is checked, because checking one fires a handler that
        ' changes Aktion.
        Aktion_alt = Aktion

        ' Characters 9 to 11 of the name pick the referee: "TB_aktK_ARL_A3" gives "ARL". Column c
        ' is 1 for HKR, 2 for ARL and 3 for ARR, the same column order BEOB, FB and ZFB use.
        Dim nam As String = sender.Name.Remove(0, 8).Remove(3)
        Dim c As Integer
        ' Checking the matching radio button moves the view to that referee. If none matches, c
        ' stays 0.
        If nam = "HKR" Then
            c = 1
            RB_Beob_HKR.Checked = True
        ElseIf nam = "ARR" Then
            c = 3
            RB_Beob_AR_R.Checked = True
        ElseIf nam = "ARL" Then
            c = 2
            RB_Beob_AR_L.Checked = True
        End If
        ' Undoes any change that the radio handlers above made to Aktion, so the clicked box's
        ' number is used.
        Aktion = Aktion_alt

        ' A box with text has it passed through rem_fehler and stored as the call for this fight,
        ' referee and action.
        If sender.Text <> "" Then
            BEOB(Kampf(0), c, Aktion) = rem_fehler(sender.Text, c)
            ' A non-empty stored call clears FB and ZFB for the same cell.
            If BEOB(Kampf(0), c, Aktion) <> "" Then
                FB(Kampf(0), c, Aktion) = ""
                ZFB(Kampf(0), c, Aktion) = ""
            End If

        End If
        ' The box then shows what BEOB holds, so clicking an empty box brings back an earlier
        ' stored call.
        sender.Text = BEOB(Kampf(0), c, Aktion)
        ' Called after the box is refreshed, and before the preview and counters show the clicked
        ' action.
        restore()
        TB_Vorschau.Text = sender.Text
        TB_Kampf.Text = Kampf(0) & ". Kampf"
        TB_Aktion.Text = Aktion.ToString & ". Aktion"
    End Sub

End Class
