' For the referee chosen in CB_Soft_KR, shows the stored per-fight values from Beobachtung.b in
' two grids of text boxes. One grid holds fights where that referee is listed as main referee, the
' other fights where the referee is in either assistant slot. The click handler toggles the
' GB_Kämpfe group, turns the number Soft_KR into a letter from A to H, then walks the fight
' numbers down from Beobachtung.Kampf(0) to 1 once per grid. Every match within capacity fills one
' row of ten boxes, newest match in the highest-numbered row, with at most eight main-referee rows
' and fifteen assistant rows. The handler uses Soft_KR, Soft_KR_Name, i and j without declaring
' them, and reads Soft_KR only after calling soft_kr_bestimmung.
Partial Public Class Bemerkungen
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Nothing below checks whether the group is visible before filling. The text boxes are
    ''' rewritten both on the click that shows GB_Kämpfe and on the click that hides it.
    ''' </summary>
    Private Sub B_Kämpfe_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Kämpfe.Click

        ' The group is shown only when the referee text is non-empty and the group is hidden.
        ' Traced: non-empty and hidden gives shown, non-empty and visible gives hidden, and empty
        ' text gives hidden in both states, so the group cannot be opened without a selection.
        If CB_Soft_KR.Text <> "" And GB_Kämpfe.Visible = False Then
            GB_Kämpfe.Visible = True
        Else
            ' This Else branch handles a second click on an open group and also any click made
            ' while the selection is empty.
            GB_Kämpfe.Visible = False
        End If

        ' The message box only informs. The handler does not return here, so the letter mapping
        ' and both scans below run even when no referee is selected.
        If CB_Soft_KR.Text = "" Then MsgBox("Achtung: Erst Kampfrichter auswählen !!!")


        ' Soft_KR is first read after this call, so the call must stay ahead of the letter
        ' mapping. That same number is the first index into Beobachtung.b for every box filled
        ' below.
        soft_kr_bestimmung()
        ' These lines map 1 to 8 onto the letters A to H that are compared with the BEOB_ arrays;
        ' for example, Soft_KR = 3 gives "C". The eight Ifs are independent, so for a value
        ' outside 1 to 8 none of them fires and Soft_KR_Name keeps whatever value it held before
        ' the click.
        If Soft_KR = 1 Then Soft_KR_Name = "A"
        If Soft_KR = 2 Then Soft_KR_Name = "B"
        If Soft_KR = 3 Then Soft_KR_Name = "C"
        If Soft_KR = 4 Then Soft_KR_Name = "D"
        If Soft_KR = 5 Then Soft_KR_Name = "E"
        If Soft_KR = 6 Then Soft_KR_Name = "F"
        If Soft_KR = 7 Then Soft_KR_Name = "G"
        If Soft_KR = 8 Then Soft_KR_Name = "H"


        '#################################################################################################################

        ' Hauptkampfrichter
        i = 1

        ' The main-referee scan starts at the current fight, Kampf(0), as the assistant scan below.
        j = Beobachtung.Kampf(0)
        ' Fight numbers are walked downward, so the first match is the newest fight. Index 0 is
        ' never tested as a fight, which means fights are numbered from 1. If Kampf(0) is 0 or
        ' negative, the body never runs and no main-referee row is written.
        Do Until j < 1
            ' A fight counts for this grid only when the stored main-referee letter equals
            ' Soft_KR_Name exactly. The assistant slots of the same fight are not looked at here.
            If Beobachtung.BEOB_HKR(j) = Soft_KR_Name Then
                ' Match i goes to row 9 - i: the first, most recent match fills the _8_ boxes and
                ' the eighth fills the _1_ boxes. Example: for referee C with Kampf(0) = 12 and C
                ' as main referee in fights 12, 9 and 4, fight 12 lands in row 8, fight 9 in row 7
                ' and fight 4 in row 6. From the ninth match on no Case applies, so only the eight
                ' most recent fights are shown, though the scan still runs down to fight 1.
                Select Case i
                    Case 1
                        ' Each row takes b(referee number, fight, column), with column 1 to 10
                        ' going into the box whose name ends in that column. Example: for Soft_KR
                        ' = 3 and j = 12, b(3, 12, 1) through b(3, 12, 10) go into
                        ' TB_Kämpfe_HKR_8_1 through TB_Kämpfe_HKR_8_10.
                        TB_Kämpfe_HKR_8_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_8_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_8_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_8_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_8_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_8_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_8_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_8_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_8_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        ' Column 10 is the last value read for a fight in this grid. The assistant
                        ' grid reads the same ten columns, so a fight's values look the same in
                        ' both grids.
                        TB_Kämpfe_HKR_8_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 2
                        TB_Kämpfe_HKR_7_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_7_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_7_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_7_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_7_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_7_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_7_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_7_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_7_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_7_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 3
                        TB_Kämpfe_HKR_6_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_6_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_6_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_6_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_6_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_6_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_6_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_6_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_6_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_6_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 4
                        TB_Kämpfe_HKR_5_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_5_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_5_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_5_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_5_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_5_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_5_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_5_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_5_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_5_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 5
                        TB_Kämpfe_HKR_4_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_4_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_4_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_4_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_4_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_4_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_4_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_4_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_4_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_4_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 6
                        TB_Kämpfe_HKR_3_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_3_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_3_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_3_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_3_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_3_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_3_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_3_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_3_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_3_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 7
                        TB_Kämpfe_HKR_2_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_2_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_2_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_2_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_2_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_2_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_2_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_2_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_2_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_2_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    ' The eighth match fills the lowest row, the _1_ boxes. Any later match pushes
                    ' i past 8 and passes through the Select without writing.
                    Case 8
                        TB_Kämpfe_HKR_1_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_HKR_1_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_HKR_1_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_HKR_1_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_HKR_1_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_HKR_1_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_HKR_1_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_HKR_1_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_HKR_1_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_HKR_1_10.Text = Beobachtung.b(Soft_KR, j, 10)
                End Select
                ' i advances only on a match, so it counts matches and not fights scanned. After
                ' the loop it equals the number of main-referee matches plus one.
                i = i + 1
            End If
            ' j decreases on every pass, matched or not. This guarantees the loop ends after
            ' Kampf(0) passes and leaves j at 0.
            j = j - 1
        Loop


        '#################################################################################################################

        ' Hilfskampfrichter
        i = 1
        ' i was reset to 1 above, so row numbering restarts for this grid. This scan starts at
        ' Kampf(0) too. A value of 0 or less skips the loop entirely.
        j = Beobachtung.Kampf(0)
        ' This is the same downward walk as the main-referee scan. Only the match test and the row
        ' capacity, fifteen instead of eight, differ.
        Do Until j < 1
            ' A fight matches if the letter appears in BEOB_ARL or in BEOB_ARR. The test runs once
            ' per fight, so a fight holding the letter in both slots still fills only one row.
            ' BEOB_HKR is not checked, so being main referee alone never places a fight in this
            ' grid.
            If Beobachtung.BEOB_ARL(j) = Soft_KR_Name Or Beobachtung.BEOB_ARR(j) = Soft_KR_Name Then
                ' Match i goes to row 16 - i. Example: with Kampf(0) = 20 and the letter in an
                ' assistant slot of fights 20, 18 and 11, fight 20 fills the AR_15 row, fight 18
                ' the AR_14 row and fight 11 the AR_13 row.
                Select Case i
                    Case 1
                        ' The column layout matches the main-referee grid: b(Soft_KR, j, k) goes
                        ' into the box ending in _k of the chosen row, with the number Soft_KR and
                        ' not the letter as referee index.
                        TB_Kämpfe_AR_15_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_15_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_15_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_15_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_15_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_15_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_15_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_15_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_15_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_15_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 2
                        TB_Kämpfe_AR_14_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_14_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_14_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_14_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_14_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_14_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_14_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_14_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_14_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_14_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 3
                        TB_Kämpfe_AR_13_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_13_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_13_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_13_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_13_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_13_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_13_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_13_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_13_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_13_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 4
                        TB_Kämpfe_AR_12_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_12_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_12_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_12_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_12_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_12_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_12_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_12_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_12_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_12_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 5
                        TB_Kämpfe_AR_11_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_11_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_11_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_11_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_11_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_11_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_11_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_11_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_11_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_11_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 6
                        TB_Kämpfe_AR_10_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_10_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_10_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_10_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_10_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_10_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_10_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_10_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_10_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_10_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 7
                        TB_Kämpfe_AR_9_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_9_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_9_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_9_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_9_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_9_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_9_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_9_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_9_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_9_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 8
                        TB_Kämpfe_AR_8_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_8_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_8_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_8_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_8_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_8_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_8_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_8_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_8_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_8_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    ' The row offset holds through every Case: Case 9 writes the AR_7 boxes
                    ' because 16 - 9 = 7.
                    Case 9
                        TB_Kämpfe_AR_7_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_7_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_7_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_7_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_7_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_7_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_7_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_7_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_7_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_7_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 10
                        TB_Kämpfe_AR_6_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_6_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_6_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_6_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_6_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_6_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_6_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_6_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_6_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_6_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 11
                        TB_Kämpfe_AR_5_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_5_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_5_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_5_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_5_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_5_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_5_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_5_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_5_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_5_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 12
                        TB_Kämpfe_AR_4_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_4_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_4_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_4_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_4_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_4_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_4_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_4_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_4_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_4_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 13
                        TB_Kämpfe_AR_3_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_3_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_3_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_3_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_3_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_3_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_3_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_3_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_3_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_3_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    Case 14
                        TB_Kämpfe_AR_2_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_2_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_2_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_2_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_2_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_2_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_2_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_2_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_2_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_2_10.Text = Beobachtung.b(Soft_KR, j, 10)
                    ' The fifteenth match fills the AR_1 row. From the sixteenth match on no Case
                    ' applies, so older fights are not shown, although j still runs down to 1.
                    Case 15
                        TB_Kämpfe_AR_1_1.Text = Beobachtung.b(Soft_KR, j, 1)
                        TB_Kämpfe_AR_1_2.Text = Beobachtung.b(Soft_KR, j, 2)
                        TB_Kämpfe_AR_1_3.Text = Beobachtung.b(Soft_KR, j, 3)
                        TB_Kämpfe_AR_1_4.Text = Beobachtung.b(Soft_KR, j, 4)
                        TB_Kämpfe_AR_1_5.Text = Beobachtung.b(Soft_KR, j, 5)
                        TB_Kämpfe_AR_1_6.Text = Beobachtung.b(Soft_KR, j, 6)
                        TB_Kämpfe_AR_1_7.Text = Beobachtung.b(Soft_KR, j, 7)
                        TB_Kämpfe_AR_1_8.Text = Beobachtung.b(Soft_KR, j, 8)
                        TB_Kämpfe_AR_1_9.Text = Beobachtung.b(Soft_KR, j, 9)
                        TB_Kämpfe_AR_1_10.Text = Beobachtung.b(Soft_KR, j, 10)
                End Select
                ' After this loop i holds the assistant match count plus one. The main-referee
                ' count it carried before is lost, since both scans share the same variable.
                i = i + 1
            End If
            ' Rows that no match reaches are not cleared by this handler. With fewer than fifteen
            ' assistant matches, or fewer than eight main-referee matches above, the unwritten
            ' rows keep whatever text they held from earlier clicks or another referee.
            j = j - 1
        Loop

    End Sub

End Class
