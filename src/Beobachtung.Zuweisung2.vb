' Copies the visible colour state of thirty text boxes on the observation form into two shared
' string arrays: Farbe holds each box's text colour and Zellenfarbe its background colour. The
' boxes form three rows of ten, one row each for HKR, ARR and ARL. Each row writes into the slice
' chosen by that group's current Kampf entry, using fixed German labels instead of Color values.
' Because the method only reads the controls and writes the arrays, the arrays show the boxes as
' they looked at the last call. A separate click handler passes a fixed label to shido_click.
Imports IWshRuntimeLibrary
Imports System.Data.OleDb

Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works through the boxes group by group and slot by slot, writing both arrays for every box
    ''' with no early exit. Each call therefore overwrites all 60 entries in the three current Kampf
    ''' slices and leaves other Kampf slices untouched. HKR, ARR and ARL serve as first indices and
    ''' Kampf(...) as the second, so they must lie within the array bounds, and the third dimension
    ''' must accept 1 to 10. Otherwise the first out-of-range write throws IndexOutOfRangeException,
    ''' and the boxes after it are not recorded.
    ''' </summary>
    Private Sub zuweisung2()

        'Farbe überprüfen
        'HKR

        If TB_aktK_HKR_A1.ForeColor = Color.Red Then
            ' Only an exact Color.Red counts as red; every other text colour, including the
            ' default, is stored as "schwarz". Color equality in System.Drawing also compares
            ' whether a value is a named known colour, so a red built with Color.FromArgb(255, 0,
            ' 0) would take the else branch.
            Farbe(HKR, Kampf(HKR), 1) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 1) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '1
        If TB_aktK_HKR_A1.BackColor = Color.LightCoral Then
            ' The background test is a three-way choice with white as the fallback: LightCoral
            ' maps to "rosa", Khaki to "gelb", and any other colour, such as the default window
            ' background or a colour not named here, maps to "weiss".
            Zellenfarbe(HKR, Kampf(HKR), 1) = "rosa"
        ElseIf TB_aktK_HKR_A1.BackColor = Color.Khaki Then
            ' Khaki is tested only when the box is not LightCoral, so each slot gets exactly one
            ' of the three background labels.
            Zellenfarbe(HKR, Kampf(HKR), 1) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 1) = "weiss"
        End If

        ' The array slot follows the box suffix: box A2 writes index 2. If a box is renamed or
        ' moved without changing its literal index here, its colours are stored under the wrong
        ' slot.
        If TB_aktK_HKR_A2.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 2) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 2) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '2
        If TB_aktK_HKR_A2.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 2) = "rosa"
        ElseIf TB_aktK_HKR_A2.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 2) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 2) = "weiss"
        End If

        ' Example: with Kampf(HKR) = 3 and box A3 showing red text on a khaki background, this
        ' block and the next leave Farbe(HKR, 3, 3) = "rot" and Zellenfarbe(HKR, 3, 3) = "gelb".
        If TB_aktK_HKR_A3.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 3) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 3) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '3
        If TB_aktK_HKR_A3.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 3) = "rosa"
        ElseIf TB_aktK_HKR_A3.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 3) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 3) = "weiss"
        End If

        If TB_aktK_HKR_A4.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 4) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 4) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '4
        If TB_aktK_HKR_A4.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 4) = "rosa"
        ElseIf TB_aktK_HKR_A4.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 4) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 4) = "weiss"
        End If

        If TB_aktK_HKR_A5.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 5) = "rot"

        Else : Farbe(HKR, Kampf(HKR), 5) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '5
        If TB_aktK_HKR_A5.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 5) = "rosa"
        ElseIf TB_aktK_HKR_A5.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 5) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 5) = "weiss"
        End If

        If TB_aktK_HKR_A6.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 6) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 6) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '6
        If TB_aktK_HKR_A6.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 6) = "rosa"
        ElseIf TB_aktK_HKR_A6.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 6) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 6) = "weiss"
        End If

        If TB_aktK_HKR_A7.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 7) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 7) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '7
        If TB_aktK_HKR_A7.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 7) = "rosa"
        ElseIf TB_aktK_HKR_A7.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 7) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 7) = "weiss"
        End If

        If TB_aktK_HKR_A8.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 8) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 8) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '8
        If TB_aktK_HKR_A8.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 8) = "rosa"
        ElseIf TB_aktK_HKR_A8.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 8) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 8) = "weiss"
        End If

        If TB_aktK_HKR_A9.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 9) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 9) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '9
        If TB_aktK_HKR_A9.BackColor = Color.LightCoral Then
            Zellenfarbe(HKR, Kampf(HKR), 9) = "rosa"
        ElseIf TB_aktK_HKR_A9.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 9) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 9) = "weiss"
        End If

        ' The tenth box is the last HKR slot, so this is the highest third index the method
        ' writes.
        If TB_aktK_HKR_A10.ForeColor = Color.Red Then
            Farbe(HKR, Kampf(HKR), 10) = "rot"
        Else : Farbe(HKR, Kampf(HKR), 10) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '10
        If TB_aktK_HKR_A10.BackColor = Color.LightCoral Then
            ' After this block the HKR slice for the current Kampf holds ten fresh font labels and
            ' ten fresh background labels. Nothing further in the method touches it unless ARR or
            ' ARL share the same group index.
            Zellenfarbe(HKR, Kampf(HKR), 10) = "rosa"
        ElseIf TB_aktK_HKR_A10.BackColor = Color.Khaki Then
            Zellenfarbe(HKR, Kampf(HKR), 10) = "gelb"
        Else : Zellenfarbe(HKR, Kampf(HKR), 10) = "weiss"
        End If
        '...............................................................................................
        ' ab hier ARR
        'Farbe überprüfen
        If TB_aktK_ARR_A1.ForeColor = Color.Red Then
            ' ARR repeats the HKR pattern against its own Kampf(ARR) entry. The groups can
            ' therefore sit at different Kampf positions, and each writes only into its own slice.
            Farbe(ARR, Kampf(ARR), 1) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 1) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '1
        If TB_aktK_ARR_A1.BackColor = Color.LightCoral Then
            ' The same colour-to-label table as for HKR is applied. The label strings are written
            ' literally in every branch, so the HKR, ARR and ARL sections must keep exactly the
            ' same spelling to produce matching array contents.
            Zellenfarbe(ARR, Kampf(ARR), 1) = "rosa"
        ElseIf TB_aktK_ARR_A1.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 1) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 1) = "weiss"
        End If

        If TB_aktK_ARR_A2.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 2) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 2) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '2
        If TB_aktK_ARR_A2.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 2) = "rosa"
        ElseIf TB_aktK_ARR_A2.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 2) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 2) = "weiss"
        End If

        If TB_aktK_ARR_A3.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 3) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 3) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '3
        If TB_aktK_ARR_A3.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 3) = "rosa"
        ElseIf TB_aktK_ARR_A3.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 3) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 3) = "weiss"
        End If

        If TB_aktK_ARR_A4.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 4) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 4) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '4
        If TB_aktK_ARR_A4.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 4) = "rosa"
        ElseIf TB_aktK_ARR_A4.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 4) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 4) = "weiss"
        End If

        ' Example: box ARR A5 with default black text on a white background matches neither test.
        ' Both else branches run, giving Farbe(ARR, Kampf(ARR), 5) = "schwarz" and
        ' Zellenfarbe(ARR, Kampf(ARR), 5) = "weiss".
        If TB_aktK_ARR_A5.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 5) = "rot"

        Else : Farbe(ARR, Kampf(ARR), 5) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '5
        If TB_aktK_ARR_A5.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 5) = "rosa"
        ElseIf TB_aktK_ARR_A5.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 5) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 5) = "weiss"
        End If

        If TB_aktK_ARR_A6.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 6) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 6) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '6
        If TB_aktK_ARR_A6.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 6) = "rosa"
        ElseIf TB_aktK_ARR_A6.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 6) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 6) = "weiss"
        End If

        If TB_aktK_ARR_A7.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 7) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 7) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '7
        If TB_aktK_ARR_A7.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 7) = "rosa"
        ElseIf TB_aktK_ARR_A7.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 7) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 7) = "weiss"
        End If

        If TB_aktK_ARR_A8.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 8) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 8) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '8
        If TB_aktK_ARR_A8.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 8) = "rosa"
        ElseIf TB_aktK_ARR_A8.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 8) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 8) = "weiss"
        End If

        If TB_aktK_ARR_A9.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 9) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 9) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '9
        If TB_aktK_ARR_A9.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 9) = "rosa"
        ElseIf TB_aktK_ARR_A9.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 9) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 9) = "weiss"
        End If

        ' This is the last ARR slot; as with HKR, the write needs the third dimension to reach
        ' index 10.
        If TB_aktK_ARR_A10.ForeColor = Color.Red Then
            Farbe(ARR, Kampf(ARR), 10) = "rot"
        Else : Farbe(ARR, Kampf(ARR), 10) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '10
        If TB_aktK_ARR_A10.BackColor = Color.LightCoral Then
            Zellenfarbe(ARR, Kampf(ARR), 10) = "rosa"
        ElseIf TB_aktK_ARR_A10.BackColor = Color.Khaki Then
            Zellenfarbe(ARR, Kampf(ARR), 10) = "gelb"
        Else : Zellenfarbe(ARR, Kampf(ARR), 10) = "weiss"
        End If
        '...............................................................................................
        ' ab hier ARL
        'Farbe überprüfen
        If TB_aktK_ARL_A1.ForeColor = Color.Red Then
            ' ARL is the third and last group. If HKR, ARR and ARL hold the same value, all three
            ' sections write into one slice and the ARL boxes' colours are what remain, because
            ' they are processed last.
            Farbe(ARL, Kampf(ARL), 1) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 1) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '1
        If TB_aktK_ARL_A1.BackColor = Color.LightCoral Then
            ' Background rule as before: LightCoral is checked first, then Khaki, then white is
            ' the fallback, so exactly one label is written for ARL slot 1.
            Zellenfarbe(ARL, Kampf(ARL), 1) = "rosa"
        ElseIf TB_aktK_ARL_A1.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 1) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 1) = "weiss"
        End If

        If TB_aktK_ARL_A2.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 2) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 2) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '2
        If TB_aktK_ARL_A2.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 2) = "rosa"
        ElseIf TB_aktK_ARL_A2.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 2) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 2) = "weiss"
        End If

        If TB_aktK_ARL_A3.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 3) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 3) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '3
        If TB_aktK_ARL_A3.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 3) = "rosa"
        ElseIf TB_aktK_ARL_A3.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 3) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 3) = "weiss"
        End If

        If TB_aktK_ARL_A4.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 4) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 4) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '4
        If TB_aktK_ARL_A4.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 4) = "rosa"
        ElseIf TB_aktK_ARL_A4.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 4) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 4) = "weiss"
        End If

        If TB_aktK_ARL_A5.ForeColor = Color.Red Then
            ' Example: with Kampf(ARL) = 1 and box ARL A5 in red text on LightCoral, this block
            ' and the next give Farbe(ARL, 1, 5) = "rot" and Zellenfarbe(ARL, 1, 5) = "rosa".
            Farbe(ARL, Kampf(ARL), 5) = "rot"

        Else : Farbe(ARL, Kampf(ARL), 5) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '5
        If TB_aktK_ARL_A5.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 5) = "rosa"
        ElseIf TB_aktK_ARL_A5.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 5) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 5) = "weiss"
        End If

        If TB_aktK_ARL_A6.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 6) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 6) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '6
        If TB_aktK_ARL_A6.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 6) = "rosa"
        ElseIf TB_aktK_ARL_A6.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 6) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 6) = "weiss"
        End If

        If TB_aktK_ARL_A7.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 7) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 7) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '7
        If TB_aktK_ARL_A7.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 7) = "rosa"
        ElseIf TB_aktK_ARL_A7.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 7) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 7) = "weiss"
        End If

        If TB_aktK_ARL_A8.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 8) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 8) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '8
        If TB_aktK_ARL_A8.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 8) = "rosa"
        ElseIf TB_aktK_ARL_A8.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 8) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 8) = "weiss"
        End If

        If TB_aktK_ARL_A9.ForeColor = Color.Red Then
            Farbe(ARL, Kampf(ARL), 9) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 9) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '9
        If TB_aktK_ARL_A9.BackColor = Color.LightCoral Then
            Zellenfarbe(ARL, Kampf(ARL), 9) = "rosa"
        ElseIf TB_aktK_ARL_A9.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 9) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 9) = "weiss"
        End If

        If TB_aktK_ARL_A10.ForeColor = Color.Red Then
            ' This is the final font-colour write of the method. At this point every box in all
            ' three rows has had its text colour recorded for the current Kampf of its group.
            Farbe(ARL, Kampf(ARL), 10) = "rot"
        Else : Farbe(ARL, Kampf(ARL), 10) = "schwarz"
        End If
        'Zellfarbe überprüfen
        '10
        If TB_aktK_ARL_A10.BackColor = Color.LightCoral Then
            ' This is the final background write. Once it completes, the ten ARL slots hold
            ' current labels, and the method has made exactly 60 array assignments.
            Zellenfarbe(ARL, Kampf(ARL), 10) = "rosa"
        ElseIf TB_aktK_ARL_A10.BackColor = Color.Khaki Then
            Zellenfarbe(ARL, Kampf(ARL), 10) = "gelb"
        Else : Zellenfarbe(ARL, Kampf(ARL), 10) = "weiss"
        End If
        For i = 1 To 10 Step 1

        Next
    End Sub

    ''' <summary>
    ''' Handles only B_J_back.Click. The sender and event arguments are not used, and the whole
    ''' effect is handed to shido_click with a literal label, so what the button does depends
    ''' entirely on how shido_click treats that text.
    ''' </summary>
    Private Sub B_J_back_Click(sender As System.Object, e As System.EventArgs) Handles B_J_back.Click
        ' The label is passed as written, including its parentheses and umlaut; if shido_click
        ' matches it as text, changing any character here changes which case it takes.
        shido_click("(Jgd: Rück)")
    End Sub
End Class
