' Lets the user switch to an earlier entry for a while and then return to the current one. Button3
' starts the mode, Button4 loads the index chosen in NumericUpDown1, and Button3 again brings back
' the index saved in NumericUpDown1.Tag. Both load paths turn the letters A–H stored for that
' index in BEOB_HKR, BEOB_ARR and BEOB_ARL into HKR 1–8 and ARR/ARL 9–16, then call setkr and
' restore. Button visibility enforces the order: start, load, finish.
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D

Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The caption doubles as the mode flag: "Korrektur beenden" means a correction is in progress.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If Button3.Text = "Korrektur beenden" Then
            restore()


            ' Puts back the index saved at start, since Button4 rewrites Tag with that same value
            ' before it changes Kampf(0).
            Kampf(0) = CInt(NumericUpDown1.Tag)

            ' A letter outside A–H leaves HKR at its previous value; for example "C" gives 3.
            Select Case BEOB_HKR(Kampf(0))
                Case "A"
                    HKR = 1
                Case "B"
                    HKR = 2
                Case "C"
                    HKR = 3
                Case "D"
                    HKR = 4
                Case "E"
                    HKR = 5
                Case "F"
                    HKR = 6
                Case "G"
                    HKR = 7
                Case "H"
                    HKR = 8
            End Select

            ' Offset by eight from the HKR mapping, so "C" gives 11; ARL below uses the same
            ' table.
            Select Case BEOB_ARR(Kampf(0))
                Case "A"
                    ARR = 9
                Case "B"
                    ARR = 10
                Case "C"
                    ARR = 11
                Case "D"
                    ARR = 12
                Case "E"
                    ARR = 13
                Case "F"
                    ARR = 14
                Case "G"
                    ARR = 15
                Case "H"
                    ARR = 16
            End Select

            Select Case BEOB_ARL(Kampf(0))
                Case "A"
                    ARL = 9
                Case "B"
                    ARL = 10
                Case "C"
                    ARL = 11
                Case "D"
                    ARL = 12
                Case "E"
                    ARL = 13
                Case "F"
                    ARL = 14
                Case "G"
                    ARL = 15
                Case "H"
                    ARL = 16
            End Select

            setkr()
            restore()

            Button3.Text = "Korrektur"
            Button3.BackColor = LightYellow
            RB_Beob_HKR.Checked = True

        Else
            ' The chooser cannot go past the current index, so only entries up to it can be
            ' picked.
            NumericUpDown1.Maximum = Kampf(0)
            ' Tag keeps the index to return to when the correction ends.
            NumericUpDown1.Tag = Kampf(0)

            NumericUpDown1.Visible = True
            Button4.Visible = True
            ' Hiding Button3 means Button4 has to be used before the correction can end.
            Button3.Visible = False
            Button3.Text = "Korrektur beenden"
            Button3.BackColor = LimeGreen
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        NumericUpDown1.Tag = Kampf(0)
        ' Switches to the chosen index, so the mappings below read that entry's letters.
        Kampf(0) = NumericUpDown1.Value

        ' Same letter tables as in Button3_Click.
        Select Case BEOB_HKR(Kampf(0))
            Case "A"
                HKR = 1
            Case "B"
                HKR = 2
            Case "C"
                HKR = 3
            Case "D"
                HKR = 4
            Case "E"
                HKR = 5
            Case "F"
                HKR = 6
            Case "G"
                HKR = 7
            Case "H"
                HKR = 8
        End Select

        Select Case BEOB_ARR(Kampf(0))
            Case "A"
                ARR = 9
            Case "B"
                ARR = 10
            Case "C"
                ARR = 11
            Case "D"
                ARR = 12
            Case "E"
                ARR = 13
            Case "F"
                ARR = 14
            Case "G"
                ARR = 15
            Case "H"
                ARR = 16
        End Select

        Select Case BEOB_ARL(Kampf(0))
            Case "A"
                ARL = 9
            Case "B"
                ARL = 10
            Case "C"
                ARL = 11
            Case "D"
                ARL = 12
            Case "E"
                ARL = 13
            Case "F"
                ARL = 14
            Case "G"
                ARL = 15
            Case "H"
                ARL = 16
        End Select

        setkr()
        restore()

        ' Button3 reappears still captioned "Korrektur beenden", so its next click restores the
        ' saved index.
        Button4.Visible = False
        NumericUpDown1.Visible = False
        Button3.Visible = True
    End Sub


End Class
