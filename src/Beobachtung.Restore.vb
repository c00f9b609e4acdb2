Partial Public Class Beobachtung
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the thirty boxes of the current bout from BEOB, ZFB and FB, all read at index
    ''' Kampf(0). Every box gets its text and both colours overwritten, so calling it again for
    ''' another bout leaves nothing of the previous bout on screen. It only reads the arrays; edits
    ''' made in the boxes are not written back here.
    ''' </summary>
    Public Sub restore()

        ' As an example, with Kampf(0) = 4, BEOB(4, 1, 7) goes to TB_aktK_HKR_A7 and BEOB(4, 3, 7)
        ' goes to TB_aktK_ARR_A7. The box suffix is the field number, not the order in which the
        ' boxes are declared.
        TB_aktK_HKR_A1.Text = BEOB(Kampf(0), 1, 1)
        ' Setting Text raises TextChanged before the next line runs whenever the text differs, so
        ' any handler on these boxes sees some boxes already on the new bout and others still on
        ' the old one.
        TB_aktK_HKR_A2.Text = BEOB(Kampf(0), 1, 2)
        TB_aktK_HKR_A3.Text = BEOB(Kampf(0), 1, 3)
        ' The second index is the role (1 to 3) and the third is the field (1 to 10). This method
        ' reads no other positions, so entries at field 0 or above 10 never reach the screen from
        ' here.
        TB_aktK_HKR_A4.Text = BEOB(Kampf(0), 1, 4)
        TB_aktK_HKR_A5.Text = BEOB(Kampf(0), 1, 5)
        ' An exception on any line stops the method at that point. Boxes above it keep the new
        ' bout and boxes below it keep the old one, because nothing is gathered first and applied
        ' afterwards.
        TB_aktK_HKR_A6.Text = BEOB(Kampf(0), 1, 6)
        TB_aktK_HKR_A7.Text = BEOB(Kampf(0), 1, 7)
        TB_aktK_HKR_A8.Text = BEOB(Kampf(0), 1, 8)
        TB_aktK_HKR_A9.Text = BEOB(Kampf(0), 1, 9)
        ' A10 is the last HKR box, and role 1 covers fields 1 to 10 with no gap. An eleventh field
        ' would need a new box and a new line in each of the three blocks: text, background and
        ' text colour.
        TB_aktK_HKR_A10.Text = BEOB(Kampf(0), 1, 10)

        ' Role 2 feeds the ARL boxes.
        TB_aktK_ARL_A1.Text = BEOB(Kampf(0), 2, 1)
        ' The ARL boxes use the same field numbers as HKR, and only the middle index changes to 2.
        ' Swapping 2 and 3 would put the ARL entries in the ARR column without any error.
        TB_aktK_ARL_A2.Text = BEOB(Kampf(0), 2, 2)
        TB_aktK_ARL_A3.Text = BEOB(Kampf(0), 2, 3)
        TB_aktK_ARL_A4.Text = BEOB(Kampf(0), 2, 4)
        TB_aktK_ARL_A5.Text = BEOB(Kampf(0), 2, 5)
        TB_aktK_ARL_A6.Text = BEOB(Kampf(0), 2, 6)
        TB_aktK_ARL_A7.Text = BEOB(Kampf(0), 2, 7)
        TB_aktK_ARL_A8.Text = BEOB(Kampf(0), 2, 8)
        TB_aktK_ARL_A9.Text = BEOB(Kampf(0), 2, 9)
        TB_aktK_ARL_A10.Text = BEOB(Kampf(0), 2, 10)

        ' Role 3 feeds the ARR boxes.
        TB_aktK_ARR_A1.Text = BEOB(Kampf(0), 3, 1)
        TB_aktK_ARR_A2.Text = BEOB(Kampf(0), 3, 2)
        TB_aktK_ARR_A3.Text = BEOB(Kampf(0), 3, 3)
        TB_aktK_ARR_A4.Text = BEOB(Kampf(0), 3, 4)
        TB_aktK_ARR_A5.Text = BEOB(Kampf(0), 3, 5)
        TB_aktK_ARR_A6.Text = BEOB(Kampf(0), 3, 6)
        TB_aktK_ARR_A7.Text = BEOB(Kampf(0), 3, 7)
        TB_aktK_ARR_A8.Text = BEOB(Kampf(0), 3, 8)
        TB_aktK_ARR_A9.Text = BEOB(Kampf(0), 3, 9)
        ' All thirty texts are assigned before any colour is set. If a colour lookup later throws,
        ' the boxes already show the new bout's text with some colours still from the earlier
        ' bout.
        TB_aktK_ARR_A10.Text = BEOB(Kampf(0), 3, 10)

        ' The Else branch is needed: without it a box would keep the background set for an earlier
        ' bout when this bout has no entry. In Visual Basic a Nothing string compares equal to "",
        ' so an entry that was never set also takes this branch and gets White.
        If ZFB(Kampf(0), 1, 1) <> "" Then
            ' Color.FromName does not throw on an unknown name; it returns a colour with alpha 0.
            ' A TextBox refuses a transparent background with an ArgumentException, so ZFB entries
            ' must be known colour names such as "Yellow".
            TB_aktK_HKR_A1.BackColor = Color.FromName(ZFB(Kampf(0), 1, 1))
        Else
            TB_aktK_HKR_A1.BackColor = Color.White
        End If

        If ZFB(Kampf(0), 1, 2) <> "" Then
            ' "Transparent" is a known colour name, but it has alpha 0. It therefore fails at a
            ' TextBox background just as an unknown name does, so only opaque named colours can be
            ' stored here.
            TB_aktK_HKR_A2.BackColor = Color.FromName(ZFB(Kampf(0), 1, 2))
        Else
            TB_aktK_HKR_A2.BackColor = Color.White
        End If

        ' For example, a ZFB entry of a single space is not equal to "". It skips the White
        ' default and reaches FromName as a name that matches no known colour, which gives an
        ' alpha-0 result.
        If ZFB(Kampf(0), 1, 3) <> "" Then
            TB_aktK_HKR_A3.BackColor = Color.FromName(ZFB(Kampf(0), 1, 3))
        Else
            TB_aktK_HKR_A3.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 4) <> "" Then
            TB_aktK_HKR_A4.BackColor = Color.FromName(ZFB(Kampf(0), 1, 4))
        Else
            TB_aktK_HKR_A4.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 5) <> "" Then
            TB_aktK_HKR_A5.BackColor = Color.FromName(ZFB(Kampf(0), 1, 5))
        Else
            TB_aktK_HKR_A5.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 6) <> "" Then
            TB_aktK_HKR_A6.BackColor = Color.FromName(ZFB(Kampf(0), 1, 6))
        Else
            TB_aktK_HKR_A6.BackColor = Color.White
        End If
        ' White serves as the reset value. A stored "White" therefore looks the same on screen as
        ' no entry, and the display cannot tell the two apart.
        If ZFB(Kampf(0), 1, 7) <> "" Then
            TB_aktK_HKR_A7.BackColor = Color.FromName(ZFB(Kampf(0), 1, 7))
        Else
            TB_aktK_HKR_A7.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 8) <> "" Then
            TB_aktK_HKR_A8.BackColor = Color.FromName(ZFB(Kampf(0), 1, 8))
        Else
            TB_aktK_HKR_A8.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 9) <> "" Then
            TB_aktK_HKR_A9.BackColor = Color.FromName(ZFB(Kampf(0), 1, 9))
        Else
            TB_aktK_HKR_A9.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 1, 10) <> "" Then
            TB_aktK_HKR_A10.BackColor = Color.FromName(ZFB(Kampf(0), 1, 10))
        Else
            TB_aktK_HKR_A10.BackColor = Color.White
        End If

        ' Role 2 backgrounds, with the same White default for an empty entry.
        If ZFB(Kampf(0), 2, 1) <> "" Then
            TB_aktK_ARL_A1.BackColor = Color.FromName(ZFB(Kampf(0), 2, 1))
        Else
            TB_aktK_ARL_A1.BackColor = Color.White
        End If

        If ZFB(Kampf(0), 2, 2) <> "" Then
            TB_aktK_ARL_A2.BackColor = Color.FromName(ZFB(Kampf(0), 2, 2))
        Else
            TB_aktK_ARL_A2.BackColor = Color.White
        End If

        ' ZFB is indexed like BEOB (bout, role, field), so each box takes its background from the
        ' cell at the same position as its text.
        If ZFB(Kampf(0), 2, 3) <> "" Then
            TB_aktK_ARL_A3.BackColor = Color.FromName(ZFB(Kampf(0), 2, 3))
        Else
            TB_aktK_ARL_A3.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 4) <> "" Then
            TB_aktK_ARL_A4.BackColor = Color.FromName(ZFB(Kampf(0), 2, 4))
        Else
            TB_aktK_ARL_A4.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 5) <> "" Then
            TB_aktK_ARL_A5.BackColor = Color.FromName(ZFB(Kampf(0), 2, 5))
        Else
            TB_aktK_ARL_A5.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 6) <> "" Then
            TB_aktK_ARL_A6.BackColor = Color.FromName(ZFB(Kampf(0), 2, 6))
        Else
            TB_aktK_ARL_A6.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 7) <> "" Then
            TB_aktK_ARL_A7.BackColor = Color.FromName(ZFB(Kampf(0), 2, 7))
        Else
            TB_aktK_ARL_A7.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 8) <> "" Then
            TB_aktK_ARL_A8.BackColor = Color.FromName(ZFB(Kampf(0), 2, 8))
        Else
            TB_aktK_ARL_A8.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 9) <> "" Then
            TB_aktK_ARL_A9.BackColor = Color.FromName(ZFB(Kampf(0), 2, 9))
        Else
            TB_aktK_ARL_A9.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 2, 10) <> "" Then
            TB_aktK_ARL_A10.BackColor = Color.FromName(ZFB(Kampf(0), 2, 10))
        Else
            TB_aktK_ARL_A10.BackColor = Color.White
        End If
        '3----------------------------------------------------------------
        If ZFB(Kampf(0), 3, 1) <> "" Then
            ' Each If here has both branches, so after this role 3 block every one of the thirty
            ' boxes has a background chosen for the current bout.
            TB_aktK_ARR_A1.BackColor = Color.FromName(ZFB(Kampf(0), 3, 1))
        Else
            TB_aktK_ARR_A1.BackColor = Color.White
        End If

        If ZFB(Kampf(0), 3, 2) <> "" Then
            TB_aktK_ARR_A2.BackColor = Color.FromName(ZFB(Kampf(0), 3, 2))
        Else
            TB_aktK_ARR_A2.BackColor = Color.White
        End If

        If ZFB(Kampf(0), 3, 3) <> "" Then
            TB_aktK_ARR_A3.BackColor = Color.FromName(ZFB(Kampf(0), 3, 3))
        Else
            TB_aktK_ARR_A3.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 4) <> "" Then
            TB_aktK_ARR_A4.BackColor = Color.FromName(ZFB(Kampf(0), 3, 4))
        Else
            TB_aktK_ARR_A4.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 5) <> "" Then
            TB_aktK_ARR_A5.BackColor = Color.FromName(ZFB(Kampf(0), 3, 5))
        Else
            TB_aktK_ARR_A5.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 6) <> "" Then
            TB_aktK_ARR_A6.BackColor = Color.FromName(ZFB(Kampf(0), 3, 6))
        Else
            TB_aktK_ARR_A6.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 7) <> "" Then
            TB_aktK_ARR_A7.BackColor = Color.FromName(ZFB(Kampf(0), 3, 7))
        Else
            TB_aktK_ARR_A7.BackColor = Color.White
        End If
        ' The A-number of the box and the third index must match in both places of each If. A
        ' mismatch would colour one box from another field's entry, and no error would show it.
        If ZFB(Kampf(0), 3, 8) <> "" Then
            TB_aktK_ARR_A8.BackColor = Color.FromName(ZFB(Kampf(0), 3, 8))
        Else
            TB_aktK_ARR_A8.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 9) <> "" Then
            TB_aktK_ARR_A9.BackColor = Color.FromName(ZFB(Kampf(0), 3, 9))
        Else
            TB_aktK_ARR_A9.BackColor = Color.White
        End If
        If ZFB(Kampf(0), 3, 10) <> "" Then
            TB_aktK_ARR_A10.BackColor = Color.FromName(ZFB(Kampf(0), 3, 10))
        Else
            TB_aktK_ARR_A10.BackColor = Color.White
        End If
        'Farbe-------------------------------------------------
        '1
        If FB(Kampf(0), 1, 1) <> "" Then
            ' The text colour follows the same rule: an empty or Nothing entry resets to Black,
            ' and anything else is looked up by name. An unknown name yields a colour with alpha 0
            ' rather than an error.
            TB_aktK_HKR_A1.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 1))

        Else
            ' Text colours reset to Black while backgrounds reset to White. An empty FB entry
            ' together with an empty ZFB entry therefore gives black text on white.
            TB_aktK_HKR_A1.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 2) <> "" Then
            TB_aktK_HKR_A2.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 2))

        Else
            TB_aktK_HKR_A2.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 3) <> "" Then
            ' The fully qualified System.Drawing.Color here is the same type as the plain Color
            ' used for the backgrounds. Both spellings resolve to the same members.
            TB_aktK_HKR_A3.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 3))

        Else
            TB_aktK_HKR_A3.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 4) <> "" Then
            TB_aktK_HKR_A4.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 4))

        Else
            TB_aktK_HKR_A4.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 5) <> "" Then
            TB_aktK_HKR_A5.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 5))

        Else
            ' Text colours are set last. If a background lookup threw earlier, none of these lines
            ' ran, and the boxes keep the text colours of the earlier bout.
            TB_aktK_HKR_A5.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 6) <> "" Then
            TB_aktK_HKR_A6.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 6))

        Else
            TB_aktK_HKR_A6.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 7) <> "" Then
            TB_aktK_HKR_A7.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 7))

        Else
            ' Known colour names contain no spaces. A stored "Dark Red" therefore passes the empty
            ' test and gives an alpha-0 colour, while "DarkRed" gives the intended colour.
            TB_aktK_HKR_A7.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 8) <> "" Then
            TB_aktK_HKR_A8.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 8))

        Else
            TB_aktK_HKR_A8.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 9) <> "" Then
            TB_aktK_HKR_A9.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 9))

        Else
            TB_aktK_HKR_A9.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 1, 10) <> "" Then
            TB_aktK_HKR_A10.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 1, 10))

        Else
            TB_aktK_HKR_A10.ForeColor = System.Drawing.Color.Black
        End If

        '2
        If FB(Kampf(0), 2, 1) <> "" Then
            ' Role 2 text colours, with the same Black default for an empty entry.
            TB_aktK_ARL_A1.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 1))

        Else
            ' The test looks only at the stored text. A stored "Black" and an empty entry show the
            ' same here, just as "White" does for the backgrounds.
            TB_aktK_ARL_A1.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 2) <> "" Then
            TB_aktK_ARL_A2.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 2))

        Else
            TB_aktK_ARL_A2.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 3) <> "" Then
            TB_aktK_ARL_A3.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 3))

        Else
            TB_aktK_ARL_A3.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 4) <> "" Then
            TB_aktK_ARL_A4.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 4))

        Else
            TB_aktK_ARL_A4.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 5) <> "" Then
            TB_aktK_ARL_A5.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 5))

        Else
            TB_aktK_ARL_A5.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 6) <> "" Then
            TB_aktK_ARL_A6.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 6))

        Else
            TB_aktK_ARL_A6.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 7) <> "" Then
            TB_aktK_ARL_A7.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 7))

        Else
            TB_aktK_ARL_A7.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 8) <> "" Then
            TB_aktK_ARL_A8.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 8))

        Else
            TB_aktK_ARL_A8.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 9) <> "" Then
            TB_aktK_ARL_A9.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 9))

        Else
            TB_aktK_ARL_A9.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 2, 10) <> "" Then
            TB_aktK_ARL_A10.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 2, 10))

        Else
            ' After this line, all twenty boxes of roles 1 and 2 have text, background and text
            ' colour from the current bout. Only the role 3 text colours remain.
            TB_aktK_ARL_A10.ForeColor = System.Drawing.Color.Black
        End If
        '3
        If FB(Kampf(0), 3, 1) <> "" Then
            ' Role 3 text colours, with the same Black default for an empty entry.
            TB_aktK_ARR_A1.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 1))

        Else
            ' Nothing here loops over roles or fields. A new role would need its own text,
            ' background and text-colour blocks in this same pattern.
            TB_aktK_ARR_A1.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 2) <> "" Then
            TB_aktK_ARR_A2.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 2))

        Else
            TB_aktK_ARR_A2.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 3) <> "" Then
            TB_aktK_ARR_A3.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 3))

        Else
            TB_aktK_ARR_A3.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 4) <> "" Then
            TB_aktK_ARR_A4.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 4))

        Else
            TB_aktK_ARR_A4.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 5) <> "" Then
            TB_aktK_ARR_A5.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 5))

        Else
            TB_aktK_ARR_A5.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 6) <> "" Then
            TB_aktK_ARR_A6.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 6))

        Else
            TB_aktK_ARR_A6.ForeColor = System.Drawing.Color.Black
        End If
        ' No line depends on another box, so the order of assignments inside a block has no effect
        ' on the result.
        If FB(Kampf(0), 3, 7) <> "" Then
            TB_aktK_ARR_A7.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 7))

        Else
            TB_aktK_ARR_A7.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 8) <> "" Then
            TB_aktK_ARR_A8.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 8))

        Else
            TB_aktK_ARR_A8.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 9) <> "" Then
            TB_aktK_ARR_A9.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 9))

        Else
            TB_aktK_ARR_A9.ForeColor = System.Drawing.Color.Black
        End If
        If FB(Kampf(0), 3, 10) <> "" Then
            TB_aktK_ARR_A10.ForeColor = System.Drawing.Color.FromName(FB(Kampf(0), 3, 10))

        Else
            ' This is the last of ninety assignments: thirty boxes with three properties each. A
            ' box left out of any block would keep that property from the previous bout.
            TB_aktK_ARR_A10.ForeColor = System.Drawing.Color.Black
        End If

    End Sub

End Class
